' Stand-in for the RemObjects SDK remoting framework (RemObjects.SDK / RemObjects.SDK.Server):
' a message carries an interface, a method and named values in a binary format of its own, and
' travels over HTTP between a client channel and the server channel.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Text

Namespace RemObjects.SDK

    Public Interface IROService
    End Interface

    Public Interface IMessage
        ReadOnly Property InterfaceName As String
        ReadOnly Property MessageName As String
        Sub InitializeRequestMessage(ByVal aChannel As IClientChannel, ByVal aLibraryName As String, ByVal aInterfaceName As String, ByVal aMessageName As String)
        Sub InitializeResponseMessage(ByVal aChannelInfo As Server.IServerChannelInfo, ByVal aLibraryName As String, ByVal aInterfaceName As String, ByVal aMessageName As String)
        Sub FinalizeMessage()
        Sub WriteAnsiString(ByVal aName As String, ByVal aValue As String)
        Function ReadAnsiString(ByVal aName As String) As String
        Sub Clear()
        Sub WriteToStream(ByVal aStream As Stream)
        Sub ReadFromStream(ByVal aStream As Stream)
    End Interface

    Public Interface IClientChannel
        Sub Dispatch(ByVal aMessage As IMessage)
        Function AsyncDispatch(ByVal aMessage As IMessage, ByVal aCallback As AsyncCallback, ByVal aUserData As Object) As IAsyncResult
    End Interface

    Public Interface IClientAsyncResult
        Inherits IAsyncResult
        ReadOnly Property Message As IMessage
    End Interface

    Public Interface IRemoteService
        ReadOnly Property Message As IMessage
        ReadOnly Property ClientChannel As IClientChannel
    End Interface

    <AttributeUsage(AttributeTargets.Class)>
    Public Class ActivatorAttribute
        Inherits Attribute
    End Class

    ''' <summary>
    ''' Binary message: "ROB1", library, interface and message names, then the named values, each
    ''' as a length-prefixed UTF-8 string.
    ''' </summary>
    Public Class BinMessage
        Inherits Component
        Implements IMessage

        Private Const Signature As String = "ROB1"
        Private _libraryName As String = "", _interfaceName As String = "", _messageName As String = ""
        Private ReadOnly _values As New Dictionary(Of String, String)

        Public Property ContentType As String = "application/octet-stream"
        Public Property EnforceMaxMessageSize As Boolean
        Public Property MaxDecompressedMessageSize As Integer
        ''' <summary>
        ''' These size limits and the serializer are stored but not applied when a message is read
        ''' or written in this stub, unlike the SDK's message, which rejects an oversized message
        ''' when EnforceMaxMessageSize is set.
        ''' </summary>
        Public Property MaxMessageSize As Integer
        Public Property SerializerInstance As Object

        Public ReadOnly Property InterfaceName As String Implements IMessage.InterfaceName
            Get
                Return _interfaceName
            End Get
        End Property

        Public ReadOnly Property MessageName As String Implements IMessage.MessageName
            Get
                Return _messageName
            End Get
        End Property

        Private Sub Initialize(ByVal aLibraryName As String, ByVal aInterfaceName As String, ByVal aMessageName As String)
            _values.Clear()
            _libraryName = aLibraryName
            _interfaceName = aInterfaceName
            _messageName = aMessageName
        End Sub

        Public Sub InitializeRequestMessage(ByVal aChannel As IClientChannel, ByVal aLibraryName As String, ByVal aInterfaceName As String, ByVal aMessageName As String) Implements IMessage.InitializeRequestMessage
            Initialize(aLibraryName, aInterfaceName, aMessageName)
        End Sub

        Public Sub InitializeResponseMessage(ByVal aChannelInfo As Server.IServerChannelInfo, ByVal aLibraryName As String, ByVal aInterfaceName As String, ByVal aMessageName As String) Implements IMessage.InitializeResponseMessage
            Initialize(aLibraryName, aInterfaceName, aMessageName)
        End Sub

        Public Sub FinalizeMessage() Implements IMessage.FinalizeMessage
        End Sub

        Public Sub WriteAnsiString(ByVal aName As String, ByVal aValue As String) Implements IMessage.WriteAnsiString
            _values(aName) = aValue
        End Sub

        Public Function ReadAnsiString(ByVal aName As String) As String Implements IMessage.ReadAnsiString
            Return _values(aName)
        End Function

        Public Sub Clear() Implements IMessage.Clear
            Initialize("", "", "")
        End Sub

        Public Sub WriteToStream(ByVal aStream As Stream) Implements IMessage.WriteToStream
            Using writer As New BinaryWriter(aStream, Encoding.UTF8, True)
                writer.Write(Signature)
                writer.Write(_libraryName)
                writer.Write(_interfaceName)
                writer.Write(_messageName)
                writer.Write(_values.Count)
                For Each pair In _values
                    writer.Write(pair.Key)
                    writer.Write(If(pair.Value, ""))
                Next
            End Using
        End Sub

        Public Sub ReadFromStream(ByVal aStream As Stream) Implements IMessage.ReadFromStream
            Using reader As New BinaryReader(aStream, Encoding.UTF8, True)
                If reader.ReadString() <> Signature Then Throw New InvalidDataException("Not a binary message.")
                Initialize(reader.ReadString(), reader.ReadString(), reader.ReadString())
                For i As Integer = 1 To reader.ReadInt32()
                    _values(reader.ReadString()) = reader.ReadString()
                Next
            End Using
        End Sub

    End Class

    ''' <summary>
    ''' Client side: posts the message to the server channel's dispatcher URL (e.g.
    ''' http://127.0.0.1:8090/bin) and reads the reply into the same message.
    ''' </summary>
    Public Class IpHttpClientChannel
        Inherits Component
        Implements IClientChannel

        Public Property TargetUrl As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal aTargetUrl As String)
            TargetUrl = aTargetUrl
        End Sub

        Public Sub Dispatch(ByVal aMessage As IMessage) Implements IClientChannel.Dispatch
            Using client As New WebClient, request As New MemoryStream
                aMessage.WriteToStream(request)
                ' If the server fails, UploadData throws a WebException for the 500 status, and
                ' the server's text is not read back. The SDK raises the server's exception on the
                ' client instead.
                Dim reply = client.UploadData(TargetUrl, "POST", request.ToArray())
                Using response As New MemoryStream(reply)
                    aMessage.ReadFromStream(response)
                End Using
            End Using
        End Sub

        Public Function AsyncDispatch(ByVal aMessage As IMessage, ByVal aCallback As AsyncCallback, ByVal aUserData As Object) As IAsyncResult Implements IClientChannel.AsyncDispatch
            Dim result As New ClientAsyncResult(aMessage, aUserData)
            Dim work = Task.Run(Sub() Dispatch(aMessage))
            result.Work = work
            work.ContinueWith(Sub(t)
                                  If aCallback IsNot Nothing Then aCallback(result)
                              End Sub)
            Return result
        End Function

        Private Class ClientAsyncResult
            Implements IClientAsyncResult

            Public Work As Task
            Private ReadOnly _message As IMessage, _state As Object

            Public Sub New(ByVal aMessage As IMessage, ByVal aState As Object)
                _message = aMessage
                _state = aState
            End Sub

            Public ReadOnly Property Message As IMessage Implements IClientAsyncResult.Message
                Get
                    Work.Wait()
                    Return _message
                End Get
            End Property

            Public ReadOnly Property IsCompleted As Boolean Implements IAsyncResult.IsCompleted
                Get
                    Return Work.IsCompleted
                End Get
            End Property

            Public ReadOnly Property AsyncWaitHandle As Threading.WaitHandle Implements IAsyncResult.AsyncWaitHandle
                Get
                    Return CType(Work, IAsyncResult).AsyncWaitHandle
                End Get
            End Property

            Public ReadOnly Property AsyncState As Object Implements IAsyncResult.AsyncState
                Get
                    Return _state
                End Get
            End Property

            Public ReadOnly Property CompletedSynchronously As Boolean Implements IAsyncResult.CompletedSynchronously
                Get
                    Return False
                End Get
            End Property
        End Class

    End Class

End Namespace
