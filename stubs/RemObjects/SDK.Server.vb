' Stand-in for RemObjects.SDK.Server: the HTTP server channel that dispatches binary messages to
' the service classes of the running program, and the attributes that mark them.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports RemObjects.SDK

Namespace RemObjects.SDK.Server

    Public Interface IServerChannelInfo
    End Interface

    Public Enum ResponseOptions
        roDefault
        roNoResponse
    End Enum

    Public Enum ClientAccessPolicyType
        None
        AllowAll
    End Enum

    <AttributeUsage(AttributeTargets.Class)>
    Public Class InvokerAttribute
        Inherits Attribute
    End Class

    ''' <summary>
    ''' Marks a service class: Name is the interface clients call, InvokerClass holds its
    ''' Invoke_Method subs.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Class)>
    Public Class ServiceAttribute
        Inherits Attribute
        Public Property Name As String
        Public Property InvokerClass As Type
    End Class

    Namespace ClassFactories
        <AttributeUsage(AttributeTargets.Class)>
        Public Class StandardClassFactoryAttribute
            Inherits Attribute
        End Class
    End Namespace

    ''' <summary>
    ''' Base of the generated activators: creates the service instance for one request.
    ''' </summary>
    Public MustInherit Class ServiceActivator
        Public MustOverride Function CreateInstance() As IROService
    End Class

    Public Class MessageDispatcher
        Public ReadOnly Property Name As String
        Public ReadOnly Property Message As IMessage

        Public Sub New(ByVal aName As String, ByVal aMessage As IMessage)
            Name = aName
            Message = aMessage
        End Sub
    End Class

    Public Class MemorySessionManager
        Inherits Component

        Public Sub New(ByVal aContainer As IContainer)
            aContainer.Add(Me)
        End Sub
    End Class

    ''' <summary>
    ''' Listens on HTTP at Port (127.0.0.1) while Active is True. A POST to
    ''' /&lt;dispatcher name&gt; carries a message; the service whose ServiceAttribute.Name is the
    ''' message's interface is created through its activator (the class named
    ''' &lt;service&gt;_Activator) and its invoker's Invoke_&lt;message&gt; writes the reply.
    ''' </summary>
    Public Class IpHttpServerChannel
        Inherits Component
        Implements ISupportInitialize, IServerChannelInfo

        Private _listener As HttpListener
        Private _port As Integer = 8090

        Public ReadOnly Property Dispatchers As New List(Of MessageDispatcher)
        ''' <summary>
        ''' HttpServer's Port and ServerName are only stored here, and the listener uses the
        ''' channel's own Port, whereas in the SDK the channel's port is that of its HttpServer.
        ''' </summary>
        Public ReadOnly Property HttpServer As New InternetPack.HttpServer
        ''' <summary>
        ''' Both settings are stored but never read here, so no client access policy file is served
        ''' and no cross-origin header is sent, which the SDK's channel does when they are set.
        ''' </summary>
        Public Property SendClientAccessPolicyXml As ClientAccessPolicyType
        Public Property SendCrossOriginHeader As Boolean

        Public Sub New(ByVal aContainer As IContainer)
            aContainer.Add(Me)
        End Sub

        Public Property Port As Integer
            Get
                Return _port
            End Get
            Set(value As Integer)
                _port = value
            End Set
        End Property

        Public Property Active As Boolean
            Get
                Return _listener IsNot Nothing
            End Get
            Set(value As Boolean)
                If value = Active Then Return
                If value Then
                    _listener = New HttpListener
                    _listener.Prefixes.Add("http://127.0.0.1:" & _port & "/")
                    _listener.Start()
                    Dim listener = _listener
                    Threading.Tasks.Task.Run(Sub() Listen(listener))
                Else
                    _listener.Abort()
                    _listener = Nothing
                End If
            End Set
        End Property

        Private Sub Listen(ByVal listener As HttpListener)
            Do
                Dim context As HttpListenerContext
                Try
                    context = listener.GetContext()
                Catch ex As Exception
                    Return
                End Try
                Threading.Tasks.Task.Run(Sub() Serve(context))
            Loop
        End Sub

        Private Sub Serve(ByVal context As HttpListenerContext)
            Try
                Dim dispatcher = Dispatchers.FirstOrDefault(Function(d) "/" & d.Name = context.Request.Url.AbsolutePath)
                If dispatcher Is Nothing Then
                    context.Response.StatusCode = 404
                    Return
                End If
                Dim message = CType(Activator.CreateInstance(dispatcher.Message.GetType()), IMessage)
                message.ReadFromStream(context.Request.InputStream)
                Invoke(message)
                Using reply As New MemoryStream
                    message.WriteToStream(reply)
                    context.Response.ContentType = "application/octet-stream"
                    context.Response.OutputStream.Write(reply.ToArray(), 0, CInt(reply.Length))
                End Using
            Catch ex As Exception
                context.Response.StatusCode = 500
                Dim errorText = System.Text.Encoding.UTF8.GetBytes(ex.GetBaseException().Message)
                context.Response.OutputStream.Write(errorText, 0, errorText.Length)
            Finally
                context.Response.Close()
            End Try
        End Sub

        Private Sub Invoke(ByVal message As IMessage)
            Dim serviceType As Type = Nothing, service As ServiceAttribute = Nothing
            For Each assembly In AppDomain.CurrentDomain.GetAssemblies()
                Dim types As Type()
                Try
                    types = assembly.GetTypes()
                Catch ex As ReflectionTypeLoadException
                    Continue For
                End Try
                For Each candidate In types
                    Dim attribute = candidate.GetCustomAttribute(Of ServiceAttribute)()
                    If attribute IsNot Nothing AndAlso attribute.Name = message.InterfaceName Then
                        serviceType = candidate
                        service = attribute
                    End If
                Next
            Next
            If serviceType Is Nothing Then Throw New InvalidOperationException("Unknown service " & message.InterfaceName & ".")

            Dim activatorType = serviceType.Assembly.GetType(serviceType.FullName & "_Activator")
            Dim instance = CType(Activator.CreateInstance(activatorType), ServiceActivator).CreateInstance()
            Dim method = service.InvokerClass.GetMethod("Invoke_" & message.MessageName, BindingFlags.Public Or BindingFlags.Static)
            If method Is Nothing Then Throw New InvalidOperationException("Unknown method " & message.MessageName & ".")
            Try
                method.Invoke(Nothing, New Object() {instance, message, Me, ResponseOptions.roDefault})
            Finally
                If TypeOf instance Is IDisposable Then CType(instance, IDisposable).Dispose()
            End Try
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Active = False
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace

Namespace RemObjects.InternetPack

    ''' <summary>
    ''' Settings of the HTTP server under a server channel.
    ''' </summary>
    Public Class HttpServer
        Public Property Port As Integer
        Public Property ServerName As String
    End Class

End Namespace
