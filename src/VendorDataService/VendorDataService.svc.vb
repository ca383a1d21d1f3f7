' Wraps a remote vendor-data service in a typed, synchronous proxy. VendorDataServiceClient
' inherits System.ServiceModel.ClientBase and implements IVendorDataService, so code written
' against the interface can use it directly. Each operation passes its arguments, in the same
' order, to the member of the same name on MyBase.Channel and returns that member's result without
' inspecting, caching or changing it. A constructor chooses the endpoint and binding, and every
' later call on the same instance shares one channel, created on first use. No call here catches
' anything, so communication, timeout and fault exceptions reach the caller, and a faulted
' instance must be aborted and replaced before further calls.
Imports Crossroads.Model

Namespace VendorDataService
''' <summary>
''' DebuggerStepThrough makes the debugger step over these members instead of into them. The class
''' implements the contract itself, so every Implements clause must name an interface member with an
''' identical signature. Changing a parameter's type, order or ByRef-ness here without the same
''' change in IVendorDataService stops compilation, and changing the interface breaks this class the
''' same way. Opening, closing, aborting and State come from ClientBase.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class VendorDataServiceClient
    Inherits System.ServiceModel.ClientBase(Of VendorDataService.IVendorDataService)
    Implements VendorDataService.IVendorDataService
    
    ''' <summary>
    ''' Builds the client purely from configuration. With no name given, ClientBase looks for the
    ''' endpoint configured for the IVendorDataService contract, and that choice must be unambiguous
    ''' or construction throws.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration, so one application can hold several
    ''' endpoints for the same contract and choose among them by this string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named endpoint's binding and behaviours but replaces its address with this URI
    ''' string. The string must parse as a URI or construction throws.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Does the same override as the String overload but takes a ready EndpointAddress, which can
    ''' carry identity and headers as well as the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Skips configuration entirely. The binding and address come from code, so timeouts and
    ''' message-size quotas are whatever the passed binding sets, and the config file plays no part
    ''' for this instance.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' The Boolean comes straight from the service. A False result and a thrown exception are
    ''' separate outcomes for the caller, and this layer turns neither into the other.
    ''' </summary>
    Public Function DeleteCorporateBankInfo(ByVal CorporateBankInfoID As Integer) As Boolean Implements VendorDataService.IVendorDataService.DeleteCorporateBankInfo
        Return MyBase.Channel.DeleteCorporateBankInfo(CorporateBankInfoID)
    End Function
    
    ''' <summary>
    ''' The model is serialized into the request, so nothing the service sets on it flows back into
    ''' the caller's object. The Integer result is the only value that returns.
    ''' </summary>
    Public Function InsertOrUpdateCorporateBankInfo(ByVal CorporateBankInfo As Crossroads.Model.CorporateBankInfo) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdateCorporateBankInfo
        Return MyBase.Channel.InsertOrUpdateCorporateBankInfo(CorporateBankInfo)
    End Function
    
    ''' <summary>
    ''' Each call deserializes a new List with no caching between calls. Callers may sort or edit
    ''' the result without affecting the service or later calls.
    ''' </summary>
    Public Function GetAllCorporateBankInfo() As System.Collections.Generic.List(Of Crossroads.Model.CorporateBankInfo) Implements VendorDataService.IVendorDataService.GetAllCorporateBankInfo
        Return MyBase.Channel.GetAllCorporateBankInfo()
    End Function
    
    ''' <summary>
    ''' Takes the appeal key plus a whole representative object rather than its key. It returns a
    ''' complete VendorAppeal, so the caller's own appeal instance is not touched and only the
    ''' returned one reflects the call.
    ''' </summary>
    Public Function RemoveVendorAppealRepresentative(ByVal VendorAppealID As Integer, ByVal AppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorAppeal Implements VendorDataService.IVendorDataService.RemoveVendorAppealRepresentative
        Return MyBase.Channel.RemoveVendorAppealRepresentative(VendorAppealID, AppealRepresentative)
    End Function
    
    ''' <summary>
    ''' Mirrors RemoveVendorAppealRepresentative with the same argument shapes. Both return a
    ''' VendorAppeal built from the reply, never the object the caller holds.
    ''' </summary>
    Public Function AddVendorAppealRepresentative(ByVal VendorAppealID As Integer, ByVal AppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorAppeal Implements VendorDataService.IVendorDataService.AddVendorAppealRepresentative
        Return MyBase.Channel.AddVendorAppealRepresentative(VendorAppealID, AppealRepresentative)
    End Function
    
    ''' <summary>
    ''' The result is a separate deserialized hearing, not the argument. Values the service fills in
    ''' appear only on the returned copy, so callers keep that instance for later use.
    ''' </summary>
    Public Function InsertOrUpdateAppealHearing(ByVal VendorAppealHearing As Crossroads.Model.VendorAppealHearing) As Crossroads.Model.VendorAppealHearing Implements VendorDataService.IVendorDataService.InsertOrUpdateAppealHearing
        Return MyBase.Channel.InsertOrUpdateAppealHearing(VendorAppealHearing)
    End Function
    
    ''' <summary>
    ''' The caller's VendorRepresentative is sent by value and is not modified. Keep the returned
    ''' instance when later calls, such as adding the representative to an appeal, need the saved
    ''' state.
    ''' </summary>
    Public Function InsertOrUpdateAppealRepresentative(ByVal VendorAppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorRepresentative Implements VendorDataService.IVendorDataService.InsertOrUpdateAppealRepresentative
        Return MyBase.Channel.InsertOrUpdateAppealRepresentative(VendorAppealRepresentative)
    End Function
    
    ''' <summary>
    ''' The scanned-document link object goes out by value. The Integer result is the only
    ''' information that comes back, so callers wanting the saved object must fetch it separately.
    ''' </summary>
    Public Function InsertOrUpdateVendorAppealScannedDocument(ByVal ScannedDocument As Crossroads.Model.VendorAppealToScannedDocument) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorAppealScannedDocument
        Return MyBase.Channel.InsertOrUpdateVendorAppealScannedDocument(ScannedDocument)
    End Function
    
    ''' <summary>
    ''' Despite the parameter's name, its type is VendorDisqualification, and the result is a new
    ''' instance of that same type. Edits made by the service show only on the result.
    ''' </summary>
    Public Function InsertOrUpdateVendorDisqualification(ByVal VendorViolation As Crossroads.Model.VendorDisqualification) As Crossroads.Model.VendorDisqualification Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorDisqualification
        Return MyBase.Channel.InsertOrUpdateVendorDisqualification(VendorViolation)
    End Function
    
    ''' <summary>
    ''' Keyed by vendor, unlike GetDisqualification, which takes a disqualification key. Both
    ''' parameters are plain Integers, so passing one kind of key to the other method compiles
    ''' without complaint.
    ''' </summary>
    Public Function GetLastestDisqualification(ByVal VendorID As Integer) As Crossroads.Model.VendorDisqualification Implements VendorDataService.IVendorDataService.GetLastestDisqualification
        Return MyBase.Channel.GetLastestDisqualification(VendorID)
    End Function
    
    ''' <summary>
    ''' Looks up by the disqualification's own key. This is the third Integer-keyed route to the
    ''' same VendorDisqualification type, alongside the vendor and investigation lookups.
    ''' </summary>
    Public Function GetDisqualification(ByVal DisqualificationID As Integer) As Crossroads.Model.VendorDisqualification Implements VendorDataService.IVendorDataService.GetDisqualification
        Return MyBase.Channel.GetDisqualification(DisqualificationID)
    End Function
    
    ''' <summary>
    ''' Takes an investigation key. The three disqualification lookups share a return type, so
    ''' callers can handle their results alike whichever key they start from.
    ''' </summary>
    Public Function GetDisqualificationByInvestigation(ByVal InvestigationID As Integer) As Crossroads.Model.VendorDisqualification Implements VendorDataService.IVendorDataService.GetDisqualificationByInvestigation
        Return MyBase.Channel.GetDisqualificationByInvestigation(InvestigationID)
    End Function
    
    ''' <summary>
    ''' Has no parameters, so any selection happens on the service side. The caller gets a new
    ''' List(Of MockParticipant) on each call.
    ''' </summary>
    Public Function GetEducationalBuyParticipants() As System.Collections.Generic.List(Of Crossroads.Model.MockParticipant) Implements VendorDataService.IVendorDataService.GetEducationalBuyParticipants
        Return MyBase.Channel.GetEducationalBuyParticipants()
    End Function
    
    ''' <summary>
    ''' Returns the same type as GetEducationalBuyParticipants. Which list comes back depends only
    ''' on which operation is invoked, not on any flag.
    ''' </summary>
    Public Function GetComplianceBuyParticipants() As System.Collections.Generic.List(Of Crossroads.Model.MockParticipant) Implements VendorDataService.IVendorDataService.GetComplianceBuyParticipants
        Return MyBase.Channel.GetComplianceBuyParticipants()
    End Function
    
    ''' <summary>
    ''' The participant travels by value. Use the returned MockParticipant for anything the service
    ''' changed, because the caller's object stays as it was sent.
    ''' </summary>
    Public Function InsertOrUpdateMockParticipant(ByVal MockParticipant As Crossroads.Model.MockParticipant) As Crossroads.Model.MockParticipant Implements VendorDataService.IVendorDataService.InsertOrUpdateMockParticipant
        Return MyBase.Channel.InsertOrUpdateMockParticipant(MockParticipant)
    End Function
    
    ''' <summary>
    ''' The buy is serialized whole, including any nested members it holds, and a separate
    ''' EducationalBuy instance comes back.
    ''' </summary>
    Public Function InsertOrUpdateEducationalBuy(ByVal educationalBuy As Crossroads.Model.EducationalBuy) As Crossroads.Model.EducationalBuy Implements VendorDataService.IVendorDataService.InsertOrUpdateEducationalBuy
        Return MyBase.Channel.InsertOrUpdateEducationalBuy(educationalBuy)
    End Function
    
    ''' <summary>
    ''' Same model and return types as InsertOrUpdateEducationalBuy. The two differ only in the
    ''' leading ServerID Integer, which is sent ahead of the model.
    ''' </summary>
    Public Function InsertOrUpdateEducationalBuyByServerID(ByVal ServerID As Integer, ByVal educationalBuy As Crossroads.Model.EducationalBuy) As Crossroads.Model.EducationalBuy Implements VendorDataService.IVendorDataService.InsertOrUpdateEducationalBuyByServerID
        Return MyBase.Channel.InsertOrUpdateEducationalBuyByServerID(ServerID, educationalBuy)
    End Function
    
    ''' <summary>
    ''' Integer-keyed single lookup. Whether an unknown id yields Nothing or an exception is decided
    ''' by the service; this layer passes either through unchanged.
    ''' </summary>
    Public Function GetMockParticipantbyId(ByVal id As Integer) As Crossroads.Model.MockParticipant Implements VendorDataService.IVendorDataService.GetMockParticipantbyId
        Return MyBase.Channel.GetMockParticipantbyId(id)
    End Function
    
    ''' <summary>
    ''' Maps a String WicID to an Integer. The result is a plain Integer, so a missing match cannot
    ''' come back as Nothing; callers must know the value the service uses for that case.
    ''' </summary>
    Public Function GetMockParticipantIDByWicID(ByVal wicID As String) As Integer Implements VendorDataService.IVendorDataService.GetMockParticipantIDByWicID
        Return MyBase.Channel.GetMockParticipantIDByWicID(wicID)
    End Function
    
    ''' <summary>
    ''' Keyed by vendor and returns one ComplianceBuy, not a list. Checking for an open buy with
    ''' HasExistingOpenComplianceBuy costs a separate round trip.
    ''' </summary>
    Public Function GetVendorOpenedComplianceBuy(ByVal vendorID As Integer) As Crossroads.Model.ComplianceBuy Implements VendorDataService.IVendorDataService.GetVendorOpenedComplianceBuy
        Return MyBase.Channel.GetVendorOpenedComplianceBuy(vendorID)
    End Function
    
    ''' <summary>
    ''' InvestigationID may be Nothing, which travels as an absent value rather than as 0. The
    ''' result packs three values by position: Item1 is a nullable Integer and Item2 and Item3 are
    ''' Booleans. Callers must read them positionally and check Item1.HasValue before using it.
    ''' </summary>
    Public Function InsertOrUpdateComplianceBuy(ByVal InvestigationID As System.Nullable(Of Integer), ByVal complianceBuy As Crossroads.Model.ComplianceBuy) As System.Tuple(Of System.Nullable(Of Integer), Boolean, Boolean) Implements VendorDataService.IVendorDataService.InsertOrUpdateComplianceBuy
        Return MyBase.Channel.InsertOrUpdateComplianceBuy(InvestigationID, complianceBuy)
    End Function
    
    ''' <summary>
    ''' Keyed by the buy's own Integer id, unlike GetVendorOpenedComplianceBuy, which takes a vendor
    ''' key. Both keys are plain Integers, so mixing them up still compiles.
    ''' </summary>
    Public Function GetComplianceBuy(ByVal ComlianceBuyID As Integer) As Crossroads.Model.ComplianceBuy Implements VendorDataService.IVendorDataService.GetComplianceBuy
        Return MyBase.Channel.GetComplianceBuy(ComlianceBuyID)
    End Function
    
    ''' <summary>
    ''' This Sub returns nothing to the caller. Any failure can reach the caller only as an
    ''' exception raised by the channel.
    ''' </summary>
    Public Sub SaveComplianceBuyScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.ComplianceBuyToScannedDocument) Implements VendorDataService.IVendorDataService.SaveComplianceBuyScannedFileInformation
        MyBase.Channel.SaveComplianceBuyScannedFileInformation(ScannedDocument)
    End Sub
    
    ''' <summary>
    ''' Same shape as the compliance-buy scanned-file save but takes a
    ''' CustomerServiceIssueToScannedDocument. The distinct parameter types keep the two from being
    ''' swapped.
    ''' </summary>
    Public Sub SaveCustomerServiceIssueScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.CustomerServiceIssueToScannedDocument) Implements VendorDataService.IVendorDataService.SaveCustomerServiceIssueScannedFileInformation
        MyBase.Channel.SaveCustomerServiceIssueScannedFileInformation(ScannedDocument)
    End Sub
    
    ''' <summary>
    ''' Unlike InsertOrUpdateComplianceBuy, the investigation key here is a plain Integer, so "no
    ''' investigation" cannot be sent as Nothing. The result is a separate InventoryAudit instance.
    ''' </summary>
    Public Function InsertOrUpdateInventoryAudit(ByVal InvestigationID As Integer, ByVal InventoryAudit As Crossroads.Model.InventoryAudit) As Crossroads.Model.InventoryAudit Implements VendorDataService.IVendorDataService.InsertOrUpdateInventoryAudit
        Return MyBase.Channel.InsertOrUpdateInventoryAudit(InvestigationID, InventoryAudit)
    End Function
    
    ''' <summary>
    ''' Keyed by vendor. It returns InventoryAuditAndSummaryData, the same combined type as
    ''' GetInventoryAudit and GetInventoryAuditValidationSummaryData, so callers can handle all
    ''' three results alike.
    ''' </summary>
    Public Function GetOpenedInventoryAudit(ByVal VendorID As Integer) As Crossroads.Model.InventoryAuditAndSummaryData Implements VendorDataService.IVendorDataService.GetOpenedInventoryAudit
        Return MyBase.Channel.GetOpenedInventoryAudit(VendorID)
    End Function
    
    ''' <summary>
    ''' Takes the InventoryAuditRedemptionFilter rather than an id. The filter object is serialized
    ''' for this call only and the caller's copy is left as it was.
    ''' </summary>
    Public Function GetInventoryAuditValidationSummaryData(ByVal filter As Crossroads.Model.InventoryAuditRedemptionFilter) As Crossroads.Model.InventoryAuditAndSummaryData Implements VendorDataService.IVendorDataService.GetInventoryAuditValidationSummaryData
        Return MyBase.Channel.GetInventoryAuditValidationSummaryData(filter)
    End Function
    
    ''' <summary>
    ''' Keyed by the audit's own id, while GetOpenedInventoryAudit takes a vendor id. Both are plain
    ''' Integers, so passing the wrong one compiles.
    ''' </summary>
    Public Function GetInventoryAudit(ByVal InventoryAuditID As Integer) As Crossroads.Model.InventoryAuditAndSummaryData Implements VendorDataService.IVendorDataService.GetInventoryAudit
        Return MyBase.Channel.GetInventoryAudit(InventoryAuditID)
    End Function
    
    ''' <summary>
    ''' Takes a single food-subcategory key and returns a plain Integer. The meaning of that Integer
    ''' is set by the service, not by anything in this class.
    ''' </summary>
    Public Function SearchVendorPriceSurveyAndMinimumInventoryDefintion(ByVal FoodSubcategoryID As Integer) As Integer Implements VendorDataService.IVendorDataService.SearchVendorPriceSurveyAndMinimumInventoryDefintion
        Return MyBase.Channel.SearchVendorPriceSurveyAndMinimumInventoryDefintion(FoodSubcategoryID)
    End Function
    
    ''' <summary>
    ''' Keyed by peer group rather than vendor. It returns one VendorMinimumInventory, not a
    ''' history.
    ''' </summary>
    Public Function GetCurrentVendorMinimumInventory(ByVal PeerGroupId As Integer) As Crossroads.Model.VendorMinimumInventory Implements VendorDataService.IVendorDataService.GetCurrentVendorMinimumInventory
        Return MyBase.Channel.GetCurrentVendorMinimumInventory(PeerGroupId)
    End Function
    
    ''' <summary>
    ''' Insert-only by name and signature, unlike the InsertOrUpdate operations. It returns an
    ''' Integer rather than the saved model.
    ''' </summary>
    Public Function InsertVendorMinimumInventory(ByVal VendorMinimumInventory As Crossroads.Model.VendorMinimumInventory) As Integer Implements VendorDataService.IVendorDataService.InsertVendorMinimumInventory
        Return MyBase.Channel.InsertVendorMinimumInventory(VendorMinimumInventory)
    End Function
    
    ''' <summary>
    ''' The whole report arrives as one Byte array in a single reply, so its size is bounded by the
    ''' binding's received-message quota. A report larger than that fails as a channel exception.
    ''' </summary>
    Public Function GetInventoryAuditReportContentById(ByVal InventoryAuditReportID As Integer) As Byte() Implements VendorDataService.IVendorDataService.GetInventoryAuditReportContentById
        Return MyBase.Channel.GetInventoryAuditReportContentById(InventoryAuditReportID)
    End Function
    
    ''' <summary>
    ''' Uses the same filter type as the summary and UPC calls. Each of the three calls serializes
    ''' the filter on its own, so one filter object can be reused across them.
    ''' </summary>
    Public Function GetInventoryAuditRedemptionData(ByVal filter As Crossroads.Model.InventoryAuditRedemptionFilter) As System.Collections.Generic.List(Of Crossroads.Model.InventoryAuditRedemptionRow) Implements VendorDataService.IVendorDataService.GetInventoryAuditRedemptionData
        Return MyBase.Channel.GetInventoryAuditRedemptionData(filter)
    End Function
    
    ''' <summary>
    ''' Returns UPC models for the same InventoryAuditRedemptionFilter used by the two calls above.
    ''' Results from separate calls are fetched independently and may reflect different moments.
    ''' </summary>
    Public Function GetInventoryAuditUPCList(ByVal filter As Crossroads.Model.InventoryAuditRedemptionFilter) As System.Collections.Generic.List(Of Crossroads.Model.UPC) Implements VendorDataService.IVendorDataService.GetInventoryAuditUPCList
        Return MyBase.Channel.GetInventoryAuditUPCList(filter)
    End Function
    
    ''' <summary>
    ''' The element type is FoodBasketAnalyses, which is a different type from the
    ''' FoodBasketAnalysis returned by the single-item calls below.
    ''' </summary>
    Public Function GetFoodBasketAnalyses(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodBasketAnalyses) Implements VendorDataService.IVendorDataService.GetFoodBasketAnalyses
        Return MyBase.Channel.GetFoodBasketAnalyses(VendorID)
    End Function
    
    ''' <summary>
    ''' Returns one FoodBasketAnalysis for its key. Its type differs from the FoodBasketAnalyses
    ''' elements listed by GetFoodBasketAnalyses.
    ''' </summary>
    Public Function GetFoodBasketAnalysis(ByVal FoodBasketAnalysisId As Integer) As Crossroads.Model.FoodBasketAnalysis Implements VendorDataService.IVendorDataService.GetFoodBasketAnalysis
        Return MyBase.Channel.GetFoodBasketAnalysis(FoodBasketAnalysisId)
    End Function
    
    ''' <summary>
    ''' Keyed by a price-survey id rather than an analysis id. Both are plain Integers, so passing
    ''' the wrong kind compiles.
    ''' </summary>
    Public Function GetLatestFoodBasketAnalysisByPriceSurveyId(ByVal PriceSurveyId As Integer) As Crossroads.Model.FoodBasketAnalysis Implements VendorDataService.IVendorDataService.GetLatestFoodBasketAnalysisByPriceSurveyId
        Return MyBase.Channel.GetLatestFoodBasketAnalysisByPriceSurveyId(PriceSurveyId)
    End Function
    
    ''' <summary>
    ''' Sends the whole analysis and returns only an Integer. The caller's object is not updated
    ''' with anything the service assigns.
    ''' </summary>
    Public Function InsertOrUpdateFoodBasketAnalysis(ByVal FoodBasketAnalysis As Crossroads.Model.FoodBasketAnalysis) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdateFoodBasketAnalysis
        Return MyBase.Channel.InsertOrUpdateFoodBasketAnalysis(FoodBasketAnalysis)
    End Function
    
    ''' <summary>
    ''' Filters templates by an Integer type code. The code's meaning lives on the service side;
    ''' this class passes the number through as given.
    ''' </summary>
    Public Function GetCommunicationTemplatesByType(ByVal TypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorCommunicationTemplate) Implements VendorDataService.IVendorDataService.GetCommunicationTemplatesByType
        Return MyBase.Channel.GetCommunicationTemplatesByType(TypeID)
    End Function
    
    ''' <summary>
    ''' Single-template lookup by Integer key. It is one of three template lookups that differ only
    ''' in their key.
    ''' </summary>
    Public Function GetCommunicationTemplateByID(ByVal ID As Integer) As Crossroads.Model.VendorCommunicationTemplate Implements VendorDataService.IVendorDataService.GetCommunicationTemplateByID
        Return MyBase.Channel.GetCommunicationTemplateByID(ID)
    End Function
    
    ''' <summary>
    ''' Looks templates up by a String name. Any case handling or trimming of the name happens on
    ''' the service side, if anywhere, not here.
    ''' </summary>
    Public Function GetCommunicationTemplateByName(ByVal Name As String) As Crossroads.Model.VendorCommunicationTemplate Implements VendorDataService.IVendorDataService.GetCommunicationTemplateByName
        Return MyBase.Channel.GetCommunicationTemplateByName(Name)
    End Function
    
    ''' <summary>
    ''' Logs a whole VendorCommunication object and returns nothing. Failures can surface only as
    ''' exceptions.
    ''' </summary>
    Public Sub WriteToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication) Implements VendorDataService.IVendorDataService.WriteToCommunicationLog
        MyBase.Channel.WriteToCommunicationLog(VendorCommunication)
    End Sub
    
    ''' <summary>
    ''' Adds a String message next to the communication object. Both travel in one request, so a
    ''' very long message counts against the binding's message-size quota.
    ''' </summary>
    Public Sub WriteEmailToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication, ByVal Message As String) Implements VendorDataService.IVendorDataService.WriteEmailToCommunicationLog
        MyBase.Channel.WriteEmailToCommunicationLog(VendorCommunication, Message)
    End Sub
    
    ''' <summary>
    ''' The message is a List(Of Byte) rather than a Byte array, so callers holding an array must
    ''' wrap it, for example with New List(Of Byte)(bytes).
    ''' </summary>
    Public Sub WritePrintToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication, ByVal Message As System.Collections.Generic.List(Of Byte)) Implements VendorDataService.IVendorDataService.WritePrintToCommunicationLog
        MyBase.Channel.WritePrintToCommunicationLog(VendorCommunication, Message)
    End Sub
    
    ''' <summary>
    ''' Returns one VendorCommunication by id. It is a separate instance from any object earlier
    ''' passed to the Write... log calls.
    ''' </summary>
    Public Function GetVendorCommunication(ByVal ID As Integer) As Crossroads.Model.VendorCommunication Implements VendorDataService.IVendorDataService.GetVendorCommunication
        Return MyBase.Channel.GetVendorCommunication(ID)
    End Function
    
    ''' <summary>
    ''' Returns archived text as a String, while GetArchivePDFFile returns bytes for the same kind
    ''' of Integer id.
    ''' </summary>
    Public Function GetArchiveTextFile(ByVal ID As Integer) As String Implements VendorDataService.IVendorDataService.GetArchiveTextFile
        Return MyBase.Channel.GetArchiveTextFile(ID)
    End Function
    
    ''' <summary>
    ''' Returns a Byte array, not the List(Of Byte) that WritePrintToCommunicationLog accepts.
    ''' Moving content between them needs a conversion such as ToArray or New List(Of Byte)(...).
    ''' </summary>
    Public Function GetArchivePDFFile(ByVal ID As Integer) As Byte() Implements VendorDataService.IVendorDataService.GetArchivePDFFile
        Return MyBase.Channel.GetArchivePDFFile(ID)
    End Function
    
    ''' <summary>
    ''' Returns a String for a vendor id. Whether a vendor without an address yields Nothing or an
    ''' empty string is up to the service.
    ''' </summary>
    Public Function GetVendorEmailAddressByID(ByVal ID As Integer) As String Implements VendorDataService.IVendorDataService.GetVendorEmailAddressByID
        Return MyBase.Channel.GetVendorEmailAddressByID(ID)
    End Function
    
    ''' <summary>
    ''' Parameterless count returned as a plain Integer. Calling it twice is two round trips, and
    ''' the counts may differ if data changes in between.
    ''' </summary>
    Public Function GetCountOfAllVendors() As Integer Implements VendorDataService.IVendorDataService.GetCountOfAllVendors
        Return MyBase.Channel.GetCountOfAllVendors()
    End Function
    
    ''' <summary>
    ''' Scoped by a StateID, unlike GetCountOfAllVendors, which takes nothing.
    ''' </summary>
    Public Function GetCountOfAllAuthorizedVendors(ByVal StateID As Integer) As Integer Implements VendorDataService.IVendorDataService.GetCountOfAllAuthorizedVendors
        Return MyBase.Channel.GetCountOfAllAuthorizedVendors(StateID)
    End Function
    
    ''' <summary>
    ''' Takes no argument, so the service decides which setting is current.
    ''' GetRiskAnalysisSettingByID is the keyed alternative.
    ''' </summary>
    Public Function GetCurrentRiskAnalysisSetting() As Crossroads.Model.VendorRiskAnalysisSetting Implements VendorDataService.IVendorDataService.GetCurrentRiskAnalysisSetting
        Return MyBase.Channel.GetCurrentRiskAnalysisSetting()
    End Function
    
    ''' <summary>
    ''' Keyed lookup for the same VendorRiskAnalysisSetting type that GetCurrentRiskAnalysisSetting
    ''' returns.
    ''' </summary>
    Public Function GetRiskAnalysisSettingByID(ByVal ID As Integer) As Crossroads.Model.VendorRiskAnalysisSetting Implements VendorDataService.IVendorDataService.GetRiskAnalysisSettingByID
        Return MyBase.Channel.GetRiskAnalysisSettingByID(ID)
    End Function
    
    ''' <summary>
    ''' Takes a risk-analysis id. Per-vendor detail comes from
    ''' GetVendorToVendorRiskAnalysisByRiskAnalysisID, which needs a vendor key as well.
    ''' </summary>
    Public Function GetVendorRiskAnalysisByID(ByVal RiskAnalysisID As Integer) As Crossroads.Model.VendorRiskAnalysis Implements VendorDataService.IVendorDataService.GetVendorRiskAnalysisByID
        Return MyBase.Channel.GetVendorRiskAnalysisByID(RiskAnalysisID)
    End Function
    
    ''' <summary>
    ''' Two Integer keys in the order RiskAnalysisID then VendorID. Swapping them compiles, so
    ''' callers must keep this order.
    ''' </summary>
    Public Function GetVendorToVendorRiskAnalysisByRiskAnalysisID(ByVal RiskAnalysisID As Integer, ByVal VendorID As Integer) As Crossroads.Model.VendorToVendorRiskAnalysis Implements VendorDataService.IVendorDataService.GetVendorToVendorRiskAnalysisByRiskAnalysisID
        Return MyBase.Channel.GetVendorToVendorRiskAnalysisByRiskAnalysisID(RiskAnalysisID, VendorID)
    End Function
    
    ''' <summary>
    ''' Insert-only. It returns a fresh VendorRiskAnalysisSetting instance built from the reply,
    ''' separate from the argument.
    ''' </summary>
    Public Function InsertRiskAnalysisSetting(ByVal Settings As Crossroads.Model.VendorRiskAnalysisSetting) As Crossroads.Model.VendorRiskAnalysisSetting Implements VendorDataService.IVendorDataService.InsertRiskAnalysisSetting
        Return MyBase.Channel.InsertRiskAnalysisSetting(Settings)
    End Function
    
    ''' <summary>
    ''' StartDate and EndDate are both non-nullable Dates in that order. Reversing them compiles,
    ''' and their Kind travels with them in serialization.
    ''' </summary>
    Public Function GetFIs(ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements VendorDataService.IVendorDataService.GetFIs
        Return MyBase.Channel.GetFIs(StartDate, EndDate)
    End Function
    
    ''' <summary>
    ''' Adds a VendorID ahead of the same date pair used by GetFIs. All three arguments are
    ''' positional.
    ''' </summary>
    Public Function GetVendorFIs(ByVal VendorID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument) Implements VendorDataService.IVendorDataService.GetVendorFIs
        Return MyBase.Channel.GetVendorFIs(VendorID, StartDate, EndDate)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed. It returns a list, so callers must handle zero, one or several current
    ''' entries.
    ''' </summary>
    Public Function GetCurrentHighRisksByVendor(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorHighRisk) Implements VendorDataService.IVendorDataService.GetCurrentHighRisksByVendor
        Return MyBase.Channel.GetCurrentHighRisksByVendor(VendorID)
    End Function
    
    ''' <summary>
    ''' The high-risk object is sent by value and a new one is returned. Read service-side changes
    ''' from the result.
    ''' </summary>
    Public Function InsertOrUpdateHighRisk(ByVal HighRisk As Crossroads.Model.VendorHighRisk) As Crossroads.Model.VendorHighRisk Implements VendorDataService.IVendorDataService.InsertOrUpdateHighRisk
        Return MyBase.Channel.InsertOrUpdateHighRisk(HighRisk)
    End Function
    
    ''' <summary>
    ''' Keyed by a high-risk id and returns that record's reason list as a new List.
    ''' </summary>
    Public Function GetHighRiskReasonsByHighRiskID(ByVal HighRiskID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorHighRiskReason) Implements VendorDataService.IVendorDataService.GetHighRiskReasonsByHighRiskID
        Return MyBase.Channel.GetHighRiskReasonsByHighRiskID(HighRiskID)
    End Function
    
    ''' <summary>
    ''' Sends the whole list in one message and gets a new list back. This layer does not match
    ''' result items to input items by position, so callers relate them by their own fields.
    ''' </summary>
    Public Function InsertOrUpdateHighRiskReasons(ByVal HighRiskReasons As System.Collections.Generic.List(Of Crossroads.Model.VendorHighRiskReason)) As System.Collections.Generic.List(Of Crossroads.Model.VendorHighRiskReason) Implements VendorDataService.IVendorDataService.InsertOrUpdateHighRiskReasons
        Return MyBase.Channel.InsertOrUpdateHighRiskReasons(HighRiskReasons)
    End Function
    
    ''' <summary>
    ''' VendorID is nullable. Passing Nothing sends no value at all, which the service can tell
    ''' apart from sending 0.
    ''' </summary>
    Public Sub VendorBatch_UpdateHighRisk(ByVal VendorID As System.Nullable(Of Integer)) Implements VendorDataService.IVendorDataService.VendorBatch_UpdateHighRisk
        MyBase.Channel.VendorBatch_UpdateHighRisk(VendorID)
    End Sub
    
    ''' <summary>
    ''' Parameterless. It returns the FI setting that the service treats as current.
    ''' </summary>
    Public Function GetCurrentFITypeSettings() As Crossroads.Model.VendorRiskAnalysisFISetting Implements VendorDataService.IVendorDataService.GetCurrentFITypeSettings
        Return MyBase.Channel.GetCurrentFITypeSettings()
    End Function
    
    ''' <summary>
    ''' Sends a whole VendorRiskAnalysisFISetting rather than its key, so the service sees the
    ''' caller's in-memory values for that setting.
    ''' </summary>
    Public Function GetFITypesForRiskAnalysisSettings(ByVal FISettings As Crossroads.Model.VendorRiskAnalysisFISetting) As System.Collections.Generic.List(Of Crossroads.Model.VendorRiskAnalysisFIType) Implements VendorDataService.IVendorDataService.GetFITypesForRiskAnalysisSettings
        Return MyBase.Channel.GetFITypesForRiskAnalysisSettings(FISettings)
    End Function
    
    ''' <summary>
    ''' Insert-only counterpart for FI settings. The returned instance is separate from the
    ''' argument.
    ''' </summary>
    Public Function InsertRiskAnalysisFISetting(ByVal Settings As Crossroads.Model.VendorRiskAnalysisFISetting) As Crossroads.Model.VendorRiskAnalysisFISetting Implements VendorDataService.IVendorDataService.InsertRiskAnalysisFISetting
        Return MyBase.Channel.InsertRiskAnalysisFISetting(Settings)
    End Function
    
    ''' <summary>
    ''' The filter is serialized whole. The list returned is built fresh from the reply; saving it
    ''' is a separate step through SaveRiskAnalysis.
    ''' </summary>
    Public Function RunAnalysis(ByVal Filter As Crossroads.Model.VendorHighRiskAnalysisFilter) As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorRiskAnalysis) Implements VendorDataService.IVendorDataService.RunAnalysis
        Return MyBase.Channel.RunAnalysis(Filter)
    End Function
    
    ''' <summary>
    ''' Sends the analysis object and returns an Integer. The caller's object is unchanged by the
    ''' call.
    ''' </summary>
    Public Function SaveRiskAnalysis(ByVal Analysis As Crossroads.Model.VendorRiskAnalysis) As Integer Implements VendorDataService.IVendorDataService.SaveRiskAnalysis
        Return MyBase.Channel.SaveRiskAnalysis(Analysis)
    End Function
    
    ''' <summary>
    ''' FiscalYear is an Integer here. CreateTIPReportDetails takes the same year as a String.
    ''' </summary>
    Public Function GetTipReports(ByVal FiscalYear As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TIPReport) Implements VendorDataService.IVendorDataService.GetTipReports
        Return MyBase.Channel.GetTipReports(FiscalYear)
    End Function
    
    ''' <summary>
    ''' Round-trips a TIPReport. Only the returned instance reflects what the service stored.
    ''' </summary>
    Public Function InsertOrUpdateTipReport(ByVal TIpReport As Crossroads.Model.TIPReport) As Crossroads.Model.TIPReport Implements VendorDataService.IVendorDataService.InsertOrUpdateTipReport
        Return MyBase.Channel.InsertOrUpdateTipReport(TIpReport)
    End Function
    
    ''' <summary>
    ''' Single TIPReport lookup by id. Its details come from GetTIPReportDetails, a separate call.
    ''' </summary>
    Public Function GetTIPReport(ByVal ReportID As Integer) As Crossroads.Model.TIPReport Implements VendorDataService.IVendorDataService.GetTIPReport
        Return MyBase.Channel.GetTIPReport(ReportID)
    End Function
    
    ''' <summary>
    ''' Takes an Integer fiscal year and returns a String. Any naming scheme is built by the
    ''' service, not by this class.
    ''' </summary>
    Public Function GetNewTipReportFileName(ByVal FiscalYear As Integer) As String Implements VendorDataService.IVendorDataService.GetNewTipReportFileName
        Return MyBase.Channel.GetNewTipReportFileName(FiscalYear)
    End Function
    
    ''' <summary>
    ''' FiscalYear is a String here although GetTipReports and GetNewTipReportFileName take an
    ''' Integer, so callers convert it, for example with ToString. The two String parameters sit on
    ''' either side of an Integer, and swapping FiscalYear with AgencyCode compiles.
    ''' </summary>
    Public Function CreateTIPReportDetails(ByVal FiscalYear As String, ByVal TIPReportID As Integer, ByVal AgencyCode As String) As Boolean Implements VendorDataService.IVendorDataService.CreateTIPReportDetails
        Return MyBase.Channel.CreateTIPReportDetails(FiscalYear, TIPReportID, AgencyCode)
    End Function
    
    ''' <summary>
    ''' Returns the detail rows for a report id as a new List.
    ''' </summary>
    Public Function GetTIPReportDetails(ByVal TIPReportID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TIPReportDetail) Implements VendorDataService.IVendorDataService.GetTIPReportDetails
        Return MyBase.Channel.GetTIPReportDetails(TIPReportID)
    End Function
    
    ''' <summary>
    ''' Report-level delete keyed by TIPReportID. The Boolean result is passed through unchanged.
    ''' </summary>
    Public Function DeleteTIPReportDetails(ByVal TIPReportID As Integer) As Boolean Implements VendorDataService.IVendorDataService.DeleteTIPReportDetails
        Return MyBase.Channel.DeleteTIPReportDetails(TIPReportID)
    End Function
    
    ''' <summary>
    ''' Saves one detail per call, so storing many details costs one round trip each. A failure
    ''' partway leaves earlier details as the service stored them.
    ''' </summary>
    Public Function SaveTipReportDetail(ByVal Detail As Crossroads.Model.TIPReportDetail) As Boolean Implements VendorDataService.IVendorDataService.SaveTipReportDetail
        Return MyBase.Channel.SaveTipReportDetail(Detail)
    End Function
    
    ''' <summary>
    ''' Each of the four HasExistingOpen... checks is its own round trip. Checking all four for one
    ''' vendor costs four calls, and the data can change between them.
    ''' </summary>
    Public Function HasExistingOpenComplianceBuy(ByVal VendorID As Integer) As Boolean Implements VendorDataService.IVendorDataService.HasExistingOpenComplianceBuy
        Return MyBase.Channel.HasExistingOpenComplianceBuy(VendorID)
    End Function
    
    ''' <summary>
    ''' Same vendor-keyed Boolean shape as the other open-item checks. Its answer may be out of date
    ''' by the time the caller acts on it.
    ''' </summary>
    Public Function HasExistingOpenMonitoringVisit(ByVal VendorID As Integer) As Boolean Implements VendorDataService.IVendorDataService.HasExistingOpenMonitoringVisit
        Return MyBase.Channel.HasExistingOpenMonitoringVisit(VendorID)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed Boolean check. Pair it with GetOpenedInventoryAudit when the open audit itself
    ''' is needed, at the cost of a second call.
    ''' </summary>
    Public Function HasExistingOpenInventoryAudit(ByVal VendorID As Integer) As Boolean Implements VendorDataService.IVendorDataService.HasExistingOpenInventoryAudit
        Return MyBase.Channel.HasExistingOpenInventoryAudit(VendorID)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed Boolean check. GetExistingOpenInvestigation and
    ''' GetOpenInvestigationIDByVendorID return the object or its id instead.
    ''' </summary>
    Public Function HasExistingOpenInvestigation(ByVal VendorID As Integer) As Boolean Implements VendorDataService.IVendorDataService.HasExistingOpenInvestigation
        Return MyBase.Channel.HasExistingOpenInvestigation(VendorID)
    End Function
    
    ''' <summary>
    ''' Keyed by the farmers-market vendor's own id, which is a different key space from
    ''' GetFarmersMarketById.
    ''' </summary>
    Public Function GetFarmersMarketVendorbyId(ByVal id As Integer) As Crossroads.Model.FarmersMarketVendor Implements VendorDataService.IVendorDataService.GetFarmersMarketVendorbyId
        Return MyBase.Channel.GetFarmersMarketVendorbyId(id)
    End Function
    
    ''' <summary>
    ''' Keyed by a market id. It returns a FarmersMarket, not a vendor.
    ''' </summary>
    Public Function GetFarmersMarketById(ByVal FarmersMarketId As Integer) As Crossroads.Model.FarmersMarket Implements VendorDataService.IVendorDataService.GetFarmersMarketById
        Return MyBase.Channel.GetFarmersMarketById(FarmersMarketId)
    End Function
    
    ''' <summary>
    ''' Parameterless list of FarmersMarket, deserialized fresh on each call.
    ''' </summary>
    Public Function GetAllFarmersMarkets() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarket) Implements VendorDataService.IVendorDataService.GetAllFarmersMarkets
        Return MyBase.Channel.GetAllFarmersMarkets()
    End Function
    
    ''' <summary>
    ''' Parameterless. The whole batch list comes back in one reply, so its size is bounded by the
    ''' binding's message quota.
    ''' </summary>
    Public Function GetFMNPVendorBatchFile() As System.Collections.Generic.List(Of Crossroads.Model.FMNPVendorForBatchFile) Implements VendorDataService.IVendorDataService.GetFMNPVendorBatchFile
        Return MyBase.Channel.GetFMNPVendorBatchFile()
    End Function
    
    ''' <summary>
    ''' The entire import text travels in one message, so large input is limited by the binding's
    ''' message-size quota. The String reply is returned as is.
    ''' </summary>
    Public Function ImportFarmersAndMarkets(ByVal text As String) As String Implements VendorDataService.IVendorDataService.ImportFarmersAndMarkets
        Return MyBase.Channel.ImportFarmersAndMarkets(text)
    End Function
    
    ''' <summary>
    ''' Parameterless list of every FarmersMarketVendor the service returns.
    ''' </summary>
    Public Function GetAllFarmersMarketVendors() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketVendor) Implements VendorDataService.IVendorDataService.GetAllFarmersMarketVendors
        Return MyBase.Channel.GetAllFarmersMarketVendors()
    End Function
    
    ''' <summary>
    ''' Parameterless history list. GetFarmersMarketVendorWICIdHistorybyWICId is the single-entry
    ''' lookup by WIC id.
    ''' </summary>
    Public Function GetAllFarmersMarketVendorWICIdHistory() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketVendorWICIdHistory) Implements VendorDataService.IVendorDataService.GetAllFarmersMarketVendorWICIdHistory
        Return MyBase.Channel.GetAllFarmersMarketVendorWICIdHistory()
    End Function
    
    ''' <summary>
    ''' Delete by Integer key with no result. The caller learns of failure only through an
    ''' exception.
    ''' </summary>
    Public Sub DeleteManageVendorForms(ByVal ManageVendorFormsID As Integer) Implements VendorDataService.IVendorDataService.DeleteManageVendorForms
        MyBase.Channel.DeleteManageVendorForms(ManageVendorFormsID)
    End Sub
    
    ''' <summary>
    ''' Filters by a single Boolean. Its meaning is defined by the service, and False and True are
    ''' the only two choices offered.
    ''' </summary>
    Public Function GetAllVendorFormSelection(ByVal StatusSelection As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.VendorForms) Implements VendorDataService.IVendorDataService.GetAllVendorFormSelection
        Return MyBase.Channel.GetAllVendorFormSelection(StatusSelection)
    End Function
    
    ''' <summary>
    ''' Takes the same Boolean selector as GetAllVendorFormSelection but returns
    ''' ManageVendorFormStatus rows.
    ''' </summary>
    Public Function GetManageVendorForms(ByVal StatusSelection As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.ManageVendorFormStatus) Implements VendorDataService.IVendorDataService.GetManageVendorForms
        Return MyBase.Channel.GetManageVendorForms(StatusSelection)
    End Function
    
    ''' <summary>
    ''' Despite taking one ID, it returns a List(Of VendorPDFForms), so callers must handle zero or
    ''' several entries.
    ''' </summary>
    Public Function GetVendorFormByID(ByVal ID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorPDFForms) Implements VendorDataService.IVendorDataService.GetVendorFormByID
        Return MyBase.Channel.GetVendorFormByID(ID)
    End Function
    
    ''' <summary>
    ''' Two Integers, ID then VenFrm. Swapping them compiles, so argument order must follow this
    ''' signature.
    ''' </summary>
    Public Function GetVendorDocsByID(ByVal ID As Integer, ByVal VenFrm As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorPrintableDocsSharedInfo) Implements VendorDataService.IVendorDataService.GetVendorDocsByID
        Return MyBase.Channel.GetVendorDocsByID(ID, VenFrm)
    End Function
    
    ''' <summary>
    ''' Returns the printout as a single Byte array whose size is limited by the binding's receive
    ''' quota. The VendorID and VenFrm order matters.
    ''' </summary>
    Public Function GetVendorMonitorVisitDocsPrintout(ByVal VendorID As Integer, ByVal VenFrm As Integer) As Byte() Implements VendorDataService.IVendorDataService.GetVendorMonitorVisitDocsPrintout
        Return MyBase.Channel.GetVendorMonitorVisitDocsPrintout(VendorID, VenFrm)
    End Function
    
    ''' <summary>
    ''' Sends the full VendorMonitoringVisitInformation instead of a key, so the printout is built
    ''' from the caller's in-memory model. The whole object graph goes into the request.
    ''' </summary>
    Public Function GetVendorMonitorVisitDocsPrintoutByModel(ByVal model As Crossroads.Model.VendorMonitoringVisitInformation, ByVal VenFrm As Integer) As Byte() Implements VendorDataService.IVendorDataService.GetVendorMonitorVisitDocsPrintoutByModel
        Return MyBase.Channel.GetVendorMonitorVisitDocsPrintoutByModel(model, VenFrm)
    End Function
    
    ''' <summary>
    ''' Despite the singular name, it returns a list of observations for the given ID.
    ''' </summary>
    Public Function GetVendorMonitorVisitObservationByID(ByVal ID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorMonitoringVisitObservation) Implements VendorDataService.IVendorDataService.GetVendorMonitorVisitObservationByID
        Return MyBase.Channel.GetVendorMonitorVisitObservationByID(ID)
    End Function
    
    ''' <summary>
    ''' ID then VenFrm, both Integers, matching the order used by GetVendorDocsByID.
    ''' </summary>
    Public Function GetVendorPortalFormByID(ByVal ID As Integer, ByVal VenFrm As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorManagementFormSelection) Implements VendorDataService.IVendorDataService.GetVendorPortalFormByID
        Return MyBase.Channel.GetVendorPortalFormByID(ID, VenFrm)
    End Function
    
    ''' <summary>
    ''' Uses the same VendorAuthorizationToScannedDocument type as SaveScannedFileInformation. Each
    ''' returns only an Integer.
    ''' </summary>
    Public Function InsertVendorPortalUploadInformation(ByVal Info As Crossroads.Model.VendorAuthorizationToScannedDocument) As Integer Implements VendorDataService.IVendorDataService.InsertVendorPortalUploadInformation
        Return MyBase.Channel.InsertVendorPortalUploadInformation(Info)
    End Function
    
    ''' <summary>
    ''' Round-trips a VendorManageForm. Service-side changes appear only on the returned instance.
    ''' </summary>
    Public Function InsertOrUpdateManageVendorForms(ByVal ManageVendorForms As Crossroads.Model.VendorManageForm) As Crossroads.Model.VendorManageForm Implements VendorDataService.IVendorDataService.InsertOrUpdateManageVendorForms
        Return MyBase.Channel.InsertOrUpdateManageVendorForms(ManageVendorForms)
    End Function
    
    ''' <summary>
    ''' Detail counterpart of InsertOrUpdateManageVendorForms. The detail is sent and returned as
    ''' separate instances.
    ''' </summary>
    Public Function InsertOrUpdateManageVendorFormsDetail(ByVal ManageVendorFormsDetail As Crossroads.Model.VendorManageFormDetail) As Crossroads.Model.VendorManageFormDetail Implements VendorDataService.IVendorDataService.InsertOrUpdateManageVendorFormsDetail
        Return MyBase.Channel.InsertOrUpdateManageVendorFormsDetail(ManageVendorFormsDetail)
    End Function
    
    ''' <summary>
    ''' Takes three Integers and two Strings by position. Swapping FileName with Title, or any two
    ''' Integer keys, still compiles, so argument order must be checked against this signature.
    ''' </summary>
    Public Function SaveAttestationForm(ByVal VendorAuthID As Integer, ByVal FileName As String, ByVal Title As String, ByVal FileType As Integer, ByVal UserId As Integer) As Boolean Implements VendorDataService.IVendorDataService.SaveAttestationForm
        Return MyBase.Channel.SaveAttestationForm(VendorAuthID, FileName, Title, FileType, UserId)
    End Function
    
    ''' <summary>
    ''' VendorID is nullable, so Nothing sends no value, unlike 0. The Boolean result is passed
    ''' through untouched.
    ''' </summary>
    Public Function VendorBatch_UpdateVendorStatus(ByVal VendorID As System.Nullable(Of Integer)) As Boolean Implements VendorDataService.IVendorDataService.VendorBatch_UpdateVendorStatus
        Return MyBase.Channel.VendorBatch_UpdateVendorStatus(VendorID)
    End Function
    
    ''' <summary>
    ''' Same nullable-vendor shape as VendorBatch_UpdateVendorStatus and VendorBatch_UpdateHighRisk,
    ''' but this one returns a Boolean.
    ''' </summary>
    Public Function VendorBatch_SystemAlert(ByVal VendorID As System.Nullable(Of Integer)) As Boolean Implements VendorDataService.IVendorDataService.VendorBatch_SystemAlert
        Return MyBase.Channel.VendorBatch_SystemAlert(VendorID)
    End Function
    
    ''' <summary>
    ''' Takes no arguments, so whatever it acts on is chosen by the service. A long-running
    ''' operation is still cut off by the binding's send timeout, which surfaces as an exception.
    ''' </summary>
    Public Function PrirerelCustomerServiceSystemFTPFileTransfer() As Boolean Implements VendorDataService.IVendorDataService.PrirerelCustomerServiceSystemFTPFileTransfer
        Return MyBase.Channel.PrirerelCustomerServiceSystemFTPFileTransfer()
    End Function
    
    ''' <summary>
    ''' A String level and an Integer location id are sent as given. Interpreting the level string
    ''' is left to the service.
    ''' </summary>
    Public Function GetSurveyDistributionList(ByVal SampleLevel As String, ByVal SampleLevelLocationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SurveyDistributionList) Implements VendorDataService.IVendorDataService.GetSurveyDistributionList
        Return MyBase.Channel.GetSurveyDistributionList(SampleLevel, SampleLevelLocationID)
    End Function
    
    ''' <summary>
    ''' Parameterless list of VendorParentOwner. The per-owner save is
    ''' InsertOrUpdateVendorParentOwner.
    ''' </summary>
    Public Function GetVendorParentOwners() As System.Collections.Generic.List(Of Crossroads.Model.VendorParentOwner) Implements VendorDataService.IVendorDataService.GetVendorParentOwners
        Return MyBase.Channel.GetVendorParentOwners()
    End Function
    
    ''' <summary>
    ''' Parameterless. The full vendor list arrives in one reply and is bounded by the binding's
    ''' message quota.
    ''' </summary>
    Public Function GetAllAuthorizedVendors() As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements VendorDataService.IVendorDataService.GetAllAuthorizedVendors
        Return MyBase.Channel.GetAllAuthorizedVendors()
    End Function
    
    ''' <summary>
    ''' Vendor id to name as a String. Callers must allow for Nothing or an empty value as the
    ''' service returns it.
    ''' </summary>
    Public Function GetVendorNameByID(ByVal vendorID As Integer) As String Implements VendorDataService.IVendorDataService.GetVendorNameByID
        Return MyBase.Channel.GetVendorNameByID(vendorID)
    End Function
    
    ''' <summary>
    ''' The outcome comes back as an EBTResponseMessage object rather than a Boolean, so callers
    ''' must inspect that object. Channel problems still arrive as exceptions.
    ''' </summary>
    Public Function CreateOrUpdateVendorInEBT(ByVal request As Crossroads.Model.EBTUpdateVendorRequest) As Crossroads.Model.EBTResponseMessage Implements VendorDataService.IVendorDataService.CreateOrUpdateVendorInEBT
        Return MyBase.Channel.CreateOrUpdateVendorInEBT(request)
    End Function
    
    ''' <summary>
    ''' Each element holds two Dates by position as Item1 and Item2. The tuple itself does not name
    ''' which is which, so callers rely on the service's order.
    ''' </summary>
    Public Function GetUnExpiredIssuedFoodInstrumentUseDates(ByVal MockParticipantID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Date, Date)) Implements VendorDataService.IVendorDataService.GetUnExpiredIssuedFoodInstrumentUseDates
        Return MyBase.Channel.GetUnExpiredIssuedFoodInstrumentUseDates(MockParticipantID)
    End Function
    
    ''' <summary>
    ''' Elements are nullable Integers, so a list entry may be Nothing and must be checked before
    ''' use.
    ''' </summary>
    Public Function GetStoreTypesForPeerGroupCriteria(ByVal PeerGroupCriteriaID As Integer) As System.Collections.Generic.List(Of System.Nullable(Of Integer)) Implements VendorDataService.IVendorDataService.GetStoreTypesForPeerGroupCriteria
        Return MyBase.Channel.GetStoreTypesForPeerGroupCriteria(PeerGroupCriteriaID)
    End Function
    
    ''' <summary>
    ''' Returns every unit of measure. GetActiveAlternateUnitOfMeasures gives the active subset, and
    ''' that filtering happens on the service side.
    ''' </summary>
    Public Function GetAllAlternateUnitOfMeasures() As System.Collections.Generic.List(Of Crossroads.Model.AlternateUnitOfMeasure) Implements VendorDataService.IVendorDataService.GetAllAlternateUnitOfMeasures
        Return MyBase.Channel.GetAllAlternateUnitOfMeasures()
    End Function
    
    ''' <summary>
    ''' Same element type as GetAllAlternateUnitOfMeasures. The client does no filtering of its own.
    ''' </summary>
    Public Function GetActiveAlternateUnitOfMeasures() As System.Collections.Generic.List(Of Crossroads.Model.AlternateUnitOfMeasure) Implements VendorDataService.IVendorDataService.GetActiveAlternateUnitOfMeasures
        Return MyBase.Channel.GetActiveAlternateUnitOfMeasures()
    End Function
    
    ''' <summary>
    ''' Sends the unit of measure and returns an Integer. The caller's object is not updated.
    ''' </summary>
    Public Function SaveAlternateUnitOfMeasure(ByVal AlternateUOM As Crossroads.Model.AlternateUnitOfMeasure) As Integer Implements VendorDataService.IVendorDataService.SaveAlternateUnitOfMeasure
        Return MyBase.Channel.SaveAlternateUnitOfMeasure(AlternateUOM)
    End Function
    
    ''' <summary>
    ''' VendorID is nullable. Nothing sends no value, which the service can treat differently from a
    ''' real key.
    ''' </summary>
    Public Function GetDisqualifications(ByVal VendorID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.VendorDisqualification) Implements VendorDataService.IVendorDataService.GetDisqualifications
        Return MyBase.Channel.GetDisqualifications(VendorID)
    End Function
    
    ''' <summary>
    ''' Both the argument and the result are nullable, so callers must check HasValue on the
    ''' returned date before using it.
    ''' </summary>
    Public Function GetFirstAuthorizationEffectiveDate(ByVal VendorID As System.Nullable(Of Integer)) As System.Nullable(Of Date) Implements VendorDataService.IVendorDataService.GetFirstAuthorizationEffectiveDate
        Return MyBase.Channel.GetFirstAuthorizationEffectiveDate(VendorID)
    End Function
    
    ''' <summary>
    ''' EffectiveDate is nullable. Nothing sends no date, which is not the same as sending
    ''' Date.MinValue.
    ''' </summary>
    Public Function GetVendorPeerGroupAssignment(ByVal VendorID As Integer, ByVal EffectiveDate As System.Nullable(Of Date)) As Crossroads.Model.PeerGroupAssignment Implements VendorDataService.IVendorDataService.GetVendorPeerGroupAssignment
        Return MyBase.Channel.GetVendorPeerGroupAssignment(VendorID, EffectiveDate)
    End Function
    
    ''' <summary>
    ''' Same as GetVendorPeerGroupAssignment but keyed by the String WicID instead of the Integer
    ''' vendor id.
    ''' </summary>
    Public Function GetVendorPeerGroupAssignmentByWicID(ByVal WicID As String, ByVal EffectiveDate As System.Nullable(Of Date)) As Crossroads.Model.PeerGroupAssignment Implements VendorDataService.IVendorDataService.GetVendorPeerGroupAssignmentByWicID
        Return MyBase.Channel.GetVendorPeerGroupAssignmentByWicID(WicID, EffectiveDate)
    End Function
    
    ''' <summary>
    ''' Two String criteria come before the Integer SeasonID, so FarmerName and MarketName can be
    ''' swapped without a compile error. FarmersMarketSearch_Result is the only element type in this
    ''' class written without a namespace, and it resolves through the Imports or this namespace.
    ''' </summary>
    Public Function GetFarmersMarketInfoByCriteria(ByVal FarmerName As String, ByVal MarketName As String, ByVal SeasonID As Integer) As System.Collections.Generic.List(Of FarmersMarketSearch_Result) Implements VendorDataService.IVendorDataService.GetFarmersMarketInfoByCriteria
        Return MyBase.Channel.GetFarmersMarketInfoByCriteria(FarmerName, MarketName, SeasonID)
    End Function
    
    ''' <summary>
    ''' Peer group plus an optional EffectiveDate. Nothing for the date sends no value.
    ''' </summary>
    Public Function GetPriceSurveyFoodCategories(ByVal PeerGroupID As Integer, ByVal EffectiveDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory) Implements VendorDataService.IVendorDataService.GetPriceSurveyFoodCategories
        Return MyBase.Channel.GetPriceSurveyFoodCategories(PeerGroupID, EffectiveDate)
    End Function
    
    ''' <summary>
    ''' Adds a nullable FoodCategoryID after the same peer group and date. Either nullable may be
    ''' Nothing independently.
    ''' </summary>
    Public Function GetPriceSurveyFoodSubcategories(ByVal PeerGroupID As Integer, ByVal EffectiveDate As System.Nullable(Of Date), ByVal FoodCategoryID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory) Implements VendorDataService.IVendorDataService.GetPriceSurveyFoodSubcategories
        Return MyBase.Channel.GetPriceSurveyFoodSubcategories(PeerGroupID, EffectiveDate, FoodCategoryID)
    End Function
    
    ''' <summary>
    ''' Same three-argument shape as GetPriceSurveyFoodSubcategories, but the third key is a
    ''' subcategory. Both nullables are positional, so their order must match.
    ''' </summary>
    Public Function GetPriceSurveyUPCs(ByVal PeerGroupID As Integer, ByVal EffectiveDate As System.Nullable(Of Date), ByVal FoodSubcategoryID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc) Implements VendorDataService.IVendorDataService.GetPriceSurveyUPCs
        Return MyBase.Channel.GetPriceSurveyUPCs(PeerGroupID, EffectiveDate, FoodSubcategoryID)
    End Function
    
    ''' <summary>
    ''' Returns Crossroads.Model.Lookup.VendorOwnershipType, which lives in the Lookup namespace
    ''' rather than directly in the model namespace.
    ''' </summary>
    Public Function GetVendorOwnershipType(ByVal VendorID As Integer) As Crossroads.Model.Lookup.VendorOwnershipType Implements VendorDataService.IVendorDataService.GetVendorOwnershipType
        Return MyBase.Channel.GetVendorOwnershipType(VendorID)
    End Function
    
    ''' <summary>
    ''' Returns a nullable Integer, so a vendor and date with no survey can come back as Nothing.
    ''' Check HasValue before use.
    ''' </summary>
    Public Function GetPriceSurveyID(ByVal VendorID As Integer, ByVal EffectiveDate As System.Nullable(Of Date)) As System.Nullable(Of Integer) Implements VendorDataService.IVendorDataService.GetPriceSurveyID
        Return MyBase.Channel.GetPriceSurveyID(VendorID, EffectiveDate)
    End Function
    
    ''' <summary>
    ''' Same arguments as GetPriceSurveyID. It returns a nullable status id, so both lookups cost
    ''' two separate round trips.
    ''' </summary>
    Public Function GetPriceSurveyStatusID(ByVal VendorID As Integer, ByVal EffectiveDate As System.Nullable(Of Date)) As System.Nullable(Of Integer) Implements VendorDataService.IVendorDataService.GetPriceSurveyStatusID
        Return MyBase.Channel.GetPriceSurveyStatusID(VendorID, EffectiveDate)
    End Function
    
    ''' <summary>
    ''' Peer group, optional date and optional subcategory, in that order. Passing Nothing for a
    ''' nullable sends no value.
    ''' </summary>
    Public Function GetNewInventorySurveyItems(ByVal PeerGroupID As Integer, ByVal EffectiveDate As System.Nullable(Of Date), ByVal FoodSubCategoryID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurveyDetail) Implements VendorDataService.IVendorDataService.GetNewInventorySurveyItems
        Return MyBase.Channel.GetNewInventorySurveyItems(PeerGroupID, EffectiveDate, FoodSubCategoryID)
    End Function
    
    ''' <summary>
    ''' Keyed by an existing inventory-survey id, unlike GetNewInventorySurveyItems, which builds
    ''' its list from peer-group criteria.
    ''' </summary>
    Public Function GetInventorySurveyItems(ByVal InventorySurveyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurveyDetail) Implements VendorDataService.IVendorDataService.GetInventorySurveyItems
        Return MyBase.Channel.GetInventorySurveyItems(InventorySurveyID)
    End Function
    
    ''' <summary>
    ''' The ComplianceBuySearchFilter is serialized for this call alone. The same filter object can
    ''' be passed to the three calls that follow.
    ''' </summary>
    Public Function GetMockParticipants(ByVal Filter As Crossroads.Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.MockParticipant) Implements VendorDataService.IVendorDataService.GetMockParticipants
        Return MyBase.Channel.GetMockParticipants(Filter)
    End Function
    
    ''' <summary>
    ''' Shares the ComplianceBuySearchFilter with GetMockParticipants. Each call is a separate round
    ''' trip, so their results need not reflect the same moment.
    ''' </summary>
    Public Function GetAvailableComplianceBuyFoodInstruments(ByVal Filter As Crossroads.Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuyDetail) Implements VendorDataService.IVendorDataService.GetAvailableComplianceBuyFoodInstruments
        Return MyBase.Channel.GetAvailableComplianceBuyFoodInstruments(Filter)
    End Function
    
    ''' <summary>
    ''' Same filter type again. It returns EBT redemption transactions rather than
    ''' ComplianceBuyDetail rows.
    ''' </summary>
    Public Function GetAvailableComplianceBuyEBTRedemptionTransactions(ByVal Filter As Crossroads.Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuyEBTRedemptionTransaction) Implements VendorDataService.IVendorDataService.GetAvailableComplianceBuyEBTRedemptionTransactions
        Return MyBase.Channel.GetAvailableComplianceBuyEBTRedemptionTransactions(Filter)
    End Function
    
    ''' <summary>
    ''' Returns ComplianceBuySearchResult rows for the shared filter type.
    ''' </summary>
    Public Function SearchForComplianceBuySearchItems(ByVal Filter As Crossroads.Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuySearchResult) Implements VendorDataService.IVendorDataService.SearchForComplianceBuySearchItems
        Return MyBase.Channel.SearchForComplianceBuySearchItems(Filter)
    End Function
    
    ''' <summary>
    ''' Key-based printout returned as bytes, bounded by the binding's receive quota.
    ''' </summary>
    Public Function GetVendorAuthorizationPrintout(ByVal VendorAuthorizationID As Integer) As Byte() Implements VendorDataService.IVendorDataService.GetVendorAuthorizationPrintout
        Return MyBase.Channel.GetVendorAuthorizationPrintout(VendorAuthorizationID)
    End Function
    
    ''' <summary>
    ''' Sends the whole VendorInformation model, so the printout reflects unsaved changes the caller
    ''' holds rather than only stored data.
    ''' </summary>
    Public Function GetVendorAuthorizationPrintoutByModel(ByVal model As Crossroads.Model.VendorInformation) As Byte() Implements VendorDataService.IVendorDataService.GetVendorAuthorizationPrintoutByModel
        Return MyBase.Channel.GetVendorAuthorizationPrintoutByModel(model)
    End Function
    
    ''' <summary>
    ''' Nullable vendor id with a Boolean result. Nothing sends no value.
    ''' </summary>
    Public Function HasSubmittedOneApplication(ByVal VendorID As System.Nullable(Of Integer)) As Boolean Implements VendorDataService.IVendorDataService.HasSubmittedOneApplication
        Return MyBase.Channel.HasSubmittedOneApplication(VendorID)
    End Function
    
    ''' <summary>
    ''' Keyed lookup. GetActivePeerGroupCriteriaSettings and GetAssignedPeerGroupCriteriaSettings
    ''' give the same type by other routes.
    ''' </summary>
    Public Function GetPeerGroupCriteriaSetting(ByVal ID As Integer) As Crossroads.Model.PeerGroupCriteriaSetting Implements VendorDataService.IVendorDataService.GetPeerGroupCriteriaSetting
        Return MyBase.Channel.GetPeerGroupCriteriaSetting(ID)
    End Function
    
    ''' <summary>
    ''' Insert-only. The returned setting is a new instance separate from the argument.
    ''' </summary>
    Public Function InsertPeerGroupCriteriaSetting(ByVal Settings As Crossroads.Model.PeerGroupCriteriaSetting) As Crossroads.Model.PeerGroupCriteriaSetting Implements VendorDataService.IVendorDataService.InsertPeerGroupCriteriaSetting
        Return MyBase.Channel.InsertPeerGroupCriteriaSetting(Settings)
    End Function
    
    ''' <summary>
    ''' This check is a separate round trip from any later InsertOrUpdatePeerGroup, so another
    ''' client can create the same name in between. Its answer is not a lock.
    ''' </summary>
    Public Function DuplicatePeerGroupCheck(ByVal _Name As String) As Boolean Implements VendorDataService.IVendorDataService.DuplicatePeerGroupCheck
        Return MyBase.Channel.DuplicatePeerGroupCheck(_Name)
    End Function
    
    ''' <summary>
    ''' The group and its criteria travel together in one request, and the call returns a single
    ''' Integer.
    ''' </summary>
    Public Function InsertOrUpdatePeerGroup(ByVal _Group As Crossroads.Model.PeerGroup, ByVal _GroupCriteria As Crossroads.Model.PeerGroupCriteria) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdatePeerGroup
        Return MyBase.Channel.InsertOrUpdatePeerGroup(_Group, _GroupCriteria)
    End Function
    
    ''' <summary>
    ''' Returns one PeerGroupCriteria for _ID. GetCriterias takes the same Integer and returns a
    ''' list.
    ''' </summary>
    Public Function GetCriteria(ByVal _ID As Integer) As Crossroads.Model.PeerGroupCriteria Implements VendorDataService.IVendorDataService.GetCriteria
        Return MyBase.Channel.GetCriteria(_ID)
    End Function
    
    ''' <summary>
    ''' Parameterless list of criteria across every peer group the service holds.
    ''' </summary>
    Public Function GetCriteriaForAllPeerGroups() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroupCriteria) Implements VendorDataService.IVendorDataService.GetCriteriaForAllPeerGroups
        Return MyBase.Channel.GetCriteriaForAllPeerGroups()
    End Function
    
    ''' <summary>
    ''' Parameterless count. Pair it with GetAllPeerGroups and the two calls may disagree if data
    ''' changes in between.
    ''' </summary>
    Public Function GetPeerGroupCount() As Integer Implements VendorDataService.IVendorDataService.GetPeerGroupCount
        Return MyBase.Channel.GetPeerGroupCount()
    End Function
    
    ''' <summary>
    ''' Takes the same Integer as GetCriteria but returns a list, so callers must handle several or
    ''' none.
    ''' </summary>
    Public Function GetCriterias(ByVal _ID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PeerGroupCriteria) Implements VendorDataService.IVendorDataService.GetCriterias
        Return MyBase.Channel.GetCriterias(_ID)
    End Function
    
    ''' <summary>
    ''' Takes the whole PeerGroup object rather than its key. The service therefore receives every
    ''' field the caller holds.
    ''' </summary>
    Public Function DeletePeerGroup(ByVal _PeerGroup As Crossroads.Model.PeerGroup) As Boolean Implements VendorDataService.IVendorDataService.DeletePeerGroup
        Return MyBase.Channel.DeletePeerGroup(_PeerGroup)
    End Function
    
    ''' <summary>
    ''' Sends an assignment and returns an Integer. The caller's assignment object is not updated.
    ''' </summary>
    Public Function AssignPeerGroup(ByVal _PeerGroupAssignment As Crossroads.Model.PeerGroupAssignment) As Integer Implements VendorDataService.IVendorDataService.AssignPeerGroup
        Return MyBase.Channel.AssignPeerGroup(_PeerGroupAssignment)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed. GetVendorPeerGroupAssignment adds an optional date, while this call takes
    ''' none.
    ''' </summary>
    Public Function GetCurrentPeerGroupAssignment(ByVal VendorId As Integer) As Crossroads.Model.PeerGroupAssignment Implements VendorDataService.IVendorDataService.GetCurrentPeerGroupAssignment
        Return MyBase.Channel.GetCurrentPeerGroupAssignment(VendorId)
    End Function
    
    ''' <summary>
    ''' Despite the name, it returns one MassPeerGroupEvalItem as Item1 and an Integer-to-Integer
    ''' Dictionary as Item2. Both the keys and values are Integers, so their meaning is fixed by the
    ''' service rather than by types.
    ''' </summary>
    Public Function GetPeerGroupEvalList(ByVal VendorID As Integer) As System.Tuple(Of Crossroads.Model.MassPeerGroupEvalItem, System.Collections.Generic.Dictionary(Of Integer, Integer)) Implements VendorDataService.IVendorDataService.GetPeerGroupEvalList
        Return MyBase.Channel.GetPeerGroupEvalList(VendorID)
    End Function
    
    ''' <summary>
    ''' Filter-driven counterpart returning many MassPeerGroupEvalItem rows. These rows are what
    ''' MassPeerGroupUpdate takes back.
    ''' </summary>
    Public Function GetMassPeerGroupEvalList(ByVal Filter As Crossroads.Model.MassPeerGroupEvalFilter) As System.Collections.Generic.List(Of Crossroads.Model.MassPeerGroupEvalItem) Implements VendorDataService.IVendorDataService.GetMassPeerGroupEvalList
        Return MyBase.Channel.GetMassPeerGroupEvalList(Filter)
    End Function
    
    ''' <summary>
    ''' The whole list goes in one message and a single Boolean covers the batch. Per-item outcomes
    ''' are not reported through this signature.
    ''' </summary>
    Public Function MassPeerGroupUpdate(ByVal _List As System.Collections.Generic.List(Of Crossroads.Model.MassPeerGroupEvalItem)) As Boolean Implements VendorDataService.IVendorDataService.MassPeerGroupUpdate
        Return MyBase.Channel.MassPeerGroupUpdate(_List)
    End Function
    
    ''' <summary>
    ''' Integer count for one peer group, fetched in its own round trip.
    ''' </summary>
    Public Function GetVendorCountByPeerGroup(ByVal PeerGroupID As Integer) As Integer Implements VendorDataService.IVendorDataService.GetVendorCountByPeerGroup
        Return MyBase.Channel.GetVendorCountByPeerGroup(PeerGroupID)
    End Function
    
    ''' <summary>
    ''' Keyed by a vendor-operation id, not a vendor id. Both are plain Integers, so the wrong key
    ''' compiles.
    ''' </summary>
    Public Function GetAuthorizedStates(ByVal _VendorOperationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState) Implements VendorDataService.IVendorDataService.GetAuthorizedStates
        Return MyBase.Channel.GetAuthorizedStates(_VendorOperationID)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed bank info. GetCorporateBankInfo is keyed by the parent instead.
    ''' </summary>
    Public Function GetVendorBankInfo(ByVal VendorID As Integer) As Crossroads.Model.VendorBankInfo Implements VendorDataService.IVendorDataService.GetVendorBankInfo
        Return MyBase.Channel.GetVendorBankInfo(VendorID)
    End Function
    
    ''' <summary>
    ''' Keyed by VendorParentID, not by a CorporateBankInfo id, even though DeleteCorporateBankInfo
    ''' takes the latter.
    ''' </summary>
    Public Function GetCorporateBankInfo(ByVal VendorParentID As Integer) As Crossroads.Model.CorporateBankInfo Implements VendorDataService.IVendorDataService.GetCorporateBankInfo
        Return MyBase.Channel.GetCorporateBankInfo(VendorParentID)
    End Function
    
    ''' <summary>
    ''' Sends the bank info by value and returns an Integer. The caller's object is not updated.
    ''' </summary>
    Public Function InsertOrUpdateVendorBankInfo(ByVal VendorBankInfo As Crossroads.Model.VendorBankInfo) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorBankInfo
        Return MyBase.Channel.InsertOrUpdateVendorBankInfo(VendorBankInfo)
    End Function
    
    ''' <summary>
    ''' Parameterless list of all vendor bank info, bounded by the binding's message quota.
    ''' </summary>
    Public Function GetAllVendorBankInfo() As System.Collections.Generic.List(Of Crossroads.Model.VendorBankInfo) Implements VendorDataService.IVendorDataService.GetAllVendorBankInfo
        Return MyBase.Channel.GetAllVendorBankInfo()
    End Function
    
    ''' <summary>
    ''' Parameterless list. The vendor-scoped form is GetVendorContactPersons.
    ''' </summary>
    Public Function GetAllVendorContactPersons() As System.Collections.Generic.List(Of Crossroads.Model.VendorContactPerson) Implements VendorDataService.IVendorDataService.GetAllVendorContactPersons
        Return MyBase.Channel.GetAllVendorContactPersons()
    End Function
    
    ''' <summary>
    ''' Single basket by id. Its details come from GetAllFoodBasketDetailsByFoodBasket, which is a
    ''' separate call.
    ''' </summary>
    Public Function GetFoodBasket(ByVal FoodBasketId As Integer) As Crossroads.Model.FoodBasket Implements VendorDataService.IVendorDataService.GetFoodBasket
        Return MyBase.Channel.GetFoodBasket(FoodBasketId)
    End Function
    
    ''' <summary>
    ''' Returns every basket. GetActiveFoodBaskets is the service-filtered subset.
    ''' </summary>
    Public Function GetAllFoodBaskets() As System.Collections.Generic.List(Of Crossroads.Model.FoodBasket) Implements VendorDataService.IVendorDataService.GetAllFoodBaskets
        Return MyBase.Channel.GetAllFoodBaskets()
    End Function
    
    ''' <summary>
    ''' Same element type as GetAllFoodBaskets. The filtering is done by the service, not here.
    ''' </summary>
    Public Function GetActiveFoodBaskets() As System.Collections.Generic.List(Of Crossroads.Model.FoodBasket) Implements VendorDataService.IVendorDataService.GetActiveFoodBaskets
        Return MyBase.Channel.GetActiveFoodBaskets()
    End Function
    
    ''' <summary>
    ''' Round-trips a basket. Only the returned instance carries what the service stored.
    ''' </summary>
    Public Function InsertOrUpdateFoodBasket(ByVal FoodBasket As Crossroads.Model.FoodBasket) As Crossroads.Model.FoodBasket Implements VendorDataService.IVendorDataService.InsertOrUpdateFoodBasket
        Return MyBase.Channel.InsertOrUpdateFoodBasket(FoodBasket)
    End Function
    
    ''' <summary>
    ''' Saves one basket detail per call and returns a new instance of it.
    ''' </summary>
    Public Function InsertOrUpdateFoodBasketDetail(ByVal FoodBasketDetail As Crossroads.Model.FoodBasketDetail) As Crossroads.Model.FoodBasketDetail Implements VendorDataService.IVendorDataService.InsertOrUpdateFoodBasketDetail
        Return MyBase.Channel.InsertOrUpdateFoodBasketDetail(FoodBasketDetail)
    End Function
    
    ''' <summary>
    ''' Detail delete with no result. Failures come back only as exceptions.
    ''' </summary>
    Public Sub DeleteFoodBasketDetail(ByVal FoodBasketDetailID As Integer) Implements VendorDataService.IVendorDataService.DeleteFoodBasketDetail
        MyBase.Channel.DeleteFoodBasketDetail(FoodBasketDetailID)
    End Sub
    
    ''' <summary>
    ''' Basket-level delete keyed by FoodBasketID. Whether details go with it is decided by the
    ''' service.
    ''' </summary>
    Public Sub DeleteFoodBasket(ByVal FoodBasketID As Integer) Implements VendorDataService.IVendorDataService.DeleteFoodBasket
        MyBase.Channel.DeleteFoodBasket(FoodBasketID)
    End Sub
    
    ''' <summary>
    ''' Details for one basket, as opposed to GetAllFoodBasketDetails, which takes no key.
    ''' </summary>
    Public Function GetAllFoodBasketDetailsByFoodBasket(ByVal FoodBasketID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodBasketDetail) Implements VendorDataService.IVendorDataService.GetAllFoodBasketDetailsByFoodBasket
        Return MyBase.Channel.GetAllFoodBasketDetailsByFoodBasket(FoodBasketID)
    End Function
    
    ''' <summary>
    ''' Parameterless list across every basket, so it can be large.
    ''' </summary>
    Public Function GetAllFoodBasketDetails() As System.Collections.Generic.List(Of Crossroads.Model.FoodBasketDetail) Implements VendorDataService.IVendorDataService.GetAllFoodBasketDetails
        Return MyBase.Channel.GetAllFoodBasketDetails()
    End Function
    
    ''' <summary>
    ''' A separate round trip from DeleteFoodBasket, so the answer can be stale by the time a delete
    ''' is sent.
    ''' </summary>
    Public Function GetIsFoodBasketUsed(ByVal FoodBasketId As Integer) As Boolean Implements VendorDataService.IVendorDataService.GetIsFoodBasketUsed
        Return MyBase.Channel.GetIsFoodBasketUsed(FoodBasketId)
    End Function
    
    ''' <summary>
    ''' Parameterless list of grocery suppliers, deserialized fresh on each call.
    ''' </summary>
    Public Function GetAllGrocerySuppliers() As System.Collections.Generic.List(Of Crossroads.Model.GrocerySupplier) Implements VendorDataService.IVendorDataService.GetAllGrocerySuppliers
        Return MyBase.Channel.GetAllGrocerySuppliers()
    End Function
    
    ''' <summary>
    ''' Round-trips a supplier. Read service-side changes from the result.
    ''' </summary>
    Public Function InsertOrUpdateGrocerySupplier(ByVal _GrocerySupplier As Crossroads.Model.GrocerySupplier) As Crossroads.Model.GrocerySupplier Implements VendorDataService.IVendorDataService.InsertOrUpdateGrocerySupplier
        Return MyBase.Channel.InsertOrUpdateGrocerySupplier(_GrocerySupplier)
    End Function
    
    ''' <summary>
    ''' Single grocery supplier by its Integer key.
    ''' </summary>
    Public Function GetGrocerySupplierByID(ByVal GrocerySupplierID As Integer) As Crossroads.Model.GrocerySupplier Implements VendorDataService.IVendorDataService.GetGrocerySupplierByID
        Return MyBase.Channel.GetGrocerySupplierByID(GrocerySupplierID)
    End Function
    
    ''' <summary>
    ''' Returns every formula supplier. GetAllRebateFormulaSuppliers returns the same type for the
    ''' rebate subset chosen by the service.
    ''' </summary>
    Public Function GetAllFormulaSuppliers() As System.Collections.Generic.List(Of Crossroads.Model.FormulaSupplier) Implements VendorDataService.IVendorDataService.GetAllFormulaSuppliers
        Return MyBase.Channel.GetAllFormulaSuppliers()
    End Function
    
    ''' <summary>
    ''' Same element type as GetAllFormulaSuppliers. Which suppliers qualify is decided by the
    ''' service.
    ''' </summary>
    Public Function GetAllRebateFormulaSuppliers() As System.Collections.Generic.List(Of Crossroads.Model.FormulaSupplier) Implements VendorDataService.IVendorDataService.GetAllRebateFormulaSuppliers
        Return MyBase.Channel.GetAllRebateFormulaSuppliers()
    End Function
    
    ''' <summary>
    ''' Round-trips a formula supplier. The argument is not updated by the call.
    ''' </summary>
    Public Function InsertOrUpdateFormulaSupplier(ByVal _FormulaSupplier As Crossroads.Model.FormulaSupplier) As Crossroads.Model.FormulaSupplier Implements VendorDataService.IVendorDataService.InsertOrUpdateFormulaSupplier
        Return MyBase.Channel.InsertOrUpdateFormulaSupplier(_FormulaSupplier)
    End Function
    
    ''' <summary>
    ''' Single formula supplier by its Integer key.
    ''' </summary>
    Public Function GetFormulaSupplierByID(ByVal FormulaSupplierID As Integer) As Crossroads.Model.FormulaSupplier Implements VendorDataService.IVendorDataService.GetFormulaSupplierByID
        Return MyBase.Channel.GetFormulaSupplierByID(FormulaSupplierID)
    End Function
    
    ''' <summary>
    ''' Keyed by visit id. GetMonitoringVisits takes a vendor id instead.
    ''' </summary>
    Public Function GetMonitoringVisit(ByVal MonitoringVisitID As Integer) As Crossroads.Model.MonitoringVisit Implements VendorDataService.IVendorDataService.GetMonitoringVisit
        Return MyBase.Channel.GetMonitoringVisit(MonitoringVisitID)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed list of visits, built fresh for each call.
    ''' </summary>
    Public Function GetMonitoringVisits(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisit) Implements VendorDataService.IVendorDataService.GetMonitoringVisits
        Return MyBase.Channel.GetMonitoringVisits(VendorID)
    End Function
    
    ''' <summary>
    ''' Round-trips a visit. The returned MonitoringVisit is separate from the one sent.
    ''' </summary>
    Public Function InsertOrUpdateVendorMonitoringVisit(ByVal MonitoringVisit As Crossroads.Model.MonitoringVisit) As Crossroads.Model.MonitoringVisit Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorMonitoringVisit
        Return MyBase.Channel.InsertOrUpdateVendorMonitoringVisit(MonitoringVisit)
    End Function
    
    ''' <summary>
    ''' Observations for one visit id. Compare GetVendorMonitorVisitObservationByID, which returns a
    ''' different element type.
    ''' </summary>
    Public Function GetMonitoringVisitObservationsByMonitoringVisit(ByVal MonitoringVisitId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisitObservation) Implements VendorDataService.IVendorDataService.GetMonitoringVisitObservationsByMonitoringVisit
        Return MyBase.Channel.GetMonitoringVisitObservationsByMonitoringVisit(MonitoringVisitId)
    End Function
    
    ''' <summary>
    ''' Saves one MonitoringVisitObservation per call and returns a new instance.
    ''' </summary>
    Public Function InsertOrUpdateMontoringVisitObservation(ByVal MonitoringVisitObservation As Crossroads.Model.MonitoringVisitObservation) As Crossroads.Model.MonitoringVisitObservation Implements VendorDataService.IVendorDataService.InsertOrUpdateMontoringVisitObservation
        Return MyBase.Channel.InsertOrUpdateMontoringVisitObservation(MonitoringVisitObservation)
    End Function
    
    ''' <summary>
    ''' Visit delete with no result. Failure reaches the caller only as an exception.
    ''' </summary>
    Public Sub DeleteVendorMonitoringVisit(ByVal VendorMonitoringVisitID As Integer) Implements VendorDataService.IVendorDataService.DeleteVendorMonitoringVisit
        MyBase.Channel.DeleteVendorMonitoringVisit(VendorMonitoringVisitID)
    End Sub
    
    ''' <summary>
    ''' Scanned-file save for visits. Like the compliance-buy and investigation forms, it returns
    ''' nothing.
    ''' </summary>
    Public Sub SaveMonitoringVisitScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.MonitoringVisitToScannedDocument) Implements VendorDataService.IVendorDataService.SaveMonitoringVisitScannedFileInformation
        MyBase.Channel.SaveMonitoringVisitScannedFileInformation(ScannedDocument)
    End Sub
    
    ''' <summary>
    ''' Parameterless batch call returning an Integer. Long runs are bounded by the binding's send
    ''' timeout.
    ''' </summary>
    Public Function VendorBatch_MonitoringVisitRoutineNotification() As Integer Implements VendorDataService.IVendorDataService.VendorBatch_MonitoringVisitRoutineNotification
        Return MyBase.Channel.VendorBatch_MonitoringVisitRoutineNotification()
    End Function
    
    ''' <summary>
    ''' VendorID then InvestigationID, both Integers. Swapping them compiles, so order matters.
    ''' </summary>
    Public Function GetVendorCompliants(ByVal VendorID As Integer, ByVal InvestigationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue) Implements VendorDataService.IVendorDataService.GetVendorCompliants
        Return MyBase.Channel.GetVendorCompliants(VendorID, InvestigationID)
    End Function
    
    ''' <summary>
    ''' Sends the whole complaint list in one message and returns nothing. The caller's list objects
    ''' are not updated.
    ''' </summary>
    Public Sub AssociateVendorComplaintsWithInvestigation(ByVal VendorComplaints As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue)) Implements VendorDataService.IVendorDataService.AssociateVendorComplaintsWithInvestigation
        MyBase.Channel.AssociateVendorComplaintsWithInvestigation(VendorComplaints)
    End Sub
    
    ''' <summary>
    ''' The search criteria object is serialized whole, and a fresh result list is returned.
    ''' </summary>
    Public Function SearchVendorTrainingHistory(ByVal SearchCriteria As Crossroads.Model.VendorTrainingHistorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingHistorySearchResult) Implements VendorDataService.IVendorDataService.SearchVendorTrainingHistory
        Return MyBase.Channel.SearchVendorTrainingHistory(SearchCriteria)
    End Function
    
    ''' <summary>
    ''' The two leading Integers are day counts of the same type, so swapping AnnualTrainingDueDays
    ''' with MandatoryTrainingDueDays compiles. LocalAgencyIDs is sent as a list.
    ''' </summary>
    Public Function VendorTrainingComplianceSearch(ByVal AnnualTrainingDueDays As Integer, ByVal MandatoryTrainingDueDays As Integer, ByVal LocalAgencyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingComplianceSearchResult) Implements VendorDataService.IVendorDataService.VendorTrainingComplianceSearch
        Return MyBase.Channel.VendorTrainingComplianceSearch(AnnualTrainingDueDays, MandatoryTrainingDueDays, LocalAgencyIDs)
    End Function
    
    ''' <summary>
    ''' A separate round trip from any save that uses the value, so two clients asking in turn can
    ''' both receive a value before either saves. This class reserves nothing.
    ''' </summary>
    Public Function GetTheNextAvailableIssueIdentifier() As Integer Implements VendorDataService.IVendorDataService.GetTheNextAvailableIssueIdentifier
        Return MyBase.Channel.GetTheNextAvailableIssueIdentifier()
    End Function
    
    ''' <summary>
    ''' Vendor-keyed list of issue parties.
    ''' </summary>
    Public Function GetCustomerServiceIssueParties(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssueParty) Implements VendorDataService.IVendorDataService.GetCustomerServiceIssueParties
        Return MyBase.Channel.GetCustomerServiceIssueParties(_VendorID)
    End Function
    
    ''' <summary>
    ''' A single Boolean selects between the two groups the service offers.
    ''' </summary>
    Public Function GetCustomerServiceIssueComplaintee(ByVal IsComplaintee As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue) Implements VendorDataService.IVendorDataService.GetCustomerServiceIssueComplaintee
        Return MyBase.Channel.GetCustomerServiceIssueComplaintee(IsComplaintee)
    End Function
    
    ''' <summary>
    ''' Single assignment by its Integer key.
    ''' </summary>
    Public Function GetCustomerServiceIssueAssignmentByID(ByVal AssignmentID As Integer) As Crossroads.Model.CustomerServiceIssueAssignment Implements VendorDataService.IVendorDataService.GetCustomerServiceIssueAssignmentByID
        Return MyBase.Channel.GetCustomerServiceIssueAssignmentByID(AssignmentID)
    End Function
    
    ''' <summary>
    ''' Takes a party id and the same Boolean selector as GetCustomerServiceIssueComplaintee, in
    ''' that order.
    ''' </summary>
    Public Function GetCustomerServiceIssues(ByVal _IssuePartyID As Integer, ByVal IsComplaintee As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue) Implements VendorDataService.IVendorDataService.GetCustomerServiceIssues
        Return MyBase.Channel.GetCustomerServiceIssues(_IssuePartyID, IsComplaintee)
    End Function
    
    ''' <summary>
    ''' Same signature as GetVendorByWicID. The two are distinct service operations, and the name is
    ''' the only thing choosing between them.
    ''' </summary>
    Public Function GetVendorOnlyByWicID(ByVal _WicID As String) As Crossroads.Model.Vendor Implements VendorDataService.IVendorDataService.GetVendorOnlyByWicID
        Return MyBase.Channel.GetVendorOnlyByWicID(_WicID)
    End Function
    
    ''' <summary>
    ''' Single issue by its Integer key.
    ''' </summary>
    Public Function GetCustomerServiceIssue(ByVal IssueID As Integer) As Crossroads.Model.CustomerServiceIssue Implements VendorDataService.IVendorDataService.GetCustomerServiceIssue
        Return MyBase.Channel.GetCustomerServiceIssue(IssueID)
    End Function
    
    ''' <summary>
    ''' Round-trips an issue. Only the returned instance carries service-side changes.
    ''' </summary>
    Public Function InsertOrUpdateCustomerServiceIssue(ByVal _Issue As Crossroads.Model.CustomerServiceIssue) As Crossroads.Model.CustomerServiceIssue Implements VendorDataService.IVendorDataService.InsertOrUpdateCustomerServiceIssue
        Return MyBase.Channel.InsertOrUpdateCustomerServiceIssue(_Issue)
    End Function
    
    ''' <summary>
    ''' Round-trips an assignment, separate from the issue save.
    ''' </summary>
    Public Function InsertOrUpdateCustomerServiceIssueAssignment(ByVal _CustomerServiceIssueAssignment As Crossroads.Model.CustomerServiceIssueAssignment) As Crossroads.Model.CustomerServiceIssueAssignment Implements VendorDataService.IVendorDataService.InsertOrUpdateCustomerServiceIssueAssignment
        Return MyBase.Channel.InsertOrUpdateCustomerServiceIssueAssignment(_CustomerServiceIssueAssignment)
    End Function
    
    ''' <summary>
    ''' Despite the parameter name _Comment, the type is CustomerServiceIssueParty, and a new party
    ''' instance is returned.
    ''' </summary>
    Public Function InsertOrUpdateCustomerServiceIssueParty(ByVal _Comment As Crossroads.Model.CustomerServiceIssueParty) As Crossroads.Model.CustomerServiceIssueParty Implements VendorDataService.IVendorDataService.InsertOrUpdateCustomerServiceIssueParty
        Return MyBase.Channel.InsertOrUpdateCustomerServiceIssueParty(_Comment)
    End Function
    
    ''' <summary>
    ''' Single party by its Integer key.
    ''' </summary>
    Public Function GetCustomerServiceIssuePartyByID(ByVal CustomerServicePartyID As Integer) As Crossroads.Model.CustomerServiceIssueParty Implements VendorDataService.IVendorDataService.GetCustomerServiceIssuePartyByID
        Return MyBase.Channel.GetCustomerServiceIssuePartyByID(CustomerServicePartyID)
    End Function
    
    ''' <summary>
    ''' Returns lookup types from the Crossroads.Model.Lookup namespace as a fresh list.
    ''' </summary>
    Public Function GetCustomerServiceIssueTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.CustomerServiceIssueType) Implements VendorDataService.IVendorDataService.GetCustomerServiceIssueTypes
        Return MyBase.Channel.GetCustomerServiceIssueTypes()
    End Function
    
    ''' <summary>
    ''' Lookup statuses, fetched as a fresh list on each call.
    ''' </summary>
    Public Function GetCustomerServiceIssueStatuses() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.CustomerServiceIssueStatus) Implements VendorDataService.IVendorDataService.GetCustomerServiceIssueStatuses
        Return MyBase.Channel.GetCustomerServiceIssueStatuses()
    End Function
    
    ''' <summary>
    ''' Criteria-based search. GetCustomerServiceIssueCount takes the same criteria type in a
    ''' separate call.
    ''' </summary>
    Public Function SearchCustomerServiceIssue(ByVal SearchCriteria As Crossroads.Model.CustomerServiceIssueSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue) Implements VendorDataService.IVendorDataService.SearchCustomerServiceIssue
        Return MyBase.Channel.SearchCustomerServiceIssue(SearchCriteria)
    End Function
    
    ''' <summary>
    ''' Count and search are separate round trips, so a count can disagree with a later search on
    ''' the same criteria.
    ''' </summary>
    Public Function GetCustomerServiceIssueCount(ByVal SearchCriteria As Crossroads.Model.CustomerServiceIssueSearchCriteria) As Integer Implements VendorDataService.IVendorDataService.GetCustomerServiceIssueCount
        Return MyBase.Channel.GetCustomerServiceIssueCount(SearchCriteria)
    End Function
    
    ''' <summary>
    ''' Thirteen positional parameters mix Integer?, String and one Boolean. Many neighbours share a
    ''' type, so swapping, for instance, ReportedByVendorID with ReportedAboutVendorID compiles
    ''' silently; named arguments avoid this. Any nullable may be Nothing to send no value, and the
    ''' Strings may be Nothing too.
    ''' </summary>
    Public Function GetCustomerServiceIssueToBeAssociated(ByVal ReportedByFamilyID As System.Nullable(Of Integer), ByVal ReportedByVendorID As System.Nullable(Of Integer), ByVal ReportedByWICStaffID As System.Nullable(Of Integer), ByVal ReportedByOther As String, ByVal ReportedByAnonymouse As Boolean, ByVal ReportedAboutFamilyID As System.Nullable(Of Integer), ByVal ReportedAboutVendorID As System.Nullable(Of Integer), ByVal ReportedAboutWICStaffID As System.Nullable(Of Integer), ByVal ReportedAboutOther As String, ByVal ReportedAboutPolicyAndProcedure As String, ByVal ReportedAboutStateID As System.Nullable(Of Integer), ByVal ReportedAboutLocalAgencyID As System.Nullable(Of Integer), ByVal ReportedAboutClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue) Implements VendorDataService.IVendorDataService.GetCustomerServiceIssueToBeAssociated
        ' Arguments go out in declaration order. Keep this list aligned with both this signature
        ' and the interface whenever either changes.
        Return MyBase.Channel.GetCustomerServiceIssueToBeAssociated(ReportedByFamilyID, ReportedByVendorID, ReportedByWICStaffID, ReportedByOther, ReportedByAnonymouse, ReportedAboutFamilyID, ReportedAboutVendorID, ReportedAboutWICStaffID, ReportedAboutOther, ReportedAboutPolicyAndProcedure, ReportedAboutStateID, ReportedAboutLocalAgencyID, ReportedAboutClinicID)
    End Function
    
    ''' <summary>
    ''' Looks an investigation up from a vendor-violation id, returning one Investigation.
    ''' </summary>
    Public Function GetInvestigationByVendorViolation(ByVal VendorViolationId As Integer) As Crossroads.Model.Investigation Implements VendorDataService.IVendorDataService.GetInvestigationByVendorViolation
        Return MyBase.Channel.GetInvestigationByVendorViolation(VendorViolationId)
    End Function
    
    ''' <summary>
    ''' Single investigation by its own id.
    ''' </summary>
    Public Function GetInvestigation(ByVal InvestigationID As Integer) As Crossroads.Model.Investigation Implements VendorDataService.IVendorDataService.GetInvestigation
        Return MyBase.Channel.GetInvestigation(InvestigationID)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed list of every investigation the service returns for that vendor.
    ''' </summary>
    Public Function GetInvestigations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Investigation) Implements VendorDataService.IVendorDataService.GetInvestigations
        Return MyBase.Channel.GetInvestigations(VendorID)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed list restricted by the service to open ones. GetExistingOpenInvestigation
    ''' returns a single one instead.
    ''' </summary>
    Public Function GetOpenInvestigations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Investigation) Implements VendorDataService.IVendorDataService.GetOpenInvestigations
        Return MyBase.Channel.GetOpenInvestigations(VendorID)
    End Function
    
    ''' <summary>
    ''' A Boolean check in its own round trip, which can be stale by the time the caller acts.
    ''' </summary>
    Public Function IsInvestigationClosed(ByVal InvestigationID As Integer) As Boolean Implements VendorDataService.IVendorDataService.IsInvestigationClosed
        Return MyBase.Channel.IsInvestigationClosed(InvestigationID)
    End Function
    
    ''' <summary>
    ''' Round-trips an investigation. The returned instance is the one to keep.
    ''' </summary>
    Public Function InsertOrUpdateVendorInvestigation(ByVal VendorInvestigation As Crossroads.Model.Investigation) As Crossroads.Model.Investigation Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorInvestigation
        Return MyBase.Channel.InsertOrUpdateVendorInvestigation(VendorInvestigation)
    End Function
    
    ''' <summary>
    ''' Investigation delete with no result. Failures appear only as exceptions.
    ''' </summary>
    Public Sub DeleteVendorInvestigation(ByVal VendorInvestigationID As Integer) Implements VendorDataService.IVendorDataService.DeleteVendorInvestigation
        MyBase.Channel.DeleteVendorInvestigation(VendorInvestigationID)
    End Sub
    
    ''' <summary>
    ''' Takes the investigation key plus the whole action object, not the action's id.
    ''' </summary>
    Public Sub DeleteVendorInvestigationAction(ByVal InvestigationID As Integer, ByVal InvestigationAction As Crossroads.Model.InvestigationAction) Implements VendorDataService.IVendorDataService.DeleteVendorInvestigationAction
        MyBase.Channel.DeleteVendorInvestigationAction(InvestigationID, InvestigationAction)
    End Sub
    
    ''' <summary>
    ''' Parameterless list of investigators.
    ''' </summary>
    Public Function GetInvestigators() As System.Collections.Generic.List(Of Crossroads.Model.InvestigationPerson) Implements VendorDataService.IVendorDataService.GetInvestigators
        Return MyBase.Channel.GetInvestigators()
    End Function
    
    ''' <summary>
    ''' Scanned-file save for investigations, with the same no-result shape as the other
    ''' scanned-file Subs.
    ''' </summary>
    Public Sub SaveInvestigationScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.InvestigationToScannedDocument) Implements VendorDataService.IVendorDataService.SaveInvestigationScannedFileInformation
        MyBase.Channel.SaveInvestigationScannedFileInformation(ScannedDocument)
    End Sub
    
    ''' <summary>
    ''' Returns a String case number for a vendor. GetLatestInvestigationCaseNumber takes the same
    ''' argument and is a different operation.
    ''' </summary>
    Public Function GetNewInvestigationCaseNumber(ByVal VendorID As Integer) As String Implements VendorDataService.IVendorDataService.GetNewInvestigationCaseNumber
        Return MyBase.Channel.GetNewInvestigationCaseNumber(VendorID)
    End Function
    
    ''' <summary>
    ''' Same signature as GetNewInvestigationCaseNumber. Calling the wrong one compiles, so the name
    ''' is the only guard.
    ''' </summary>
    Public Function GetLatestInvestigationCaseNumber(ByVal VendorID As Integer) As String Implements VendorDataService.IVendorDataService.GetLatestInvestigationCaseNumber
        Return MyBase.Channel.GetLatestInvestigationCaseNumber(VendorID)
    End Function
    
    ''' <summary>
    ''' Investigation found from a compliance-buy id.
    ''' </summary>
    Public Function GetInvestigationByComplianceBuy(ByVal ComplianceBuyID As Integer) As Crossroads.Model.Investigation Implements VendorDataService.IVendorDataService.GetInvestigationByComplianceBuy
        Return MyBase.Channel.GetInvestigationByComplianceBuy(ComplianceBuyID)
    End Function
    
    ''' <summary>
    ''' Sends a list of vendor ids plus one analysis id and returns nothing. The list goes whole in
    ''' a single message.
    ''' </summary>
    Public Sub CreateNewInvestigationsFromRiskAnalysis(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal VendorRiskAnalysisID As Integer) Implements VendorDataService.IVendorDataService.CreateNewInvestigationsFromRiskAnalysis
        MyBase.Channel.CreateNewInvestigationsFromRiskAnalysis(VendorIDs, VendorRiskAnalysisID)
    End Sub
    
    ''' <summary>
    ''' Investigation found from an inventory-audit id.
    ''' </summary>
    Public Function GetInvestigationByInventoryAudit(ByVal InventoryAuditID As Integer) As Crossroads.Model.Investigation Implements VendorDataService.IVendorDataService.GetInvestigationByInventoryAudit
        Return MyBase.Channel.GetInvestigationByInventoryAudit(InventoryAuditID)
    End Function
    
    ''' <summary>
    ''' Returns one Investigation object. GetOpenInvestigationIDByVendorID returns only its Integer
    ''' id.
    ''' </summary>
    Public Function GetExistingOpenInvestigation(ByVal VendorID As Integer) As Crossroads.Model.Investigation Implements VendorDataService.IVendorDataService.GetExistingOpenInvestigation
        Return MyBase.Channel.GetExistingOpenInvestigation(VendorID)
    End Function
    
    ''' <summary>
    ''' ActiveOnly is a nullable Boolean, so it has three states: True, False and Nothing. Nothing
    ''' sends no value.
    ''' </summary>
    Public Function GetViolations(ByVal ActiveOnly As System.Nullable(Of Boolean)) As System.Collections.Generic.List(Of Crossroads.Model.Violation) Implements VendorDataService.IVendorDataService.GetViolations
        Return MyBase.Channel.GetViolations(ActiveOnly)
    End Function
    
    ''' <summary>
    ''' Single violation definition by id.
    ''' </summary>
    Public Function GetViolation(ByVal ViolationID As Integer) As Crossroads.Model.Violation Implements VendorDataService.IVendorDataService.GetViolation
        Return MyBase.Channel.GetViolation(ViolationID)
    End Function
    
    ''' <summary>
    ''' Single vendor violation by id, which is a different key space from ViolationID.
    ''' </summary>
    Public Function GetVendorViolation(ByVal VendorViolationId As Integer) As Crossroads.Model.VendorViolation Implements VendorDataService.IVendorDataService.GetVendorViolation
        Return MyBase.Channel.GetVendorViolation(VendorViolationId)
    End Function
    
    ''' <summary>
    ''' Five of the seven arguments are Integers passed by position, so swapping, say, ViolationId
    ''' with VendorId compiles. Both SystemConfig values come from the caller on every call rather
    ''' than being read here.
    ''' </summary>
    Public Function GetVendorViolationToAssessForNewVendorViolation(ByVal ViolationId As Integer, ByVal VendorId As Integer, ByVal TriggeringEventTypeId As Integer, ByVal TriggeringEventId As Integer, ByVal TriggeringEventDate As Date, ByVal SystemConfigReviewPeriodDefinitionId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean) As Crossroads.Model.VendorViolation Implements VendorDataService.IVendorDataService.GetVendorViolationToAssessForNewVendorViolation
        Return MyBase.Channel.GetVendorViolationToAssessForNewVendorViolation(ViolationId, VendorId, TriggeringEventTypeId, TriggeringEventId, TriggeringEventDate, SystemConfigReviewPeriodDefinitionId, SystemConfigContractExpiresViolations)
    End Function
    
    ''' <summary>
    ''' Takes the vendor-violation id first, then the same two SystemConfig values as the call
    ''' above, in the same order.
    ''' </summary>
    Public Function GetVendorViolationToAssess(ByVal VendorViolationId As Integer, ByVal SystemConfigReviewPeriodDefinitionId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean) As Crossroads.Model.VendorViolation Implements VendorDataService.IVendorDataService.GetVendorViolationToAssess
        Return MyBase.Channel.GetVendorViolationToAssess(VendorViolationId, SystemConfigReviewPeriodDefinitionId, SystemConfigContractExpiresViolations)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed list of violations.
    ''' </summary>
    Public Function GetVendorViolations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetVendorViolations
        Return MyBase.Channel.GetVendorViolations(VendorID)
    End Function
    
    ''' <summary>
    ''' Returns the contract period as a String. Any formatting is done by the service.
    ''' </summary>
    Public Function GetVendorContractPeriod(ByVal VendorID As Integer) As String Implements VendorDataService.IVendorDataService.GetVendorContractPeriod
        Return MyBase.Channel.GetVendorContractPeriod(VendorID)
    End Function
    
    ''' <summary>
    ''' Takes a non-nullable EffectiveDate, so callers must supply a date.
    ''' </summary>
    Public Function GetVendorViolationsForCMP(ByVal VendorID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetVendorViolationsForCMP
        Return MyBase.Channel.GetVendorViolationsForCMP(VendorID, EffectiveDate)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed list. The filtering implied by the name happens in the service.
    ''' </summary>
    Public Function GetVendorViolationsNotAssessedNotoverturnedNotCMP(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetVendorViolationsNotAssessedNotoverturnedNotCMP
        Return MyBase.Channel.GetVendorViolationsNotAssessedNotoverturnedNotCMP(VendorID)
    End Function
    
    ''' <summary>
    ''' Same parameter and return types as GetVendorViolationsForInvestigation. They are distinct
    ''' operations, and nothing here distinguishes their results.
    ''' </summary>
    Public Function GetVendorViolationsByInvestigation(ByVal InvestigationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetVendorViolationsByInvestigation
        Return MyBase.Channel.GetVendorViolationsByInvestigation(InvestigationId)
    End Function
    
    ''' <summary>
    ''' Returns the open investigation's id as a plain Integer, so "none" cannot come back as
    ''' Nothing.
    ''' </summary>
    Public Function GetOpenInvestigationIDByVendorID(ByVal VendorID As Integer) As Integer Implements VendorDataService.IVendorDataService.GetOpenInvestigationIDByVendorID
        Return MyBase.Channel.GetOpenInvestigationIDByVendorID(VendorID)
    End Function
    
    ''' <summary>
    ''' Keyed by a vendor-violation id, and returns a list.
    ''' </summary>
    Public Function GetPriorVendorViolationsAssessed(ByVal VendorViolationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetPriorVendorViolationsAssessed
        Return MyBase.Channel.GetPriorVendorViolationsAssessed(VendorViolationId)
    End Function
    
    ''' <summary>
    ''' CurrentViolationId then VendorId, both Integers. Swapping them compiles.
    ''' </summary>
    Public Function GetPriorVendorViolationsAssessedByViolation(ByVal CurrentViolationId As Integer, ByVal VendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetPriorVendorViolationsAssessedByViolation
        Return MyBase.Channel.GetPriorVendorViolationsAssessedByViolation(CurrentViolationId, VendorId)
    End Function
    
    ''' <summary>
    ''' Penalties for one violation definition, as a fresh list.
    ''' </summary>
    Public Function GetViolationPenalties(ByVal ViolationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ViolationPenalty) Implements VendorDataService.IVendorDataService.GetViolationPenalties
        Return MyBase.Channel.GetViolationPenalties(ViolationID)
    End Function
    
    ''' <summary>
    ''' Single penalty by its own id.
    ''' </summary>
    Public Function GetViolationPenalty(ByVal ViolationPenaltyID As Integer) As Crossroads.Model.ViolationPenalty Implements VendorDataService.IVendorDataService.GetViolationPenalty
        Return MyBase.Channel.GetViolationPenalty(ViolationPenaltyID)
    End Function
    
    ''' <summary>
    ''' Assessed violations for a visit. GetUnassessedVendorViolationsForMonitorVisit returns the
    ''' other set.
    ''' </summary>
    Public Function GetAssessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetAssessedVendorViolationsForMonitorVisit
        Return MyBase.Channel.GetAssessedVendorViolationsForMonitorVisit(MonitoringVisitID)
    End Function
    
    ''' <summary>
    ''' Bulk delete scoped to one visit, with no result returned.
    ''' </summary>
    Public Sub DeleteUnassessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) Implements VendorDataService.IVendorDataService.DeleteUnassessedVendorViolationsForMonitorVisit
        MyBase.Channel.DeleteUnassessedVendorViolationsForMonitorVisit(MonitoringVisitID)
    End Sub
    
    ''' <summary>
    ''' MonitoringVisitID then VendorViolationID, both Integers. Their order must match this
    ''' signature.
    ''' </summary>
    Public Sub DeleteVendorViolationForMonitorVisit(ByVal MonitoringVisitID As Integer, ByVal VendorViolationID As Integer) Implements VendorDataService.IVendorDataService.DeleteVendorViolationForMonitorVisit
        MyBase.Channel.DeleteVendorViolationForMonitorVisit(MonitoringVisitID, VendorViolationID)
    End Sub
    
    ''' <summary>
    ''' Compliance-buy counterpart of the visit bulk delete, keyed by ComplianceBuyID.
    ''' </summary>
    Public Sub DeleteUnassessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyID As Integer) Implements VendorDataService.IVendorDataService.DeleteUnassessedVendorViolationsForComplianceBuy
        MyBase.Channel.DeleteUnassessedVendorViolationsForComplianceBuy(ComplianceBuyID)
    End Sub
    
    ''' <summary>
    ''' Inventory-audit counterpart of the bulk delete, keyed by InventoryAuditID.
    ''' </summary>
    Public Sub DeleteUnassessedVendorViolationsForInventoryAudit(ByVal InventoryAuditID As Integer) Implements VendorDataService.IVendorDataService.DeleteUnassessedVendorViolationsForInventoryAudit
        MyBase.Channel.DeleteUnassessedVendorViolationsForInventoryAudit(InventoryAuditID)
    End Sub
    
    ''' <summary>
    ''' Unassessed set for a visit, mirroring the assessed call above.
    ''' </summary>
    Public Function GetUnassessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetUnassessedVendorViolationsForMonitorVisit
        Return MyBase.Channel.GetUnassessedVendorViolationsForMonitorVisit(MonitoringVisitID)
    End Function
    
    ''' <summary>
    ''' Assessed violations for a compliance buy.
    ''' </summary>
    Public Function GetAssessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetAssessedVendorViolationsForComplianceBuy
        Return MyBase.Channel.GetAssessedVendorViolationsForComplianceBuy(ComplianceBuyId)
    End Function
    
    ''' <summary>
    ''' Unassessed violations for a compliance buy.
    ''' </summary>
    Public Function GetUnassessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetUnassessedVendorViolationsForComplianceBuy
        Return MyBase.Channel.GetUnassessedVendorViolationsForComplianceBuy(ComplianceBuyId)
    End Function
    
    ''' <summary>
    ''' Assessed violations for an inventory audit.
    ''' </summary>
    Public Function GetAssessedVendorViolationsForInventoryAudit(ByVal InventoryAuditId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetAssessedVendorViolationsForInventoryAudit
        Return MyBase.Channel.GetAssessedVendorViolationsForInventoryAudit(InventoryAuditId)
    End Function
    
    ''' <summary>
    ''' Unassessed violations for an inventory audit.
    ''' </summary>
    Public Function GetUnassessedVendorViolationsForInventoryAudit(ByVal InventoryAuditId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetUnassessedVendorViolationsForInventoryAudit
        Return MyBase.Channel.GetUnassessedVendorViolationsForInventoryAudit(InventoryAuditId)
    End Function
    
    ''' <summary>
    ''' Round-trips a vendor violation. Only the returned instance carries service-side values.
    ''' </summary>
    Public Function InsertOrUpdateVendorViolation(ByVal VendorViolation As Crossroads.Model.VendorViolation) As Crossroads.Model.VendorViolation Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorViolation
        Return MyBase.Channel.InsertOrUpdateVendorViolation(VendorViolation)
    End Function
    
    ''' <summary>
    ''' Round-trips a penalty definition.
    ''' </summary>
    Public Function InsertOrUpdateViolationPenalty(ByVal ViolationPenalty As Crossroads.Model.ViolationPenalty) As Crossroads.Model.ViolationPenalty Implements VendorDataService.IVendorDataService.InsertOrUpdateViolationPenalty
        Return MyBase.Channel.InsertOrUpdateViolationPenalty(ViolationPenalty)
    End Function
    
    ''' <summary>
    ''' Round-trips a violation definition.
    ''' </summary>
    Public Function InsertOrUpdateViolation(ByVal Violation As Crossroads.Model.Violation) As Crossroads.Model.Violation Implements VendorDataService.IVendorDataService.InsertOrUpdateViolation
        Return MyBase.Channel.InsertOrUpdateViolation(Violation)
    End Function
    
    ''' <summary>
    ''' A separate round trip from SoftDeleteViolation, so the answer can change before the delete
    ''' is sent.
    ''' </summary>
    Public Function GetIsViolationUsed(ByVal ViolationId As Integer) As Boolean Implements VendorDataService.IVendorDataService.GetIsViolationUsed
        Return MyBase.Channel.GetIsViolationUsed(ViolationId)
    End Function
    
    ''' <summary>
    ''' Soft delete with no result. Failures appear only as exceptions.
    ''' </summary>
    Public Sub SoftDeleteViolation(ByVal ViolationId As Integer) Implements VendorDataService.IVendorDataService.SoftDeleteViolation
        MyBase.Channel.SoftDeleteViolation(ViolationId)
    End Sub
    
    ''' <summary>
    ''' Takes a non-nullable SearchStartDate, so a start date must always be supplied.
    ''' </summary>
    Public Function GetVendorViolationsForVendorHistory(ByVal VendorId As Integer, ByVal SearchStartDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetVendorViolationsForVendorHistory
        Return MyBase.Channel.GetVendorViolationsForVendorHistory(VendorId, SearchStartDate)
    End Function
    
    ''' <summary>
    ''' Same types as GetVendorViolationsByInvestigation. The two are separate operations.
    ''' </summary>
    Public Function GetVendorViolationsForInvestigation(ByVal InvestigationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements VendorDataService.IVendorDataService.GetVendorViolationsForInvestigation
        Return MyBase.Channel.GetVendorViolationsForInvestigation(InvestigationId)
    End Function
    
    ''' <summary>
    ''' The two SystemConfig values are supplied by the caller, so results for the same vendor can
    ''' differ depending on what the caller passes.
    ''' </summary>
    Public Function GetTotalCurrentSantionPoints(ByVal VendorId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean, ByVal SystemConfigSanctionPointLifetimeDays As Integer) As Integer Implements VendorDataService.IVendorDataService.GetTotalCurrentSantionPoints
        Return MyBase.Channel.GetTotalCurrentSantionPoints(VendorId, SystemConfigContractExpiresViolations, SystemConfigSanctionPointLifetimeDays)
    End Function
    
    ''' <summary>
    ''' Adds a disqualification threshold after the same three arguments as
    ''' GetTotalCurrentSantionPoints. The two trailing Integers can be swapped without a compile
    ''' error.
    ''' </summary>
    Public Function GetTotalSuggestedSanctionPointDisqualificationDays(ByVal VendorId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean, ByVal SystemConfigSanctionPointLifetimeDays As Integer, ByVal SystemConfigSanctionPointDisqualificationThreshold As Integer) As Integer Implements VendorDataService.IVendorDataService.GetTotalSuggestedSanctionPointDisqualificationDays
        Return MyBase.Channel.GetTotalSuggestedSanctionPointDisqualificationDays(VendorId, SystemConfigContractExpiresViolations, SystemConfigSanctionPointLifetimeDays, SystemConfigSanctionPointDisqualificationThreshold)
    End Function
    
    ''' <summary>
    ''' Returns an Integer from a separate round trip. Nothing is reserved on this side between this
    ''' call and a later save.
    ''' </summary>
    Public Function GetNextViolationID() As Integer Implements VendorDataService.IVendorDataService.GetNextViolationID
        Return MyBase.Channel.GetNextViolationID()
    End Function
    
    ''' <summary>
    ''' Vendor-keyed list of appeals.
    ''' </summary>
    Public Function GetVendorAppeals(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAppeal) Implements VendorDataService.IVendorDataService.GetVendorAppeals
        Return MyBase.Channel.GetVendorAppeals(VendorID)
    End Function
    
    ''' <summary>
    ''' Single appeal by id.
    ''' </summary>
    Public Function GetVendorAppeal(ByVal VendorAppealID As Integer) As Crossroads.Model.VendorAppeal Implements VendorDataService.IVendorDataService.GetVendorAppeal
        Return MyBase.Channel.GetVendorAppeal(VendorAppealID)
    End Function
    
    ''' <summary>
    ''' Appeal found from an investigation id.
    ''' </summary>
    Public Function GetVendorAppealByInvestigation(ByVal InvestigationID As Integer) As Crossroads.Model.VendorAppeal Implements VendorDataService.IVendorDataService.GetVendorAppealByInvestigation
        Return MyBase.Channel.GetVendorAppealByInvestigation(InvestigationID)
    End Function
    
    ''' <summary>
    ''' Hearings for one appeal, as a fresh list.
    ''' </summary>
    Public Function GetVendorAppealHearings(ByVal VendorAppealID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAppealHearing) Implements VendorDataService.IVendorDataService.GetVendorAppealHearings
        Return MyBase.Channel.GetVendorAppealHearings(VendorAppealID)
    End Function
    
    ''' <summary>
    ''' Single hearing by its own id.
    ''' </summary>
    Public Function GetVendorAppealHearing(ByVal VendorAppealHearingID As Integer) As Crossroads.Model.VendorAppealHearing Implements VendorDataService.IVendorDataService.GetVendorAppealHearing
        Return MyBase.Channel.GetVendorAppealHearing(VendorAppealHearingID)
    End Function
    
    ''' <summary>
    ''' Representatives attached to one appeal.
    ''' </summary>
    Public Function GetVendorAppealRepresentatives(ByVal VendorAppealID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative) Implements VendorDataService.IVendorDataService.GetVendorAppealRepresentatives
        Return MyBase.Channel.GetVendorAppealRepresentatives(VendorAppealID)
    End Function
    
    ''' <summary>
    ''' Parameterless list of every representative, independent of any appeal.
    ''' </summary>
    Public Function GetAllRepresentatives() As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative) Implements VendorDataService.IVendorDataService.GetAllRepresentatives
        Return MyBase.Channel.GetAllRepresentatives()
    End Function
    
    ''' <summary>
    ''' Single representative by id.
    ''' </summary>
    Public Function GetVendorAppealRepresentative(ByVal VendorAppealRepresentativeID As Integer) As Crossroads.Model.VendorRepresentative Implements VendorDataService.IVendorDataService.GetVendorAppealRepresentative
        Return MyBase.Channel.GetVendorAppealRepresentative(VendorAppealRepresentativeID)
    End Function
    
    ''' <summary>
    ''' Reversal records for one appeal.
    ''' </summary>
    Public Function GetVendorAppealViolationsReverseds(ByVal VendorAppealID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAppealViolationsReversed) Implements VendorDataService.IVendorDataService.GetVendorAppealViolationsReverseds
        Return MyBase.Channel.GetVendorAppealViolationsReverseds(VendorAppealID)
    End Function
    
    ''' <summary>
    ''' Round-trips an appeal. Keep the returned instance.
    ''' </summary>
    Public Function InsertOrUpdateVendorAppeal(ByVal VendorAppeal As Crossroads.Model.VendorAppeal) As Crossroads.Model.VendorAppeal Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorAppeal
        Return MyBase.Channel.InsertOrUpdateVendorAppeal(VendorAppeal)
    End Function
    
    ''' <summary>
    ''' Despite the parameter name VendorAppeal, the type is VendorAppealViolationsReversed, and a
    ''' new instance of it is returned.
    ''' </summary>
    Public Function InsertOrUpdateVendorAppealViolationsReversed(ByVal VendorAppeal As Crossroads.Model.VendorAppealViolationsReversed) As Crossroads.Model.VendorAppealViolationsReversed Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorAppealViolationsReversed
        Return MyBase.Channel.InsertOrUpdateVendorAppealViolationsReversed(VendorAppeal)
    End Function
    
    ''' <summary>
    ''' Parameterless list. SaveFormulaSupplierToAutomatedProcess saves single items of the same
    ''' type.
    ''' </summary>
    Public Function GetFormulaSupplierToAutomatedProcess() As System.Collections.Generic.List(Of Crossroads.Model.FormulaSupplierToAutomatedProcess) Implements VendorDataService.IVendorDataService.GetFormulaSupplierToAutomatedProcess
        Return MyBase.Channel.GetFormulaSupplierToAutomatedProcess()
    End Function
    
    ''' <summary>
    ''' Both dates are nullable and either may be Nothing to send no value. They are positional,
    ''' StartDate first.
    ''' </summary>
    Public Function GetVendorFoodInstrumentOverpayment(ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.VendorPriceSurveyOverpayment) Implements VendorDataService.IVendorDataService.GetVendorFoodInstrumentOverpayment
        Return MyBase.Channel.GetVendorFoodInstrumentOverpayment(StartDate, EndDate)
    End Function
    
    ''' <summary>
    ''' SentList and EmailList share a type and sit side by side, so swapping them compiles.
    ''' OverpaymentAmounts values are nullable Decimals, so a key can be present with no amount,
    ''' which is different on the wire from the key being absent.
    ''' </summary>
    Public Function SaveFoodInstrumentsCommunication(ByVal UserID As System.Nullable(Of Integer), ByVal StateAgencyID As System.Nullable(Of Integer), ByVal SentList As System.Collections.Generic.List(Of Integer), ByVal EmailList As System.Collections.Generic.List(Of Integer), ByVal OverpaymentAmounts As System.Collections.Generic.Dictionary(Of Integer, System.Nullable(Of Decimal))) As Boolean Implements VendorDataService.IVendorDataService.SaveFoodInstrumentsCommunication
        Return MyBase.Channel.SaveFoodInstrumentsCommunication(UserID, StateAgencyID, SentList, EmailList, OverpaymentAmounts)
    End Function
    
    ''' <summary>
    ''' Keyed by a staff event id. It returns vendor rows as a fresh list.
    ''' </summary>
    Public Function GetVendorsWithOutstandingMandatoryTrainingByTrainingEvent(ByVal StaffEventID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MandatoryTrainingVendor) Implements VendorDataService.IVendorDataService.GetVendorsWithOutstandingMandatoryTrainingByTrainingEvent
        Return MyBase.Channel.GetVendorsWithOutstandingMandatoryTrainingByTrainingEvent(StaffEventID)
    End Function
    
    ''' <summary>
    ''' Single termination by id. AddOrUpdateVendorTermination is the save.
    ''' </summary>
    Public Function GetVendorTermination(ByVal VendorTerminationID As Integer) As Crossroads.Model.VendorTermination Implements VendorDataService.IVendorDataService.GetVendorTermination
        Return MyBase.Channel.GetVendorTermination(VendorTerminationID)
    End Function
    
    ''' <summary>
    ''' Single history entry found by a String WIC id.
    ''' </summary>
    Public Function GetFarmersMarketVendorWICIdHistorybyWICId(ByVal farmersMarketVendorWICId As String) As Crossroads.Model.FarmersMarketVendorWICIdHistory Implements VendorDataService.IVendorDataService.GetFarmersMarketVendorWICIdHistorybyWICId
        Return MyBase.Channel.GetFarmersMarketVendorWICIdHistorybyWICId(farmersMarketVendorWICId)
    End Function
    
    ''' <summary>
    ''' Sends the item and returns an Integer. The caller's object is not updated.
    ''' </summary>
    Public Function SaveFormulaSupplierToAutomatedProcess(ByVal obj As Crossroads.Model.FormulaSupplierToAutomatedProcess) As Integer Implements VendorDataService.IVendorDataService.SaveFormulaSupplierToAutomatedProcess
        Return MyBase.Channel.SaveFormulaSupplierToAutomatedProcess(obj)
    End Function
    
    ''' <summary>
    ''' Both objects are serialized into one request, and the String result is returned as produced
    ''' by the service.
    ''' </summary>
    Public Function VendorCommunicationMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String Implements VendorDataService.IVendorDataService.VendorCommunicationMailMerge
        Return MyBase.Channel.VendorCommunicationMailMerge(CommunicationQueue, CommunicationTemplate)
    End Function
    
    ''' <summary>
    ''' Four Integers by position, and the last two are both day counts, so swapping them compiles.
    ''' The result pairs two lists as Item1 and Item2 of the same element type, so callers read them
    ''' by position.
    ''' </summary>
    Public Function GetPriceSurveyFoodBasketAnalysisStatistics(ByVal VendorId As Integer, ByVal FoodBasketID As Integer, ByVal MinimumDaysRequired As Integer, ByVal MaximumDaysToAnalyze As Integer) As System.Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem), System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem)) Implements VendorDataService.IVendorDataService.GetPriceSurveyFoodBasketAnalysisStatistics
        Return MyBase.Channel.GetPriceSurveyFoodBasketAnalysisStatistics(VendorId, FoodBasketID, MinimumDaysRequired, MaximumDaysToAnalyze)
    End Function
    
    ''' <summary>
    ''' Same signature and tuple shape as GetPriceSurveyFoodBasketAnalysisStatistics. Only the
    ''' operation name separates them.
    ''' </summary>
    Public Function GetPeerFoodBasketAnalysisStatistics(ByVal VendorId As Integer, ByVal FoodBasketID As Integer, ByVal MinimumDaysRequired As Integer, ByVal MaximumDaysToAnalyze As Integer) As System.Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem), System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem)) Implements VendorDataService.IVendorDataService.GetPeerFoodBasketAnalysisStatistics
        Return MyBase.Channel.GetPeerFoodBasketAnalysisStatistics(VendorId, FoodBasketID, MinimumDaysRequired, MaximumDaysToAnalyze)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed. GetVendorOperation is keyed by the operation's own id instead.
    ''' </summary>
    Public Function GetCurrentVendorOperation(ByVal VendorID As Integer) As Crossroads.Model.VendorOperation Implements VendorDataService.IVendorDataService.GetCurrentVendorOperation
        Return MyBase.Channel.GetCurrentVendorOperation(VendorID)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed. It returns a VendorAuthorization rather than a dedicated reauthorization type.
    ''' </summary>
    Public Function GetReAuthorization(ByVal VendorID As Integer) As Crossroads.Model.VendorAuthorization Implements VendorDataService.IVendorDataService.GetReAuthorization
        Return MyBase.Channel.GetReAuthorization(VendorID)
    End Function
    
    ''' <summary>
    ''' Filter is a nullable VendorEventType, so VendorEventType is a value type and Nothing sends
    ''' no filter. The two dates are independently optional.
    ''' </summary>
    Public Function GetVendorEventHistory(ByVal VendorID As Integer, ByVal Filter As System.Nullable(Of Crossroads.Model.VendorEventType), ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.VendorEvent) Implements VendorDataService.IVendorDataService.GetVendorEventHistory
        Return MyBase.Channel.GetVendorEventHistory(VendorID, Filter, FromDate, ToDate)
    End Function
    
    ''' <summary>
    ''' Returns a plain Integer count for one vendor.
    ''' </summary>
    Public Function GetUniqueParticipanctsServed(ByVal VendorID As Integer) As Integer Implements VendorDataService.IVendorDataService.GetUniqueParticipanctsServed
        Return MyBase.Channel.GetUniqueParticipanctsServed(VendorID)
    End Function
    
    ''' <summary>
    ''' VendorID is nullable, so Nothing sends no vendor. Address goes whole and Name is a String.
    ''' </summary>
    Public Function FindDuplicateVendors(ByVal VendorID As System.Nullable(Of Integer), ByVal Address As Crossroads.Model.Address, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements VendorDataService.IVendorDataService.FindDuplicateVendors
        Return MyBase.Channel.FindDuplicateVendors(VendorID, Address, Name)
    End Function
    
    ''' <summary>
    ''' Single WIC-id history entry found by its String value.
    ''' </summary>
    Public Function GetVendorWicIdHistoryByWicID(ByVal VendorWicId As String) As Crossroads.Model.VendorWICIdHistory Implements VendorDataService.IVendorDataService.GetVendorWicIdHistoryByWicID
        Return MyBase.Channel.GetVendorWicIdHistoryByWicID(VendorWicId)
    End Function
    
    ''' <summary>
    ''' Same arguments as SNAPIDCheck but returns a Vendor instead of a Boolean.
    ''' </summary>
    Public Function DuplicateSNAPIDCheck(ByVal SNAPID As String, ByVal VendorID As Integer) As Crossroads.Model.Vendor Implements VendorDataService.IVendorDataService.DuplicateSNAPIDCheck
        Return MyBase.Channel.DuplicateSNAPIDCheck(SNAPID, VendorID)
    End Function
    
    ''' <summary>
    ''' Same arguments as DuplicateSNAPIDCheck. This one returns only a Boolean.
    ''' </summary>
    Public Function SNAPIDCheck(ByVal SNAPID As String, ByVal VendorID As Integer) As Boolean Implements VendorDataService.IVendorDataService.SNAPIDCheck
        Return MyBase.Channel.SNAPIDCheck(SNAPID, VendorID)
    End Function
    
    ''' <summary>
    ''' FirstName then LastName, both Strings. Swapping them compiles.
    ''' </summary>
    Public Function DuplicateVendorOwnerSearch(ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Crossroads.Model.DuplicateOwner) Implements VendorDataService.IVendorDataService.DuplicateVendorOwnerSearch
        Return MyBase.Channel.DuplicateVendorOwnerSearch(FirstName, LastName)
    End Function
    
    ''' <summary>
    ''' Same two-String shape as DuplicateVendorOwnerSearch, searching parent owners instead.
    ''' </summary>
    Public Function DuplicateVendorParentOwnerSearch(ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Crossroads.Model.DuplicateOwner) Implements VendorDataService.IVendorDataService.DuplicateVendorParentOwnerSearch
        Return MyBase.Channel.DuplicateVendorParentOwnerSearch(FirstName, LastName)
    End Function
    
    ''' <summary>
    ''' CommentThreadID is nullable, so Nothing sends no value. The Integer result is passed
    ''' through.
    ''' </summary>
    Public Function UpdateVendorCommentThreadID(ByVal VendorId As Integer, ByVal CommentThreadID As System.Nullable(Of Integer)) As Integer Implements VendorDataService.IVendorDataService.UpdateVendorCommentThreadID
        Return MyBase.Channel.UpdateVendorCommentThreadID(VendorId, CommentThreadID)
    End Function
    
    ''' <summary>
    ''' Three related objects travel in one request, and the service's VendorOwner comes back as a
    ''' new instance.
    ''' </summary>
    Public Function InsertOrUpdateVendorPortalVendorOwner(ByVal Vendor As Crossroads.Model.Vendor, ByVal VendorOwner As Crossroads.Model.VendorOwner, ByVal VendortoVendorOwner As Crossroads.Model.VendorToVendorOwner) As Crossroads.Model.VendorOwner Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorPortalVendorOwner
        Return MyBase.Channel.InsertOrUpdateVendorPortalVendorOwner(Vendor, VendorOwner, VendortoVendorOwner)
    End Function
    
    ''' <summary>
    ''' Eleven positional parameters, including two adjacent Booleans that can be swapped without a
    ''' compile error. AssessmentAnswers is ByRef, so after the call the caller's variable holds the
    ''' list written back by the channel.
    ''' </summary>
    Public Function InsertOrUpdateVendorPortalVendor(ByVal VendorStatus As Integer, ByVal Vendor As Crossroads.Model.Vendor, ByVal Address As Crossroads.Model.Address, ByVal VendorOperations As Crossroads.Model.VendorOperation, ByVal VendorHoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation), ByVal VendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner), ByVal VendortoVendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner), ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState), ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByRef AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer)) As Crossroads.Model.Vendor Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorPortalVendor
        ' Because AssessmentAnswers is passed on ByRef, the list from the reply replaces the
        ' caller's variable. Any other reference to the old list keeps pointing at the old list.
        Return MyBase.Channel.InsertOrUpdateVendorPortalVendor(VendorStatus, Vendor, Address, VendorOperations, VendorHoursOfOperations, VendorOwners, VendortoVendorOwners, VendorOperationToStates, SlotOverrideRequired, SlotOverrideAuthorized, AssessmentAnswers)
    End Function
    
    ''' <summary>
    ''' VendorID then VendorOperationID, both Integers and swappable, followed by the state list.
    ''' </summary>
    Public Function InsertOrUpdateVendorPortalVendorOperationStates(ByVal VendorID As Integer, ByVal VendorOperationID As Integer, ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState)) As Boolean Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorPortalVendorOperationStates
        Return MyBase.Channel.InsertOrUpdateVendorPortalVendorOperationStates(VendorID, VendorOperationID, VendorOperationToStates)
    End Function
    
    ''' <summary>
    ''' Same eleven-parameter signature as InsertOrUpdateVendorPortalVendor, including the ByRef
    ''' AssessmentAnswers. Only the operation name separates the two.
    ''' </summary>
    Public Function InsertOrUpdateVendor(ByVal VendorStatus As Integer, ByVal Vendor As Crossroads.Model.Vendor, ByVal Address As Crossroads.Model.Address, ByVal VendorOperations As Crossroads.Model.VendorOperation, ByVal VendorHoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation), ByVal VendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner), ByVal VendortoVendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner), ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState), ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByRef AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer)) As Crossroads.Model.Vendor Implements VendorDataService.IVendorDataService.InsertOrUpdateVendor
        Return MyBase.Channel.InsertOrUpdateVendor(VendorStatus, Vendor, Address, VendorOperations, VendorHoursOfOperations, VendorOwners, VendortoVendorOwners, VendorOperationToStates, SlotOverrideRequired, SlotOverrideAuthorized, AssessmentAnswers)
    End Function
    
    ''' <summary>
    ''' VendorID then a String WicId. It returns nothing, so failure reaches the caller only as an
    ''' exception.
    ''' </summary>
    Public Sub AddNewVendorWicID(ByVal VendorID As Integer, ByVal WicId As String) Implements VendorDataService.IVendorDataService.AddNewVendorWicID
        MyBase.Channel.AddNewVendorWicID(VendorID, WicId)
    End Sub
    
    ''' <summary>
    ''' Returns a newly built Dictionary, so lookups use the default String comparer, which is
    ''' case-sensitive. Any comparer the service side may have used is not carried over.
    ''' </summary>
    Public Function GetVendorDictionary() As System.Collections.Generic.Dictionary(Of String, Integer) Implements VendorDataService.IVendorDataService.GetVendorDictionary
        Return MyBase.Channel.GetVendorDictionary()
    End Function
    
    ''' <summary>
    ''' StartDate and EndDate are nullable and either can be Nothing to send no value.
    ''' </summary>
    Public Function GetVendorWicIdHistory(ByVal VendorID As Integer, ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.VendorWICIdHistory) Implements VendorDataService.IVendorDataService.GetVendorWicIdHistory
        Return MyBase.Channel.GetVendorWicIdHistory(VendorID, StartDate, EndDate)
    End Function
    
    ''' <summary>
    ''' Same signature as GetVendorOnlyByWicID. Pick by name, since the types do not distinguish
    ''' them.
    ''' </summary>
    Public Function GetVendorByWicID(ByVal _WicID As String) As Crossroads.Model.Vendor Implements VendorDataService.IVendorDataService.GetVendorByWicID
        Return MyBase.Channel.GetVendorByWicID(_WicID)
    End Function
    
    ''' <summary>
    ''' Vendor looked up by a String SNAP id.
    ''' </summary>
    Public Function GetVendorBySNAPID(ByVal _SNAPID As String) As Crossroads.Model.Vendor Implements VendorDataService.IVendorDataService.GetVendorBySNAPID
        Return MyBase.Channel.GetVendorBySNAPID(_SNAPID)
    End Function
    
    ''' <summary>
    ''' Single vendor by Integer id.
    ''' </summary>
    Public Function GetVendor(ByVal _VendorID As Integer) As Crossroads.Model.Vendor Implements VendorDataService.IVendorDataService.GetVendor
        Return MyBase.Channel.GetVendor(_VendorID)
    End Function
    
    ''' <summary>
    ''' Parameterless full list, bounded by the binding's message quota.
    ''' </summary>
    Public Function GetAllVendors() As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements VendorDataService.IVendorDataService.GetAllVendors
        Return MyBase.Channel.GetAllVendors()
    End Function
    
    ''' <summary>
    ''' Scoped by StateID, otherwise the same element type as GetAllVendors.
    ''' </summary>
    Public Function GetAllVendorsByStateAgency(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements VendorDataService.IVendorDataService.GetAllVendorsByStateAgency
        Return MyBase.Channel.GetAllVendorsByStateAgency(StateID)
    End Function
    
    ''' <summary>
    ''' Link rows between a vendor and its owners. GetVendorOwners returns the owners themselves.
    ''' </summary>
    Public Function GetVendorToVendorOwners(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner) Implements VendorDataService.IVendorDataService.GetVendorToVendorOwners
        Return MyBase.Channel.GetVendorToVendorOwners(_VendorID)
    End Function
    
    ''' <summary>
    ''' Vendor-scoped contact persons.
    ''' </summary>
    Public Function GetVendorContactPersons(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorContactPerson) Implements VendorDataService.IVendorDataService.GetVendorContactPersons
        Return MyBase.Channel.GetVendorContactPersons(_VendorID)
    End Function
    
    ''' <summary>
    ''' Owner objects for one vendor.
    ''' </summary>
    Public Function GetVendorOwners(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner) Implements VendorDataService.IVendorDataService.GetVendorOwners
        Return MyBase.Channel.GetVendorOwners(_VendorID)
    End Function
    
    ''' <summary>
    ''' VendorParent is ByRef and also returned. After the call the caller's variable holds the
    ''' written-back parent, and the return value is a second instance from the same reply.
    ''' </summary>
    Public Function InsertOrUpdateVendorParent(ByRef VendorParent As Crossroads.Model.VendorParent) As Crossroads.Model.VendorParent Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorParent
        Return MyBase.Channel.InsertOrUpdateVendorParent(VendorParent)
    End Function
    
    ''' <summary>
    ''' Parameterless list of every parent.
    ''' </summary>
    Public Function GetVendorParentAll() As System.Collections.Generic.List(Of Crossroads.Model.VendorParent) Implements VendorDataService.IVendorDataService.GetVendorParentAll
        Return MyBase.Channel.GetVendorParentAll()
    End Function
    
    ''' <summary>
    ''' Keyed by a parent id, and returns a list of other parents.
    ''' </summary>
    Public Function GetVendorParentExistingMatches(ByVal VendorParentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorParent) Implements VendorDataService.IVendorDataService.GetVendorParentExistingMatches
        Return MyBase.Channel.GetVendorParentExistingMatches(VendorParentID)
    End Function
    
    ''' <summary>
    ''' No arguments and no result. The service decides what it removes.
    ''' </summary>
    Public Sub DeleteUnapprovedAndUnassociatedVendorParents() Implements VendorDataService.IVendorDataService.DeleteUnapprovedAndUnassociatedVendorParents
        MyBase.Channel.DeleteUnapprovedAndUnassociatedVendorParents()
    End Sub
    
    ''' <summary>
    ''' VendorID then the Address object. The Integer result is passed through unchanged.
    ''' </summary>
    Public Function UpdateVendorPhysicalAddress(ByVal VendorID As Integer, ByVal Address As Crossroads.Model.Address) As Integer Implements VendorDataService.IVendorDataService.UpdateVendorPhysicalAddress
        Return MyBase.Channel.UpdateVendorPhysicalAddress(VendorID, Address)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed current address.
    ''' </summary>
    Public Function GetCurrentVendorPhysicalAddress(ByVal VendorID As Integer) As Crossroads.Model.Address Implements VendorDataService.IVendorDataService.GetCurrentVendorPhysicalAddress
        Return MyBase.Channel.GetCurrentVendorPhysicalAddress(VendorID)
    End Function
    
    ''' <summary>
    ''' Keyed by a clinic id, not a vendor id. Both are plain Integers.
    ''' </summary>
    Public Function GetCurrentClinicPhysicalAddress(ByVal ClinicID As Integer) As Crossroads.Model.Address Implements VendorDataService.IVendorDataService.GetCurrentClinicPhysicalAddress
        Return MyBase.Channel.GetCurrentClinicPhysicalAddress(ClinicID)
    End Function
    
    ''' <summary>
    ''' Address history for one vendor, as a fresh list.
    ''' </summary>
    Public Function GetVendorPhysicalAddressHistory(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Address) Implements VendorDataService.IVendorDataService.GetVendorPhysicalAddressHistory
        Return MyBase.Channel.GetVendorPhysicalAddressHistory(VendorID)
    End Function
    
    ''' <summary>
    ''' Sends the address and returns an Integer. The caller's Address is not updated.
    ''' </summary>
    Public Function InsertOrUpdateAddress(ByVal Address As Crossroads.Model.Address) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdateAddress
        Return MyBase.Channel.InsertOrUpdateAddress(Address)
    End Function
    
    ''' <summary>
    ''' Same save shape as InsertOrUpdateAddress, for a Phone.
    ''' </summary>
    Public Function InsertOrUpdatePhone(ByVal Phone As Crossroads.Model.Phone) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdatePhone
        Return MyBase.Channel.InsertOrUpdatePhone(Phone)
    End Function
    
    ''' <summary>
    ''' Same save shape, for a Person.
    ''' </summary>
    Public Function InsertOrUpdatePerson(ByVal Person As Crossroads.Model.Person) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdatePerson
        Return MyBase.Channel.InsertOrUpdatePerson(Person)
    End Function
    
    ''' <summary>
    ''' Unlike the other InsertOrUpdate calls here, this is a Sub, so no id or saved object comes
    ''' back.
    ''' </summary>
    Public Sub InsertOrUpdateHoursOfOperation(ByVal _HoursOfOperation As Crossroads.Model.HoursOfOperation) Implements VendorDataService.IVendorDataService.InsertOrUpdateHoursOfOperation
        MyBase.Channel.InsertOrUpdateHoursOfOperation(_HoursOfOperation)
    End Sub
    
    ''' <summary>
    ''' Keyed by the operation's own id.
    ''' </summary>
    Public Function GetVendorOperation(ByVal VendorOperationID As Integer) As Crossroads.Model.VendorOperation Implements VendorDataService.IVendorDataService.GetVendorOperation
        Return MyBase.Channel.GetVendorOperation(VendorOperationID)
    End Function
    
    ''' <summary>
    ''' Hours for one vendor operation, keyed by its operation id.
    ''' </summary>
    Public Function GetHoursOfOperation(ByVal _VendorOperationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation) Implements VendorDataService.IVendorDataService.GetHoursOfOperation
        Return MyBase.Channel.GetHoursOfOperation(_VendorOperationID)
    End Function
    
    ''' <summary>
    ''' Returns a List(Of String) for one parent. What the strings hold is set by the service.
    ''' </summary>
    Public Function GetVendorParentVendorSortFields(ByVal VendorParentID As Integer) As System.Collections.Generic.List(Of String) Implements VendorDataService.IVendorDataService.GetVendorParentVendorSortFields
        Return MyBase.Channel.GetVendorParentVendorSortFields(VendorParentID)
    End Function
    
    ''' <summary>
    ''' VendorRelatedID then TaskType, both Integers. Swapping them compiles.
    ''' </summary>
    Public Function GetWICTask(ByVal VendorRelatedID As Integer, ByVal TaskType As Integer) As Crossroads.Model.WICTask Implements VendorDataService.IVendorDataService.GetWICTask
        Return MyBase.Channel.GetWICTask(VendorRelatedID, TaskType)
    End Function
    
    ''' <summary>
    ''' ByRef and also returned. The caller's variable and the result both come from the reply as
    ''' separate instances.
    ''' </summary>
    Public Function InsertOrUpdateVendorContactPerson(ByRef VendorContactPerson As Crossroads.Model.VendorContactPerson) As Crossroads.Model.VendorContactPerson Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorContactPerson
        Return MyBase.Channel.InsertOrUpdateVendorContactPerson(VendorContactPerson)
    End Function
    
    ''' <summary>
    ''' Contact delete with no result.
    ''' </summary>
    Public Sub DeleteVendorContactPerson(ByVal VendorContactPersonID As Integer) Implements VendorDataService.IVendorDataService.DeleteVendorContactPerson
        MyBase.Channel.DeleteVendorContactPerson(VendorContactPersonID)
    End Sub
    
    ''' <summary>
    ''' Single contact by its own id.
    ''' </summary>
    Public Function GetVendorContactPerson(ByVal VendorContactPersonID As Integer) As Crossroads.Model.VendorContactPerson Implements VendorDataService.IVendorDataService.GetVendorContactPerson
        Return MyBase.Channel.GetVendorContactPerson(VendorContactPersonID)
    End Function
    
    ''' <summary>
    ''' Contact found from a person id, a different key space from VendorContactPersonID.
    ''' </summary>
    Public Function GetVendorContactPersonByPerson(ByVal PersonID As Integer) As Crossroads.Model.VendorContactPerson Implements VendorDataService.IVendorDataService.GetVendorContactPersonByPerson
        Return MyBase.Channel.GetVendorContactPersonByPerson(PersonID)
    End Function
    
    ''' <summary>
    ''' Round-trips a vendor-to-owner link.
    ''' </summary>
    Public Function InsertOrUpdateVendorToVendorOwner(ByVal VendorToVendorOwner As Crossroads.Model.VendorToVendorOwner) As Crossroads.Model.VendorToVendorOwner Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorToVendorOwner
        Return MyBase.Channel.InsertOrUpdateVendorToVendorOwner(VendorToVendorOwner)
    End Function
    
    ''' <summary>
    ''' Sends an owner and returns an Integer. The argument is not updated.
    ''' </summary>
    Public Function InsertOrUpdateVendorOwner(ByVal VendorOwner As Crossroads.Model.VendorOwner) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorOwner
        Return MyBase.Channel.InsertOrUpdateVendorOwner(VendorOwner)
    End Function
    
    ''' <summary>
    ''' VendorToVendorOwnerID then VendorOwnerID, both Integers. Their order must match this
    ''' signature.
    ''' </summary>
    Public Sub DeleteVendorOwner(ByVal VendorToVendorOwnerID As Integer, ByVal VendorOwnerID As Integer) Implements VendorDataService.IVendorDataService.DeleteVendorOwner
        MyBase.Channel.DeleteVendorOwner(VendorToVendorOwnerID, VendorOwnerID)
    End Sub
    
    ''' <summary>
    ''' Single owner by id.
    ''' </summary>
    Public Function GetVendorOwner(ByVal VendorOwnerID As Integer) As Crossroads.Model.VendorOwner Implements VendorDataService.IVendorDataService.GetVendorOwner
        Return MyBase.Channel.GetVendorOwner(VendorOwnerID)
    End Function
    
    ''' <summary>
    ''' ByRef parent owner that is also returned. The caller receives two instances from the reply.
    ''' </summary>
    Public Function InsertOrUpdateVendorParentOwner(ByRef VendorParentOwner As Crossroads.Model.VendorParentOwner) As Crossroads.Model.VendorParentOwner Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorParentOwner
        Return MyBase.Channel.InsertOrUpdateVendorParentOwner(VendorParentOwner)
    End Function
    
    ''' <summary>
    ''' Parent-owner delete with no result.
    ''' </summary>
    Public Sub DeleteVendorParentOwner(ByVal VendorParentOwnerID As Integer) Implements VendorDataService.IVendorDataService.DeleteVendorParentOwner
        MyBase.Channel.DeleteVendorParentOwner(VendorParentOwnerID)
    End Sub
    
    ''' <summary>
    ''' Single parent by id.
    ''' </summary>
    Public Function GetVendorParent(ByVal VendorParentID As Integer) As Crossroads.Model.VendorParent Implements VendorDataService.IVendorDataService.GetVendorParent
        Return MyBase.Channel.GetVendorParent(VendorParentID)
    End Function
    
    ''' <summary>
    ''' Vendors under one parent, as a fresh list.
    ''' </summary>
    Public Function GetVendorParentVendors(ByVal VendorParentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements VendorDataService.IVendorDataService.GetVendorParentVendors
        Return MyBase.Channel.GetVendorParentVendors(VendorParentID)
    End Function
    
    ''' <summary>
    ''' Contact persons for one parent.
    ''' </summary>
    Public Function GetVendorParentContactPersons(ByVal _VendorParentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorContactPerson) Implements VendorDataService.IVendorDataService.GetVendorParentContactPersons
        Return MyBase.Channel.GetVendorParentContactPersons(_VendorParentID)
    End Function
    
    ''' <summary>
    ''' Authorization history for one vendor.
    ''' </summary>
    Public Function GetVendorAuthorizationHistory(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorization) Implements VendorDataService.IVendorDataService.GetVendorAuthorizationHistory
        Return MyBase.Channel.GetVendorAuthorizationHistory(VendorID)
    End Function
    
    ''' <summary>
    ''' Current authorization for one vendor. GetVendorAuthorization takes the authorization's own
    ''' id.
    ''' </summary>
    Public Function GetCurrentVendorAuthorization(ByVal VendorID As Integer) As Crossroads.Model.VendorAuthorization Implements VendorDataService.IVendorDataService.GetCurrentVendorAuthorization
        Return MyBase.Channel.GetCurrentVendorAuthorization(VendorID)
    End Function
    
    ''' <summary>
    ''' VendorID, a non-nullable CurrentExpirationDate and an Address. It returns a
    ''' VendorAuthorization.
    ''' </summary>
    Public Function BeginReauthorization(ByVal VendorID As Integer, ByVal CurrentExpirationDate As Date, ByVal address As Crossroads.Model.Address) As Crossroads.Model.VendorAuthorization Implements VendorDataService.IVendorDataService.BeginReauthorization
        Return MyBase.Channel.BeginReauthorization(VendorID, CurrentExpirationDate, address)
    End Function
    
    ''' <summary>
    ''' Steps for one authorization, as a fresh list.
    ''' </summary>
    Public Function GetVendorAuthorizationSteps(ByVal VendorAuthorizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorizationStep) Implements VendorDataService.IVendorDataService.GetVendorAuthorizationSteps
        Return MyBase.Channel.GetVendorAuthorizationSteps(VendorAuthorizationID)
    End Function
    
    ''' <summary>
    ''' Single step by its own id.
    ''' </summary>
    Public Function GetVendorAuthorizationStep(ByVal VendorAuthorizationStepID As Integer) As Crossroads.Model.VendorAuthorizationStep Implements VendorDataService.IVendorDataService.GetVendorAuthorizationStep
        Return MyBase.Channel.GetVendorAuthorizationStep(VendorAuthorizationStepID)
    End Function
    
    ''' <summary>
    ''' Here AssessmentAnswers is ByVal, unlike in the InsertOrUpdateVendor calls, so the caller's
    ''' list is not replaced. Three Booleans in a row can be swapped without a compile error; named
    ''' arguments such as IsReauthorizing:=True guard against that.
    ''' </summary>
    Public Function CreateNewVendorAuthorization(ByVal VendorID As Integer, ByVal VendorOperationID As Integer, ByVal AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer), ByVal IsReauthorizing As Boolean, ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByVal Address As Crossroads.Model.Address) As Crossroads.Model.VendorAuthorization Implements VendorDataService.IVendorDataService.CreateNewVendorAuthorization
        Return MyBase.Channel.CreateNewVendorAuthorization(VendorID, VendorOperationID, AssessmentAnswers, IsReauthorizing, SlotOverrideRequired, SlotOverrideAuthorized, Address)
    End Function
    
    ''' <summary>
    ''' Same parameter type as InsertVendorPortalUploadInformation, and it returns an Integer.
    ''' </summary>
    Public Function SaveScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.VendorAuthorizationToScannedDocument) As Integer Implements VendorDataService.IVendorDataService.SaveScannedFileInformation
        Return MyBase.Channel.SaveScannedFileInformation(ScannedDocument)
    End Function
    
    ''' <summary>
    ''' Sends the operation and returns an Integer. The caller's object is not updated.
    ''' </summary>
    Public Function InsertOrUpdateVendorOperation(ByVal VendorOperation As Crossroads.Model.VendorOperation) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdateVendorOperation
        Return MyBase.Channel.InsertOrUpdateVendorOperation(VendorOperation)
    End Function
    
    ''' <summary>
    ''' Round-trips a step. Keep the returned instance.
    ''' </summary>
    Public Function UpdateVendorAuthorizationStep(ByVal VendorAuthorizationStep As Crossroads.Model.VendorAuthorizationStep) As Crossroads.Model.VendorAuthorizationStep Implements VendorDataService.IVendorDataService.UpdateVendorAuthorizationStep
        Return MyBase.Channel.UpdateVendorAuthorizationStep(VendorAuthorizationStep)
    End Function
    
    ''' <summary>
    ''' Single authorization by its own id.
    ''' </summary>
    Public Function GetVendorAuthorization(ByVal VendorAuthorizationID As Integer) As Crossroads.Model.VendorAuthorization Implements VendorDataService.IVendorDataService.GetVendorAuthorization
        Return MyBase.Channel.GetVendorAuthorization(VendorAuthorizationID)
    End Function
    
    ''' <summary>
    ''' Round-trips an authorization.
    ''' </summary>
    Public Function UpdateVendorAuthorization(ByVal VendorAuthorization As Crossroads.Model.VendorAuthorization) As Crossroads.Model.VendorAuthorization Implements VendorDataService.IVendorDataService.UpdateVendorAuthorization
        Return MyBase.Channel.UpdateVendorAuthorization(VendorAuthorization)
    End Function
    
    ''' <summary>
    ''' Parameterless full list of authorizations.
    ''' </summary>
    Public Function GetAllVendorAuthorizations() As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorization) Implements VendorDataService.IVendorDataService.GetAllVendorAuthorizations
        Return MyBase.Channel.GetAllVendorAuthorizations()
    End Function
    
    ''' <summary>
    ''' Parameterless full list of peer-group assignments.
    ''' </summary>
    Public Function GetAllPeerGroupAssignments() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroupAssignment) Implements VendorDataService.IVendorDataService.GetAllPeerGroupAssignments
        Return MyBase.Channel.GetAllPeerGroupAssignments()
    End Function
    
    ''' <summary>
    ''' Parameterless full list of vendor operations.
    ''' </summary>
    Public Function GetAllVendorOperations() As System.Collections.Generic.List(Of Crossroads.Model.VendorOperation) Implements VendorDataService.IVendorDataService.GetAllVendorOperations
        Return MyBase.Channel.GetAllVendorOperations()
    End Function
    
    ''' <summary>
    ''' Sends a termination and returns an Integer.
    ''' </summary>
    Public Function AddOrUpdateVendorTermination(ByVal VendorTermination As Crossroads.Model.VendorTermination) As Integer Implements VendorDataService.IVendorDataService.AddOrUpdateVendorTermination
        Return MyBase.Channel.AddOrUpdateVendorTermination(VendorTermination)
    End Function
    
    ''' <summary>
    ''' Sends a template and returns an Integer.
    ''' </summary>
    Public Function AddOrUpdateVendorCommunicationTemplate(ByVal VendorCommunicationTemplate As Crossroads.Model.VendorCommunicationTemplate) As Integer Implements VendorDataService.IVendorDataService.AddOrUpdateVendorCommunicationTemplate
        Return MyBase.Channel.AddOrUpdateVendorCommunicationTemplate(VendorCommunicationTemplate)
    End Function
    
    ''' <summary>
    ''' Round-trips a Vendor. The returned instance reflects what the service stored.
    ''' </summary>
    Public Function UpdateVendor(ByVal Vendor As Crossroads.Model.Vendor) As Crossroads.Model.Vendor Implements VendorDataService.IVendorDataService.UpdateVendor
        Return MyBase.Channel.UpdateVendor(Vendor)
    End Function
    
    ''' <summary>
    ''' Count for the same filter type as VendorSearch, in a separate round trip, so the two can
    ''' disagree.
    ''' </summary>
    Public Function GetVendorSearchCount(ByVal filter As Crossroads.Model.VendorSearchFilter) As Integer Implements VendorDataService.IVendorDataService.GetVendorSearchCount
        Return MyBase.Channel.GetVendorSearchCount(filter)
    End Function
    
    ''' <summary>
    ''' Filtered search returning fresh VendorSearchResult rows.
    ''' </summary>
    Public Function VendorSearch(ByVal filter As Crossroads.Model.VendorSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.VendorSearchResult) Implements VendorDataService.IVendorDataService.VendorSearch
        Return MyBase.Channel.VendorSearch(filter)
    End Function
    
    ''' <summary>
    ''' The vendor id is a String here, paired with a Boolean that changes how it is matched on the
    ''' service side.
    ''' </summary>
    Public Function SearchVendorByID(ByVal _VendorID As String, ByVal _UseLike As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements VendorDataService.IVendorDataService.SearchVendorByID
        Return MyBase.Channel.SearchVendorByID(_VendorID, _UseLike)
    End Function
    
    ''' <summary>
    ''' UPC-keyed Boolean check, fetched in its own round trip.
    ''' </summary>
    Public Function UPCExistsInMinimumInventoryDefinition(ByVal UPCId As Integer) As Boolean Implements VendorDataService.IVendorDataService.UPCExistsInMinimumInventoryDefinition
        Return MyBase.Channel.UPCExistsInMinimumInventoryDefinition(UPCId)
    End Function
    
    ''' <summary>
    ''' Same shape as UPCExistsInMinimumInventoryDefinition, checking price surveys instead.
    ''' </summary>
    Public Function UPCExistsInPriceSurvey(ByVal UPCId As Integer) As Boolean Implements VendorDataService.IVendorDataService.UPCExistsInPriceSurvey
        Return MyBase.Channel.UPCExistsInPriceSurvey(UPCId)
    End Function
    
    ''' <summary>
    ''' Single price survey by id.
    ''' </summary>
    Public Function GetPriceSurvey(ByVal priceSurveyId As Integer) As Crossroads.Model.PriceSurvey Implements VendorDataService.IVendorDataService.GetPriceSurvey
        Return MyBase.Channel.GetPriceSurvey(priceSurveyId)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed current survey.
    ''' </summary>
    Public Function GetCurrentPriceSurvey(ByVal vendorId As Integer) As Crossroads.Model.PriceSurvey Implements VendorDataService.IVendorDataService.GetCurrentPriceSurvey
        Return MyBase.Channel.GetCurrentPriceSurvey(vendorId)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed unsubmitted survey. Both this and GetCurrentPriceSurvey take the same Integer.
    ''' </summary>
    Public Function GetUnsubmittedPriceSurvey(ByVal vendorId As Integer) As Crossroads.Model.PriceSurvey Implements VendorDataService.IVendorDataService.GetUnsubmittedPriceSurvey
        Return MyBase.Channel.GetUnsubmittedPriceSurvey(vendorId)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed list of survey search results.
    ''' </summary>
    Public Function GetPriceSurveysByVendor(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult) Implements VendorDataService.IVendorDataService.GetPriceSurveysByVendor
        Return MyBase.Channel.GetPriceSurveysByVendor(vendorId)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed, like GetPriceSurveysByVendor, restricted by the service.
    ''' </summary>
    Public Function GetSubmittedPriceSurveysByVendor(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult) Implements VendorDataService.IVendorDataService.GetSubmittedPriceSurveysByVendor
        Return MyBase.Channel.GetSubmittedPriceSurveysByVendor(vendorId)
    End Function
    
    ''' <summary>
    ''' Search object serialized whole; a fresh result list is returned.
    ''' </summary>
    Public Function SearchPriceSurveys(ByVal PriceSurveySearch As Crossroads.Model.PriceSurveySearch) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult) Implements VendorDataService.IVendorDataService.SearchPriceSurveys
        Return MyBase.Channel.SearchPriceSurveys(PriceSurveySearch)
    End Function
    
    ''' <summary>
    ''' UPCs for one price survey.
    ''' </summary>
    Public Function GetPriceSurveyUpcsByPriceSurveyId(ByVal priceSurveyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc) Implements VendorDataService.IVendorDataService.GetPriceSurveyUpcsByPriceSurveyId
        Return MyBase.Channel.GetPriceSurveyUpcsByPriceSurveyId(priceSurveyId)
    End Function
    
    ''' <summary>
    ''' priceSurveyId then PeerGroupID, both Integers and swappable.
    ''' </summary>
    Public Function GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcs(ByVal priceSurveyId As Integer, ByVal PeerGroupID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc) Implements VendorDataService.IVendorDataService.GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcs
        Return MyBase.Channel.GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcs(priceSurveyId, PeerGroupID)
    End Function
    
    ''' <summary>
    ''' Four Integers by position, the survey id first. Swapping the category and subcategory ids
    ''' compiles.
    ''' </summary>
    Public Function GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcsByFoodCategoryId(ByVal PriceSurveyId As Integer, ByVal PeerGroupID As Integer, ByVal FoodCategoryId As Integer, ByVal FoodSubcategoryId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc) Implements VendorDataService.IVendorDataService.GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcsByFoodCategoryId
        Return MyBase.Channel.GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcsByFoodCategoryId(PriceSurveyId, PeerGroupID, FoodCategoryId, FoodSubcategoryId)
    End Function
    
    ''' <summary>
    ''' Peer-group-keyed required categories.
    ''' </summary>
    Public Function GetRequiredFoodCategories(ByVal PeerGroupId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory) Implements VendorDataService.IVendorDataService.GetRequiredFoodCategories
        Return MyBase.Channel.GetRequiredFoodCategories(PeerGroupId)
    End Function
    
    ''' <summary>
    ''' Peer-group-keyed required subcategories.
    ''' </summary>
    Public Function GetRequiredFoodSubcategories(ByVal PeerGroupId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory) Implements VendorDataService.IVendorDataService.GetRequiredFoodSubcategories
        Return MyBase.Channel.GetRequiredFoodSubcategories(PeerGroupId)
    End Function
    
    ''' <summary>
    ''' The survey and the list of UPC ids to delete go in one request. The two Booleans sit on
    ''' either side of an Integer, so CascadeToSelectedVendors and ExcludeMainPriceSurveySave can be
    ''' swapped without a compile error.
    ''' </summary>
    Public Function InsertOrUpdatePriceSurveyAndTrimUpcs(ByVal PriceSurvey As Crossroads.Model.PriceSurvey, ByVal PriceSurveyUpcIDsToDelete As System.Collections.Generic.List(Of Integer), ByVal CascadeToSelectedVendors As Boolean, ByVal SystemNewApplicantPriceAcceptanceMethodsId As Integer, ByVal ExcludeMainPriceSurveySave As Boolean) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdatePriceSurveyAndTrimUpcs
        Return MyBase.Channel.InsertOrUpdatePriceSurveyAndTrimUpcs(PriceSurvey, PriceSurveyUpcIDsToDelete, CascadeToSelectedVendors, SystemNewApplicantPriceAcceptanceMethodsId, ExcludeMainPriceSurveySave)
    End Function
    
    ''' <summary>
    ''' Sends an upload log entry and returns an Integer.
    ''' </summary>
    Public Function InsertOrUpdatePriceSurveyUploadLog(ByVal PriceSurveyUploadLog As Crossroads.Model.PriceSurveyUploadLog) As Integer Implements VendorDataService.IVendorDataService.InsertOrUpdatePriceSurveyUploadLog
        Return MyBase.Channel.InsertOrUpdatePriceSurveyUploadLog(PriceSurveyUploadLog)
    End Function
    
    ''' <summary>
    ''' The check is a separate round trip from any save, so its answer can be outdated when the
    ''' save is sent. EffectiveDate may be Nothing.
    ''' </summary>
    Public Function ValidatePriceSurveyEffectiveDateUnique(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal PriceSurveyId As Integer, ByVal EffectiveDate As System.Nullable(Of Date)) As Boolean Implements VendorDataService.IVendorDataService.ValidatePriceSurveyEffectiveDateUnique
        Return MyBase.Channel.ValidatePriceSurveyEffectiveDateUnique(VendorIDs, PriceSurveyId, EffectiveDate)
    End Function
    
    ''' <summary>
    ''' Same signature as DeletePriceSurvey. Calling the wrong one compiles, so the name is the only
    ''' guard.
    ''' </summary>
    Public Sub SoftDeletePriceSurvey(ByVal priceSurveyID As Integer) Implements VendorDataService.IVendorDataService.SoftDeletePriceSurvey
        MyBase.Channel.SoftDeletePriceSurvey(priceSurveyID)
    End Sub
    
    ''' <summary>
    ''' Same signature as SoftDeletePriceSurvey, and it returns nothing either way.
    ''' </summary>
    Public Sub DeletePriceSurvey(ByVal priceSurveyID As Integer) Implements VendorDataService.IVendorDataService.DeletePriceSurvey
        MyBase.Channel.DeletePriceSurvey(priceSurveyID)
    End Sub
    
    ''' <summary>
    ''' Filter serialized whole; validation rows come back as a fresh list.
    ''' </summary>
    Public Function GetPriceSurveyValidationResults(ByVal Filter As Crossroads.Model.PriceSurveyValidationFilter) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyValidationSearchResult) Implements VendorDataService.IVendorDataService.GetPriceSurveyValidationResults
        Return MyBase.Channel.GetPriceSurveyValidationResults(Filter)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed list of completed surveys.
    ''' </summary>
    Public Function GetAllCompletedInventorySurveys(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurvey) Implements VendorDataService.IVendorDataService.GetAllCompletedInventorySurveys
        Return MyBase.Channel.GetAllCompletedInventorySurveys(vendorId)
    End Function
    
    ''' <summary>
    ''' PeerGroupID then FoodSubCategoryID, both Integers and swappable.
    ''' </summary>
    Public Function IsCategoryMinimum(ByVal PeerGroupID As Integer, ByVal FoodSubCategoryID As Integer) As Boolean Implements VendorDataService.IVendorDataService.IsCategoryMinimum
        Return MyBase.Channel.IsCategoryMinimum(PeerGroupID, FoodSubCategoryID)
    End Function
    
    ''' <summary>
    ''' Vendor-keyed current inventory survey.
    ''' </summary>
    Public Function GetCurrentInventorySurvey(ByVal vendorId As Integer) As Crossroads.Model.InventorySurvey Implements VendorDataService.IVendorDataService.GetCurrentInventorySurvey
        Return MyBase.Channel.GetCurrentInventorySurvey(vendorId)
    End Function
    
    ''' <summary>
    ''' Single survey by its own id.
    ''' </summary>
    Public Function GetInventorySurvey(ByVal InventorySurveyId As Integer) As Crossroads.Model.InventorySurvey Implements VendorDataService.IVendorDataService.GetInventorySurvey
        Return MyBase.Channel.GetInventorySurvey(InventorySurveyId)
    End Function
    
    ''' <summary>
    ''' Round-trips an inventory survey.
    ''' </summary>
    Public Function InsertOrUpdateInventorySurvey(ByVal InventorySurvey As Crossroads.Model.InventorySurvey) As Crossroads.Model.InventorySurvey Implements VendorDataService.IVendorDataService.InsertOrUpdateInventorySurvey
        Return MyBase.Channel.InsertOrUpdateInventorySurvey(InventorySurvey)
    End Function
    
    ''' <summary>
    ''' Unlike the other scanned-file saves, this one returns the saved link object.
    ''' </summary>
    Public Function SaveInventorySurveyScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.InventorySurveyToScannedDocument) As Crossroads.Model.InventorySurveyToScannedDocument Implements VendorDataService.IVendorDataService.SaveInventorySurveyScannedFileInformation
        Return MyBase.Channel.SaveInventorySurveyScannedFileInformation(ScannedDocument)
    End Function
    
    ''' <summary>
    ''' Boolean result passed through as is.
    ''' </summary>
    Public Function DeleteInventorySurvey(ByVal InventorySurveyID As Integer) As Boolean Implements VendorDataService.IVendorDataService.DeleteInventorySurvey
        Return MyBase.Channel.DeleteInventorySurvey(InventorySurveyID)
    End Function
    
    ''' <summary>
    ''' Round-trips a geographic area.
    ''' </summary>
    Public Function InsertOrUpdateGeographicArea(ByVal GeographicArea As Crossroads.Model.GeographicArea) As Crossroads.Model.GeographicArea Implements VendorDataService.IVendorDataService.InsertOrUpdateGeographicArea
        Return MyBase.Channel.InsertOrUpdateGeographicArea(GeographicArea)
    End Function
    
    ''' <summary>
    ''' Area delete with no result.
    ''' </summary>
    Public Sub DeleteGeographicArea(ByVal GeographicAreaID As Integer) Implements VendorDataService.IVendorDataService.DeleteGeographicArea
        MyBase.Channel.DeleteGeographicArea(GeographicAreaID)
    End Sub
    
    ''' <summary>
    ''' Sends the definition list in one message and returns a new list. Items are not matched by
    ''' position here.
    ''' </summary>
    Public Function InsertOrUpdateGeographicAreaDefinition(ByVal GeographicAreaDefinition As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition)) As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition) Implements VendorDataService.IVendorDataService.InsertOrUpdateGeographicAreaDefinition
        Return MyBase.Channel.InsertOrUpdateGeographicAreaDefinition(GeographicAreaDefinition)
    End Function
    
    ''' <summary>
    ''' Definition delete with no result.
    ''' </summary>
    Public Sub DeleteGeographicAreaDefinition(ByVal GeographicAreaDefinitionID As Integer) Implements VendorDataService.IVendorDataService.DeleteGeographicAreaDefinition
        MyBase.Channel.DeleteGeographicAreaDefinition(GeographicAreaDefinitionID)
    End Sub
    
    ''' <summary>
    ''' Parameterless list of every definition.
    ''' </summary>
    Public Function GetAllGeographicAreaDefinition() As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition) Implements VendorDataService.IVendorDataService.GetAllGeographicAreaDefinition
        Return MyBase.Channel.GetAllGeographicAreaDefinition()
    End Function
    
    ''' <summary>
    ''' Parameterless list of every area.
    ''' </summary>
    Public Function GetAllGeographicArea() As System.Collections.Generic.List(Of Crossroads.Model.GeographicArea) Implements VendorDataService.IVendorDataService.GetAllGeographicArea
        Return MyBase.Channel.GetAllGeographicArea()
    End Function
    
    ''' <summary>
    ''' ZipCode is a String, so leading zeros survive the trip. CountyID comes first.
    ''' </summary>
    Public Function DetermineGeographicArea(ByVal CountyID As Integer, ByVal ZipCode As String) As Crossroads.Model.GeographicArea Implements VendorDataService.IVendorDataService.DetermineGeographicArea
        Return MyBase.Channel.DetermineGeographicArea(CountyID, ZipCode)
    End Function
    
    ''' <summary>
    ''' Integer count for one area.
    ''' </summary>
    Public Function GetNumberOfVendorsInGeographicArea(ByVal GeographicAreaID As Integer) As Integer Implements VendorDataService.IVendorDataService.GetNumberOfVendorsInGeographicArea
        Return MyBase.Channel.GetNumberOfVendorsInGeographicArea(GeographicAreaID)
    End Function
    
    ''' <summary>
    ''' Same shape as GetNumberOfVendorsInGeographicArea, counting participants instead.
    ''' </summary>
    Public Function GetNumberOfParticipantsInGeographicArea(ByVal GeographicAreaID As Integer) As Integer Implements VendorDataService.IVendorDataService.GetNumberOfParticipantsInGeographicArea
        Return MyBase.Channel.GetNumberOfParticipantsInGeographicArea(GeographicAreaID)
    End Function
    
    ''' <summary>
    ''' No arguments and no result. The service decides what it updates.
    ''' </summary>
    Public Sub UpdateFoodBasketActiveStatus() Implements VendorDataService.IVendorDataService.UpdateFoodBasketActiveStatus
        MyBase.Channel.UpdateFoodBasketActiveStatus()
    End Sub
    
    ''' <summary>
    ''' No arguments and no result, and it is still bounded by the binding's send timeout.
    ''' </summary>
    Public Sub UpdateGeographicAreaParticipantsToVendors() Implements VendorDataService.IVendorDataService.UpdateGeographicAreaParticipantsToVendors
        MyBase.Channel.UpdateGeographicAreaParticipantsToVendors()
    End Sub
    
    ''' <summary>
    ''' Returns a String for one area id. Its content is produced by the service.
    ''' </summary>
    Public Function CheckGeographicAreaForPeerGroup(ByVal GeographicAreaID As Integer) As String Implements VendorDataService.IVendorDataService.CheckGeographicAreaForPeerGroup
        Return MyBase.Channel.CheckGeographicAreaForPeerGroup(GeographicAreaID)
    End Function
    
    ''' <summary>
    ''' Parameterless list. GetAllPeerGroupsIncludingInactive returns the wider set.
    ''' </summary>
    Public Function GetAllPeerGroups() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroup) Implements VendorDataService.IVendorDataService.GetAllPeerGroups
        Return MyBase.Channel.GetAllPeerGroups()
    End Function
    
    ''' <summary>
    ''' Same element type as GetAllPeerGroups, without the service's activity filter.
    ''' </summary>
    Public Function GetAllPeerGroupsIncludingInactive() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroup) Implements VendorDataService.IVendorDataService.GetAllPeerGroupsIncludingInactive
        Return MyBase.Channel.GetAllPeerGroupsIncludingInactive()
    End Function
    
    ''' <summary>
    ''' Single peer group by id.
    ''' </summary>
    Public Function GetPeerGroup(ByVal PeerGroupID As Integer) As Crossroads.Model.PeerGroup Implements VendorDataService.IVendorDataService.GetPeerGroup
        Return MyBase.Channel.GetPeerGroup(PeerGroupID)
    End Function
    
    ''' <summary>
    ''' Parameterless. The service chooses the active setting.
    ''' </summary>
    Public Function GetActivePeerGroupCriteriaSettings() As Crossroads.Model.PeerGroupCriteriaSetting Implements VendorDataService.IVendorDataService.GetActivePeerGroupCriteriaSettings
        Return MyBase.Channel.GetActivePeerGroupCriteriaSettings()
    End Function
    
    ''' <summary>
    ''' Keyed by _ID, and returns the same setting type as GetActivePeerGroupCriteriaSettings.
    ''' </summary>
    Public Function GetAssignedPeerGroupCriteriaSettings(ByVal _ID As Integer) As Crossroads.Model.PeerGroupCriteriaSetting Implements VendorDataService.IVendorDataService.GetAssignedPeerGroupCriteriaSettings
        Return MyBase.Channel.GetAssignedPeerGroupCriteriaSettings(_ID)
    End Function
    
    ''' <summary>
    ''' SignatureModel is ByRef, so the caller's variable is replaced by the reply's copy, and a
    ''' Boolean also comes back.
    ''' </summary>
    Public Function SaveVendorSignature(ByRef SignatureModel As Crossroads.Model.VendorSignature) As Boolean Implements VendorDataService.IVendorDataService.SaveVendorSignature
        Return MyBase.Channel.SaveVendorSignature(SignatureModel)
    End Function
    
    ''' <summary>
    ''' Keyed by an authorization id, not a vendor id.
    ''' </summary>
    Public Function GetVendorSignature(ByVal vendorauthorizationid As Integer) As Crossroads.Model.VendorSignature Implements VendorDataService.IVendorDataService.GetVendorSignature
        Return MyBase.Channel.GetVendorSignature(vendorauthorizationid)
    End Function
    
    ''' <summary>
    ''' Sends the whole VendorInformation model and returns a Boolean. The comparison happens on the
    ''' service side.
    ''' </summary>
    Public Function IsVendorApplicationUpdated(ByVal model As Crossroads.Model.VendorInformation) As Boolean Implements VendorDataService.IVendorDataService.IsVendorApplicationUpdated
        Return MyBase.Channel.IsVendorApplicationUpdated(model)
    End Function
End Class
End Namespace
