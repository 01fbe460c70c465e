''' <summary>
''' Concrete error result that overrides both base accessors, so calling them no longer throws.
''' </summary>
Public Class ApiErrorCodeResult
    Inherits ApiErrorResult
    Public Property errorCode As String
    Public Property errorMessage As String
    Public Property message As String


    Public Overrides Function GetErrorMessage() As String
        ' Joins errorMessage then message with no separator, so "Bad" and "Input" give "BadInput".
        Return errorMessage + message
    End Function
    Public Overrides Function GetErrorCode() As String
        Return errorCode
    End Function
End Class
