' Defines the service contract through which callers reach the certification data service over
' WCF: each member pairs one call with a request/reply message pair named by its Action and
' ReplyAction strings. A caller works through an object that implements this interface, and
' nothing here holds state between calls. Arguments are serialized into the request and results
' are rebuilt from the reply, so the caller always receives new object instances. Only return
' values and ByRef parameters carry data back. No operation sets IsOneWay, so every call, Subs
' included, waits for a reply and receives a service fault as an exception. Operations marked with
' ServiceKnownType let the listed subtypes travel where the signature declares a base type.
Namespace CertificationDataService
    
    ''' <summary>
    ''' Namespace sets the XML namespace of every message body and is the prefix of every Action
    ''' string below. ConfigurationName is the name an endpoint's contract setting must use to find
    ''' this interface. Both must match what the service expects, or messages are not recognised or
    ''' the endpoint lookup fails at channel creation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="CertificationDataService.ICertificationDataService")>  _
    Public Interface ICertificationDataService
        
        ''' <summary>
        ''' Takes no arguments and returns one Date. Each Action and ReplyAction here is joined with
        ''' &amp; from literal pieces; only the joined text matters, and it must match the service's
        ''' text exactly. Each ReplyAction is its Action with Response appended, which is how the
        ''' reply is matched to the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLengthToAgeStatisti"& _ 
            "csLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLengthToAgeStatisti"& _ 
            "csLatestUpdateResponse")>  _
        Function GetLengthToAgeStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' Same shape as the length-to-age stamp: no arguments, one Date back.
        ''' GetStatureToAgeStatistics returns the StatureToAge rows themselves. Date is a value
        ''' type, so this reply cannot carry Nothing; any answer arrives as some Date value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetStatureToAgeStatisti"& _ 
            "csLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetStatureToAgeStatisti"& _ 
            "csLatestUpdateResponse")>  _
        Function GetStatureToAgeStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' Returns a single Date for the weight-to-age table, while GetWeightToAgeStatistics
        ''' returns the full WeightToAge list. Only one value crosses the wire here, instead of
        ''' every row.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToAgeStatisti"& _ 
            "csLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToAgeStatisti"& _ 
            "csLatestUpdateResponse")>  _
        Function GetWeightToAgeStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' The Date counterpart of GetWeightToGestationStatistics. It has no parameters, so its
        ''' request body is empty apart from the operation wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToGestationSt"& _ 
            "atisticsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToGestationSt"& _ 
            "atisticsLatestUpdateResponse")>  _
        Function GetWeightToGestationStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' The Date counterpart of GetWeightToLengthStatistics. Like every LatestUpdate call here,
        ''' it cannot report "no value" except through some Date or through a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToLengthStatis"& _ 
            "ticsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToLengthStatis"& _ 
            "ticsLatestUpdateResponse")>  _
        Function GetWeightToLengthStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' The Date counterpart of GetWeightToStatureStatistics. Its Action text is split mid-word
        ''' across two literals; the split changes nothing, because the joined string is what gets
        ''' sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToStatureStati"& _ 
            "sticsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToStatureStati"& _ 
            "sticsLatestUpdateResponse")>  _
        Function GetWeightToStatureStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' The WHO-prefixed stamps are separate operations from their plain-named counterparts.
        ''' WHOWeightToAge therefore has its own Date call, paired with GetWHOWeightToAgeStatistics.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOWeightToAgeStati"& _ 
            "sticsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOWeightToAgeStati"& _ 
            "sticsLatestUpdateResponse")>  _
        Function GetWHOWeightToAgeStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' The Date counterpart of GetWHOLengthToAgeStatistics. It needs no arguments and returns a
        ''' value type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOLengthToAgeStatis"& _ 
            "ticsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOLengthToAgeStatis"& _ 
            "ticsLatestUpdateResponse")>  _
        Function GetWHOLengthToAgeStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' The Date counterpart of GetWHOHCToAgeStatistics. The plain HC table has its own stamp,
        ''' GetHCToAgeStatisticsLatestUpdate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOHCToAgeStatistics"& _ 
            "LatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOHCToAgeStatistics"& _ 
            "LatestUpdateResponse")>  _
        Function GetWHOHCToAgeStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' The Date counterpart of GetWHOWeightToLengthStatistics. It is the last of the WHO stamp
        ''' calls in this group.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOWeightToLengthSta"& _ 
            "tisticsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOWeightToLengthSta"& _ 
            "tisticsLatestUpdateResponse")>  _
        Function GetWHOWeightToLengthStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' The argument is sent ByVal, so changes the service makes to it never reach the caller's
        ''' object. Read any values the service fills in from the returned CertificationSignature,
        ''' which is a separate instance built from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveorUpdateCertification"& _ 
            "Signature", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveorUpdateCertification"& _ 
            "SignatureResponse")>  _
        Function SaveorUpdateCertificationSignature(ByVal certificationSignature As Crossroads.Model.CertificationSignature) As Crossroads.Model.CertificationSignature
        
        ''' <summary>
        ''' WCF names the request element after the parameter, here id, so renaming a parameter
        ''' changes the message format even though VB callers would still compile. Each call returns
        ''' a new instance, so two lookups of the same id never give reference-equal objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationSignatur"& _ 
            "ebyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationSignatur"& _ 
            "ebyIdResponse")>  _
        Function GetCertificationSignaturebyId(ByVal id As Integer) As Crossroads.Model.CertificationSignature
        
        ''' <summary>
        ''' Returns one CertificationSignature for a family. GetAllCertificationSignaturesbyfamilyId
        ''' returns a list for the same kind of key, and the contract does not say which entry this
        ''' call picks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationSignatur"& _ 
            "ebyfamilyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationSignatur"& _ 
            "ebyfamilyIdResponse")>  _
        Function GetCertificationSignaturebyfamilyId(ByVal familyId As Integer) As Crossroads.Model.CertificationSignature
        
        ''' <summary>
        ''' Looks up one WaitList by its integer key. The key is a value type, so 0 is sent as 0 and
        ''' not as an absent value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListByIDResponse")>  _
        Function GetWaitListByID(ByVal waitListID As Integer) As Crossroads.Model.WaitList
        
        ''' <summary>
        ''' Returns a Boolean for an individual. If the service throws, the caller gets a fault
        ''' exception rather than a False result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualOnWaitList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualOnWaitListResponse")>  _
        Function IsIndividualOnWaitList(ByVal individualID As Integer) As Boolean
        
        ''' <summary>
        ''' clinicID is required, but the names may be Nothing and waitListStatus is nullable.
        ''' Nothing in a string is sent as nil, which differs on the wire from an empty string, and
        ''' a Nothing status is sent as nil. How the service treats either case is not visible here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListWithExtended"& _ 
            "Properties", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListWithExtended"& _ 
            "PropertiesResponse")>  _
        Function GetWaitListWithExtendedProperties(ByVal clinicID As Integer, ByVal firstName As String, ByVal lastName As String, ByVal waitListStatus As System.Nullable(Of Crossroads.Model.WaitList.WaitListStatus)) As System.Collections.Generic.List(Of Crossroads.Model.WaitList)
        
        ''' <summary>
        ''' The WaitList is sent ByVal, so any values the service assigns during the save come back
        ''' only through the Integer result, not through the caller's object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveWaitList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveWaitListResponse")>  _
        Function SaveWaitList(ByVal waitList As Crossroads.Model.WaitList) As Integer
        
        ''' <summary>
        ''' A Sub, yet still request-reply because IsOneWay is not set. The caller blocks until the
        ''' service answers, and a service failure surfaces as an exception at the call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/WaitListNotifyForAppoin"& _ 
            "tment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/WaitListNotifyForAppoin"& _ 
            "tmentResponse")>  _
        Sub WaitListNotifyForAppointment(ByVal waitListID As Integer)
        
        ''' <summary>
        ''' Takes no parameters and returns one WaitListCriteriaSetting. Which setting counts as
        ''' current is decided entirely by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCurrentWaitListCriter"& _ 
            "iaSetting", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCurrentWaitListCriter"& _ 
            "iaSettingResponse")>  _
        Function GetCurrentWaitListCriteriaSetting() As Crossroads.Model.WaitListCriteriaSetting
        
        ''' <summary>
        ''' The parameter has the same name as its type. VB accepts this, and the request element is
        ''' named after the parameter. The Integer result is the only value that returns, because
        ''' the setting object goes ByVal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveOrUpdateWaitListCri"& _ 
            "teriaSetting", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveOrUpdateWaitListCri"& _ 
            "teriaSettingResponse")>  _
        Function SaveOrUpdateWaitListCriteriaSetting(ByVal WaitListCriteriaSetting As Crossroads.Model.WaitListCriteriaSetting) As Integer
        
        ''' <summary>
        ''' Answers per clinic with a Boolean. The clinic key is a plain Integer, so a missing
        ''' clinic cannot be expressed as Nothing here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsWaitListActive", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsWaitListActiveResponse")>  _
        Function IsWaitListActive(ByVal clinicID As Integer) As Boolean
        
        ''' <summary>
        ''' The includeActive flag is sent as a plain Boolean, and its effect on which criteria come
        ''' back is decided by the service. The returned list keeps the order the service gave it,
        ''' because lists travel as ordered arrays.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListCriterias", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListCriteriasResponse")>  _
        Function GetWaitListCriterias(ByVal includeActive As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.WaitListCriteria)
        
        ''' <summary>
        ''' The three agency and clinic keys are nullable, so each can be omitted on its own. Each
        ''' tuple in TreeNodeValues has Object as its middle item, so whatever is placed there must
        ''' be a type the serializer already knows, such as a primitive, or serializing the request
        ''' fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetParticipationCountBy"& _ 
            "WaitListCriterias", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetParticipationCountBy"& _ 
            "WaitListCriteriasResponse")>  _
        Function GetParticipationCountByWaitListCriterias(ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer), ByVal TreeNodeValues As System.Collections.Generic.List(Of System.Tuple(Of Integer, Object, Integer))) As Integer
        
        ''' <summary>
        ''' Returns WICCategory lookups from the Lookup model namespace. Because a List serializes
        ''' as an ordered array, the order the service produces is exactly the order the caller
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetOrderedWICCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetOrderedWICCategoryResponse")>  _
        Function GetOrderedWICCategory() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.WICCategory)
        
        ''' <summary>
        ''' Checks criteria from a clinic and an application key, where the service derives the
        ''' other inputs itself. MeetsWaitListCriteriaByCriteria instead takes those inputs
        ''' directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/MeetsWaitListCriteria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/MeetsWaitListCriteriaResponse")>  _
        Function MeetsWaitListCriteria(ByVal clinicID As Integer, ByVal applicationID As Integer) As Boolean
        
        ''' <summary>
        ''' Each of the five criteria values is nullable and travels independently, so a caller can
        ''' send, for example, only wicCategoryID and dateOfBirth and leave the rest as nil. Only
        ''' clinicID is mandatory.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/MeetsWaitListCriteriaBy"& _ 
            "Criteria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/MeetsWaitListCriteriaBy"& _ 
            "CriteriaResponse")>  _
        Function MeetsWaitListCriteriaByCriteria(ByVal clinicID As Integer, ByVal priorityLevelID As System.Nullable(Of Integer), ByVal wicCategoryID As System.Nullable(Of Integer), ByVal highRisk As System.Nullable(Of Boolean), ByVal riskScore As System.Nullable(Of Integer), ByVal dateOfBirth As System.Nullable(Of Date)) As Boolean
        
        ''' <summary>
        ''' Saves a WaitListCriteria sent ByVal. Service-side changes to the object come back only
        ''' through the Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveOrUpdateWaitListCri"& _ 
            "teria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveOrUpdateWaitListCri"& _ 
            "teriaResponse")>  _
        Function SaveOrUpdateWaitListCriteria(ByVal WaitListCriteria As Crossroads.Model.WaitListCriteria) As Integer
        
        ''' <summary>
        ''' Returns a Boolean for the delete. A False answer and a fault are different outcomes: a
        ''' fault arrives as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteWaitListCriteria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteWaitListCriteriaResponse")>  _
        Function DeleteWaitListCriteria(ByVal WaitListCriteriaID As Integer) As Boolean
        
        ''' <summary>
        ''' Fetches one WaitListCriteria by key. The parameter name waitlistCriteriaId becomes the
        ''' request element name, so its casing is part of the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListCriteriaBy"& _ 
            "ID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListCriteriaBy"& _ 
            "IDResponse")>  _
        Function GetWaitListCriteriaByID(ByVal waitlistCriteriaId As Integer) As Crossroads.Model.WaitListCriteria
        
        ''' <summary>
        ''' Fetches one WaitListCriteriaSetting by key, the by-ID companion to
        ''' GetCurrentWaitListCriteriaSetting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListCriteriaSett"& _ 
            "ingByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWaitListCriteriaSett"& _ 
            "ingByIDResponse")>  _
        Function GetWaitListCriteriaSettingByID(ByVal WaitListCriteriaSettingID As Integer) As Crossroads.Model.WaitListCriteriaSetting
        
        ''' <summary>
        ''' A Sub with one key. Since it is not one-way, a caller can rely on the service having
        ''' finished, or having faulted, by the time the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/WaitListActivate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/WaitListActivateResponse")>  _
        Sub WaitListActivate(ByVal waitListID As Integer)
        
        ''' <summary>
        ''' Fetches one CallList by key. The result is a new instance on every call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCallListByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCallListByIDResponse")>  _
        Function GetCallListByID(ByVal callListID As Integer) As Crossroads.Model.CallList
        
        ''' <summary>
        ''' The status filter is typed CallList.CallListStatus but named waitListStatus, and that
        ''' name is what appears on the wire. The same Nothing-means-nil rule applies to the names
        ''' and the status as in GetWaitListWithExtendedProperties.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCallListWithExtended"& _ 
            "Properties", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCallListWithExtended"& _ 
            "PropertiesResponse")>  _
        Function GetCallListWithExtendedProperties(ByVal clinicID As Integer, ByVal firstName As String, ByVal lastName As String, ByVal waitListStatus As System.Nullable(Of Crossroads.Model.CallList.CallListStatus)) As System.Collections.Generic.List(Of Crossroads.Model.CallList)
        
        ''' <summary>
        ''' Boolean membership check for the call list, the call-list counterpart of
        ''' IsIndividualOnWaitList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualOnCallList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualOnCallListResponse")>  _
        Function IsIndividualOnCallList(ByVal individualID As Integer) As Boolean
        
        ''' <summary>
        ''' A blocking Sub that takes one call-list key. The caller receives nothing but completion
        ''' or a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CallListNotifyForAppoin"& _ 
            "tment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CallListNotifyForAppoin"& _ 
            "tmentResponse")>  _
        Sub CallListNotifyForAppointment(ByVal callListID As Integer)
        
        ''' <summary>
        ''' All three keys are plain Integers: the call-list entry, the acting app user and a
        ''' removal reason. None can be omitted, since none is nullable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CallListRemove", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CallListRemoveResponse")>  _
        Sub CallListRemove(ByVal callListID As Integer, ByVal appUserID As Integer, ByVal removalReasonID As Integer)
        
        ''' <summary>
        ''' Unlike the wait-list criteria check, every argument here is non-nullable, so
        ''' wicCategoryID and dateOfBirth must always be supplied with real values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/MeetsCallListCriteria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/MeetsCallListCriteriaResponse")>  _
        Function MeetsCallListCriteria(ByVal clinicID As Integer, ByVal wicCategoryID As Integer, ByVal dateOfBirth As Date) As Boolean
        
        ''' <summary>
        ''' The CallList goes ByVal; the Integer result is the only data that returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CallListSave", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CallListSaveResponse")>  _
        Function CallListSave(ByVal callList As Crossroads.Model.CallList) As Integer
        
        ''' <summary>
        ''' StateAgencyID, LocalAgencyID and ClinicID are nullable, while EffectiveDate and both
        ''' flags are required values. What the two Boolean flags select is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/WaitListCriteriaRepeat"& _ 
            "ed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/WaitListCriteriaRepeat"& _ 
            "edResponse")>  _
        Function WaitListCriteriaRepeated(ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer), ByVal EffectiveDate As Date, ByVal isForecastModel As Boolean, ByVal isWaitlist As Boolean) As Boolean
        
        ''' <summary>
        ''' Call-list counterpart of GetWaitListCriterias, with the same includeActive flag and an
        ''' ordered list result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCallListCriterias", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCallListCriteriasResponse")>  _
        Function GetCallListCriterias(ByVal includeActive As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CallListCriteria)
        
        ''' <summary>
        ''' Deletes by key and returns a Boolean. Faults arrive as exceptions, not as False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteCallListCriteria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteCallListCriteriaResponse")>  _
        Function DeleteCallListCriteria(ByVal CallListCriteriaID As Integer) As Boolean
        
        ''' <summary>
        ''' Saves a CallListCriteria sent ByVal. The Integer result carries whatever the service
        ''' returns, and the caller's object is left as it was.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveOrUpdateCallListCri"& _ 
            "teria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveOrUpdateCallListCri"& _ 
            "teriaResponse")>  _
        Function SaveOrUpdateCallListCriteria(ByVal CallListCriteria As Crossroads.Model.CallListCriteria) As Integer
        
        ''' <summary>
        ''' Per-clinic Boolean, the call-list counterpart of IsWaitListActive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsCallListActive", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsCallListActiveResponse")>  _
        Function IsCallListActive(ByVal clinicID As Integer) As Boolean
        
        ''' <summary>
        ''' Takes no input and returns only a Boolean. Any data the service produces stays on the
        ''' service side as far as this contract shows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CreateWicParticipantLi"& _ 
            "st", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CreateWicParticipantLi"& _ 
            "stResponse")>  _
        Function CreateWicParticipantList() As Boolean
        
        ''' <summary>
        ''' Despite the Get prefix it returns a Boolean and no extract data. Any output stays with
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetEnvironmentalHealthE"& _ 
            "xtract", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetEnvironmentalHealthE"& _ 
            "xtractResponse")>  _
        Function GetEnvironmentalHealthExtract() As Boolean
        
        ''' <summary>
        ''' Individual is a declared base type. The two ServiceKnownType entries let a Woman or a
        ''' Child instance be sent in its place; without them, serializing either subtype fails. The
        ''' result is a single String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualDetailedCa"& _ 
            "rePlan", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualDetailedCa"& _ 
            "rePlanResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function GetIndividualDetailedCarePlan(ByVal _Individual As Crossroads.Model.Individual) As String
        
        ''' <summary>
        ''' The three values go in as plain types. IsWoman is a required Boolean, so the caller must
        ''' always state which kind of individual the IDs refer to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualScannedDoc"& _ 
            "uments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualScannedDoc"& _ 
            "umentsResponse")>  _
        Function GetIndividualScannedDocuments(ByVal FamilyID As Integer, ByVal IndividualID As Integer, ByVal IsWoman As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.IndividualScannedDocument)
        
        ''' <summary>
        ''' A parameterless batch-style call returning a Boolean. The caller blocks until it
        ''' finishes or until the binding's send timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessMAROParticipants"& _ 
            "List", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessMAROParticipants"& _ 
            "ListResponse")>  _
        Function ProcessMAROParticipantsList() As Boolean
        
        ''' <summary>
        ''' A blocking Sub that takes one key. It returns nothing, so callers learn of failure only
        ''' through a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeletePregnancyOutcome", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeletePregnancyOutcomeResponse")>  _
        Sub DeletePregnancyOutcome(ByVal PregnancyOutcomeID As Integer)
        
        ''' <summary>
        ''' Takes an individual key and a pregnancy key and returns a Boolean. Both keys are
        ''' required Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/FindWicParticipationDur"& _ 
            "ingPregnancy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/FindWicParticipationDur"& _ 
            "ingPregnancyResponse")>  _
        Function FindWicParticipationDuringPregnancy(ByVal IndividualID As Integer, ByVal PregnancyID As Integer) As Boolean
        
        ''' <summary>
        ''' Same shape as FindWicParticipationDuringPregnancy but keyed by WomanID. The parameter
        ''' names form the wire elements, so the two operations' messages differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/FindWhetherMotherWasWic"& _ 
            "ParticipantDuringPregnancy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/FindWhetherMotherWasWic"& _ 
            "ParticipantDuringPregnancyResponse")>  _
        Function FindWhetherMotherWasWicParticipantDuringPregnancy(ByVal WomanID As Integer, ByVal PregnancyID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns a list whose elements are declared as Individual. Each element arrives as a
        ''' separate instance built from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLinkedChildrenByFamily"& _ 
            "ID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLinkedChildrenByFamily"& _ 
            "IDResponse")>  _
        Function GetLinkedChildrenByFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Individual)
        
        ''' <summary>
        ''' Takes a family key and returns a list of PregnancyOutcome. An empty list and Nothing are
        ''' different on the wire, and the contract does not say which the service sends when
        ''' nothing matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomeFor"& _ 
            "LinkedChildrenIDsLessThanOneYearOld", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomeFor"& _ 
            "LinkedChildrenIDsLessThanOneYearOldResponse")>  _
        Function GetPregnancyOutcomeForLinkedChildrenIDsLessThanOneYearOld(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PregnancyOutcome)
        
        ''' <summary>
        ''' Returns bare Integer keys rather than objects. Each one can be passed to the by-ID
        ''' lookups in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLinkedChildrenIDsLess"& _ 
            "ThanOneYearOld", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLinkedChildrenIDsLess"& _ 
            "ThanOneYearOldResponse")>  _
        Function GetLinkedChildrenIDsLessThanOneYearOld(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' The BreastFeedingContact goes ByVal. The Integer result is the only value that flows
        ''' back, so callers needing service-assigned fields must read them separately, for example
        ''' through GetBreastfeedingContact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateBreastfeedin"& _ 
            "gContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateBreastfeedin"& _ 
            "gContactResponse")>  _
        Function AddOrUpdateBreastfeedingContact(ByVal BreastFeedingContact As Crossroads.Model.BreastFeedingContact) As Integer
        
        ''' <summary>
        ''' A blocking Sub deleting by key. It has no result, so a fault is the only failure signal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteBreastfeedingCont"& _ 
            "act", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteBreastfeedingCont"& _ 
            "actResponse")>  _
        Sub DeleteBreastfeedingContact(ByVal BreastFeedingContactID As Integer)
        
        ''' <summary>
        ''' Returns one BreastFeedingContact for a child key. The by-woman variant takes a WomanID
        ''' instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "ForChild", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "ForChildResponse")>  _
        Function GetBreastfeedingContactForChild(ByVal ChildID As Integer) As Crossroads.Model.BreastFeedingContact
        
        ''' <summary>
        ''' Returns one BreastFeedingContact for a woman key. A call returns one object, not a list;
        ''' GetBreastfeedingContactsByIndividual returns the list form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "ForWoman", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "ForWomanResponse")>  _
        Function GetBreastfeedingContactForWoman(ByVal WomanID As Integer) As Crossroads.Model.BreastFeedingContact
        
        ''' <summary>
        ''' Links a contact to a complication by two keys and returns the resulting
        ''' BreastFeedingContactComplication as a new instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddBreastfeedingContact"& _ 
            "Complication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddBreastfeedingContact"& _ 
            "ComplicationResponse")>  _
        Function AddBreastfeedingContactComplication(ByVal BreastfeedingContactID As Integer, ByVal BreastfeedingComplicationID As Integer) As Crossroads.Model.BreastFeedingContactComplication
        
        ''' <summary>
        ''' Removes complications for one contact key in a single blocking call, with no list
        ''' argument. Compare DeleteBreastfeedingContactComplications, which takes explicit IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteAllBreastfeedingCo"& _ 
            "ntactComplications", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteAllBreastfeedingCo"& _ 
            "ntactComplicationsResponse")>  _
        Sub DeleteAllBreastfeedingContactComplications(ByVal BreastfeedingContactID As Integer)
        
        ''' <summary>
        ''' ComplicationIds is sent ByVal as a serialized array, so the service's handling of it
        ''' cannot change the caller's list. Nothing is sent as nil and an empty list as an empty
        ''' array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteBreastfeedingCont"& _ 
            "actComplications", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteBreastfeedingCont"& _ 
            "actComplicationsResponse")>  _
        Sub DeleteBreastfeedingContactComplications(ByVal BreastfeedingContactID As Integer, ByVal ComplicationIds As System.Collections.Generic.List(Of Integer))
        
        ''' <summary>
        ''' Returns the complications for one contact as an ordered list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "Complications", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "ComplicationsResponse")>  _
        Function GetBreastfeedingContactComplications(ByVal BreastFeedingContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastFeedingContactComplication)
        
        ''' <summary>
        ''' The Action is joined with an empty second literal, which adds nothing to the text. The
        ''' ReplyAction still ends in Response, as elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "Response")>  _
        Function GetBreastfeedingContact(ByVal BreastFeedingContactID As Integer) As Crossroads.Model.BreastFeedingContact
        
        ''' <summary>
        ''' IsWoman travels with the IndividualID as a required flag. The result is an ordered list
        ''' of contacts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "sByIndividual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "sByIndividualResponse")>  _
        Function GetBreastfeedingContactsByIndividual(ByVal IndividualID As Integer, ByVal IsWoman As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.BreastFeedingContact)
        
        ''' <summary>
        ''' The first parameter is named BreastFeedingContactID, followed by a date and a
        ''' LinkedChildID. All three are required values, and each becomes its own element in the
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "ByIndividualAndDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBreastfeedingContact"& _ 
            "ByIndividualAndDateResponse")>  _
        Function GetBreastfeedingContactByIndividualAndDate(ByVal BreastFeedingContactID As Integer, ByVal ContactDate As Date, ByVal LinkedChildID As Integer) As Crossroads.Model.BreastFeedingContact
        
        ''' <summary>
        ''' Takes the same first and last parameter names as the by-date variant, minus the date.
        ''' Which contact counts as latest is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLatestBreastfeeding"& _ 
            "ContactByIndividual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLatestBreastfeeding"& _ 
            "ContactByIndividualResponse")>  _
        Function GetLatestBreastfeedingContactByIndividual(ByVal BreastFeedingContactID As Integer, ByVal LinkedChildID As Integer) As Crossroads.Model.BreastFeedingContact
        
        ''' <summary>
        ''' Returns ChildScannedDocument items for a child key, the child-only counterpart of
        ''' GetIndividualScannedDocuments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildScannedDocuments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildScannedDocumentsResponse")>  _
        Function GetChildScannedDocuments(ByVal ChildID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ChildScannedDocument)
        
        ''' <summary>
        ''' Returns a list of Integer keys for a woman key. The list may be empty, and its order is
        ''' whatever the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildIDsOfMultiples", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildIDsOfMultiplesResponse")>  _
        Function GetChildIDsOfMultiples(ByVal WomanID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' The Application goes ByVal, so service-assigned values reach the caller only through the
        ''' Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveApplicationResponse")>  _
        Function SaveApplication(ByVal mApplication As Crossroads.Model.Application) As Integer
        
        ''' <summary>
        ''' Three required keys go in, and one Boolean comes back. The call blocks until the service
        ''' finishes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateApplicationAndWom"& _ 
            "anWICCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateApplicationAndWom"& _ 
            "anWICCategoryResponse")>  _
        Function UpdateApplicationAndWomanWICCategory(ByVal ApplicationID As Integer, ByVal WomanID As Integer, ByVal WICCategoryID As Integer) As Boolean
        
        ''' <summary>
        ''' The parameter is named indID and returns one Application. GetApplications returns the
        ''' list form for the same kind of key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetApplicationResponse")>  _
        Function GetApplication(ByVal indID As Integer) As Crossroads.Model.Application
        
        ''' <summary>
        ''' Returns every Application the service chooses for the individual, in the order it sends
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetApplications", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetApplicationsResponse")>  _
        Function GetApplications(ByVal individualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Application)
        
        ''' <summary>
        ''' Looks up a Pregnancy from an application key. GetPregnancyByPregnancyID looks one up
        ''' directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyByApplicatio"& _ 
            "nID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyByApplicatio"& _ 
            "nIDResponse")>  _
        Function GetPregnancyByApplicationID(ByVal ApplicationID As Integer) As Crossroads.Model.Pregnancy
        
        ''' <summary>
        ''' Fetches a Pregnancy by its own key. The result is a fresh instance each time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyByPregnancy"& _ 
            "ID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyByPregnancy"& _ 
            "IDResponse")>  _
        Function GetPregnancyByPregnancyID(ByVal PregnancyID As Integer) As Crossroads.Model.Pregnancy
        
        ''' <summary>
        ''' Returns the ImmunizationContact tied to an application key. The by-ID form is
        ''' GetImmunizationContactByID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetImmunizationContactFo"& _ 
            "rApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetImmunizationContactFo"& _ 
            "rApplicationResponse")>  _
        Function GetImmunizationContactForApplication(ByVal ApplicationID As Integer) As Crossroads.Model.ImmunizationContact
        
        ''' <summary>
        ''' Fetches one BloodworkContact by key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBloodworkContactBy"& _ 
            "ID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBloodworkContactBy"& _ 
            "IDResponse")>  _
        Function GetBloodworkContactByID(ByVal BloodworkContactID As Integer) As Crossroads.Model.BloodworkContact
        
        ''' <summary>
        ''' Fetches one LeadTestContact by key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLeadTestContactByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLeadTestContactByIDResponse")>  _
        Function GetLeadTestContactByID(ByVal LeadTestContactID As Integer) As Crossroads.Model.LeadTestContact
        
        ''' <summary>
        ''' Returns the RiskContact tied to an application. GetRiskContactByID looks one up by its
        ''' own key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskContactByApplica"& _ 
            "tion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskContactByApplica"& _ 
            "tionResponse")>  _
        Function GetRiskContactByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.RiskContact
        
        ''' <summary>
        ''' Returns one PregnancyOutcome for an application key, while
        ''' GetPregnancyOutcomesByPregnancyID returns a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomeByAp"& _ 
            "plication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomeByAp"& _ 
            "plicationResponse")>  _
        Function GetPregnancyOutcomeByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.PregnancyOutcome
        
        ''' <summary>
        ''' The declared result is SocialContact. The two ServiceKnownType entries let the reply
        ''' carry a ChildSocialContact or a WomanSocialContact in its place; the caller can test the
        ''' runtime type to tell them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSocialContactByAppli"& _ 
            "cation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSocialContactByAppli"& _ 
            "cationResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ChildSocialContact)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WomanSocialContact))>  _
        Function GetSocialContactByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.SocialContact
        
        ''' <summary>
        ''' Returns one DietaryContact for an application key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContactByApp"& _ 
            "lication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContactByApp"& _ 
            "licationResponse")>  _
        Function GetDietaryContactByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.DietaryContact
        
        ''' <summary>
        ''' Returns one ReferralContact for an application key. The by-ID form is
        ''' GetReferralContact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetReferralContactByAppl"& _ 
            "ication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetReferralContactByAppl"& _ 
            "icationResponse")>  _
        Function GetReferralContactByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.ReferralContact
        
        ''' <summary>
        ''' Fetches a ChildAnthropometricContact by key. The woman variant returns a different type
        ''' for the same kind of key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildAnthropometricCo"& _ 
            "ntact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildAnthropometricCo"& _ 
            "ntactResponse")>  _
        Function GetChildAnthropometricContact(ByVal AnthropometricContactID As Integer) As Crossroads.Model.ChildAnthropometricContact
        
        ''' <summary>
        ''' Fetches a WomanAnthropometricContact by key. The declared type is concrete, so no
        ''' known-type entry is needed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanAnthropometricCo"& _ 
            "ntact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanAnthropometricCo"& _ 
            "ntactResponse")>  _
        Function GetWomanAnthropometricContact(ByVal AnthropometricContactID As Integer) As Crossroads.Model.WomanAnthropometricContact
        
        ''' <summary>
        ''' IsChild is a required flag sent with the key. As with GetSocialContactByApplication, the
        ''' reply may hold either subtype because of the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSocialContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSocialContactResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ChildSocialContact)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WomanSocialContact))>  _
        Function GetSocialContact(ByVal SocialContactID As Integer, ByVal IsChild As Boolean) As Crossroads.Model.SocialContact
        
        ''' <summary>
        ''' Returns WomanSocialContact directly, so the caller does not have to cast as it would
        ''' with GetSocialContact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanSocialContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanSocialContactResponse")>  _
        Function GetWomanSocialContact(ByVal SocialContactID As Integer) As Crossroads.Model.WomanSocialContact
        
        ''' <summary>
        ''' Returns ChildSocialContact directly, the typed counterpart of GetSocialContact with
        ''' IsChild set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildSocialContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildSocialContactResponse")>  _
        Function GetChildSocialContact(ByVal SocialContactID As Integer) As Crossroads.Model.ChildSocialContact
        
        ''' <summary>
        ''' Fetches a DietaryContact by its own key, as opposed to by application.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContactResponse")>  _
        Function GetDietaryContact(ByVal DietaryContactID As Integer) As Crossroads.Model.DietaryContact
        
        ''' <summary>
        ''' Fetches one FamilyAssessmentContact by key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentConta"& _ 
            "ct", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentConta"& _ 
            "ctResponse")>  _
        Function GetFamilyAssessmentContact(ByVal FamilyAssessmentContactID As Integer) As Crossroads.Model.FamilyAssessmentContact
        
        ''' <summary>
        ''' Fetches an ImmunizationContact by key, while GetImmunizationContact takes an individual
        ''' key as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetImmunizationContactBy"& _ 
            "ID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetImmunizationContactBy"& _ 
            "IDResponse")>  _
        Function GetImmunizationContactByID(ByVal ImmunizationContactID As Integer) As Crossroads.Model.ImmunizationContact
        
        ''' <summary>
        ''' Fetches one ReferralContact by key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetReferralContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetReferralContactResponse")>  _
        Function GetReferralContact(ByVal ReferralContactID As Integer) As Crossroads.Model.ReferralContact
        
        ''' <summary>
        ''' Each AddOrUpdate...ForApplication call from here on takes two required keys and returns
        ''' a Boolean. No object crosses the wire, only the keys that relate one record to the
        ''' application.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateImmunization"& _ 
            "ContactForApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateImmunization"& _ 
            "ContactForApplicationResponse")>  _
        Function AddOrUpdateImmunizationContactForApplication(ByVal ApplicationID As Integer, ByVal ImmunizationContactID As Integer) As Boolean
        
        ''' <summary>
        ''' Relates a pregnancy key to an application key. The names suggest an insert-or-update,
        ''' but that logic lives in the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdatePregnancy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdatePregnancyResponse")>  _
        Function AddOrUpdatePregnancy(ByVal ApplicationID As Integer, ByVal PregnancyID As Integer) As Boolean
        
        ''' <summary>
        ''' Two keys go in, one Boolean comes out. A fault, not False, signals a service exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateBloodworkCont"& _ 
            "actForApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateBloodworkCont"& _ 
            "actForApplicationResponse")>  _
        Function AddOrUpdateBloodworkContactForApplication(ByVal ApplicationID As Integer, ByVal BloodworkContactID As Integer) As Boolean
        
        ''' <summary>
        ''' Lead-test counterpart of the bloodwork link call, with identical parameter shapes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateLeadTestCont"& _ 
            "actForApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateLeadTestCont"& _ 
            "actForApplicationResponse")>  _
        Function AddOrUpdateLeadTestContactForApplication(ByVal ApplicationID As Integer, ByVal LeadTestContactID As Integer) As Boolean
        
        ''' <summary>
        ''' Relates an anthropometric contact key to an application key, with the same two-key,
        ''' Boolean-result shape as the neighbouring calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAnthropomet"& _ 
            "ricContactForApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAnthropomet"& _ 
            "ricContactForApplicationResponse")>  _
        Function AddOrUpdateAnthropometricContactForApplication(ByVal ApplicationID As Integer, ByVal AnthropometricContactID As Integer) As Boolean
        
        ''' <summary>
        ''' Takes ApplicationID and PregnancyOutcomeID. Unlike several neighbours, its name has no
        ''' ForApplication suffix, but it has the same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdatePregnancyOut"& _ 
            "come", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdatePregnancyOut"& _ 
            "comeResponse")>  _
        Function AddOrUpdatePregnancyOutcome(ByVal ApplicationID As Integer, ByVal PregnancyOutcomeID As Integer) As Boolean
        
        ''' <summary>
        ''' Social-contact link call. The key may refer to either social-contact subtype, since only
        ''' the Integer is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateSocialConta"& _ 
            "ctForApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateSocialConta"& _ 
            "ctForApplicationResponse")>  _
        Function AddOrUpdateSocialContactForApplication(ByVal ApplicationID As Integer, ByVal SocialContactID As Integer) As Boolean
        
        ''' <summary>
        ''' Dietary-contact link call with the same two-key shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateDietaryCont"& _ 
            "actForApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateDietaryCont"& _ 
            "actForApplicationResponse")>  _
        Function AddOrUpdateDietaryContactForApplication(ByVal ApplicationID As Integer, ByVal DietaryContactID As Integer) As Boolean
        
        ''' <summary>
        ''' Risk-contact link call with the same two-key shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateRiskContactF"& _ 
            "orApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateRiskContactF"& _ 
            "orApplicationResponse")>  _
        Function AddOrUpdateRiskContactForApplication(ByVal ApplicationID As Integer, ByVal RiskContactID As Integer) As Boolean
        
        ''' <summary>
        ''' Referral link call. Its name lacks ForApplication, but it still takes an ApplicationID
        ''' first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateReferralCont"& _ 
            "act", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateReferralCont"& _ 
            "actResponse")>  _
        Function AddOrUpdateReferralContact(ByVal ApplicationID As Integer, ByVal ReferralContactID As Integer) As Boolean
        
        ''' <summary>
        ''' All three objects go ByVal, so the returned Application is the only way to see what the
        ''' service built. Individual is a base type here, and the known types let a Woman or Child
        ''' be passed in its place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/StartNewApplicationForCh"& _ 
            "ild", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/StartNewApplicationForCh"& _ 
            "ildResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function StartNewApplicationForChild(ByVal NewApplication As Crossroads.Model.Application, ByVal Individual As Crossroads.Model.Individual, ByVal FamilyObj As Crossroads.Model.Family) As Crossroads.Model.Application
        
        ''' <summary>
        ''' Woman is declared directly, so it needs no known-type entry. WicCategoryID travels as a
        ''' separate required Integer alongside the objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/StartNewApplicationForWo"& _ 
            "man", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/StartNewApplicationForWo"& _ 
            "manResponse")>  _
        Function StartNewApplicationForWoman(ByVal NewApplication As Crossroads.Model.Application, ByVal Woman As Crossroads.Model.Woman, ByVal WicCategoryID As Integer, ByVal FamilyObj As Crossroads.Model.Family) As Crossroads.Model.Application
        
        ''' <summary>
        ''' Returns an AnthroContactSummary built by the service from an application key. The woman
        ''' variant returns the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildAnthroContactSum"& _ 
            "mary", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildAnthroContactSum"& _ 
            "maryResponse")>  _
        Function GetChildAnthroContactSummary(ByVal ApplicationID As Integer) As Crossroads.Model.AnthroContactSummary
        
        ''' <summary>
        ''' Three required keys: the application, a reason and the user who made the determination.
        ''' A Boolean reports the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateApplicationAsInEli"& _ 
            "gible", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateApplicationAsInEli"& _ 
            "gibleResponse")>  _
        Function UpdateApplicationAsInEligible(ByVal ApplicationID As Integer, ByVal InEligibilityReasonID As Integer, ByVal InEligibilityDeterminedByAppUserID As Integer) As Boolean
        
        ''' <summary>
        ''' Takes only an application key and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateApplicationAsExpir"& _ 
            "ed", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateApplicationAsExpir"& _ 
            "edResponse")>  _
        Function UpdateApplicationAsExpired(ByVal ApplicationID As Integer) As Boolean
        
        ''' <summary>
        ''' Same result type as GetChildAnthroContactSummary, so a caller must know which kind of
        ''' individual the application belongs to before choosing between the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanAnthroContactSum"& _ 
            "mary", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanAnthroContactSum"& _ 
            "maryResponse")>  _
        Function GetWomanAnthroContactSummary(ByVal ApplicationID As Integer) As Crossroads.Model.AnthroContactSummary
        
        ''' <summary>
        ''' Returns a BioChemicalContactSummary for an application key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBioChemicalContactSum"& _ 
            "mary", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBioChemicalContactSum"& _ 
            "maryResponse")>  _
        Function GetBioChemicalContactSummary(ByVal ApplicationID As Integer) As Crossroads.Model.BioChemicalContactSummary
        
        ''' <summary>
        ''' Returns a WomanHealthSummary. The child variant returns a different type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanHealthSummary", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanHealthSummaryResponse")>  _
        Function GetWomanHealthSummary(ByVal ApplicationID As Integer) As Crossroads.Model.WomanHealthSummary
        
        ''' <summary>
        ''' Returns a ChildHealthSummary for an application key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildHealthSummary", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildHealthSummaryResponse")>  _
        Function GetChildHealthSummary(ByVal ApplicationID As Integer) As Crossroads.Model.ChildHealthSummary
        
        ''' <summary>
        ''' IdentificationProofID is nullable, so Nothing is sent as nil and stays distinguishable
        ''' from 0. What the service does with nil is not shown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateIdentityDocument"& _ 
            "forApplication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateIdentityDocument"& _ 
            "forApplicationResponse")>  _
        Function UpdateIdentityDocumentforApplication(ByVal ApplicationID As Integer, ByVal IdentificationProofID As System.Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Same nullable pattern as the identity-document update, keyed by family instead of
        ''' application.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateResidenceProoffor"& _ 
            "Family", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateResidenceProoffor"& _ 
            "FamilyResponse")>  _
        Function UpdateResidenceProofforFamily(ByVal FamilyID As Integer, ByVal ResidenceProofID As System.Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' The whole Application travels ByVal, and only a Boolean returns. Any changes the service
        ''' makes to the application are not reflected in the caller's copy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateApplicationWithWI"& _ 
            "CCategoryChangeProcess", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateApplicationWithWI"& _ 
            "CCategoryChangeProcessResponse")>  _
        Function UpdateApplicationWithWICCategoryChangeProcess(ByVal Application As Crossroads.Model.Application) As Boolean
        
        ''' <summary>
        ''' Returns a WicStatus for an individual key. Its members are decided by the model type,
        ''' not here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualWICStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualWICStatusResponse")>  _
        Function GetIndividualWICStatus(ByVal IndividualID As Integer) As Crossroads.Model.WicStatus
        
        ''' <summary>
        ''' A blocking Sub whose proof ID is nullable, so a Nothing proof is sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdatePregnanyProofVerif"& _ 
            "ication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdatePregnanyProofVerif"& _ 
            "icationResponse")>  _
        Sub UpdatePregnanyProofVerification(ByVal IndividualID As Integer, ByVal ProofOfPregnancyID As System.Nullable(Of Integer))
        
        ''' <summary>
        ''' Takes an individual key and returns a Boolean. Callers see only that Boolean; any
        ''' records changed stay on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CheckAndMarkCertificati"& _ 
            "onAsFullForPresumptiveRF", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CheckAndMarkCertificati"& _ 
            "onAsFullForPresumptiveRFResponse")>  _
        Function CheckAndMarkCertificationAsFullForPresumptiveRF(ByVal IndividualID As Integer) As Boolean
        
        ''' <summary>
        ''' The reply is rebuilt as a Dictionary on the caller's side from key/value pairs. Keys are
        ''' unique, so a name can map to only one Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetApplicationContactSta"& _ 
            "tus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetApplicationContactSta"& _ 
            "tusResponse")>  _
        Function GetApplicationContactStatus(ByVal ApplicationID As Integer) As System.Collections.Generic.Dictionary(Of String, Integer)
        
        ''' <summary>
        ''' Returns every RiskContact the service selects for an individual, as an ordered list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllRiskContacts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllRiskContactsResponse")>  _
        Function GetAllRiskContacts(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RiskContact)
        
        ''' <summary>
        ''' Each tuple holds a RiskContact, two Dates and an Integer. The tuple items have no names,
        ''' so callers read them as Item1 to Item4 in that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskContactHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskContactHistoryResponse")>  _
        Function GetRiskContactHistory(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.RiskContact, Date, Date, Integer))
        
        ''' <summary>
        ''' Fetches a RiskContact by its own key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskContactByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskContactByIDResponse")>  _
        Function GetRiskContactByID(ByVal RiskContactID As Integer) As Crossroads.Model.RiskContact
        
        ''' <summary>
        ''' RiskContact and both ID lists are ByRef, so the caller's variables are replaced with the
        ''' versions in the reply. The caller should not hold references to the old objects and
        ''' expect them to change. The Integer result travels separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateRiskContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateRiskContactResponse")>  _
        Function AddOrUpdateRiskContact(ByRef RiskContact As Crossroads.Model.RiskContact, ByVal IndividualID As Integer, ByRef RiskContactDetailIDs As System.Collections.Generic.List(Of Integer), ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Returns RiskContactDetail items for an individual key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssignedRiskContactD"& _ 
            "etails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssignedRiskContactD"& _ 
            "etailsResponse")>  _
        Function GetAssignedRiskContactDetails(ByVal IndividualId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RiskContactDetail)
        
        ''' <summary>
        ''' The parameter is named RiskContactID, and that name goes on the wire. The reply is
        ''' declared Individual but may be a Woman or Child, because of the known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function GetIndividual(ByVal RiskContactID As Integer) As Crossroads.Model.Individual
        
        ''' <summary>
        ''' Returns Lookup.Operator rows. It has no parameters, so every caller receives the same
        ''' set at the time of the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetOperators", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetOperatorsResponse")>  _
        Function GetOperators() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.Operator)
        
        ''' <summary>
        ''' Returns AltitudeBloodWorkAdjustment lookups with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAltitudeBloodWorkAdjus"& _ 
            "tments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAltitudeBloodWorkAdjus"& _ 
            "tmentsResponse")>  _
        Function GetAltitudeBloodWorkAdjustments() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.AltitudeBloodWorkAdjustment)
        
        ''' <summary>
        ''' Returns RiskAgeCategory lookups with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskAgeCategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskAgeCategoriesResponse")>  _
        Function GetRiskAgeCategories() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.RiskAgeCategory)
        
        ''' <summary>
        ''' Returns FoodAgeCategory lookups with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFoodAgeCategories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFoodAgeCategoriesResponse")>  _
        Function GetFoodAgeCategories() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.FoodAgeCategory)
        
        ''' <summary>
        ''' Returns RiskThreshold items. This type lives in the main model namespace, not in Lookup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskThresholds", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskThresholdsResponse")>  _
        Function GetRiskThresholds() As System.Collections.Generic.List(Of Crossroads.Model.RiskThreshold)
        
        ''' <summary>
        ''' Returns RiskCode items. GetRiskCodesLatestUpdate returns a Date for the same set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskCodes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskCodesResponse")>  _
        Function GetRiskCodes() As System.Collections.Generic.List(Of Crossroads.Model.RiskCode)
        
        ''' <summary>
        ''' Four required values: a key, two flags and a type key. The two Booleans cannot be left
        ''' unset, so a caller changing only one must still send the current value of the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateRiskCodeAndRiskAs"& _ 
            "signmentType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateRiskCodeAndRiskAs"& _ 
            "signmentTypeResponse")>  _
        Function UpdateRiskCodeAndRiskAssignmentType(ByVal RiskCodeID As Integer, ByVal IsHighRisk As Boolean, ByVal IsActive As Boolean, ByVal TypeID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns RiskFactor items. GetRiskFactorsLatestUpdate is its Date companion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskFactors", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskFactorsResponse")>  _
        Function GetRiskFactors() As System.Collections.Generic.List(Of Crossroads.Model.RiskFactor)
        
        ''' <summary>
        ''' Returns RiskFactorAssignmentType lookups with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskFactorAssignment"& _ 
            "Types", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskFactorAssignment"& _ 
            "TypesResponse")>  _
        Function GetRiskFactorAssignmentTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.RiskFactorAssignmentType)
        
        ''' <summary>
        ''' Returns AnemiaCutOff lookups. GetAnemiaCutOffsLatestUpdate is its Date companion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAnemiaCutOffs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAnemiaCutOffsResponse")>  _
        Function GetAnemiaCutOffs() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.AnemiaCutOff)
        
        ''' <summary>
        ''' Returns RiskFactorDefault items with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskFactorDefaults", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskFactorDefaultsResponse")>  _
        Function GetRiskFactorDefaults() As System.Collections.Generic.List(Of Crossroads.Model.RiskFactorDefault)
        
        ''' <summary>
        ''' Returns WICElementThreshold items. GetWICElementThresholdsLatestUpdate is its Date
        ''' companion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWICElementThresholds", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWICElementThresholdsResponse")>  _
        Function GetWICElementThresholds() As System.Collections.Generic.List(Of Crossroads.Model.WICElementThreshold)
        
        ''' <summary>
        ''' Returns WICElementRangeValidation items. GetWICElementRangeValidationsLatestUpdate is
        ''' its Date companion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWICElementRangeVali"& _ 
            "dations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWICElementRangeVali"& _ 
            "dationsResponse")>  _
        Function GetWICElementRangeValidations() As System.Collections.Generic.List(Of Crossroads.Model.WICElementRangeValidation)
        
        ''' <summary>
        ''' A single Date for the element thresholds, which moves one value instead of the whole
        ''' list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWICElementThreshol"& _ 
            "dsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWICElementThreshol"& _ 
            "dsLatestUpdateResponse")>  _
        Function GetWICElementThresholdsLatestUpdate() As Date
        
        ''' <summary>
        ''' A single Date for the range validations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWICElementRangeVali"& _ 
            "dationsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWICElementRangeVali"& _ 
            "dationsLatestUpdateResponse")>  _
        Function GetWICElementRangeValidationsLatestUpdate() As Date
        
        ''' <summary>
        ''' A single Date for the risk factors.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskFactorsLatestUpd"& _ 
            "ate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskFactorsLatestUpd"& _ 
            "ateResponse")>  _
        Function GetRiskFactorsLatestUpdate() As Date
        
        ''' <summary>
        ''' A single Date for the risk codes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskCodesLatestUpdat"& _ 
            "e", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskCodesLatestUpdat"& _ 
            "eResponse")>  _
        Function GetRiskCodesLatestUpdate() As Date
        
        ''' <summary>
        ''' A single Date for the anemia cut-offs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAnemiaCutOffsLatestU"& _ 
            "pdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAnemiaCutOffsLatestU"& _ 
            "pdateResponse")>  _
        Function GetAnemiaCutOffsLatestUpdate() As Date
        
        ''' <summary>
        ''' A single Date for income eligibilities. The list itself comes from
        ''' GetCurrentIncomeEligibilities.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeEligibilities"& _ 
            "LatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeEligibilities"& _ 
            "LatestUpdateResponse")>  _
        Function GetIncomeEligibilitiesLatestUpdate() As Date
        
        ''' <summary>
        ''' A single Date for self-declared income ranges, paired with GetSelfDeclaredIncomeRanges.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSelfDeclaredIncomeR"& _ 
            "angesLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSelfDeclaredIncomeR"& _ 
            "angesLatestUpdateResponse")>  _
        Function GetSelfDeclaredIncomeRangesLatestUpdate() As Date
        
        ''' <summary>
        ''' A single Date for adjunct programs, paired with GetAdjunctPrograms.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctProgramsLates"& _ 
            "tUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctProgramsLates"& _ 
            "tUpdateResponse")>  _
        Function GetAdjunctProgramsLatestUpdate() As Date
        
        ''' <summary>
        ''' CertificationTermination goes ByVal, so the Integer result is the only value the caller
        ''' gets back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateCertificatio"& _ 
            "nTermination", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateCertificatio"& _ 
            "nTerminationResponse")>  _
        Function AddOrUpdateCertificationTermination(ByVal CertificationTermination As Crossroads.Model.CertificationTermination) As Integer
        
        ''' <summary>
        ''' Takes a certification key and returns one CertificationTermination.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationTermina"& _ 
            "tion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationTermina"& _ 
            "tionResponse")>  _
        Function GetCertificationTermination(ByVal CertificationID As Integer) As Crossroads.Model.CertificationTermination
        
        ''' <summary>
        ''' DeceasedDate is nullable, so Nothing is sent as nil. WicCategoryID is required and must
        ''' always be supplied with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateIndividualDecease"& _ 
            "dDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateIndividualDecease"& _ 
            "dDateResponse")>  _
        Function UpdateIndividualDeceasedDate(ByVal IndividualID As Integer, ByVal DeceasedDate As System.Nullable(Of Date), ByVal WicCategoryID As Integer) As Boolean
        
        ''' <summary>
        ''' A parameterless call returning a Boolean. The caller blocks for the whole run, up to the
        ''' binding's send timeout, after which the call fails on the caller's side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessCertification"& _ 
            "Batch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessCertification"& _ 
            "BatchResponse")>  _
        Function ProcessCertificationBatch() As Boolean
        
        ''' <summary>
        ''' A parameterless Boolean call that blocks until it completes or times out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessClinicNutrition"& _ 
            "Education", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessClinicNutrition"& _ 
            "EducationResponse")>  _
        Function ProcessClinicNutritionEducation() As Boolean
        
        ''' <summary>
        ''' A parameterless Boolean call. No input selects which clinics are processed; that choice
        ''' lies with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessClinicAutoDial"& _ 
            "er", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessClinicAutoDial"& _ 
            "erResponse")>  _
        Function ProcessClinicAutoDialer() As Boolean
        
        ''' <summary>
        ''' A parameterless Boolean call. Its result is the only feedback the caller receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessAutoEmailer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessAutoEmailerResponse")>  _
        Function ProcessAutoEmailer() As Boolean
        
        ''' <summary>
        ''' A parameterless Boolean call, the same shape as ProcessAutoEmailer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessAutoSMS", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessAutoSMSResponse")>  _
        Function ProcessAutoSMS() As Boolean
        
        ''' <summary>
        ''' A parameterless Boolean call that blocks until finished.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessClinicCheckOut", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessClinicCheckOutResponse")>  _
        Function ProcessClinicCheckOut() As Boolean
        
        ''' <summary>
        ''' A parameterless Boolean call. GetFile and FTP are separate operations, so a caller
        ''' wanting both makes two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessParticipantAndPr"& _ 
            "ogramCharacteristicsStudyFile", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessParticipantAndPr"& _ 
            "ogramCharacteristicsStudyFileResponse")>  _
        Function ProcessParticipantAndProgramCharacteristicsStudyFile() As Boolean
        
        ''' <summary>
        ''' A parameterless Boolean call. Since the file and FTP steps are separate calls, their
        ''' order is left to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessParticipantAndPr"& _ 
            "ogramCharacteristicsStudyFTP", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ProcessParticipantAndPr"& _ 
            "ogramCharacteristicsStudyFTPResponse")>  _
        Function ProcessParticipantAndProgramCharacteristicsStudyFTP() As Boolean
        
        ''' <summary>
        ''' Same pattern as SaveorUpdateCertificationSignature: the argument goes ByVal, so use the
        ''' returned Signature to see service-side values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveorUpdateSignature", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveorUpdateSignatureResponse")>  _
        Function SaveorUpdateSignature(ByVal signature As Crossroads.Model.Signature) As Crossroads.Model.Signature
        
        ''' <summary>
        ''' Returns all Signature items for a certification key as an ordered list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllSignaturesForCert"& _ 
            "ification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllSignaturesForCert"& _ 
            "ificationResponse")>  _
        Function GetAllSignaturesForCertification(ByVal CertificationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Signature)
        
        ''' <summary>
        ''' Fetches a Signature by key. The result is a new instance each time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSignaturebyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSignaturebyIdResponse")>  _
        Function GetSignaturebyId(ByVal signatureId As Integer) As Crossroads.Model.Signature
        
        ''' <summary>
        ''' Returns a Tuple of a Date and a String with unnamed items. Date cannot be Nothing, but
        ''' the tuple itself may be.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBloodWorkAuditDetail"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBloodWorkAuditDetail"& _ 
            "sResponse")>  _
        Function GetBloodWorkAuditDetails(ByVal IndividualID As Integer) As System.Tuple(Of Date, String)
        
        ''' <summary>
        ''' Same Tuple(Of Date, String) shape as the bloodwork audit, for lead tests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLeadTestAuditDetail"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLeadTestAuditDetail"& _ 
            "sResponse")>  _
        Function GetLeadTestAuditDetails(ByVal IndividualID As Integer) As System.Tuple(Of Date, String)
        
        ''' <summary>
        ''' Same tuple shape, for a woman's anthropometric data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanAnthropometric"& _ 
            "AuditDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanAnthropometric"& _ 
            "AuditDetailsResponse")>  _
        Function GetWomanAnthropometricAuditDetails(ByVal IndividualID As Integer) As System.Tuple(Of Date, String)
        
        ''' <summary>
        ''' Same tuple shape, for a child's. The operation name is part of the Action, so its
        ''' spelling must be kept exactly as the service has it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildAnthopometricAu"& _ 
            "ditDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildAnthopometricAu"& _ 
            "ditDetailsResponse")>  _
        Function GetChildAnthopometricAuditDetails(ByVal IndividualID As Integer) As System.Tuple(Of Date, String)
        
        ''' <summary>
        ''' Returns a Date for an individual. Like every Date result, it cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualApplicatio"& _ 
            "nTimeStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualApplicatio"& _ 
            "nTimeStampResponse")>  _
        Function GetIndividualApplicationTimeStamp(ByVal IndividualID As Integer) As Date
        
        ''' <summary>
        ''' Returns a Date tied to the individual's active certification. A Date value is returned
        ''' even when the service has no natural value to send.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualActiveCert"& _ 
            "ificationTimeStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualActiveCert"& _ 
            "ificationTimeStampResponse")>  _
        Function GetIndividualActiveCertificationTimeStamp(ByVal IndividualID As Integer) As Date
        
        ''' <summary>
        ''' Each ...TimeStamp call from here on takes one record key and returns one Date. This one
        ''' is for a DietaryContact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContactTimeS"& _ 
            "tamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContactTimeS"& _ 
            "tampResponse")>  _
        Function GetDietaryContactTimeStamp(ByVal DietaryContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a ChildSocialContact key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildSocialContactTim"& _ 
            "eStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildSocialContactTim"& _ 
            "eStampResponse")>  _
        Function GetChildSocialContactTimeStamp(ByVal SocialContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a WomanSocialContact key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanSocialContactT"& _ 
            "imeStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanSocialContactT"& _ 
            "imeStampResponse")>  _
        Function GetWomanSocialContactTimeStamp(ByVal SocialContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for an IncomeContact key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactTimeSta"& _ 
            "mp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactTimeSta"& _ 
            "mpResponse")>  _
        Function GetIncomeContactTimeStamp(ByVal IncomeContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a FamilyAssessmentContact key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentCont"& _ 
            "actTimeStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentCont"& _ 
            "actTimeStampResponse")>  _
        Function GetFamilyAssessmentContactTimeStamp(ByVal FamilyAssessmentContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a RiskContact key. Its Action ends with an empty joined literal, which
        ''' adds no text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskContactTimeStamp"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRiskContactTimeStamp"& _ 
            "Response")>  _
        Function GetRiskContactTimeStamp(ByVal RiskContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a BloodworkContact key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBloodworkContactTim"& _ 
            "eStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBloodworkContactTim"& _ 
            "eStampResponse")>  _
        Function GetBloodworkContactTimeStamp(ByVal BloodworkContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a LeadTestContact key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLeadTestContactTime"& _ 
            "Stamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLeadTestContactTime"& _ 
            "StampResponse")>  _
        Function GetLeadTestContactTimeStamp(ByVal LeadTestContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a child anthropometric contact key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildAnthroContactTi"& _ 
            "meStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildAnthroContactTi"& _ 
            "meStampResponse")>  _
        Function GetChildAnthroContactTimeStamp(ByVal AnthroContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a woman anthropometric contact key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanAnthroContactT"& _ 
            "imeStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanAnthroContactT"& _ 
            "imeStampResponse")>  _
        Function GetWomanAnthroContactTimeStamp(ByVal AnthroContactID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a Pregnancy key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyTimeStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyTimeStampResponse")>  _
        Function GetPregnancyTimeStamp(ByVal PregnancyID As Integer) As Date
        
        ''' <summary>
        ''' TimeStamp for a PregnancyOutcome key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomeTim"& _ 
            "eStamp", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomeTim"& _ 
            "eStampResponse")>  _
        Function GetPregnancyOutcomeTimeStamp(ByVal PregnancyOutcomeID As Integer) As Date
        
        ''' <summary>
        ''' A Date stamp for the plain HC table, separate from the WHO HC stamp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetHCToAgeStatisticsLate"& _ 
            "stUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetHCToAgeStatisticsLate"& _ 
            "stUpdateResponse")>  _
        Function GetHCToAgeStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' A Date stamp for BMI-to-age statistics, paired with GetBMIToAgeStatistics.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBMIToAgeStatisticsLa"& _ 
            "testUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBMIToAgeStatisticsLa"& _ 
            "testUpdateResponse")>  _
        Function GetBMIToAgeStatisticsLatestUpdate() As Date
        
        ''' <summary>
        ''' The list form of the by-family signature lookup. Its order is the order the service
        ''' sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllCertificationSign"& _ 
            "aturesbyfamilyId", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllCertificationSign"& _ 
            "aturesbyfamilyIdResponse")>  _
        Function GetAllCertificationSignaturesbyfamilyId(ByVal familyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CertificationSignature)
        
        ''' <summary>
        ''' The second argument is Crossroads.Model.WicCategory, a different type from the
        ''' Lookup.WICCategory that GetOrderedWICCategory returns, so values from one cannot be
        ''' passed as the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationsByIndi"& _ 
            "vidual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationsByIndi"& _ 
            "vidualResponse")>  _
        Function GetCertificationsByIndividual(ByVal individualId As Integer, ByVal wicCategory As Crossroads.Model.WicCategory) As System.Collections.Generic.List(Of Crossroads.Model.Certification)
        
        ''' <summary>
        ''' CertificationID is ByRef, so the caller's Integer is overwritten with the value in the
        ''' reply. The returned Application is a separate result, and the Certification argument
        ''' itself is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveCertification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SaveCertificationResponse")>  _
        Function SaveCertification(ByVal mCertification As Crossroads.Model.Certification, ByVal ApplicationID As Integer, ByRef CertificationID As Integer) As Crossroads.Model.Application
        
        ''' <summary>
        ''' Fetches a Certification by its own key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationByIDResponse")>  _
        Function GetCertificationByID(ByVal CertificationID As Integer) As Crossroads.Model.Certification
        
        ''' <summary>
        ''' Returns one Certification for an individual. Which one counts as active is decided by
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetActiveCertification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetActiveCertificationResponse")>  _
        Function GetActiveCertification(ByVal IndividualID As Integer) As Crossroads.Model.Certification
        
        ''' <summary>
        ''' Returns a CertificationDetail, a different type from the Certification that
        ''' GetActiveCertification returns for the same key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetActiveCertification"& _ 
            "Details", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetActiveCertification"& _ 
            "DetailsResponse")>  _
        Function GetActiveCertificationDetails(ByVal IndividualID As Integer) As Crossroads.Model.CertificationDetail
        
        ''' <summary>
        ''' The recent counterpart of GetActiveCertificationDetails, with the same result type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRecentCertification"& _ 
            "Details", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRecentCertification"& _ 
            "DetailsResponse")>  _
        Function GetRecentCertificationDetails(ByVal IndividualID As Integer) As Crossroads.Model.CertificationDetail
        
        ''' <summary>
        ''' The list form of the certification-detail lookups for one individual.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationDetails"& _ 
            "ListForIndividual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationDetails"& _ 
            "ListForIndividualResponse")>  _
        Function GetCertificationDetailsListForIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CertificationDetail)
        
        ''' <summary>
        ''' Two required keys go in, and one IndividualHeaderDetails comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualHeaderDeta"& _ 
            "ils", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualHeaderDeta"& _ 
            "ilsResponse")>  _
        Function GetIndividualHeaderDetails(ByVal IndividualID As Integer, ByVal FamilyID As Integer) As Crossroads.Model.IndividualHeaderDetails
        
        ''' <summary>
        ''' Each tuple pairs an individual key with a nullable Date, so a Date may be omitted per
        ''' entry. FamilyID applies to the whole list. The result is a list of header details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllIndividualsHeaderD"& _ 
            "etails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllIndividualsHeaderD"& _ 
            "etailsResponse")>  _
        Function GetAllIndividualsHeaderDetails(ByVal IndividualIDs As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Date))), ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.IndividualHeaderDetails)
        
        ''' <summary>
        ''' Returns one Certification. Its detail-typed counterpart is
        ''' GetRecentCertificationDetails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRecentCertification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetRecentCertificationResponse")>  _
        Function GetRecentCertification(ByVal IndividualID As Integer) As Crossroads.Model.Certification
        
        ''' <summary>
        ''' Returns a list of Certification items for one individual.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllPreviousCertifica"& _ 
            "tionsForIndividual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllPreviousCertifica"& _ 
            "tionsForIndividualResponse")>  _
        Function GetAllPreviousCertificationsForIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Certification)
        
        ''' <summary>
        ''' _BloodworkDueDetails is ByRef, so the caller's list variable is replaced by the one in
        ''' the reply. It acts as a second output next to the returned certifications.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetTemporaryCertificati"& _ 
            "onsByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetTemporaryCertificati"& _ 
            "onsByClinicIDResponse")>  _
        Function GetTemporaryCertificationsByClinicID(ByVal ClinicID As Integer, ByRef _BloodworkDueDetails As System.Collections.Generic.List(Of Crossroads.Model.BloodworkDueDetail)) As System.Collections.Generic.List(Of Crossroads.Model.Certification)
        
        ''' <summary>
        ''' Takes an individual key and returns a Boolean. The check is made by the service's own
        ''' notion of today, not the caller's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsCertifiedToday", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsCertifiedTodayResponse")>  _
        Function IsCertifiedToday(ByVal IndividualID As Integer) As Boolean
        
        ''' <summary>
        ''' A Boolean certification check with no date argument, so the service picks the point in
        ''' time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertified", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertifiedResponse")>  _
        Function IsIndividualCertified(ByVal IndividualID As Integer) As Boolean
        
        ''' <summary>
        ''' A Boolean combining two conditions in one round trip, instead of calling
        ''' IsIndividualCertified and IsIndividualOnWaitList separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertifiedAnd"& _ 
            "NotOnWaitlist", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertifiedAnd"& _ 
            "NotOnWaitlistResponse")>  _
        Function IsIndividualCertifiedAndNotOnWaitlist(ByVal IndividualID As Integer) As Boolean
        
        ''' <summary>
        ''' Both dates are required. The contract does not enforce that the start precedes the end,
        ''' so the caller must send them in the intended order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertifiedAny"& _ 
            "DayBetweenTheseDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertifiedAny"& _ 
            "DayBetweenTheseDatesResponse")>  _
        Function IsIndividualCertifiedAnyDayBetweenTheseDates(ByVal IndividualID As Integer, ByVal AsOfThisStartDate As Date, ByVal AsOfThisEndDate As Date) As Boolean
        
        ''' <summary>
        ''' Certification check at a single caller-supplied date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertifiedAsOf"& _ 
            "ThisDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertifiedAsOf"& _ 
            "ThisDateResponse")>  _
        Function IsIndividualCertifiedAsOfThisDate(ByVal IndividualID As Integer, ByVal AsOfThisDate As Date) As Boolean
        
        ''' <summary>
        ''' A Boolean check for temporary certification, keyed by individual.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualTemporarilyC"& _ 
            "ertified", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualTemporarilyC"& _ 
            "ertifiedResponse")>  _
        Function IsIndividualTemporarilyCertified(ByVal IndividualID As Integer) As Boolean
        
        ''' <summary>
        ''' A Boolean check that needs only an individual key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertifiedAtl"& _ 
            "eastOnce", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/IsIndividualCertifiedAtl"& _ 
            "eastOnceResponse")>  _
        Function IsIndividualCertifiedAtleastOnce(ByVal IndividualID As Integer) As Boolean
        
        ''' <summary>
        ''' A family-keyed Boolean. The foster variant is keyed by individual instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CheckCertificationForI"& _ 
            "DCardIssuance", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CheckCertificationForI"& _ 
            "DCardIssuanceResponse")>  _
        Function CheckCertificationForIDCardIssuance(ByVal FamilyID As Integer) As Boolean
        
        ''' <summary>
        ''' Individual-keyed counterpart of CheckCertificationForIDCardIssuance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CheckFosterCertificatio"& _ 
            "nForIDCardIssuance", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CheckFosterCertificatio"& _ 
            "nForIDCardIssuanceResponse")>  _
        Function CheckFosterCertificationForIDCardIssuance(ByVal IndividualID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns one IncomeContact for a family key. The foster variant uses an individual key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactByFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactByFamilyResponse")>  _
        Function GetIncomeContactByFamily(ByVal FamilyID As Integer) As Crossroads.Model.IncomeContact
        
        ''' <summary>
        ''' Returns one IncomeContact for an individual key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFosterIncomeContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFosterIncomeContactResponse")>  _
        Function GetFosterIncomeContact(ByVal IndividualID As Integer) As Crossroads.Model.IncomeContact
        
        ''' <summary>
        ''' Fetches an IncomeContact by its own key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactByIDResponse")>  _
        Function GetIncomeContactByID(ByVal IncomeContactID As Integer) As Crossroads.Model.IncomeContact
        
        ''' <summary>
        ''' Returns IncomeHistoryItem entries for an individual. The family form is
        ''' GetIncomeContactHistoryByFamily.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFosterIncomeContactH"& _ 
            "istory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFosterIncomeContactH"& _ 
            "istoryResponse")>  _
        Function GetFosterIncomeContactHistory(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.IncomeHistoryItem)
        
        ''' <summary>
        ''' Family-keyed income history list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactHistory"& _ 
            "ByFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactHistory"& _ 
            "ByFamilyResponse")>  _
        Function GetIncomeContactHistoryByFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.IncomeHistoryItem)
        
        ''' <summary>
        ''' Returns IncomeDetail items for one income contact. GetIncomeContactAllDetailsByID
        ''' fetches these together with adjunct details in one call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeDetailsResponse")>  _
        Function GetIncomeDetails(ByVal IncomeContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.IncomeDetail)
        
        ''' <summary>
        ''' Both lists are ByRef, so the caller's variables are replaced with the lists from the
        ''' reply. The Boolean result travels alongside them. Whatever the caller passed in is also
        ''' serialized into the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactAllDetai"& _ 
            "lsByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIncomeContactAllDetai"& _ 
            "lsByIDResponse")>  _
        Function GetIncomeContactAllDetailsByID(ByVal IncomeContactID As Integer, ByRef IncomeDetails As System.Collections.Generic.List(Of Crossroads.Model.IncomeDetail), ByRef AdjunctDetails As System.Collections.Generic.List(Of Crossroads.Model.AdjunctDetail)) As Boolean
        
        ''' <summary>
        ''' Four required values, including the certification key and its start date. Only a Boolean
        ''' comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AfterCertificationUpdat"& _ 
            "eWomanBreastFeedingorNonBFCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AfterCertificationUpdat"& _ 
            "eWomanBreastFeedingorNonBFCategoryResponse")>  _
        Function AfterCertificationUpdateWomanBreastFeedingorNonBFCategory(ByVal IndividualID As Integer, ByVal WicCategoryID As Integer, ByVal CurrentCertificationID As Integer, ByVal CurrentCertificationStartDate As Date) As Boolean
        
        ''' <summary>
        ''' IncomeContact goes ByVal, while the three ID lists are ByRef and come back replaced from
        ''' the reply. The Integer result is separate from those lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateIncomeConta"& _ 
            "ct", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateIncomeConta"& _ 
            "ctResponse")>  _
        Function AddOrUpdateIncomeContact(ByVal IncomeContact As Crossroads.Model.IncomeContact, ByVal FamilyID As Integer, ByRef IncomeDetailIDs As System.Collections.Generic.List(Of Integer), ByRef AdjunctDetailIDs As System.Collections.Generic.List(Of Integer), ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Returns IncomeEligibilityAmount items with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCurrentIncomeEligib"& _ 
            "ilities", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCurrentIncomeEligib"& _ 
            "ilitiesResponse")>  _
        Function GetCurrentIncomeEligibilities() As System.Collections.Generic.List(Of Crossroads.Model.IncomeEligibilityAmount)
        
        ''' <summary>
        ''' Returns SelfDeclaredIncomeRange items with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSelfDeclaredIncome"& _ 
            "Ranges", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetSelfDeclaredIncome"& _ 
            "RangesResponse")>  _
        Function GetSelfDeclaredIncomeRanges() As System.Collections.Generic.List(Of Crossroads.Model.SelfDeclaredIncomeRange)
        
        ''' <summary>
        ''' FosterIndividualID is nullable while the other keys are required. Each dictionary maps
        ''' String to String and is serialized as key/value pairs. A Nothing username is sent as
        ''' nil, not as an empty string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SendIncomeHL7MessageToP"& _ 
            "halcon", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SendIncomeHL7MessageToP"& _ 
            "halconResponse")>  _
        Function SendIncomeHL7MessageToPhalcon(ByVal FosterIndividualID As System.Nullable(Of Integer), ByVal FamilyId As Integer, ByVal username As String, ByVal ClinicID As Integer, ByVal IndividualPhalconIDAssociation As System.Collections.Generic.Dictionary(Of String, String), ByVal IndividualChrNumberAssociation As System.Collections.Generic.Dictionary(Of String, String)) As Boolean
        
        ''' <summary>
        ''' Returns AdjunctProgram items. GetAdjunctProgramByID fetches one of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctPrograms", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctProgramsResponse")>  _
        Function GetAdjunctPrograms() As System.Collections.Generic.List(Of Crossroads.Model.AdjunctProgram)
        
        ''' <summary>
        ''' Returns AdjunctDetail items for one income contact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctDetailsResponse")>  _
        Function GetAdjunctDetails(ByVal IncomeContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AdjunctDetail)
        
        ''' <summary>
        ''' Family-keyed AdjunctDetail list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctDetailsForAll"& _ 
            "IndividualsInFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctDetailsForAll"& _ 
            "IndividualsInFamilyResponse")>  _
        Function GetAdjunctDetailsForAllIndividualsInFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AdjunctDetail)
        
        ''' <summary>
        ''' Returns EDDHistory items for a pregnancy key, in the order the service sends them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetEDDHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetEDDHistoryResponse")>  _
        Function GetEDDHistory(ByVal PregnancyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.EDDHistory)
        
        ''' <summary>
        ''' A blocking Sub. The _EDD and LatestEDD dates are both required and become separate
        ''' request elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddEDDHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddEDDHistoryResponse")>  _
        Sub AddEDDHistory(ByVal _PregnancyID As Integer, ByVal _EDD As Date, ByVal LatestEDD As Date)
        
        ''' <summary>
        ''' FromDate is nullable and ToDate is not, so only the lower bound of the range can be left
        ''' open by sending Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBloodworkContacts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBloodworkContactsResponse")>  _
        Function GetBloodworkContacts(ByVal IndividualID As Integer, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.BloodworkContact)
        
        ''' <summary>
        ''' Returns BloodworkContact items for an individual with no date filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllBloodworkContact"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllBloodworkContact"& _ 
            "sResponse")>  _
        Function GetAllBloodworkContacts(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BloodworkContact)
        
        ''' <summary>
        ''' Returns LeadTestContact items for an individual with no date filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllLeadTestContacts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllLeadTestContactsResponse")>  _
        Function GetAllLeadTestContacts(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LeadTestContact)
        
        ''' <summary>
        ''' A single required BeforeDate bound. The date-range form is GetBloodworkContacts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPreviousBloodworkCo"& _ 
            "ntacts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPreviousBloodworkCo"& _ 
            "ntactsResponse")>  _
        Function GetPreviousBloodworkContacts(ByVal IndividualID As Integer, ByVal BeforeDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.BloodworkContact)
        
        ''' <summary>
        ''' Maps a biochemical contact key to its individual. The known types let the reply be a
        ''' Woman or a Child in place of the declared Individual.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualByBioChemic"& _ 
            "alContactID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualByBioChemic"& _ 
            "alContactIDResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function GetIndividualByBioChemicalContactID(ByVal BioChemicalContactID As Integer) As Crossroads.Model.Individual
        
        ''' <summary>
        ''' The contact object goes ByVal; only ScannedDocumentIDs is ByRef, so it is the one
        ''' argument the caller sees replaced after the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateBloodworkCo"& _ 
            "ntact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateBloodworkCo"& _ 
            "ntactResponse")>  _
        Function AddOrUpdateBloodworkContact(ByVal BloodworkContactObj As Crossroads.Model.BloodworkContact, ByVal IndividualID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Lead-test counterpart of AddOrUpdateBloodworkContact, with the same ByVal object and
        ''' ByRef ID list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateLeadTestCont"& _ 
            "act", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateLeadTestCont"& _ 
            "actResponse")>  _
        Function AddOrUpdateLeadTestContact(ByVal LeadTestContactObj As Crossroads.Model.LeadTestContact, ByVal IndividualID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Takes both an individual key and a contact key, so both must be supplied as Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetImmunizationContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetImmunizationContactResponse")>  _
        Function GetImmunizationContact(ByVal IndividualID As Integer, ByVal ContactID As Integer) As Crossroads.Model.ImmunizationContact
        
        ''' <summary>
        ''' Three inputs go ByVal, and ScannedDocumentIDs is ByRef and returns replaced. The Integer
        ''' result is separate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateImmunizatio"& _ 
            "nContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateImmunizatio"& _ 
            "nContactResponse")>  _
        Function AddOrUpdateImmunizationContact(ByVal ImmunizationContact As Crossroads.Model.ImmunizationContact, ByVal IndividualID As Integer, ByVal ApplicationID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' The Individual argument may be a Woman or Child, through the known types. The reply is a
        ''' tuple of two Strings with unnamed items, read as Item1 and Item2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CheckImmunizationStatus"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CheckImmunizationStatus"& _ 
            "Response")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function CheckImmunizationStatus(ByVal Individual As Crossroads.Model.Individual, ByVal LoggedInUser As String, ByVal ClinicID As Integer) As System.Tuple(Of String, String)
        
        ''' <summary>
        ''' Errormessage is ByRef, so the caller's String is overwritten from the reply and may
        ''' become Nothing. The history list is the main result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetImmunizationHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetImmunizationHistoryResponse")>  _
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function GetImmunizationHistory(ByVal Individual As Crossroads.Model.Individual, ByVal LoggedInUser As String, ByVal ClinicID As Integer, ByRef Errormessage As String) As System.Collections.Generic.List(Of Crossroads.Model.ImmunizationHistoryItem)
        
        ''' <summary>
        ''' Despite the general name, the object parameter is typed ChildSocialContact. The woman
        ''' form is AddOrUpdateWomanSocialContact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateSocialCon"& _ 
            "tact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateSocialCon"& _ 
            "tactResponse")>  _
        Function AddOrUpdateSocialContact(ByVal ChildSocialContactObj As Crossroads.Model.ChildSocialContact, ByVal IndividualID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' WomanSocialContact counterpart of AddOrUpdateSocialContact, with the same ByRef
        ''' ScannedDocumentIDs behaviour.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateWomanSocial"& _ 
            "Contact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateWomanSocial"& _ 
            "ContactResponse")>  _
        Function AddOrUpdateWomanSocialContact(ByVal WomanSocialContactObj As Crossroads.Model.WomanSocialContact, ByVal IndividualID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Returns WomanSocialContact items for the key named indId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanSocialContactHi"& _ 
            "story", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanSocialContactHi"& _ 
            "storyResponse")>  _
        Function GetWomanSocialContactHistory(ByVal indId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WomanSocialContact)
        
        ''' <summary>
        ''' Returns ChildSocialContact items for the key named indId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildSocialContactHi"& _ 
            "story", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildSocialContactHi"& _ 
            "storyResponse")>  _
        Function GetChildSocialContactHistory(ByVal indId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ChildSocialContact)
        
        ''' <summary>
        ''' Reverse lookup from a social-contact key to its Woman. The declared type is concrete, so
        ''' no known-type entry is needed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanBySocialConta"& _ 
            "ct", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanBySocialConta"& _ 
            "ctResponse")>  _
        Function GetWomanBySocialContact(ByVal WomanSocialContactID As Integer) As Crossroads.Model.Woman
        
        ''' <summary>
        ''' Reverse lookup from a social-contact key to its Child.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildBySocialConta"& _ 
            "ct", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildBySocialConta"& _ 
            "ctResponse")>  _
        Function GetChildBySocialContact(ByVal ChildSocialContactID As Integer) As Crossroads.Model.Child
        
        ''' <summary>
        ''' _AssessmentQuestion goes ByVal, and only the Integer result comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentQue"& _ 
            "stion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentQue"& _ 
            "stionResponse")>  _
        Function AddOrUpdateAssessmentQuestion(ByVal _AssessmentQuestion As Crossroads.Model.AssessmentQuestion) As Integer
        
        ''' <summary>
        ''' Sends a whole list of AssessmentQuestionModel items in one request and receives a single
        ''' Boolean, not per-item results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAllAssessmen"& _ 
            "tQuestions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAllAssessmen"& _ 
            "tQuestionsResponse")>  _
        Function AddOrUpdateAllAssessmentQuestions(ByVal _AssessmentQuestions As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionModel)) As Boolean
        
        ''' <summary>
        ''' Saves one AssessmentQuestionAnswer sent ByVal and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentQue"& _ 
            "stionAnswer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentQue"& _ 
            "stionAnswerResponse")>  _
        Function AddOrUpdateAssessmentQuestionAnswer(ByVal _AssessmentQuestionAnswer As Crossroads.Model.AssessmentQuestionAnswer) As Integer
        
        ''' <summary>
        ''' Both lists go ByVal in one request, so the caller's lists are not updated with any
        ''' service-assigned values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentQue"& _ 
            "stions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentQue"& _ 
            "stionsResponse")>  _
        Function AddOrUpdateAssessmentQuestions(ByVal _AssessmentQuestions As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestion), ByVal _AssessmentQuestionAnswer As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionAnswer)) As Boolean
        
        ''' <summary>
        ''' Sends a list of AssessmentAnswer ByVal and receives a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentAns"& _ 
            "wers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentAns"& _ 
            "wersResponse")>  _
        Function AddOrUpdateAssessmentAnswers(ByVal _AssessmentAnswer As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer)) As Boolean
        
        ''' <summary>
        ''' Returns every AssessmentAnswer the service selects, with no filter argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentAnswers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentAnswersResponse")>  _
        Function GetAssessmentAnswers() As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer)
        
        ''' <summary>
        ''' Returns AssessmentQuestionAnswer items with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllAssessmentQuestio"& _ 
            "nAnswers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllAssessmentQuestio"& _ 
            "nAnswersResponse")>  _
        Function GetAllAssessmentQuestionAnswers() As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionAnswer)
        
        ''' <summary>
        ''' Returns AssessmentQuestion items with no filter. GetAllActiveAssessmentQuestions is the
        ''' active-only form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllAssessmentQuestio"& _ 
            "ns", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllAssessmentQuestio"& _ 
            "nsResponse")>  _
        Function GetAllAssessmentQuestions() As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestion)
        
        ''' <summary>
        ''' WicCategoryID and DietaryAgeCategoryId are nullable, so either can be omitted, while
        ''' CtAssessmentQuestionTypeId must always be given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentQuestions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentQuestionsResponse")>  _
        Function GetAssessmentQuestions(ByVal WicCategoryID As System.Nullable(Of Integer), ByVal DietaryAgeCategoryId As System.Nullable(Of Integer), ByVal CtAssessmentQuestionTypeId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestion)
        
        ''' <summary>
        ''' A single Boolean flag selects the kind of module set. The result is a list of
        ''' AssessmentQuestionModel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllAssessementQuest"& _ 
            "ionModule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllAssessementQuest"& _ 
            "ionModuleResponse")>  _
        Function GetAllAssessementQuestionModule(ByVal IsVendorAssessment As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionModel)
        
        ''' <summary>
        ''' Returns the answers for one question key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentQuestionAn"& _ 
            "swersForQuestion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentQuestionAn"& _ 
            "swersForQuestionResponse")>  _
        Function GetAssessmentQuestionAnswersForQuestion(ByVal QuestionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionAnswer)
        
        ''' <summary>
        ''' Parameterless list of questions. Which questions count as active is decided by the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllActiveAssessmentQu"& _ 
            "estions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAllActiveAssessmentQu"& _ 
            "estionsResponse")>  _
        Function GetAllActiveAssessmentQuestions() As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestion)
        
        ''' <summary>
        ''' Returns AssessmentAnswer items for one dietary contact key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryAssessmentAnsw"& _ 
            "ers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryAssessmentAnsw"& _ 
            "ersResponse")>  _
        Function GetDietaryAssessmentAnswers(ByVal DietaryContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer)
        
        ''' <summary>
        ''' The contact and ApplicationID go ByVal, while both ID lists are ByRef and come back
        ''' replaced from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateDietaryCont"& _ 
            "act", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateDietaryCont"& _ 
            "actResponse")>  _
        Function AddOrUpdateDietaryContact(ByVal DietaryContact As Crossroads.Model.DietaryContact, ByVal ApplicationID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer), ByRef INPIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' AssessmentAnswers is ByRef and RemovedAssessmentAnswerIDs is ByVal, so the answers list
        ''' returns replaced while the removal list does not. Both scanned-document and INPIDs lists
        ''' also return replaced.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateDietaryCont"& _ 
            "actWithAssessmentAnswers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateDietaryCont"& _ 
            "actWithAssessmentAnswersResponse")>  _
        Function AddOrUpdateDietaryContactWithAssessmentAnswers(ByVal DietaryContact As Crossroads.Model.DietaryContact, ByRef AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer), ByVal RemovedAssessmentAnswerIDs As System.Collections.Generic.List(Of Integer), ByVal ApplicationID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer), ByRef INPIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Family-assessment counterpart of the dietary call. Only AssessmentAnswers is ByRef here,
        ''' and there are no document lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddorUpdateFamilyAssess"& _ 
            "mentContactWithAssessmentAnswers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddorUpdateFamilyAssess"& _ 
            "mentContactWithAssessmentAnswersResponse")>  _
        Function AddorUpdateFamilyAssessmentContactWithAssessmentAnswers(ByVal FamilyAssessmentContact As Crossroads.Model.FamilyAssessmentContact, ByRef AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer), ByVal RemovedAssessmentAnswerIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Saves one AssessmentAnswer sent ByVal and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentAns"& _ 
            "wer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAssessmentAns"& _ 
            "werResponse")>  _
        Function AddOrUpdateAssessmentAnswer(ByVal AssessmentAnswer As Crossroads.Model.AssessmentAnswer) As Integer
        
        ''' <summary>
        ''' A list of keys goes ByVal and a single Boolean comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteAssessmentAnswer"& _ 
            "s", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteAssessmentAnswer"& _ 
            "sResponse")>  _
        Function DeleteAssessmentAnswers(ByVal AssessmentAnswerIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' A list of question-answer keys goes ByVal and a Boolean returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteAssessmentQuestio"& _ 
            "nAnswers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteAssessmentQuestio"& _ 
            "nAnswersResponse")>  _
        Function DeleteAssessmentQuestionAnswers(ByVal AssessmentQuestionAnswerIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Returns one DietaryContact for the key named indId. GetDietaryContactHistory returns the
        ''' list form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContactByIndi"& _ 
            "vidualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContactByIndi"& _ 
            "vidualIDResponse")>  _
        Function GetDietaryContactByIndividualID(ByVal indId As Integer) As Crossroads.Model.DietaryContact
        
        ''' <summary>
        ''' Returns a list of DietaryContact items for the key named indId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContactHisto"& _ 
            "ry", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryContactHisto"& _ 
            "ryResponse")>  _
        Function GetDietaryContactHistory(ByVal indId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DietaryContact)
        
        ''' <summary>
        ''' Takes a required date of birth and returns one DietaryAgeCategory. The reference date it
        ''' is compared against belongs to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryAgeCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetDietaryAgeCategoryResponse")>  _
        Function GetDietaryAgeCategory(ByVal DateOfBirth As Date) As Crossroads.Model.Lookup.DietaryAgeCategory
        
        ''' <summary>
        ''' Fetches one AssessmentQuestion by key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentQuestion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentQuestionResponse")>  _
        Function GetAssessmentQuestion(ByVal AssessmentQuestionID As Integer) As Crossroads.Model.AssessmentQuestion
        
        ''' <summary>
        ''' Fetches one AssessmentQuestionAnswer by key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentQuestionAn"& _ 
            "swer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAssessmentQuestionAn"& _ 
            "swerResponse")>  _
        Function GetAssessmentQuestionAnswer(ByVal QuestionAnswerID As Integer) As Crossroads.Model.AssessmentQuestionAnswer
        
        ''' <summary>
        ''' A blocking Sub deleting by key, with a fault as its only failure signal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteBloodworkContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteBloodworkContactResponse")>  _
        Sub DeleteBloodworkContact(ByVal ID As Integer)
        
        ''' <summary>
        ''' Lead-test counterpart of DeleteBloodworkContact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteLeadTestContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteLeadTestContactResponse")>  _
        Sub DeleteLeadTestContact(ByVal ID As Integer)
        
        ''' <summary>
        ''' Three ID lists travel with the contact key as separate request elements. Each list is
        ''' sent as given, and a Nothing list is sent as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteIncomeContactByID"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteIncomeContactByID"& _ 
            "Response")>  _
        Sub DeleteIncomeContactByID(ByVal IncomeContactID As Integer, ByVal IncDetailIds As System.Collections.Generic.List(Of Integer), ByVal AdjDetailIds As System.Collections.Generic.List(Of Integer), ByVal ScanDocIds As System.Collections.Generic.List(Of Integer))
        
        ''' <summary>
        ''' Takes a certification key and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/EndCurrentCertificatio"& _ 
            "n", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/EndCurrentCertificatio"& _ 
            "nResponse")>  _
        Function EndCurrentCertification(ByVal CertificationID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns CertificationHistoryItem entries for an individual. Its Action ends with an
        ''' empty joined literal, which adds no text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationHistory"& _ 
            "", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationHistory"& _ 
            "Response")>  _
        Function GetCertificationHistory(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CertificationHistoryItem)
        
        ''' <summary>
        ''' Returns one CertificationHistoryItem keyed by certification, the same type the history
        ''' list holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationHistory"& _ 
            "ItemSummaryDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertificationHistory"& _ 
            "ItemSummaryDetailsResponse")>  _
        Function GetCertificationHistoryItemSummaryDetails(ByVal CertificationID As Integer) As Crossroads.Model.CertificationHistoryItem
        
        ''' <summary>
        ''' Fetches one AdjunctProgram by the key named programID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctProgramByI"& _ 
            "D", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAdjunctProgramByI"& _ 
            "DResponse")>  _
        Function GetAdjunctProgramByID(ByVal programID As Integer) As Crossroads.Model.AdjunctProgram
        
        ''' <summary>
        ''' Both dates and the clinic key list are required, though the list may be empty. The
        ''' result is FamilyAssessmentContact items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentCont"& _ 
            "actsByDateRangeAndClinicIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentCont"& _ 
            "actsByDateRangeAndClinicIDListResponse")>  _
        Function GetFamilyAssessmentContactsByDateRangeAndClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FamilyAssessmentContact)
        
        ''' <summary>
        ''' Same inputs as the family-assessment range query. It returns CertificationReport items
        ''' instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertifications"& _ 
            "AndIndividualsByDateRangeAndClinicIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetCertifications"& _ 
            "AndIndividualsByDateRangeAndClinicIDListResponse")>  _
        Function GetCertificationsAndIndividualsByDateRangeAndClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CertificationReport)
        
        ''' <summary>
        ''' Sends one AdjunctProgramVerificationCriteria and receives one
        ''' AdjunctProgramVerificationResponse. The reply type carries the result, not a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/VerifyExternalAdjunctPr"& _ 
            "ogramParticipation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/VerifyExternalAdjunctPr"& _ 
            "ogramParticipationResponse")>  _
        Function VerifyExternalAdjunctProgramParticipation(ByVal ProgramVerificationCriteria As Crossroads.Model.AdjunctProgramVerificationCriteria) As Crossroads.Model.AdjunctProgramVerificationResponse
        
        ''' <summary>
        ''' UpdatedEndDate and CertificationExtension are ByRef, so both are overwritten from the
        ''' reply, while the returned CertificationExtensionStatus is a separate value.
        ''' CertifyWithoutAppointment must always be stated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ExtendCertification", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/ExtendCertificationResponse")>  _
        Function ExtendCertification(ByVal CertificationID As Integer, ByVal CertifyWithoutAppointment As Boolean, ByRef UpdatedEndDate As Date, ByRef CertificationExtension As Crossroads.Model.CertificationExtension) As Crossroads.Model.CertificationExtensionStatus
        
        ''' <summary>
        ''' Returns one IndividualDetail for an individual key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetIndividualDetailResponse")>  _
        Function GetIndividualDetail(ByVal IndividualID As Integer) As Crossroads.Model.IndividualDetail
        
        ''' <summary>
        ''' A blocking Sub that sends the whole Certification ByVal. The caller receives no updated
        ''' copy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CompletePresumptiveAsse"& _ 
            "ssment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CompletePresumptiveAsse"& _ 
            "ssmentResponse")>  _
        Sub CompletePresumptiveAssessment(ByVal mCertification As Crossroads.Model.Certification)
        
        ''' <summary>
        ''' Boolean check keyed by woman.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/WasEverPresumptivelyCert"& _ 
            "ified", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/WasEverPresumptivelyCert"& _ 
            "ifiedResponse")>  _
        Function WasEverPresumptivelyCertified(ByVal WomanID As Integer) As Boolean
        
        ''' <summary>
        ''' FamilyAssessmentContact goes ByVal, and the Integer result is the only return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateFamilyAsses"& _ 
            "smentContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateFamilyAsses"& _ 
            "smentContactResponse")>  _
        Function AddOrUpdateFamilyAssessmentContact(ByVal FamilyAssessmentContact As Crossroads.Model.FamilyAssessmentContact) As Integer
        
        ''' <summary>
        ''' Returns AssessmentAnswer items for one family assessment contact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentAns"& _ 
            "wers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentAns"& _ 
            "wersResponse")>  _
        Function GetFamilyAssessmentAnswers(ByVal FamilyAssessmentContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer)
        
        ''' <summary>
        ''' Two inputs: a contact key and one AssessmentAnswer sent ByVal. The Integer result is the
        ''' only return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateFamilyAsses"& _ 
            "smentAnswer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateFamilyAsses"& _ 
            "smentAnswerResponse")>  _
        Function AddOrUpdateFamilyAssessmentAnswer(ByVal FamilyAssessmentContactID As Integer, ByVal AssessmentAnswer As Crossroads.Model.AssessmentAnswer) As Integer
        
        ''' <summary>
        ''' Returns one FamilyAssessmentContact for a family. GetFamilyAssessmentContactHistory
        ''' returns the list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentConta"& _ 
            "ctByFamilyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentConta"& _ 
            "ctByFamilyIDResponse")>  _
        Function GetFamilyAssessmentContactByFamilyID(ByVal FamilyID As Integer) As Crossroads.Model.FamilyAssessmentContact
        
        ''' <summary>
        ''' Family-keyed list of FamilyAssessmentContact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentCont"& _ 
            "actHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetFamilyAssessmentCont"& _ 
            "actHistoryResponse")>  _
        Function GetFamilyAssessmentContactHistory(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FamilyAssessmentContact)
        
        ''' <summary>
        ''' Despite the woman-oriented name, it takes a PregnancyID and returns a Length object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanLatestHeight", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWomanLatestHeightResponse")>  _
        Function GetWomanLatestHeight(ByVal PregnancyID As Integer) As Crossroads.Model.Length
        
        ''' <summary>
        ''' Takes a ChildID and a ChildAnthropometricContact ByVal. Only ScannedDocumentIDs is ByRef
        ''' and returns replaced.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAnthropomet"& _ 
            "ricContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateAnthropomet"& _ 
            "ricContactResponse")>  _
        Function AddOrUpdateAnthropometricContact(ByVal ChildID As Integer, ByVal Contact As Crossroads.Model.ChildAnthropometricContact, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Returns ChildAnthropometricContactHistoryItem entries for a child key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAnthropometricCont"& _ 
            "actHistoryForChild", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAnthropometricCont"& _ 
            "actHistoryForChildResponse")>  _
        Function GetAnthropometricContactHistoryForChild(ByVal ChildID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ChildAnthropometricContactHistoryItem)
        
        ''' <summary>
        ''' Returns WomanAnthropometricContactHistoryItem entries for a woman key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAnthropometricCont"& _ 
            "actHistoryForWoman", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetAnthropometricCont"& _ 
            "actHistoryForWomanResponse")>  _
        Function GetAnthropometricContactHistoryForWoman(ByVal WomanID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WomanAnthropometricContactHistoryItem)
        
        ''' <summary>
        ''' A blocking Sub removing by key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/RemoveAnthropometricCon"& _ 
            "tact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/RemoveAnthropometricCon"& _ 
            "tactResponse")>  _
        Sub RemoveAnthropometricContact(ByVal ID As Integer)
        
        ''' <summary>
        ''' Both arguments are ByRef, so the caller's contact object and ID list are replaced with
        ''' the versions in the reply; references held to the old contact do not see the updates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateWomanAnthro"& _ 
            "pometricContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/AddOrUpdateWomanAnthro"& _ 
            "pometricContactResponse")>  _
        Function AddOrUpdateWomanAnthropometricContact(ByRef WomanAnthroprometricContact As Crossroads.Model.WomanAnthropometricContact, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Weight is sent as a Decimal in grams, so a caller holding kilograms must multiply by
        ''' 1000 first, for example 3.25 kg becomes 3250.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateWomanAnthropomet"& _ 
            "ricContactWeight", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateWomanAnthropomet"& _ 
            "ricContactWeightResponse")>  _
        Sub UpdateWomanAnthropometricContactWeight(ByVal AnthropometricContactID As Integer, ByVal TotalWeightInGrams As Decimal)
        
        ''' <summary>
        ''' A blocking Sub deleting a history item by key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteAnthropometricCon"& _ 
            "tactHistoryItem", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeleteAnthropometricCon"& _ 
            "tactHistoryItemResponse")>  _
        Sub DeleteAnthropometricContactHistoryItem(ByVal ID As Integer)
        
        ''' <summary>
        ''' Two required values, a woman key and a measurement date, return one Pregnancy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyByWomanIdAn"& _ 
            "dMeasurementDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyByWomanIdAn"& _ 
            "dMeasurementDateResponse")>  _
        Function GetPregnancyByWomanIdAndMeasurementDate(ByVal WomanID As Integer, ByVal MeasurementDate As Date) As Crossroads.Model.Pregnancy
        
        ''' <summary>
        ''' Returns the full WeightToAge list. The Date companion lets a caller check for changes
        ''' without moving all the rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToAgeStatisti"& _ 
            "cs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToAgeStatisti"& _ 
            "csResponse")>  _
        Function GetWeightToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WeightToAge)
        
        ''' <summary>
        ''' Returns the WHO weight-to-age rows as WHOWeightToAge, a separate type from WeightToAge.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOWeightToAgeStatist"& _ 
            "ics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOWeightToAgeStatist"& _ 
            "icsResponse")>  _
        Function GetWHOWeightToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WHOWeightToAge)
        
        ''' <summary>
        ''' Returns WeightToGestation rows with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToGestationSta"& _ 
            "tistics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToGestationSta"& _ 
            "tisticsResponse")>  _
        Function GetWeightToGestationStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WeightToGestation)
        
        ''' <summary>
        ''' Returns LengthToAge rows with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLengthToAgeStatisti"& _ 
            "cs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetLengthToAgeStatisti"& _ 
            "csResponse")>  _
        Function GetLengthToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.LengthToAge)
        
        ''' <summary>
        ''' Returns WHOLengthToAge rows with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOLengthToAgeStati"& _ 
            "stics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOLengthToAgeStati"& _ 
            "sticsResponse")>  _
        Function GetWHOLengthToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WHOLengthToAge)
        
        ''' <summary>
        ''' Returns StatureToAge rows with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetStatureToAgeStatisti"& _ 
            "cs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetStatureToAgeStatisti"& _ 
            "csResponse")>  _
        Function GetStatureToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.StatureToAge)
        
        ''' <summary>
        ''' Returns WeightToStature rows with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToStatureStati"& _ 
            "stics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToStatureStati"& _ 
            "sticsResponse")>  _
        Function GetWeightToStatureStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WeightToStature)
        
        ''' <summary>
        ''' Returns WeightToLength rows with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToLengthStatis"& _ 
            "tics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWeightToLengthStatis"& _ 
            "ticsResponse")>  _
        Function GetWeightToLengthStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WeightToLength)
        
        ''' <summary>
        ''' Returns WHOWeightToLength rows with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOWeightToLengthSta"& _ 
            "tistics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOWeightToLengthSta"& _ 
            "tisticsResponse")>  _
        Function GetWHOWeightToLengthStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WHOWeightToLength)
        
        ''' <summary>
        ''' Returns HCToAge rows with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetHCToAgeStatistics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetHCToAgeStatisticsResponse")>  _
        Function GetHCToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.HCToAge)
        
        ''' <summary>
        ''' Returns WHOHCToAge rows with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOHCToAgeStatistics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetWHOHCToAgeStatisticsResponse")>  _
        Function GetWHOHCToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WHOHCToAge)
        
        ''' <summary>
        ''' Returns BMIToAge rows. GetBMIToAgeStatisticsLatestUpdate is its Date companion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBMIToAgeStatistics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetBMIToAgeStatisticsResponse")>  _
        Function GetBMIToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.BMIToAge)
        
        ''' <summary>
        ''' Maps a pregnancy outcome key to a Child.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChild", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetChildResponse")>  _
        Function GetChild(ByVal PregnancyOutcomeID As Integer) As Crossroads.Model.Child
        
        ''' <summary>
        ''' Fetches a PregnancyOutcome by its own key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomeByI"& _ 
            "D", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomeByI"& _ 
            "DResponse")>  _
        Function GetPregnancyOutcomeByID(ByVal PregnancyOutcomeID As Integer) As Crossroads.Model.PregnancyOutcome
        
        ''' <summary>
        ''' Returns the list of outcomes for one pregnancy key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomesByP"& _ 
            "regnancyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyOutcomesByP"& _ 
            "regnancyIDResponse")>  _
        Function GetPregnancyOutcomesByPregnancyID(ByVal PregnancyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PregnancyOutcome)
        
        ''' <summary>
        ''' Takes a pregnancy outcome key and returns the Pregnancy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancy", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetPregnancyResponse")>  _
        Function GetPregnancy(ByVal PregnancyOutcomeID As Integer) As Crossroads.Model.Pregnancy
        
        ''' <summary>
        ''' A blocking Sub deleting by pregnancy key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeletePregnancyFromHist"& _ 
            "ory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/DeletePregnancyFromHist"& _ 
            "oryResponse")>  _
        Sub DeletePregnancyFromHistory(ByVal PregnancyID As Integer)
        
        ''' <summary>
        ''' Creates from two keys and returns the new PregnancyOutcome as a fresh instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CreatePregnancyOutcome", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/CreatePregnancyOutcomeResponse")>  _
        Function CreatePregnancyOutcome(ByVal PregnancyBirthResultID As Integer, ByVal ChildID As Integer) As Crossroads.Model.PregnancyOutcome
        
        ''' <summary>
        ''' A blocking Sub that sends the outcome ByVal. The caller's copy is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdatePregnancyOutcome", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdatePregnancyOutcomeResponse")>  _
        Sub UpdatePregnancyOutcome(ByVal PregnancyOutcome As Crossroads.Model.PregnancyOutcome)
        
        ''' <summary>
        ''' Sends the outcome ByVal and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SavePregnancyOutcome", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/SavePregnancyOutcomeResponse")>  _
        Function SavePregnancyOutcome(ByVal PregnancyOutcome As Crossroads.Model.PregnancyOutcome) As Integer
        
        ''' <summary>
        ''' Takes a participant key and a date and returns a Date, which may differ from the one
        ''' sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdatePregnancyEDD", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdatePregnancyEDDResponse")>  _
        Function UpdatePregnancyEDD(ByVal ParticipantId As Integer, ByVal LatestEDD As Date) As Date
        
        ''' <summary>
        ''' Fetches one UpdateDataItemAudit by key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetUpdateDataItemAudit"& _ 
            "ByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetUpdateDataItemAudit"& _ 
            "ByIDResponse")>  _
        Function GetUpdateDataItemAuditByID(ByVal ID As Integer) As Crossroads.Model.UpdateDataItemAudit
        
        ''' <summary>
        ''' Returns UpdateDataItemAudit entries for the key named ParticipantID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetUpdateDataItemAudit"& _ 
            "sByIndividualID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/GetUpdateDataItemAudit"& _ 
            "sByIndividualIDResponse")>  _
        Function GetUpdateDataItemAuditsByIndividualID(ByVal ParticipantID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpdateDataItemAudit)
        
        ''' <summary>
        ''' The request and response types are not qualified with the model namespace, so they
        ''' resolve from the enclosing namespace. The whole input travels as one request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateDataItem", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICertificationDataService/UpdateDataItemResponse")>  _
        Function UpdateDataItem(ByVal Request As UpdateDataItemRequest) As UpdateDataItemResponse
        
    End Interface
    
End Namespace
