' Each test makes one call through a wrapper and checks two sides of it. One is the value handed
' back from a reply body given for the operation's action. The other is the single request
' recorded at the service's address, with its arguments read by name. Expected argument strings
' are the XML forms of the values: integers as digits and booleans as lowercase true. ReplyIn is
' used where the reply elements must sit in a namespace other than the action's prefix, as the
' login and sync contracts need.
Imports Crossroads.Logging
Imports Crossroads.Model
Imports Crossroads.ProxyService

''' <summary>
''' One call through each data service wrapper: it reaches the stand-in at the service's address
''' with the operation's action, the caller's arguments and the UserID header, and the wrapper
''' hands back what the reply carries.
''' </summary>
Public Class DataServiceTests
    Inherits StandInTests

    ''' <summary>
    ''' Action prefixes for the two contract namespaces the wrappers use; the one ending in _NS
    ''' drops the trailing slash because it names an XML namespace, not an action prefix.
    ''' </summary>
    Private Const USDA As String = "www.fns.usda.gov/WIC/Crossroads/"
    Private Const PELROLIA As String = "www.fns.pelrolia.gov/WIC/Crossroads/"
    Private Const PELROLIA_NS As String = "www.fns.pelrolia.gov/WIC/Crossroads"

    Public Sub New(ByVal fixture As StandInFixture)
        MyBase.New(fixture)
    End Sub

    <Fact>
    Public Sub VersioningHandsBackTheApplicationVersion()
        Const Action As String = USDA & "IVersioningDataService/GetStateApplicationVersion"
        ' The wrapper must return the Result element's text unchanged as its String result.
        Reply(Action, New XElement("GetStateApplicationVersionResult", "2.4.1"))
        Assert.Equal("2.4.1", New VersioningDataServiceWrapper().GetStateApplicationVersion())
        ' OnlyRequest is called only for the checks it makes; the body it returns is not needed
        ' here.
        OnlyRequest("VersioningDataService.svc", Action)
    End Sub

    <Fact>
    Public Sub LoginLogsItsClientsCreationAndCarriesTheByRefArgumentBothWays()
        ' The login actions sit under a namespace that matches neither constant, while their reply
        ' elements must be in PELROLIA_NS.
        Const Action As String = "www.agency.example/WIC/Crossroads/ILoginDataService/GetAppUserTypeByUserName"
        Dim trace As New IO.StringWriter()
        Dim listener As New TextWriterTraceListener(trace)
        ' The listener is attached only around the constructor and removed in Finally, so later
        ' tests never write into this StringWriter.
        Diagnostics.Trace.Listeners.Add(listener)
        Dim login As LoginDataServiceWrapper
        Try
            login = New LoginDataServiceWrapper()
            ' Flushing before removal makes sure everything the constructor traced has reached the
            ' StringWriter.
            listener.Flush()
        Finally
            Diagnostics.Trace.Listeners.Remove(listener)
        End Try
        Assert.Contains("Crossroads.ProxyService.LoginDataServiceWrapper: CreateServiceClient: Entry()", trace.ToString())

        ' The reply carries both the Boolean result and the out-value of the ByRef argument, 5.
        ReplyIn(PELROLIA_NS, Action, New XElement("GetAppUserTypeByUserNameResult", True), New XElement("AppUserTypeID", 5))
        ' 7 is sent and 5 must come back: the request must hold 7 and the variable must hold 5
        ' afterward, which shows the argument travels in both directions.
        Dim appUserTypeID As Integer = 7
        Assert.True(login.GetAppUserTypeByUserName("nurse.jones", appUserTypeID))
        Assert.Equal(5, appUserTypeID)
        Dim sent = Args(OnlyRequest("LoginDataService.svc", Action))
        Assert.Equal("nurse.jones", sent("UserName"))
        Assert.Equal("7", sent("AppUserTypeID"))
    End Sub

    <Fact>
    Public Sub LoginBuiltWithALoggerFactoryHasAClient()
        Const Action As String = "www.agency.example/WIC/Crossroads/ILoginDataService/GetUserByUserName"
        ' The LoggerFactory constructor must also build a working client: the call reaches the
        ' server, and the empty reply yields Nothing.
        Assert.Null(New LoginDataServiceWrapper(New LoggerFactory()).GetUserByUserName("nurse.jones"))
        Assert.Equal("nurse.jones", Args(OnlyRequest("LoginDataService.svc", Action))("UserName"))
    End Sub

    <Fact>
    Public Sub SecurityVerifiesAUserName()
        Const Action As String = PELROLIA & "ISecurityDataService/VerifyUserByUserName"
        Reply(Action, New XElement("VerifyUserByUserNameResult", True))
        Assert.True(New SecurityDataServiceWrapper().VerifyUserByUserName("nurse.jones"))
        Assert.Equal("nurse.jones", Args(OnlyRequest("SecurityDataService.svc", Action))("UserName"))
    End Sub

    <Fact>
    Public Sub CommonSendsAMailMessage()
        Const Action As String = USDA & "ICommonDataService/SendMail"
        Reply(Action, New XElement("SendMailResult", True))
        ' Only the element name is checked: the mail message must travel as the single child of
        ' the request body, named serializeableMailMessage.
        Assert.True(New CommonDataServiceWrapper().SendMail(New Crossroads.Framework.Network.SerializeableMailMessage()))
        Assert.Equal("serializeableMailMessage", OnlyRequest("CommonDataService.svc", Action).Elements().Single().Name.LocalName)
    End Sub

    <Fact>
    Public Sub AppointmentGetsAVendorTrainingType()
        Const Action As String = USDA & "IAppointmentDataService/GetVendorTrainingTypeforTIPReport"
        Reply(Action, New XElement("GetVendorTrainingTypeforTIPReportResult", "Annual"))
        ' Integer arguments go out as their decimal text, so 2026 is expected as "2026".
        Assert.Equal("Annual", New AppointmentDataServiceWrapper().GetVendorTrainingTypeforTIPReport("V-123", 2026))
        Dim sent = Args(OnlyRequest("AppointmentDataService.svc", Action))
        Assert.Equal("V-123", sent("VendorWICID"))
        Assert.Equal("2026", sent("FiscalYear"))
    End Sub

    <Fact>
    Public Sub CarePlanDeletesAPeerCounseling()
        Const Action As String = USDA & "ICarePlanDataService/DeletePeerCounseling"
        Reply(Action, New XElement("DeletePeerCounselingResult", True))
        Assert.True(New CarePlanDataServiceWrapper().DeletePeerCounseling(31))
        Assert.Equal("31", Args(OnlyRequest("CarePlanDataService.svc", Action))("PeerCounselingID"))
    End Sub

    <Fact>
    Public Sub CertificationAsksWhetherAnIndividualIsCertified()
        Const Action As String = USDA & "ICertificationDataService/IsIndividualCertified"
        Reply(Action, New XElement("IsIndividualCertifiedResult", True))
        Assert.True(New CertificationDataServiceWrapper().IsIndividualCertified(1001))
        Assert.Equal("1001", Args(OnlyRequest("CertificationDataService.svc", Action))("IndividualID"))
    End Sub

    <Fact>
    Public Sub CertificationUpdateDataItemSendsItsRequestMessage()
        Const Action As String = USDA & "ICertificationDataService/UpdateDataItem"
        ' No reply body is given, so the empty Response comes back; even so, the message-contract
        ' operation must return a response object rather than Nothing.
        Assert.NotNull(New CertificationDataServiceWrapper().UpdateDataItem(New CertificationDataService.UpdateDataItemRequest()))
        ' The body's root must be the UpdateDataItem element in the contract namespace, which
        ' shows the request message was sent unwrapped by the wrapper.
        Assert.Equal(XName.Get("UpdateDataItem", "www.fns.usda.gov/WIC/Crossroads"), OnlyRequest("CertificationDataService.svc", Action).Name)
    End Sub

    <Fact>
    Public Sub DataSyncGetsTheLocalAgencyOfAClinic()
        Const Action As String = USDA & "IDataSyncDataService/GetLocalAgencyIDOfClinic"
        Reply(Action, New XElement("GetLocalAgencyIDOfClinicResult", 3))
        Assert.Equal(3, New DataSyncDataServiceWrapper().GetLocalAgencyIDOfClinic(12))
        Assert.Equal("12", Args(OnlyRequest("DataSyncDataService.svc", Action))("ClinicID"))
    End Sub

    <Fact>
    Public Sub DocumentGenerationFillsATemplate()
        Const Action As String = USDA & "IDocumentGenerationDataService/GenerateTextFromWord"
        Reply(Action, New XElement("GenerateTextFromWordResult", "Dear Jones"))
        Dim data As New Dictionary(Of String, String) From {{"Name", "Jones"}}
        Assert.Equal("Dear Jones", New DocumentGenerationDataServiceWrapper().GenerateTextFromWord("Letter", data))
        Dim body As XElement = OnlyRequest("DocumentGenerationDataService.svc", Action)
        Assert.Equal("Letter", Args(body)("TemplateName"))
        ' The text of the DataDictionary argument joins the one entry's key and value, Name
        ' followed by Jones, as "NameJones".
        Assert.Equal("NameJones", Args(body)("DataDictionary"))
    End Sub

    <Fact>
    Public Sub FamilyGetsAWicID()
        Const Action As String = USDA & "IFamilyDataService/GetFamilyWICID"
        Reply(Action, New XElement("GetFamilyWICIDResult", "WIC-555"))
        Assert.Equal("WIC-555", New FamilyDataServiceWrapper().GetFamilyWICID(555))
        Assert.Equal("555", Args(OnlyRequest("FamilyDataService.svc", Action))("FamilyID"))
    End Sub

    <Fact>
    Public Sub FinanceGetsARebateReport()
        Const Action As String = USDA & "IFinanceDataService/GetRebateReportForSupplier"
        Reply(Action, New XElement("GetRebateReportForSupplierResult", 17))
        Assert.Equal(17, New FinanceDataServiceWrapper().GetRebateReportForSupplier(3, True))
        Dim sent = Args(OnlyRequest("FinanceDataService.svc", Action))
        Assert.Equal("3", sent("SupplierID"))
        ' A Boolean goes out in its XML form, lowercase "true", not as "True".
        Assert.Equal("true", sent("IsEBT"))
    End Sub

    <Fact>
    Public Sub FinanceAlabamaFinancialTransactionGoesOutUnderTheContractsAction()
        Const Action As String = USDA & "IFinanceDataService/AlabamaFinancialTransaction"
        Dim transactions As New List(Of AccountingTransaction.AccountingTransactionAl) From {New AccountingTransaction.AccountingTransactionAl()}
        ' No reply body is given, so the result is Nothing; what is checked is that the
        ' Transaction element holds one child for each list item, here one.
        Assert.Null(New FinanceDataServiceWrapper().AlabamaFinancialTransaction(transactions))
        ' The Transaction element is looked up in the contract namespace, so a differently
        ' qualified element would fail with a null reference before Single is checked.
        Assert.Single(OnlyRequest("FinanceDataService.svc", Action).Element(XName.Get("Transaction", "www.fns.usda.gov/WIC/Crossroads")).Elements())
    End Sub

    <Fact>
    Public Sub FoodReachesOperationsOfTheFirstAndALaterPart()
        Const ByCode As String = USDA & "IFoodDataService/GetUPCIDByCode"
        Const CategoryID As String = USDA & "IFoodDataService/GetFoodCategoryID"
        Reply(ByCode, New XElement("GetUPCIDByCodeResult", 88))
        Reply(CategoryID, New XElement("GetFoodCategoryIDResult", 6))
        Dim food As New FoodDataServiceWrapper()
        ' The same wrapper and client serve both calls, showing that operations from different
        ' parts of the wrapper are reached through one client.
        Assert.Equal(88, food.GetUPCIDByCode("0123456789012"))
        Assert.Equal("0123456789012", Args(OnlyRequest("FoodDataService.svc", ByCode))("UPCCode"))
        ' Clearing Received between the calls lets OnlyRequest check the second request alone.
        Server.Received.Clear()
        Assert.Equal(6, food.GetFoodCategoryID("DAIRY"))
        Assert.Equal("DAIRY", Args(OnlyRequest("FoodDataService.svc", CategoryID))("FoodCategoryCode"))
    End Sub

    <Fact>
    Public Sub InventoryChecksAProductName()
        Const Action As String = PELROLIA & "IInventoryDataService/IsProductNameAvailable"
        Reply(Action, New XElement("IsProductNameAvailableResult", True))
        Assert.True(New InventoryDataServiceWrapper().IsProductNameAvailable("Breast pump"))
        Assert.Equal("Breast pump", Args(OnlyRequest("InventoryDataService.svc", Action))("TypeName"))
    End Sub

    <Fact>
    Public Sub InventorySavesAFarmersMarketFosterCardIssuanceUnderItsOwnAction()
        Const Action As String = PELROLIA & "IInventoryDataService/SaveFarmersMarketFosterCardIssuance"
        ' No reply body is given, so the result is Nothing; the check is that the request goes out
        ' under this operation's own action, carrying IndividualID 3.
        Assert.Null(New InventoryDataServiceWrapper().SaveFarmersMarketFosterCardIssuance(New FarmersMarketCardIssuance(), 3))
        Assert.Equal("3", Args(OnlyRequest("InventoryDataService.svc", Action))("IndividualID"))
    End Sub

    <Fact>
    Public Sub RedemptionCountsBatchFiles()
        Const Action As String = USDA & "IRedemptionDataService/GetBatchProcessFileCount"
        Reply(Action, New XElement("GetBatchProcessFileCountResult", 4))
        Assert.Equal(4, New RedemptionDataServiceWrapper().GetBatchProcessFileCount(2, 9))
        Dim sent = Args(OnlyRequest("RedemptionDataService.svc", Action))
        Assert.Equal("2", sent("BatchGroupID"))
        Assert.Equal("9", sent("WICEBTSystemID"))
    End Sub

    <Fact>
    Public Sub VendorChecksASnapID()
        Const Action As String = USDA & "IVendorDataService/SNAPIDCheck"
        Reply(Action, New XElement("SNAPIDCheckResult", True))
        Assert.True(New VendorDataServiceWrapper().SNAPIDCheck("SNAP-77", 19))
        Dim sent = Args(OnlyRequest("VendorDataService.svc", Action))
        Assert.Equal("SNAP-77", sent("SNAPID"))
        Assert.Equal("19", sent("VendorID"))
    End Sub

    <Fact>
    Public Sub FactoryHandsBackTheLoginSecurityAndCommonWrappers()
        Reply(USDA & "ICommonDataService/GetServerName", New XElement("GetServerNameResult", "hub-7"))
        ' Only the Common wrapper makes a call, so only one request is expected; the Login and
        ' Security wrappers are checked by type alone.
        Assert.IsType(Of LoginDataServiceWrapper)(DataServicesFactory.GetLoginDataservice())
        Assert.IsType(Of SecurityDataServiceWrapper)(DataServicesFactory.GetSecurityDataservice())
        Assert.Equal("hub-7", DataServicesFactory.GetCommonDataservice().GetServerName())
        OnlyRequest("CommonDataService.svc", USDA & "ICommonDataService/GetServerName")
    End Sub
End Class
