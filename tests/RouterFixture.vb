Imports System.Net
Imports System.Net.Sockets
Imports System.Web.Services.Protocols
Imports Xunit

''' <summary>
''' Starts the engine's stand-in once, on a free loopback port, for every test in the collection.
''' </summary>
Public Class RouterFixture
    Implements IDisposable

    Private ReadOnly router As RpcRouter.Router
    Public ReadOnly Url As String

    Public Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        router = New RpcRouter.Router(port)
        router.Start()
        Url = "http://localhost:" & port & "/IRMWebServices/servlet/rpcrouter"
    End Sub

    ''' <summary>
    ''' Signs in as a caller does and answers the session key.
    ''' </summary>
    Public Function SignIn() As String
        Dim login As New IRMProxies.LoginManagerEJBService() With {.Url = Url}
        Return login.integrationLogin("jsmith", "secret", "records", "host", "en")
    End Function

    ''' <summary>
    ''' A proxy at the stand-in whose headerValue holds the given header.
    ''' </summary>
    Public Function Proxy(Of T As {SoapHttpClientProtocol, New})(ByVal header As SoapHeader) As T
        Dim made As Object = New T()
        made.Url = Url
        made.headerValue = header
        Return CType(made, T)
    End Function

    ''' <summary>
    ''' An IRMProxies proxy at the stand-in, signed in, with the key in its headerValue.
    ''' </summary>
    Public Function Signed(Of T As {SoapHttpClientProtocol, New})() As T
        Return Proxy(Of T)(New IRMProxies.SoapHeaderHandler() With {.EJBKey = SignIn()})
    End Function

    ''' <summary>
    ''' The last call the stand-in received, echoed as XML text.
    ''' </summary>
    Public ReadOnly Property LastCall As String
        Get
            Return router.LastCall
        End Get
    End Property

    ''' <summary>
    ''' The wire type of each parameter of that call, one space between each.
    ''' </summary>
    Public ReadOnly Property LastTypes As String
        Get
            Return router.LastTypes
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        router.Close()
    End Sub
End Class

<CollectionDefinition("router")>
Public Class RouterCollection
    Implements ICollectionFixture(Of RouterFixture)
End Class
