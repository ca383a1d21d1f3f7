' Declares the WCF contract for the appointment data service, with operations that exchange
' Crossroads.Model objects, ID lists, dates and flags. A caller gets a channel or client typed to
' this interface, and each method call becomes one SOAP request-reply exchange. The request
' carries the operation's Action string, and the reply carries its ReplyAction. The serialized
' reply becomes the return value and, where a parameter is ByRef, also replaces the caller's
' argument. The contract sets no session, initiating or terminating operations, so nothing here
' forces an order of calls or keeps state between them. Several search operations share the
' AppointmentSearchCriteriaBase parameter and list the same eight known criteria types.
Namespace AppointmentDataService
    
    ''' <summary>
    ''' Client endpoint configuration finds this contract through ConfigurationName, so that string
    ''' must match the contract attribute of the endpoint element exactly, whatever the project's
    ''' root namespace is. The Namespace value qualifies the XML element names and prefixes every
    ''' Action below. The GeneratedCode attribute marks the interface as emitted by the ServiceModel
    ''' tooling, so hand edits can be overwritten if the reference is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="AppointmentDataService.IAppointmentDataService")>  _
    Public Interface IAppointmentDataService
        
        ''' <summary>
        ''' Takes one individual ID and returns one Boolean. Every Action in this interface follows
        ''' the same pattern: the contract namespace, then "/IAppointmentDataService/", then the
        ''' operation name. The ReplyAction appends "Response" to that, so this one ends in
        ''' "IsIndividualNeedsNutritionEducationIndividualAppointmentResponse". Both strings must
        ''' match the service exactly or the message is not dispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/IsIndividualNeedsNutritionEducationIndividualAppointment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/IsIndividualNeedsNutritionEducationIndividualAppointmentResponse")>  _
        Function IsIndividualNeedsNutritionEducationIndividualAppointment(ByVal IndividualID As Integer) As Boolean
        
        ''' <summary>
        ''' The ID list is serialized as an integer array. Nothing is sent as a nil element and an
        ''' empty list as an empty array, so the service sees these as two different inputs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarSlots", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarSlotsResponse")>  _
        Function GetMasterCalendarSlots(ByVal SlotIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarSlot)
        
        ''' <summary>
        ''' Both arguments are serialized into the request on their own, and neither is ByRef. Any
        ''' change the service makes to Slot or to the day object never comes back to the caller,
        ''' who gets only the returned slot list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetConflictingMasterCalendarSlots", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetConflictingMasterCalendarSlotsResponse")>  _
        Function GetConflictingMasterCalendarSlots(ByVal Slot As Crossroads.Model.MasterCalendarSlot, ByVal MasterCalendarData As Crossroads.Model.MasterCalendarDay) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarSlot)
        
        ''' <summary>
        ''' The criteria object is passed ByVal, so anything the service sets on it while saving
        ''' stays on the service side. The only value that comes back is the Integer result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAppUserCalendarCriteriaInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAppUserCalendarCriteriaInformationResponse")>  _
        Function SaveAppUserCalendarCriteriaInformation(ByVal AppUserCalendarCriteria As Crossroads.Model.AppUserCalendarCriteria) As Integer
        
        ''' <summary>
        ''' The whole detail list travels in one request, and a single Integer comes back for the
        ''' whole batch, not one value per item.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAppUserCalendarCriteriaDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAppUserCalendarCriteriaDetailResponse")>  _
        Function SaveAppUserCalendarCriteriaDetail(ByVal AppUserCalendarCriteriaDetails As System.Collections.Generic.List(Of Crossroads.Model.AppUserCalendarCriteriaDetail)) As Integer
        
        ''' <summary>
        ''' Takes the full criteria object rather than an ID, so its whole object graph is
        ''' serialized into the request. That makes it heavier than the ID-based
        ''' DeleteAppUserCalendarCriteriaByAppUserID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteAppUserCalendarCriteriaDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteAppUserCalendarCriteriaDetailsResponse")>  _
        Function DeleteAppUserCalendarCriteriaDetails(ByVal AppUserCalendarCriteria As Crossroads.Model.AppUserCalendarCriteria) As Integer
        
        ''' <summary>
        ''' The known-type entry lets a WICStaff object appear in this operation's request or reply
        ''' where a declared base type is expected. Without an entry like this, the serializer
        ''' rejects such an instance at call time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppUserCalendarCriteria", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppUserCalendarCriteriaResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICStaff))>  _
        Function GetAppUserCalendarCriteria(ByVal AppUser As Crossroads.Model.AppUser, ByVal ClinicID As Integer) As Crossroads.Model.AppUserCalendarCriteria
        
        ''' <summary>
        ''' Both arguments are plain Integers, so swapping AppUserID and ClinicID still compiles but
        ''' sends the wrong values. Parameter names also become element names on the wire, so they
        ''' must stay in step with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteAppUserCalendarCriteriaByAppUserID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteAppUserCalendarCriteriaByAppUserIDResponse")>  _
        Function DeleteAppUserCalendarCriteriaByAppUserID(ByVal AppUserID As Integer, ByVal ClinicID As Integer) As Integer
        
        ''' <summary>
        ''' Takes no arguments, so the request body holds only the operation wrapper. The caller
        ''' learns only a Boolean, and the target of the call is decided entirely on the receiving
        ''' side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CleanupMasterCalendarSlots", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CleanupMasterCalendarSlotsResponse")>  _
        Function CleanupMasterCalendarSlots() As Boolean
        
        ''' <summary>
        ''' Declares the concrete NutritionEducationClassSearchCriteria type and lists no
        ''' operation-level known types. DefaultNutritionalEducationClassSearch is the variant
        ''' declared with the base criteria type and a known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SearchNutritionEducationClassAvailability", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SearchNutritionEducationClassAvailabilityResponse")>  _
        Function SearchNutritionEducationClassAvailability(ByVal SearchFilter As Crossroads.Model.NutritionEducationClassSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass)
        
        ''' <summary>
        ''' Uses the same criteria type as SearchNutritionEducationClassAvailability, plus a family
        ''' ID. The leading underscore in _FamilyID is part of the parameter name and so part of the
        ''' element name the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SearchOnlineNutritionEducationClassAvailability", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SearchOnlineNutritionEducationClassAvailabilityResponse")>  _
        Function SearchOnlineNutritionEducationClassAvailability(ByVal SearchFilter As Crossroads.Model.NutritionEducationClassSearchCriteria, ByVal _FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass)
        
        ''' <summary>
        ''' The reply is a plain integer list. An empty list and Nothing are distinct on the wire,
        ''' so a caller that iterates the result needs to handle both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClassWICCategoryByClassID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClassWICCategoryByClassIDResponse")>  _
        Function GetNutritionEducationClassWICCategoryByClassID(ByVal _ClassID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Declared with the base criteria type, so the serializer accepts only the eight listed
        ''' criteria classes here. Passing any other derived criteria class fails with a
        ''' serialization error at call time, not at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DefaultNutritionalEducationClassSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DefaultNutritionalEducationClassSearchResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AppointmentAvailabilitySearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastNutritionEducationClassSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NutritionEducationClassSearchCriteria))>  _
        Function DefaultNutritionalEducationClassSearch(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass)
        
        ''' <summary>
        ''' Returns one NutritionEducationClass. If the service sends no object, the reply carries
        ''' nil and the caller receives Nothing, so check the result before using it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClassByClassID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClassByClassIDResponse")>  _
        Function GetNutritionEducationClassByClassID(ByVal _ClassID As Integer) As Crossroads.Model.NutritionEducationClass
        
        ''' <summary>
        ''' Sends two Integers and gets a whole NutritionEducationClass back. The returned object is
        ''' a new deserialized instance, so a copy the caller already holds shows the result only if
        ''' it is replaced with this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/UpdateNutritionEducationClass", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/UpdateNutritionEducationClassResponse")>  _
        Function UpdateNutritionEducationClass(ByVal NutritionEducationClassID As Integer, ByVal ctNutritionEducationClassModeID As Integer) As Crossroads.Model.NutritionEducationClass
        
        ''' <summary>
        ''' Uses the same eight known types as DefaultNutritionalEducationClassSearch. Known-type
        ''' lists are set per operation, so a new criteria subclass has to be added to each of these
        ''' attribute lists, not just to one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DefaultStaffEventSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DefaultStaffEventSearchResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AppointmentAvailabilitySearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastNutritionEducationClassSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NutritionEducationClassSearchCriteria))>  _
        Function DefaultStaffEventSearch(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent)
        
        ''' <summary>
        ''' Takes the concrete vendor-training criteria type and returns StaffEvent objects. That is
        ''' the same element type DefaultStaffEventSearch returns, so results of both can go through
        ''' the same StaffEvent handling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/VendorTrainingAppointmentSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/VendorTrainingAppointmentSearchResponse")>  _
        Function VendorTrainingAppointmentSearch(ByVal SearchCriteria As Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent)
        
        ''' <summary>
        ''' Declares the concrete ScheduledStaffEventSearchCriteria and lists no known types of its
        ''' own. The declared class is therefore the shape the serializer expects for the argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/StaffEventSearchByLocation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/StaffEventSearchByLocationResponse")>  _
        Function StaffEventSearchByLocation(ByVal SearchFilter As Crossroads.Model.ScheduledStaffEventSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent)
        
        ''' <summary>
        ''' Same shape as VendorTrainingAppointmentSearch except for the criteria class. The
        ''' distinct Action string is what tells the service which search to run, even though both
        ''' return StaffEvent lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/StaffTrainingAppointmentSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/StaffTrainingAppointmentSearchResponse")>  _
        Function StaffTrainingAppointmentSearch(ByVal SearchCriteria As Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent)
        
        ''' <summary>
        ''' The link object is sent ByVal and one Integer comes back. Values the service assigns to
        ''' the sent object do not reach the caller's instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateStaffEventScannedDocument", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateStaffEventScannedDocumentResponse")>  _
        Function AddOrUpdateStaffEventScannedDocument(ByVal ScannedDocument As Crossroads.Model.StaffEventToScannedDocument) As Integer
        
        ''' <summary>
        ''' One request carries every attendee in the list, and one Boolean answers for the whole
        ''' batch. A False result does not say which item was affected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveOrUpdateNutritionEducationClassAttendee", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveOrUpdateNutritionEducationClassAttendeeResponse")>  _
        Function SaveOrUpdateNutritionEducationClassAttendee(ByVal NutritionEducationClassAttendees As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClassAttendee)) As Boolean
        
        ''' <summary>
        ''' Has exactly the same signature as GetNutritionEducationClassByClassID, differing only in
        ''' name and Action. Calling the wrong one still compiles but reaches a different operation
        ''' on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClass", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClassResponse")>  _
        Function GetNutritionEducationClass(ByVal NutritionEducationClassID As Integer) As Crossroads.Model.NutritionEducationClass
        
        ''' <summary>
        ''' NutritionEducationClassID is nullable, so Nothing is sent as a nil element rather than
        ''' as zero. The service can therefore tell "no class given" from class ID 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelNutritionEducationClassForFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelNutritionEducationClassForFamilyResponse")>  _
        Function CancelNutritionEducationClassForFamily(ByVal FamilyID As Integer, ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal NutritionEducationClassID As System.Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' The result is a non-nullable Integer, so "no booked class" cannot come back as Nothing.
        ''' Any such case has to be encoded as some integer value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetBookedNutritionEducationClassIDForAttendeeByTopicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetBookedNutritionEducationClassIDForAttendeeByTopicIDResponse")>  _
        Function GetBookedNutritionEducationClassIDForAttendeeByTopicID(ByVal _TopicID As Integer, ByVal _IndividualID As Integer) As Integer
        
        ''' <summary>
        ''' Takes only a family ID and returns a Boolean. It is the single-answer counterpart of
        ''' NutritionEducationClassScheduledForFamilyClinic, which returns the class IDs themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/IsNutritionEducationClassScheduledForFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/IsNutritionEducationClassScheduledForFamilyResponse")>  _
        Function IsNutritionEducationClassScheduledForFamily(ByVal FamilyID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns a List(Of Integer), the same type that
        ''' CancelNutritionEducationClassForFamilyClinic takes as ClassIDs. A result from here can
        ''' be passed straight into that call for the same FamilyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/NutritionEducationClassScheduledForFamilyClinic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/NutritionEducationClassScheduledForFamilyClinicResponse")>  _
        Function NutritionEducationClassScheduledForFamilyClinic(ByVal FamilyID As Integer, ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Takes a family ID and a list of class IDs and reports one Boolean for the whole list.
        ''' Sending Nothing and sending an empty list reach the service as different inputs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelNutritionEducationClassForFamilyClinic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelNutritionEducationClassForFamilyClinicResponse")>  _
        Function CancelNutritionEducationClassForFamilyClinic(ByVal FamilyID As Integer, ByVal ClassIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Date values are serialized together with their DateTimeKind. A Local value carries the
        ''' client's UTC offset and can be shifted on the receiving side, so keep StartDate and
        ''' EndDate in a consistent kind so day boundaries do not move.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/NutritionEducationClassTotalAttendanceByClinicIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/NutritionEducationClassTotalAttendanceByClinicIDListResponse")>  _
        Function NutritionEducationClassTotalAttendanceByClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClassAttendee)
        
        ''' <summary>
        ''' RescheduleAppointmentPrintFields is ByRef, so the caller's list is sent in the request
        ''' and then replaced by the list from the reply. Any other reference to the original list
        ''' does not see the new contents. Each returned Tuple pairs two Appointment objects as
        ''' Item1 and Item2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetFirstAvailabilityForRescheduleAppointmentsInMass", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetFirstAvailabilityForRescheduleAppointmentsInMassResponse")>  _
        Function GetFirstAvailabilityForRescheduleAppointmentsInMass(ByVal ClinicID As Integer, ByVal SelectedDate As Date, ByVal UseSameWICStaff As Boolean, ByVal AppointmentIDs As System.Collections.Generic.List(Of Integer), ByRef RescheduleAppointmentPrintFields As System.Collections.Generic.List(Of Crossroads.Model.RescheduleAppointmentPrintField)) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.Appointment, Crossroads.Model.Appointment))
        
        ''' <summary>
        ''' Fetches one MasterCalendarDay by integer ID. The reply is a fresh deserialized object
        ''' graph, and nothing ties it to other day objects the caller already holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayByIDResponse")>  _
        Function GetMasterCalendarDayByID(ByVal ID As Integer) As Crossroads.Model.MasterCalendarDay
        
        ''' <summary>
        ''' Both arguments are Integers, so argument order is the only thing that tells the
        ''' appointment ID from the comment thread ID. Swapping them compiles without complaint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateCommentThreadIDOnAppointment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateCommentThreadIDOnAppointmentResponse")>  _
        Function AddOrUpdateCommentThreadIDOnAppointment(ByVal AppointmentID As Integer, ByVal CommentThreadID As Integer) As Boolean
        
        ''' <summary>
        ''' The parameter is spelled ClinicId, not ClinicID as elsewhere. XML element names are
        ''' case-sensitive, so this spelling must match what the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPendingList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPendingListResponse")>  _
        Function GetPendingList(ByVal ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PendingList)
        
        ''' <summary>
        ''' Takes full PendingList objects rather than IDs, so every item's data is serialized into
        ''' the request. One Boolean answers for the whole list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeletePendingList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeletePendingListResponse")>  _
        Function DeletePendingList(ByVal PendingListToDelete As System.Collections.Generic.List(Of Crossroads.Model.PendingList)) As Boolean
        
        ''' <summary>
        ''' Sends one PendingList ByVal and returns only a Boolean. Changes the service makes to the
        ''' object do not flow back to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SavePendingListOutofOrderSelection", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SavePendingListOutofOrderSelectionResponse")>  _
        Function SavePendingListOutofOrderSelection(ByVal PendingList As Crossroads.Model.PendingList) As Boolean
        
        ''' <summary>
        ''' The single-item form of AddOrUpdatePendingLists. It returns one Integer per call, so
        ''' saving many items this way costs one round trip each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateToPendingList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateToPendingListResponse")>  _
        Function AddOrUpdateToPendingList(ByVal PendingList As Crossroads.Model.PendingList) As Integer
        
        ''' <summary>
        ''' Batch form of AddOrUpdateToPendingList. One request carries every item, and one integer
        ''' list comes back instead of a separate Integer per call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdatePendingLists", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdatePendingListsResponse")>  _
        Function AddOrUpdatePendingLists(ByVal PendingLists As System.Collections.Generic.List(Of Crossroads.Model.PendingList)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Looks up one PendingList by an Integer named ID. If the service finds none and sends no
        ''' object, the caller receives Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPendingListByAppointmentID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPendingListByAppointmentIDResponse")>  _
        Function GetPendingListByAppointmentID(ByVal ID As Integer) As Crossroads.Model.PendingList
        
        ''' <summary>
        ''' Returns a single CommunicationTemplate for an Integer code.
        ''' GetCommunicationTemplatesByAppPermissionCode takes the same argument but returns a list,
        ''' so pick the one whose return shape the caller needs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateByAppPermissionCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateByAppPermissionCodeResponse")>  _
        Function GetCommunicationTemplateByAppPermissionCode(ByVal AppPermissionCode As Integer) As Crossroads.Model.CommunicationTemplate
        
        ''' <summary>
        ''' List-returning twin of GetCommunicationTemplateByAppPermissionCode. An empty reply list
        ''' and a Nothing reply are distinct.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesByAppPermissionCode", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesByAppPermissionCodeResponse")>  _
        Function GetCommunicationTemplatesByAppPermissionCode(ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate)
        
        ''' <summary>
        ''' This operation and the next two all take a single Integer and return CommunicationType
        ''' lists. Passing a clinic ID to the agency variants type-checks, so only the chosen method
        ''' decides how the number is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByClinicIDResponse")>  _
        Function GetCommunicationTypeByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationType)
        
        ''' <summary>
        ''' Same return type as GetCommunicationTypeByClinicID. The only difference on the wire is
        ''' the Action string and the element name LocalAgencyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByLocalAgencyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByLocalAgencyIDResponse")>  _
        Function GetCommunicationTypeByLocalAgencyID(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationType)
        
        ''' <summary>
        ''' Same shape as the clinic and local-agency variants, with StateAgencyID as the element
        ''' name the service reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByStateAgencyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByStateAgencyIDResponse")>  _
        Function GetCommunicationTypeByStateAgencyID(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationType)
        
        ''' <summary>
        ''' Unlike the three lookups above, this returns a single CommunicationType, not a list. A
        ''' caller switching between them has to change its handling of the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByAppointmentTypeID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByAppointmentTypeIDResponse")>  _
        Function GetCommunicationTypeByAppointmentTypeID(ByVal AppointmentTypeID As Integer) As Crossroads.Model.CommunicationType
        
        ''' <summary>
        ''' Takes a CommunicationTypeID and returns a list of templates.
        ''' GetCommunicationTemplatesByTemplateEnumID narrows the same kind of lookup with an extra
        ''' Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesByCommunicationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesByCommunicationTypeResponse")>  _
        Function GetCommunicationTemplatesByCommunicationType(ByVal CommunicationTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate)
        
        ''' <summary>
        ''' The template and its content travel as two separate elements in one request, and a
        ''' single Integer comes back for the pair. Neither argument is ByRef, so the caller's
        ''' objects are not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateCommunicationTemplate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateCommunicationTemplateResponse")>  _
        Function AddOrUpdateCommunicationTemplate(ByVal _CommunicationTemplate As Crossroads.Model.CommunicationTemplate, ByVal _CommunicationTemplateContent As Crossroads.Model.CommunicationTemplateContent) As Integer
        
        ''' <summary>
        ''' Takes no arguments and returns the same element type as GetCommunicationTemplateFields.
        ''' The two differ only by Action, so each reaches its own service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationTemplateFields", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationTemplateFieldsResponse")>  _
        Function GetAllCommunicationTemplateFields() As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplateFields)
        
        ''' <summary>
        ''' Parameterless call returning every CommunicationFunctionalArea the service sends. The
        ''' whole list arrives in one reply and counts against the binding's message size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationFunctionalAreas", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationFunctionalAreasResponse")>  _
        Function GetAllCommunicationFunctionalAreas() As System.Collections.Generic.List(Of Crossroads.Model.CommunicationFunctionalArea)
        
        ''' <summary>
        ''' Despite the plural in its name, this returns a single CommunicationFunctionalArea for
        ''' one Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationFunctionalAreasByFunctionalAreaID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationFunctionalAreasByFunctionalAreaIDResponse")>  _
        Function GetAllCommunicationFunctionalAreasByFunctionalAreaID(ByVal _CommunicationFunctionalAreaID As Integer) As Crossroads.Model.CommunicationFunctionalArea
        
        ''' <summary>
        ''' Returns one CommunicationType for an Integer ID. DeleteCommunicationType, by contrast,
        ''' takes the whole object, not an ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTypeByIDResponse")>  _
        Function GetCommunicationTypeByID(ByVal CommunicationTypeID As Integer) As Crossroads.Model.CommunicationType
        
        ''' <summary>
        ''' Sends a whole CommunicationType ByVal and gets one Integer back. Anything the service
        ''' sets on the object during the save stays on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateCommunicationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateCommunicationTypeResponse")>  _
        Function AddOrUpdateCommunicationType(ByVal CommunicationType As Crossroads.Model.CommunicationType) As Integer
        
        ''' <summary>
        ''' Takes one functional-area ID and returns a list of link objects of type
        ''' CommunicationFunctionalAreaToCommunicationTemplateFields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaIDResponse")>  _
        Function GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaID(ByVal _FunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationFunctionalAreaToCommunicationTemplateFields)
        
        ''' <summary>
        ''' Parameterless lookup returning a list of ctNavModule objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllctNavModule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllctNavModuleResponse")>  _
        Function GetAllctNavModule() As System.Collections.Generic.List(Of Crossroads.Model.ctNavModule)
        
        ''' <summary>
        ''' Parameterless lookup returning a list of ctReportCategory objects. Like the other
        ''' no-argument calls, its request body is only the operation wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllctReportCategory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllctReportCategoryResponse")>  _
        Function GetAllctReportCategory() As System.Collections.Generic.List(Of Crossroads.Model.ctReportCategory)
        
        ''' <summary>
        ''' Returns a list for a family ID. GetCommunicationResultByID returns the same
        ''' CommunicationResults type, but as a single object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationResultsByFamilyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationResultsByFamilyIDResponse")>  _
        Function GetCommunicationResultsByFamilyID(ByVal _FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationResults)
        
        ''' <summary>
        ''' Single-object counterpart of GetCommunicationResultsByFamilyID, keyed by one result ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationResultByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationResultByIDResponse")>  _
        Function GetCommunicationResultByID(ByVal _CommunicationResultID As Integer) As Crossroads.Model.CommunicationResults
        
        ''' <summary>
        ''' Both the queue entry and the full template are serialized into the request. The only
        ''' result is a String, which can arrive as Nothing as well as empty, so test for both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ManageCommunicationQueueMailMerge", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ManageCommunicationQueueMailMergeResponse")>  _
        Function ManageCommunicationQueueMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String
        
        ''' <summary>
        ''' Same signature and return type as GetAllCommunicationTemplateFields. Only the Action
        ''' string decides which service operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateFields", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateFieldsResponse")>  _
        Function GetCommunicationTemplateFields() As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplateFields)
        
        ''' <summary>
        ''' Takes the whole CommunicationType object rather than its ID, so the full object is
        ''' serialized just to identify what to delete.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteCommunicationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteCommunicationTypeResponse")>  _
        Function DeleteCommunicationType(ByVal CommunicationType As Crossroads.Model.CommunicationType) As Boolean
        
        ''' <summary>
        ''' Looks up one CommunicationQueue by an Integer whose parameter name begins with an
        ''' underscore. That underscore is part of the element name on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationQueueByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationQueueByIDResponse")>  _
        Function GetCommunicationQueueByID(ByVal _CommunicationQueueID As Integer) As Crossroads.Model.CommunicationQueue
        
        ''' <summary>
        ''' Takes a whole CommunicationQueue and returns a Boolean, so the caller needs a populated
        ''' object rather than just an ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteCommunicationQueue", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteCommunicationQueueResponse")>  _
        Function DeleteCommunicationQueue(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue) As Boolean
        
        ''' <summary>
        ''' Returns the queue list for one clinic ID. GetAllCommunicationQueueFiltered adds a filter
        ''' object to the same kind of request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationQueue", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationQueueResponse")>  _
        Function GetAllCommunicationQueue(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationQueue)
        
        ''' <summary>
        ''' The filter parameter name is lowercase "filter", and it goes on the wire as that element
        ''' name. Renaming it here without the service side would make the service read no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationQueueFiltered", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationQueueFilteredResponse")>  _
        Function GetAllCommunicationQueueFiltered(ByVal ClinicID As Integer, ByVal filter As Crossroads.Model.CommunicationQueueFilter) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationQueue)
        
        ''' <summary>
        ''' Same result type as the clinic-level queue call, scoped by a local agency ID instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationQueueforLocalAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationQueueforLocalAgencyResponse")>  _
        Function GetAllCommunicationQueueforLocalAgency(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationQueue)
        
        ''' <summary>
        ''' Same result type again, scoped by a state agency ID. All these scopes take an Integer,
        ''' so a wrong kind of ID still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationQueueforStateAgency", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllCommunicationQueueforStateAgencyResponse")>  _
        Function GetAllCommunicationQueueforStateAgency(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationQueue)
        
        ''' <summary>
        ''' Parameterless lookup returning ctCommunicationTemplateTypes objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetctCommunicationTemplateTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetctCommunicationTemplateTypesResponse")>  _
        Function GetctCommunicationTemplateTypes() As System.Collections.Generic.List(Of Crossroads.Model.ctCommunicationTemplateTypes)
        
        ''' <summary>
        ''' Returns one CommunicationTemplate by ID. An ID with no match reaches the caller as
        ''' Nothing if the service sends no object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateByIDResponse")>  _
        Function GetCommunicationTemplateByID(ByVal _CommunicationTemplateID As Integer) As Crossroads.Model.CommunicationTemplate
        
        ''' <summary>
        ''' Two Integers, _TemplateEnumID first and CommunicationTypeID second. Swapping them
        ''' compiles and sends the values under the wrong element names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesByTemplateEnumID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesByTemplateEnumIDResponse")>  _
        Function GetCommunicationTemplatesByTemplateEnumID(ByVal _TemplateEnumID As Integer, ByVal CommunicationTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate)
        
        ''' <summary>
        ''' Four consecutive Integers: CommunicationTypeID, StateAgencyID, LocalAgencyID, ClinicID.
        ''' For example, a call with (5, 1, 2, 3) sends type 5, state 1, local agency 2 and clinic
        ''' 3, and any reordering is not caught by the compiler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesForStateAgencyByCommunicationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesForStateAgencyByCommunicationTypeResponse")>  _
        Function GetCommunicationTemplatesForStateAgencyByCommunicationType(ByVal CommunicationTypeID As Integer, ByVal StateAgencyID As Integer, ByVal LocalAgencyID As Integer, ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate)
        
        ''' <summary>
        ''' Drops the state agency argument from the previous signature, leaving
        ''' CommunicationTypeID, LocalAgencyID and ClinicID in that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesForLocalAgencyByCommunicationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesForLocalAgencyByCommunicationTypeResponse")>  _
        Function GetCommunicationTemplatesForLocalAgencyByCommunicationType(ByVal CommunicationTypeID As Integer, ByVal LocalAgencyID As Integer, ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate)
        
        ''' <summary>
        ''' Narrowest of the three scoped template lookups, taking only CommunicationTypeID and
        ''' ClinicID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesForClinicByCommunicationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesForClinicByCommunicationTypeResponse")>  _
        Function GetCommunicationTemplatesForClinicByCommunicationType(ByVal CommunicationTypeID As Integer, ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate)
        
        ''' <summary>
        ''' Takes the location as one LocationContext object instead of separate agency and clinic
        ''' IDs. The whole object is serialized into the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesByLocationContext", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplatesByLocationContextResponse")>  _
        Function GetCommunicationTemplatesByLocationContext(ByVal CommunicationTypeID As Integer, ByVal SelectedLocation As Crossroads.Model.LocationContext) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate)
        
        ''' <summary>
        ''' Parameterless lookup returning CommunicationTemplateFieldHeader objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateFieldHeaders", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateFieldHeadersResponse")>  _
        Function GetCommunicationTemplateFieldHeaders() As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplateFieldHeader)
        
        ''' <summary>
        ''' The language ID comes first and the template ID second, and both are Integers. A swapped
        ''' call compiles but asks for the wrong content.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateContentByLanguageID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateContentByLanguageIDResponse")>  _
        Function GetCommunicationTemplateContentByLanguageID(ByVal _lkLanguageReadID As Integer, ByVal _CommunicationTemplateID As Integer) As Crossroads.Model.CommunicationTemplateContent
        
        ''' <summary>
        ''' Returns every CommunicationTemplateContent for one template ID.
        ''' GetCommunicationTemplateContentByLanguageID returns just one of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateContentList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCommunicationTemplateContentListResponse")>  _
        Function GetCommunicationTemplateContentList(ByVal _CommunicationTemplateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplateContent)
        
        ''' <summary>
        ''' Takes only an appointment ID and returns a Boolean.
        ''' AddOrUpdateToCommunicationQueueByAppointmentID has the same parameter shape but a
        ''' different Action, so the two cannot be swapped for one another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/RescheduleCommunicationQueue", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/RescheduleCommunicationQueueResponse")>  _
        Function RescheduleCommunicationQueue(ByVal _NewAppointmentID As Integer) As Boolean
        
        ''' <summary>
        ''' Sends one CommunicationQueue ByVal. A Boolean is the only feedback, and the caller's
        ''' object is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateToCommunicationQueue", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateToCommunicationQueueResponse")>  _
        Function AddOrUpdateToCommunicationQueue(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue) As Boolean
        
        ''' <summary>
        ''' The _flowdoc String is sent as is inside the request. A large document counts against
        ''' the binding's message size and string length quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateToCommunicationQueueResults", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateToCommunicationQueueResultsResponse")>  _
        Function AddOrUpdateToCommunicationQueueResults(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal _flowdoc As String) As Boolean
        
        ''' <summary>
        ''' Batch call taking a list of NutritionEducationClassAttendee objects and returning one
        ''' Boolean for the whole list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateNutritionEducationToCommunicationQueue", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateNutritionEducationToCommunicationQueueResponse")>  _
        Function AddOrUpdateNutritionEducationToCommunicationQueue(ByVal _ClassAttendeesToBeScheduled As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClassAttendee)) As Boolean
        
        ''' <summary>
        ''' Takes one appointment ID and returns a Boolean. It is a separate operation from
        ''' RescheduleCommunicationQueue even though the two share a parameter name and type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateToCommunicationQueueByAppointmentID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateToCommunicationQueueByAppointmentIDResponse")>  _
        Function AddOrUpdateToCommunicationQueueByAppointmentID(ByVal _NewAppointmentID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns a single Phone object for a clinic ID. If the service sends none, the caller
        ''' receives Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicPhoneByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicPhoneByClinicIDResponse")>  _
        Function GetClinicPhoneByClinicID(ByVal ClinicID As Integer) As Crossroads.Model.Phone
        
        ''' <summary>
        ''' DeletePendingList here is a Boolean flag argument, not a call to the DeletePendingList
        ''' operation. With AppointmentIDs and SelectedCancelReasonID, all three inputs go in one
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelAppointment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelAppointmentResponse")>  _
        Function CancelAppointment(ByVal AppointmentIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedCancelReasonID As Integer, ByVal DeletePendingList As Boolean) As Boolean
        
        ''' <summary>
        ''' Ten arguments in one request, several with the same type, so named arguments help keep
        ''' them straight. SelectedTemplatedIDs is a Dictionary(Of Integer, String), and
        ''' SelectedResourceBasedIDs maps an Integer to an integer list.
        ''' SelectedMappingAppointmentIDs holds Tuples whose Item2 is a nullable Integer that may be
        ''' Nothing. The mapping list is the eighth argument here but the last one in
        ''' SaveAppointmentTemplateImport.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ImportingClinicTemplateInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ImportingClinicTemplateInformationResponse")>  _
        Function ImportingClinicTemplateInformation(ByVal SourceClinicID As Integer, ByVal DestinationClinicID As Integer, ByVal SelectedTemplatedIDs As System.Collections.Generic.Dictionary(Of Integer, String), ByVal SelectedAssetIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedResourceBasedIDs As System.Collections.Generic.Dictionary(Of Integer, System.Collections.Generic.List(Of Integer)), ByVal SelectedNumberBasedIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedNEClassIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedMappingAppointmentIDs As System.Collections.Generic.List(Of Tuple(Of Integer, System.Nullable(Of Integer), String)), ByVal SelectedSystemDefinedAppointmentTypeIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedUserDefinedAppointmentTypes As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Positions three through nine are all List(Of Integer), so a misplaced argument still
        ''' compiles. Compared with ImportingClinicTemplateInformation, the template and
        ''' resource-based selections are plain lists here, and the mapping Tuples move to the final
        ''' position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAppointmentTemplateImport", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAppointmentTemplateImportResponse")>  _
        Function SaveAppointmentTemplateImport(ByVal SourceClinicID As Integer, ByVal DestinationClinicID As Integer, ByVal SelectedTemplatedIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedAssetIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedResourceBasedIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedNumberBasedIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedNEClassIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedSystemDefinedAppointmentTypeIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedUserDefinedAppointmentTypes As System.Collections.Generic.List(Of Integer), ByVal SelectedMappingAppointmentIDs As System.Collections.Generic.List(Of Tuple(Of Integer, System.Nullable(Of Integer), String))) As Boolean
        
        ''' <summary>
        ''' Takes source and destination clinic IDs in that order and returns
        ''' AppointmentTemplateImport objects. GetTemplatesImported returns the same type but takes
        ''' one clinic ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTemplateImport", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTemplateImportResponse")>  _
        Function GetAppointmentTemplateImport(ByVal SourceClinicID As Integer, ByVal DestinationClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateImport)
        
        ''' <summary>
        ''' Takes a single clinic ID and returns the same AppointmentTemplateImport type as
        ''' GetAppointmentTemplateImport.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTemplatesImported", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTemplatesImportedResponse")>  _
        Function GetTemplatesImported(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateImport)
        
        ''' <summary>
        ''' A parameterless request-reply call, so the caller blocks until the reply arrives. A
        ''' long-running call can exceed the binding's send timeout even if the service finishes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/EndOfDayCheckoutProcess", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/EndOfDayCheckoutProcessResponse")>  _
        Function EndOfDayCheckoutProcess() As Boolean
        
        ''' <summary>
        ''' Same parameterless, Boolean-returning shape as EndOfDayCheckoutProcess, and the same
        ''' exposure to the binding's send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessEmailManageCommunicationQueueBatch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessEmailManageCommunicationQueueBatchResponse")>  _
        Function ProcessEmailManageCommunicationQueueBatch() As Boolean
        
        ''' <summary>
        ''' Another parameterless batch trigger. Its Boolean is the caller's only signal about how
        ''' the run went.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessSMSCommunicationBatch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessSMSCommunicationBatchResponse")>  _
        Function ProcessSMSCommunicationBatch() As Boolean
        
        ''' <summary>
        ''' Parameterless batch trigger like the email and SMS variants. Each has its own Action, so
        ''' the service can dispatch them separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessAutoDialerManageCommunicationQueueBatch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessAutoDialerManageCommunicationQueueBatchResponse")>  _
        Function ProcessAutoDialerManageCommunicationQueueBatch() As Boolean
        
        ''' <summary>
        ''' The last of the parameterless batch triggers that return one Boolean. Nothing in the
        ''' contract orders these calls relative to each other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessMissedManageCommunicationQueueBatch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessMissedManageCommunicationQueueBatchResponse")>  _
        Function ProcessMissedManageCommunicationQueueBatch() As Boolean
        
        ''' <summary>
        ''' The parameter named AppointmentID, in the singular, holds a list, and that name is the
        ''' element the service reads. CheckInTime is sent with its DateTimeKind, and the reply is
        ''' an integer list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckInFamilyByAppointmentIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckInFamilyByAppointmentIDsResponse")>  _
        Function CheckInFamilyByAppointmentIDs(ByVal ClinicID As Integer, ByVal AppointmentID As System.Collections.Generic.List(Of Integer), ByVal FamilyID As Integer, ByVal CheckInTime As Date) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Unlike the check-in call, this takes no FamilyID: just the clinic, the appointment ID
        ''' list and the checkout time. It returns one Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckOutFamilyByAppointmentIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckOutFamilyByAppointmentIDsResponse")>  _
        Function CheckOutFamilyByAppointmentIDs(ByVal ClinicID As Integer, ByVal AppointmentIDs As System.Collections.Generic.List(Of Integer), ByVal CheckOutTime As Date) As Boolean
        
        ''' <summary>
        ''' Identifies the appointments by clinic and family rather than by ID list. CheckOutTime is
        ''' serialized with its DateTimeKind, just as in the other check-out call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckOutFamilyAppointmentsForToday", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckOutFamilyAppointmentsForTodayResponse")>  _
        Function CheckOutFamilyAppointmentsForToday(ByVal ClinicID As Integer, ByVal FamilyID As Integer, ByVal CheckOutTime As Date) As Boolean
        
        ''' <summary>
        ''' Returns one AppointmentTiming object for a single appointment ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTiming", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTimingResponse")>  _
        Function GetAppointmentTiming(ByVal AppointmentID As Integer) As Crossroads.Model.AppointmentTiming
        
        ''' <summary>
        ''' Five consecutive String parameters, so a swapped phone number, sender address, subject
        ''' or carrier compiles without warning. The _flowdocument String counts against the message
        ''' size quota.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SendTextCommunication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SendTextCommunicationResponse")>  _
        Function SendTextCommunication(ByVal _flowdocument As String, ByVal _phonenumber As String, ByVal _fromemailaddress As String, ByVal _subject As String, ByVal _carrier As String) As Boolean
        
        ''' <summary>
        ''' Attachments travel inside the same request as the body text. Large attachment lists can
        ''' exceed the binding's message size limits before the service ever sees them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SendEmailCommunication", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SendEmailCommunicationResponse")>  _
        Function SendEmailCommunication(ByVal _flowdocument As String, ByVal _emailaddress As String, ByVal _fromemailaddress As String, ByVal _subject As String, ByVal _attachments As System.Collections.Generic.List(Of Crossroads.Model.AttachmentsList)) As Boolean
        
        ''' <summary>
        ''' Takes an Integer state value and a list of queue IDs and returns one Integer.
        ''' processStateId is camel-cased, and that spelling is the element name on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AutodialProcess", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AutodialProcessResponse")>  _
        Function AutodialProcess(ByVal processStateId As Integer, ByVal QueueIDList As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Time is declared as TimespanBase, and TimeSlot and StaffEventResourceAvailability are
        ''' the listed known types the serializer accepts in this message. WICStaffIDs and
        ''' GenericStaffIDs are adjacent integer lists, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/MarkUnavailability", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/MarkUnavailabilityResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.TimeSlot)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEventResourceAvailability))>  _
        Function MarkUnavailability(ByVal ClinicID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Time As Crossroads.Model.TimespanBase, ByVal WICStaffIDs As System.Collections.Generic.List(Of Integer), ByVal GenericStaffIDs As System.Collections.Generic.List(Of Integer), ByVal NumberOfConcurrentSlots As Integer, ByVal AppointmentTypeIDs As System.Collections.Generic.List(Of Integer)) As Crossroads.Model.MarkUnAvailabilityResponse
        
        ''' <summary>
        ''' staffId is nullable, so Nothing is sent as nil rather than zero. The lowercase parameter
        ''' names are the element names the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentsForExport", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentsForExportResponse")>  _
        Function GetAppointmentsForExport(ByVal appointmentExportType As Integer, ByVal clinicId As Integer, ByVal staffId As System.Nullable(Of Integer), ByVal dateStart As Date, ByVal dateEnd As Date) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentICSExport)
        
        ''' <summary>
        ''' Sends both the appointment ID list and full Appointment objects in one request. These
        ''' are two separate parameters, and nothing in the signature ties their contents together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SendAppointmentChangeToPhalcon", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SendAppointmentChangeToPhalconResponse")>  _
        Function SendAppointmentChangeToPhalcon(ByVal userName As String, ByVal appointmentIDs As System.Collections.Generic.List(Of Integer), ByVal appointments As System.Collections.Generic.List(Of Crossroads.Model.Appointment)) As Boolean
        
        ''' <summary>
        ''' Returns one AppointmentType by Integer ID. If the service sends no object, the caller
        ''' gets Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTypeByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTypeByIDResponse")>  _
        Function GetAppointmentTypeByID(ByVal AppointmentTypeID As Integer) As Crossroads.Model.AppointmentType
        
        ''' <summary>
        ''' Returns the full AppointmentType list for a clinic. GetAllAppointmentTypesLatestUpdate
        ''' takes the same argument but returns only a Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAppointmentTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAppointmentTypesResponse")>  _
        Function GetAllAppointmentTypes(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType)
        
        ''' <summary>
        ''' Returns one Date instead of the type list, which makes its reply far smaller than the
        ''' GetAllAppointmentTypes reply for the same clinic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAppointmentTypesLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAppointmentTypesLatestUpdateResponse")>  _
        Function GetAllAppointmentTypesLatestUpdate(ByVal ClinicID As Integer) As Date
        
        ''' <summary>
        ''' Adds a String Name to the clinic ID. Nothing and an empty string are serialized
        ''' differently, so the service can tell them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTypesResponse")>  _
        Function GetAppointmentTypes(ByVal ClinicID As Integer, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType)
        
        ''' <summary>
        ''' Same signature and return type as GetAllAppointmentTypes. Only the Action distinguishes
        ''' the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveAppointmentTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveAppointmentTypesResponse")>  _
        Function GetActiveAppointmentTypes(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType)
        
        ''' <summary>
        ''' Again the same signature as GetAllAppointmentTypes, reaching yet another operation
        ''' through its own Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetSubTypeAppointmentTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetSubTypeAppointmentTypesResponse")>  _
        Function GetSubTypeAppointmentTypes(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType)
        
        ''' <summary>
        ''' The argument is ByVal and a new AppointmentType is returned. The caller's original
        ''' object is not updated, so use the returned instance to see what the service saved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveOrUpdateAppointmentType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveOrUpdateAppointmentTypeResponse")>  _
        Function SaveOrUpdateAppointmentType(ByVal AppointmentType As Crossroads.Model.AppointmentType) As Crossroads.Model.AppointmentType
        
        ''' <summary>
        ''' Takes the type ID and a list of category IDs. Nothing for the list is sent as nil, which
        ''' differs on the wire from an empty list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteAppointmentType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/DeleteAppointmentTypeResponse")>  _
        Function DeleteAppointmentType(ByVal AppointmentTypeID As Integer, ByVal AppointmentTypeWicCategoryIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' The operation name is spelled "Calender", and that spelling is part of the Action
        ''' string, so it must stay exactly as the service defines it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AppointmentTypeIsUsedInMasterCalenderOrSlotTemplate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AppointmentTypeIsUsedInMasterCalenderOrSlotTemplateResponse")>  _
        Function AppointmentTypeIsUsedInMasterCalenderOrSlotTemplate(ByVal AppointmentTypeID As Integer) As Boolean
        
        ''' <summary>
        ''' A Dictionary key can occur only once, so adding a duplicate ID throws on the caller's
        ''' side before any request is built. The map is sent as a list of key/value pairs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAppointmentTypeDisplayOrder", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAppointmentTypeDisplayOrderResponse")>  _
        Function SaveAppointmentTypeDisplayOrder(ByVal DisplayOrderChangeIDs As System.Collections.Generic.Dictionary(Of Integer, Integer)) As Boolean
        
        ''' <summary>
        ''' Returns a Tuple whose Item1 is a Date and Item2 a String. GetTemplateAuditDetails
        ''' returns a named AuditDetails type instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTypeAuditDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTypeAuditDetailsResponse")>  _
        Function GetAppointmentTypeAuditDetails(ByVal AppointmentTypeID As Integer) As Tuple(Of Date, String)
        
        ''' <summary>
        ''' Parameterless lookup returning ctApptType objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTelehealthAppointmentTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTelehealthAppointmentTypesResponse")>  _
        Function GetTelehealthAppointmentTypes() As System.Collections.Generic.List(Of Crossroads.Model.ctApptType)
        
        ''' <summary>
        ''' Takes a list of clinic IDs and returns TelehealthApptRequest objects, the same type
        ''' GetRescheduleTelehealthAppointmentRequestList returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNewTelehealthAppointmentRequestList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNewTelehealthAppointmentRequestListResponse")>  _
        Function GetNewTelehealthAppointmentRequestList(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthApptRequest)
        
        ''' <summary>
        ''' Parameterless lookup returning ctApptRequestedTimeFrame objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTimeFrameList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentTimeFrameListResponse")>  _
        Function GetAppointmentTimeFrameList() As System.Collections.Generic.List(Of Crossroads.Model.ctApptRequestedTimeFrame)
        
        ''' <summary>
        ''' Returns AppointmentTemplateListItem objects. The number-based, asset, clinic-hours and
        ''' nutrition-education template lists below all share this element type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllResourceBasedAppointmentSlotTemplateList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllResourceBasedAppointmentSlotTemplateListResponse")>  _
        Function GetAllResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Adds a duration type ID and an IsActiveOnly flag to the clinic ID. These are three
        ''' positional arguments of types Integer, Integer and Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetResourceBasedAppointmentSlotTemplateList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetResourceBasedAppointmentSlotTemplateListResponse")>  _
        Function GetResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer, ByVal AppointmentTemplateDurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Same three-argument shape as GetResourceBasedAppointmentSlotTemplateList. It is a
        ''' separate operation with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNumberBasedAppointmentSlotTemplateList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNumberBasedAppointmentSlotTemplateListResponse")>  _
        Function GetNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer, ByVal AppointmentTemplateDurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Single-argument form with the same return type as the other resource-based template list
        ''' calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveResourceBasedAppointmentSlotTemplateList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveResourceBasedAppointmentSlotTemplateListResponse")>  _
        Function GetActiveResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Number-based counterpart of GetAllResourceBasedAppointmentSlotTemplateList, with the
        ''' same argument and result types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllNumberBasedAppointmentSlotTemplateList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllNumberBasedAppointmentSlotTemplateListResponse")>  _
        Function GetAllNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Number-based counterpart of GetActiveResourceBasedAppointmentSlotTemplateList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveNumberBasedAppointmentSlotTemplateList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveNumberBasedAppointmentSlotTemplateListResponse")>  _
        Function GetActiveNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Template is ByRef, so after the call the caller's variable holds a new instance
        ''' deserialized from the reply. Other references to the original object keep the old state,
        ''' while the Integer comes back as the return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateAppointmentSlotTemplate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateAppointmentSlotTemplateResponse")>  _
        Function AddOrUpdateAppointmentSlotTemplate(ByRef Template As Crossroads.Model.AppointmentSlotTemplate) As Integer
        
        ''' <summary>
        ''' Returns one AppointmentSlotTemplate by ID. Its time slots, languages and appointment
        ''' types are also available from the three lookups that follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentSlotTemplate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentSlotTemplateResponse")>  _
        Function GetAppointmentSlotTemplate(ByVal AppointmentSlotTemplateID As Integer) As Crossroads.Model.AppointmentSlotTemplate
        
        ''' <summary>
        ''' The TemplateType enum is serialized by member name. A value not defined in the enum
        ''' fails serialization on the caller's side instead of reaching the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckIfTemplateNameIsAlreadyExists", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckIfTemplateNameIsAlreadyExistsResponse")>  _
        Function CheckIfTemplateNameIsAlreadyExists(ByVal Name As String, ByVal AppointmentTemplateType As Crossroads.Model.AppointmentModule.TemplateType, ByVal ClinicID As Integer) As Boolean
        
        ''' <summary>
        ''' Takes an ID and a TemplateType enum and returns an AuditDetails object. The same ID
        ''' number can mean different templates under different enum values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTemplateAuditDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTemplateAuditDetailsResponse")>  _
        Function GetTemplateAuditDetails(ByVal TemplateID As Integer, ByVal TemplateType As Crossroads.Model.AppointmentModule.TemplateType) As Crossroads.Model.AuditDetails
        
        ''' <summary>
        ''' Keyed by the template ID and returns its AppointmentSlotTemplateTimeSlot list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentSlotTemplateTimeSlots", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentSlotTemplateTimeSlotsResponse")>  _
        Function GetAppointmentSlotTemplateTimeSlots(ByVal AppointmentSlotTemplateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentSlotTemplateTimeSlot)
        
        ''' <summary>
        ''' Unlike its neighbours, this takes a time slot ID, not a template ID. Passing a template
        ''' ID here compiles but looks up the wrong record.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentSlotTemplateTimeSlotLanguages", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentSlotTemplateTimeSlotLanguagesResponse")>  _
        Function GetAppointmentSlotTemplateTimeSlotLanguages(ByVal AppointmentSlotTemplateTimeSlotID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentSlotTemplateTimeSlotLanguage)
        
        ''' <summary>
        ''' Although its name mentions time slots, this takes the template ID, going by its
        ''' parameter name, and returns AppointmentType objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentSlotTemplateTimeSlotAppointmentTypes", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentSlotTemplateTimeSlotAppointmentTypesResponse")>  _
        Function GetAppointmentSlotTemplateTimeSlotAppointmentTypes(ByVal AppointmentSlotTemplateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType)
        
        ''' <summary>
        ''' Returns a WICStaff list for a clinic. GetFTEAssignedWICStaffByClinicID has the identical
        ''' signature but its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetWICStaffsByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetWICStaffsByClinicIDResponse")>  _
        Function GetWICStaffsByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WICStaff)
        
        ''' <summary>
        ''' Same signature as GetWICStaffsByClinicID, so only the method chosen decides which
        ''' operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetFTEAssignedWICStaffByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetFTEAssignedWICStaffByClinicIDResponse")>  _
        Function GetFTEAssignedWICStaffByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WICStaff)
        
        ''' <summary>
        ''' Returns one WICStaff by ID. If the service sends no object, the caller gets Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetWICStaffByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetWICStaffByIDResponse")>  _
        Function GetWICStaffByID(ByVal WICStaffID As Integer) As Crossroads.Model.WICStaff
        
        ''' <summary>
        ''' Returns GenericStaffRole objects for one clinic. GetGenericStaffRoleByID fetches a
        ''' single role.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetGenericStaffRolesByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetGenericStaffRolesByClinicIDResponse")>  _
        Function GetGenericStaffRolesByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.GenericStaffRole)
        
        ''' <summary>
        ''' Single-role counterpart of GetGenericStaffRolesByClinicID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetGenericStaffRoleByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetGenericStaffRoleByIDResponse")>  _
        Function GetGenericStaffRoleByID(ByVal GenericStaffRoleID As Integer) As Crossroads.Model.GenericStaffRole
        
        ''' <summary>
        ''' Parameterless, so the whole WICStaff list the service returns arrives in one reply and
        ''' counts against the binding's message size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllWICStaff", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllWICStaffResponse")>  _
        Function GetAllWICStaff() As System.Collections.Generic.List(Of Crossroads.Model.WICStaff)
        
        ''' <summary>
        ''' Slot is ByRef and is replaced with the reply's copy after the call. MasterCalendarData
        ''' is ByVal, so changes to the day object do not flow back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateMasterCalendarSlot", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateMasterCalendarSlotResponse")>  _
        Function AddOrUpdateMasterCalendarSlot(ByRef Slot As Crossroads.Model.MasterCalendarSlot, ByVal MasterCalendarData As Crossroads.Model.MasterCalendarDay) As Boolean
        
        ''' <summary>
        ''' Returns one Asset by ID. SaveAssetDetails takes the same type for writing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAssetByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAssetByIDResponse")>  _
        Function GetAssetByID(ByVal AssetID As Integer) As Crossroads.Model.Asset
        
        ''' <summary>
        ''' Sends the Asset ByVal and returns an Integer. The caller's Asset is not updated by the
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAssetDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SaveAssetDetailsResponse")>  _
        Function SaveAssetDetails(ByVal AssetDetails As Crossroads.Model.Asset) As Integer
        
        ''' <summary>
        ''' Takes a location ID plus a LocationContext object that travels alongside it. Both are
        ''' needed, and the ID alone is the whole input only in signatures that omit the context.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAssetsByLocationID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAssetsByLocationIDResponse")>  _
        Function GetAllAssetsByLocationID(ByVal LocationID As Integer, ByVal LocationContext As Crossroads.Model.LocationContext) As System.Collections.Generic.List(Of Crossroads.Model.Asset)
        
        ''' <summary>
        ''' Returns AssetEndDateConflictDetails even though this is the start-date check. It shares
        ''' that result type with CheckCanChangeAssetEndDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckCanChangeAssetStartDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckCanChangeAssetStartDateResponse")>  _
        Function CheckCanChangeAssetStartDate(ByVal LocationID As Integer, ByVal LocationContext As Crossroads.Model.LocationContext, ByVal AssetID As Integer, ByVal NewStartDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.AssetEndDateConflictDetails)
        
        ''' <summary>
        ''' Same four-argument shape as the start-date check, with NewEndDate in place of
        ''' NewStartDate. Both dates are serialized with their DateTimeKind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckCanChangeAssetEndDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckCanChangeAssetEndDateResponse")>  _
        Function CheckCanChangeAssetEndDate(ByVal LocationID As Integer, ByVal LocationContext As Crossroads.Model.LocationContext, ByVal AssetID As Integer, ByVal NewEndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.AssetEndDateConflictDetails)
        
        ''' <summary>
        ''' Parameterless, so the whole Asset list comes back in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAssets", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAssetsResponse")>  _
        Function GetAllAssets() As System.Collections.Generic.List(Of Crossroads.Model.Asset)
        
        ''' <summary>
        ''' Same Integer, Integer and Boolean argument shape as the resource-based template list
        ''' call, returning AppointmentTemplateListItem objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAssetTemplatesListByClinicIDAndDurationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAssetTemplatesListByClinicIDAndDurationTypeResponse")>  _
        Function GetAssetTemplatesListByClinicIDAndDurationType(ByVal ClinicID As Integer, ByVal DurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Single clinic-ID form of the asset template list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveAssetTemplatesListByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveAssetTemplatesListByClinicIDResponse")>  _
        Function GetActiveAssetTemplatesListByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Returns AssetTemplateTimeSlot objects for one template ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAssetTemplateTimeSlotsByTemplateID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAssetTemplateTimeSlotsByTemplateIDResponse")>  _
        Function GetAllAssetTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssetTemplateTimeSlot)
        
        ''' <summary>
        ''' Unlike AddOrUpdateAppointmentSlotTemplate, the template here is ByVal and only
        ''' TimeSlotIDs is ByRef. The caller's template object is never replaced, but its ID list is
        ''' overwritten by the reply's list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateAssetTemplate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateAssetTemplateResponse")>  _
        Function AddOrUpdateAssetTemplate(ByVal Template As Crossroads.Model.AssetTemplate, ByRef TimeSlotIDs As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Returns one AssetTemplate by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAssetTemplateByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAssetTemplateByIDResponse")>  _
        Function GetAssetTemplateByID(ByVal AssetTemplateID As Integer) As Crossroads.Model.AssetTemplate
        
        ''' <summary>
        ''' Single clinic-ID form returning every asset template list item the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAssetTemplatesList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllAssetTemplatesListResponse")>  _
        Function GetAllAssetTemplatesList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Same pattern as AddOrUpdateAssetTemplate: the template is ByVal, while timeSlotIDS is
        ''' ByRef and overwritten from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateClinicHoursTemplate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateClinicHoursTemplateResponse")>  _
        Function AddOrUpdateClinicHoursTemplate(ByVal template As Crossroads.Model.ClinicHoursTemplate, ByRef timeSlotIDS As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Returns one ClinicHoursTemplate by ID. GetClinicHoursTemplateTimeSlotsByTemplateID
        ''' returns its slots separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicHoursTemplateByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicHoursTemplateByIDResponse")>  _
        Function GetClinicHoursTemplateByID(ByVal templateID As Integer) As Crossroads.Model.ClinicHoursTemplate
        
        ''' <summary>
        ''' Returns ClinicHoursTemplateTimeSlot objects for one template ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicHoursTemplateTimeSlotsByTemplateID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicHoursTemplateTimeSlotsByTemplateIDResponse")>  _
        Function GetClinicHoursTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursTemplateTimeSlot)
        
        ''' <summary>
        ''' Single clinic-ID form returning active clinic-hours template list items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllActiveClinicHoursTemplatesList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllActiveClinicHoursTemplatesListResponse")>  _
        Function GetAllActiveClinicHoursTemplatesList(ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Takes a clinic ID and a duration type ID, both Integers, so their order matters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllClinicHoursTemplatesListByDurationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllClinicHoursTemplatesListByDurationTypeResponse")>  _
        Function GetAllClinicHoursTemplatesListByDurationType(ByVal ClinicID As Integer, ByVal AppointmentTemplateDurationTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' HolidayIDS is ByRef, so the caller's list is sent out and replaced by the reply's list.
        ''' The Boolean result is separate from those IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateClinicHolidays", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateClinicHolidaysResponse")>  _
        Function AddOrUpdateClinicHolidays(ByVal ClinicID As Integer, ByVal Holidays As System.Collections.Generic.List(Of Crossroads.Model.Holiday), ByRef HolidayIDS As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Takes no ClinicID, unlike AddOrUpdateClinicHolidays. TimeSlotIDS is ByRef and
        ''' overwritten from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateClinicDefaultHoursOfOperation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateClinicDefaultHoursOfOperationResponse")>  _
        Function AddOrUpdateClinicDefaultHoursOfOperation(ByVal TimeSlots As System.Collections.Generic.List(Of Crossroads.Model.ClinicDefaultHoursOfOperation), ByRef TimeSlotIDS As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Sends one ClinicDefaultWorkingDay ByVal and returns an Integer.
        ''' GetClinicDefaultWorkingDay reads back the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateClinicDefaultWorkingDay", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateClinicDefaultWorkingDayResponse")>  _
        Function AddOrUpdateClinicDefaultWorkingDay(ByVal WorkingDay As Crossroads.Model.ClinicDefaultWorkingDay) As Integer
        
        ''' <summary>
        ''' Year is a plain Integer, for example 2024 rather than a Date. ClinicID comes first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicHolidaysByYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicHolidaysByYearResponse")>  _
        Function GetClinicHolidaysByYear(ByVal ClinicID As Integer, ByVal Year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday)
        
        ''' <summary>
        ''' Same Integer pair as the clinic variant, with StateID first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetStateHolidaysByYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetStateHolidaysByYearResponse")>  _
        Function GetStateHolidaysByYear(ByVal StateID As Integer, ByVal Year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday)
        
        ''' <summary>
        ''' Same shape as the state and clinic holiday lookups, keyed by LocalAgencyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetLocalAgencyHolidaysByYear", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetLocalAgencyHolidaysByYearResponse")>  _
        Function GetLocalAgencyHolidaysByYear(ByVal LocalAgencyID As Integer, ByVal Year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday)
        
        ''' <summary>
        ''' Drops the Year argument and returns every Holiday the service sends for the state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllStateHolidays", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllStateHolidaysResponse")>  _
        Function GetAllStateHolidays(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday)
        
        ''' <summary>
        ''' Local-agency counterpart of GetAllStateHolidays.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllLocalAgencyHolidays", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllLocalAgencyHolidaysResponse")>  _
        Function GetAllLocalAgencyHolidays(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday)
        
        ''' <summary>
        ''' The parameter is spelled ClinincID, and that spelling is the element name on the wire,
        ''' so it must match the service even though it differs from ClinicID elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllClinicHolidays", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllClinicHolidaysResponse")>  _
        Function GetAllClinicHolidays(ByVal ClinincID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday)
        
        ''' <summary>
        ''' Shares the ClinincID spelling with GetAllClinicHolidays and returns only a Date, which
        ''' is far smaller than the holiday list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllClinicHolidaysLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllClinicHolidaysLatestUpdateResponse")>  _
        Function GetAllClinicHolidaysLatestUpdate(ByVal ClinincID As Integer) As Date
        
        ''' <summary>
        ''' Returns ClinicDefaultHoursOfOperation objects, the same element type
        ''' AddOrUpdateClinicDefaultHoursOfOperation takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetDefaultClinicWorkingHours", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetDefaultClinicWorkingHoursResponse")>  _
        Function GetDefaultClinicWorkingHours(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicDefaultHoursOfOperation)
        
        ''' <summary>
        ''' Read counterpart of AddOrUpdateClinicDefaultWorkingDay.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicDefaultWorkingDay", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicDefaultWorkingDayResponse")>  _
        Function GetClinicDefaultWorkingDay(ByVal ClinicID As Integer) As Crossroads.Model.ClinicDefaultWorkingDay
        
        ''' <summary>
        ''' Returns clinic-hours template list items for one clinic. Its signature matches
        ''' GetAllActiveClinicHoursTemplatesList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllClinicHoursTemplatesList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllClinicHoursTemplatesListResponse")>  _
        Function GetAllClinicHoursTemplatesList(ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Takes only a clinic ID. GetClinicHoursOfOperation returns the same type for an explicit
        ''' date range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCurrentYearClinicHoursOfOperation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCurrentYearClinicHoursOfOperationResponse")>  _
        Function GetCurrentYearClinicHoursOfOperation(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursOfOperation)
        
        ''' <summary>
        ''' Returns a single Date for the clinic instead of the hours list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCurrentYearClinicHoursOfOperationLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCurrentYearClinicHoursOfOperationLatestUpdateResponse")>  _
        Function GetCurrentYearClinicHoursOfOperationLatestUpdate(ByVal ClinicID As Integer) As Date
        
        ''' <summary>
        ''' StartDate and EndDate are both Dates, and swapping them compiles. Both are serialized
        ''' with their DateTimeKind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicHoursOfOperation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicHoursOfOperationResponse")>  _
        Function GetClinicHoursOfOperation(ByVal ClinicID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursOfOperation)
        
        ''' <summary>
        ''' The event is ByVal, while the asset, staff and role ID lists are ByRef, so all three
        ''' lists are sent out and replaced from the reply. The known-type entry lets a WICStaff
        ''' object appear in these messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateStaffEvent", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateStaffEventResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICStaff))>  _
        Function AddOrUpdateStaffEvent(ByVal StaffEvent As Crossroads.Model.StaffEvent, ByRef AssetIDS As System.Collections.Generic.List(Of Integer), ByRef StaffIDS As System.Collections.Generic.List(Of Integer), ByRef StaffEventToRoleIDS As System.Collections.Generic.List(Of Integer)) As Integer
        
        ''' <summary>
        ''' Lists WICStaff as a known type, so a WICStaff object in the returned StaffEvent graph
        ''' can be deserialized through this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetStaffEventByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetStaffEventByIDResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICStaff))>  _
        Function GetStaffEventByID(ByVal ID As Integer) As Crossroads.Model.StaffEvent
        
        ''' <summary>
        ''' Lists no known types, unlike GetStaffEventByID. A WICStaff object nested in this reply
        ''' is accepted only if the serializer learns of that type another way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllStaffEventsByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllStaffEventsByClinicIDResponse")>  _
        Function GetAllStaffEventsByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent)
        
        ''' <summary>
        ''' RequiredTime is declared as TimespanBase, with TimeSlot and
        ''' StaffEventResourceAvailability as the listed known types. The input and result lists
        ''' share the StaffEventResourceAvailability element type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckStaffEventResourcesAvailability", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckStaffEventResourcesAvailabilityResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.TimeSlot)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEventResourceAvailability))>  _
        Function CheckStaffEventResourcesAvailability(ByVal StaffEventID As Integer, ByVal ScheduledDate As Date, ByVal RequiredTime As Crossroads.Model.TimespanBase, ByVal InputCriteria As System.Collections.Generic.List(Of Crossroads.Model.StaffEventResourceAvailability)) As System.Collections.Generic.List(Of Crossroads.Model.StaffEventResourceAvailability)
        
        ''' <summary>
        ''' Takes a criteria object and returns StaffEventWICStaffSearchResult objects.
        ''' GetWICStaffAccessibleLocations returns the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAvailableWICStaffForStaffEvent", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAvailableWICStaffForStaffEventResponse")>  _
        Function GetAvailableWICStaffForStaffEvent(ByVal Criteria As Crossroads.Model.StaffEventWICStaffSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.StaffEventWICStaffSearchResult)
        
        ''' <summary>
        ''' Takes an Integer named ID and returns the same result type as
        ''' GetAvailableWICStaffForStaffEvent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetWICStaffAccessibleLocations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetWICStaffAccessibleLocationsResponse")>  _
        Function GetWICStaffAccessibleLocations(ByVal ID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEventWICStaffSearchResult)
        
        ''' <summary>
        ''' Takes a list of event IDs and returns one Boolean for the whole list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelStaffEvents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelStaffEventsResponse")>  _
        Function CancelStaffEvents(ByVal StaffEventIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Two Integers, StaffEventID then VendorID. Swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelTrainingEventRegistrationForVendor", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CancelTrainingEventRegistrationForVendorResponse")>  _
        Function CancelTrainingEventRegistrationForVendor(ByVal StaffEventID As Integer, ByVal VendorID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns one Appointment by ID. GetAppointmentsByIDs fetches many in a single round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentByIDResponse")>  _
        Function GetAppointmentByID(ByVal ID As Integer) As Crossroads.Model.Appointment
        
        ''' <summary>
        ''' Batch form of GetAppointmentByID. One request carries every ID, and one Appointment list
        ''' comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentsByIDs", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAppointmentsByIDsResponse")>  _
        Function GetAppointmentsByIDs(ByVal IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Two adjacent Boolean flags follow the appointment list. In a call such as (appts, True,
        ''' False), only position says which slots are meant, so named arguments help here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateAppointments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateAppointmentsResponse")>  _
        Function AddOrUpdateAppointments(ByVal Appts As System.Collections.Generic.List(Of Crossroads.Model.Appointment), ByVal MarkAppointmentSlotsAsAvailable As Boolean, ByVal MarkAssetSlotsAsAvailable As Boolean) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Declared as a Sub but not marked one-way, so it is still request-reply. The caller waits
        ''' for the empty reply, and service faults still reach the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckInWalkInAppointments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckInWalkInAppointmentsResponse")>  _
        Sub CheckInWalkInAppointments(ByVal appointments As System.Collections.Generic.List(Of Crossroads.Model.Appointment))
        
        ''' <summary>
        ''' Sends the event and four related lists ByVal in one request and returns a new StaffEvent
        ''' instance. The caller's objects are not updated, and WICStaff is a listed known type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateTrainingEvent", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateTrainingEventResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICStaff))>  _
        Function AddOrUpdateTrainingEvent(ByVal StaffEvent As Crossroads.Model.StaffEvent, ByVal CalendarStaffs As System.Collections.Generic.List(Of Crossroads.Model.StaffEventStaff), ByVal StaffEventVendors As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToVendor), ByVal StaffEventVendorRepresentatives As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToVendorRepresentative), ByVal StaffEventAssets As System.Collections.Generic.List(Of Crossroads.Model.StaffEventAsset)) As Crossroads.Model.StaffEvent
        
        ''' <summary>
        ''' Returns the StaffEvent alone. GetTrainingEventWithData returns the same event and also
        ''' fills five related lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTrainingEvent", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTrainingEventResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICStaff))>  _
        Function GetTrainingEvent(ByVal StaffEventID As Integer) As Crossroads.Model.StaffEvent
        
        ''' <summary>
        ''' All five list parameters are ByRef, so whatever the caller passes is sent in the request
        ''' and then overwritten by the reply's lists. Passing Nothing keeps the request small.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTrainingEventWithData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTrainingEventWithDataResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICStaff))>  _
        Function GetTrainingEventWithData(ByVal StaffEventID As Integer, ByRef Vendors As System.Collections.Generic.List(Of Crossroads.Model.Vendor), ByRef VendorRepresentatives As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative), ByRef StaffEventToVendors As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToVendor), ByRef StaffEventToVendorRepresentatives As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToVendorRepresentative), ByRef StaffEventStaffs As System.Collections.Generic.List(Of Crossroads.Model.StaffEventStaff)) As Crossroads.Model.StaffEvent
        
        ''' <summary>
        ''' The argument is ByRef and a VendorRepresentative is also returned. These are
        ''' deserialized from separate reply elements, so do not assume they are the same object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/PopulateVendorToVendorRepresentativesForVendorRepresentative", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/PopulateVendorToVendorRepresentativesForVendorRepresentativeResponse")>  _
        Function PopulateVendorToVendorRepresentativesForVendorRepresentative(ByRef VendorRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorRepresentative
        
        ''' <summary>
        ''' Returns VendorTrainingEventDisplay objects, while GetPastVendorTrainingEventsByVendorID
        ''' returns StaffEvent objects for the same kind of key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetFutureVendorTrainingEventsByVendorID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetFutureVendorTrainingEventsByVendorIDResponse")>  _
        Function GetFutureVendorTrainingEventsByVendorID(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingEventDisplay)
        
        ''' <summary>
        ''' Sends one history object and returns an Integer. WICStaff is listed so that a WICStaff
        ''' can appear in that object's graph.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/InsertOrUpdateVendorTrainingEventHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/InsertOrUpdateVendorTrainingEventHistoryResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICStaff))>  _
        Function InsertOrUpdateVendorTrainingEventHistory(ByVal VendorTrainingEventHistory As Crossroads.Model.VendorTrainingEventHistory) As Integer
        
        ''' <summary>
        ''' VendorWICID is a String here, unlike the Integer VendorID used elsewhere. FiscalYear is
        ''' an Integer, and the result is a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetVendorTrainingTypeforTIPReport", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetVendorTrainingTypeforTIPReportResponse")>  _
        Function GetVendorTrainingTypeforTIPReport(ByVal VendorWICID As String, ByVal FiscalYear As Integer) As String
        
        ''' <summary>
        ''' Returns StaffEvent objects, unlike the display type returned by
        ''' GetFutureVendorTrainingEventsByVendorID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPastVendorTrainingEventsByVendorID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPastVendorTrainingEventsByVendorIDResponse")>  _
        Function GetPastVendorTrainingEventsByVendorID(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent)
        
        ''' <summary>
        ''' Two integer lists and a Boolean. IncludeAdditionalData is the only switch here on how
        ''' much comes back, so passing False can shrink the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetFutureOpenVendorTrainingEvents", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetFutureOpenVendorTrainingEventsResponse")>  _
        Function GetFutureOpenVendorTrainingEvents(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal ctTrainingEventTypeIDs As System.Collections.Generic.List(Of Integer), ByVal IncludeAdditionalData As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent)
        
        ''' <summary>
        ''' Takes three Integers, then a list of representatives, and returns a new StaffEvent. The
        ''' three Integers come in order: event, vendor, then ctVendorRepresentativeTypeID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/InsertOrUpdateStaffEventVendorRepresentatives", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/InsertOrUpdateStaffEventVendorRepresentativesResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.WICStaff))>  _
        Function InsertOrUpdateStaffEventVendorRepresentatives(ByVal StaffEventID As Integer, ByVal VendorID As Integer, ByVal ctVendorRepresentativeTypeID As Integer, ByVal VendorRepresentatives As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative)) As Crossroads.Model.StaffEvent
        
        ''' <summary>
        ''' Single-representative counterpart. VendorID comes first and the type ID second, and a
        ''' new VendorRepresentative instance is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/InsertOrUpdateVendorRepresentative", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/InsertOrUpdateVendorRepresentativeResponse")>  _
        Function InsertOrUpdateVendorRepresentative(ByVal VendorID As Integer, ByVal ctVendorRepresentativeTypeID As Integer, ByVal VendorRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorRepresentative
        
        ''' <summary>
        ''' Takes a TrainingEventID and returns the VendorTrainingEventHistory list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetVendorTrainingEventHistoryForEvent", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetVendorTrainingEventHistoryForEventResponse")>  _
        Function GetVendorTrainingEventHistoryForEvent(ByVal TrainingEventID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingEventHistory)
        
        ''' <summary>
        ''' Sends a list ByVal and returns a list of the same type. Read saved values from the
        ''' returned list, because the caller's list is not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateVendorTrainingEventHistories", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateVendorTrainingEventHistoriesResponse")>  _
        Function AddOrUpdateVendorTrainingEventHistories(ByVal VendorTrainingEventHistories As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingEventHistory)) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingEventHistory)
        
        ''' <summary>
        ''' MasterCalendarConflict is written without a namespace, so it resolves through the
        ''' enclosing namespace or project imports. Both enums serialize by member name, and
        ''' IsInPreviewMode is the final Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckIfWeCanApplyTemplateOnSelectedDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/CheckIfWeCanApplyTemplateOnSelectedDatesResponse")>  _
        Function CheckIfWeCanApplyTemplateOnSelectedDates(ByVal ClinicID As Integer, ByVal TemplateType As Crossroads.Model.AppointmentModule.TemplateType, ByVal TemplateOption As Crossroads.Model.AppointmentModule.AppointmentTemplateDurationType, ByVal TemplateID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ListOfSelectedDates As System.Collections.Generic.List(Of Date), ByVal IsInPreviewMode As Boolean) As System.Collections.Generic.List(Of MasterCalendarConflict)
        
        ''' <summary>
        ''' Shares most parameters with CheckIfWeCanApplyTemplateOnSelectedDates, but
        ''' AppointmentAllTemplateApplyOptionID and ApplyOptionData are inserted before TemplateID.
        ''' Positional calls copied from the check call shift every later argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ApplyTemplateOnSelectedDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ApplyTemplateOnSelectedDatesResponse")>  _
        Function ApplyTemplateOnSelectedDates(ByVal ClinicID As Integer, ByVal TemplateType As Crossroads.Model.AppointmentModule.TemplateType, ByVal TemplateOption As Crossroads.Model.AppointmentModule.AppointmentTemplateDurationType, ByVal AppointmentAllTemplateApplyOptionID As Integer, ByVal ApplyOptionData As String, ByVal TemplateID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ListOfSelectedDates As System.Collections.Generic.List(Of Date)) As Boolean
        
        ''' <summary>
        ''' Each returned Tuple pairs a Date in Item1 with that date's clinic-hour list in Item2.
        ''' The parameter is spelled ClinicId, with that casing on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayClinicHoursForSelectedDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayClinicHoursForSelectedDatesResponse")>  _
        Function GetMasterCalendarDayClinicHoursForSelectedDates(ByVal ClinicId As Integer, ByVal SelectedDates As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of Tuple(Of Date, System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDayClinicHour)))
        
        ''' <summary>
        ''' Returns one MasterCalendarDayAsset by ID. The spelling "Assetby" is part of the
        ''' operation name and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayAssetbyID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayAssetbyIDResponse")>  _
        Function GetMasterCalendarDayAssetbyID(ByVal ID As Integer) As Crossroads.Model.MasterCalendarDayAsset
        
        ''' <summary>
        ''' Same Date-plus-list Tuple shape as the clinic-hours call, with MasterCalendarDayAsset
        ''' lists in Item2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayAssetsForSelectedDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayAssetsForSelectedDatesResponse")>  _
        Function GetMasterCalendarDayAssetsForSelectedDates(ByVal ClinicID As Integer, ByVal SelectedDates As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of Tuple(Of Date, System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDayAsset)))
        
        ''' <summary>
        ''' Adds an AssetID after the date list, so a single asset's entries come back in the same
        ''' Tuple shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayAssetsForSelectedDatesByAssetID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarDayAssetsForSelectedDatesByAssetIDResponse")>  _
        Function GetMasterCalendarDayAssetsForSelectedDatesByAssetID(ByVal ClinicID As Integer, ByVal SelectedDates As System.Collections.Generic.List(Of Date), ByVal AssetID As Integer) As System.Collections.Generic.List(Of Tuple(Of Date, System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDayAsset)))
        
        ''' <summary>
        ''' Same Tuple shape, carrying MasterCalendarSlot lists in Item2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarSlotsForSelectedDates", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarSlotsForSelectedDatesResponse")>  _
        Function GetMasterCalendarSlotsForSelectedDates(ByVal ClinicID As Integer, ByVal SelectedDates As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of Tuple(Of Date, System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarSlot)))
        
        ''' <summary>
        ''' Returns TemplateApplied objects for one clinic. The plural "Applieds" is part of the
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTemplateApplieds", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetTemplateAppliedsResponse")>  _
        Function GetTemplateApplieds(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TemplateApplied)
        
        ''' <summary>
        ''' Same Integer, Integer and Boolean shape as the other template list calls, returning
        ''' AppointmentTemplateListItem objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClassTemplatesListByClinicIDAndDurationType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClassTemplatesListByClinicIDAndDurationTypeResponse")>  _
        Function GetNutritionEducationClassTemplatesListByClinicIDAndDurationType(ByVal ClinicID As Integer, ByVal DurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Returns NutritionEducationClassTemplateTimeSlot objects for one template ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllNutritionEducationClassTemplateTimeSlotsByTemplateID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllNutritionEducationClassTemplateTimeSlotsByTemplateIDResponse")>  _
        Function GetAllNutritionEducationClassTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClassTemplateTimeSlot)
        
        ''' <summary>
        ''' Returns one NutritionEducationClassTemplate by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClassTemplateByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationClassTemplateByIDResponse")>  _
        Function GetNutritionEducationClassTemplateByID(ByVal NutritionEducationClassTemplateID As Integer) As Crossroads.Model.NutritionEducationClassTemplate
        
        ''' <summary>
        ''' Template is ByRef, as with AddOrUpdateAppointmentSlotTemplate. The caller's variable is
        ''' replaced by the reply's instance, while an Integer is also returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateNutritionEducationClassTemplate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/AddOrUpdateNutritionEducationClassTemplateResponse")>  _
        Function AddOrUpdateNutritionEducationClassTemplate(ByRef Template As Crossroads.Model.NutritionEducationClassTemplate) As Integer
        
        ''' <summary>
        ''' Single clinic-ID form returning active nutrition-education template list items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveNutritionEducationClassTemplatesListByClinicID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetActiveNutritionEducationClassTemplatesListByClinicIDResponse")>  _
        Function GetActiveNutritionEducationClassTemplatesListByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Despite "ByClassType" in the name, it takes no arguments and returns a
        ''' NutritionEducationTopic list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationTopicsByClassType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationTopicsByClassTypeResponse")>  _
        Function GetNutritionEducationTopicsByClassType() As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationTopic)
        
        ''' <summary>
        ''' Its parameter is named TopicID, and that element name is what the service reads. It
        ''' returns one NutritionEducationTopic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationTopicsByClassTypeID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNutritionEducationTopicsByClassTypeIDResponse")>  _
        Function GetNutritionEducationTopicsByClassTypeID(ByVal TopicID As Integer) As Crossroads.Model.NutritionEducationTopic
        
        ''' <summary>
        ''' Single clinic-ID form returning every nutrition-education template list item the service
        ''' sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllNutritionEducationClassTemplatesList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAllNutritionEducationClassTemplatesListResponse")>  _
        Function GetAllNutritionEducationClassTemplatesList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem)
        
        ''' <summary>
        ''' Takes the concrete availability criteria and returns MasterCalendarDay objects, not
        ''' Appointment objects like the two Find calls that follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SearchAppointmentsForAvailability", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SearchAppointmentsForAvailabilityResponse")>  _
        Function SearchAppointmentsForAvailability(ByVal SearchFilter As Crossroads.Model.AppointmentAvailabilitySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDay)
        
        ''' <summary>
        ''' Takes the same criteria plus an Integer and returns Appointment objects. The Integer is
        ''' sent as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindNthAppointmentAvailability", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindNthAppointmentAvailabilityResponse")>  _
        Function FindNthAppointmentAvailability(ByVal SearchFilter As Crossroads.Model.AppointmentAvailabilitySearchCriteria, ByVal NthAvailabilityValue As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Two adjacent Integers follow the criteria: the count to return, then ResultsSetIndex.
        ''' Swapping them, for example sending (filter, 2, 10) instead of (filter, 10, 2), compiles
        ''' but asks for something else.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindAppointmentAvailability", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindAppointmentAvailabilityResponse")>  _
        Function FindAppointmentAvailability(ByVal SearchFilter As Crossroads.Model.AppointmentAvailabilitySearchCriteria, ByVal NoOfAvailableAppointmentsToBeReturned As Integer, ByVal ResultsSetIndex As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Same signature and known-type list as GetDefaultAppointmentData. Only the Action
        ''' separates the two operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetDefaultAppointmentDataWithoutScheduledAppointments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetDefaultAppointmentDataWithoutScheduledAppointmentsResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AppointmentAvailabilitySearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastNutritionEducationClassSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NutritionEducationClassSearchCriteria))>  _
        Function GetDefaultAppointmentDataWithoutScheduledAppointments(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDay)
        
        ''' <summary>
        ''' Declared with the base criteria type, so only the eight listed criteria classes
        ''' serialize. Any other derived class fails at call time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetDefaultAppointmentData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetDefaultAppointmentDataResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AppointmentAvailabilitySearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastNutritionEducationClassSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NutritionEducationClassSearchCriteria))>  _
        Function GetDefaultAppointmentData(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDay)
        
        ''' <summary>
        ''' Same base-criteria parameter and known types, but returns ClinicHoursOfOperation objects
        ''' instead of calendar days.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicOperatingHours", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicOperatingHoursResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AppointmentAvailabilitySearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastNutritionEducationClassSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NutritionEducationClassSearchCriteria))>  _
        Function GetClinicOperatingHours(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursOfOperation)
        
        ''' <summary>
        ''' Takes explicit dates instead of a criteria object and returns the same type as
        ''' GetClinicOperatingHours.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicOperatingHoursForSelectedDays", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetClinicOperatingHoursForSelectedDaysResponse")>  _
        Function GetClinicOperatingHoursForSelectedDays(ByVal ClinicID As Integer, ByVal CalendarDays As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursOfOperation)
        
        ''' <summary>
        ''' The parameter is named SearchCriteria, not SearchFilter as in the sibling calls, and
        ''' that name is the element on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAssetsAvailabilityData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetAssetsAvailabilityDataResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.AppointmentAvailabilitySearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastAppointmentSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.PastNutritionEducationClassSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.NutritionEducationClassSearchCriteria))>  _
        Function GetAssetsAvailabilityData(ByVal SearchCriteria As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDay)
        
        ''' <summary>
        ''' Declares the concrete scheduled-appointment criteria and lists two other criteria
        ''' classes as known types. This lets either of those be sent in this operation's messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ScheduledAppointmentSearch", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ScheduledAppointmentSearchResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria))>  _
        Function ScheduledAppointmentSearch(ByVal SearchCriteria As Crossroads.Model.ScheduledAppointmentSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Takes PastAppointmentSearchCriteria and lists no known types. It returns Appointment
        ''' objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPastAppointments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPastAppointmentsResponse")>  _
        Function GetPastAppointments(ByVal SearchCriteria As Crossroads.Model.PastAppointmentSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Takes PastNutritionEducationClassSearchCriteria and returns NutritionEducationClass
        ''' objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPastNutritionEducationClasses", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetPastNutritionEducationClassesResponse")>  _
        Function GetPastNutritionEducationClasses(ByVal SearchCriteria As Crossroads.Model.PastNutritionEducationClassSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass)
        
        ''' <summary>
        ''' IndividualAppointmentFilter maps an Integer key to a list of Strings. Each key can occur
        ''' only once, so adding a duplicate throws on the caller's side before anything is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindFutureDuplicateAppointments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindFutureDuplicateAppointmentsResponse")>  _
        Function FindFutureDuplicateAppointments(ByVal StartDate As Date, ByVal EndDate As Date, ByVal FamilyID As Integer, ByVal IndividualAppointmentFilter As System.Collections.Generic.Dictionary(Of Integer, System.Collections.Generic.List(Of String))) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Takes a date range and a list of family IDs. The Dates are serialized with their
        ''' DateTimeKind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindFutureFamilyAppointments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindFutureFamilyAppointmentsResponse")>  _
        Function FindFutureFamilyAppointments(ByVal StartDate As Date, ByVal EndDate As Date, ByVal FamilyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Returns one MasterCalendarSlot by ID. GetMasterCalendarSlots fetches many in one
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarSlotByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarSlotByIDResponse")>  _
        Function GetMasterCalendarSlotByID(ByVal ID As Integer) As Crossroads.Model.MasterCalendarSlot
        
        ''' <summary>
        ''' Returns a Tuple whose Item1 is an Integer, Item2 a String and Item3 a Boolean, with no
        ''' names on the wire. Time is a TimespanBase with the same two known types as
        ''' MarkUnavailability. "Genric" is spelled as in the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindLeastLoadedStaffOrGenricRoleID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/FindLeastLoadedStaffOrGenricRoleIDResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.TimeSlot)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.StaffEventResourceAvailability))>  _
        Function FindLeastLoadedStaffOrGenricRoleID(ByVal CalendarDate As Date, ByVal ClinicID As Integer, ByVal Time As Crossroads.Model.TimespanBase, ByVal AppointmentTypeID As Integer) As System.Tuple(Of Integer, String, Boolean)
        
        ''' <summary>
        ''' Takes a list of individual IDs and returns Appointment objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetScheduledAppointmentsForIndividuals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetScheduledAppointmentsForIndividualsResponse")>  _
        Function GetScheduledAppointmentsForIndividuals(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Same individual-ID list input, returning NutritionEducationClass objects instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetScheduledNutritionEducationClassForIndividuals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetScheduledNutritionEducationClassForIndividualsResponse")>  _
        Function GetScheduledNutritionEducationClassForIndividuals(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass)
        
        ''' <summary>
        ''' Each returned Tuple carries an Integer, two Dates and another Integer as Item1 to Item4,
        ''' with no names to tell the Dates apart other than position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNextPossibleAppointments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetNextPossibleAppointmentsResponse")>  _
        Function GetNextPossibleAppointments(ByVal ClinicID As Integer, ByVal FamilyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Date, Date, Integer))
        
        ''' <summary>
        ''' Takes a clinic ID and one Date and returns Appointment objects. The Date is serialized
        ''' with its DateTimeKind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetDailyAppointmentSchedule", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetDailyAppointmentScheduleResponse")>  _
        Function GetDailyAppointmentSchedule(ByVal ClinicID As Integer, ByVal ScheduledDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Same criteria type and known types as ScheduledAppointmentSearch, with its own Action.
        ''' Swapping the two methods compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ScheduledAppointmentSearchWithFamilyMemberDetails", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ScheduledAppointmentSearchWithFamilyMemberDetailsResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria))>  _
        Function ScheduledAppointmentSearchWithFamilyMemberDetails(ByVal SearchCriteria As Crossroads.Model.ScheduledAppointmentSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.Appointment)
        
        ''' <summary>
        ''' Takes a list of appointment IDs, while the cancellation check below takes a single ID.
        ''' Each returns one Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipants", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipantsResponse")>  _
        Function IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipants(ByVal AppointmentIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Single-ID counterpart of the reschedule limit check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/IsAppointmentCancellationAttemptWithinAllowedLimitForParticipants", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/IsAppointmentCancellationAttemptWithinAllowedLimitForParticipantsResponse")>  _
        Function IsAppointmentCancellationAttemptWithinAllowedLimitForParticipants(ByVal AppointmentID As Integer) As Boolean
        
        ''' <summary>
        ''' Sends a whole Appointment and returns one Integer. The Appointment is ByVal and is not
        ''' updated on the caller's side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarSlotIDForNewAppointment", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetMasterCalendarSlotIDForNewAppointmentResponse")>  _
        Function GetMasterCalendarSlotIDForNewAppointment(ByVal Appointment As Crossroads.Model.Appointment) As Integer
        
        ''' <summary>
        ''' Takes a list of clinic IDs and returns TelehealthAppointment objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetUpcomingTelehealthAppointments", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetUpcomingTelehealthAppointmentsResponse")>  _
        Function GetUpcomingTelehealthAppointments(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthAppointment)
        
        ''' <summary>
        ''' Returns TelehealthApptCancel objects, unlike the reschedule list, which returns
        ''' TelehealthApptRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCancelTelehealthAppointmentRequestList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetCancelTelehealthAppointmentRequestListResponse")>  _
        Function GetCancelTelehealthAppointmentRequestList(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthApptCancel)
        
        ''' <summary>
        ''' Returns the same TelehealthApptRequest type as GetNewTelehealthAppointmentRequestList,
        ''' for the same clinic-ID list input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetRescheduleTelehealthAppointmentRequestList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/GetRescheduleTelehealthAppointmentRequestListResponse")>  _
        Function GetRescheduleTelehealthAppointmentRequestList(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthApptRequest)
        
        ''' <summary>
        ''' NewRequestID is nullable, so Nothing is sent as nil rather than 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SetTelehealthAppointmentRequestComplete", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/SetTelehealthAppointmentRequestCompleteResponse")>  _
        Function SetTelehealthAppointmentRequestComplete(ByVal NewRequestID As System.Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Takes one appointment ID and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/UpdateTelehealthAppointmentUpdateStatus", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/UpdateTelehealthAppointmentUpdateStatusResponse")>  _
        Function UpdateTelehealthAppointmentUpdateStatus(ByVal AppointmentID As Integer) As Boolean
        
        ''' <summary>
        ''' Parameterless request-reply call. The caller blocks until the reply arrives, and a
        ''' long-running call can exceed the binding's send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessTelehealthPortalDataCleanup", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IAppointmentDataService/ProcessTelehealthPortalDataCleanupResponse")>  _
        Function ProcessTelehealthPortalDataCleanup() As Boolean
        
    End Interface
    
End Namespace
