''' <summary>
''' Base for error results: it stores a severity level and declares code and message accessors that
''' throw unless a subclass such as ApiErrorCodeResult overrides them.
''' </summary>
Public Class ApiErrorResult
    ''' <summary>
    ''' Severity rises from None at 0 to CriticalError at 3.
    ''' </summary>
    Public Enum ErrorLevel
        None = 0
        Information = 1
        Warning = 2
        CriticalError = 3
    End Enum

    ''' <summary>
    ''' Starts as None (0) until ApiErrorLevel is set.
    ''' </summary>
    Private _errorLevel As ErrorLevel
    Public Property ApiErrorLevel As ErrorLevel
        Get
            Return _errorLevel
        End Get
        Set(value As ErrorLevel)
            _errorLevel = value
        End Set
    End Property

    ''' <summary>
    ''' Throws NotImplementedException, so callers need a subclass instance that overrides it.
    ''' </summary>
    Public Overridable Function GetErrorMessage() As String
        Throw New NotImplementedException("Error Result class getErrorMessage not implement.")
    End Function
    Public Overridable Function GetErrorCode() As String
        Throw New NotImplementedException("Error Result class getErrorCode not implement.")
    End Function
End Class
