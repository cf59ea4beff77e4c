Imports IRMProxies
Imports Xunit

''' <summary>
''' The other IRMProxies controllers, signed in, with the key in headerValue.
''' </summary>
<Collection("router")>
Public Class ControllerTests
    ''' <summary>
    ''' The router keeps LastCall and LastTypes from the most recent call only. Each test therefore
    ''' reads them right after the call it checks.
    ''' </summary>
    Private ReadOnly router As RouterFixture

    Public Sub New(ByVal router As RouterFixture)
        Me.router = router
    End Sub

    <Fact>
    Public Sub RecordsOperationsAddsAChargeOutAndReadsItBack()
        ' Signed signs in again for each test, so every test uses its own live key.
        Dim records = router.Signed(Of RecordsOperationsControllerEJBService)()
        Dim id As Object = records.addChargeOut("<chargeOut/>", 1)
        ' addChargeOut is a number operation, so the router types its result as xsd:long and the
        ' proxy gives back a boxed Long.
        Assert.IsType(Of Long)(id)
        ' getChargeOutByID is not a number operation, so the answer is the echo. The id from the
        ' previous call must appear unchanged as lChargeOutID.
        Assert.Equal("<getChargeOutByID><lChargeOutID>" & id & "</lChargeOutID></getChargeOutByID>", records.getChargeOutByID(CStr(id)))
    End Sub

    <Fact>
    Public Sub RecordsOperationsPassOnSendsItsDatesInOrderAndConversionAnswersANumber()
        Dim records = router.Signed(Of RecordsOperationsControllerEJBService)()
        Assert.IsType(Of Long)(records.passOn("5", 8, "2026-01-02", "2026-02-03", 1))
        ' The echo keeps the names and order of the parameters. The dates sent as text come back
        ' exactly as they were given.
        Assert.Equal("<passOn><lChargeOutID>5</lChargeOutID><lUserID>8</lUserID><strPassOnDate>2026-01-02</strPassOnDate><strChargeOutDueDate>2026-02-03</strChargeOutDueDate><enumValidateUserForChargeOut>1</enumValidateUserForChargeOut></passOn>", router.LastCall)
        ' convertReservationToChargeOut is given a Long here. The next test gives it text to check
        ' the wire type.
        Assert.IsType(Of Long)(records.convertReservationToChargeOut(9L, 1, "<chargeOut/>"))
    End Sub

    <Fact>
    Public Sub RecordsOperationsSendIdsAsLongWhenTheCallerGivesText()
        Dim records = router.Signed(Of RecordsOperationsControllerEJBService)()
        records.convertReservationToChargeOut("9", 1, "<chargeOut/>")
        ' LastTypes holds the xsi:type of each parameter without its prefix. The text "9" went out
        ' as long, so the proxy converts the id before sending it.
        Assert.Equal("long int string", router.LastTypes)
        records.putAway("5", "2026-01-02", "1")
        ' putAway mixes its types: "5" goes out as long, the date as string, and "1" as int.
        Assert.Equal("long string int", router.LastTypes)
    End Sub

    <Fact>
    Public Sub ConfigurationFindsAHostAndReadsAUserSetting()
        Dim config = router.Signed(Of ConfigControllerEJBService)()
        ' getHostIDByHostName is a number operation, so its answer is read as a Long.
        Assert.IsType(Of Long)(config.getHostIDByHostName("archive"))
        ' "42" is given as text and echoed as userID 42, with the key after it in the same order.
        Assert.Equal("<getUserConfigValue><userID>42</userID><key>theme</key></getUserConfigValue>", config.getUserConfigValue("42", "theme"))
    End Sub

    <Fact>
    Public Sub DefinitionsAddAComponentDefinitionWithItsArgumentsInOrder()
        Dim definitions = router.Signed(Of DefinitionControllerEJBService)()
        Assert.IsType(Of Long)(definitions.addComponentDefinition("Box", "2", 3))
        ' The order is compDefName, compDefType, prmViewID. The type given as text "2" reaches the
        ' router as 2.
        Assert.Equal("<addComponentDefinition><compDefName>Box</compDefName><compDefType>2</compDefType><prmViewID>3</prmViewID></addComponentDefinition>", router.LastCall)
    End Sub

    <Fact>
    Public Sub FilePlanComponentsAddAComponentAndListTargets()
        Dim components = router.Signed(Of FilePlanComponentControllerEJBService)()
        Assert.IsType(Of Long)(components.addFilePlanComponent(1, "<box/>", 2))
        ' The four arguments come back in the order view, component, block start, block size, the
        ' same order as the call.
        Assert.Equal("<getTargetList><filePlanViewId>1</filePlanViewId><filePlanComponentId>2</filePlanComponentId><blockStart>0</blockStart><blockSize>10</blockSize></getTargetList>", components.getTargetList(1, 2, 0, 10))
        Assert.Equal("<getAllowedTargetList><filePlanComponentId>2</filePlanComponentId><filePlanViewId>1</filePlanViewId></getAllowedTargetList>", components.getAllowedTargetList(2, 1))
    End Sub

    <Fact>
    Public Sub FilePlanComponentsOpenAContentStreamByItsContentId()
        Dim components = router.Signed(Of FilePlanComponentControllerEJBService)()
        ' openContentStreamForRead answers a number. The content id "doc-17" stays text, while the
        ' fpcId "4" is echoed as 4.
        Assert.IsType(Of Long)(components.openContentStreamForRead("4", "doc-17"))
        Assert.Equal("<openContentStreamForRead><fpcId>4</fpcId><contentID>doc-17</contentID></openContentStreamForRead>", router.LastCall)
    End Sub

    <Fact>
    Public Sub FilePlanComponentsSendIdsAsLongWhenTheCallerGivesText()
        Dim components = router.Signed(Of FilePlanComponentControllerEJBService)()
        components.removeFromSource("1", "2", "3")
        ' Every one of the three text arguments went out as long.
        Assert.Equal("long long long", router.LastTypes)
        components.getFilePlanComponentPrimaryViewId("4")
        Assert.Equal("long", router.LastTypes)
        components.setSource("1", "2", "3", "4")
        Assert.Equal("long long long long", router.LastTypes)
        ' readContentStream sends both the id and the size, "512", as long.
        components.readContentStream("4", "512")
        Assert.Equal("long long", router.LastTypes)
    End Sub

    <Fact>
    Public Sub FilePlanDesignAddsAViewAndListsAllowedSources()
        Dim design = router.Signed(Of FilePlanDesignControllerEJBService)()
        Assert.IsType(Of Long)(design.addFilePlanView("<view/>"))
        ' The view id is given as text "1" and echoed as 1, after the definition id 3.
        Assert.Equal("<getAllowedComponentDefinitionSourceList><definitionId>3</definitionId><viewId>1</viewId></getAllowedComponentDefinitionSourceList>", design.getAllowedComponentDefinitionSourceList(3, "1"))
    End Sub

    <Fact>
    Public Sub UsersAddAUserAndFindAGroupByItsExternalId()
        Dim users = router.Signed(Of UserControllerEJBService)()
        Assert.IsType(Of Long)(users.addUser("<user/>"))
        ' The Boolean True is written on the wire as "true".
        Assert.Equal("<getGroupByExternalGroupId><extGroupId>cn=staff</extGroupId><hostId>3</hostId><checkAccess>true</checkAccess></getGroupByExternalGroupId>", users.getGroupByExternalGroupId("cn=staff", "3", True))
    End Sub
End Class
