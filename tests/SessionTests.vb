Imports System.Web.Services.Protocols
Imports NetWebServicesClientProxy.ibm.com
Imports Xunit

''' <summary>
''' The session key in the header of both libraries, and the client controller.
''' </summary>
<Collection("router")>
Public Class SessionTests
    Private ReadOnly router As RouterFixture

    Public Sub New(ByVal router As RouterFixture)
        Me.router = router
    End Sub

    ''' <summary>
    ''' The client controller takes the NetSoapHeaderHandler header, built here around the given
    ''' key.
    ''' </summary>
    Private Function Controller(ByVal key As String) As ClientControllerEJBService
        Return router.Proxy(Of ClientControllerEJBService)(New NetSoapHeaderHandler.SoapHeaderHandler() With {.EJBKey = key})
    End Function

    <Fact>
    Public Sub BothHeaderTypesCarryTheKeyAndAnUnknownKeyIsRefused()
        Dim key As String = router.SignIn()
        Dim records = router.Proxy(Of IRMProxies.RecordsOperationsControllerEJBService)(New IRMProxies.SoapHeaderHandler() With {.EJBKey = key})
        ' getRecordsOperationsControllerAsString has no parameters and is not a number operation,
        ' so the answer is its empty echo.
        Assert.Equal("<getRecordsOperationsControllerAsString />", records.getRecordsOperationsControllerAsString())
        ' This changes the key inside the header object the proxy already holds, so the next call
        ' carries "nobody-0", a key the router never issues.
        records.headerValue.EJBKey = "nobody-0"
        Assert.Throws(Of SoapException)(Function() records.getRecordsOperationsControllerAsString())
        ' A key that was never issued is refused through the client proxy library's header type as
        ' well.
        Assert.Throws(Of SoapException)(Function() Controller("nobody-0").getBeanId())
    End Sub

    <Fact>
    Public Sub ClientControllerAnswersBlockingAndThroughBeginEnd()
        Dim client As ClientControllerEJBService = Controller(router.SignIn())
        Assert.Equal("<getRecordsOperationsControllerAsString />", client.getRecordsOperationsControllerAsString())
        ' Begin/End gives the same empty echo as a blocking call.
        Assert.Equal("<getBeanId />", client.EndgetBeanId(client.BegingetBeanId(Nothing, Nothing)))
    End Sub

    <Fact>
    Public Sub LogoutForgetsTheKey()
        Dim client As ClientControllerEJBService = Controller(router.SignIn())
        ' logout passes because the key is still signed in, and then the router removes that key
        ' from its sessions. The header still holds the key, so every later call with it is
        ' refused, whether blocking or through Begin/End.
        client.logout()
        Assert.Throws(Of SoapException)(Function() client.getUserControllerAsString())
        Assert.Throws(Of SoapException)(Function() client.EndgetUserControllerAsString(client.BegingetUserControllerAsString(Nothing, Nothing)))
    End Sub
End Class
