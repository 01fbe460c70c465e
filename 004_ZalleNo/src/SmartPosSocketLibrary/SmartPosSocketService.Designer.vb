Option Strict Off
Option Explicit On

Namespace SmartPosSocketLibrary
    
    Public Class SmartPosSocketService_Proxy
        Inherits RemObjects.DataAbstract.Server.DataAbstractService_Proxy
        Implements ZalleNo.SmartPosSocketLibrary.ISmartPosSocketService
        
        Public Sub New(ByVal aMessage As RemObjects.SDK.IMessage, ByVal aClientChannel As RemObjects.SDK.IClientChannel)
            MyBase.New(aMessage, aClientChannel)
        End Sub
        
        Public Sub New(ByVal aMessage As RemObjects.SDK.IMessage, ByVal aClientChannel As RemObjects.SDK.IClientChannel, ByVal aOverrideInterfaceName As String)
            MyBase.New(aMessage, aClientChannel, aOverrideInterfaceName)
        End Sub
        
        Public Sub New(ByVal aRemoteService As RemObjects.SDK.IRemoteService)
            MyBase.New(aRemoteService)
        End Sub
        
        Public Sub New(ByVal aRemoteService As RemObjects.SDK.IRemoteService, ByVal aOverrideInterfaceName As String)
            MyBase.New(aRemoteService, aOverrideInterfaceName)
        End Sub
        
        Protected Overrides Function __GetInterfaceName() As String
            Return "SmartPosSocketService"
        End Function
        
        Public Overridable Function ServerSocketVersion() As String Implements ISmartPosSocketService.ServerSocketVersion
            Dim __Message As RemObjects.SDK.IMessage = Me.__GetMessage
            __Message.InitializeRequestMessage(Me.__ClientChannel, "SmartPosSocketLibrary", Me.__GetActiveInterfaceName, "ServerSocketVersion")
            __Message.FinalizeMessage
            Me.__ClientChannel.Dispatch(__Message)
            ServerSocketVersion = __Message.ReadAnsiString("Result")
            __Message.Clear
        End Function
        
        Public Overridable Function ClientSocketCompatibleVersion() As String Implements ISmartPosSocketService.ClientSocketCompatibleVersion
            Dim __Message As RemObjects.SDK.IMessage = Me.__GetMessage
            __Message.InitializeRequestMessage(Me.__ClientChannel, "SmartPosSocketLibrary", Me.__GetActiveInterfaceName, "ClientSocketCompatibleVersion")
            __Message.FinalizeMessage
            Me.__ClientChannel.Dispatch(__Message)
            ClientSocketCompatibleVersion = __Message.ReadAnsiString("Result")
            __Message.Clear
        End Function
        
        Public Overridable Function LicenseType() As String Implements ISmartPosSocketService.LicenseType
            Dim __Message As RemObjects.SDK.IMessage = Me.__GetMessage
            __Message.InitializeRequestMessage(Me.__ClientChannel, "SmartPosSocketLibrary", Me.__GetActiveInterfaceName, "LicenseType")
            __Message.FinalizeMessage
            Me.__ClientChannel.Dispatch(__Message)
            LicenseType = __Message.ReadAnsiString("Result")
            __Message.Clear
        End Function
    End Class
    
    Public Class CoSmartPosSocketService
        
        Public Shared Function Create(ByVal aMessage As RemObjects.SDK.IMessage, ByVal aClientChannel As RemObjects.SDK.IClientChannel) As ZalleNo.SmartPosSocketLibrary.ISmartPosSocketService
            Return New ZalleNo.SmartPosSocketLibrary.SmartPosSocketService_Proxy(aMessage, aClientChannel)
        End Function
        
        Public Shared Function Create(ByVal aRemoteService As RemObjects.SDK.IRemoteService) As ZalleNo.SmartPosSocketLibrary.ISmartPosSocketService
            Return New ZalleNo.SmartPosSocketLibrary.SmartPosSocketService_Proxy(aRemoteService)
        End Function
    End Class
    
    Public Class SmartPosSocketService_AsyncProxy
        Inherits RemObjects.DataAbstract.Server.DataAbstractService_AsyncProxy
        Implements ZalleNo.SmartPosSocketLibrary.ISmartPosSocketService_Async
        
        Public Sub New(ByVal aMessage As RemObjects.SDK.IMessage, ByVal aClientChannel As RemObjects.SDK.IClientChannel)
            MyBase.New(aMessage, aClientChannel)
        End Sub
        
        Public Sub New(ByVal aMessage As RemObjects.SDK.IMessage, ByVal aClientChannel As RemObjects.SDK.IClientChannel, ByVal aOverrideInterfaceName As String)
            MyBase.New(aMessage, aClientChannel, aOverrideInterfaceName)
        End Sub
        
        Public Sub New(ByVal aRemoteService As RemObjects.SDK.IRemoteService)
            MyBase.New(aRemoteService)
        End Sub
        
        Public Sub New(ByVal aRemoteService As RemObjects.SDK.IRemoteService, ByVal aOverrideInterfaceName As String)
            MyBase.New(aRemoteService, aOverrideInterfaceName)
        End Sub
        
        Protected Overrides Function __GetInterfaceName() As String
            Return "SmartPosSocketService"
        End Function
        
        Public Overridable Function BeginServerSocketVersion(ByVal __Callback As System.AsyncCallback, ByVal __UserData As Object) As System.IAsyncResult Implements ISmartPosSocketService_Async.BeginServerSocketVersion
            Dim __Message As RemObjects.SDK.IMessage = Me.__GetMessage
            __Message.InitializeRequestMessage(Me.__ClientChannel, "SmartPosSocketLibrary", Me.__GetActiveInterfaceName, "ServerSocketVersion")
            __Message.FinalizeMessage
            BeginServerSocketVersion = Me.__ClientChannel.AsyncDispatch(__Message, __Callback, __UserData)
        End Function
        
        Public Overridable Function EndServerSocketVersion(ByVal __AsyncResult As System.IAsyncResult) As String Implements ISmartPosSocketService_Async.EndServerSocketVersion
            Dim __Message As RemObjects.SDK.IMessage = CType(__AsyncResult,RemObjects.SDK.IClientAsyncResult).Message
            EndServerSocketVersion = __Message.ReadAnsiString("Result")
            __Message.Clear
        End Function
        
        Public Overridable Function BeginClientSocketCompatibleVersion(ByVal __Callback As System.AsyncCallback, ByVal __UserData As Object) As System.IAsyncResult Implements ISmartPosSocketService_Async.BeginClientSocketCompatibleVersion
            Dim __Message As RemObjects.SDK.IMessage = Me.__GetMessage
            __Message.InitializeRequestMessage(Me.__ClientChannel, "SmartPosSocketLibrary", Me.__GetActiveInterfaceName, "ClientSocketCompatibleVersion")
            __Message.FinalizeMessage
            BeginClientSocketCompatibleVersion = Me.__ClientChannel.AsyncDispatch(__Message, __Callback, __UserData)
        End Function
        
        Public Overridable Function EndClientSocketCompatibleVersion(ByVal __AsyncResult As System.IAsyncResult) As String Implements ISmartPosSocketService_Async.EndClientSocketCompatibleVersion
            Dim __Message As RemObjects.SDK.IMessage = CType(__AsyncResult,RemObjects.SDK.IClientAsyncResult).Message
            EndClientSocketCompatibleVersion = __Message.ReadAnsiString("Result")
            __Message.Clear
        End Function
        
        Public Overridable Function BeginLicenseType(ByVal __Callback As System.AsyncCallback, ByVal __UserData As Object) As System.IAsyncResult Implements ISmartPosSocketService_Async.BeginLicenseType
            Dim __Message As RemObjects.SDK.IMessage = Me.__GetMessage
            __Message.InitializeRequestMessage(Me.__ClientChannel, "SmartPosSocketLibrary", Me.__GetActiveInterfaceName, "LicenseType")
            __Message.FinalizeMessage
            BeginLicenseType = Me.__ClientChannel.AsyncDispatch(__Message, __Callback, __UserData)
        End Function
        
        Public Overridable Function EndLicenseType(ByVal __AsyncResult As System.IAsyncResult) As String Implements ISmartPosSocketService_Async.EndLicenseType
            Dim __Message As RemObjects.SDK.IMessage = CType(__AsyncResult,RemObjects.SDK.IClientAsyncResult).Message
            EndLicenseType = __Message.ReadAnsiString("Result")
            __Message.Clear
        End Function
    End Class
    
    <RemObjects.SDK.Server.InvokerAttribute(),  _
     System.Reflection.Obfuscation(Exclude:=true)>  _
    Public Class SmartPosSocketService_Invoker
        Inherits RemObjects.DataAbstract.Server.DataAbstractService_Invoker
        
        Public Shared Sub Invoke_ServerSocketVersion(ByVal __Instance As RemObjects.SDK.IROService, ByVal __Message As RemObjects.SDK.IMessage, ByVal __ServerChannelInfo As RemObjects.SDK.Server.IServerChannelInfo, ByRef __oResponseOptions As RemObjects.SDK.Server.ResponseOptions)
            Dim bResult As String = CType(__Instance,ISmartPosSocketService).ServerSocketVersion
            __Message.InitializeResponseMessage(__ServerChannelInfo, "SmartPosSocketLibrary", "SmartPosSocketService", "ServerSocketVersionResponse")
            __Message.WriteAnsiString("Result", bResult)
            __Message.FinalizeMessage
            __oResponseOptions = RemObjects.SDK.Server.ResponseOptions.roDefault
        End Sub
        
        Public Shared Sub Invoke_ClientSocketCompatibleVersion(ByVal __Instance As RemObjects.SDK.IROService, ByVal __Message As RemObjects.SDK.IMessage, ByVal __ServerChannelInfo As RemObjects.SDK.Server.IServerChannelInfo, ByRef __oResponseOptions As RemObjects.SDK.Server.ResponseOptions)
            Dim bResult As String = CType(__Instance,ISmartPosSocketService).ClientSocketCompatibleVersion
            __Message.InitializeResponseMessage(__ServerChannelInfo, "SmartPosSocketLibrary", "SmartPosSocketService", "ClientSocketCompatibleVersionResponse")
            __Message.WriteAnsiString("Result", bResult)
            __Message.FinalizeMessage
            __oResponseOptions = RemObjects.SDK.Server.ResponseOptions.roDefault
        End Sub
        
        Public Shared Sub Invoke_LicenseType(ByVal __Instance As RemObjects.SDK.IROService, ByVal __Message As RemObjects.SDK.IMessage, ByVal __ServerChannelInfo As RemObjects.SDK.Server.IServerChannelInfo, ByRef __oResponseOptions As RemObjects.SDK.Server.ResponseOptions)
            Dim bResult As String = CType(__Instance,ISmartPosSocketService).LicenseType
            __Message.InitializeResponseMessage(__ServerChannelInfo, "SmartPosSocketLibrary", "SmartPosSocketService", "LicenseTypeResponse")
            __Message.WriteAnsiString("Result", bResult)
            __Message.FinalizeMessage
            __oResponseOptions = RemObjects.SDK.Server.ResponseOptions.roDefault
        End Sub
    End Class
    
    <RemObjects.SDK.ActivatorAttribute(),  _
     System.Reflection.Obfuscation(Exclude:=true, ApplyToMembers:=false)>  _
    Public Class SmartPosSocketService_Activator
        Inherits RemObjects.DataAbstract.Server.DataAbstractService_Activator
        
        Public Overrides Function CreateInstance() As RemObjects.SDK.IROService
            Return New SmartPosSocketService()
        End Function
    End Class
    
End Namespace
