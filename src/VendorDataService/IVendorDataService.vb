' Declares the operations a client can call on the vendor data service, through a ChannelFactory
' or a ClientBase proxy built on this interface. Each call serializes its arguments into one
' request, waits for the matching reply and deserializes a fresh result. Arguments and results
' therefore never share object identity, and only ByRef parameters carry data back into the
' caller's variables. The interface holds no state. Whatever spans calls is kept by the caller
' between separate requests, such as an ID read before a save, a count fetched beside a search, or
' a check made before an insert.
Imports System.ServiceModel
Imports System.CodeDom.Compiler

Namespace VendorDataService
    
    ''' <summary>
    ''' Client copy of the service contract; the GeneratedCode attribute marks it as written by the
    ''' service-reference tool, so updating the reference rewrites this file. The Namespace string
    ''' sets the XML namespace of every request and reply body and is matched literally.
    ''' ConfigurationName must equal the contract attribute of the client endpoint in configuration,
    ''' or creating the client fails with no matching endpoint. No operation declares a
    ''' FaultContract, so service errors reach the caller only as an untyped FaultException or a
    ''' CommunicationException. Every operation, the Subs included, is synchronous request-reply:
    ''' the calling thread waits for the reply or for the binding's send timeout, which is one
    ''' minute by default. WCF rejects two operations with the same name in one contract, so an
    ''' overload here needs its own Name in the attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="VendorDataService.IVendorDataService")>  _
    Public Interface IVendorDataService
        
        ''' <summary>
        ''' The Action string is what the service dispatches on, and it is compared as an exact,
        ''' case-sensitive string. The method name also names the request wrapper element, and each
        ''' parameter name names its child element. Renaming the method or a parameter, or editing
        ''' the Action, on this side alone still compiles but leaves the service unable to match the
        ''' call or the value. Integer parameters cannot be Nothing; passing Nothing sends 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteCorporateBankInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteCorporateBankInfoResponse")>  _
        Function DeleteCorporateBankInfo(ByVal CorporateBankInfoID As Integer) As Boolean
        
        ''' <summary>
        ''' The Action and ReplyAction literals are split with &amp; _ only to wrap long lines, and
        ''' the pieces join into one constant. Here "...InsertOrUpdateCorporateBankInfoRes" &amp;
        ''' "ponse" becomes ".../InsertOrUpdateCorporateBankInfoResponse". Edit the joined value,
        ''' not the split point.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateCorporateBankInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateCorporateBankInfoRes"& _ 
            "ponse")>  _
        Function InsertOrUpdateCorporateBankInfo(ByVal CorporateBankInfo As Crossroads.Model.CorporateBankInfo) As Integer
        
        ''' <summary>
        ''' Takes no argument and returns every record in one unpaged List. The list is a new
        ''' instance built from the reply, so editing it changes nothing on the service until an
        ''' item goes back through InsertOrUpdateCorporateBankInfo. An empty reply element yields an
        ''' empty List and a nil one yields Nothing, so a caller iterating the result should test
        ''' for Nothing first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllCorporateBankInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllCorporateBankInfoResponse")>  _
        Function GetAllCorporateBankInfo() As System.Collections.Generic.List(Of Crossroads.Model.CorporateBankInfo)
        
        ''' <summary>
        ''' Same signature as AddVendorAppealRepresentative; only the method name and Action tell
        ''' the two apart. Both return the appeal as the service holds it after the change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/RemoveVendorAppealRepresentativ"& _ 
            "e", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/RemoveVendorAppealRepresentativeRe"& _ 
            "sponse")>  _
        Function RemoveVendorAppealRepresentative(ByVal VendorAppealID As Integer, ByVal AppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorAppeal
        
        ''' <summary>
        ''' Returns the whole appeal after the add, so use the returned object rather than the one
        ''' held before the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AddVendorAppealRepresentative", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AddVendorAppealRepresentativeRe"& _ 
            "sponse")>  _
        Function AddVendorAppealRepresentative(ByVal VendorAppealID As Integer, ByVal AppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorAppeal
        
        ''' <summary>
        ''' The hearing is serialized when the call starts, and the service works on its own copy.
        ''' Fields the service sets reach the caller only through the returned VendorAppealHearing,
        ''' which is a new object that never compares equal to the argument with Is. Assign the
        ''' result back rather than keep using the object that was passed in.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateAppealHearing", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateAppealHearingRes"& _ 
            "ponse")>  _
        Function InsertOrUpdateAppealHearing(ByVal VendorAppealHearing As Crossroads.Model.VendorAppealHearing) As Crossroads.Model.VendorAppealHearing
        
        ''' <summary>
        ''' Unlike AddVendorAppealRepresentative, this signature carries no VendorAppealID, so
        ''' nothing in the request itself names an appeal. The representative comes back as a new
        ''' instance read from the reply, and later calls should pass that instance instead of the
        ''' original argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateAppealRepresenta"& _ 
            "tive", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateAppealRepresentati"& _ 
            "veResponse")>  _
        Function InsertOrUpdateAppealRepresentative(ByVal VendorAppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorRepresentative
        
        ''' <summary>
        ''' Returns an Integer rather than the saved document, so nothing the service assigns inside
        ''' the VendorAppealToScannedDocument is copied back into the argument. Keep the returned
        ''' number if later calls need it. An Integer cannot carry Nothing, so a no-result case
        ''' shows up either as a number the service chooses or as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorAppealSc"& _ 
            "annedDocument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorApp"& _ 
            "ealScannedDocumentResponse")>  _
        Function InsertOrUpdateVendorAppealScannedDocument(ByVal ScannedDocument As Crossroads.Model.VendorAppealToScannedDocument) As Integer
        
        ''' <summary>
        ''' The parameter is named VendorViolation while its type is VendorDisqualification. The
        ''' request element takes the parameter's name, not its type, so the name must stay as
        ''' written to match the service. Use the returned disqualification, a new object, in place
        ''' of the argument for later calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorDisqual"& _ 
            "ification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorDisqua"& _ 
            "lificationResponse")>  _
        Function InsertOrUpdateVendorDisqualification(ByVal VendorViolation As Crossroads.Model.VendorDisqualification) As Crossroads.Model.VendorDisqualification
        
        ''' <summary>
        ''' Returns a single VendorDisqualification for the VendorID, and the service picks which
        ''' one. When the reply element is nil the result is Nothing, so check before reading its
        ''' members. GetDisqualifications returns a list instead and takes a Nullable VendorID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetLastestDisqualification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetLastestDisqualificatio"& _ 
            "nResponse")>  _
        Function GetLastestDisqualification(ByVal VendorID As Integer) As Crossroads.Model.VendorDisqualification
        
        ''' <summary>
        ''' Looks up by the disqualification's own ID. GetLastestDisqualification and
        ''' GetDisqualificationByInvestigation look up by a related Integer ID instead. All three
        ''' share one return type and one argument type, so the compiler cannot tell which kind of
        ''' key a caller meant, and an ID from the wrong domain is sent as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetDisqualification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetDisqualificationResponse")>  _
        Function GetDisqualification(ByVal DisqualificationID As Integer) As Crossroads.Model.VendorDisqualification
        
        ''' <summary>
        ''' Returns one disqualification, not a list, for an investigation. If the service finds
        ''' several, which one comes back is its rule. An unset InvestigationID left at 0 is sent as
        ''' 0, not as nil, because the parameter is a plain Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetDisqualificationByInvestiga"& _ 
            "tion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetDisqualificationByInvestigat"& _ 
            "ionResponse")>  _
        Function GetDisqualificationByInvestigation(ByVal InvestigationID As Integer) As Crossroads.Model.VendorDisqualification
        
        ''' <summary>
        ''' Takes no filter and returns the whole list in one reply, bounded by the client's
        ''' maxReceivedMessageSize like GetAllVendors. GetComplianceBuyParticipants and
        ''' GetMockParticipants return the same List(Of MockParticipant) type, so only the Action
        ''' decides which set the service returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetEducationalBuyParticipants", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetEducationalBuyParticipa"& _ 
            "ntsResponse")>  _
        Function GetEducationalBuyParticipants() As System.Collections.Generic.List(Of Crossroads.Model.MockParticipant)
        
        ''' <summary>
        ''' Same empty signature and return type as GetEducationalBuyParticipants, so swapping one
        ''' call for the other compiles and silently returns a different set. For a filtered list,
        ''' GetMockParticipants takes a ComplianceBuySearchFilter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetComplianceBuyParticipants", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetComplianceBuyPartic"& _ 
            "ipantsResponse")>  _
        Function GetComplianceBuyParticipants() As System.Collections.Generic.List(Of Crossroads.Model.MockParticipant)
        
        ''' <summary>
        ''' Sends the whole MockParticipant and returns a new one read from the reply. Later calls
        ''' that take a MockParticipantID, such as GetUnExpiredIssuedFoodInstrumentUseDates, should
        ''' read that ID from the returned object, because the argument is not updated by the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateMockParticipant", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateMockParticipantR"& _ 
            "esponse")>  _
        Function InsertOrUpdateMockParticipant(ByVal MockParticipant As Crossroads.Model.MockParticipant) As Crossroads.Model.MockParticipant
        
        ''' <summary>
        ''' The parameter name starts in lowercase, educationalBuy, and the request element carries
        ''' exactly that name. XML element names match case-sensitively, so changing only its case
        ''' on this side breaks the match even though VB itself ignores case. The returned
        ''' EducationalBuy is the value to keep.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateEducationalBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateEducationalBuyRe"& _ 
            "sponse")>  _
        Function InsertOrUpdateEducationalBuy(ByVal educationalBuy As Crossroads.Model.EducationalBuy) As Crossroads.Model.EducationalBuy
        
        ''' <summary>
        ''' Adds a ServerID ahead of the model. Otherwise it carries the same EducationalBuy and
        ''' returns the same type as InsertOrUpdateEducationalBuy. The two are separate operations
        ''' with separate Actions, so only the method name chooses between them. A ServerID of 0 is
        ''' a real value on the wire, not an omission.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateEducationalBuyByS"& _ 
            "erverID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateEducationalBuyB"& _ 
            "yServerIDResponse")>  _
        Function InsertOrUpdateEducationalBuyByServerID(ByVal ServerID As Integer, ByVal educationalBuy As Crossroads.Model.EducationalBuy) As Crossroads.Model.EducationalBuy
        
        ''' <summary>
        ''' The lowercase b in the method name and the lowercase id parameter are part of the names
        ''' the service matches, so keep them as written. The result is Nothing when the reply is
        ''' nil. GetMockParticipantIDByWicID resolves an ID from a wicID string when only that
        ''' string is known.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMockParticipantbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMockParticipantbyIdResponse"& _ 
            "")>  _
        Function GetMockParticipantbyId(ByVal id As Integer) As Crossroads.Model.MockParticipant
        
        ''' <summary>
        ''' The return is an Integer and cannot be Nothing, so any not-found value is a convention
        ''' of the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMockParticipantIDByWicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMockParticipantIDByWic"& _ 
            "IDResponse")>  _
        Function GetMockParticipantIDByWicID(ByVal wicID As String) As Integer
        
        ''' <summary>
        ''' Returns a single ComplianceBuy, or Nothing if the reply is nil.
        ''' HasExistingOpenComplianceBuy asks a Boolean question about the same vendor in its own
        ''' request, so the two answers can disagree if data changes between the calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOpenedComplianceBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOpenedComplianceB"& _ 
            "uyResponse")>  _
        Function GetVendorOpenedComplianceBuy(ByVal vendorID As Integer) As Crossroads.Model.ComplianceBuy
        
        ''' <summary>
        ''' Returns an unnamed Tuple in which Item1 is a Nullable(Of Integer) and Item2 and Item3
        ''' are Booleans. Only the service gives them meaning. The tuple crosses the wire by
        ''' position, so its item order must stay the same on both sides. Check Item1.HasValue
        ''' before reading its Value. InvestigationID is Nullable here, so Nothing is sent as nil
        ''' rather than as 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateComplianceBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateComplianceBuyRe"& _ 
            "sponse")>  _
        Function InsertOrUpdateComplianceBuy(ByVal InvestigationID As Nullable(Of Integer), ByVal complianceBuy As Crossroads.Model.ComplianceBuy) As System.Tuple(Of Nullable(Of Integer), Boolean, Boolean)
        
        ''' <summary>
        ''' Fetches by the compliance buy's own ID. GetInvestigationByComplianceBuy goes from the
        ''' same ID to an Investigation. Each call builds a new object from its reply, so two
        ''' fetches of the same ID give two distinct references, and comparing them with Is is
        ''' always False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetComplianceBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetComplianceBuyResponse")>  _
        Function GetComplianceBuy(ByVal ComlianceBuyID As Integer) As Crossroads.Model.ComplianceBuy
        
        ''' <summary>
        ''' A Sub, so nothing comes back to show what was stored.
        ''' SaveInventorySurveyScannedFileInformation returns the saved record and
        ''' SaveScannedFileInformation returns an Integer. Here the caller learns of failure only
        ''' through an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveComplianceBuyScannedFileInf"& _ 
            "ormation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveComplianceBuyScannedFile"& _ 
            "InformationResponse")>  _
        Sub SaveComplianceBuyScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.ComplianceBuyToScannedDocument)
        
        ''' <summary>
        ''' Follows the same pattern as SaveComplianceBuyScannedFileInformation, for the
        ''' CustomerServiceIssueToScannedDocument type. Each scanned-document operation takes its
        ''' own link class, so passing the link for the wrong record kind is caught at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveCustomerServiceIssueScanne"& _ 
            "dFileInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveCustomerService"& _ 
            "IssueScannedFileInformationResponse")>  _
        Sub SaveCustomerServiceIssueScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.CustomerServiceIssueToScannedDocument)
        
        ''' <summary>
        ''' InvestigationID is a plain Integer here, unlike the Nullable one in
        ''' InsertOrUpdateComplianceBuy. It cannot be sent as nil, and Nothing arrives as 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateInventoryAudit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateInventoryAu"& _ 
            "ditResponse")>  _
        Function InsertOrUpdateInventoryAudit(ByVal InvestigationID As Integer, ByVal InventoryAudit As Crossroads.Model.InventoryAudit) As Crossroads.Model.InventoryAudit
        
        ''' <summary>
        ''' Returns InventoryAuditAndSummaryData, the same type as GetInventoryAudit and
        ''' GetInventoryAuditValidationSummaryData. This one selects by VendorID rather than by
        ''' audit ID or filter. HasExistingOpenInventoryAudit asks about the same vendor in a
        ''' separate request, so the two can disagree if data changes in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetOpenedInventoryAudit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetOpenedInventoryAuditRes"& _ 
            "ponse")>  _
        Function GetOpenedInventoryAudit(ByVal VendorID As Integer) As Crossroads.Model.InventoryAuditAndSummaryData
        
        ''' <summary>
        ''' Takes the same InventoryAuditRedemptionFilter as GetInventoryAuditRedemptionData and
        ''' GetInventoryAuditUPCList. Each is a separate request, so a screen that shows the
        ''' summary, the rows and the UPC list makes three round trips. Its three results reflect
        ''' three moments in time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAuditValidationSum"& _ 
            "maryData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAuditValidationS"& _ 
            "ummaryDataResponse")>  _
        Function GetInventoryAuditValidationSummaryData(ByVal filter As Crossroads.Model.InventoryAuditRedemptionFilter) As Crossroads.Model.InventoryAuditAndSummaryData
        
        ''' <summary>
        ''' Looks up by InventoryAuditID. The reply carries the whole InventoryAuditAndSummaryData
        ''' object at once, so a large audit makes a large reply, and that reply counts against the
        ''' client's message-size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAudit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAuditResponse")>  _
        Function GetInventoryAudit(ByVal InventoryAuditID As Integer) As Crossroads.Model.InventoryAuditAndSummaryData
        
        ''' <summary>
        ''' Despite the Search name, the result is a single Integer and not a list. Its meaning is
        ''' set only by the service. An Integer cannot be Nothing, so no value here marks not found
        ''' unless the service reserves one for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchVendorPriceSurveyAndMini"& _ 
            "mumInventoryDefintion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchVendorPri"& _ 
            "ceSurveyAndMinimumInventoryDefintionResponse")>  _
        Function SearchVendorPriceSurveyAndMinimumInventoryDefintion(ByVal FoodSubcategoryID As Integer) As Integer
        
        ''' <summary>
        ''' Keyed by PeerGroupId, not by vendor, even though the model is named
        ''' VendorMinimumInventory. The result is the same type InsertVendorMinimumInventory
        ''' accepts. It is Nothing when the reply is nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentVendorMinimumInventor"& _ 
            "y", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentVendorMinimumInventoryRe"& _ 
            "sponse")>  _
        Function GetCurrentVendorMinimumInventory(ByVal PeerGroupId As Integer) As Crossroads.Model.VendorMinimumInventory
        
        ''' <summary>
        ''' This contract has only an insert for VendorMinimumInventory, with no update or delete,
        ''' and the call returns just an Integer. The argument is not refreshed from the service, so
        ''' call GetCurrentVendorMinimumInventory again when the stored values are needed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertVendorMinimumInventory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertVendorMinimumInvento"& _ 
            "ryResponse")>  _
        Function InsertVendorMinimumInventory(ByVal VendorMinimumInventory As Crossroads.Model.VendorMinimumInventory) As Integer
        
        ''' <summary>
        ''' The file comes back as a single base64 Byte() in one reply. It must fit under the client
        ''' binding's maxReceivedMessageSize, which is 65,536 bytes by default on the standard WCF
        ''' bindings. Base64 adds a third, so a 60,000-byte file already needs about 80,000 bytes on
        ''' the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAuditReportContentB"& _ 
            "yId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAuditReportContentByI"& _ 
            "dResponse")>  _
        Function GetInventoryAuditReportContentById(ByVal InventoryAuditReportID As Integer) As Byte()
        
        ''' <summary>
        ''' Returns every row matching the filter in one List(Of InventoryAuditRedemptionRow), with
        ''' no paging arguments. A wide filter can exceed the client's maxReceivedMessageSize, and
        ''' the call then fails with a CommunicationException rather than returning fewer rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAuditRedemptionDa"& _ 
            "ta", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAuditRedemptionDataRes"& _ 
            "ponse")>  _
        Function GetInventoryAuditRedemptionData(ByVal filter As Crossroads.Model.InventoryAuditRedemptionFilter) As System.Collections.Generic.List(Of Crossroads.Model.InventoryAuditRedemptionRow)
        
        ''' <summary>
        ''' Same filter type as GetInventoryAuditRedemptionData, but the reply is a List(Of UPC).
        ''' The filter is serialized when the call starts, so changes made to it afterwards have no
        ''' effect on results already returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAuditUPCList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventoryAuditUPCListResp"& _ 
            "onse")>  _
        Function GetInventoryAuditUPCList(ByVal filter As Crossroads.Model.InventoryAuditRedemptionFilter) As System.Collections.Generic.List(Of Crossroads.Model.UPC)
        
        ''' <summary>
        ''' Returns List(Of FoodBasketAnalyses), whose element class is the plural
        ''' FoodBasketAnalyses. That is a different class from the FoodBasketAnalysis returned by
        ''' GetFoodBasketAnalysis, so items from this list cannot be passed straight to
        ''' InsertOrUpdateFoodBasketAnalysis.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFoodBasketAnalyses", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFoodBasketAnalysesRespons"& _ 
            "e")>  _
        Function GetFoodBasketAnalyses(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodBasketAnalyses)
        
        ''' <summary>
        ''' Fetches one FoodBasketAnalysis by its ID. This is the type
        ''' InsertOrUpdateFoodBasketAnalysis takes, so a fetch, edit and save round trip goes
        ''' through these two operations. A nil reply arrives as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFoodBasketAnalysis", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFoodBasketAnalysisRespon"& _ 
            "se")>  _
        Function GetFoodBasketAnalysis(ByVal FoodBasketAnalysisId As Integer) As Crossroads.Model.FoodBasketAnalysis
        
        ''' <summary>
        ''' Keyed by PriceSurveyId rather than by vendor or analysis ID, and which analysis counts
        ''' as latest is the service's rule. It returns the same type as GetFoodBasketAnalysis, so
        ''' the compiler cannot show which lookup produced a given object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetLatestFoodBasketAnalysisBy"& _ 
            "PriceSurveyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetLatestFoodBasketAnal"& _ 
            "ysisByPriceSurveyIdResponse")>  _
        Function GetLatestFoodBasketAnalysisByPriceSurveyId(ByVal PriceSurveyId As Integer) As Crossroads.Model.FoodBasketAnalysis
        
        ''' <summary>
        ''' Returns only an Integer. The argument does not receive anything the service assigns, so
        ''' fetch the analysis again with GetFoodBasketAnalysis to see what was stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateFoodBasketAnalys"& _ 
            "is", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateFoodBasketAnalysisRe"& _ 
            "sponse")>  _
        Function InsertOrUpdateFoodBasketAnalysis(ByVal FoodBasketAnalysis As Crossroads.Model.FoodBasketAnalysis) As Integer
        
        ''' <summary>
        ''' TypeID is a bare Integer, and no enumeration in this contract limits it, so any Integer
        ''' compiles and the valid values are the service's rule. Returns a list of
        ''' VendorCommunicationTemplate that can be empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCommunicationTemplatesByTyp"& _ 
            "e", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCommunicationTemplatesByTypeRes"& _ 
            "ponse")>  _
        Function GetCommunicationTemplatesByType(ByVal TypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorCommunicationTemplate)
        
        ''' <summary>
        ''' There are three ways to reach a VendorCommunicationTemplate: by ID here, by name through
        ''' GetCommunicationTemplateByName, or in a list by type through
        ''' GetCommunicationTemplatesByType. AddOrUpdateVendorCommunicationTemplate saves the same
        ''' type but returns only an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCommunicationTemplateByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCommunicationTemplateByID"& _ 
            "Response")>  _
        Function GetCommunicationTemplateByID(ByVal ID As Integer) As Crossroads.Model.VendorCommunicationTemplate
        
        ''' <summary>
        ''' Name is sent as given; Nothing arrives as nil, not as an empty string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCommunicationTemplateByName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCommunicationTemplateByName"& _ 
            "Response")>  _
        Function GetCommunicationTemplateByName(ByVal Name As String) As Crossroads.Model.VendorCommunicationTemplate
        
        ''' <summary>
        ''' A Sub taking only the VendorCommunication. WriteEmailToCommunicationLog adds a message
        ''' body as a String and WritePrintToCommunicationLog adds one as a List(Of Byte), while
        ''' this call sends none. Success shows only as the call returning without an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/WriteToCommunicationLog", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/WriteToCommunicationLogRes"& _ 
            "ponse")>  _
        Sub WriteToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication)
        
        ''' <summary>
        ''' The Message String travels in the same request as the VendorCommunication. A long body
        ''' therefore counts against the service's message-size limit and against its reader quota
        ''' for string content, which is 8,192 characters by default on the standard bindings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/WriteEmailToCommunicationLog", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/WriteEmailToCommunicationLo"& _ 
            "gResponse")>  _
        Sub WriteEmailToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication, ByVal Message As String)
        
        ''' <summary>
        ''' Message is a List(Of Byte), not Byte(). The serializer writes one XML element per byte
        ''' instead of one base64 string. At about 30 characters per element, a 100,000-byte
        ''' document becomes about 3,000,000 characters, against 133,336 as base64. It counts in
        ''' full against the service's maximum received message size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/WritePrintToCommunicationLog", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/WritePrintToCommunicatio"& _ 
            "nLogResponse")>  _
        Sub WritePrintToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication, ByVal Message As System.Collections.Generic.List(Of Byte))
        
        ''' <summary>
        ''' Fetches one VendorCommunication by ID. GetArchiveTextFile and GetArchivePDFFile also
        ''' take an Integer ID, and nothing in the signatures ties their IDs to this one, so pass
        ''' each operation only IDs from the domain it expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorCommunication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorCommunicationRe"& _ 
            "sponse")>  _
        Function GetVendorCommunication(ByVal ID As Integer) As Crossroads.Model.VendorCommunication
        
        ''' <summary>
        ''' The whole text comes back as one String. The client's reader quota
        ''' maxStringContentLength, 8,192 characters by default on the standard bindings, applies to
        ''' it, so a longer file fails to deserialize unless the binding raises that quota.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetArchiveTextFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetArchiveTextFileResponse"& _ 
            "")>  _
        Function GetArchiveTextFile(ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Whole PDF in one Byte() reply; the same message-size limit as
        ''' GetInventoryAuditReportContentById applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetArchivePDFFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetArchivePDFFileResponse"& _ 
            "")>  _
        Function GetArchivePDFFile(ByVal ID As Integer) As Byte()
        
        ''' <summary>
        ''' Returns a String that is Nothing when the reply is nil and empty when the element is
        ''' present but blank. The two cases arrive differently, so test with String.IsNullOrEmpty
        ''' before using the address.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorEmailAddressByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorEmailAddressByIDRe"& _ 
            "sponse")>  _
        Function GetVendorEmailAddressByID(ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Takes no argument, unlike GetCountOfAllAuthorizedVendors, which is scoped by StateID. An
        ''' Integer count cannot signal failure by itself, so errors arrive only as exceptions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCountOfAllVendors", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCountOfAllVendorsResponse")>  _
        Function GetCountOfAllVendors() As Integer
        
        ''' <summary>
        ''' StateID is a plain Integer, so nil cannot be sent here; 0 is sent as 0, and what it
        ''' selects is the service's rule. The count comes from its own request and can differ from
        ''' the length of GetAllAuthorizedVendors or GetAllVendorsByStateAgency fetched separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCountOfAllAuthorizedVendor"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCountOfAllAuthorizedVendorsResp"& _ 
            "onse")>  _
        Function GetCountOfAllAuthorizedVendors(ByVal StateID As Integer) As Integer
        
        ''' <summary>
        ''' Takes no argument, and the service decides which VendorRiskAnalysisSetting is current.
        ''' GetRiskAnalysisSettingByID fetches a given one, and InsertRiskAnalysisSetting takes and
        ''' returns the same type. A value read here can be out of date by the time it is used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentRiskAnalysisSetting", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentRiskAnalysisSet"& _ 
            "tingResponse")>  _
        Function GetCurrentRiskAnalysisSetting() As Crossroads.Model.VendorRiskAnalysisSetting
        
        ''' <summary>
        ''' Returns the same type as GetCurrentRiskAnalysisSetting, but for the given ID. A nil
        ''' reply deserializes as Nothing, so check before reading fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetRiskAnalysisSettingByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetRiskAnalysisSettingB"& _ 
            "yIDResponse")>  _
        Function GetRiskAnalysisSettingByID(ByVal ID As Integer) As Crossroads.Model.VendorRiskAnalysisSetting
        
        ''' <summary>
        ''' Returns a VendorRiskAnalysis, the type SaveRiskAnalysis takes.
        ''' GetVendorToVendorRiskAnalysisByRiskAnalysisID reads a VendorToVendorRiskAnalysis for one
        ''' vendor under the same RiskAnalysisID, in a separate request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorRiskAnalysisByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorRiskAnalysisByIDResp"& _ 
            "onse")>  _
        Function GetVendorRiskAnalysisByID(ByVal RiskAnalysisID As Integer) As Crossroads.Model.VendorRiskAnalysis
        
        ''' <summary>
        ''' RiskAnalysisID comes before VendorID. Both are Integer, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorToVendorRiskAnalysis"& _ 
            "ByRiskAnalysisID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorToVendorRis"& _ 
            "kAnalysisByRiskAnalysisIDResponse")>  _
        Function GetVendorToVendorRiskAnalysisByRiskAnalysisID(ByVal RiskAnalysisID As Integer, ByVal VendorID As Integer) As Crossroads.Model.VendorToVendorRiskAnalysis
        
        ''' <summary>
        ''' Takes and returns a VendorRiskAnalysisSetting. The parameter name Settings is plural,
        ''' and that exact name is the request element. Use the returned object afterwards, since
        ''' the one passed in is left as it was.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertRiskAnalysisSetting", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertRiskAnalysisSettin"& _ 
            "gResponse")>  _
        Function InsertRiskAnalysisSetting(ByVal Settings As Crossroads.Model.VendorRiskAnalysisSetting) As Crossroads.Model.VendorRiskAnalysisSetting
        
        ''' <summary>
        ''' StartDate and EndDate are Date, not Nullable, so they cannot be left out; a Date left as
        ''' Nothing is sent as 1/1/0001. The serializer writes a Local date with the client's UTC
        ''' offset and reads it back in the service's local time. For example, 00:00 sent from a
        ''' machine at UTC-5 arrives as 23:00 the day before on a machine at UTC-6. Send Utc or
        ''' Unspecified dates when day boundaries matter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFIs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFIsResponse")>  _
        Function GetFIs(ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' VendorID comes first and the two Date arguments follow in start, end order. The Date
        ''' Kind and 1/1/0001 rules of GetFIs apply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorFIs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorFIsResponse")>  _
        Function GetVendorFIs(ByVal VendorID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FoodInstrument)
        
        ''' <summary>
        ''' Returns a list of VendorHighRisk for one vendor. If reasons are needed for each item,
        ''' GetHighRiskReasonsByHighRiskID takes a single HighRiskID per request. Showing 5 high
        ''' risks with their reasons therefore costs 1 + 5 = 6 calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentHighRisksByVendor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentHighRisksByVen"& _ 
            "dorResponse")>  _
        Function GetCurrentHighRisksByVendor(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorHighRisk)
        
        ''' <summary>
        ''' Saves one VendorHighRisk and returns a new instance from the reply. A list of
        ''' VendorHighRiskReason is sent by InsertOrUpdateHighRiskReasons in a separate request.
        ''' Nothing in this contract joins the two into one transaction, so a failure between them
        ''' leaves the first call's work in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateHighRisk", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateHighRiskRespo"& _ 
            "nse")>  _
        Function InsertOrUpdateHighRisk(ByVal HighRisk As Crossroads.Model.VendorHighRisk) As Crossroads.Model.VendorHighRisk
        
        ''' <summary>
        ''' Takes one HighRiskID, so a caller that needs reasons for several high risks makes one
        ''' request for each. The returned list can be empty, or Nothing if the reply is nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetHighRiskReasonsByHighRiskID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetHighRiskReasonsByHig"& _ 
            "hRiskIDResponse")>  _
        Function GetHighRiskReasonsByHighRiskID(ByVal HighRiskID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorHighRiskReason)
        
        ''' <summary>
        ''' The list is sent whole and a list comes back. Use the returned items, since they hold
        ''' what the service saved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateHighRiskReasons", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateHighRiskReas"& _ 
            "onsResponse")>  _
        Function InsertOrUpdateHighRiskReasons(ByVal HighRiskReasons As System.Collections.Generic.List(Of Crossroads.Model.VendorHighRiskReason)) As System.Collections.Generic.List(Of Crossroads.Model.VendorHighRiskReason)
        
        ''' <summary>
        ''' VendorID is Nullable, so Nothing is a legal argument and is sent as nil; the service
        ''' decides what that means. A client timeout reports failure without telling whether the
        ''' service applied the update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorBatch_UpdateHighRisk", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorBatch_UpdateHighRisk"& _ 
            "Response")>  _
        Sub VendorBatch_UpdateHighRisk(ByVal VendorID As Nullable(Of Integer))
        
        ''' <summary>
        ''' Returns a VendorRiskAnalysisFISetting, the type GetFITypesForRiskAnalysisSettings takes
        ''' as input and InsertRiskAnalysisFISetting saves. The three can be chained: read here,
        ''' pass the setting on, then save changes. These are three separate requests with no lock
        ''' between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentFITypeSettings", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentFITypeSettings"& _ 
            "Response")>  _
        Function GetCurrentFITypeSettings() As Crossroads.Model.VendorRiskAnalysisFISetting
        
        ''' <summary>
        ''' The whole settings object goes in the request rather than its ID. The result therefore
        ''' reflects the fields the caller sends, which need not match what the service has stored.
        ''' Returns List(Of VendorRiskAnalysisFIType).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFITypesForRiskAnalysisSetti"& _ 
            "ngs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFITypesForRiskAnalysisSetting"& _ 
            "sResponse")>  _
        Function GetFITypesForRiskAnalysisSettings(ByVal FISettings As Crossroads.Model.VendorRiskAnalysisFISetting) As System.Collections.Generic.List(Of Crossroads.Model.VendorRiskAnalysisFIType)
        
        ''' <summary>
        ''' Takes and returns VendorRiskAnalysisFISetting, parallel to InsertRiskAnalysisSetting for
        ''' VendorRiskAnalysisSetting. The two setting types are separate classes, so the compiler
        ''' rejects passing one in place of the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertRiskAnalysisFISetting", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertRiskAnalysisFISetting"& _ 
            "Response")>  _
        Function InsertRiskAnalysisFISetting(ByVal Settings As Crossroads.Model.VendorRiskAnalysisFISetting) As Crossroads.Model.VendorRiskAnalysisFISetting
        
        ''' <summary>
        ''' Takes a filter and returns a list of VendorToVendorRiskAnalysis built by the service,
        ''' with no analysis ID in or out. SaveRiskAnalysis, a separate request, takes a
        ''' VendorRiskAnalysis and returns an Integer. Whether this call stores anything itself is
        ''' the service's choice. The reply holds every row at once, within the client's
        ''' message-size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/RunAnalysis", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/RunAnalysisResponse")>  _
        Function RunAnalysis(ByVal Filter As Crossroads.Model.VendorHighRiskAnalysisFilter) As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorRiskAnalysis)
        
        ''' <summary>
        ''' The only value returned is the Integer. GetVendorRiskAnalysisByID and
        ''' CreateNewInvestigationsFromRiskAnalysis each take a risk-analysis ID as an Integer. The
        ''' analysis object passed in is not updated with anything the service sets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveRiskAnalysis", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveRiskAnalysisResponse")>  _
        Function SaveRiskAnalysis(ByVal Analysis As Crossroads.Model.VendorRiskAnalysis) As Integer
        
        ''' <summary>
        ''' Returns every TIPReport for the year in one list. Each report's detail rows come from
        ''' GetTIPReportDetails with its TIPReportID, one request per report, so listing details for
        ''' 4 reports takes 5 calls in all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTipReports", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTipReportsResponse")>  _
        Function GetTipReports(ByVal FiscalYear As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TIPReport)
        
        ''' <summary>
        ''' The parameter is named TIpReport, with that mix of cases, and it names the request
        ''' element. Keep the returned TIPReport for later calls such as CreateTIPReportDetails,
        ''' which needs a TIPReportID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateTipReport", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateTipReportRespo"& _ 
            "nse")>  _
        Function InsertOrUpdateTipReport(ByVal TIpReport As Crossroads.Model.TIPReport) As Crossroads.Model.TIPReport
        
        ''' <summary>
        ''' Method names here mix TIP and Tip. VB resolves calls without regard to case, but the
        ''' Action strings are literal, so whatever spelling a call uses, the declared Action is
        ''' what reaches the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTIPReport", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTIPReportResponse")>  _
        Function GetTIPReport(ByVal ReportID As Integer) As Crossroads.Model.TIPReport
        
        ''' <summary>
        ''' The file name is produced in its own request, separate from the TIP report save.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNewTipReportFileName", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNewTipReportFileNameResp"& _ 
            "onse")>  _
        Function GetNewTipReportFileName(ByVal FiscalYear As Integer) As String
        
        ''' <summary>
        ''' FiscalYear is a String here but an Integer in GetTipReports and GetNewTipReportFileName,
        ''' so callers must convert. FiscalYear and AgencyCode are both Strings around TIPReportID,
        ''' so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CreateTIPReportDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CreateTIPReportDetailsResponse"& _ 
            "")>  _
        Function CreateTIPReportDetails(ByVal FiscalYear As String, ByVal TIPReportID As Integer, ByVal AgencyCode As String) As Boolean
        
        ''' <summary>
        ''' Returns the detail rows for one report. DeleteTIPReportDetails and
        ''' CreateTIPReportDetails act on details in separate requests. A read made between those
        ''' two calls can show a state partway through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTIPReportDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTIPReportDetailsRespons"& _ 
            "e")>  _
        Function GetTIPReportDetails(ByVal TIPReportID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TIPReportDetail)
        
        ''' <summary>
        ''' DeleteTIPReportDetails and CreateTIPReportDetails are separate requests with no
        ''' transaction flowing between them. A failure after the delete leaves the caller to
        ''' recover.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteTIPReportDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteTIPReportDetailsResp"& _ 
            "onse")>  _
        Function DeleteTIPReportDetails(ByVal TIPReportID As Integer) As Boolean
        
        ''' <summary>
        ''' Handles one TIPReportDetail per request and returns only a Boolean. Sending 20 rows
        ''' takes 20 round trips, and a False or an exception partway leaves the earlier rows as the
        ''' service left them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveTipReportDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveTipReportDetailResp"& _ 
            "onse")>  _
        Function SaveTipReportDetail(ByVal Detail As Crossroads.Model.TIPReportDetail) As Boolean
        
        ''' <summary>
        ''' Each HasExisting check is its own request. Nothing in this contract holds the answer
        ''' true until a later insert, so it reflects the state only at the moment it was read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasExistingOpenComplianceBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasExistingOpenComplian"& _ 
            "ceBuyResponse")>  _
        Function HasExistingOpenComplianceBuy(ByVal VendorID As Integer) As Boolean
        
        ''' <summary>
        ''' A separate request from any later save, so the result can be stale by then; see
        ''' HasExistingOpenComplianceBuy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasExistingOpenMonitoringVisi"& _ 
            "t", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasExistingOpenMonitoringVisitRespo"& _ 
            "nse")>  _
        Function HasExistingOpenMonitoringVisit(ByVal VendorID As Integer) As Boolean
        
        ''' <summary>
        ''' A separate request from any later save, so the result can be stale by then.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasExistingOpenInventoryAudit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasExistingOpenInventory"& _ 
            "AuditResponse")>  _
        Function HasExistingOpenInventoryAudit(ByVal VendorID As Integer) As Boolean
        
        ''' <summary>
        ''' A separate request from any later save. GetExistingOpenInvestigation and
        ''' GetOpenInvestigationIDByVendorID read the same kind of state in further separate
        ''' requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasExistingOpenInvestigation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasExistingOpenInvestig"& _ 
            "ationResponse")>  _
        Function HasExistingOpenInvestigation(ByVal VendorID As Integer) As Boolean
        
        ''' <summary>
        ''' The lowercase b in the method name and the id parameter are part of the names the
        ''' service matches. Returns one FarmersMarketVendor, or Nothing if the reply is nil.
        ''' GetAllFarmersMarketVendors returns the full list in one reply instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFarmersMarketVendorbyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFarmersMarketVendorbyIdR"& _ 
            "esponse")>  _
        Function GetFarmersMarketVendorbyId(ByVal id As Integer) As Crossroads.Model.FarmersMarketVendor
        
        ''' <summary>
        ''' Fetches one FarmersMarket by ID. The parameter is named FarmersMarketId here, while
        ''' GetFarmersMarketVendorbyId uses id. Each name must match its own request element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFarmersMarketById", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFarmersMarketByIdResponse")>  _
        Function GetFarmersMarketById(ByVal FarmersMarketId As Integer) As Crossroads.Model.FarmersMarket
        
        ''' <summary>
        ''' Despite the File name, the result is a List of FMNPVendorForBatchFile objects, not bytes
        ''' or text. No argument limits the set, so every item arrives in one reply, bounded by the
        ''' client's message-size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFMNPVendorBatchFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFMNPVendorBatchFileRespo"& _ 
            "nse")>  _
        Function GetFMNPVendorBatchFile() As System.Collections.Generic.List(Of Crossroads.Model.FMNPVendorForBatchFile)
        
        ''' <summary>
        ''' An unpaged list in one reply, bounded by the client's maxReceivedMessageSize.
        ''' ImportFarmersAndMarkets is a separate call, so a list read before an import does not
        ''' reflect what the import returns or changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFarmersMarkets", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFarmersMarketsRespo"& _ 
            "nse")>  _
        Function GetAllFarmersMarkets() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarket)
        
        ''' <summary>
        ''' The full import text travels as one String in a single request, so its size is bounded
        ''' by the service's message-size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/ImportFarmersAndMarkets", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/ImportFarmersAndMarketsResp"& _ 
            "onse")>  _
        Function ImportFarmersAndMarkets(ByVal text As String) As String
        
        ''' <summary>
        ''' Returns the complete list of FarmersMarketVendor objects. For a single vendor,
        ''' GetFarmersMarketVendorbyId avoids pulling the whole set across the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFarmersMarketVendors", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFarmersMarketVendorsR"& _ 
            "esponse")>  _
        Function GetAllFarmersMarketVendors() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketVendor)
        
        ''' <summary>
        ''' Returns every history entry in one reply. GetFarmersMarketVendorWICIdHistorybyWICId
        ''' returns a single FarmersMarketVendorWICIdHistory for one ID string, which moves far less
        ''' data when only one entry is needed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFarmersMarketVendorWICI"& _ 
            "dHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFarmersMarketVendorWIC"& _ 
            "IdHistoryResponse")>  _
        Function GetAllFarmersMarketVendorWICIdHistory() As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketVendorWICIdHistory)
        
        ''' <summary>
        ''' A Sub keyed by ManageVendorFormsID with no result. The caller learns of failure only
        ''' through an exception, and any list it holds must be refreshed by hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteManageVendorForms", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteManageVendorFormsRespo"& _ 
            "nse")>  _
        Sub DeleteManageVendorForms(ByVal ManageVendorFormsID As Integer)
        
        ''' <summary>
        ''' StatusSelection is a plain Boolean, so only True or False can be sent and no value means
        ''' both, unlike the Nullable(Of Boolean) of GetViolations. GetManageVendorForms takes the
        ''' same flag but returns ManageVendorFormStatus items instead of VendorForms.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorFormSelection", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorFormSelectionRe"& _ 
            "sponse")>  _
        Function GetAllVendorFormSelection(ByVal StatusSelection As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.VendorForms)
        
        ''' <summary>
        ''' Takes the same Boolean filter as GetAllVendorFormSelection. Covering both statuses takes
        ''' two requests, one with True and one with False, and the caller merges the two lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetManageVendorForms", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetManageVendorFormsRespon"& _ 
            "se")>  _
        Function GetManageVendorForms(ByVal StatusSelection As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.ManageVendorFormStatus)
        
        ''' <summary>
        ''' Though named ByID, this returns a List of VendorPDFForms and not one object. A caller
        ''' that expects a single form must pick one from the list and handle an empty list or
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorFormByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorFormByIDResponse")>  _
        Function GetVendorFormByID(ByVal ID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorPDFForms)
        
        ''' <summary>
        ''' ID and VenFrm are both Integer, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorDocsByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorDocsByIDResponse")>  _
        Function GetVendorDocsByID(ByVal ID As Integer, ByVal VenFrm As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorPrintableDocsSharedInfo)
        
        ''' <summary>
        ''' Byte() reply holding the whole printout; the message-size limit of
        ''' GetInventoryAuditReportContentById applies. VendorID and VenFrm are both Integer, so a
        ''' swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorMonitorVisitDocsPrint"& _ 
            "out", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorMonitorVisitDocsPrintout"& _ 
            "Response")>  _
        Function GetVendorMonitorVisitDocsPrintout(ByVal VendorID As Integer, ByVal VenFrm As Integer) As Byte()
        
        ''' <summary>
        ''' The model travels in the request and the printout comes back as one Byte(). Both
        ''' directions count against the message-size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorMonitorVisitDocsPrint"& _ 
            "outByModel", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorMonitorVisitDocsP"& _ 
            "rintoutByModelResponse")>  _
        Function GetVendorMonitorVisitDocsPrintoutByModel(ByVal model As Crossroads.Model.VendorMonitoringVisitInformation, ByVal VenFrm As Integer) As Byte()
        
        ''' <summary>
        ''' Returns a list of VendorMonitoringVisitObservation, a different class from the
        ''' MonitoringVisitObservation items of GetMonitoringVisitObservationsByMonitoringVisit.
        ''' Items from this list cannot be passed to InsertOrUpdateMontoringVisitObservation, which
        ''' takes MonitoringVisitObservation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorMonitorVisitObservati"& _ 
            "onByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorMonitorVisitObservat"& _ 
            "ionByIDResponse")>  _
        Function GetVendorMonitorVisitObservationByID(ByVal ID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorMonitoringVisitObservation)
        
        ''' <summary>
        ''' ID and VenFrm are both Integer, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorPortalFormByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorPortalFormByIDResponse")>  _
        Function GetVendorPortalFormByID(ByVal ID As Integer, ByVal VenFrm As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorManagementFormSelection)
        
        ''' <summary>
        ''' Takes the same VendorAuthorizationToScannedDocument type as SaveScannedFileInformation
        ''' and also returns an Integer. The two differ only by name and Action, so the compiler
        ''' cannot catch a call to the wrong one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertVendorPortalUploadInform"& _ 
            "ation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertVendorPortalUploadInform"& _ 
            "ationResponse")>  _
        Function InsertVendorPortalUploadInformation(ByVal Info As Crossroads.Model.VendorAuthorizationToScannedDocument) As Integer
        
        ''' <summary>
        ''' Sends a VendorManageForm and returns a new instance from the reply.
        ''' VendorManageFormDetail objects go through InsertOrUpdateManageVendorFormsDetail in
        ''' separate requests, and nothing joins them into one transaction with this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateManageVendorForm"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateManageVendorFormsRes"& _ 
            "ponse")>  _
        Function InsertOrUpdateManageVendorForms(ByVal ManageVendorForms As Crossroads.Model.VendorManageForm) As Crossroads.Model.VendorManageForm
        
        ''' <summary>
        ''' Takes one VendorManageFormDetail per request and returns a new instance for each. Saving
        ''' ten details costs ten round trips, and a failure partway leaves the earlier ones stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateManageVendorForm"& _ 
            "sDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateManageVendorFor"& _ 
            "msDetailResponse")>  _
        Function InsertOrUpdateManageVendorFormsDetail(ByVal ManageVendorFormsDetail As Crossroads.Model.VendorManageFormDetail) As Crossroads.Model.VendorManageFormDetail
        
        ''' <summary>
        ''' FileName and Title are adjacent Strings, and FileType and UserId are adjacent Integers,
        ''' so either pair can be swapped without a compile error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveAttestationForm", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveAttestationFormRespo"& _ 
            "nse")>  _
        Function SaveAttestationForm(ByVal VendorAuthID As Integer, ByVal FileName As String, ByVal Title As String, ByVal FileType As Integer, ByVal UserId As Integer) As Boolean
        
        ''' <summary>
        ''' Nullable VendorID, sent as nil when Nothing. If the call times out on the client, the
        ''' Boolean result is lost and the update may still have run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorBatch_UpdateVendorStatu"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorBatch_UpdateVendorStatusResp"& _ 
            "onse")>  _
        Function VendorBatch_UpdateVendorStatus(ByVal VendorID As Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Nullable VendorID, sent as nil when Nothing. A client-side timeout does not stop or undo
        ''' the work on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorBatch_SystemAlert", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorBatch_SystemAlertRes"& _ 
            "ponse")>  _
        Function VendorBatch_SystemAlert(ByVal VendorID As Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' No arguments; the Boolean result is the only outcome the caller gets. It is lost if the
        ''' send timeout expires first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/PrirerelCustomerServiceSystemFT"& _ 
            "PFileTransfer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/PrirerelCustomerServic"& _ 
            "eSystemFTPFileTransferResponse")>  _
        Function PrirerelCustomerServiceSystemFTPFileTransfer() As Boolean
        
        ''' <summary>
        ''' SampleLevel is a String, so any text compiles and the valid level strings are the
        ''' service's rule. A Nothing SampleLevel is sent as nil rather than as an empty string.
        ''' SampleLevelLocationID is a plain Integer and cannot be nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetSurveyDistributionList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetSurveyDistributionLis"& _ 
            "tResponse")>  _
        Function GetSurveyDistributionList(ByVal SampleLevel As String, ByVal SampleLevelLocationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SurveyDistributionList)
        
        ''' <summary>
        ''' Takes no argument and returns a list of VendorParentOwner with no filter.
        ''' InsertOrUpdateVendorParentOwner and DeleteVendorParentOwner change owners one at a time,
        ''' so a list read here goes stale after either call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentOwners", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentOwnersR"& _ 
            "esponse")>  _
        Function GetVendorParentOwners() As System.Collections.Generic.List(Of Crossroads.Model.VendorParentOwner)
        
        ''' <summary>
        ''' Takes no StateID, unlike GetAllVendorsByStateAgency and GetCountOfAllAuthorizedVendors,
        ''' so that count need not match this list's Count. The whole list arrives in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllAuthorizedVendors", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllAuthorizedVendorsR"& _ 
            "esponse")>  _
        Function GetAllAuthorizedVendors() As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
        
        ''' <summary>
        ''' Returns only the name String. When other fields are needed, GetVendor costs the same
        ''' single request and returns the whole Vendor. The String is Nothing when the reply is
        ''' nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorNameByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorNameByIDResponse")>  _
        Function GetVendorNameByID(ByVal vendorID As Integer) As String
        
        ''' <summary>
        ''' Takes an EBTUpdateVendorRequest and returns an EBTResponseMessage object rather than a
        ''' Boolean. Details of the outcome can therefore arrive in that object's fields as well as
        ''' through faults, so read it after each call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CreateOrUpdateVendorInEBT", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CreateOrUpdateVendorInEBTResponse" & _ 
            "")>  _
        Function CreateOrUpdateVendorInEBT(ByVal request As Crossroads.Model.EBTUpdateVendorRequest) As Crossroads.Model.EBTResponseMessage
        
        ''' <summary>
        ''' Each Tuple(Of Date, Date) is unnamed, and the service fixes which item is which. The
        ''' dates keep their Kind through serialization, with the same offset shift as in GetFIs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnExpiredIssuedFoodInstrume"& _ 
            "ntUseDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnExpiredIssuedFoodIns"& _ 
            "trumentUseDatesResponse")>  _
        Function GetUnExpiredIssuedFoodInstrumentUseDates(ByVal MockParticipantID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Date, Date))
        
        ''' <summary>
        ''' The list holds Nullable(Of Integer), so individual items may be Nothing. Check HasValue
        ''' before using an item.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetStoreTypesForPeerGroupCrit"& _ 
            "eria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetStoreTypesForPeerGroupCriteri"& _ 
            "aResponse")>  _
        Function GetStoreTypesForPeerGroupCriteria(ByVal PeerGroupCriteriaID As Integer) As System.Collections.Generic.List(Of Nullable(Of Integer))
        
        ''' <summary>
        ''' Returns every AlternateUnitOfMeasure. GetActiveAlternateUnitOfMeasures returns the same
        ''' type, filtered by the service, so the two differ only by method name and a wrong pick
        ''' still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllAlternateUnitOfMeasures", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllAlternateUnitOfMeas"& _ 
            "uresResponse")>  _
        Function GetAllAlternateUnitOfMeasures() As System.Collections.Generic.List(Of Crossroads.Model.AlternateUnitOfMeasure)
        
        ''' <summary>
        ''' The rule for which units count as active is applied by the service. A unit sent through
        ''' SaveAlternateUnitOfMeasure appears here only if the service counts it as active.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetActiveAlternateUnitOfMeasur"& _ 
            "es", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetActiveAlternateUnitOfMeasuresRe"& _ 
            "sponse")>  _
        Function GetActiveAlternateUnitOfMeasures() As System.Collections.Generic.List(Of Crossroads.Model.AlternateUnitOfMeasure)
        
        ''' <summary>
        ''' Returns an Integer and leaves the argument unchanged. Read back with
        ''' GetAllAlternateUnitOfMeasures or GetActiveAlternateUnitOfMeasures to see the stored
        ''' record.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveAlternateUnitOfMeasure", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveAlternateUnitOfMeasureRes"& _ 
            "ponse")>  _
        Function SaveAlternateUnitOfMeasure(ByVal AlternateUOM As Crossroads.Model.AlternateUnitOfMeasure) As Integer
        
        ''' <summary>
        ''' VendorID is Nullable(Of Integer), so Nothing is sent as nil while 0 is sent as 0. The
        ''' two can select different rows, and the service decides what nil means.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetDisqualifications", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetDisqualificationsRespon"& _ 
            "se")>  _
        Function GetDisqualifications(ByVal VendorID As Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.VendorDisqualification)
        
        ''' <summary>
        ''' The return is Nullable(Of Date). Reading Value when it holds nothing throws
        ''' InvalidOperationException, so test HasValue first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFirstAuthorizationEffectiveD"& _ 
            "ate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFirstAuthorizationEffectiveDat"& _ 
            "eResponse")>  _
        Function GetFirstAuthorizationEffectiveDate(ByVal VendorID As Nullable(Of Integer)) As Nullable(Of Date)
        
        ''' <summary>
        ''' A Nothing EffectiveDate is sent as nil, and the service decides which date then applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorPeerGroupAssignment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorPeerGroupAssignme"& _ 
            "ntResponse")>  _
        Function GetVendorPeerGroupAssignment(ByVal VendorID As Integer, ByVal EffectiveDate As Nullable(Of Date)) As Crossroads.Model.PeerGroupAssignment
        
        ''' <summary>
        ''' Works like GetVendorPeerGroupAssignment but is keyed by a WicID String instead of an
        ''' Integer VendorID, so the compiler rejects passing one key for the other. A Nothing WicID
        ''' is sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorPeerGroupAssignmentBy"& _ 
            "WicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorPeerGroupAssignmentByW"& _ 
            "icIDResponse")>  _
        Function GetVendorPeerGroupAssignmentByWicID(ByVal WicID As String, ByVal EffectiveDate As Nullable(Of Date)) As Crossroads.Model.PeerGroupAssignment
        
        ''' <summary>
        ''' FarmersMarketSearch_Result is unqualified, so it resolves against the VendorDataService
        ''' namespace or the project imports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFarmersMarketInfoByCriteria"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFarmersMarketInfoByCriteriaRespo"& _ 
            "nse")>  _
        Function GetFarmersMarketInfoByCriteria(ByVal FarmerName As String, ByVal MarketName As String, ByVal SeasonID As Integer) As System.Collections.Generic.List(Of FarmersMarketSearch_Result)
        
        ''' <summary>
        ''' A Nothing EffectiveDate is sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyFoodCategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyFoodCatego"& _ 
            "riesResponse")>  _
        Function GetPriceSurveyFoodCategories(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory)
        
        ''' <summary>
        ''' EffectiveDate and FoodCategoryID are Nullable, and each is sent as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyFoodSubcategorie"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyFoodSubcategoriesRes"& _ 
            "ponse")>  _
        Function GetPriceSurveyFoodSubcategories(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Nullable(Of Date), ByVal FoodCategoryID As Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory)
        
        ''' <summary>
        ''' EffectiveDate and FoodSubcategoryID are sent as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyUPCs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyUPCsResponse")>  _
        Function GetPriceSurveyUPCs(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Nullable(Of Date), ByVal FoodSubcategoryID As Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc)
        
        ''' <summary>
        ''' Returns a type from the model's Lookup namespace, as GetCustomerServiceIssueTypes and
        ''' GetCustomerServiceIssueStatuses do. It comes from a request of its own, so reading the
        ''' ownership type alongside GetVendor costs two round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOwnershipType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOwnershipTypeResp"& _ 
            "onse")>  _
        Function GetVendorOwnershipType(ByVal VendorID As Integer) As Crossroads.Model.Lookup.VendorOwnershipType
        
        ''' <summary>
        ''' Nullable(Of Integer) return; test HasValue before reading Value. A Nothing EffectiveDate
        ''' is sent as nil, and the service decides what date that means.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyIDResponse")>  _
        Function GetPriceSurveyID(ByVal VendorID As Integer, ByVal EffectiveDate As Nullable(Of Date)) As Nullable(Of Integer)
        
        ''' <summary>
        ''' Nullable(Of Integer) return, as in GetPriceSurveyID; test HasValue before Value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyStatusID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyStatusIDResp"& _ 
            "onse")>  _
        Function GetPriceSurveyStatusID(ByVal VendorID As Integer, ByVal EffectiveDate As Nullable(Of Date)) As Nullable(Of Integer)
        
        ''' <summary>
        ''' EffectiveDate and FoodSubCategoryID are Nullable and sent as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNewInventorySurveyItems", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNewInventorySurveyIt"& _ 
            "emsResponse")>  _
        Function GetNewInventorySurveyItems(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Nullable(Of Date), ByVal FoodSubCategoryID As Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurveyDetail)
        
        ''' <summary>
        ''' Reads items by InventorySurveyID. GetNewInventorySurveyItems takes a peer group, a date
        ''' and a subcategory instead. Both return List(Of InventorySurveyDetail), so nothing in the
        ''' type shows which operation a list came from.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventorySurveyItems", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventorySurveyItemsRe"& _ 
            "sponse")>  _
        Function GetInventorySurveyItems(ByVal InventorySurveyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurveyDetail)
        
        ''' <summary>
        ''' Filtered by a ComplianceBuySearchFilter, the type also taken by
        ''' GetAvailableComplianceBuyFoodInstruments,
        ''' GetAvailableComplianceBuyEBTRedemptionTransactions and
        ''' SearchForComplianceBuySearchItems. One filter object reused across them is serialized
        ''' again for each request, so edits made to it in between affect only the later calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMockParticipants", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMockParticipantsRes"& _ 
            "ponse")>  _
        Function GetMockParticipants(ByVal Filter As Crossroads.Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.MockParticipant)
        
        ''' <summary>
        ''' Returns List(Of ComplianceBuyDetail). Availability is decided by the service when the
        ''' request runs, and nothing here holds the listed items for a later
        ''' InsertOrUpdateComplianceBuy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAvailableComplianceBuyFoodI"& _ 
            "nstruments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAvailableComplianceBuy"& _ 
            "FoodInstrumentsResponse")>  _
        Function GetAvailableComplianceBuyFoodInstruments(ByVal Filter As Crossroads.Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuyDetail)
        
        ''' <summary>
        ''' The counterpart of GetAvailableComplianceBuyFoodInstruments for
        ''' ComplianceBuyEBTRedemptionTransaction items. It takes the same filter type in a separate
        ''' request and likewise holds nothing it lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAvailableComplianceBuyEBTR"& _ 
            "edemptionTransactions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAvailableCom"& _ 
            "plianceBuyEBTRedemptionTransactionsResponse")>  _
        Function GetAvailableComplianceBuyEBTRedemptionTransactions(ByVal Filter As Crossroads.Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuyEBTRedemptionTransaction)
        
        ''' <summary>
        ''' Returns ComplianceBuySearchResult rows for the filter in one unpaged reply. No argument
        ''' limits the row count, so the filter alone controls how large the reply gets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchForComplianceBuySearchIt"& _ 
            "ems", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchForComplianceBuySearchItems"& _ 
            "Response")>  _
        Function SearchForComplianceBuySearchItems(ByVal Filter As Crossroads.Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.ComplianceBuySearchResult)
        
        ''' <summary>
        ''' Byte() reply holding the whole printout; the same size limit as other file downloads
        ''' applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationPrintou"& _ 
            "t", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationPrintoutRes"& _ 
            "ponse")>  _
        Function GetVendorAuthorizationPrintout(ByVal VendorAuthorizationID As Integer) As Byte()
        
        ''' <summary>
        ''' The whole VendorInformation model is sent in the request rather than looked up by ID, so
        ''' the printout reflects what the caller sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationPrintou"& _ 
            "tByModel", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationPrintou"& _ 
            "tByModelResponse")>  _
        Function GetVendorAuthorizationPrintoutByModel(ByVal model As Crossroads.Model.VendorInformation) As Byte()
        
        ''' <summary>
        ''' VendorID is Nullable, so a Nothing argument is sent as nil and still gets a Boolean
        ''' back. What False means for a nil VendorID is the service's rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasSubmittedOneApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/HasSubmittedOneAppl"& _ 
            "icationResponse")>  _
        Function HasSubmittedOneApplication(ByVal VendorID As Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Fetches one PeerGroupCriteriaSetting by ID. GetActivePeerGroupCriteriaSettings and
        ''' GetAssignedPeerGroupCriteriaSettings return the same type chosen by other rules, so only
        ''' the method name picks the rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerGroupCriteriaSetting", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerGroupCriteriaSett"& _ 
            "ingResponse")>  _
        Function GetPeerGroupCriteriaSetting(ByVal ID As Integer) As Crossroads.Model.PeerGroupCriteriaSetting
        
        ''' <summary>
        ''' The contract has an insert for this type but no update or delete. The returned setting
        ''' is a new instance and should replace the argument in later use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertPeerGroupCriteriaSettin"& _ 
            "g", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertPeerGroupCriteriaSettingResp"& _ 
            "onse")>  _
        Function InsertPeerGroupCriteriaSetting(ByVal Settings As Crossroads.Model.PeerGroupCriteriaSetting) As Crossroads.Model.PeerGroupCriteriaSetting
        
        ''' <summary>
        ''' Sends _Name as given, with no trimming or case change on this side; whether names
        ''' differing in case or spaces count as duplicates is the service's rule. The check is its
        ''' own request, so a later InsertOrUpdatePeerGroup can still meet a name added in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DuplicatePeerGroupCheck", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DuplicatePeerGroupCheckResp"& _ 
            "onse")>  _
        Function DuplicatePeerGroupCheck(ByVal _Name As String) As Boolean
        
        ''' <summary>
        ''' The group and its criteria travel in one request, so the service receives both together.
        ''' The Integer result is the only value returned and neither argument is refreshed.
        ''' GetPeerGroup and GetCriteria read them back separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePeerGroup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePeerGroupRespon"& _ 
            "se")>  _
        Function InsertOrUpdatePeerGroup(ByVal _Group As Crossroads.Model.PeerGroup, ByVal _GroupCriteria As Crossroads.Model.PeerGroupCriteria) As Integer
        
        ''' <summary>
        ''' Returns one PeerGroupCriteria for _ID. GetCriterias, whose name differs by one letter
        ''' and which takes the same Integer, returns a list instead, so check which one a call site
        ''' uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCriteria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCriteriaResponse")>  _
        Function GetCriteria(ByVal _ID As Integer) As Crossroads.Model.PeerGroupCriteria
        
        ''' <summary>
        ''' Takes no argument and returns criteria for every peer group in one list, bounded by the
        ''' client's message-size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCriteriaForAllPeerGroups", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCriteriaForAllPeerGroups"& _ 
            "Response")>  _
        Function GetCriteriaForAllPeerGroups() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroupCriteria)
        
        ''' <summary>
        ''' Returns a count from its own request. GetAllPeerGroups and
        ''' GetAllPeerGroupsIncludingInactive are separate calls, so the count need not equal either
        ''' list's Count, and which groups it covers is the service's rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerGroupCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerGroupCountResponse")>  _
        Function GetPeerGroupCount() As Integer
        
        ''' <summary>
        ''' Uses the same parameter name, _ID, as GetCriteria and
        ''' GetAssignedPeerGroupCriteriaSettings, but returns List(Of PeerGroupCriteria). Both an
        ''' empty list and Nothing are possible results, so a caller should handle each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCriterias", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCriteriasResponse")>  _
        Function GetCriterias(ByVal _ID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PeerGroupCriteria)
        
        ''' <summary>
        ''' Takes the whole PeerGroup model, not an ID, so the model must be fully serializable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeletePeerGroup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeletePeerGroupResponse")>  _
        Function DeletePeerGroup(ByVal _PeerGroup As Crossroads.Model.PeerGroup) As Boolean
        
        ''' <summary>
        ''' Sends a whole PeerGroupAssignment and returns an Integer. The assignment passed in is
        ''' not updated, so GetCurrentPeerGroupAssignment or GetVendorPeerGroupAssignment must be
        ''' called to read the stored one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AssignPeerGroup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AssignPeerGroupResponse")>  _
        Function AssignPeerGroup(ByVal _PeerGroupAssignment As Crossroads.Model.PeerGroupAssignment) As Integer
        
        ''' <summary>
        ''' Takes no date argument, unlike GetVendorPeerGroupAssignment, which takes a Nullable
        ''' EffectiveDate, so the service alone chooses what current means. The parameter name is
        ''' VendorId here, and it must match this operation's request element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentPeerGroupAssignment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentPeerGroupAssig"& _ 
            "nmentResponse")>  _
        Function GetCurrentPeerGroupAssignment(ByVal VendorId As Integer) As Crossroads.Model.PeerGroupAssignment
        
        ''' <summary>
        ''' Returns an unnamed Tuple of one evaluation item and a Dictionary(Of Integer, Integer).
        ''' The dictionary is rebuilt on the client with its default comparer, and its keys are
        ''' unique.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerGroupEvalList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerGroupEvalListRespo"& _ 
            "nse")>  _
        Function GetPeerGroupEvalList(ByVal VendorID As Integer) As System.Tuple(Of Crossroads.Model.MassPeerGroupEvalItem, System.Collections.Generic.Dictionary(Of Integer, Integer))
        
        ''' <summary>
        ''' Returns the MassPeerGroupEvalItem list that MassPeerGroupUpdate accepts, so a caller can
        ''' read here, edit items and send the list back. These are two requests with no lock
        ''' between them, so another change can land in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMassPeerGroupEvalList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMassPeerGroupEvalListRespo"& _ 
            "nse")>  _
        Function GetMassPeerGroupEvalList(ByVal Filter As Crossroads.Model.MassPeerGroupEvalFilter) As System.Collections.Generic.List(Of Crossroads.Model.MassPeerGroupEvalItem)
        
        ''' <summary>
        ''' The whole list goes in one request. Its size counts against the service's maximum
        ''' received message size, however many items it holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/MassPeerGroupUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/MassPeerGroupUpdateRespon"& _ 
            "se")>  _
        Function MassPeerGroupUpdate(ByVal _List As System.Collections.Generic.List(Of Crossroads.Model.MassPeerGroupEvalItem)) As Boolean
        
        ''' <summary>
        ''' Returns a count from its own request. GetNumberOfVendorsInGeographicArea counts by
        ''' geographic area instead. Integer has no empty value, so an unknown PeerGroupID can only
        ''' give back a number the service chooses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorCountByPeerGroup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorCountByPeerGroupRes"& _ 
            "ponse")>  _
        Function GetVendorCountByPeerGroup(ByVal PeerGroupID As Integer) As Integer
        
        ''' <summary>
        ''' Keyed by _VendorOperationID, not VendorID. Both are Integer, so passing a VendorID
        ''' compiles. InsertOrUpdateVendorPortalVendorOperationStates sends a list of the same
        ''' VendorOperationToState type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAuthorizedStates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAuthorizedStatesResponse")>  _
        Function GetAuthorizedStates(ByVal _VendorOperationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState)
        
        ''' <summary>
        ''' Returns a single VendorBankInfo for a vendor, or Nothing on a nil reply. Corporate
        ''' records use a separate class, CorporateBankInfo, read by VendorParentID through
        ''' GetCorporateBankInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorBankInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorBankInfoResponse")>  _
        Function GetVendorBankInfo(ByVal VendorID As Integer) As Crossroads.Model.VendorBankInfo
        
        ''' <summary>
        ''' Keyed by VendorParentID, while GetVendorBankInfo is keyed by VendorID. Both are Integer,
        ''' so passing the wrong kind of ID compiles and is sent as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCorporateBankInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCorporateBankInfoRespo"& _ 
            "nse")>  _
        Function GetCorporateBankInfo(ByVal VendorParentID As Integer) As Crossroads.Model.CorporateBankInfo
        
        ''' <summary>
        ''' Returns an Integer, like InsertOrUpdateCorporateBankInfo. The model is serialized as
        ''' sent and is not updated from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorBankInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorBankInf"& _ 
            "oResponse")>  _
        Function InsertOrUpdateVendorBankInfo(ByVal VendorBankInfo As Crossroads.Model.VendorBankInfo) As Integer
        
        ''' <summary>
        ''' Returns every VendorBankInfo in one unpaged reply, bounded by the client's
        ''' maxReceivedMessageSize. For one vendor, GetVendorBankInfo moves far less data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorBankInfo", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorBankInfoResponse")>  _
        Function GetAllVendorBankInfo() As System.Collections.Generic.List(Of Crossroads.Model.VendorBankInfo)
        
        ''' <summary>
        ''' Returns contact persons with no filter. GetVendorContactPersons and
        ''' GetVendorParentContactPersons return the same type narrowed by vendor or by parent, in
        ''' one request each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorContactPersons", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorContactP"& _ 
            "ersonsResponse")>  _
        Function GetAllVendorContactPersons() As System.Collections.Generic.List(Of Crossroads.Model.VendorContactPerson)
        
        ''' <summary>
        ''' Fetches one FoodBasket by ID. Its details are also available from
        ''' GetAllFoodBasketDetailsByFoodBasket, a separate request with the same ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFoodBasket", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFoodBasketResponse")>  _
        Function GetFoodBasket(ByVal FoodBasketId As Integer) As Crossroads.Model.FoodBasket
        
        ''' <summary>
        ''' Returns every basket. GetActiveFoodBaskets returns the same type filtered by the
        ''' service. UpdateFoodBasketActiveStatus is a separate argument-free Sub, so lists read
        ''' before and after it can differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFoodBaskets", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFoodBasketsResponse"& _ 
            "")>  _
        Function GetAllFoodBaskets() As System.Collections.Generic.List(Of Crossroads.Model.FoodBasket)
        
        ''' <summary>
        ''' Takes no argument and returns the same type as GetAllFoodBaskets, so only the Action
        ''' tells them apart, and a wrong method name compiles and returns a different set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetActiveFoodBaskets", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetActiveFoodBasketsResponse"& _ 
            "")>  _
        Function GetActiveFoodBaskets() As System.Collections.Generic.List(Of Crossroads.Model.FoodBasket)
        
        ''' <summary>
        ''' Returns a new FoodBasket read from the reply. Details are sent one at a time through
        ''' InsertOrUpdateFoodBasketDetail, so nothing in this contract writes a basket and its
        ''' details in one transaction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateFoodBasket", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateFoodBasketResp"& _ 
            "onse")>  _
        Function InsertOrUpdateFoodBasket(ByVal FoodBasket As Crossroads.Model.FoodBasket) As Crossroads.Model.FoodBasket
        
        ''' <summary>
        ''' Takes one detail per request and returns a new instance. Saving a basket with eight
        ''' details takes nine requests, counting the basket itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateFoodBasketDetai"& _ 
            "l", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateFoodBasketDetailRespo"& _ 
            "nse")>  _
        Function InsertOrUpdateFoodBasketDetail(ByVal FoodBasketDetail As Crossroads.Model.FoodBasketDetail) As Crossroads.Model.FoodBasketDetail
        
        ''' <summary>
        ''' A Sub keyed by FoodBasketDetailID. Nothing comes back to confirm the delete, so any
        ''' detail list the caller holds must be refreshed or edited by hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteFoodBasketDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteFoodBasketDetailRes"& _ 
            "ponse")>  _
        Sub DeleteFoodBasketDetail(ByVal FoodBasketDetailID As Integer)
        
        ''' <summary>
        ''' Takes only the basket ID. GetIsFoodBasketUsed answers in its own earlier request, so its
        ''' result can be stale by the time this delete runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteFoodBasket", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteFoodBasketResponse")>  _
        Sub DeleteFoodBasket(ByVal FoodBasketID As Integer)
        
        ''' <summary>
        ''' Returns details for one FoodBasketID. GetAllFoodBasketDetails returns them for all
        ''' baskets in a single, heavier request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFoodBasketDetailsByFood"& _ 
            "Basket", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFoodBasketDetailsByFood"& _ 
            "BasketResponse")>  _
        Function GetAllFoodBasketDetailsByFoodBasket(ByVal FoodBasketID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodBasketDetail)
        
        ''' <summary>
        ''' No filter, so every detail arrives in one reply, and any grouping by basket happens on
        ''' the caller's side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFoodBasketDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFoodBasketDetailsRe"& _ 
            "sponse")>  _
        Function GetAllFoodBasketDetails() As System.Collections.Generic.List(Of Crossroads.Model.FoodBasketDetail)
        
        ''' <summary>
        ''' A Boolean read at request time that holds nothing afterwards. A later DeleteFoodBasket
        ''' therefore cannot rely on this answer alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetIsFoodBasketUsed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetIsFoodBasketUsedRe"& _ 
            "sponse")>  _
        Function GetIsFoodBasketUsed(ByVal FoodBasketId As Integer) As Boolean
        
        ''' <summary>
        ''' Returns the whole list with no filter. GetGrocerySupplierByID fetches a single supplier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllGrocerySuppliers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllGrocerySuppliersR"& _ 
            "esponse")>  _
        Function GetAllGrocerySuppliers() As System.Collections.Generic.List(Of Crossroads.Model.GrocerySupplier)
        
        ''' <summary>
        ''' Returns the supplier as read from the reply, a new object. Keep it in place of the
        ''' argument for later saves, so that values the service set travel in the next request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateGrocerySuppli"& _ 
            "er", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateGrocerySupplierResp"& _ 
            "onse")>  _
        Function InsertOrUpdateGrocerySupplier(ByVal _GrocerySupplier As Crossroads.Model.GrocerySupplier) As Crossroads.Model.GrocerySupplier
        
        ''' <summary>
        ''' A nil reply deserializes as Nothing, so check before reading fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetGrocerySupplierByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetGrocerySupplierByIDRe"& _ 
            "sponse")>  _
        Function GetGrocerySupplierByID(ByVal GrocerySupplierID As Integer) As Crossroads.Model.GrocerySupplier
        
        ''' <summary>
        ''' Shares List(Of FormulaSupplier) with GetAllRebateFormulaSuppliers. Which subset each
        ''' returns is the service's rule, and a wrong pick compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFormulaSuppliers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllFormulaSuppliersR"& _ 
            "esponse")>  _
        Function GetAllFormulaSuppliers() As System.Collections.Generic.List(Of Crossroads.Model.FormulaSupplier)
        
        ''' <summary>
        ''' Returns the same type as GetAllFormulaSuppliers. A supplier sent through
        ''' InsertOrUpdateFormulaSupplier can appear in one list, both or neither, as the service
        ''' decides.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllRebateFormulaSuppliers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllRebateFormulaSuppl"& _ 
            "iersResponse")>  _
        Function GetAllRebateFormulaSuppliers() As System.Collections.Generic.List(Of Crossroads.Model.FormulaSupplier)
        
        ''' <summary>
        ''' Returns a new FormulaSupplier built from the reply, and the argument is left unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateFormulaSupplier", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateFormulaSuppl"& _ 
            "ierResponse")>  _
        Function InsertOrUpdateFormulaSupplier(ByVal _FormulaSupplier As Crossroads.Model.FormulaSupplier) As Crossroads.Model.FormulaSupplier
        
        ''' <summary>
        ''' Returns Nothing when the reply is nil. Check before reading fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFormulaSupplierByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFormulaSupplierByIDRes"& _ 
            "ponse")>  _
        Function GetFormulaSupplierByID(ByVal FormulaSupplierID As Integer) As Crossroads.Model.FormulaSupplier
        
        ''' <summary>
        ''' Fetches one MonitoringVisit. Observations come from
        ''' GetMonitoringVisitObservationsByMonitoringVisit and violations from
        ''' GetAssessedVendorViolationsForMonitorVisit and
        ''' GetUnassessedVendorViolationsForMonitorVisit, each a separate request with the same ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMonitoringVisit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMonitoringVisitRespon"& _ 
            "se")>  _
        Function GetMonitoringVisit(ByVal MonitoringVisitID As Integer) As Crossroads.Model.MonitoringVisit
        
        ''' <summary>
        ''' Returns all visits for one vendor in one unpaged reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMonitoringVisits", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMonitoringVisitsRespons"& _ 
            "e")>  _
        Function GetMonitoringVisits(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisit)
        
        ''' <summary>
        ''' Returns the saved visit as a new object. HasExistingOpenMonitoringVisit, if checked
        ''' beforehand, is a separate request, and nothing here ties the two together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorMonitoring"& _ 
            "Visit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorMonitoringV"& _ 
            "isitResponse")>  _
        Function InsertOrUpdateVendorMonitoringVisit(ByVal MonitoringVisit As Crossroads.Model.MonitoringVisit) As Crossroads.Model.MonitoringVisit
        
        ''' <summary>
        ''' Returns MonitoringVisitObservation items, the type
        ''' InsertOrUpdateMontoringVisitObservation takes, so reading, editing and saving round-trip
        ''' through these two operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMonitoringVisitObservations"& _ 
            "ByMonitoringVisit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetMonitoringVisitO"& _ 
            "bservationsByMonitoringVisitResponse")>  _
        Function GetMonitoringVisitObservationsByMonitoringVisit(ByVal MonitoringVisitId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisitObservation)
        
        ''' <summary>
        ''' Takes one observation per request and returns it as a new instance. Saving several means
        ''' one call each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateMontoringVisitOb"& _ 
            "servation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateMontoringVisi"& _ 
            "tObservationResponse")>  _
        Function InsertOrUpdateMontoringVisitObservation(ByVal MonitoringVisitObservation As Crossroads.Model.MonitoringVisitObservation) As Crossroads.Model.MonitoringVisitObservation
        
        ''' <summary>
        ''' A Sub keyed by VendorMonitoringVisitID. DeleteUnassessedVendorViolationsForMonitorVisit
        ''' and DeleteVendorViolationForMonitorVisit are separate operations, and this signature
        ''' does not say whether such violations go too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorMonitoringVisit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorMonitoringVisitR"& _ 
            "esponse")>  _
        Sub DeleteVendorMonitoringVisit(ByVal VendorMonitoringVisitID As Integer)
        
        ''' <summary>
        ''' A Sub like the scanned-file saves for compliance buys, customer service issues and
        ''' investigations, each taking its own link type. Failure surfaces only as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveMonitoringVisitScannedFil"& _ 
            "eInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveMonitoringVisitScann"& _ 
            "edFileInformationResponse")>  _
        Sub SaveMonitoringVisitScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.MonitoringVisitToScannedDocument)
        
        ''' <summary>
        ''' Takes no arguments. The caller waits for the Integer result within the send timeout, and
        ''' a timeout does not stop the service's work.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorBatch_MonitoringVisitRo"& _ 
            "utineNotification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorBatch_Monitor"& _ 
            "ingVisitRoutineNotificationResponse")>  _
        Function VendorBatch_MonitoringVisitRoutineNotification() As Integer
        
        ''' <summary>
        ''' VendorID and InvestigationID are both Integer, so a swapped call compiles. The result is
        ''' List(Of CustomerServiceIssue), the type AssociateVendorComplaintsWithInvestigation
        ''' takes, so items read here can be sent back there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorCompliants", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorCompliantsResp"& _ 
            "onse")>  _
        Function GetVendorCompliants(ByVal VendorID As Integer, ByVal InvestigationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue)
        
        ''' <summary>
        ''' Sub with a list argument. It still waits for the reply, and a Nothing list arrives as
        ''' nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AssociateVendorComplaintsWith"& _ 
            "Investigation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AssociateVendorComplain"& _ 
            "tsWithInvestigationResponse")>  _
        Sub AssociateVendorComplaintsWithInvestigation(ByVal VendorComplaints As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue))
        
        ''' <summary>
        ''' Sends one criteria object and returns an unpaged result list. Only the criteria limit
        ''' the reply size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchVendorTrainingHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchVendorTrainingHist"& _ 
            "oryResponse")>  _
        Function SearchVendorTrainingHistory(ByVal SearchCriteria As Crossroads.Model.VendorTrainingHistorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingHistorySearchResult)
        
        ''' <summary>
        ''' AnnualTrainingDueDays and MandatoryTrainingDueDays are adjacent Integers, so a swap
        ''' compiles. LocalAgencyIDs sent as Nothing arrives as nil, not as an empty list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorTrainingComplianceSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorTrainingCompliance"& _ 
            "SearchResponse")>  _
        Function VendorTrainingComplianceSearch(ByVal AnnualTrainingDueDays As Integer, ByVal MandatoryTrainingDueDays As Integer, ByVal LocalAgencyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingComplianceSearchResult)
        
        ''' <summary>
        ''' The identifier is read in one request and used in a later one. This contract has no
        ''' operation that reserves it in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTheNextAvailableIssueIdenti"& _ 
            "fier", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTheNextAvailableIssueIdentifi"& _ 
            "erResponse")>  _
        Function GetTheNextAvailableIssueIdentifier() As Integer
        
        ''' <summary>
        ''' Returns parties for one vendor. Each can also be fetched alone by
        ''' GetCustomerServiceIssuePartyByID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueParti"& _ 
            "es", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssuePartiesRes"& _ 
            "ponse")>  _
        Function GetCustomerServiceIssueParties(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssueParty)
        
        ''' <summary>
        ''' A single Boolean selects the set. GetCustomerServiceIssues takes the same flag plus an
        ''' issue party ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueCompla"& _ 
            "intee", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueComplai"& _ 
            "nteeResponse")>  _
        Function GetCustomerServiceIssueComplaintee(ByVal IsComplaintee As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue)
        
        ''' <summary>
        ''' Returns one CustomerServiceIssueAssignment, or Nothing on a nil reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueAssign"& _ 
            "mentByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueAssig"& _ 
            "nmentByIDResponse")>  _
        Function GetCustomerServiceIssueAssignmentByID(ByVal AssignmentID As Integer) As Crossroads.Model.CustomerServiceIssueAssignment
        
        ''' <summary>
        ''' _IssuePartyID is an Integer and IsComplaintee a Boolean, so the compiler catches a swap.
        ''' The leading underscore is part of the request element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssues", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssuesRe"& _ 
            "sponse")>  _
        Function GetCustomerServiceIssues(ByVal _IssuePartyID As Integer, ByVal IsComplaintee As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue)
        
        ''' <summary>
        ''' Has the same signature as GetVendorByWicID, with only the name and Action differing, so
        ''' the compiler cannot catch a call to the wrong one. How the two results differ is the
        ''' service's rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOnlyByWicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOnlyByWicIDRes"& _ 
            "ponse")>  _
        Function GetVendorOnlyByWicID(ByVal _WicID As String) As Crossroads.Model.Vendor
        
        ''' <summary>
        ''' Fetches one CustomerServiceIssue by IssueID, or Nothing on a nil reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssue", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueResp"& _ 
            "onse")>  _
        Function GetCustomerServiceIssue(ByVal IssueID As Integer) As Crossroads.Model.CustomerServiceIssue
        
        ''' <summary>
        ''' Returns the saved issue as a new object. Assignments and parties go through their own
        ''' InsertOrUpdate operations in separate requests, with no transaction joining them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateCustomerServiceI"& _ 
            "ssue", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateCustomerServiceIss"& _ 
            "ueResponse")>  _
        Function InsertOrUpdateCustomerServiceIssue(ByVal _Issue As Crossroads.Model.CustomerServiceIssue) As Crossroads.Model.CustomerServiceIssue
        
        ''' <summary>
        ''' Returns a new CustomerServiceIssueAssignment from the reply. The argument is not
        ''' updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateCustomerServiceI"& _ 
            "ssueAssignment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateCustomerS"& _ 
            "erviceIssueAssignmentResponse")>  _
        Function InsertOrUpdateCustomerServiceIssueAssignment(ByVal _CustomerServiceIssueAssignment As Crossroads.Model.CustomerServiceIssueAssignment) As Crossroads.Model.CustomerServiceIssueAssignment
        
        ''' <summary>
        ''' The parameter is named _Comment while its type is CustomerServiceIssueParty. The name
        ''' labels the request element and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateCustomerServiceI"& _ 
            "ssueParty", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateCustomerServic"& _ 
            "eIssuePartyResponse")>  _
        Function InsertOrUpdateCustomerServiceIssueParty(ByVal _Comment As Crossroads.Model.CustomerServiceIssueParty) As Crossroads.Model.CustomerServiceIssueParty
        
        ''' <summary>
        ''' Returns one party by CustomerServicePartyID, or Nothing if the reply is nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueParty"& _ 
            "ByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssuePartyByI"& _ 
            "DResponse")>  _
        Function GetCustomerServiceIssuePartyByID(ByVal CustomerServicePartyID As Integer) As Crossroads.Model.CustomerServiceIssueParty
        
        ''' <summary>
        ''' Takes no argument and returns the whole lookup list in one reply. A cached copy does not
        ''' reflect changes made afterwards.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueTypesRe"& _ 
            "sponse")>  _
        Function GetCustomerServiceIssueTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.CustomerServiceIssueType)
        
        ''' <summary>
        ''' Works like GetCustomerServiceIssueTypes for the status lookup: one reply, no argument,
        ''' and a cached copy goes stale.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueStatuse"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueStatusesResp"& _ 
            "onse")>  _
        Function GetCustomerServiceIssueStatuses() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.CustomerServiceIssueStatus)
        
        ''' <summary>
        ''' Takes the same criteria type as GetCustomerServiceIssueCount. Passing the same object to
        ''' both keeps the count and rows as aligned as two requests allow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchCustomerServiceIssue", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchCustomerServiceIssueRe"& _ 
            "sponse")>  _
        Function SearchCustomerServiceIssue(ByVal SearchCriteria As Crossroads.Model.CustomerServiceIssueSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue)
        
        ''' <summary>
        ''' Separate request from SearchCustomerServiceIssue, so the count and the list can disagree
        ''' if data changes between the two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueCoun"& _ 
            "tResponse")>  _
        Function GetCustomerServiceIssueCount(ByVal SearchCriteria As Crossroads.Model.CustomerServiceIssueSearchCriteria) As Integer
        
        ''' <summary>
        ''' Thirteen positional arguments, most of them adjacent Nullable(Of Integer), so a
        ''' misplaced argument still compiles; named arguments avoid that. Each Nothing is sent as
        ''' nil. ReportedByAnonymouse is a plain Boolean and is always sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueToBeAs"& _ 
            "sociated", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCustomerServiceIssueToBeA"& _ 
            "ssociatedResponse")>  _
        Function GetCustomerServiceIssueToBeAssociated(ByVal ReportedByFamilyID As Nullable(Of Integer), ByVal ReportedByVendorID As Nullable(Of Integer), ByVal ReportedByWICStaffID As Nullable(Of Integer), ByVal ReportedByOther As String, ByVal ReportedByAnonymouse As Boolean, ByVal ReportedAboutFamilyID As Nullable(Of Integer), ByVal ReportedAboutVendorID As Nullable(Of Integer), ByVal ReportedAboutWICStaffID As Nullable(Of Integer), ByVal ReportedAboutOther As String, ByVal ReportedAboutPolicyAndProcedure As String, ByVal ReportedAboutStateID As Nullable(Of Integer), ByVal ReportedAboutLocalAgencyID As Nullable(Of Integer), ByVal ReportedAboutClinicID As Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue)
        
        ''' <summary>
        ''' Goes from a VendorViolationId to an Investigation. GetVendorViolationsByInvestigation
        ''' goes the other way and returns a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigationByVendorViol"& _ 
            "ation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigationByVendorViolati"& _ 
            "onResponse")>  _
        Function GetInvestigationByVendorViolation(ByVal VendorViolationId As Integer) As Crossroads.Model.Investigation
        
        ''' <summary>
        ''' Fetches one Investigation by ID, or Nothing on a nil reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigationRespon"& _ 
            "se")>  _
        Function GetInvestigation(ByVal InvestigationID As Integer) As Crossroads.Model.Investigation
        
        ''' <summary>
        ''' SignatureModel is ByRef, so it travels in the request and back in the reply. After the
        ''' call, the caller's variable holds the value read from the reply. Another reference kept
        ''' to the original object does not see what the service changed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveVendorSignature", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveVendorSignatureRespon"& _ 
            "se")>  _
        Function SaveVendorSignature(ByRef SignatureModel As Crossroads.Model.VendorSignature) As Boolean
        
        ''' <summary>
        ''' The parameter name vendorauthorizationid, all in lowercase, is the request element name.
        ''' Returns the VendorSignature type that SaveVendorSignature sends ByRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorSignature", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorSignatureResponse")>  _
        Function GetVendorSignature(ByVal vendorauthorizationid As Integer) As Crossroads.Model.VendorSignature
        
        ''' <summary>
        ''' The whole VendorInformation model is sent in the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/IsVendorApplicationUpdated", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/IsVendorApplicationUpdat"& _ 
            "edResponse")>  _
        Function IsVendorApplicationUpdated(ByVal model As Crossroads.Model.VendorInformation) As Boolean
        
        ''' <summary>
        ''' Returns all investigations for a vendor. GetOpenInvestigations returns the same type
        ''' filtered by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigationsRespo"& _ 
            "nse")>  _
        Function GetInvestigations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Investigation)
        
        ''' <summary>
        ''' Returns a list, while GetExistingOpenInvestigation returns one Investigation and
        ''' GetOpenInvestigationIDByVendorID one Integer. If several are open, the single-result
        ''' operations choose by the service's rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetOpenInvestigations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetOpenInvestigationsRe"& _ 
            "sponse")>  _
        Function GetOpenInvestigations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Investigation)
        
        ''' <summary>
        ''' A Boolean read in its own request, true only as of that moment.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/IsInvestigationClosed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/IsInvestigationClosedResponse")>  _
        Function IsInvestigationClosed(ByVal InvestigationID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns the saved Investigation as a new object. A case number fetched earlier with
        ''' GetNewInvestigationCaseNumber is only as current as that earlier request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorInvestigat"& _ 
            "ion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorInvestigation"& _ 
            "Response")>  _
        Function InsertOrUpdateVendorInvestigation(ByVal VendorInvestigation As Crossroads.Model.Investigation) As Crossroads.Model.Investigation
        
        ''' <summary>
        ''' A Sub with no confirmation. Whether related actions or violations are removed with the
        ''' investigation is up to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorInvestigation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorInvestigatio"& _ 
            "nResponse")>  _
        Sub DeleteVendorInvestigation(ByVal VendorInvestigationID As Integer)
        
        ''' <summary>
        ''' Sends both the investigation ID and the full action model in one request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorInvestigationActio"& _ 
            "n", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorInvestigationActionRes"& _ 
            "ponse")>  _
        Sub DeleteVendorInvestigationAction(ByVal InvestigationID As Integer, ByVal InvestigationAction As Crossroads.Model.InvestigationAction)
        
        ''' <summary>
        ''' Takes no argument and returns InvestigationPerson items with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigators", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigatorsRespon"& _ 
            "se")>  _
        Function GetInvestigators() As System.Collections.Generic.List(Of Crossroads.Model.InvestigationPerson)
        
        ''' <summary>
        ''' A Sub taking an InvestigationToScannedDocument. Failure surfaces only as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveInvestigationScannedFileIn"& _ 
            "formation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveInvestigationScannedFil"& _ 
            "eInformationResponse")>  _
        Sub SaveInvestigationScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.InvestigationToScannedDocument)
        
        ''' <summary>
        ''' The case number is returned as a String in a request separate from the save that uses
        ''' it. Nothing here holds it for the caller in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNewInvestigationCaseNumber", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNewInvestigationCaseN"& _ 
            "umberResponse")>  _
        Function GetNewInvestigationCaseNumber(ByVal VendorID As Integer) As String
        
        ''' <summary>
        ''' Takes the same VendorID and returns a String, as GetNewInvestigationCaseNumber does, so
        ''' the two are told apart only by name. The String is Nothing when the reply is nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetLatestInvestigationCaseNumb"& _ 
            "er", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetLatestInvestigationCaseNumberRe"& _ 
            "sponse")>  _
        Function GetLatestInvestigationCaseNumber(ByVal VendorID As Integer) As String
        
        ''' <summary>
        ''' Goes from a ComplianceBuyID to an Investigation, or Nothing on a nil reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigationByComplianceBu"& _ 
            "y", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigationByComplianceBuyRes"& _ 
            "ponse")>  _
        Function GetInvestigationByComplianceBuy(ByVal ComplianceBuyID As Integer) As Crossroads.Model.Investigation
        
        ''' <summary>
        ''' A List(Of Integer) can hold duplicate vendor IDs, and they are sent exactly as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CreateNewInvestigationsFromRis"& _ 
            "kAnalysis", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CreateNewInvestigationsFrom"& _ 
            "RiskAnalysisResponse")>  _
        Sub CreateNewInvestigationsFromRiskAnalysis(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal VendorRiskAnalysisID As Integer)
        
        ''' <summary>
        ''' One of three lookups from a source record to its Investigation, with
        ''' GetInvestigationByComplianceBuy and GetInvestigationByVendorViolation. All take
        ''' Integers, so an ID of the wrong kind compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigationByInventoryAudit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInvestigationByInventoryAuditResponse")>  _
        Function GetInvestigationByInventoryAudit(ByVal InventoryAuditID As Integer) As Crossroads.Model.Investigation
        
        ''' <summary>
        ''' Returns one open Investigation, or Nothing. HasExistingOpenInvestigation asks the same
        ''' question as a Boolean in another request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetExistingOpenInvestigation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetExistingOpenInvestigat"& _ 
            "ionResponse")>  _
        Function GetExistingOpenInvestigation(ByVal VendorID As Integer) As Crossroads.Model.Investigation
        
        ''' <summary>
        ''' ActiveOnly is a three-state Nullable(Of Boolean). True, False and Nothing reach the
        ''' service as three different values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetViolations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetViolationsResponse")>  _
        Function GetViolations(ByVal ActiveOnly As Nullable(Of Boolean)) As System.Collections.Generic.List(Of Crossroads.Model.Violation)
        
        ''' <summary>
        ''' Returns a Violation, a different class from the VendorViolation returned by
        ''' GetVendorViolation, so the compiler catches mixing them up.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetViolation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetViolationResponse")>  _
        Function GetViolation(ByVal ViolationID As Integer) As Crossroads.Model.Violation
        
        ''' <summary>
        ''' Fetches one VendorViolation by ID. The parameter is named VendorViolationId, and that
        ''' name is the request element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationResponse")>  _
        Function GetVendorViolation(ByVal VendorViolationId As Integer) As Crossroads.Model.VendorViolation
        
        ''' <summary>
        ''' Seven positional arguments. VendorId, TriggeringEventTypeId and TriggeringEventId are
        ''' adjacent Integers, so a swap compiles. The two SystemConfig values travel with every
        ''' call, so the caller must supply the current settings each time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationToAssessFor"& _ 
            "NewVendorViolation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolation"& _ 
            "ToAssessForNewVendorViolationResponse")>  _
        Function GetVendorViolationToAssessForNewVendorViolation(ByVal ViolationId As Integer, ByVal VendorId As Integer, ByVal TriggeringEventTypeId As Integer, ByVal TriggeringEventId As Integer, ByVal TriggeringEventDate As Date, ByVal SystemConfigReviewPeriodDefinitionId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean) As Crossroads.Model.VendorViolation
        
        ''' <summary>
        ''' The SystemConfig values are arguments, not looked up by this call, so the caller
        ''' supplies them on every request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationToAssess", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationToAss"& _ 
            "essResponse")>  _
        Function GetVendorViolationToAssess(ByVal VendorViolationId As Integer, ByVal SystemConfigReviewPeriodDefinitionId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean) As Crossroads.Model.VendorViolation
        
        ''' <summary>
        ''' Returns every VendorViolation for a vendor in one unpaged reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsResponse")>  _
        Function GetVendorViolations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' Returns the period as a single String, not as Dates. Parsing it depends on the format
        ''' the service writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorContractPeriod", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorContractPeriodRe"& _ 
            "sponse")>  _
        Function GetVendorContractPeriod(ByVal VendorID As Integer) As String
        
        ''' <summary>
        ''' EffectiveDate is a non-nullable Date, sent with its Kind; see GetFIs for the offset
        ''' shift.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsForCMP", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsForC"& _ 
            "MPResponse")>  _
        Function GetVendorViolationsForCMP(ByVal VendorID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' Takes only a VendorID. Every filter rule is applied by the service, and no argument
        ''' narrows the result further.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsNotAssessedN"& _ 
            "otoverturnedNotCMP", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolation"& _ 
            "sNotAssessedNotoverturnedNotCMPResponse")>  _
        Function GetVendorViolationsNotAssessedNotoverturnedNotCMP(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' Has the same signature and return type as GetVendorViolationsForInvestigation. Only the
        ''' name and Action differ, so a call to the wrong one compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsByInvestiga"& _ 
            "tion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsByInvestigat"& _ 
            "ionResponse")>  _
        Function GetVendorViolationsByInvestigation(ByVal InvestigationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' Integer return that cannot be Nothing. Compare with HasExistingOpenInvestigation, which
        ''' asks the same question as a Boolean in its own request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetOpenInvestigationIDByVend"& _ 
            "orID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetOpenInvestigationIDByVendorID"& _ 
            "Response")>  _
        Function GetOpenInvestigationIDByVendorID(ByVal VendorID As Integer) As Integer
        
        ''' <summary>
        ''' Keyed by a VendorViolationId. GetPriorVendorViolationsAssessedByViolation takes a
        ''' violation ID and a vendor ID instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriorVendorViolationsAsses"& _ 
            "sed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriorVendorViolationsAssessedR"& _ 
            "esponse")>  _
        Function GetPriorVendorViolationsAssessed(ByVal VendorViolationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' CurrentViolationId comes before VendorId; both are Integer, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriorVendorViolationsAsses"& _ 
            "sedByViolation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriorVendorViolatio"& _ 
            "nsAssessedByViolationResponse")>  _
        Function GetPriorVendorViolationsAssessedByViolation(ByVal CurrentViolationId As Integer, ByVal VendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' Returns the penalties for one ViolationID as a list, which can be empty or Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetViolationPenalties", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetViolationPenaltiesRe"& _ 
            "sponse")>  _
        Function GetViolationPenalties(ByVal ViolationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ViolationPenalty)
        
        ''' <summary>
        ''' Fetches one ViolationPenalty by ID. InsertOrUpdateViolationPenalty saves the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetViolationPenalty", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetViolationPenaltyRespon"& _ 
            "se")>  _
        Function GetViolationPenalty(ByVal ViolationPenaltyID As Integer) As Crossroads.Model.ViolationPenalty
        
        ''' <summary>
        ''' Assessed and unassessed violations for a visit come from two requests, this one and
        ''' GetUnassessedVendorViolationsForMonitorVisit, so the two lists can reflect different
        ''' moments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAssessedVendorViolationsFo"& _ 
            "rMonitorVisit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAssessedVendorViolat"& _ 
            "ionsForMonitorVisitResponse")>  _
        Function GetAssessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' A Sub that removes by visit ID with no result. Read
        ''' GetUnassessedVendorViolationsForMonitorVisit again to see what remains.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteUnassessedVendorViolatio"& _ 
            "nsForMonitorVisit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteUnassessedVen"& _ 
            "dorViolationsForMonitorVisitResponse")>  _
        Sub DeleteUnassessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer)
        
        ''' <summary>
        ''' MonitoringVisitID and VendorViolationID are both Integer, so a swapped call compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorViolationForMonito"& _ 
            "rVisit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorViolationForMonito"& _ 
            "rVisitResponse")>  _
        Sub DeleteVendorViolationForMonitorVisit(ByVal MonitoringVisitID As Integer, ByVal VendorViolationID As Integer)
        
        ''' <summary>
        ''' Works like DeleteUnassessedVendorViolationsForMonitorVisit, keyed by ComplianceBuyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteUnassessedVendorViolatio"& _ 
            "nsForComplianceBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteUnassessedVen"& _ 
            "dorViolationsForComplianceBuyResponse")>  _
        Sub DeleteUnassessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyID As Integer)
        
        ''' <summary>
        ''' Works like DeleteUnassessedVendorViolationsForMonitorVisit, keyed by InventoryAuditID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteUnassessedVendorViolatio"& _ 
            "nsForInventoryAudit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteUnassessedVe"& _ 
            "ndorViolationsForInventoryAuditResponse")>  _
        Sub DeleteUnassessedVendorViolationsForInventoryAudit(ByVal InventoryAuditID As Integer)
        
        ''' <summary>
        ''' Returns the unassessed set for one MonitoringVisitID, in a request separate from the
        ''' assessed set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnassessedVendorViolations"& _ 
            "ForMonitorVisit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnassessedVendorVi"& _ 
            "olationsForMonitorVisitResponse")>  _
        Function GetUnassessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' The parameter is spelled ComplianceBuyId, and that spelling is this request's element
        ''' name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAssessedVendorViolationsFo"& _ 
            "rComplianceBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAssessedVendorViola"& _ 
            "tionsForComplianceBuyResponse")>  _
        Function GetAssessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' The unassessed counterpart of GetAssessedVendorViolationsForComplianceBuy, as a separate
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnassessedVendorViolationsFo"& _ 
            "rComplianceBuy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnassessedVendorViol"& _ 
            "ationsForComplianceBuyResponse")>  _
        Function GetUnassessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' Returns the assessed set for an inventory audit. The unassessed set comes from
        ''' GetUnassessedVendorViolationsForInventoryAudit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAssessedVendorViolationsFo"& _ 
            "rInventoryAudit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAssessedVendorViola"& _ 
            "tionsForInventoryAuditResponse")>  _
        Function GetAssessedVendorViolationsForInventoryAudit(ByVal InventoryAuditId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' The unassessed counterpart for inventory audits. Its list can differ from a later one if
        ''' data changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnassessedVendorViolationsFo"& _ 
            "rInventoryAudit", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnassessedVendorVi"& _ 
            "olationsForInventoryAuditResponse")>  _
        Function GetUnassessedVendorViolationsForInventoryAudit(ByVal InventoryAuditId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' Returns the saved VendorViolation as a new object. An ID read earlier from
        ''' GetNextViolationID is only as current as that request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorViolation"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorViolationRespon"& _ 
            "se")>  _
        Function InsertOrUpdateVendorViolation(ByVal VendorViolation As Crossroads.Model.VendorViolation) As Crossroads.Model.VendorViolation
        
        ''' <summary>
        ''' Returns a new ViolationPenalty from the reply. The argument is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateViolationPenalty"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateViolationPenaltyRespo"& _ 
            "nse")>  _
        Function InsertOrUpdateViolationPenalty(ByVal ViolationPenalty As Crossroads.Model.ViolationPenalty) As Crossroads.Model.ViolationPenalty
        
        ''' <summary>
        ''' Saves a Violation, not a VendorViolation, and returns a new instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateViolation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateViolationRe"& _ 
            "sponse")>  _
        Function InsertOrUpdateViolation(ByVal Violation As Crossroads.Model.Violation) As Crossroads.Model.Violation
        
        ''' <summary>
        ''' A Boolean read at request time. A later SoftDeleteViolation cannot rely on it alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetIsViolationUsed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetIsViolationUsedResp"& _ 
            "onse")>  _
        Function GetIsViolationUsed(ByVal ViolationId As Integer) As Boolean
        
        ''' <summary>
        ''' A Sub with no result. Whether a soft-deleted violation still appears in GetViolations
        ''' depends on the ActiveOnly value sent there and on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SoftDeleteViolation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SoftDeleteViolationResp"& _ 
            "onse")>  _
        Sub SoftDeleteViolation(ByVal ViolationId As Integer)
        
        ''' <summary>
        ''' SearchStartDate is a non-nullable Date; Nothing sends 1/1/0001.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsForVendorH"& _ 
            "istory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsForVendorHi"& _ 
            "storyResponse")>  _
        Function GetVendorViolationsForVendorHistory(ByVal VendorId As Integer, ByVal SearchStartDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' Has the same signature and return type as GetVendorViolationsByInvestigation. Only the
        ''' method name decides which result set comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsForInvestig"& _ 
            "ation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorViolationsForInvestiga"& _ 
            "tionResponse")>  _
        Function GetVendorViolationsForInvestigation(ByVal InvestigationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation)
        
        ''' <summary>
        ''' The SystemConfig settings are sent with the request, so two callers passing different
        ''' values can get different totals for the same vendor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTotalCurrentSantionPoints", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTotalCurrentSantionPo"& _ 
            "intsResponse")>  _
        Function GetTotalCurrentSantionPoints(ByVal VendorId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean, ByVal SystemConfigSanctionPointLifetimeDays As Integer) As Integer
        
        ''' <summary>
        ''' SystemConfigSanctionPointLifetimeDays and
        ''' SystemConfigSanctionPointDisqualificationThreshold are adjacent Integers, so swapping
        ''' them compiles. All the settings come from the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTotalSuggestedSanctionPoin"& _ 
            "tDisqualificationDays", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetTotalSugges"& _ 
            "tedSanctionPointDisqualificationDaysResponse")>  _
        Function GetTotalSuggestedSanctionPointDisqualificationDays(ByVal VendorId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean, ByVal SystemConfigSanctionPointLifetimeDays As Integer, ByVal SystemConfigSanctionPointDisqualificationThreshold As Integer) As Integer
        
        ''' <summary>
        ''' Read in its own request, with no operation here that reserves the ID until the violation
        ''' is saved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNextViolationID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNextViolationIDRespo"& _ 
            "nse")>  _
        Function GetNextViolationID() As Integer
        
        ''' <summary>
        ''' Returns every appeal for a vendor in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppeals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealsResponse")>  _
        Function GetVendorAppeals(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAppeal)
        
        ''' <summary>
        ''' Fetches one VendorAppeal by ID, or Nothing on a nil reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppeal", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealResponse")>  _
        Function GetVendorAppeal(ByVal VendorAppealID As Integer) As Crossroads.Model.VendorAppeal
        
        ''' <summary>
        ''' Goes from an InvestigationID to one VendorAppeal. If several match, the service picks
        ''' one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealByInvestigation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealByInv"& _ 
            "estigationResponse")>  _
        Function GetVendorAppealByInvestigation(ByVal InvestigationID As Integer) As Crossroads.Model.VendorAppeal
        
        ''' <summary>
        ''' Returns the hearings for one appeal. Each can be fetched alone with
        ''' GetVendorAppealHearing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealHearings", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealHearingsR"& _ 
            "esponse")>  _
        Function GetVendorAppealHearings(ByVal VendorAppealID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAppealHearing)
        
        ''' <summary>
        ''' Returns one VendorAppealHearing, the type InsertOrUpdateAppealHearing takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealHearing", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealHearing"& _ 
            "Response")>  _
        Function GetVendorAppealHearing(ByVal VendorAppealHearingID As Integer) As Crossroads.Model.VendorAppealHearing
        
        ''' <summary>
        ''' Returns the representatives for one appeal. The list changes through
        ''' AddVendorAppealRepresentative and RemoveVendorAppealRepresentative.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealRepresentatives"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealRepresentativesRespo"& _ 
            "nse")>  _
        Function GetVendorAppealRepresentatives(ByVal VendorAppealID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative)
        
        ''' <summary>
        ''' Returns all representatives with no filter, in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllRepresentatives", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllRepresentativesR"& _ 
            "esponse")>  _
        Function GetAllRepresentatives() As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative)
        
        ''' <summary>
        ''' Fetches one VendorRepresentative by ID, or Nothing on a nil reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealRepresentative", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealRepres"& _ 
            "entativeResponse")>  _
        Function GetVendorAppealRepresentative(ByVal VendorAppealRepresentativeID As Integer) As Crossroads.Model.VendorRepresentative
        
        ''' <summary>
        ''' Returns VendorAppealViolationsReversed items for one appeal, the type
        ''' InsertOrUpdateVendorAppealViolationsReversed takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealViolationsRever"& _ 
            "seds", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAppealViolationsReverse"& _ 
            "dsResponse")>  _
        Function GetVendorAppealViolationsReverseds(ByVal VendorAppealID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAppealViolationsReversed)
        
        ''' <summary>
        ''' Returns the saved VendorAppeal as a new object. Hearings, representatives and reversals
        ''' go through their own operations in separate requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorAppeal", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorAppealRespons"& _ 
            "e")>  _
        Function InsertOrUpdateVendorAppeal(ByVal VendorAppeal As Crossroads.Model.VendorAppeal) As Crossroads.Model.VendorAppeal
        
        ''' <summary>
        ''' The parameter is named VendorAppeal while its type is VendorAppealViolationsReversed.
        ''' The name is the request element and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorAppealViol"& _ 
            "ationsReversed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorAp"& _ 
            "pealViolationsReversedResponse")>  _
        Function InsertOrUpdateVendorAppealViolationsReversed(ByVal VendorAppeal As Crossroads.Model.VendorAppealViolationsReversed) As Crossroads.Model.VendorAppealViolationsReversed
        
        ''' <summary>
        ''' Takes no argument and returns the whole list. SaveFormulaSupplierToAutomatedProcess
        ''' saves one item at a time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFormulaSupplierToAutomatedP"& _ 
            "rocess", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFormulaSupplierToAutomatedP"& _ 
            "rocessResponse")>  _
        Function GetFormulaSupplierToAutomatedProcess() As System.Collections.Generic.List(Of Crossroads.Model.FormulaSupplierToAutomatedProcess)
        
        ''' <summary>
        ''' Both dates are Nullable, so either may be sent as nil. The service decides what an open
        ''' bound means.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorFoodInstrumentOverpa"& _ 
            "yment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorFoodInstrumentOverpaym"& _ 
            "entResponse")>  _
        Function GetVendorFoodInstrumentOverpayment(ByVal StartDate As Nullable(Of Date), ByVal EndDate As Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.VendorPriceSurveyOverpayment)
        
        ''' <summary>
        ''' The dictionary allows one overpayment per key. A Nothing Decimal value is sent as nil,
        ''' distinct from 0. A Nothing list arrives as nil, not as an empty list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveFoodInstrumentsCommunicati"& _ 
            "on", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveFoodInstrumentsCommunication"& _ 
            "Response")>  _
        Function SaveFoodInstrumentsCommunication(ByVal UserID As Nullable(Of Integer), ByVal StateAgencyID As Nullable(Of Integer), ByVal SentList As System.Collections.Generic.List(Of Integer), ByVal EmailList As System.Collections.Generic.List(Of Integer), ByVal OverpaymentAmounts As System.Collections.Generic.Dictionary(Of Integer, Nullable(Of Decimal))) As Boolean
        
        ''' <summary>
        ''' Returns MandatoryTrainingVendor items for one StaffEventID in a single reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorsWithOutstandingMandat"& _ 
            "oryTrainingByTrainingEvent", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendors"& _ 
            "WithOutstandingMandatoryTrainingByTrainingEventResponse")>  _
        Function GetVendorsWithOutstandingMandatoryTrainingByTrainingEvent(ByVal StaffEventID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MandatoryTrainingVendor)
        
        ''' <summary>
        ''' Fetches one VendorTermination by ID. AddOrUpdateVendorTermination saves the same type
        ''' but returns only an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorTermination", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorTerminationR"& _ 
            "esponse")>  _
        Function GetVendorTermination(ByVal VendorTerminationID As Integer) As Crossroads.Model.VendorTermination
        
        ''' <summary>
        ''' Returns a single history entry for one ID string, or Nothing. A Nothing argument is sent
        ''' as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFarmersMarketVendorWICIdHist"& _ 
            "orybyWICId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetFarmersMarketVendorWICI"& _ 
            "dHistorybyWICIdResponse")>  _
        Function GetFarmersMarketVendorWICIdHistorybyWICId(ByVal farmersMarketVendorWICId As String) As Crossroads.Model.FarmersMarketVendorWICIdHistory
        
        ''' <summary>
        ''' The parameter is named obj, and that is its request element name. Returns only an
        ''' Integer, and the argument is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveFormulaSupplierToAutomated"& _ 
            "Process", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveFormulaSupplierToAutomate"& _ 
            "dProcessResponse")>  _
        Function SaveFormulaSupplierToAutomatedProcess(ByVal obj As Crossroads.Model.FormulaSupplierToAutomatedProcess) As Integer
        
        ''' <summary>
        ''' Both the queue entry and the template travel in the request, and the merged text comes
        ''' back as one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorCommunicationMailMerge", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorCommunicationMa"& _ 
            "ilMergeResponse")>  _
        Function VendorCommunicationMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String
        
        ''' <summary>
        ''' Both tuple items are List(Of FoodAnalysisSummaryItem), so reading Item1 where Item2 was
        ''' meant still compiles; the service decides which list is which. The four Integer
        ''' arguments are positional, and swapping MinimumDaysRequired with MaximumDaysToAnalyze
        ''' compiles silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyFoodBasketAnalys"& _ 
            "isStatistics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyFoodBaske"& _ 
            "tAnalysisStatisticsResponse")>  _
        Function GetPriceSurveyFoodBasketAnalysisStatistics(ByVal VendorId As Integer, ByVal FoodBasketID As Integer, ByVal MinimumDaysRequired As Integer, ByVal MaximumDaysToAnalyze As Integer) As System.Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem), System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem))
        
        ''' <summary>
        ''' Same shape as GetPriceSurveyFoodBasketAnalysisStatistics: two same-typed lists in an
        ''' unnamed Tuple and four positional Integers, where a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerFoodBasketAnalysisStat"& _ 
            "istics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerFoodBasketAnalysisStati"& _ 
            "sticsResponse")>  _
        Function GetPeerFoodBasketAnalysisStatistics(ByVal VendorId As Integer, ByVal FoodBasketID As Integer, ByVal MinimumDaysRequired As Integer, ByVal MaximumDaysToAnalyze As Integer) As System.Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem), System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem))
        
        ''' <summary>
        ''' Returns one VendorOperation chosen by the service as current. GetVendorOperation fetches
        ''' one by its own ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentVendorOperation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentVendorOperationR"& _ 
            "esponse")>  _
        Function GetCurrentVendorOperation(ByVal VendorID As Integer) As Crossroads.Model.VendorOperation
        
        ''' <summary>
        ''' Returns a VendorAuthorization for a vendor, the same type as
        ''' GetCurrentVendorAuthorization. Only the name tells them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetReAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetReAuthorizationRespo"& _ 
            "nse")>  _
        Function GetReAuthorization(ByVal VendorID As Integer) As Crossroads.Model.VendorAuthorization
        
        ''' <summary>
        ''' Nullable(Of T) needs a value type, so VendorEventType is a Structure or an Enum. A
        ''' Nothing Filter, FromDate or ToDate is sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorEventHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorEventHistoryRes"& _ 
            "ponse")>  _
        Function GetVendorEventHistory(ByVal VendorID As Integer, ByVal Filter As Nullable(Of Crossroads.Model.VendorEventType), ByVal FromDate As Nullable(Of Date), ByVal ToDate As Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.VendorEvent)
        
        ''' <summary>
        ''' Returns a count as an Integer, which cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUniqueParticipanctsServed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUniqueParticipanctsS"& _ 
            "ervedResponse")>  _
        Function GetUniqueParticipanctsServed(ByVal VendorID As Integer) As Integer
        
        ''' <summary>
        ''' VendorID is Nullable and is sent as nil when Nothing. Address and Name travel in the
        ''' same request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/FindDuplicateVendors", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/FindDuplicateVendorsR"& _ 
            "esponse")>  _
        Function FindDuplicateVendors(ByVal VendorID As Nullable(Of Integer), ByVal Address As Crossroads.Model.Address, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
        
        ''' <summary>
        ''' Returns one VendorWICIdHistory for an ID string. GetVendorWicIdHistory returns a list by
        ''' vendor and date range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorWicIdHistoryByWicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorWicIdHistoryByWicIDResponse")>  _
        Function GetVendorWicIdHistoryByWicID(ByVal VendorWicId As String) As Crossroads.Model.VendorWICIdHistory
        
        ''' <summary>
        ''' SNAPID is a String and VendorID an Integer, so the compiler catches a swap. The result
        ''' is a Vendor, or Nothing on a nil reply, while SNAPIDCheck returns a Boolean for the same
        ''' arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DuplicateSNAPIDCheck", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DuplicateSNAPIDCheckResponse")>  _
        Function DuplicateSNAPIDCheck(ByVal SNAPID As String, ByVal VendorID As Integer) As Crossroads.Model.Vendor
        
        ''' <summary>
        ''' Takes the same arguments as DuplicateSNAPIDCheck but returns only a Boolean. Each is a
        ''' separate request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SNAPIDCheck", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SNAPIDCheckResponse")>  _
        Function SNAPIDCheck(ByVal SNAPID As String, ByVal VendorID As Integer) As Boolean
        
        ''' <summary>
        ''' FirstName and LastName are both Strings, so swapping them compiles and sends the names
        ''' reversed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DuplicateVendorOwnerSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DuplicateVendorOwnerSearchR"& _ 
            "esponse")>  _
        Function DuplicateVendorOwnerSearch(ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Crossroads.Model.DuplicateOwner)
        
        ''' <summary>
        ''' Works like DuplicateVendorOwnerSearch for parent owners, with the same two adjacent
        ''' Strings, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DuplicateVendorParentOwnerSear"& _ 
            "ch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DuplicateVendorParentOwnerSearchRe"& _ 
            "sponse")>  _
        Function DuplicateVendorParentOwnerSearch(ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Crossroads.Model.DuplicateOwner)
        
        ''' <summary>
        ''' CommentThreadID is Nullable, so passing Nothing sends nil rather than 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendorCommentThreadID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendorCommentThreadID"& _ 
            "Response")>  _
        Function UpdateVendorCommentThreadID(ByVal VendorId As Integer, ByVal CommentThreadID As Nullable(Of Integer)) As Integer
        
        ''' <summary>
        ''' Three different model types travel in one request, so the compiler catches misordered
        ''' arguments. Only the VendorOwner comes back, and the Vendor and link objects are not
        ''' updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorPortalVend"& _ 
            "orOwner", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorPortalVen"& _ 
            "dorOwnerResponse")>  _
        Function InsertOrUpdateVendorPortalVendorOwner(ByVal Vendor As Crossroads.Model.Vendor, ByVal VendorOwner As Crossroads.Model.VendorOwner, ByVal VendortoVendorOwner As Crossroads.Model.VendorToVendorOwner) As Crossroads.Model.VendorOwner
        
        ''' <summary>
        ''' Same parameter list and order as InsertOrUpdateVendor, but a separate operation with its
        ''' own Action. The caller chooses between them by method name only. AssessmentAnswers is
        ''' ByRef here too and is replaced from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorPortalVend"& _ 
            "or", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorPortalVendorRe"& _ 
            "sponse")>  _
        Function InsertOrUpdateVendorPortalVendor(ByVal VendorStatus As Integer, ByVal Vendor As Crossroads.Model.Vendor, ByVal Address As Crossroads.Model.Address, ByVal VendorOperations As Crossroads.Model.VendorOperation, ByVal VendorHoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation), ByVal VendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner), ByVal VendortoVendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner), ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState), ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByRef AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer)) As Crossroads.Model.Vendor
        
        ''' <summary>
        ''' VendorID and VendorOperationID are adjacent Integers, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorPortalVend"& _ 
            "orOperationStates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendor"& _ 
            "PortalVendorOperationStatesResponse")>  _
        Function InsertOrUpdateVendorPortalVendorOperationStates(ByVal VendorID As Integer, ByVal VendorOperationID As Integer, ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState)) As Boolean
        
        ''' <summary>
        ''' Eleven positional arguments go in one message. SlotOverrideRequired and
        ''' SlotOverrideAuthorized are adjacent Booleans, so swapping them compiles and sends the
        ''' wrong values; named arguments avoid this. AssessmentAnswers is ByRef, so the caller's
        ''' list variable is replaced by the list read from the reply, and other references to the
        ''' old list keep their old contents. A list passed as Nothing arrives as nil, not as an
        ''' empty list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorResp"& _ 
            "onse")>  _
        Function InsertOrUpdateVendor(ByVal VendorStatus As Integer, ByVal Vendor As Crossroads.Model.Vendor, ByVal Address As Crossroads.Model.Address, ByVal VendorOperations As Crossroads.Model.VendorOperation, ByVal VendorHoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation), ByVal VendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner), ByVal VendortoVendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner), ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState), ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByRef AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer)) As Crossroads.Model.Vendor
        
        ''' <summary>
        ''' A Sub with an Integer then a String, so the compiler catches a swap. A Nothing WicId is
        ''' sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AddNewVendorWicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AddNewVendorWicIDRespons"& _ 
            "e")>  _
        Sub AddNewVendorWicID(ByVal VendorID As Integer, ByVal WicId As String)
        
        ''' <summary>
        ''' The dictionary is rebuilt on the client with the default comparer, whatever comparer the
        ''' service used, so lookups are ordinal and case-sensitive. Keys are unique.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorDictionary", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorDictionaryResp"& _ 
            "onse")>  _
        Function GetVendorDictionary() As System.Collections.Generic.Dictionary(Of String, Integer)
        
        ''' <summary>
        ''' StartDate and EndDate are Nullable and are sent as nil when Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorWicIdHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorWicIdHistory"& _ 
            "Response")>  _
        Function GetVendorWicIdHistory(ByVal VendorID As Integer, ByVal StartDate As Nullable(Of Date), ByVal EndDate As Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.VendorWICIdHistory)
        
        ''' <summary>
        ''' Has the same signature as GetVendorOnlyByWicID, and only the name picks which result the
        ''' service builds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorByWicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorByWicIDResponse")>  _
        Function GetVendorByWicID(ByVal _WicID As String) As Crossroads.Model.Vendor
        
        ''' <summary>
        ''' Returns one Vendor for a SNAP ID string, or Nothing. A Nothing argument is sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorBySNAPID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorBySNAPIDRespons"& _ 
            "e")>  _
        Function GetVendorBySNAPID(ByVal _SNAPID As String) As Crossroads.Model.Vendor
        
        ''' <summary>
        ''' Fetches one Vendor by Integer ID. SearchVendorByID takes the ID as a String instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorResponse")>  _
        Function GetVendor(ByVal _VendorID As Integer) As Crossroads.Model.Vendor
        
        ''' <summary>
        ''' All vendors come back in one reply, so the result must fit under the client binding's
        ''' maxReceivedMessageSize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendors", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorsResponse")>  _
        Function GetAllVendors() As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
        
        ''' <summary>
        ''' Returns every vendor for a StateID in one unpaged reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorsByStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorsByStateAgen"& _ 
            "cyResponse")>  _
        Function GetAllVendorsByStateAgency(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
        
        ''' <summary>
        ''' Returns the VendorToVendorOwner links for one vendor. GetVendorOwners returns the owner
        ''' objects themselves in a separate request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorToVendorOwners", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorToVendorOwnersR"& _ 
            "esponse")>  _
        Function GetVendorToVendorOwners(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner)
        
        ''' <summary>
        ''' Returns contact persons for one vendor. GetVendorContactPerson fetches one by its own
        ''' ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorContactPersons", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorContactPersons"& _ 
            "Response")>  _
        Function GetVendorContactPersons(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorContactPerson)
        
        ''' <summary>
        ''' Returns VendorOwner objects for a vendor. Pairing them with the links from
        ''' GetVendorToVendorOwners takes a second request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOwners", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOwnersResponse")>  _
        Function GetVendorOwners(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner)
        
        ''' <summary>
        ''' VendorParent comes back twice, through the ByRef parameter and as the return value, and
        ''' both are read from the reply. Which of the two the service fills in is its own rule, so
        ''' use the one it sets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorParent", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorPare"& _ 
            "ntResponse")>  _
        Function InsertOrUpdateVendorParent(ByRef VendorParent As Crossroads.Model.VendorParent) As Crossroads.Model.VendorParent
        
        ''' <summary>
        ''' Returns every VendorParent in one reply, bounded by the client's message-size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentAll", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentAllResponse")>  _
        Function GetVendorParentAll() As System.Collections.Generic.List(Of Crossroads.Model.VendorParent)
        
        ''' <summary>
        ''' Takes a VendorParentID and returns a list of VendorParent. Which ones count as matches
        ''' is the service's rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentExistingMatches", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentExistingM"& _ 
            "atchesResponse")>  _
        Function GetVendorParentExistingMatches(ByVal VendorParentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorParent)
        
        ''' <summary>
        ''' Takes no argument and returns nothing. The caller sees only completion or an exception,
        ''' never what was removed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteUnapprovedAndUnassociatedV"& _ 
            "endorParents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteUnapprovedAndUnass"& _ 
            "ociatedVendorParentsResponse")>  _
        Sub DeleteUnapprovedAndUnassociatedVendorParents()
        
        ''' <summary>
        ''' Sends a VendorID and an Address and returns an Integer. The Address is not updated from
        ''' the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendorPhysicalAddress", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendorPhysicalAddress"& _ 
            "Response")>  _
        Function UpdateVendorPhysicalAddress(ByVal VendorID As Integer, ByVal Address As Crossroads.Model.Address) As Integer
        
        ''' <summary>
        ''' Returns one Address for a vendor, or Nothing. GetVendorPhysicalAddressHistory returns
        ''' the full list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentVendorPhysicalAddres"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentVendorPhysicalAddressRes"& _ 
            "ponse")>  _
        Function GetCurrentVendorPhysicalAddress(ByVal VendorID As Integer) As Crossroads.Model.Address
        
        ''' <summary>
        ''' Keyed by ClinicID, not VendorID, though it returns the same Address type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentClinicPhysicalAddres"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentClinicPhysicalAddressRes"& _ 
            "ponse")>  _
        Function GetCurrentClinicPhysicalAddress(ByVal ClinicID As Integer) As Crossroads.Model.Address
        
        ''' <summary>
        ''' Returns a list of Address in the order the service writes it, and the serializer keeps
        ''' that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorPhysicalAddressHistory"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorPhysicalAddressHistoryResp"& _ 
            "onse")>  _
        Function GetVendorPhysicalAddressHistory(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Address)
        
        ''' <summary>
        ''' Returns an Integer, and the Address passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateAddress", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateAddressResp"& _ 
            "onse")>  _
        Function InsertOrUpdateAddress(ByVal Address As Crossroads.Model.Address) As Integer
        
        ''' <summary>
        ''' Returns an Integer, and the Phone passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePhone", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePhoneResponse")>  _
        Function InsertOrUpdatePhone(ByVal Phone As Crossroads.Model.Phone) As Integer
        
        ''' <summary>
        ''' Returns an Integer, and the Person passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePerson", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePersonRe"& _ 
            "sponse")>  _
        Function InsertOrUpdatePerson(ByVal Person As Crossroads.Model.Person) As Integer
        
        ''' <summary>
        ''' A Sub with no result. GetHoursOfOperation reads back what the service stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateHoursOfOperatio"& _ 
            "n", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateHoursOfOperationResp"& _ 
            "onse")>  _
        Sub InsertOrUpdateHoursOfOperation(ByVal _HoursOfOperation As Crossroads.Model.HoursOfOperation)
        
        ''' <summary>
        ''' Fetches one VendorOperation by its own ID. InsertOrUpdateVendorOperation saves the type
        ''' and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOperation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOperationRespon"& _ 
            "se")>  _
        Function GetVendorOperation(ByVal VendorOperationID As Integer) As Crossroads.Model.VendorOperation
        
        ''' <summary>
        ''' Keyed by _VendorOperationID. Returns the list InsertOrUpdateHoursOfOperation changes one
        ''' item at a time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetHoursOfOperation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetHoursOfOperationResponse")>  _
        Function GetHoursOfOperation(ByVal _VendorOperationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation)
        
        ''' <summary>
        ''' Returns a List(Of String). What each string holds is the service's format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentVendorSortField"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentVendorSortFieldsRes"& _ 
            "ponse")>  _
        Function GetVendorParentVendorSortFields(ByVal VendorParentID As Integer) As System.Collections.Generic.List(Of String)
        
        ''' <summary>
        ''' VendorRelatedID and TaskType are both Integer, so a swap compiles. The meaning of
        ''' TaskType values is set by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetWICTask", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetWICTaskResponse")>  _
        Function GetWICTask(ByVal VendorRelatedID As Integer, ByVal TaskType As Integer) As Crossroads.Model.WICTask
        
        ''' <summary>
        ''' ByRef, and also returned: the contact person comes back both through the argument and as
        ''' the result. The caller's variable is replaced by the value from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorContactP"& _ 
            "erson", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorContactPers"& _ 
            "onResponse")>  _
        Function InsertOrUpdateVendorContactPerson(ByRef VendorContactPerson As Crossroads.Model.VendorContactPerson) As Crossroads.Model.VendorContactPerson
        
        ''' <summary>
        ''' A Sub with no result. Any list from GetVendorContactPersons held by the caller must be
        ''' refreshed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorContactPerson", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorContactPe"& _ 
            "rsonResponse")>  _
        Sub DeleteVendorContactPerson(ByVal VendorContactPersonID As Integer)
        
        ''' <summary>
        ''' Fetches one VendorContactPerson by its own ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorContactPerson", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorContactPerso"& _ 
            "nResponse")>  _
        Function GetVendorContactPerson(ByVal VendorContactPersonID As Integer) As Crossroads.Model.VendorContactPerson
        
        ''' <summary>
        ''' Keyed by PersonID rather than by contact person ID. Both are Integer, so a wrong ID
        ''' compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorContactPersonByPerso"& _ 
            "n", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorContactPersonByPersonRe"& _ 
            "sponse")>  _
        Function GetVendorContactPersonByPerson(ByVal PersonID As Integer) As Crossroads.Model.VendorContactPerson
        
        ''' <summary>
        ''' Returns a new VendorToVendorOwner from the reply. The argument is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorToVendorOw"& _ 
            "ner", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorToVendorOwner"& _ 
            "Response")>  _
        Function InsertOrUpdateVendorToVendorOwner(ByVal VendorToVendorOwner As Crossroads.Model.VendorToVendorOwner) As Crossroads.Model.VendorToVendorOwner
        
        ''' <summary>
        ''' Returns an Integer, while the VendorOwner passed in stays as it was.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorOwner", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorOwne"& _ 
            "rResponse")>  _
        Function InsertOrUpdateVendorOwner(ByVal VendorOwner As Crossroads.Model.VendorOwner) As Integer
        
        ''' <summary>
        ''' Both arguments are Integer, so passing VendorOwnerID first compiles and sends the IDs
        ''' swapped. Keep the link ID first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorOwner", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorOwnerResponse"& _ 
            "")>  _
        Sub DeleteVendorOwner(ByVal VendorToVendorOwnerID As Integer, ByVal VendorOwnerID As Integer)
        
        ''' <summary>
        ''' Fetches one VendorOwner by ID, or Nothing on a nil reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOwner", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorOwnerResponse")>  _
        Function GetVendorOwner(ByVal VendorOwnerID As Integer) As Crossroads.Model.VendorOwner
        
        ''' <summary>
        ''' ByRef, and also returned, as with InsertOrUpdateVendorContactPerson. The caller's
        ''' variable is overwritten from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorParentOwne"& _ 
            "r", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorParentOwnerResp"& _ 
            "onse")>  _
        Function InsertOrUpdateVendorParentOwner(ByRef VendorParentOwner As Crossroads.Model.VendorParentOwner) As Crossroads.Model.VendorParentOwner
        
        ''' <summary>
        ''' A Sub keyed by VendorParentOwnerID with no result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorParentOwner", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteVendorParentOwne"& _ 
            "rResponse")>  _
        Sub DeleteVendorParentOwner(ByVal VendorParentOwnerID As Integer)
        
        ''' <summary>
        ''' Fetches one VendorParent by ID, or Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParent", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentResponse")>  _
        Function GetVendorParent(ByVal VendorParentID As Integer) As Crossroads.Model.VendorParent
        
        ''' <summary>
        ''' Returns the vendors under one parent, in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentVendors", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentVendorsRe"& _ 
            "sponse")>  _
        Function GetVendorParentVendors(ByVal VendorParentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
        
        ''' <summary>
        ''' Returns contact persons for one parent. The leading underscore in _VendorParentID is
        ''' part of its element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentContactPerson"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorParentContactPersonsResp"& _ 
            "onse")>  _
        Function GetVendorParentContactPersons(ByVal _VendorParentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorContactPerson)
        
        ''' <summary>
        ''' Returns every VendorAuthorization for a vendor. GetCurrentVendorAuthorization returns
        ''' one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationHi"& _ 
            "storyResponse")>  _
        Function GetVendorAuthorizationHistory(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorization)
        
        ''' <summary>
        ''' Returns the one authorization the service treats as current, or Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentVendorAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentVendorAuthoriza"& _ 
            "tionResponse")>  _
        Function GetCurrentVendorAuthorization(ByVal VendorID As Integer) As Crossroads.Model.VendorAuthorization
        
        ''' <summary>
        ''' CurrentExpirationDate is a non-nullable Date, so Nothing sends 1/1/0001. Its Kind
        ''' affects the value the service reads, as in GetFIs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/BeginReauthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/BeginReauthorizationRes"& _ 
            "ponse")>  _
        Function BeginReauthorization(ByVal VendorID As Integer, ByVal CurrentExpirationDate As Date, ByVal address As Crossroads.Model.Address) As Crossroads.Model.VendorAuthorization
        
        ''' <summary>
        ''' Returns the steps for one authorization. UpdateVendorAuthorizationStep saves one step
        ''' per request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationSteps", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationSt"& _ 
            "epsResponse")>  _
        Function GetVendorAuthorizationSteps(ByVal VendorAuthorizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorizationStep)
        
        ''' <summary>
        ''' Fetches one VendorAuthorizationStep by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationStep", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationSt"& _ 
            "epResponse")>  _
        Function GetVendorAuthorizationStep(ByVal VendorAuthorizationStepID As Integer) As Crossroads.Model.VendorAuthorizationStep
        
        ''' <summary>
        ''' IsReauthorizing, SlotOverrideRequired and SlotOverrideAuthorized are three adjacent
        ''' Booleans, so any two can be swapped without a compile error. AssessmentAnswers is ByVal
        ''' here, unlike in InsertOrUpdateVendor, so changes the service makes to the answers do not
        ''' come back to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CreateNewVendorAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CreateNewVendorAuthoriz"& _ 
            "ationResponse")>  _
        Function CreateNewVendorAuthorization(ByVal VendorID As Integer, ByVal VendorOperationID As Integer, ByVal AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer), ByVal IsReauthorizing As Boolean, ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByVal Address As Crossroads.Model.Address) As Crossroads.Model.VendorAuthorization
        
        ''' <summary>
        ''' Returns an Integer, and takes the same type as InsertVendorPortalUploadInformation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveScannedFileInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveScannedFileInfo"& _ 
            "rmationResponse")>  _
        Function SaveScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.VendorAuthorizationToScannedDocument) As Integer
        
        ''' <summary>
        ''' Returns an Integer, and the VendorOperation passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorOperatio"& _ 
            "n", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateVendorOperationResp"& _ 
            "onse")>  _
        Function InsertOrUpdateVendorOperation(ByVal VendorOperation As Crossroads.Model.VendorOperation) As Integer
        
        ''' <summary>
        ''' Returns the step as a new object. Saving several steps takes one request each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendorAuthorizationStep", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendorAuthoriz"& _ 
            "ationStepResponse")>  _
        Function UpdateVendorAuthorizationStep(ByVal VendorAuthorizationStep As Crossroads.Model.VendorAuthorizationStep) As Crossroads.Model.VendorAuthorizationStep
        
        ''' <summary>
        ''' Fetches one VendorAuthorization by ID, or Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorAuthorizationRe"& _ 
            "sponse")>  _
        Function GetVendorAuthorization(ByVal VendorAuthorizationID As Integer) As Crossroads.Model.VendorAuthorization
        
        ''' <summary>
        ''' Returns the authorization as a new object read from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendorAuthorization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendorAuthoriza"& _ 
            "tionResponse")>  _
        Function UpdateVendorAuthorization(ByVal VendorAuthorization As Crossroads.Model.VendorAuthorization) As Crossroads.Model.VendorAuthorization
        
        ''' <summary>
        ''' One unpaged reply with every authorization, bounded by the client's message-size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorAuthorizations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorAuthorizatio"& _ 
            "nsResponse")>  _
        Function GetAllVendorAuthorizations() As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorization)
        
        ''' <summary>
        ''' Returns every PeerGroupAssignment in one reply, bounded by the client's message-size
        ''' limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllPeerGroupAssignments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllPeerGroupAssignment"& _ 
            "sResponse")>  _
        Function GetAllPeerGroupAssignments() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroupAssignment)
        
        ''' <summary>
        ''' Returns every VendorOperation in one unpaged reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorOperations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllVendorOperations"& _ 
            "Response")>  _
        Function GetAllVendorOperations() As System.Collections.Generic.List(Of Crossroads.Model.VendorOperation)
        
        ''' <summary>
        ''' Returns only an Integer, and the VendorTermination passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AddOrUpdateVendorTermination", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AddOrUpdateVendorTerm"& _ 
            "inationResponse")>  _
        Function AddOrUpdateVendorTermination(ByVal VendorTermination As Crossroads.Model.VendorTermination) As Integer
        
        ''' <summary>
        ''' Returns an Integer, while GetCommunicationTemplateByID reads back the stored template.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AddOrUpdateVendorCommunicatio"& _ 
            "nTemplate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/AddOrUpdateVendorCommunica"& _ 
            "tionTemplateResponse")>  _
        Function AddOrUpdateVendorCommunicationTemplate(ByVal VendorCommunicationTemplate As Crossroads.Model.VendorCommunicationTemplate) As Integer
        
        ''' <summary>
        ''' Returns a new Vendor read from the reply. The argument is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateVendorResponse")>  _
        Function UpdateVendor(ByVal Vendor As Crossroads.Model.Vendor) As Crossroads.Model.Vendor
        
        ''' <summary>
        ''' Count and search are separate requests, so the count can differ from the rows
        ''' VendorSearch later returns if data changes in between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorSearchCount", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetVendorSearchCountRe"& _ 
            "sponse")>  _
        Function GetVendorSearchCount(ByVal filter As Crossroads.Model.VendorSearchFilter) As Integer
        
        ''' <summary>
        ''' Takes the same filter type as GetVendorSearchCount. Pass the same filter object to both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/VendorSearchResponse")>  _
        Function VendorSearch(ByVal filter As Crossroads.Model.VendorSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.VendorSearchResult)
        
        ''' <summary>
        ''' The ID is taken as a String here, unlike GetVendor, which takes an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchVendorByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchVendorByIDResponse")>  _
        Function SearchVendorByID(ByVal _VendorID As String, ByVal _UseLike As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.Vendor)
        
        ''' <summary>
        ''' A Boolean read at request time. Its answer can change before a later save.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UPCExistsInMinimumInventoryDefi"& _ 
            "nition", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UPCExistsInMinimumInventoryDef"& _ 
            "initionResponse")>  _
        Function UPCExistsInMinimumInventoryDefinition(ByVal UPCId As Integer) As Boolean
        
        ''' <summary>
        ''' Works like UPCExistsInMinimumInventoryDefinition but checks price surveys, in its own
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UPCExistsInPriceSurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UPCExistsInPriceSurveyRe"& _ 
            "sponse")>  _
        Function UPCExistsInPriceSurvey(ByVal UPCId As Integer) As Boolean
        
        ''' <summary>
        ''' Fetches one PriceSurvey by ID, or Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyResponse")>  _
        Function GetPriceSurvey(ByVal priceSurveyId As Integer) As Crossroads.Model.PriceSurvey
        
        ''' <summary>
        ''' Returns the survey the service treats as current for the vendor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentPriceSurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentPriceSurveyResp"& _ 
            "onse")>  _
        Function GetCurrentPriceSurvey(ByVal vendorId As Integer) As Crossroads.Model.PriceSurvey
        
        ''' <summary>
        ''' Returns the unsubmitted survey for a vendor, or Nothing when the reply is nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnsubmittedPriceSurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetUnsubmittedPriceSurveyRe"& _ 
            "sponse")>  _
        Function GetUnsubmittedPriceSurvey(ByVal vendorId As Integer) As Crossroads.Model.PriceSurvey
        
        ''' <summary>
        ''' Returns PriceSurveySearchResult rows, not PriceSurvey objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveysByVendor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveysByVend"& _ 
            "orResponse")>  _
        Function GetPriceSurveysByVendor(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult)
        
        ''' <summary>
        ''' Returns the same row type as GetPriceSurveysByVendor, filtered by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetSubmittedPriceSurveysByVen"& _ 
            "dor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetSubmittedPriceSurveysByVendor"& _ 
            "Response")>  _
        Function GetSubmittedPriceSurveysByVendor(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult)
        
        ''' <summary>
        ''' Takes one PriceSurveySearch object and returns an unpaged list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchPriceSurveys", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SearchPriceSurveysRespons"& _ 
            "e")>  _
        Function SearchPriceSurveys(ByVal PriceSurveySearch As Crossroads.Model.PriceSurveySearch) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult)
        
        ''' <summary>
        ''' Returns the UPCs of one survey as PriceSurveyUpc items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyUpcsByPriceSurve"& _ 
            "yId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyUpcsByPriceSurveyId"& _ 
            "Response")>  _
        Function GetPriceSurveyUpcsByPriceSurveyId(ByVal priceSurveyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc)
        
        ''' <summary>
        ''' priceSurveyId and PeerGroupID are both Integer, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyUpcsByPriceSurv"& _ 
            "eyIdAndAllUpcs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyUpcsByPr"& _ 
            "iceSurveyIdAndAllUpcsResponse")>  _
        Function GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcs(ByVal priceSurveyId As Integer, ByVal PeerGroupID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc)
        
        ''' <summary>
        ''' Four positional Integers, so a misordered call compiles. FoodCategoryId and
        ''' FoodSubcategoryId sit next to each other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyUpcsByPriceSurve"& _ 
            "yIdAndAllUpcsByFoodCategoryId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyUp"& _ 
            "csByPriceSurveyIdAndAllUpcsByFoodCategoryIdResponse")>  _
        Function GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcsByFoodCategoryId(ByVal PriceSurveyId As Integer, ByVal PeerGroupID As Integer, ByVal FoodCategoryId As Integer, ByVal FoodSubcategoryId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc)
        
        ''' <summary>
        ''' Keyed by PeerGroupId. Returns FoodCategory items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetRequiredFoodCategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetRequiredFoodCategories"& _ 
            "Response")>  _
        Function GetRequiredFoodCategories(ByVal PeerGroupId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory)
        
        ''' <summary>
        ''' Keyed by PeerGroupId. Returns FoodSubcategory items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetRequiredFoodSubcategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetRequiredFoodSubcategoriesResponse")>  _
        Function GetRequiredFoodSubcategories(ByVal PeerGroupId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory)
        
        ''' <summary>
        ''' Five positional arguments: the survey, the UPC IDs to delete, then two Booleans
        ''' separated by an Integer. The deletions and the survey travel in one request message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePriceSurveyAndTr"& _ 
            "imUpcs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePriceSurveyAndTri"& _ 
            "mUpcsResponse")>  _
        Function InsertOrUpdatePriceSurveyAndTrimUpcs(ByVal PriceSurvey As Crossroads.Model.PriceSurvey, ByVal PriceSurveyUpcIDsToDelete As System.Collections.Generic.List(Of Integer), ByVal CascadeToSelectedVendors As Boolean, ByVal SystemNewApplicantPriceAcceptanceMethodsId As Integer, ByVal ExcludeMainPriceSurveySave As Boolean) As Integer
        
        ''' <summary>
        ''' Returns an Integer, and the log object passed in is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePriceSurveyUploa"& _ 
            "dLog", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdatePriceSurveyUpload"& _ 
            "LogResponse")>  _
        Function InsertOrUpdatePriceSurveyUploadLog(ByVal PriceSurveyUploadLog As Crossroads.Model.PriceSurveyUploadLog) As Integer
        
        ''' <summary>
        ''' VendorIDs is sent as given, duplicates included. A Nothing EffectiveDate is sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/ValidatePriceSurveyEffectiveDa"& _ 
            "teUnique", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/ValidatePriceSurveyEffectiveD"& _ 
            "ateUniqueResponse")>  _
        Function ValidatePriceSurveyEffectiveDateUnique(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal PriceSurveyId As Integer, ByVal EffectiveDate As Nullable(Of Date)) As Boolean
        
        ''' <summary>
        ''' A Sub with no result. DeletePriceSurvey, with the same signature, is a separate
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SoftDeletePriceSurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SoftDeletePriceSurveyResp"& _ 
            "onse")>  _
        Sub SoftDeletePriceSurvey(ByVal priceSurveyID As Integer)
        
        ''' <summary>
        ''' Has the same signature as SoftDeletePriceSurvey, so only the name picks which one runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeletePriceSurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeletePriceSurveyResponse"& _ 
            "")>  _
        Sub DeletePriceSurvey(ByVal priceSurveyID As Integer)
        
        ''' <summary>
        ''' Takes one filter object and returns an unpaged list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyValidationResults"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPriceSurveyValidationResultsRespo"& _ 
            "nse")>  _
        Function GetPriceSurveyValidationResults(ByVal Filter As Crossroads.Model.PriceSurveyValidationFilter) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyValidationSearchResult)
        
        ''' <summary>
        ''' Returns the completed InventorySurvey items for one vendor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllCompletedInventorySurvey"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllCompletedInventorySurveysRes"& _ 
            "ponse")>  _
        Function GetAllCompletedInventorySurveys(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurvey)
        
        ''' <summary>
        ''' PeerGroupID and FoodSubCategoryID are both Integer, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/IsCategoryMinimum", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/IsCategoryMinimumR"& _ 
            "esponse")>  _
        Function IsCategoryMinimum(ByVal PeerGroupID As Integer, ByVal FoodSubCategoryID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns the current InventorySurvey, or Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentInventorySurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetCurrentInventorySurv"& _ 
            "eyResponse")>  _
        Function GetCurrentInventorySurvey(ByVal vendorId As Integer) As Crossroads.Model.InventorySurvey
        
        ''' <summary>
        ''' Fetches one InventorySurvey by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventorySurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetInventorySurveyResp"& _ 
            "onse")>  _
        Function GetInventorySurvey(ByVal InventorySurveyId As Integer) As Crossroads.Model.InventorySurvey
        
        ''' <summary>
        ''' Returns the survey as a new object read from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateInventorySurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateInventorySurv"& _ 
            "eyResponse")>  _
        Function InsertOrUpdateInventorySurvey(ByVal InventorySurvey As Crossroads.Model.InventorySurvey) As Crossroads.Model.InventorySurvey
        
        ''' <summary>
        ''' Returns the saved link object as a new instance, unlike the scanned-file saves that are
        ''' Subs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveInventorySurveyScannedFil"& _ 
            "eInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/SaveInventorySurveyScann"& _ 
            "edFileInformationResponse")>  _
        Function SaveInventorySurveyScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.InventorySurveyToScannedDocument) As Crossroads.Model.InventorySurveyToScannedDocument
        
        ''' <summary>
        ''' Returns a Boolean whose meaning is the service's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteInventorySurvey", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteInventorySurveyR"& _ 
            "esponse")>  _
        Function DeleteInventorySurvey(ByVal InventorySurveyID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns a new GeographicArea from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateGeographicArea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateGeographicA"& _ 
            "reaResponse")>  _
        Function InsertOrUpdateGeographicArea(ByVal GeographicArea As Crossroads.Model.GeographicArea) As Crossroads.Model.GeographicArea
        
        ''' <summary>
        ''' A Sub with no result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteGeographicArea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteGeographicAreaResp"& _ 
            "onse")>  _
        Sub DeleteGeographicArea(ByVal GeographicAreaID As Integer)
        
        ''' <summary>
        ''' The whole list is sent in one request, and the list read from the reply replaces nothing
        ''' on the caller's side unless assigned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateGeographicArea"& _ 
            "Definition", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/InsertOrUpdateGeographicAr"& _ 
            "eaDefinitionResponse")>  _
        Function InsertOrUpdateGeographicAreaDefinition(ByVal GeographicAreaDefinition As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition)) As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition)
        
        ''' <summary>
        ''' A Sub keyed by definition ID with no result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteGeographicAreaDefinitio"& _ 
            "n", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DeleteGeographicAreaDefinitionResp"& _ 
            "onse")>  _
        Sub DeleteGeographicAreaDefinition(ByVal GeographicAreaDefinitionID As Integer)
        
        ''' <summary>
        ''' Returns every GeographicAreaDefinition in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllGeographicAreaDefinition"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllGeographicAreaDefinitionRespo"& _ 
            "nse")>  _
        Function GetAllGeographicAreaDefinition() As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition)
        
        ''' <summary>
        ''' Returns every GeographicArea in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllGeographicArea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllGeographicArea"& _ 
            "Response")>  _
        Function GetAllGeographicArea() As System.Collections.Generic.List(Of Crossroads.Model.GeographicArea)
        
        ''' <summary>
        ''' Takes an Integer then a String, so the compiler catches a swap. A Nothing ZipCode is
        ''' sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DetermineGeographicArea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/DetermineGeographicAreaRe"& _ 
            "sponse")>  _
        Function DetermineGeographicArea(ByVal CountyID As Integer, ByVal ZipCode As String) As Crossroads.Model.GeographicArea
        
        ''' <summary>
        ''' Returns a count in its own request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNumberOfVendorsInGeographi"& _ 
            "cArea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNumberOfVendorsInGeographicA"& _ 
            "reaResponse")>  _
        Function GetNumberOfVendorsInGeographicArea(ByVal GeographicAreaID As Integer) As Integer
        
        ''' <summary>
        ''' Works like GetNumberOfVendorsInGeographicArea, counting participants instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNumberOfParticipantsInGeog"& _ 
            "raphicArea", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetNumberOfParticipantsInG"& _ 
            "eographicAreaResponse")>  _
        Function GetNumberOfParticipantsInGeographicArea(ByVal GeographicAreaID As Integer) As Integer
        
        ''' <summary>
        ''' Takes no argument and returns nothing. Completion or an exception is the only outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateFoodBasketActiveStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateFoodBasketActiveStat"& _ 
            "usResponse")>  _
        Sub UpdateFoodBasketActiveStatus()
        
        ''' <summary>
        ''' Takes no argument and returns nothing, so the caller learns only whether it completed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateGeographicAreaParticipan"& _ 
            "tsToVendors", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/UpdateGeographicAreaPart"& _ 
            "icipantsToVendorsResponse")>  _
        Sub UpdateGeographicAreaParticipantsToVendors()
        
        ''' <summary>
        ''' Returns a String whose content is set by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CheckGeographicAreaForPeerGrou"& _ 
            "p", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/CheckGeographicAreaForPeerGroupRes"& _ 
            "ponse")>  _
        Function CheckGeographicAreaForPeerGroup(ByVal GeographicAreaID As Integer) As String
        
        ''' <summary>
        ''' Returns the peer groups the service lists by default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllPeerGroups", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllPeerGroupsResponse")>  _
        Function GetAllPeerGroups() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroup)
        
        ''' <summary>
        ''' Has the same signature and type as GetAllPeerGroups, so only the name decides which set
        ''' comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllPeerGroupsIncludingInact"& _ 
            "ive", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAllPeerGroupsIncludingInactiv"& _ 
            "eResponse")>  _
        Function GetAllPeerGroupsIncludingInactive() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroup)
        
        ''' <summary>
        ''' Fetches one PeerGroup by ID, or Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerGroup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetPeerGroupResponse")>  _
        Function GetPeerGroup(ByVal PeerGroupID As Integer) As Crossroads.Model.PeerGroup
        
        ''' <summary>
        ''' Takes no argument and returns one setting chosen by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetActivePeerGroupCriteriaSett"& _ 
            "ings", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetActivePeerGroupCriteriaSetti"& _ 
            "ngsResponse")>  _
        Function GetActivePeerGroupCriteriaSettings() As Crossroads.Model.PeerGroupCriteriaSetting
        
        ''' <summary>
        ''' Takes _ID as GetCriteria does, and returns one PeerGroupCriteriaSetting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAssignedPeerGroupCriteriaS"& _ 
            "ettings", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IVendorDataService/GetAssignedPeerGroupCriteria"& _ 
            "SettingsResponse")>  _
        Function GetAssignedPeerGroupCriteriaSettings(ByVal _ID As Integer) As Crossroads.Model.PeerGroupCriteriaSetting
        
    End Interface
    
End Namespace
