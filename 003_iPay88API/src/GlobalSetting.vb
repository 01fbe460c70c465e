''' <summary>
''' This setting is shared by the whole process. All iPay88Manager instances see the value set last.
''' </summary>
Friend Module GlobalSetting

    Private _SANDBOX_MODE As Boolean = False

    Public Property SANDBOX_MODE As Boolean
        Get
            Return _SANDBOX_MODE
        End Get
        Set(value As Boolean)
            _SANDBOX_MODE = value
        End Set
    End Property

End Module
