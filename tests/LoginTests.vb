Imports System.Web.Services.Protocols
Imports Xunit

''' <summary>
''' Sign in, data sources and engine version, through both login proxies.
''' </summary>
<Collection("router")>
Public Class LoginTests
    Private ReadOnly router As RouterFixture

    Public Sub New(ByVal router As RouterFixture)
        Me.router = router
    End Sub

    <Fact>
    Public Sub IrmLoginSignsInListsAndRefusesAnEmptyUser()
        ' No header is set. The router handles any operation whose name starts with "integration"
        ' before it checks for a signed-in key.
        Dim login As New IRMProxies.LoginManagerEJBService() With {.Url = router.Url}
        Dim first As String = login.integrationLogin("jsmith", "secret", "records", "host", "en")
        Dim second As String = login.integrationHostLogin("jsmith", "7", "secret", "records", "<groups/>", "en")
        ' This reads LastTypes of integrationHostLogin right after the call: its second argument,
        ' "7", went out as long.
        Assert.Equal("string long string string string string", router.LastTypes)
        Assert.StartsWith("jsmith-", first)
        Assert.StartsWith("jsmith-", second)
        ' Each sign-in increments the router's key counter, so two sign-ins as the same user get
        ' different keys, for example jsmith-3 and jsmith-4.
        Assert.NotEqual(first, second)
        ' Both calls are open operations with no parameters. Their echo is an empty element.
        Assert.Equal("<getDataSourceList />", login.getDataSourceList())
        Assert.Equal("<getEngineVersion />", login.getEngineVersion())
        ' The router refuses an empty user name with a fault, which the proxy raises as
        ' SoapException.
        Assert.Throws(Of SoapException)(Function() login.integrationLogin("", "secret", "records", "host", "en"))
    End Sub

    <Fact>
    Public Sub ClientProxyLoginSignsInBlockingAndThroughBeginEnd()
        Dim login As New NetWebServicesClientProxy.ibm.com.LoginManagerEJBService() With {.Url = router.Url}
        Dim blocking As String = login.integrationLogin("jsmith", "secret", "records", "host", "en")
        ' A sign-in through Begin/End gets its own key, which starts with the second user's name.
        Dim pending As IAsyncResult = login.BeginintegrationLogin("ajones", "secret", "records", "host", "en", Nothing, Nothing)
        Dim later As String = login.EndintegrationLogin(pending)
        Assert.StartsWith("jsmith-", blocking)
        Assert.StartsWith("ajones-", later)
        ' The refusal of the empty user surfaces at End.
        Assert.Throws(Of SoapException)(Function() login.EndintegrationLogin(login.BeginintegrationLogin("", "secret", "records", "host", "en", Nothing, Nothing)))
    End Sub
End Class
