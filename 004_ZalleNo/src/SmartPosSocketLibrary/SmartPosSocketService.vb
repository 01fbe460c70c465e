Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Server

Namespace SmartPosSocketLibrary
    ''' <summary>
    ''' Registers the class under the name SmartPosSocketService with its invoker class, so remote
    ''' calls made by that name are dispatched to this class.
    ''' </summary>
    <Global.RemObjects.SDK.Server.ServiceAttribute(Name:="SmartPosSocketService", InvokerClass:=GetType(SmartPosSocketService_Invoker)),  _
     Global.RemObjects.SDK.Server.ClassFactories.StandardClassFactoryAttribute()>  _
    Public Class SmartPosSocketService
        Inherits RemObjects.DataAbstract.Server.DataAbstractService
        Implements ISmartPosSocketService

        Private components As System.ComponentModel.IContainer

        ''' <summary>
        ''' Owned by the components container, so disposing the container also releases it;
        ''' InitializeComponent installs it as the service's data streamer.
        ''' </summary>
        Private WithEvents binDataStreamer As RemObjects.DataAbstract.Bin2DataStreamer

        Public Sub New()
            MyBase.New
            Me.InitializeComponent
        End Sub

        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.binDataStreamer = New RemObjects.DataAbstract.Bin2DataStreamer(Me.components)
            Me.AllowDynamicSelect = true
            Me.AllowDynamicWhere = true
            Me.AcquireConnection = true
            Me.AllowExecuteCommands = true
            Me.AllowExecuteSQL = true
            Me.AllowDataAccess = true
            Me.AllowUpdates = true
            Me.AllowSchemaAccess = true
            Me.ServiceDataStreamer = Me.binDataStreamer
            Me.ServiceSchemaName = "SmartPosSocketService"
        End Sub

        ''' <summary>
        ''' Owned components are released only on explicit disposal, but the base class is always
        ''' given the call.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal aDisposing As Boolean)
            If aDisposing Then
                If (Not (Me.components)  Is Nothing) Then
                    Me.components.Dispose
                End If
            End If
            MyBase.Dispose(aDisposing)
        End Sub

        Function ServerSocketVersion() As String Implements ISmartPosSocketService.ServerSocketVersion
            ' Joins the version and the build number, so a version of 2.1 with build 45 gives "2.1
            ' Build 45".
            ServerSocketVersion = SmartUpdaterInfo.Instance.ProgramVersion & " Build " & SmartUpdaterInfo.Instance.ProgramBuildNo
        End Function

        Function ClientSocketCompatibleVersion() As String Implements ISmartPosSocketService.ClientSocketCompatibleVersion
            ClientSocketCompatibleVersion = SmartUpdaterInfo.Instance.ClientSocketCompatibleVersion
        End Function

        Function LicenseType() As String Implements ISmartPosSocketService.LicenseType
            ' Installations that are not activated report the fixed text "Evaluation"; only
            ' activated ones read the type from the license reader.
            If SmartLicenseInfo.Instance.IsActivated Then
                LicenseType = SmartLicenseReader.Instance.ProductLicenseType
            Else
                LicenseType = "Evaluation"
            End If
        End Function

    End Class

End Namespace
