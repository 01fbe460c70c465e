Imports System.Net

Partial Public Class iPay88Manager

    ''' <summary>
    ''' Url Timeout Timer
    ''' </summary>
    Private Const _REQUEST_TIMEOUT_TIMER As Integer = 120000

    Public Sub New()
        ' This changes the protocol for the whole process, not just this instance, and allows TLS
        ' 1.2 only. .NET 4.5 does not enable TLS 1.2 by default.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
    End Sub

    ''' <summary>
    ''' Create Instance
    ''' </summary>
    ''' <param name="SandBoxMode">Create instance, choose /true=SandBox, false=UAT/Production mode </param>
    Public Sub New(SandBoxMode As Boolean)
        ' Runs the TLS setup before the sandbox flag is stored.
        Me.New()
        GlobalSetting.SANDBOX_MODE = SandBoxMode 'TRUE= SandBox Mode 
    End Sub

End Class
