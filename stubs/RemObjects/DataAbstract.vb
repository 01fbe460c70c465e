' Stand-in for RemObjects Data Abstract (RemObjects.DataAbstract, .Server, .SqlServer): the base
' classes of a data service, its generated proxies, and the connection list read from the
' program's .daConnections file.
Imports System.ComponentModel
Imports System.IO
Imports System.Text.RegularExpressions
Imports RemObjects.SDK

Namespace RemObjects.DataAbstract

    Public Class Bin2DataStreamer
        Inherits Component

        Public Sub New(ByVal aContainer As IContainer)
            aContainer.Add(Me)
        End Sub
    End Class

End Namespace

Namespace RemObjects.DataAbstract.Server

    Public Interface IDataAbstractService
        Inherits IROService
    End Interface

    Public Interface IDataAbstractService_Async
    End Interface

    Public Class DataAbstractService
        Inherits Component
        Implements IDataAbstractService

        ''' <summary>
        ''' These flags are only stored and nothing in this stub reads them, whereas a Data Abstract
        ''' service checks them before it allows dynamic selects and wheres, SQL or command
        ''' execution, updates or schema access.
        ''' </summary>
        Public Property AllowDynamicSelect As Boolean
        Public Property AllowDynamicWhere As Boolean
        Public Property AcquireConnection As Boolean
        Public Property AllowExecuteCommands As Boolean
        Public Property AllowExecuteSQL As Boolean
        Public Property AllowDataAccess As Boolean
        Public Property AllowUpdates As Boolean
        Public Property AllowSchemaAccess As Boolean
        Public Property ServiceDataStreamer As Bin2DataStreamer
        Public Property ServiceSchemaName As String
    End Class

    Public Class DataAbstractService_Invoker
    End Class

    Public MustInherit Class DataAbstractService_Activator
        Inherits SDK.Server.ServiceActivator
    End Class

    ''' <summary>
    ''' Base of the generated proxies: holds the message and channel each call goes through.
    ''' </summary>
    Public MustInherit Class DataAbstractService_Proxy
        Implements IDataAbstractService

        Private ReadOnly _message As IMessage
        Private ReadOnly _clientChannel As IClientChannel
        Private ReadOnly _overrideInterfaceName As String

        Public Sub New(ByVal aMessage As IMessage, ByVal aClientChannel As IClientChannel)
            Me.New(aMessage, aClientChannel, Nothing)
        End Sub

        Public Sub New(ByVal aMessage As IMessage, ByVal aClientChannel As IClientChannel, ByVal aOverrideInterfaceName As String)
            _message = aMessage
            _clientChannel = aClientChannel
            _overrideInterfaceName = aOverrideInterfaceName
        End Sub

        Public Sub New(ByVal aRemoteService As IRemoteService)
            Me.New(aRemoteService.Message, aRemoteService.ClientChannel, Nothing)
        End Sub

        Public Sub New(ByVal aRemoteService As IRemoteService, ByVal aOverrideInterfaceName As String)
            Me.New(aRemoteService.Message, aRemoteService.ClientChannel, aOverrideInterfaceName)
        End Sub

        Protected MustOverride Function __GetInterfaceName() As String

        Protected ReadOnly Property __GetMessage As IMessage
            Get
                Return _message
            End Get
        End Property

        Protected ReadOnly Property __ClientChannel As IClientChannel
            Get
                Return _clientChannel
            End Get
        End Property

        Protected ReadOnly Property __GetActiveInterfaceName As String
            Get
                Return If(_overrideInterfaceName, __GetInterfaceName())
            End Get
        End Property
    End Class

    Public MustInherit Class DataAbstractService_AsyncProxy
        Inherits DataAbstractService_Proxy
        Implements IDataAbstractService_Async

        Public Sub New(ByVal aMessage As IMessage, ByVal aClientChannel As IClientChannel)
            MyBase.New(aMessage, aClientChannel)
        End Sub

        Public Sub New(ByVal aMessage As IMessage, ByVal aClientChannel As IClientChannel, ByVal aOverrideInterfaceName As String)
            MyBase.New(aMessage, aClientChannel, aOverrideInterfaceName)
        End Sub

        Public Sub New(ByVal aRemoteService As IRemoteService)
            MyBase.New(aRemoteService)
        End Sub

        Public Sub New(ByVal aRemoteService As IRemoteService, ByVal aOverrideInterfaceName As String)
            MyBase.New(aRemoteService, aOverrideInterfaceName)
        End Sub
    End Class

    ''' <summary>
    ''' Data Abstract's configuration; Load marks it loaded for the connection manager.
    ''' </summary>
    Public Class Configuration
        Public Shared Property Loaded As Boolean

        Public Shared Sub Load()
            Loaded = True
        End Sub
    End Class

    ''' <summary>
    ''' The program's connections, read by Load from &lt;exe name&gt;.daConnections beside the exe:
    ''' each &lt;Connection Name="…"&gt; with its &lt;ConnectionString&gt;DRIVER?…&lt;/ConnectionString&gt;.
    ''' </summary>
    Public Class ConnectionManager
        Inherits Component

        Public ReadOnly Property ConnectionStrings As New Dictionary(Of String, String)

        Public Sub New(ByVal aContainer As IContainer)
            aContainer.Add(Me)
        End Sub

        <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
        Public Sub Load()
            ' The program is the assembly that loads its connections (ZalleNo.exe: ZalleNo.daConnections).
            Dim fileName = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Reflection.Assembly.GetCallingAssembly().GetName().Name & ".daConnections")
            ConnectionStrings.Clear()
            Dim text = File.ReadAllText(fileName)
            For Each match As Match In Regex.Matches(text, "<Connection\s+Name=""([^""]*)""[^>]*>.*?<ConnectionString>(.*?)</ConnectionString>", RegexOptions.Singleline)
                ConnectionStrings(match.Groups(1).Value) = SqlServer.MSSQLDriver.ToAdoNetConnectionString(match.Groups(2).Value)
            Next
        End Sub
    End Class

End Namespace

Namespace RemObjects.DataAbstract.SqlServer

    ''' <summary>
    ''' The SQL Server driver: its connection strings are "MSSQL.NET?" followed by the ADO.NET
    ''' connection string.
    ''' </summary>
    Public Class MSSQLDriver
        Public Const DriverName As String = "MSSQL.NET"

        Public Shared Function ToAdoNetConnectionString(ByVal aConnectionString As String) As String
            Dim text = Net.WebUtility.HtmlDecode(aConnectionString)
            If text.StartsWith(DriverName & "?") Then text = text.Substring(DriverName.Length + 1)
            Return text
        End Function
    End Class

End Namespace
