Imports System.Web.Services.Protocols
Imports NetWebServicesClientProxy.ibm.com
Imports Xunit

''' <summary>
''' NetWebServicesClientProxyibmcom's file plan components and file plan design, blocking and Begin/End.
''' </summary>
<Collection("router")>
Public Class ClientProxyTests
    ''' <summary>
    ''' xUnit hands every class in the "router" collection the same RouterFixture through the
    ''' constructor. The classes in one collection run one after another, so the router's LastCall
    ''' and LastTypes are not overwritten by another test in the middle of a test.
    ''' </summary>
    Private ReadOnly router As RouterFixture

    Public Sub New(ByVal router As RouterFixture)
        Me.router = router
    End Sub

    ''' <summary>
    ''' The header type comes from NetSoapHeaderHandler, the type the client proxy library's
    ''' headerValue is given in these tests, not the IRMProxies one.
    ''' </summary>
    Private Function Header(ByVal key As String) As NetSoapHeaderHandler.SoapHeaderHandler
        Return New NetSoapHeaderHandler.SoapHeaderHandler() With {.EJBKey = key}
    End Function

    <Fact>
    Public Sub FilePlanComponentsAnswerBlockingAndThroughBeginEnd()
        ' SignIn adds a fresh key to the router's sessions, so calls through this header pass the
        ' router's check.
        Dim components = router.Proxy(Of FilePlanComponentControllerEJBService)(Header(router.SignIn()))
        ' addFilePlanComponent is one of the router's number operations. It answers the next value
        ' of a counter that starts at zero and is incremented before use, so the first answer is 1
        ' and every answer is above 0.
        Assert.True(components.addFilePlanComponent(1, "<box/>", 2) > 0)
        ' For any operation that is not a number operation, the router answers with its echo of
        ' the call, with the parameters in the order they arrived. Here 2 comes back as
        ' filePlanComponentId and 1 as filePlanViewId, so Begin/End sends the same order as the
        ' blocking call.
        Assert.Equal("<getAllowedTargetList><filePlanComponentId>2</filePlanComponentId><filePlanViewId>1</filePlanViewId></getAllowedTargetList>",
                     components.EndgetAllowedTargetList(components.BegingetAllowedTargetList(2, 1, Nothing, Nothing)))
        ' The router builds keys as user & "-" & count and increments the count before using it,
        ' so a key ending in "-0" is never issued and is always refused.
        components.headerValue = Header("nobody-0")
        ' Begin only starts the request. The refusal comes back as a 500 fault, and the
        ' SoapException surfaces at End.
        Dim pending As IAsyncResult = components.BegingetTargetList(1, 2, 0, 10, Nothing, Nothing)
        Assert.Throws(Of SoapException)(Function() components.EndgetTargetList(pending))
    End Sub

    <Fact>
    Public Sub FilePlanDesignAnswersBlockingAndThroughBeginEnd()
        ' This repeats the file plan component checks for the design controller: a number answer,
        ' then an echo that shows the argument order through Begin/End.
        Dim design = router.Proxy(Of FilePlanDesignControllerEJBService)(Header(router.SignIn()))
        Assert.True(design.addRelationshipDefinition("<relationship/>") > 0)
        Assert.Equal("<getAllowedComponentDefinitionTargetList><definitionId>3</definitionId><viewId>1</viewId></getAllowedComponentDefinitionTargetList>",
                     design.EndgetAllowedComponentDefinitionTargetList(design.BegingetAllowedComponentDefinitionTargetList(3, 1, Nothing, Nothing)))
        ' "nobody-0" can never be signed in, so the call through Begin/End must fail at End.
        design.headerValue = Header("nobody-0")
        Dim pending As IAsyncResult = design.BegingetFilePlanViewByID(1, Nothing, Nothing)
        Assert.Throws(Of SoapException)(Function() design.EndgetFilePlanViewByID(pending))
    End Sub
End Class
