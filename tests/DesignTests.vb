Imports IRMProxies
Imports Xunit

''' <summary>
''' Component design and life cycle design send the session key.
''' </summary>
<Collection("router")>
Public Class DesignTests
    Private ReadOnly router As RouterFixture

    Public Sub New(ByVal router As RouterFixture)
        Me.router = router
    End Sub

    <Fact>
    Public Sub ComponentDesignAddsProfilesAndSendsNamesInOrder()
        ' Profiles are added through a number operation. getDefaultByName is checked through the
        ' echo of its two names in order.
        Dim design = router.Signed(Of ComponentDesignControllerEJBService)()
        Assert.IsType(Of Long)(design.addProfile("<profile/>"))
        Assert.Equal("<getDefaultByName><definitionName>Box</definitionName><defaultName>Blue</defaultName></getDefaultByName>", design.getDefaultByName("Box", "Blue"))
    End Sub

    <Fact>
    Public Sub ComponentDesignThrowsForAnIdThatCannotBeConverted()
        ' Nothing listens at this Url. The test expects InvalidCastException, not a network error,
        ' so converting "abc" to an id must fail before any request is sent.
        Dim design As New ComponentDesignControllerEJBService() With {.Url = "http://localhost:1/nothing-listens-here"}
        Assert.Throws(Of InvalidCastException)(Sub() design.deleteProfile("abc"))
    End Sub

    <Fact>
    Public Sub LifeCycleDesignAddsSuspensionsAndSendsTheId()
        Dim design = router.Signed(Of LifeCycleDesignControllerEJBService)()
        Assert.IsType(Of Long)(design.addLifeCycleSuspension("<suspension/>"))
        ' The id given as text "42" is echoed as LifeCycleCodePhaseID 42.
        Assert.Equal("<getLifeCycleManagementCodePhaseForId><LifeCycleCodePhaseID>42</LifeCycleCodePhaseID></getLifeCycleManagementCodePhaseForId>", design.getLifeCycleManagementCodePhaseForId("42"))
    End Sub
End Class
