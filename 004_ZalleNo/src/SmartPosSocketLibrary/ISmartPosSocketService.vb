Imports RemObjects.DataAbstract.Server
Namespace SmartPosSocketLibrary
    ''' <summary>
    ''' Synchronous contract for the remote service: three argument-free calls that each return a
    ''' string, on top of the data-access calls inherited from the base service interface.
    ''' </summary>
    Public Interface ISmartPosSocketService
        Inherits RemObjects.DataAbstract.Server.IDataAbstractService

        Function ServerSocketVersion() As String
        Function ClientSocketCompatibleVersion() As String
        Function LicenseType() As String

    End Interface

    ''' <summary>
    ''' Begin/End pattern for the same three calls: each Begin call returns an IAsyncResult, which
    ''' must be passed to the matching End call to get the string.
    ''' </summary>
    Public Interface ISmartPosSocketService_Async
        Inherits RemObjects.DataAbstract.Server.IDataAbstractService_Async

        Function BeginServerSocketVersion(ByVal __Callback As System.AsyncCallback, ByVal __UserData As Object) As System.IAsyncResult
        Function EndServerSocketVersion(ByVal __AsyncResult As System.IAsyncResult) As String
        Function BeginClientSocketCompatibleVersion(ByVal __Callback As System.AsyncCallback, ByVal __UserData As Object) As System.IAsyncResult
        Function EndClientSocketCompatibleVersion(ByVal __AsyncResult As System.IAsyncResult) As String
        Function BeginLicenseType(ByVal __Callback As System.AsyncCallback, ByVal __UserData As Object) As System.IAsyncResult
        Function EndLicenseType(ByVal __AsyncResult As System.IAsyncResult) As String

    End Interface
End Namespace
