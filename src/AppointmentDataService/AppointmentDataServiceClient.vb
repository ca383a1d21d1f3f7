' Gives callers a typed, synchronous client for the remote appointment data service. Each public
' member implements one IAppointmentDataService operation by handing its arguments, in order, to
' the WCF channel exposed by ClientBase, then returning whatever the reply carries. The
' constructors only choose how the endpoint is configured, and ClientBase opens the channel on the
' first use of Channel, so no explicit Open call is needed before the first operation. Nothing
' here checks, converts or caches arguments, so nulls, empty lists and unknown IDs reach the
' service exactly as given. Failures surface as the exceptions the channel throws, and ByRef
' parameters receive the values the reply assigns to them.
Namespace AppointmentDataService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over every member of this class, so breakpoints
    ''' for tracing a call belong in the caller or in the service, not here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AppointmentDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of AppointmentDataService.IAppointmentDataService)
        Implements AppointmentDataService.IAppointmentDataService
        
        ''' <summary>
        ''' Reads the single client endpoint configured for the IAppointmentDataService contract;
        ''' ClientBase throws InvalidOperationException when the configuration has none or more than
        ''' one such endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the client endpoint element whose name attribute matches
        ''' endpointConfigurationName, so several configured endpoints for this contract can coexist
        ''' and be selected at run time.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours still come from the named configuration element, but the address
        ''' string replaces the configured address, for example to point the same settings at
        ''' another server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except that an EndpointAddress object can also carry
        ''' identity and address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No configuration file is read on this path, so timeouts, message size limits and
        ''' security must already be set on the binding object before it is passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The Boolean is decided remotely for one individual ID; nothing is cached on this side,
        ''' so each call is a separate round trip to the service.
        ''' </summary>
        Public Function IsIndividualNeedsNutritionEducationIndividualAppointment(ByVal IndividualID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.IsIndividualNeedsNutritionEducationIndividualAppointment
            Return MyBase.Channel.IsIndividualNeedsNutritionEducationIndividualAppointment(IndividualID)
        End Function
        
        ''' <summary>
        ''' Fetches all the listed slot IDs in one request, so many slots cost a single round trip;
        ''' the list goes out as given, duplicates included.
        ''' </summary>
        Public Function GetMasterCalendarSlots(ByVal SlotIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarSlot) Implements AppointmentDataService.IAppointmentDataService.GetMasterCalendarSlots
            Return MyBase.Channel.GetMasterCalendarSlots(SlotIDs)
        End Function
        
        ''' <summary>
        ''' The whole slot and its whole day object travel in the request; the conflicting slots
        ''' come back as a new list built from the reply.
        ''' </summary>
        Public Function GetConflictingMasterCalendarSlots(ByVal Slot As Crossroads.Model.MasterCalendarSlot, ByVal MasterCalendarData As Crossroads.Model.MasterCalendarDay) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarSlot) Implements AppointmentDataService.IAppointmentDataService.GetConflictingMasterCalendarSlots
            Return MyBase.Channel.GetConflictingMasterCalendarSlots(Slot, MasterCalendarData)
        End Function
        
        ''' <summary>
        ''' The criteria object is passed ByVal, so anything the service assigns to it stays remote;
        ''' the returned Integer is the only value that comes back.
        ''' </summary>
        Public Function SaveAppUserCalendarCriteriaInformation(ByVal AppUserCalendarCriteria As Crossroads.Model.AppUserCalendarCriteria) As Integer Implements AppointmentDataService.IAppointmentDataService.SaveAppUserCalendarCriteriaInformation
            Return MyBase.Channel.SaveAppUserCalendarCriteriaInformation(AppUserCalendarCriteria)
        End Function
        
        ''' <summary>
        ''' A whole list of detail rows is saved in one request, but only one Integer returns, so
        ''' per-row outcomes are not reported to the caller.
        ''' </summary>
        Public Function SaveAppUserCalendarCriteriaDetail(ByVal AppUserCalendarCriteriaDetails As System.Collections.Generic.List(Of Crossroads.Model.AppUserCalendarCriteriaDetail)) As Integer Implements AppointmentDataService.IAppointmentDataService.SaveAppUserCalendarCriteriaDetail
            Return MyBase.Channel.SaveAppUserCalendarCriteriaDetail(AppUserCalendarCriteriaDetails)
        End Function
        
        ''' <summary>
        ''' Identifies what to delete by a full criteria object rather than by an ID; the Integer
        ''' reply is whatever the service reports for the delete.
        ''' </summary>
        Public Function DeleteAppUserCalendarCriteriaDetails(ByVal AppUserCalendarCriteria As Crossroads.Model.AppUserCalendarCriteria) As Integer Implements AppointmentDataService.IAppointmentDataService.DeleteAppUserCalendarCriteriaDetails
            Return MyBase.Channel.DeleteAppUserCalendarCriteriaDetails(AppUserCalendarCriteria)
        End Function
        
        ''' <summary>
        ''' The lookup takes both the user object and a clinic ID; because the reply is a reference
        ''' type, it can be Nothing and should be checked before use.
        ''' </summary>
        Public Function GetAppUserCalendarCriteria(ByVal AppUser As Crossroads.Model.AppUser, ByVal ClinicID As Integer) As Crossroads.Model.AppUserCalendarCriteria Implements AppointmentDataService.IAppointmentDataService.GetAppUserCalendarCriteria
            Return MyBase.Channel.GetAppUserCalendarCriteria(AppUser, ClinicID)
        End Function
        
        ''' <summary>
        ''' Deletes by two plain integers, unlike DeleteAppUserCalendarCriteriaDetails, which takes
        ''' a criteria object; the Integer reply is the service's result for that delete.
        ''' </summary>
        Public Function DeleteAppUserCalendarCriteriaByAppUserID(ByVal AppUserID As Integer, ByVal ClinicID As Integer) As Integer Implements AppointmentDataService.IAppointmentDataService.DeleteAppUserCalendarCriteriaByAppUserID
            Return MyBase.Channel.DeleteAppUserCalendarCriteriaByAppUserID(AppUserID, ClinicID)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so the service alone decides which slots are affected; the caller
        ''' gets only a Boolean, and any failure beyond that arrives as an exception.
        ''' </summary>
        Public Function CleanupMasterCalendarSlots() As Boolean Implements AppointmentDataService.IAppointmentDataService.CleanupMasterCalendarSlots
            Return MyBase.Channel.CleanupMasterCalendarSlots
        End Function
        
        ''' <summary>
        ''' The criteria object is the only input; the online variant below takes the same criteria
        ''' type plus a separate family ID argument.
        ''' </summary>
        Public Function SearchNutritionEducationClassAvailability(ByVal SearchFilter As Crossroads.Model.NutritionEducationClassSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass) Implements AppointmentDataService.IAppointmentDataService.SearchNutritionEducationClassAvailability
            Return MyBase.Channel.SearchNutritionEducationClassAvailability(SearchFilter)
        End Function
        
        ''' <summary>
        ''' Same criteria type as the plain search, with the family ID as a second positional
        ''' argument; only position matters, so the leading underscore in the name has no effect.
        ''' </summary>
        Public Function SearchOnlineNutritionEducationClassAvailability(ByVal SearchFilter As Crossroads.Model.NutritionEducationClassSearchCriteria, ByVal _FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass) Implements AppointmentDataService.IAppointmentDataService.SearchOnlineNutritionEducationClassAvailability
            Return MyBase.Channel.SearchOnlineNutritionEducationClassAvailability(SearchFilter, _FamilyID)
        End Function
        
        ''' <summary>
        ''' Returns bare Integer IDs rather than category objects, so a caller that needs category
        ''' details has to resolve those IDs itself.
        ''' </summary>
        Public Function GetNutritionEducationClassWICCategoryByClassID(ByVal _ClassID As Integer) As System.Collections.Generic.List(Of Integer) Implements AppointmentDataService.IAppointmentDataService.GetNutritionEducationClassWICCategoryByClassID
            Return MyBase.Channel.GetNutritionEducationClassWICCategoryByClassID(_ClassID)
        End Function
        
        ''' <summary>
        ''' Declared with the base criteria type; a derived criteria object can be sent only if the
        ''' service contract knows that type, otherwise serialization of the request fails.
        ''' </summary>
        Public Function DefaultNutritionalEducationClassSearch(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass) Implements AppointmentDataService.IAppointmentDataService.DefaultNutritionalEducationClassSearch
            Return MyBase.Channel.DefaultNutritionalEducationClassSearch(SearchFilter)
        End Function
        
        ''' <summary>
        ''' Returns a single class for one ID; a reference-type reply, so an unknown ID can come
        ''' back as Nothing rather than as an exception.
        ''' </summary>
        Public Function GetNutritionEducationClassByClassID(ByVal _ClassID As Integer) As Crossroads.Model.NutritionEducationClass Implements AppointmentDataService.IAppointmentDataService.GetNutritionEducationClassByClassID
            Return MyBase.Channel.GetNutritionEducationClassByClassID(_ClassID)
        End Function
        
        ''' <summary>
        ''' Sends the class ID and a mode ID and receives a NutritionEducationClass from the reply;
        ''' local copies of the class are not refreshed, so callers should keep the returned object.
        ''' </summary>
        Public Function UpdateNutritionEducationClass(ByVal NutritionEducationClassID As Integer, ByVal ctNutritionEducationClassModeID As Integer) As Crossroads.Model.NutritionEducationClass Implements AppointmentDataService.IAppointmentDataService.UpdateNutritionEducationClass
            Return MyBase.Channel.UpdateNutritionEducationClass(NutritionEducationClassID, ctNutritionEducationClassModeID)
        End Function
        
        ''' <summary>
        ''' Also takes the base criteria type, so the same known-type rule applies to derived
        ''' criteria; the reply is a list of StaffEvent objects.
        ''' </summary>
        Public Function DefaultStaffEventSearch(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent) Implements AppointmentDataService.IAppointmentDataService.DefaultStaffEventSearch
            Return MyBase.Channel.DefaultStaffEventSearch(SearchFilter)
        End Function
        
        ''' <summary>
        ''' Vendor-training search with its own criteria type; the reply uses the same StaffEvent
        ''' list shape as the staff event searches around it.
        ''' </summary>
        Public Function VendorTrainingAppointmentSearch(ByVal SearchCriteria As Crossroads.Model.ScheduledVendorTrainingEventSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent) Implements AppointmentDataService.IAppointmentDataService.VendorTrainingAppointmentSearch
            Return MyBase.Channel.VendorTrainingAppointmentSearch(SearchCriteria)
        End Function
        
        ''' <summary>
        ''' Nothing in this method reads the criteria; all filtering by location happens remotely,
        ''' and the method only relays the criteria object and the resulting list.
        ''' </summary>
        Public Function StaffEventSearchByLocation(ByVal SearchFilter As Crossroads.Model.ScheduledStaffEventSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent) Implements AppointmentDataService.IAppointmentDataService.StaffEventSearchByLocation
            Return MyBase.Channel.StaffEventSearchByLocation(SearchFilter)
        End Function
        
        ''' <summary>
        ''' Staff-training counterpart of VendorTrainingAppointmentSearch, using a separate criteria
        ''' type but the same StaffEvent list as its reply.
        ''' </summary>
        Public Function StaffTrainingAppointmentSearch(ByVal SearchCriteria As Crossroads.Model.ScheduledStaffTrainingEventSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent) Implements AppointmentDataService.IAppointmentDataService.StaffTrainingAppointmentSearch
            Return MyBase.Channel.StaffTrainingAppointmentSearch(SearchCriteria)
        End Function
        
        ''' <summary>
        ''' Add-or-update of one scanned-document link; the passed object is not updated in place,
        ''' so the Integer reply is the only result the caller receives.
        ''' </summary>
        Public Function AddOrUpdateStaffEventScannedDocument(ByVal ScannedDocument As Crossroads.Model.StaffEventToScannedDocument) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateStaffEventScannedDocument
            Return MyBase.Channel.AddOrUpdateStaffEventScannedDocument(ScannedDocument)
        End Function
        
        ''' <summary>
        ''' The whole attendee list goes in one request with a single Boolean outcome, so a False
        ''' result does not say which attendee was affected.
        ''' </summary>
        Public Function SaveOrUpdateNutritionEducationClassAttendee(ByVal NutritionEducationClassAttendees As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClassAttendee)) As Boolean Implements AppointmentDataService.IAppointmentDataService.SaveOrUpdateNutritionEducationClassAttendee
            Return MyBase.Channel.SaveOrUpdateNutritionEducationClassAttendee(NutritionEducationClassAttendees)
        End Function
        
        ''' <summary>
        ''' Same input and output shape as GetNutritionEducationClassByClassID: one Integer in, one
        ''' NutritionEducationClass out, which may be Nothing.
        ''' </summary>
        Public Function GetNutritionEducationClass(ByVal NutritionEducationClassID As Integer) As Crossroads.Model.NutritionEducationClass Implements AppointmentDataService.IAppointmentDataService.GetNutritionEducationClass
            Return MyBase.Channel.GetNutritionEducationClass(NutritionEducationClassID)
        End Function
        
        ''' <summary>
        ''' The class ID is Nullable, so Nothing can be sent; how the service treats a missing class
        ''' ID is decided remotely, while the individual IDs travel as a list.
        ''' </summary>
        Public Function CancelNutritionEducationClassForFamily(ByVal FamilyID As Integer, ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal NutritionEducationClassID As System.Nullable(Of Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.CancelNutritionEducationClassForFamily
            Return MyBase.Channel.CancelNutritionEducationClassForFamily(FamilyID, IndividualIDs, NutritionEducationClassID)
        End Function
        
        ''' <summary>
        ''' Always yields a plain Integer, even when no booking exists; the value the service uses
        ''' for that case is not set by this method.
        ''' </summary>
        Public Function GetBookedNutritionEducationClassIDForAttendeeByTopicID(ByVal _TopicID As Integer, ByVal _IndividualID As Integer) As Integer Implements AppointmentDataService.IAppointmentDataService.GetBookedNutritionEducationClassIDForAttendeeByTopicID
            Return MyBase.Channel.GetBookedNutritionEducationClassIDForAttendeeByTopicID(_TopicID, _IndividualID)
        End Function
        
        ''' <summary>
        ''' A yes-or-no check by family ID only, without a clinic;
        ''' NutritionEducationClassScheduledForFamilyClinic below narrows by clinic and returns IDs
        ''' instead of a Boolean.
        ''' </summary>
        Public Function IsNutritionEducationClassScheduledForFamily(ByVal FamilyID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.IsNutritionEducationClassScheduledForFamily
            Return MyBase.Channel.IsNutritionEducationClassScheduledForFamily(FamilyID)
        End Function
        
        ''' <summary>
        ''' Returns a list of Integer IDs, the same type that
        ''' CancelNutritionEducationClassForFamilyClinic accepts for its ClassIDs argument, so one
        ''' reply can feed the other call directly.
        ''' </summary>
        Public Function NutritionEducationClassScheduledForFamilyClinic(ByVal FamilyID As Integer, ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer) Implements AppointmentDataService.IAppointmentDataService.NutritionEducationClassScheduledForFamilyClinic
            Return MyBase.Channel.NutritionEducationClassScheduledForFamilyClinic(FamilyID, ClinicID)
        End Function
        
        ''' <summary>
        ''' Cancels by family ID and a list of class IDs; an empty list is still sent, and what
        ''' happens then is up to the service.
        ''' </summary>
        Public Function CancelNutritionEducationClassForFamilyClinic(ByVal FamilyID As Integer, ByVal ClassIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.CancelNutritionEducationClassForFamilyClinic
            Return MyBase.Channel.CancelNutritionEducationClassForFamilyClinic(FamilyID, ClassIDs)
        End Function
        
        ''' <summary>
        ''' Despite the word Total in the name, the reply is a list of attendee objects, not a
        ''' number; any totals are whatever those rows carry.
        ''' </summary>
        Public Function NutritionEducationClassTotalAttendanceByClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClassAttendee) Implements AppointmentDataService.IAppointmentDataService.NutritionEducationClassTotalAttendanceByClinicIDList
            Return MyBase.Channel.NutritionEducationClassTotalAttendanceByClinicIDList(StartDate, EndDate, ClinicIDs)
        End Function
        
        ''' <summary>
        ''' Because RescheduleAppointmentPrintFields is ByRef, the caller's variable is overwritten
        ''' with the list the reply supplies, so any list held before the call is replaced, not
        ''' appended to. The main result pairs two Appointment objects per tuple; the items have no
        ''' names, so callers must rely on Item1 and Item2 in the order the service fills them.
        ''' UseSameWICStaff and the selected date are sent unchanged with the clinic and appointment
        ''' IDs.
        ''' </summary>
        Public Function GetFirstAvailabilityForRescheduleAppointmentsInMass(ByVal ClinicID As Integer, ByVal SelectedDate As Date, ByVal UseSameWICStaff As Boolean, ByVal AppointmentIDs As System.Collections.Generic.List(Of Integer), ByRef RescheduleAppointmentPrintFields As System.Collections.Generic.List(Of Crossroads.Model.RescheduleAppointmentPrintField)) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.Appointment, Crossroads.Model.Appointment)) Implements AppointmentDataService.IAppointmentDataService.GetFirstAvailabilityForRescheduleAppointmentsInMass
            Return MyBase.Channel.GetFirstAvailabilityForRescheduleAppointmentsInMass(ClinicID, SelectedDate, UseSameWICStaff, AppointmentIDs, RescheduleAppointmentPrintFields)
        End Function
        
        ''' <summary>
        ''' Fetches one master calendar day by its Integer ID; the reply is a reference type and can
        ''' be Nothing.
        ''' </summary>
        Public Function GetMasterCalendarDayByID(ByVal ID As Integer) As Crossroads.Model.MasterCalendarDay Implements AppointmentDataService.IAppointmentDataService.GetMasterCalendarDayByID
            Return MyBase.Channel.GetMasterCalendarDayByID(ID)
        End Function
        
        ''' <summary>
        ''' Links a comment thread ID to an appointment ID in one call; the Boolean reply is the
        ''' only outcome reported.
        ''' </summary>
        Public Function AddOrUpdateCommentThreadIDOnAppointment(ByVal AppointmentID As Integer, ByVal CommentThreadID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateCommentThreadIDOnAppointment
            Return MyBase.Channel.AddOrUpdateCommentThreadIDOnAppointment(AppointmentID, CommentThreadID)
        End Function
        
        ''' <summary>
        ''' Pending list rows for a single clinic ID; every call is a new round trip and a new list.
        ''' </summary>
        Public Function GetPendingList(ByVal ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PendingList) Implements AppointmentDataService.IAppointmentDataService.GetPendingList
            Return MyBase.Channel.GetPendingList(ClinicId)
        End Function
        
        ''' <summary>
        ''' Deletes by full PendingList objects rather than IDs, so the caller must hold the rows it
        ''' wants to remove, for example from GetPendingList.
        ''' </summary>
        Public Function DeletePendingList(ByVal PendingListToDelete As System.Collections.Generic.List(Of Crossroads.Model.PendingList)) As Boolean Implements AppointmentDataService.IAppointmentDataService.DeletePendingList
            Return MyBase.Channel.DeletePendingList(PendingListToDelete)
        End Function
        
        ''' <summary>
        ''' Saves one PendingList object; its out-of-order selection is whatever the object carries
        ''' when sent, and the outcome is reduced to a Boolean.
        ''' </summary>
        Public Function SavePendingListOutofOrderSelection(ByVal PendingList As Crossroads.Model.PendingList) As Boolean Implements AppointmentDataService.IAppointmentDataService.SavePendingListOutofOrderSelection
            Return MyBase.Channel.SavePendingListOutofOrderSelection(PendingList)
        End Function
        
        ''' <summary>
        ''' Add-or-update of a single PendingList; the object is passed ByVal, so any key assigned
        ''' remotely comes back only through the Integer reply.
        ''' </summary>
        Public Function AddOrUpdateToPendingList(ByVal PendingList As Crossroads.Model.PendingList) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateToPendingList
            Return MyBase.Channel.AddOrUpdateToPendingList(PendingList)
        End Function
        
        ''' <summary>
        ''' Batch form of AddOrUpdateToPendingList returning an Integer list; matching entries to
        ''' input rows by position depends on the service keeping the input order.
        ''' </summary>
        Public Function AddOrUpdatePendingLists(ByVal PendingLists As System.Collections.Generic.List(Of Crossroads.Model.PendingList)) As System.Collections.Generic.List(Of Integer) Implements AppointmentDataService.IAppointmentDataService.AddOrUpdatePendingLists
            Return MyBase.Channel.AddOrUpdatePendingLists(PendingLists)
        End Function
        
        ''' <summary>
        ''' Looks up a PendingList by an appointment ID, not by the pending list's own ID; the
        ''' result can be Nothing.
        ''' </summary>
        Public Function GetPendingListByAppointmentID(ByVal ID As Integer) As Crossroads.Model.PendingList Implements AppointmentDataService.IAppointmentDataService.GetPendingListByAppointmentID
            Return MyBase.Channel.GetPendingListByAppointmentID(ID)
        End Function
        
        ''' <summary>
        ''' Singular form: one CommunicationTemplate for the permission code;
        ''' GetCommunicationTemplatesByAppPermissionCode below returns every template for the same
        ''' code.
        ''' </summary>
        Public Function GetCommunicationTemplateByAppPermissionCode(ByVal AppPermissionCode As Integer) As Crossroads.Model.CommunicationTemplate Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplateByAppPermissionCode
            Return MyBase.Channel.GetCommunicationTemplateByAppPermissionCode(AppPermissionCode)
        End Function
        
        ''' <summary>
        ''' List form of the lookup above, taking the same Integer permission code.
        ''' </summary>
        Public Function GetCommunicationTemplatesByAppPermissionCode(ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplatesByAppPermissionCode
            Return MyBase.Channel.GetCommunicationTemplatesByAppPermissionCode(AppPermissionCode)
        End Function
        
        ''' <summary>
        ''' Communication types for one clinic; the next two methods take local agency and state
        ''' agency IDs with the same list reply type.
        ''' </summary>
        Public Function GetCommunicationTypeByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationType) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTypeByClinicID
            Return MyBase.Channel.GetCommunicationTypeByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Local agency level of the same lookup, keyed by LocalAgencyID.
        ''' </summary>
        Public Function GetCommunicationTypeByLocalAgencyID(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationType) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTypeByLocalAgencyID
            Return MyBase.Channel.GetCommunicationTypeByLocalAgencyID(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' State agency level of the same lookup, keyed by StateAgencyID.
        ''' </summary>
        Public Function GetCommunicationTypeByStateAgencyID(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationType) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTypeByStateAgencyID
            Return MyBase.Channel.GetCommunicationTypeByStateAgencyID(StateAgencyID)
        End Function
        
        ''' <summary>
        ''' Unlike the three lookups above, this one returns a single CommunicationType for an
        ''' appointment type ID, not a list.
        ''' </summary>
        Public Function GetCommunicationTypeByAppointmentTypeID(ByVal AppointmentTypeID As Integer) As Crossroads.Model.CommunicationType Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTypeByAppointmentTypeID
            Return MyBase.Channel.GetCommunicationTypeByAppointmentTypeID(AppointmentTypeID)
        End Function
        
        ''' <summary>
        ''' Templates are filtered by a communication type ID only, with no location; the
        ''' location-aware variants come further down.
        ''' </summary>
        Public Function GetCommunicationTemplatesByCommunicationType(ByVal CommunicationTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplatesByCommunicationType
            Return MyBase.Channel.GetCommunicationTemplatesByCommunicationType(CommunicationTypeID)
        End Function
        
        ''' <summary>
        ''' Template header and its content are sent as two separate objects in one request, so both
        ''' are saved from a single call; the Integer reply is the service's result.
        ''' </summary>
        Public Function AddOrUpdateCommunicationTemplate(ByVal _CommunicationTemplate As Crossroads.Model.CommunicationTemplate, ByVal _CommunicationTemplateContent As Crossroads.Model.CommunicationTemplateContent) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateCommunicationTemplate
            Return MyBase.Channel.AddOrUpdateCommunicationTemplate(_CommunicationTemplate, _CommunicationTemplateContent)
        End Function
        
        ''' <summary>
        ''' Parameterless call; VB allows calling it without parentheses.
        ''' GetCommunicationTemplateFields further down has the identical signature and list type.
        ''' </summary>
        Public Function GetAllCommunicationTemplateFields() As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplateFields) Implements AppointmentDataService.IAppointmentDataService.GetAllCommunicationTemplateFields
            Return MyBase.Channel.GetAllCommunicationTemplateFields
        End Function
        
        ''' <summary>
        ''' Returns every functional area with no filter, so the size of the reply grows with the
        ''' stored data.
        ''' </summary>
        Public Function GetAllCommunicationFunctionalAreas() As System.Collections.Generic.List(Of Crossroads.Model.CommunicationFunctionalArea) Implements AppointmentDataService.IAppointmentDataService.GetAllCommunicationFunctionalAreas
            Return MyBase.Channel.GetAllCommunicationFunctionalAreas
        End Function
        
        ''' <summary>
        ''' Despite the GetAll prefix, this returns one CommunicationFunctionalArea for the given
        ''' ID, not a list.
        ''' </summary>
        Public Function GetAllCommunicationFunctionalAreasByFunctionalAreaID(ByVal _CommunicationFunctionalAreaID As Integer) As Crossroads.Model.CommunicationFunctionalArea Implements AppointmentDataService.IAppointmentDataService.GetAllCommunicationFunctionalAreasByFunctionalAreaID
            Return MyBase.Channel.GetAllCommunicationFunctionalAreasByFunctionalAreaID(_CommunicationFunctionalAreaID)
        End Function
        
        ''' <summary>
        ''' One CommunicationType by its ID; a reference-type reply that can be Nothing.
        ''' </summary>
        Public Function GetCommunicationTypeByID(ByVal CommunicationTypeID As Integer) As Crossroads.Model.CommunicationType Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTypeByID
            Return MyBase.Channel.GetCommunicationTypeByID(CommunicationTypeID)
        End Function
        
        ''' <summary>
        ''' The CommunicationType object is passed ByVal, so the Integer reply is the only way a
        ''' result of the save reaches the caller.
        ''' </summary>
        Public Function AddOrUpdateCommunicationType(ByVal CommunicationType As Crossroads.Model.CommunicationType) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateCommunicationType
            Return MyBase.Channel.AddOrUpdateCommunicationType(CommunicationType)
        End Function
        
        ''' <summary>
        ''' Returns the link rows between one functional area and its template fields, keyed by the
        ''' functional area ID.
        ''' </summary>
        Public Function GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaID(ByVal _FunctionalAreaID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationFunctionalAreaToCommunicationTemplateFields) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaID
            Return MyBase.Channel.GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaID(_FunctionalAreaID)
        End Function
        
        ''' <summary>
        ''' Parameterless lookup returning ctNavModule objects; each call fetches the full list
        ''' again, as nothing is cached here.
        ''' </summary>
        Public Function GetAllctNavModule() As System.Collections.Generic.List(Of Crossroads.Model.ctNavModule) Implements AppointmentDataService.IAppointmentDataService.GetAllctNavModule
            Return MyBase.Channel.GetAllctNavModule
        End Function
        
        ''' <summary>
        ''' Parameterless lookup returning ctReportCategory objects, with the same round trip on
        ''' every call.
        ''' </summary>
        Public Function GetAllctReportCategory() As System.Collections.Generic.List(Of Crossroads.Model.ctReportCategory) Implements AppointmentDataService.IAppointmentDataService.GetAllctReportCategory
            Return MyBase.Channel.GetAllctReportCategory
        End Function
        
        ''' <summary>
        ''' Communication results for a single family ID; the list can be empty when the family has
        ''' none.
        ''' </summary>
        Public Function GetCommunicationResultsByFamilyID(ByVal _FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationResults) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationResultsByFamilyID
            Return MyBase.Channel.GetCommunicationResultsByFamilyID(_FamilyID)
        End Function
        
        ''' <summary>
        ''' One CommunicationResults object for a result ID; the type name is plural, but the reply
        ''' is a single object.
        ''' </summary>
        Public Function GetCommunicationResultByID(ByVal _CommunicationResultID As Integer) As Crossroads.Model.CommunicationResults Implements AppointmentDataService.IAppointmentDataService.GetCommunicationResultByID
            Return MyBase.Channel.GetCommunicationResultByID(_CommunicationResultID)
        End Function
        
        ''' <summary>
        ''' Sends a queue entry and a template together and returns a String built remotely; no text
        ''' processing happens on this side.
        ''' </summary>
        Public Function ManageCommunicationQueueMailMerge(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal CommunicationTemplate As Crossroads.Model.CommunicationTemplate) As String Implements AppointmentDataService.IAppointmentDataService.ManageCommunicationQueueMailMerge
            Return MyBase.Channel.ManageCommunicationQueueMailMerge(CommunicationQueue, CommunicationTemplate)
        End Function
        
        ''' <summary>
        ''' Same signature and reply type as GetAllCommunicationTemplateFields; which rows each
        ''' returns is decided by the service.
        ''' </summary>
        Public Function GetCommunicationTemplateFields() As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplateFields) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplateFields
            Return MyBase.Channel.GetCommunicationTemplateFields
        End Function
        
        ''' <summary>
        ''' Deletes by the whole CommunicationType object, not by ID; the Boolean reply is the only
        ''' outcome reported.
        ''' </summary>
        Public Function DeleteCommunicationType(ByVal CommunicationType As Crossroads.Model.CommunicationType) As Boolean Implements AppointmentDataService.IAppointmentDataService.DeleteCommunicationType
            Return MyBase.Channel.DeleteCommunicationType(CommunicationType)
        End Function
        
        ''' <summary>
        ''' Fetches one queue entry by its ID; the reply can be Nothing.
        ''' </summary>
        Public Function GetCommunicationQueueByID(ByVal _CommunicationQueueID As Integer) As Crossroads.Model.CommunicationQueue Implements AppointmentDataService.IAppointmentDataService.GetCommunicationQueueByID
            Return MyBase.Channel.GetCommunicationQueueByID(_CommunicationQueueID)
        End Function
        
        ''' <summary>
        ''' Deletes by the whole queue object, mirroring DeleteCommunicationType; the outcome is
        ''' reduced to a Boolean.
        ''' </summary>
        Public Function DeleteCommunicationQueue(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue) As Boolean Implements AppointmentDataService.IAppointmentDataService.DeleteCommunicationQueue
            Return MyBase.Channel.DeleteCommunicationQueue(CommunicationQueue)
        End Function
        
        ''' <summary>
        ''' Unfiltered queue for one clinic; GetAllCommunicationQueueFiltered below adds a filter
        ''' object for the same clinic ID.
        ''' </summary>
        Public Function GetAllCommunicationQueue(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationQueue) Implements AppointmentDataService.IAppointmentDataService.GetAllCommunicationQueue
            Return MyBase.Channel.GetAllCommunicationQueue(ClinicID)
        End Function
        
        ''' <summary>
        ''' The filter object travels with the clinic ID; filtering is applied remotely, so a looser
        ''' filter means a larger reply.
        ''' </summary>
        Public Function GetAllCommunicationQueueFiltered(ByVal ClinicID As Integer, ByVal filter As Crossroads.Model.CommunicationQueueFilter) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationQueue) Implements AppointmentDataService.IAppointmentDataService.GetAllCommunicationQueueFiltered
            Return MyBase.Channel.GetAllCommunicationQueueFiltered(ClinicID, filter)
        End Function
        
        ''' <summary>
        ''' Queue entries for a whole local agency rather than one clinic.
        ''' </summary>
        Public Function GetAllCommunicationQueueforLocalAgency(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationQueue) Implements AppointmentDataService.IAppointmentDataService.GetAllCommunicationQueueforLocalAgency
            Return MyBase.Channel.GetAllCommunicationQueueforLocalAgency(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Queue entries for a whole state agency, the widest of the three queue scopes.
        ''' </summary>
        Public Function GetAllCommunicationQueueforStateAgency(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationQueue) Implements AppointmentDataService.IAppointmentDataService.GetAllCommunicationQueueforStateAgency
            Return MyBase.Channel.GetAllCommunicationQueueforStateAgency(StateAgencyID)
        End Function
        
        ''' <summary>
        ''' Parameterless lookup of template types; each call fetches the list again.
        ''' </summary>
        Public Function GetctCommunicationTemplateTypes() As System.Collections.Generic.List(Of Crossroads.Model.ctCommunicationTemplateTypes) Implements AppointmentDataService.IAppointmentDataService.GetctCommunicationTemplateTypes
            Return MyBase.Channel.GetctCommunicationTemplateTypes
        End Function
        
        ''' <summary>
        ''' One template by its ID; the reply is a reference type and can be Nothing.
        ''' </summary>
        Public Function GetCommunicationTemplateByID(ByVal _CommunicationTemplateID As Integer) As Crossroads.Model.CommunicationTemplate Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplateByID
            Return MyBase.Channel.GetCommunicationTemplateByID(_CommunicationTemplateID)
        End Function
        
        ''' <summary>
        ''' Filters by an enum value passed as an Integer plus a communication type ID; the caller
        ''' must convert its enum to Integer before calling.
        ''' </summary>
        Public Function GetCommunicationTemplatesByTemplateEnumID(ByVal _TemplateEnumID As Integer, ByVal CommunicationTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplatesByTemplateEnumID
            Return MyBase.Channel.GetCommunicationTemplatesByTemplateEnumID(_TemplateEnumID, CommunicationTypeID)
        End Function
        
        ''' <summary>
        ''' Takes state, local agency and clinic IDs together; the local and clinic variants below
        ''' drop the wider IDs one level at a time.
        ''' </summary>
        Public Function GetCommunicationTemplatesForStateAgencyByCommunicationType(ByVal CommunicationTypeID As Integer, ByVal StateAgencyID As Integer, ByVal LocalAgencyID As Integer, ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplatesForStateAgencyByCommunicationType
            Return MyBase.Channel.GetCommunicationTemplatesForStateAgencyByCommunicationType(CommunicationTypeID, StateAgencyID, LocalAgencyID, ClinicID)
        End Function
        
        ''' <summary>
        ''' Local agency level: the communication type, local agency and clinic IDs, without a state
        ''' agency ID.
        ''' </summary>
        Public Function GetCommunicationTemplatesForLocalAgencyByCommunicationType(ByVal CommunicationTypeID As Integer, ByVal LocalAgencyID As Integer, ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplatesForLocalAgencyByCommunicationType
            Return MyBase.Channel.GetCommunicationTemplatesForLocalAgencyByCommunicationType(CommunicationTypeID, LocalAgencyID, ClinicID)
        End Function
        
        ''' <summary>
        ''' Clinic level: only the communication type and clinic IDs.
        ''' </summary>
        Public Function GetCommunicationTemplatesForClinicByCommunicationType(ByVal CommunicationTypeID As Integer, ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplatesForClinicByCommunicationType
            Return MyBase.Channel.GetCommunicationTemplatesForClinicByCommunicationType(CommunicationTypeID, ClinicID)
        End Function
        
        ''' <summary>
        ''' Replaces the separate location IDs of the three methods above with one LocationContext
        ''' object.
        ''' </summary>
        Public Function GetCommunicationTemplatesByLocationContext(ByVal CommunicationTypeID As Integer, ByVal SelectedLocation As Crossroads.Model.LocationContext) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplate) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplatesByLocationContext
            Return MyBase.Channel.GetCommunicationTemplatesByLocationContext(CommunicationTypeID, SelectedLocation)
        End Function
        
        ''' <summary>
        ''' Parameterless lookup of field headers used alongside the template field lists.
        ''' </summary>
        Public Function GetCommunicationTemplateFieldHeaders() As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplateFieldHeader) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplateFieldHeaders
            Return MyBase.Channel.GetCommunicationTemplateFieldHeaders
        End Function
        
        ''' <summary>
        ''' The language ID comes first and the template ID second; both are Integers, so swapping
        ''' them compiles and sends the wrong lookup.
        ''' </summary>
        Public Function GetCommunicationTemplateContentByLanguageID(ByVal _lkLanguageReadID As Integer, ByVal _CommunicationTemplateID As Integer) As Crossroads.Model.CommunicationTemplateContent Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplateContentByLanguageID
            Return MyBase.Channel.GetCommunicationTemplateContentByLanguageID(_lkLanguageReadID, _CommunicationTemplateID)
        End Function
        
        ''' <summary>
        ''' Every content row for one template, one per stored language;
        ''' GetCommunicationTemplateContentByLanguageID above returns just one of them.
        ''' </summary>
        Public Function GetCommunicationTemplateContentList(ByVal _CommunicationTemplateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CommunicationTemplateContent) Implements AppointmentDataService.IAppointmentDataService.GetCommunicationTemplateContentList
            Return MyBase.Channel.GetCommunicationTemplateContentList(_CommunicationTemplateID)
        End Function
        
        ''' <summary>
        ''' Takes only a new appointment ID; which queue entries change is worked out remotely.
        ''' </summary>
        Public Function RescheduleCommunicationQueue(ByVal _NewAppointmentID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.RescheduleCommunicationQueue
            Return MyBase.Channel.RescheduleCommunicationQueue(_NewAppointmentID)
        End Function
        
        ''' <summary>
        ''' Add-or-update of one queue entry, with the outcome reduced to a Boolean.
        ''' </summary>
        Public Function AddOrUpdateToCommunicationQueue(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue) As Boolean Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateToCommunicationQueue
            Return MyBase.Channel.AddOrUpdateToCommunicationQueue(CommunicationQueue)
        End Function
        
        ''' <summary>
        ''' Sends the queue entry together with a document string; the string is passed unchanged,
        ''' whatever its size.
        ''' </summary>
        Public Function AddOrUpdateToCommunicationQueueResults(ByVal CommunicationQueue As Crossroads.Model.CommunicationQueue, ByVal _flowdoc As String) As Boolean Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateToCommunicationQueueResults
            Return MyBase.Channel.AddOrUpdateToCommunicationQueueResults(CommunicationQueue, _flowdoc)
        End Function
        
        ''' <summary>
        ''' Queues entries for a whole list of class attendees in one request; the Boolean does not
        ''' say which attendees were queued.
        ''' </summary>
        Public Function AddOrUpdateNutritionEducationToCommunicationQueue(ByVal _ClassAttendeesToBeScheduled As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClassAttendee)) As Boolean Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateNutritionEducationToCommunicationQueue
            Return MyBase.Channel.AddOrUpdateNutritionEducationToCommunicationQueue(_ClassAttendeesToBeScheduled)
        End Function
        
        ''' <summary>
        ''' Queues by appointment ID alone; the service builds the entry, unlike
        ''' AddOrUpdateToCommunicationQueue, which takes a prepared object.
        ''' </summary>
        Public Function AddOrUpdateToCommunicationQueueByAppointmentID(ByVal _NewAppointmentID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateToCommunicationQueueByAppointmentID
            Return MyBase.Channel.AddOrUpdateToCommunicationQueueByAppointmentID(_NewAppointmentID)
        End Function
        
        ''' <summary>
        ''' A single Phone object for the clinic; the reply can be Nothing.
        ''' </summary>
        Public Function GetClinicPhoneByClinicID(ByVal ClinicID As Integer) As Crossroads.Model.Phone Implements AppointmentDataService.IAppointmentDataService.GetClinicPhoneByClinicID
            Return MyBase.Channel.GetClinicPhoneByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Cancels every listed appointment with one reason ID; DeletePendingList is a flag here,
        ''' not a call to the DeletePendingList method.
        ''' </summary>
        Public Function CancelAppointment(ByVal AppointmentIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedCancelReasonID As Integer, ByVal DeletePendingList As Boolean) As Boolean Implements AppointmentDataService.IAppointmentDataService.CancelAppointment
            Return MyBase.Channel.CancelAppointment(AppointmentIDs, SelectedCancelReasonID, DeletePendingList)
        End Function
        
        ''' <summary>
        ''' Ten arguments go out in this exact order, with SelectedMappingAppointmentIDs eighth;
        ''' SaveAppointmentTemplateImport below takes similar arguments but puts that list last and
        ''' uses plain Integer lists where this one takes dictionaries. Templates arrive as a
        ''' dictionary of ID to String, and resource-based IDs as a dictionary of ID to an ID list,
        ''' so each key appears only once. Each mapping tuple holds an Integer, a Nullable Integer
        ''' and a String, read by position.
        ''' </summary>
        Public Function ImportingClinicTemplateInformation(ByVal SourceClinicID As Integer, ByVal DestinationClinicID As Integer, ByVal SelectedTemplatedIDs As System.Collections.Generic.Dictionary(Of Integer, String), ByVal SelectedAssetIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedResourceBasedIDs As System.Collections.Generic.Dictionary(Of Integer, System.Collections.Generic.List(Of Integer)), ByVal SelectedNumberBasedIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedNEClassIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedMappingAppointmentIDs As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Integer), String)), ByVal SelectedSystemDefinedAppointmentTypeIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedUserDefinedAppointmentTypes As System.Collections.Generic.List(Of Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.ImportingClinicTemplateInformation
            Return MyBase.Channel.ImportingClinicTemplateInformation(SourceClinicID, DestinationClinicID, SelectedTemplatedIDs, SelectedAssetIDs, SelectedResourceBasedIDs, SelectedNumberBasedIDs, SelectedNEClassIDs, SelectedMappingAppointmentIDs, SelectedSystemDefinedAppointmentTypeIDs, SelectedUserDefinedAppointmentTypes)
        End Function
        
        ''' <summary>
        ''' Argument order differs from ImportingClinicTemplateInformation: system and user-defined
        ''' type lists come before the mapping tuples, and templates and resource-based IDs are flat
        ''' Integer lists. Passing the arguments in the other method's order still compiles wherever
        ''' the types happen to match.
        ''' </summary>
        Public Function SaveAppointmentTemplateImport(ByVal SourceClinicID As Integer, ByVal DestinationClinicID As Integer, ByVal SelectedTemplatedIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedAssetIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedResourceBasedIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedNumberBasedIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedNEClassIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedSystemDefinedAppointmentTypeIDs As System.Collections.Generic.List(Of Integer), ByVal SelectedUserDefinedAppointmentTypes As System.Collections.Generic.List(Of Integer), ByVal SelectedMappingAppointmentIDs As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Integer), String))) As Boolean Implements AppointmentDataService.IAppointmentDataService.SaveAppointmentTemplateImport
            Return MyBase.Channel.SaveAppointmentTemplateImport(SourceClinicID, DestinationClinicID, SelectedTemplatedIDs, SelectedAssetIDs, SelectedResourceBasedIDs, SelectedNumberBasedIDs, SelectedNEClassIDs, SelectedSystemDefinedAppointmentTypeIDs, SelectedUserDefinedAppointmentTypes, SelectedMappingAppointmentIDs)
        End Function
        
        ''' <summary>
        ''' Import records for a particular source and destination clinic pair; swapping the two IDs
        ''' asks for the opposite direction.
        ''' </summary>
        Public Function GetAppointmentTemplateImport(ByVal SourceClinicID As Integer, ByVal DestinationClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateImport) Implements AppointmentDataService.IAppointmentDataService.GetAppointmentTemplateImport
            Return MyBase.Channel.GetAppointmentTemplateImport(SourceClinicID, DestinationClinicID)
        End Function
        
        ''' <summary>
        ''' Import records seen from a single clinic, without naming the other side of the import.
        ''' </summary>
        Public Function GetTemplatesImported(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateImport) Implements AppointmentDataService.IAppointmentDataService.GetTemplatesImported
            Return MyBase.Channel.GetTemplatesImported(ClinicID)
        End Function
        
        ''' <summary>
        ''' Parameterless batch operation; the service decides which appointments are affected, and
        ''' the caller learns only a Boolean.
        ''' </summary>
        Public Function EndOfDayCheckoutProcess() As Boolean Implements AppointmentDataService.IAppointmentDataService.EndOfDayCheckoutProcess
            Return MyBase.Channel.EndOfDayCheckoutProcess
        End Function
        
        ''' <summary>
        ''' Parameterless email batch run; a long-running batch is still bound by the binding's send
        ''' timeout on this side.
        ''' </summary>
        Public Function ProcessEmailManageCommunicationQueueBatch() As Boolean Implements AppointmentDataService.IAppointmentDataService.ProcessEmailManageCommunicationQueueBatch
            Return MyBase.Channel.ProcessEmailManageCommunicationQueueBatch
        End Function
        
        ''' <summary>
        ''' Parameterless SMS batch run with a Boolean outcome.
        ''' </summary>
        Public Function ProcessSMSCommunicationBatch() As Boolean Implements AppointmentDataService.IAppointmentDataService.ProcessSMSCommunicationBatch
            Return MyBase.Channel.ProcessSMSCommunicationBatch
        End Function
        
        ''' <summary>
        ''' Parameterless auto-dialer batch run with a Boolean outcome.
        ''' </summary>
        Public Function ProcessAutoDialerManageCommunicationQueueBatch() As Boolean Implements AppointmentDataService.IAppointmentDataService.ProcessAutoDialerManageCommunicationQueueBatch
            Return MyBase.Channel.ProcessAutoDialerManageCommunicationQueueBatch
        End Function
        
        ''' <summary>
        ''' Parameterless batch run; as with the other batch calls, nothing here limits how often it
        ''' can be invoked.
        ''' </summary>
        Public Function ProcessMissedManageCommunicationQueueBatch() As Boolean Implements AppointmentDataService.IAppointmentDataService.ProcessMissedManageCommunicationQueueBatch
            Return MyBase.Channel.ProcessMissedManageCommunicationQueueBatch
        End Function
        
        ''' <summary>
        ''' The appointment parameter is singular in name but is a list of IDs; the reply is an
        ''' Integer list whose meaning is defined by the service.
        ''' </summary>
        Public Function CheckInFamilyByAppointmentIDs(ByVal ClinicID As Integer, ByVal AppointmentID As System.Collections.Generic.List(Of Integer), ByVal FamilyID As Integer, ByVal CheckInTime As Date) As System.Collections.Generic.List(Of Integer) Implements AppointmentDataService.IAppointmentDataService.CheckInFamilyByAppointmentIDs
            Return MyBase.Channel.CheckInFamilyByAppointmentIDs(ClinicID, AppointmentID, FamilyID, CheckInTime)
        End Function
        
        ''' <summary>
        ''' Checks out by an explicit list of appointment IDs, with no family ID, and only a Boolean
        ''' outcome.
        ''' </summary>
        Public Function CheckOutFamilyByAppointmentIDs(ByVal ClinicID As Integer, ByVal AppointmentIDs As System.Collections.Generic.List(Of Integer), ByVal CheckOutTime As Date) As Boolean Implements AppointmentDataService.IAppointmentDataService.CheckOutFamilyByAppointmentIDs
            Return MyBase.Channel.CheckOutFamilyByAppointmentIDs(ClinicID, AppointmentIDs, CheckOutTime)
        End Function
        
        ''' <summary>
        ''' Checks out by family and clinic, and the service picks the appointments; the
        ''' CheckOutTime sent is the caller's value, not the server's clock.
        ''' </summary>
        Public Function CheckOutFamilyAppointmentsForToday(ByVal ClinicID As Integer, ByVal FamilyID As Integer, ByVal CheckOutTime As Date) As Boolean Implements AppointmentDataService.IAppointmentDataService.CheckOutFamilyAppointmentsForToday
            Return MyBase.Channel.CheckOutFamilyAppointmentsForToday(ClinicID, FamilyID, CheckOutTime)
        End Function
        
        ''' <summary>
        ''' Timing details for one appointment; the reply is an AppointmentTiming object that can be
        ''' Nothing.
        ''' </summary>
        Public Function GetAppointmentTiming(ByVal AppointmentID As Integer) As Crossroads.Model.AppointmentTiming Implements AppointmentDataService.IAppointmentDataService.GetAppointmentTiming
            Return MyBase.Channel.GetAppointmentTiming(AppointmentID)
        End Function
        
        ''' <summary>
        ''' All five strings are forwarded unchanged, including the carrier string; no validation of
        ''' the phone number or sender happens here.
        ''' </summary>
        Public Function SendTextCommunication(ByVal _flowdocument As String, ByVal _phonenumber As String, ByVal _fromemailaddress As String, ByVal _subject As String, ByVal _carrier As String) As Boolean Implements AppointmentDataService.IAppointmentDataService.SendTextCommunication
            Return MyBase.Channel.SendTextCommunication(_flowdocument, _phonenumber, _fromemailaddress, _subject, _carrier)
        End Function
        
        ''' <summary>
        ''' Sends the message body, addresses, subject and an attachment list; attachments travel
        ''' inside the same request, so large files enlarge the message.
        ''' </summary>
        Public Function SendEmailCommunication(ByVal _flowdocument As String, ByVal _emailaddress As String, ByVal _fromemailaddress As String, ByVal _subject As String, ByVal _attachments As System.Collections.Generic.List(Of Crossroads.Model.AttachmentsList)) As Boolean Implements AppointmentDataService.IAppointmentDataService.SendEmailCommunication
            Return MyBase.Channel.SendEmailCommunication(_flowdocument, _emailaddress, _fromemailaddress, _subject, _attachments)
        End Function
        
        ''' <summary>
        ''' Takes a process state ID and a list of queue IDs, and the Integer reply is the service's
        ''' result for that state step.
        ''' </summary>
        Public Function AutodialProcess(ByVal processStateId As Integer, ByVal QueueIDList As System.Collections.Generic.List(Of Integer)) As Integer Implements AppointmentDataService.IAppointmentDataService.AutodialProcess
            Return MyBase.Channel.AutodialProcess(processStateId, QueueIDList)
        End Function
        
        ''' <summary>
        ''' Eight arguments in this order: clinic, start and end dates, a time span, two staff ID
        ''' lists, a concurrent slot count and appointment type IDs. The staff lists are separate,
        ''' so WIC staff and generic staff IDs must go in their own lists. The reply is a response
        ''' object rather than a Boolean, so callers read the outcome from its members.
        ''' </summary>
        Public Function MarkUnavailability(ByVal ClinicID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Time As Crossroads.Model.TimespanBase, ByVal WICStaffIDs As System.Collections.Generic.List(Of Integer), ByVal GenericStaffIDs As System.Collections.Generic.List(Of Integer), ByVal NumberOfConcurrentSlots As Integer, ByVal AppointmentTypeIDs As System.Collections.Generic.List(Of Integer)) As Crossroads.Model.MarkUnAvailabilityResponse Implements AppointmentDataService.IAppointmentDataService.MarkUnavailability
            Return MyBase.Channel.MarkUnavailability(ClinicID, StartDate, EndDate, Time, WICStaffIDs, GenericStaffIDs, NumberOfConcurrentSlots, AppointmentTypeIDs)
        End Function
        
        ''' <summary>
        ''' The export type is sent as a plain Integer, and the staff ID is Nullable, so Nothing can
        ''' be passed when no single staff member is meant.
        ''' </summary>
        Public Function GetAppointmentsForExport(ByVal appointmentExportType As Integer, ByVal clinicId As Integer, ByVal staffId As System.Nullable(Of Integer), ByVal dateStart As Date, ByVal dateEnd As Date) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentICSExport) Implements AppointmentDataService.IAppointmentDataService.GetAppointmentsForExport
            Return MyBase.Channel.GetAppointmentsForExport(appointmentExportType, clinicId, staffId, dateStart, dateEnd)
        End Function
        
        ''' <summary>
        ''' Sends both appointment IDs and full appointment objects along with a user name; both
        ''' lists are sent as given, whether or not they describe the same appointments.
        ''' </summary>
        Public Function SendAppointmentChangeToPhalcon(ByVal userName As String, ByVal appointmentIDs As System.Collections.Generic.List(Of Integer), ByVal appointments As System.Collections.Generic.List(Of Crossroads.Model.Appointment)) As Boolean Implements AppointmentDataService.IAppointmentDataService.SendAppointmentChangeToPhalcon
            Return MyBase.Channel.SendAppointmentChangeToPhalcon(userName, appointmentIDs, appointments)
        End Function
        
        ''' <summary>
        ''' One appointment type by ID; the reply can be Nothing.
        ''' </summary>
        Public Function GetAppointmentTypeByID(ByVal AppointmentTypeID As Integer) As Crossroads.Model.AppointmentType Implements AppointmentDataService.IAppointmentDataService.GetAppointmentTypeByID
            Return MyBase.Channel.GetAppointmentTypeByID(AppointmentTypeID)
        End Function
        
        ''' <summary>
        ''' Every appointment type for the clinic; compare GetActiveAppointmentTypes, which takes
        ''' the same clinic ID.
        ''' </summary>
        Public Function GetAllAppointmentTypes(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType) Implements AppointmentDataService.IAppointmentDataService.GetAllAppointmentTypes
            Return MyBase.Channel.GetAllAppointmentTypes(ClinicID)
        End Function
        
        ''' <summary>
        ''' Returns only a Date for the same clinic ID that GetAllAppointmentTypes takes, so a
        ''' caller can check it with a small reply before fetching the full list.
        ''' </summary>
        Public Function GetAllAppointmentTypesLatestUpdate(ByVal ClinicID As Integer) As Date Implements AppointmentDataService.IAppointmentDataService.GetAllAppointmentTypesLatestUpdate
            Return MyBase.Channel.GetAllAppointmentTypesLatestUpdate(ClinicID)
        End Function
        
        ''' <summary>
        ''' Adds a name argument to the clinic ID; how that name is matched is decided remotely.
        ''' </summary>
        Public Function GetAppointmentTypes(ByVal ClinicID As Integer, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType) Implements AppointmentDataService.IAppointmentDataService.GetAppointmentTypes
            Return MyBase.Channel.GetAppointmentTypes(ClinicID, Name)
        End Function
        
        ''' <summary>
        ''' Same input and output types as GetAllAppointmentTypes; only the set of rows chosen
        ''' differs.
        ''' </summary>
        Public Function GetActiveAppointmentTypes(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType) Implements AppointmentDataService.IAppointmentDataService.GetActiveAppointmentTypes
            Return MyBase.Channel.GetActiveAppointmentTypes(ClinicID)
        End Function
        
        ''' <summary>
        ''' Same clinic-ID-to-list shape as the two lookups above.
        ''' </summary>
        Public Function GetSubTypeAppointmentTypes(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType) Implements AppointmentDataService.IAppointmentDataService.GetSubTypeAppointmentTypes
            Return MyBase.Channel.GetSubTypeAppointmentTypes(ClinicID)
        End Function
        
        ''' <summary>
        ''' Returns an AppointmentType from the reply instead of modifying the argument, so callers
        ''' should keep the returned object.
        ''' </summary>
        Public Function SaveOrUpdateAppointmentType(ByVal AppointmentType As Crossroads.Model.AppointmentType) As Crossroads.Model.AppointmentType Implements AppointmentDataService.IAppointmentDataService.SaveOrUpdateAppointmentType
            Return MyBase.Channel.SaveOrUpdateAppointmentType(AppointmentType)
        End Function
        
        ''' <summary>
        ''' Sends the type ID together with a list of category IDs in one request, so both go to the
        ''' service in a single call.
        ''' </summary>
        Public Function DeleteAppointmentType(ByVal AppointmentTypeID As Integer, ByVal AppointmentTypeWicCategoryIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.DeleteAppointmentType
            Return MyBase.Channel.DeleteAppointmentType(AppointmentTypeID, AppointmentTypeWicCategoryIDs)
        End Function
        
        ''' <summary>
        ''' A Boolean check by type ID, separate from DeleteAppointmentType; nothing here forces
        ''' callers to run it before deleting.
        ''' </summary>
        Public Function AppointmentTypeIsUsedInMasterCalenderOrSlotTemplate(ByVal AppointmentTypeID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.AppointmentTypeIsUsedInMasterCalenderOrSlotTemplate
            Return MyBase.Channel.AppointmentTypeIsUsedInMasterCalenderOrSlotTemplate(AppointmentTypeID)
        End Function
        
        ''' <summary>
        ''' Takes a dictionary of Integer to Integer, so each ID key can appear only once; adding a
        ''' duplicate key throws before the call is made.
        ''' </summary>
        Public Function SaveAppointmentTypeDisplayOrder(ByVal DisplayOrderChangeIDs As System.Collections.Generic.Dictionary(Of Integer, Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.SaveAppointmentTypeDisplayOrder
            Return MyBase.Channel.SaveAppointmentTypeDisplayOrder(DisplayOrderChangeIDs)
        End Function
        
        ''' <summary>
        ''' Returns a Date and a String as an unnamed tuple; callers read Item1 for the date and
        ''' Item2 for the text.
        ''' </summary>
        Public Function GetAppointmentTypeAuditDetails(ByVal AppointmentTypeID As Integer) As System.Tuple(Of Date, String) Implements AppointmentDataService.IAppointmentDataService.GetAppointmentTypeAuditDetails
            Return MyBase.Channel.GetAppointmentTypeAuditDetails(AppointmentTypeID)
        End Function
        
        ''' <summary>
        ''' All resource-based templates for the clinic; the two methods below add duration type and
        ''' active-only filters.
        ''' </summary>
        Public Function GetAllResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetAllResourceBasedAppointmentSlotTemplateList
            Return MyBase.Channel.GetAllResourceBasedAppointmentSlotTemplateList(ClinicID)
        End Function
        
        ''' <summary>
        ''' Adds a duration type ID and an active-only flag to the clinic ID; passing False for
        ''' IsActiveOnly sends that value unchanged.
        ''' </summary>
        Public Function GetResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer, ByVal AppointmentTemplateDurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetResourceBasedAppointmentSlotTemplateList
            Return MyBase.Channel.GetResourceBasedAppointmentSlotTemplateList(ClinicID, AppointmentTemplateDurationTypeID, IsActiveOnly)
        End Function
        
        ''' <summary>
        ''' Number-based counterpart of the method above, with the same three arguments in the same
        ''' order.
        ''' </summary>
        Public Function GetNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer, ByVal AppointmentTemplateDurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetNumberBasedAppointmentSlotTemplateList
            Return MyBase.Channel.GetNumberBasedAppointmentSlotTemplateList(ClinicID, AppointmentTemplateDurationTypeID, IsActiveOnly)
        End Function
        
        ''' <summary>
        ''' Active resource-based templates only, with no duration filter.
        ''' </summary>
        Public Function GetActiveResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetActiveResourceBasedAppointmentSlotTemplateList
            Return MyBase.Channel.GetActiveResourceBasedAppointmentSlotTemplateList(ClinicID)
        End Function
        
        ''' <summary>
        ''' All number-based templates for the clinic, with no filter.
        ''' </summary>
        Public Function GetAllNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetAllNumberBasedAppointmentSlotTemplateList
            Return MyBase.Channel.GetAllNumberBasedAppointmentSlotTemplateList(ClinicID)
        End Function
        
        ''' <summary>
        ''' Active number-based templates only.
        ''' </summary>
        Public Function GetActiveNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetActiveNumberBasedAppointmentSlotTemplateList
            Return MyBase.Channel.GetActiveNumberBasedAppointmentSlotTemplateList(ClinicID)
        End Function
        
        ''' <summary>
        ''' Template is ByRef, so after the call the caller's variable points to the object the
        ''' reply supplies; other references to the old object keep the old values.
        ''' </summary>
        Public Function AddOrUpdateAppointmentSlotTemplate(ByRef Template As Crossroads.Model.AppointmentSlotTemplate) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateAppointmentSlotTemplate
            Return MyBase.Channel.AddOrUpdateAppointmentSlotTemplate(Template)
        End Function
        
        ''' <summary>
        ''' One slot template by ID; its time slots are fetched separately through
        ''' GetAppointmentSlotTemplateTimeSlots.
        ''' </summary>
        Public Function GetAppointmentSlotTemplate(ByVal AppointmentSlotTemplateID As Integer) As Crossroads.Model.AppointmentSlotTemplate Implements AppointmentDataService.IAppointmentDataService.GetAppointmentSlotTemplate
            Return MyBase.Channel.GetAppointmentSlotTemplate(AppointmentSlotTemplateID)
        End Function
        
        ''' <summary>
        ''' Checks a name within one template type and clinic; the same name under another type or
        ''' clinic is a separate check.
        ''' </summary>
        Public Function CheckIfTemplateNameIsAlreadyExists(ByVal Name As String, ByVal AppointmentTemplateType As Crossroads.Model.AppointmentModule.TemplateType, ByVal ClinicID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.CheckIfTemplateNameIsAlreadyExists
            Return MyBase.Channel.CheckIfTemplateNameIsAlreadyExists(Name, AppointmentTemplateType, ClinicID)
        End Function
        
        ''' <summary>
        ''' The template type enum goes with the ID, so the same numeric ID under another template
        ''' type is a different lookup.
        ''' </summary>
        Public Function GetTemplateAuditDetails(ByVal TemplateID As Integer, ByVal TemplateType As Crossroads.Model.AppointmentModule.TemplateType) As Crossroads.Model.AuditDetails Implements AppointmentDataService.IAppointmentDataService.GetTemplateAuditDetails
            Return MyBase.Channel.GetTemplateAuditDetails(TemplateID, TemplateType)
        End Function
        
        ''' <summary>
        ''' Time slots for one template ID; the languages of each slot come from the next method,
        ''' one slot ID at a time.
        ''' </summary>
        Public Function GetAppointmentSlotTemplateTimeSlots(ByVal AppointmentSlotTemplateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentSlotTemplateTimeSlot) Implements AppointmentDataService.IAppointmentDataService.GetAppointmentSlotTemplateTimeSlots
            Return MyBase.Channel.GetAppointmentSlotTemplateTimeSlots(AppointmentSlotTemplateID)
        End Function
        
        ''' <summary>
        ''' Keyed by a time slot ID, not a template ID, so reading the languages for every slot of a
        ''' template takes one call per slot.
        ''' </summary>
        Public Function GetAppointmentSlotTemplateTimeSlotLanguages(ByVal AppointmentSlotTemplateTimeSlotID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentSlotTemplateTimeSlotLanguage) Implements AppointmentDataService.IAppointmentDataService.GetAppointmentSlotTemplateTimeSlotLanguages
            Return MyBase.Channel.GetAppointmentSlotTemplateTimeSlotLanguages(AppointmentSlotTemplateTimeSlotID)
        End Function
        
        ''' <summary>
        ''' Returns AppointmentType objects for a template ID, despite the time-slot wording in the
        ''' name.
        ''' </summary>
        Public Function GetAppointmentSlotTemplateTimeSlotAppointmentTypes(ByVal AppointmentSlotTemplateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType) Implements AppointmentDataService.IAppointmentDataService.GetAppointmentSlotTemplateTimeSlotAppointmentTypes
            Return MyBase.Channel.GetAppointmentSlotTemplateTimeSlotAppointmentTypes(AppointmentSlotTemplateID)
        End Function
        
        ''' <summary>
        ''' WIC staff for one clinic; GetFTEAssignedWICStaffByClinicID below returns the same type
        ''' from the same input.
        ''' </summary>
        Public Function GetWICStaffsByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WICStaff) Implements AppointmentDataService.IAppointmentDataService.GetWICStaffsByClinicID
            Return MyBase.Channel.GetWICStaffsByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Same clinic ID input and WICStaff list as GetWICStaffsByClinicID; only the selection of
        ''' rows differs.
        ''' </summary>
        Public Function GetFTEAssignedWICStaffByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WICStaff) Implements AppointmentDataService.IAppointmentDataService.GetFTEAssignedWICStaffByClinicID
            Return MyBase.Channel.GetFTEAssignedWICStaffByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' One staff record by ID; the reply can be Nothing.
        ''' </summary>
        Public Function GetWICStaffByID(ByVal WICStaffID As Integer) As Crossroads.Model.WICStaff Implements AppointmentDataService.IAppointmentDataService.GetWICStaffByID
            Return MyBase.Channel.GetWICStaffByID(WICStaffID)
        End Function
        
        ''' <summary>
        ''' Generic staff roles for a clinic, returned as GenericStaffRole objects rather than staff
        ''' members.
        ''' </summary>
        Public Function GetGenericStaffRolesByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.GenericStaffRole) Implements AppointmentDataService.IAppointmentDataService.GetGenericStaffRolesByClinicID
            Return MyBase.Channel.GetGenericStaffRolesByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' One generic staff role by ID.
        ''' </summary>
        Public Function GetGenericStaffRoleByID(ByVal GenericStaffRoleID As Integer) As Crossroads.Model.GenericStaffRole Implements AppointmentDataService.IAppointmentDataService.GetGenericStaffRoleByID
            Return MyBase.Channel.GetGenericStaffRoleByID(GenericStaffRoleID)
        End Function
        
        ''' <summary>
        ''' Parameterless; returns every WICStaff row, so reply size grows with the stored staff.
        ''' </summary>
        Public Function GetAllWICStaff() As System.Collections.Generic.List(Of Crossroads.Model.WICStaff) Implements AppointmentDataService.IAppointmentDataService.GetAllWICStaff
            Return MyBase.Channel.GetAllWICStaff
        End Function
        
        ''' <summary>
        ''' Slot is ByRef, so the caller's variable is replaced with the slot from the reply, while
        ''' the day object is sent ByVal and not refreshed.
        ''' </summary>
        Public Function AddOrUpdateMasterCalendarSlot(ByRef Slot As Crossroads.Model.MasterCalendarSlot, ByVal MasterCalendarData As Crossroads.Model.MasterCalendarDay) As Boolean Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateMasterCalendarSlot
            Return MyBase.Channel.AddOrUpdateMasterCalendarSlot(Slot, MasterCalendarData)
        End Function
        
        ''' <summary>
        ''' One asset by ID; the reply can be Nothing.
        ''' </summary>
        Public Function GetAssetByID(ByVal AssetID As Integer) As Crossroads.Model.Asset Implements AppointmentDataService.IAppointmentDataService.GetAssetByID
            Return MyBase.Channel.GetAssetByID(AssetID)
        End Function
        
        ''' <summary>
        ''' The asset is passed ByVal, so the Integer reply is the only result of the save that
        ''' comes back.
        ''' </summary>
        Public Function SaveAssetDetails(ByVal AssetDetails As Crossroads.Model.Asset) As Integer Implements AppointmentDataService.IAppointmentDataService.SaveAssetDetails
            Return MyBase.Channel.SaveAssetDetails(AssetDetails)
        End Function
        
        ''' <summary>
        ''' Location ID together with a LocationContext that says how that ID is read; the same
        ''' number under a different context is a different lookup.
        ''' </summary>
        Public Function GetAllAssetsByLocationID(ByVal LocationID As Integer, ByVal LocationContext As Crossroads.Model.LocationContext) As System.Collections.Generic.List(Of Crossroads.Model.Asset) Implements AppointmentDataService.IAppointmentDataService.GetAllAssetsByLocationID
            Return MyBase.Channel.GetAllAssetsByLocationID(LocationID, LocationContext)
        End Function
        
        ''' <summary>
        ''' Returns a list of conflict details rather than a Boolean, so an empty list can be read
        ''' as no conflicts found by the service.
        ''' </summary>
        Public Function CheckCanChangeAssetStartDate(ByVal LocationID As Integer, ByVal LocationContext As Crossroads.Model.LocationContext, ByVal AssetID As Integer, ByVal NewStartDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.AssetEndDateConflictDetails) Implements AppointmentDataService.IAppointmentDataService.CheckCanChangeAssetStartDate
            Return MyBase.Channel.CheckCanChangeAssetStartDate(LocationID, LocationContext, AssetID, NewStartDate)
        End Function
        
        ''' <summary>
        ''' End-date counterpart of the start-date check, with the same argument order and the same
        ''' conflict list reply.
        ''' </summary>
        Public Function CheckCanChangeAssetEndDate(ByVal LocationID As Integer, ByVal LocationContext As Crossroads.Model.LocationContext, ByVal AssetID As Integer, ByVal NewEndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.AssetEndDateConflictDetails) Implements AppointmentDataService.IAppointmentDataService.CheckCanChangeAssetEndDate
            Return MyBase.Channel.CheckCanChangeAssetEndDate(LocationID, LocationContext, AssetID, NewEndDate)
        End Function
        
        ''' <summary>
        ''' Parameterless; every asset, with no location filter.
        ''' </summary>
        Public Function GetAllAssets() As System.Collections.Generic.List(Of Crossroads.Model.Asset) Implements AppointmentDataService.IAppointmentDataService.GetAllAssets
            Return MyBase.Channel.GetAllAssets
        End Function
        
        ''' <summary>
        ''' Duration type and active-only filter on the clinic's asset templates.
        ''' </summary>
        Public Function GetAssetTemplatesListByClinicIDAndDurationType(ByVal ClinicID As Integer, ByVal DurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetAssetTemplatesListByClinicIDAndDurationType
            Return MyBase.Channel.GetAssetTemplatesListByClinicIDAndDurationType(ClinicID, DurationTypeID, IsActiveOnly)
        End Function
        
        ''' <summary>
        ''' Active asset templates for a clinic, without a duration filter.
        ''' </summary>
        Public Function GetActiveAssetTemplatesListByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetActiveAssetTemplatesListByClinicID
            Return MyBase.Channel.GetActiveAssetTemplatesListByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Time slots for one asset template ID.
        ''' </summary>
        Public Function GetAllAssetTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssetTemplateTimeSlot) Implements AppointmentDataService.IAppointmentDataService.GetAllAssetTemplateTimeSlotsByTemplateID
            Return MyBase.Channel.GetAllAssetTemplateTimeSlotsByTemplateID(templateID)
        End Function
        
        ''' <summary>
        ''' TimeSlotIDs is ByRef: whatever list the caller passes is replaced by the list the reply
        ''' returns, so read the IDs from the variable after the call.
        ''' </summary>
        Public Function AddOrUpdateAssetTemplate(ByVal Template As Crossroads.Model.AssetTemplate, ByRef TimeSlotIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateAssetTemplate
            Return MyBase.Channel.AddOrUpdateAssetTemplate(Template, TimeSlotIDs)
        End Function
        
        ''' <summary>
        ''' One asset template by ID; its time slots come from
        ''' GetAllAssetTemplateTimeSlotsByTemplateID.
        ''' </summary>
        Public Function GetAssetTemplateByID(ByVal AssetTemplateID As Integer) As Crossroads.Model.AssetTemplate Implements AppointmentDataService.IAppointmentDataService.GetAssetTemplateByID
            Return MyBase.Channel.GetAssetTemplateByID(AssetTemplateID)
        End Function
        
        ''' <summary>
        ''' Every asset template list item for the clinic.
        ''' </summary>
        Public Function GetAllAssetTemplatesList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetAllAssetTemplatesList
            Return MyBase.Channel.GetAllAssetTemplatesList(ClinicID)
        End Function
        
        ''' <summary>
        ''' Same pattern as AddOrUpdateAssetTemplate: timeSlotIDS is ByRef and comes back holding
        ''' the reply's list, next to the Integer result.
        ''' </summary>
        Public Function AddOrUpdateClinicHoursTemplate(ByVal template As Crossroads.Model.ClinicHoursTemplate, ByRef timeSlotIDS As System.Collections.Generic.List(Of Integer)) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateClinicHoursTemplate
            Return MyBase.Channel.AddOrUpdateClinicHoursTemplate(template, timeSlotIDS)
        End Function
        
        ''' <summary>
        ''' One clinic hours template by ID.
        ''' </summary>
        Public Function GetClinicHoursTemplateByID(ByVal templateID As Integer) As Crossroads.Model.ClinicHoursTemplate Implements AppointmentDataService.IAppointmentDataService.GetClinicHoursTemplateByID
            Return MyBase.Channel.GetClinicHoursTemplateByID(templateID)
        End Function
        
        ''' <summary>
        ''' Time slots for one clinic hours template.
        ''' </summary>
        Public Function GetClinicHoursTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursTemplateTimeSlot) Implements AppointmentDataService.IAppointmentDataService.GetClinicHoursTemplateTimeSlotsByTemplateID
            Return MyBase.Channel.GetClinicHoursTemplateTimeSlotsByTemplateID(templateID)
        End Function
        
        ''' <summary>
        ''' Active clinic hours templates only.
        ''' </summary>
        Public Function GetAllActiveClinicHoursTemplatesList(ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetAllActiveClinicHoursTemplatesList
            Return MyBase.Channel.GetAllActiveClinicHoursTemplatesList(clinicID)
        End Function
        
        ''' <summary>
        ''' Clinic hours templates filtered by a duration type ID.
        ''' </summary>
        Public Function GetAllClinicHoursTemplatesListByDurationType(ByVal ClinicID As Integer, ByVal AppointmentTemplateDurationTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetAllClinicHoursTemplatesListByDurationType
            Return MyBase.Channel.GetAllClinicHoursTemplatesListByDurationType(ClinicID, AppointmentTemplateDurationTypeID)
        End Function
        
        ''' <summary>
        ''' HolidayIDS is ByRef and receives the list from the reply; the holidays themselves go out
        ''' ByVal and are not updated in place.
        ''' </summary>
        Public Function AddOrUpdateClinicHolidays(ByVal ClinicID As Integer, ByVal Holidays As System.Collections.Generic.List(Of Crossroads.Model.Holiday), ByRef HolidayIDS As System.Collections.Generic.List(Of Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateClinicHolidays
            Return MyBase.Channel.AddOrUpdateClinicHolidays(ClinicID, Holidays, HolidayIDS)
        End Function
        
        ''' <summary>
        ''' TimeSlotIDS is ByRef and is replaced with the reply's list; the Boolean reports the
        ''' overall outcome.
        ''' </summary>
        Public Function AddOrUpdateClinicDefaultHoursOfOperation(ByVal TimeSlots As System.Collections.Generic.List(Of Crossroads.Model.ClinicDefaultHoursOfOperation), ByRef TimeSlotIDS As System.Collections.Generic.List(Of Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateClinicDefaultHoursOfOperation
            Return MyBase.Channel.AddOrUpdateClinicDefaultHoursOfOperation(TimeSlots, TimeSlotIDS)
        End Function
        
        ''' <summary>
        ''' Saves a single working day object; the Integer reply is the only result returned.
        ''' </summary>
        Public Function AddOrUpdateClinicDefaultWorkingDay(ByVal WorkingDay As Crossroads.Model.ClinicDefaultWorkingDay) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateClinicDefaultWorkingDay
            Return MyBase.Channel.AddOrUpdateClinicDefaultWorkingDay(WorkingDay)
        End Function
        
        ''' <summary>
        ''' Clinic holidays for one year, passed as a plain Integer such as 2024.
        ''' </summary>
        Public Function GetClinicHolidaysByYear(ByVal ClinicID As Integer, ByVal Year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday) Implements AppointmentDataService.IAppointmentDataService.GetClinicHolidaysByYear
            Return MyBase.Channel.GetClinicHolidaysByYear(ClinicID, Year)
        End Function
        
        ''' <summary>
        ''' State holidays for one year, keyed by a state ID rather than a state agency ID.
        ''' </summary>
        Public Function GetStateHolidaysByYear(ByVal StateID As Integer, ByVal Year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday) Implements AppointmentDataService.IAppointmentDataService.GetStateHolidaysByYear
            Return MyBase.Channel.GetStateHolidaysByYear(StateID, Year)
        End Function
        
        ''' <summary>
        ''' Local agency holidays for one year.
        ''' </summary>
        Public Function GetLocalAgencyHolidaysByYear(ByVal LocalAgencyID As Integer, ByVal Year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday) Implements AppointmentDataService.IAppointmentDataService.GetLocalAgencyHolidaysByYear
            Return MyBase.Channel.GetLocalAgencyHolidaysByYear(LocalAgencyID, Year)
        End Function
        
        ''' <summary>
        ''' All state holidays, with no year filter.
        ''' </summary>
        Public Function GetAllStateHolidays(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday) Implements AppointmentDataService.IAppointmentDataService.GetAllStateHolidays
            Return MyBase.Channel.GetAllStateHolidays(StateID)
        End Function
        
        ''' <summary>
        ''' All local agency holidays, with no year filter.
        ''' </summary>
        Public Function GetAllLocalAgencyHolidays(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday) Implements AppointmentDataService.IAppointmentDataService.GetAllLocalAgencyHolidays
            Return MyBase.Channel.GetAllLocalAgencyHolidays(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' All clinic holidays; the parameter name ClinincID differs from the usual spelling, but
        ''' only its position reaches the channel.
        ''' </summary>
        Public Function GetAllClinicHolidays(ByVal ClinincID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday) Implements AppointmentDataService.IAppointmentDataService.GetAllClinicHolidays
            Return MyBase.Channel.GetAllClinicHolidays(ClinincID)
        End Function
        
        ''' <summary>
        ''' Returns only a Date for the same clinic input as GetAllClinicHolidays, which is cheaper
        ''' to fetch than the full holiday list.
        ''' </summary>
        Public Function GetAllClinicHolidaysLatestUpdate(ByVal ClinincID As Integer) As Date Implements AppointmentDataService.IAppointmentDataService.GetAllClinicHolidaysLatestUpdate
            Return MyBase.Channel.GetAllClinicHolidaysLatestUpdate(ClinincID)
        End Function
        
        ''' <summary>
        ''' The clinic's default hours as a list of ClinicDefaultHoursOfOperation, the same type
        ''' AddOrUpdateClinicDefaultHoursOfOperation takes.
        ''' </summary>
        Public Function GetDefaultClinicWorkingHours(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicDefaultHoursOfOperation) Implements AppointmentDataService.IAppointmentDataService.GetDefaultClinicWorkingHours
            Return MyBase.Channel.GetDefaultClinicWorkingHours(ClinicID)
        End Function
        
        ''' <summary>
        ''' The clinic's default working day, the same type AddOrUpdateClinicDefaultWorkingDay
        ''' saves.
        ''' </summary>
        Public Function GetClinicDefaultWorkingDay(ByVal ClinicID As Integer) As Crossroads.Model.ClinicDefaultWorkingDay Implements AppointmentDataService.IAppointmentDataService.GetClinicDefaultWorkingDay
            Return MyBase.Channel.GetClinicDefaultWorkingDay(ClinicID)
        End Function
        
        ''' <summary>
        ''' Every clinic hours template for the clinic, with no active or duration filter.
        ''' </summary>
        Public Function GetAllClinicHoursTemplatesList(ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetAllClinicHoursTemplatesList
            Return MyBase.Channel.GetAllClinicHoursTemplatesList(clinicID)
        End Function
        
        ''' <summary>
        ''' The current year is chosen remotely, not from this machine's clock; the caller passes
        ''' only the clinic ID.
        ''' </summary>
        Public Function GetCurrentYearClinicHoursOfOperation(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursOfOperation) Implements AppointmentDataService.IAppointmentDataService.GetCurrentYearClinicHoursOfOperation
            Return MyBase.Channel.GetCurrentYearClinicHoursOfOperation(ClinicID)
        End Function
        
        ''' <summary>
        ''' A single Date for the same clinic ID, which can be compared before refetching the
        ''' current year's hours.
        ''' </summary>
        Public Function GetCurrentYearClinicHoursOfOperationLatestUpdate(ByVal ClinicID As Integer) As Date Implements AppointmentDataService.IAppointmentDataService.GetCurrentYearClinicHoursOfOperationLatestUpdate
            Return MyBase.Channel.GetCurrentYearClinicHoursOfOperationLatestUpdate(ClinicID)
        End Function
        
        ''' <summary>
        ''' Hours of operation between two caller-supplied dates, which are sent unchanged.
        ''' </summary>
        Public Function GetClinicHoursOfOperation(ByVal ClinicID As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursOfOperation) Implements AppointmentDataService.IAppointmentDataService.GetClinicHoursOfOperation
            Return MyBase.Channel.GetClinicHoursOfOperation(ClinicID, StartDate, EndDate)
        End Function
        
        ''' <summary>
        ''' Three ByRef ID lists, for assets, staff and roles, each replaced with the lists in the
        ''' reply, while the event itself is sent ByVal.
        ''' </summary>
        Public Function AddOrUpdateStaffEvent(ByVal StaffEvent As Crossroads.Model.StaffEvent, ByRef AssetIDS As System.Collections.Generic.List(Of Integer), ByRef StaffIDS As System.Collections.Generic.List(Of Integer), ByRef StaffEventToRoleIDS As System.Collections.Generic.List(Of Integer)) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateStaffEvent
            Return MyBase.Channel.AddOrUpdateStaffEvent(StaffEvent, AssetIDS, StaffIDS, StaffEventToRoleIDS)
        End Function
        
        ''' <summary>
        ''' One staff event by ID; the reply can be Nothing.
        ''' </summary>
        Public Function GetStaffEventByID(ByVal ID As Integer) As Crossroads.Model.StaffEvent Implements AppointmentDataService.IAppointmentDataService.GetStaffEventByID
            Return MyBase.Channel.GetStaffEventByID(ID)
        End Function
        
        ''' <summary>
        ''' Every staff event for a clinic, with no date filter.
        ''' </summary>
        Public Function GetAllStaffEventsByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent) Implements AppointmentDataService.IAppointmentDataService.GetAllStaffEventsByClinicID
            Return MyBase.Channel.GetAllStaffEventsByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' The input list of availability rows comes back as a new list from the reply; the
        ''' caller's list is not modified.
        ''' </summary>
        Public Function CheckStaffEventResourcesAvailability(ByVal StaffEventID As Integer, ByVal ScheduledDate As Date, ByVal RequiredTime As Crossroads.Model.TimespanBase, ByVal InputCriteria As System.Collections.Generic.List(Of Crossroads.Model.StaffEventResourceAvailability)) As System.Collections.Generic.List(Of Crossroads.Model.StaffEventResourceAvailability) Implements AppointmentDataService.IAppointmentDataService.CheckStaffEventResourcesAvailability
            Return MyBase.Channel.CheckStaffEventResourcesAvailability(StaffEventID, ScheduledDate, RequiredTime, InputCriteria)
        End Function
        
        ''' <summary>
        ''' Search criteria object in, search result objects out.
        ''' </summary>
        Public Function GetAvailableWICStaffForStaffEvent(ByVal Criteria As Crossroads.Model.StaffEventWICStaffSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.StaffEventWICStaffSearchResult) Implements AppointmentDataService.IAppointmentDataService.GetAvailableWICStaffForStaffEvent
            Return MyBase.Channel.GetAvailableWICStaffForStaffEvent(Criteria)
        End Function
        
        ''' <summary>
        ''' Returns the same result type as GetAvailableWICStaffForStaffEvent, keyed by a single ID.
        ''' </summary>
        Public Function GetWICStaffAccessibleLocations(ByVal ID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEventWICStaffSearchResult) Implements AppointmentDataService.IAppointmentDataService.GetWICStaffAccessibleLocations
            Return MyBase.Channel.GetWICStaffAccessibleLocations(ID)
        End Function
        
        ''' <summary>
        ''' Cancels every listed event in one request with a single Boolean outcome.
        ''' </summary>
        Public Function CancelStaffEvents(ByVal StaffEventIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.CancelStaffEvents
            Return MyBase.Channel.CancelStaffEvents(StaffEventIDs)
        End Function
        
        ''' <summary>
        ''' Cancels one vendor's registration for one event; both IDs are plain Integers, so their
        ''' order must match the signature.
        ''' </summary>
        Public Function CancelTrainingEventRegistrationForVendor(ByVal StaffEventID As Integer, ByVal VendorID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.CancelTrainingEventRegistrationForVendor
            Return MyBase.Channel.CancelTrainingEventRegistrationForVendor(StaffEventID, VendorID)
        End Function
        
        ''' <summary>
        ''' One appointment by ID; the reply can be Nothing.
        ''' </summary>
        Public Function GetAppointmentByID(ByVal ID As Integer) As Crossroads.Model.Appointment Implements AppointmentDataService.IAppointmentDataService.GetAppointmentByID
            Return MyBase.Channel.GetAppointmentByID(ID)
        End Function
        
        ''' <summary>
        ''' Batch lookup of many appointments in one round trip; results are not guaranteed to
        ''' follow the ID order.
        ''' </summary>
        Public Function GetAppointmentsByIDs(ByVal IDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.GetAppointmentsByIDs
            Return MyBase.Channel.GetAppointmentsByIDs(IDs)
        End Function
        
        ''' <summary>
        ''' Two flags go with the list: one for appointment slots and one for asset slots; the reply
        ''' is an Integer list.
        ''' </summary>
        Public Function AddOrUpdateAppointments(ByVal Appts As System.Collections.Generic.List(Of Crossroads.Model.Appointment), ByVal MarkAppointmentSlotsAsAvailable As Boolean, ByVal MarkAssetSlotsAsAvailable As Boolean) As System.Collections.Generic.List(Of Integer) Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateAppointments
            Return MyBase.Channel.AddOrUpdateAppointments(Appts, MarkAppointmentSlotsAsAvailable, MarkAssetSlotsAsAvailable)
        End Function
        
        ''' <summary>
        ''' A Sub with no return value, so the caller learns of success only by the absence of an
        ''' exception from the channel.
        ''' </summary>
        Public Sub CheckInWalkInAppointments(ByVal appointments As System.Collections.Generic.List(Of Crossroads.Model.Appointment)) Implements AppointmentDataService.IAppointmentDataService.CheckInWalkInAppointments
            MyBase.Channel.CheckInWalkInAppointments(appointments)
        End Sub
        
        ''' <summary>
        ''' The event and four related lists go in one request, and the reply is a StaffEvent to use
        ''' in place of the one that was passed.
        ''' </summary>
        Public Function AddOrUpdateTrainingEvent(ByVal StaffEvent As Crossroads.Model.StaffEvent, ByVal CalendarStaffs As System.Collections.Generic.List(Of Crossroads.Model.StaffEventStaff), ByVal StaffEventVendors As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToVendor), ByVal StaffEventVendorRepresentatives As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToVendorRepresentative), ByVal StaffEventAssets As System.Collections.Generic.List(Of Crossroads.Model.StaffEventAsset)) As Crossroads.Model.StaffEvent Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateTrainingEvent
            Return MyBase.Channel.AddOrUpdateTrainingEvent(StaffEvent, CalendarStaffs, StaffEventVendors, StaffEventVendorRepresentatives, StaffEventAssets)
        End Function
        
        ''' <summary>
        ''' The event alone; GetTrainingEventWithData below also returns the related lists through
        ''' ByRef parameters.
        ''' </summary>
        Public Function GetTrainingEvent(ByVal StaffEventID As Integer) As Crossroads.Model.StaffEvent Implements AppointmentDataService.IAppointmentDataService.GetTrainingEvent
            Return MyBase.Channel.GetTrainingEvent(StaffEventID)
        End Function
        
        ''' <summary>
        ''' Five ByRef lists receive vendors, representatives, their event links and staff from the
        ''' same reply, so one round trip fills them all; the caller's earlier lists are replaced.
        ''' </summary>
        Public Function GetTrainingEventWithData(ByVal StaffEventID As Integer, ByRef Vendors As System.Collections.Generic.List(Of Crossroads.Model.Vendor), ByRef VendorRepresentatives As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative), ByRef StaffEventToVendors As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToVendor), ByRef StaffEventToVendorRepresentatives As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToVendorRepresentative), ByRef StaffEventStaffs As System.Collections.Generic.List(Of Crossroads.Model.StaffEventStaff)) As Crossroads.Model.StaffEvent Implements AppointmentDataService.IAppointmentDataService.GetTrainingEventWithData
            Return MyBase.Channel.GetTrainingEventWithData(StaffEventID, Vendors, VendorRepresentatives, StaffEventToVendors, StaffEventToVendorRepresentatives, StaffEventStaffs)
        End Function
        
        ''' <summary>
        ''' VendorRepresentative is ByRef and also the return type, so after the call both the
        ''' argument variable and the return value hold reply objects.
        ''' </summary>
        Public Function PopulateVendorToVendorRepresentativesForVendorRepresentative(ByRef VendorRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorRepresentative Implements AppointmentDataService.IAppointmentDataService.PopulateVendorToVendorRepresentativesForVendorRepresentative
            Return MyBase.Channel.PopulateVendorToVendorRepresentativesForVendorRepresentative(VendorRepresentative)
        End Function
        
        ''' <summary>
        ''' Future training events for one vendor, returned as display objects rather than
        ''' StaffEvent.
        ''' </summary>
        Public Function GetFutureVendorTrainingEventsByVendorID(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingEventDisplay) Implements AppointmentDataService.IAppointmentDataService.GetFutureVendorTrainingEventsByVendorID
            Return MyBase.Channel.GetFutureVendorTrainingEventsByVendorID(VendorID)
        End Function
        
        ''' <summary>
        ''' Insert-or-update of one history row; the Integer reply is the only result returned.
        ''' </summary>
        Public Function InsertOrUpdateVendorTrainingEventHistory(ByVal VendorTrainingEventHistory As Crossroads.Model.VendorTrainingEventHistory) As Integer Implements AppointmentDataService.IAppointmentDataService.InsertOrUpdateVendorTrainingEventHistory
            Return MyBase.Channel.InsertOrUpdateVendorTrainingEventHistory(VendorTrainingEventHistory)
        End Function
        
        ''' <summary>
        ''' Takes the vendor's ID as a String and a fiscal year as an Integer, and returns a String
        ''' result.
        ''' </summary>
        Public Function GetVendorTrainingTypeforTIPReport(ByVal VendorWICID As String, ByVal FiscalYear As Integer) As String Implements AppointmentDataService.IAppointmentDataService.GetVendorTrainingTypeforTIPReport
            Return MyBase.Channel.GetVendorTrainingTypeforTIPReport(VendorWICID, FiscalYear)
        End Function
        
        ''' <summary>
        ''' Past events for one vendor, returned as StaffEvent, unlike the display type from the
        ''' future-events call.
        ''' </summary>
        Public Function GetPastVendorTrainingEventsByVendorID(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent) Implements AppointmentDataService.IAppointmentDataService.GetPastVendorTrainingEventsByVendorID
            Return MyBase.Channel.GetPastVendorTrainingEventsByVendorID(VendorID)
        End Function
        
        ''' <summary>
        ''' Vendor IDs and event type IDs are lists, and the flag asks for additional data, which
        ''' enlarges the reply when True.
        ''' </summary>
        Public Function GetFutureOpenVendorTrainingEvents(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal ctTrainingEventTypeIDs As System.Collections.Generic.List(Of Integer), ByVal IncludeAdditionalData As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.StaffEvent) Implements AppointmentDataService.IAppointmentDataService.GetFutureOpenVendorTrainingEvents
            Return MyBase.Channel.GetFutureOpenVendorTrainingEvents(VendorIDs, ctTrainingEventTypeIDs, IncludeAdditionalData)
        End Function
        
        ''' <summary>
        ''' The representative list is sent with event, vendor and representative type IDs; the
        ''' reply is the StaffEvent to use afterwards.
        ''' </summary>
        Public Function InsertOrUpdateStaffEventVendorRepresentatives(ByVal StaffEventID As Integer, ByVal VendorID As Integer, ByVal ctVendorRepresentativeTypeID As Integer, ByVal VendorRepresentatives As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative)) As Crossroads.Model.StaffEvent Implements AppointmentDataService.IAppointmentDataService.InsertOrUpdateStaffEventVendorRepresentatives
            Return MyBase.Channel.InsertOrUpdateStaffEventVendorRepresentatives(StaffEventID, VendorID, ctVendorRepresentativeTypeID, VendorRepresentatives)
        End Function
        
        ''' <summary>
        ''' Returns a VendorRepresentative from the reply; the passed object is not updated in
        ''' place.
        ''' </summary>
        Public Function InsertOrUpdateVendorRepresentative(ByVal VendorID As Integer, ByVal ctVendorRepresentativeTypeID As Integer, ByVal VendorRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorRepresentative Implements AppointmentDataService.IAppointmentDataService.InsertOrUpdateVendorRepresentative
            Return MyBase.Channel.InsertOrUpdateVendorRepresentative(VendorID, ctVendorRepresentativeTypeID, VendorRepresentative)
        End Function
        
        ''' <summary>
        ''' History rows for one training event ID.
        ''' </summary>
        Public Function GetVendorTrainingEventHistoryForEvent(ByVal TrainingEventID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingEventHistory) Implements AppointmentDataService.IAppointmentDataService.GetVendorTrainingEventHistoryForEvent
            Return MyBase.Channel.GetVendorTrainingEventHistoryForEvent(TrainingEventID)
        End Function
        
        ''' <summary>
        ''' Returns a new list of history rows from the reply instead of updating the passed list.
        ''' </summary>
        Public Function AddOrUpdateVendorTrainingEventHistories(ByVal VendorTrainingEventHistories As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingEventHistory)) As System.Collections.Generic.List(Of Crossroads.Model.VendorTrainingEventHistory) Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateVendorTrainingEventHistories
            Return MyBase.Channel.AddOrUpdateVendorTrainingEventHistories(VendorTrainingEventHistories)
        End Function
        
        ''' <summary>
        ''' Eight arguments: the template type and duration type enums, the template ID, the date
        ''' range, the selected dates and a preview flag. The reply is a list of
        ''' MasterCalendarConflict objects, which can be empty.
        ''' </summary>
        Public Function CheckIfWeCanApplyTemplateOnSelectedDates(ByVal ClinicID As Integer, ByVal TemplateType As Crossroads.Model.AppointmentModule.TemplateType, ByVal TemplateOption As Crossroads.Model.AppointmentModule.AppointmentTemplateDurationType, ByVal TemplateID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ListOfSelectedDates As System.Collections.Generic.List(Of Date), ByVal IsInPreviewMode As Boolean) As System.Collections.Generic.List(Of MasterCalendarConflict) Implements AppointmentDataService.IAppointmentDataService.CheckIfWeCanApplyTemplateOnSelectedDates
            Return MyBase.Channel.CheckIfWeCanApplyTemplateOnSelectedDates(ClinicID, TemplateType, TemplateOption, TemplateID, StartDate, EndDate, ListOfSelectedDates, IsInPreviewMode)
        End Function
        
        ''' <summary>
        ''' Takes the same clinic, template and date arguments as the conflict check, plus an apply
        ''' option ID and a String; nothing here requires the conflict check to run first.
        ''' </summary>
        Public Function ApplyTemplateOnSelectedDates(ByVal ClinicID As Integer, ByVal TemplateType As Crossroads.Model.AppointmentModule.TemplateType, ByVal TemplateOption As Crossroads.Model.AppointmentModule.AppointmentTemplateDurationType, ByVal AppointmentAllTemplateApplyOptionID As Integer, ByVal ApplyOptionData As String, ByVal TemplateID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ListOfSelectedDates As System.Collections.Generic.List(Of Date)) As Boolean Implements AppointmentDataService.IAppointmentDataService.ApplyTemplateOnSelectedDates
            Return MyBase.Channel.ApplyTemplateOnSelectedDates(ClinicID, TemplateType, TemplateOption, AppointmentAllTemplateApplyOptionID, ApplyOptionData, TemplateID, StartDate, EndDate, ListOfSelectedDates)
        End Function
        
        ''' <summary>
        ''' Each tuple pairs a Date with that day's clinic hours list; callers match days by Item1
        ''' rather than by position.
        ''' </summary>
        Public Function GetMasterCalendarDayClinicHoursForSelectedDates(ByVal ClinicId As Integer, ByVal SelectedDates As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of System.Tuple(Of Date, System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDayClinicHour))) Implements AppointmentDataService.IAppointmentDataService.GetMasterCalendarDayClinicHoursForSelectedDates
            Return MyBase.Channel.GetMasterCalendarDayClinicHoursForSelectedDates(ClinicId, SelectedDates)
        End Function
        
        ''' <summary>
        ''' One master calendar day asset by ID.
        ''' </summary>
        Public Function GetMasterCalendarDayAssetbyID(ByVal ID As Integer) As Crossroads.Model.MasterCalendarDayAsset Implements AppointmentDataService.IAppointmentDataService.GetMasterCalendarDayAssetbyID
            Return MyBase.Channel.GetMasterCalendarDayAssetbyID(ID)
        End Function
        
        ''' <summary>
        ''' Same Date-to-list tuple shape as the clinic hours call, here holding
        ''' MasterCalendarDayAsset lists.
        ''' </summary>
        Public Function GetMasterCalendarDayAssetsForSelectedDates(ByVal ClinicID As Integer, ByVal SelectedDates As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of System.Tuple(Of Date, System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDayAsset))) Implements AppointmentDataService.IAppointmentDataService.GetMasterCalendarDayAssetsForSelectedDates
            Return MyBase.Channel.GetMasterCalendarDayAssetsForSelectedDates(ClinicID, SelectedDates)
        End Function
        
        ''' <summary>
        ''' Adds an asset ID to the clinic and dates, narrowing each day's list to that asset.
        ''' </summary>
        Public Function GetMasterCalendarDayAssetsForSelectedDatesByAssetID(ByVal ClinicID As Integer, ByVal SelectedDates As System.Collections.Generic.List(Of Date), ByVal AssetID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Date, System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDayAsset))) Implements AppointmentDataService.IAppointmentDataService.GetMasterCalendarDayAssetsForSelectedDatesByAssetID
            Return MyBase.Channel.GetMasterCalendarDayAssetsForSelectedDatesByAssetID(ClinicID, SelectedDates, AssetID)
        End Function
        
        ''' <summary>
        ''' Same tuple shape again, holding the master calendar slots for each selected date.
        ''' </summary>
        Public Function GetMasterCalendarSlotsForSelectedDates(ByVal ClinicID As Integer, ByVal SelectedDates As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of System.Tuple(Of Date, System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarSlot))) Implements AppointmentDataService.IAppointmentDataService.GetMasterCalendarSlotsForSelectedDates
            Return MyBase.Channel.GetMasterCalendarSlotsForSelectedDates(ClinicID, SelectedDates)
        End Function
        
        ''' <summary>
        ''' Applied templates for one clinic.
        ''' </summary>
        Public Function GetTemplateApplieds(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.TemplateApplied) Implements AppointmentDataService.IAppointmentDataService.GetTemplateApplieds
            Return MyBase.Channel.GetTemplateApplieds(ClinicID)
        End Function
        
        ''' <summary>
        ''' Same three-argument filter as the asset and slot template lists: clinic, duration type
        ''' and active-only flag.
        ''' </summary>
        Public Function GetNutritionEducationClassTemplatesListByClinicIDAndDurationType(ByVal ClinicID As Integer, ByVal DurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetNutritionEducationClassTemplatesListByClinicIDAndDurationType
            Return MyBase.Channel.GetNutritionEducationClassTemplatesListByClinicIDAndDurationType(ClinicID, DurationTypeID, IsActiveOnly)
        End Function
        
        ''' <summary>
        ''' Time slots for one nutrition education class template.
        ''' </summary>
        Public Function GetAllNutritionEducationClassTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClassTemplateTimeSlot) Implements AppointmentDataService.IAppointmentDataService.GetAllNutritionEducationClassTemplateTimeSlotsByTemplateID
            Return MyBase.Channel.GetAllNutritionEducationClassTemplateTimeSlotsByTemplateID(templateID)
        End Function
        
        ''' <summary>
        ''' One class template by ID.
        ''' </summary>
        Public Function GetNutritionEducationClassTemplateByID(ByVal NutritionEducationClassTemplateID As Integer) As Crossroads.Model.NutritionEducationClassTemplate Implements AppointmentDataService.IAppointmentDataService.GetNutritionEducationClassTemplateByID
            Return MyBase.Channel.GetNutritionEducationClassTemplateByID(NutritionEducationClassTemplateID)
        End Function
        
        ''' <summary>
        ''' Template is ByRef and is replaced with the reply's object, as with
        ''' AddOrUpdateAppointmentSlotTemplate.
        ''' </summary>
        Public Function AddOrUpdateNutritionEducationClassTemplate(ByRef Template As Crossroads.Model.NutritionEducationClassTemplate) As Integer Implements AppointmentDataService.IAppointmentDataService.AddOrUpdateNutritionEducationClassTemplate
            Return MyBase.Channel.AddOrUpdateNutritionEducationClassTemplate(Template)
        End Function
        
        ''' <summary>
        ''' Active class templates for one clinic.
        ''' </summary>
        Public Function GetActiveNutritionEducationClassTemplatesListByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetActiveNutritionEducationClassTemplatesListByClinicID
            Return MyBase.Channel.GetActiveNutritionEducationClassTemplatesListByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Parameterless despite the ByClassType wording; every topic is returned.
        ''' </summary>
        Public Function GetNutritionEducationTopicsByClassType() As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationTopic) Implements AppointmentDataService.IAppointmentDataService.GetNutritionEducationTopicsByClassType
            Return MyBase.Channel.GetNutritionEducationTopicsByClassType
        End Function
        
        ''' <summary>
        ''' Returns one topic; the parameter is named TopicID although the method name says
        ''' ClassTypeID.
        ''' </summary>
        Public Function GetNutritionEducationTopicsByClassTypeID(ByVal TopicID As Integer) As Crossroads.Model.NutritionEducationTopic Implements AppointmentDataService.IAppointmentDataService.GetNutritionEducationTopicsByClassTypeID
            Return MyBase.Channel.GetNutritionEducationTopicsByClassTypeID(TopicID)
        End Function
        
        ''' <summary>
        ''' Every class template list item for the clinic.
        ''' </summary>
        Public Function GetAllNutritionEducationClassTemplatesList(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppointmentTemplateListItem) Implements AppointmentDataService.IAppointmentDataService.GetAllNutritionEducationClassTemplatesList
            Return MyBase.Channel.GetAllNutritionEducationClassTemplatesList(ClinicID)
        End Function
        
        ''' <summary>
        ''' Availability search returning whole MasterCalendarDay objects rather than single
        ''' appointments.
        ''' </summary>
        Public Function SearchAppointmentsForAvailability(ByVal SearchFilter As Crossroads.Model.AppointmentAvailabilitySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDay) Implements AppointmentDataService.IAppointmentDataService.SearchAppointmentsForAvailability
            Return MyBase.Channel.SearchAppointmentsForAvailability(SearchFilter)
        End Function
        
        ''' <summary>
        ''' Passes an Integer N with the criteria; which availability counts as the Nth is decided
        ''' remotely.
        ''' </summary>
        Public Function FindNthAppointmentAvailability(ByVal SearchFilter As Crossroads.Model.AppointmentAvailabilitySearchCriteria, ByVal NthAvailabilityValue As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.FindNthAppointmentAvailability
            Return MyBase.Channel.FindNthAppointmentAvailability(SearchFilter, NthAvailabilityValue)
        End Function
        
        ''' <summary>
        ''' A count of results and a result set index are sent with the criteria, so paging through
        ''' results takes repeated calls with increasing indexes.
        ''' </summary>
        Public Function FindAppointmentAvailability(ByVal SearchFilter As Crossroads.Model.AppointmentAvailabilitySearchCriteria, ByVal NoOfAvailableAppointmentsToBeReturned As Integer, ByVal ResultsSetIndex As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.FindAppointmentAvailability
            Return MyBase.Channel.FindAppointmentAvailability(SearchFilter, NoOfAvailableAppointmentsToBeReturned, ResultsSetIndex)
        End Function
        
        ''' <summary>
        ''' Base criteria type, so any derived criteria must be known to the contract; compare
        ''' GetDefaultAppointmentData, which takes the same input.
        ''' </summary>
        Public Function GetDefaultAppointmentDataWithoutScheduledAppointments(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDay) Implements AppointmentDataService.IAppointmentDataService.GetDefaultAppointmentDataWithoutScheduledAppointments
            Return MyBase.Channel.GetDefaultAppointmentDataWithoutScheduledAppointments(SearchFilter)
        End Function
        
        ''' <summary>
        ''' Same input and reply types as the method above; which appointments are included differs
        ''' remotely.
        ''' </summary>
        Public Function GetDefaultAppointmentData(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDay) Implements AppointmentDataService.IAppointmentDataService.GetDefaultAppointmentData
            Return MyBase.Channel.GetDefaultAppointmentData(SearchFilter)
        End Function
        
        ''' <summary>
        ''' Operating hours for whatever range the base criteria describe.
        ''' </summary>
        Public Function GetClinicOperatingHours(ByVal SearchFilter As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursOfOperation) Implements AppointmentDataService.IAppointmentDataService.GetClinicOperatingHours
            Return MyBase.Channel.GetClinicOperatingHours(SearchFilter)
        End Function
        
        ''' <summary>
        ''' Operating hours for an explicit list of days rather than a criteria object.
        ''' </summary>
        Public Function GetClinicOperatingHoursForSelectedDays(ByVal ClinicID As Integer, ByVal CalendarDays As System.Collections.Generic.List(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.ClinicHoursOfOperation) Implements AppointmentDataService.IAppointmentDataService.GetClinicOperatingHoursForSelectedDays
            Return MyBase.Channel.GetClinicOperatingHoursForSelectedDays(ClinicID, CalendarDays)
        End Function
        
        ''' <summary>
        ''' Asset availability as MasterCalendarDay objects, driven by the base criteria type.
        ''' </summary>
        Public Function GetAssetsAvailabilityData(ByVal SearchCriteria As Crossroads.Model.AppointmentSearchCriteriaBase) As System.Collections.Generic.List(Of Crossroads.Model.MasterCalendarDay) Implements AppointmentDataService.IAppointmentDataService.GetAssetsAvailabilityData
            Return MyBase.Channel.GetAssetsAvailabilityData(SearchCriteria)
        End Function
        
        ''' <summary>
        ''' Scheduled appointment search by criteria; the family-member variant below takes the same
        ''' criteria type.
        ''' </summary>
        Public Function ScheduledAppointmentSearch(ByVal SearchCriteria As Crossroads.Model.ScheduledAppointmentSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.ScheduledAppointmentSearch
            Return MyBase.Channel.ScheduledAppointmentSearch(SearchCriteria)
        End Function
        
        ''' <summary>
        ''' Past appointments by their own criteria type.
        ''' </summary>
        Public Function GetPastAppointments(ByVal SearchCriteria As Crossroads.Model.PastAppointmentSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.GetPastAppointments
            Return MyBase.Channel.GetPastAppointments(SearchCriteria)
        End Function
        
        ''' <summary>
        ''' Past classes by their own criteria type.
        ''' </summary>
        Public Function GetPastNutritionEducationClasses(ByVal SearchCriteria As Crossroads.Model.PastNutritionEducationClassSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass) Implements AppointmentDataService.IAppointmentDataService.GetPastNutritionEducationClasses
            Return MyBase.Channel.GetPastNutritionEducationClasses(SearchCriteria)
        End Function
        
        ''' <summary>
        ''' The dictionary maps an Integer key to a list of Strings, so each key appears once; the
        ''' family ID and date range go alongside it.
        ''' </summary>
        Public Function FindFutureDuplicateAppointments(ByVal StartDate As Date, ByVal EndDate As Date, ByVal FamilyID As Integer, ByVal IndividualAppointmentFilter As System.Collections.Generic.Dictionary(Of Integer, System.Collections.Generic.List(Of String))) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.FindFutureDuplicateAppointments
            Return MyBase.Channel.FindFutureDuplicateAppointments(StartDate, EndDate, FamilyID, IndividualAppointmentFilter)
        End Function
        
        ''' <summary>
        ''' Many family IDs in one request, limited to the given date range.
        ''' </summary>
        Public Function FindFutureFamilyAppointments(ByVal StartDate As Date, ByVal EndDate As Date, ByVal FamilyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.FindFutureFamilyAppointments
            Return MyBase.Channel.FindFutureFamilyAppointments(StartDate, EndDate, FamilyIDs)
        End Function
        
        ''' <summary>
        ''' One master calendar slot by ID.
        ''' </summary>
        Public Function GetMasterCalendarSlotByID(ByVal ID As Integer) As Crossroads.Model.MasterCalendarSlot Implements AppointmentDataService.IAppointmentDataService.GetMasterCalendarSlotByID
            Return MyBase.Channel.GetMasterCalendarSlotByID(ID)
        End Function
        
        ''' <summary>
        ''' Returns an unnamed Integer, String and Boolean tuple, read by position as Item1, Item2
        ''' and Item3.
        ''' </summary>
        Public Function FindLeastLoadedStaffOrGenricRoleID(ByVal CalendarDate As Date, ByVal ClinicID As Integer, ByVal Time As Crossroads.Model.TimespanBase, ByVal AppointmentTypeID As Integer) As System.Tuple(Of Integer, String, Boolean) Implements AppointmentDataService.IAppointmentDataService.FindLeastLoadedStaffOrGenricRoleID
            Return MyBase.Channel.FindLeastLoadedStaffOrGenricRoleID(CalendarDate, ClinicID, Time, AppointmentTypeID)
        End Function
        
        ''' <summary>
        ''' Scheduled appointments for many individuals in one call.
        ''' </summary>
        Public Function GetScheduledAppointmentsForIndividuals(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.GetScheduledAppointmentsForIndividuals
            Return MyBase.Channel.GetScheduledAppointmentsForIndividuals(IndividualIDs)
        End Function
        
        ''' <summary>
        ''' Scheduled classes for many individuals in one call.
        ''' </summary>
        Public Function GetScheduledNutritionEducationClassForIndividuals(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationClass) Implements AppointmentDataService.IAppointmentDataService.GetScheduledNutritionEducationClassForIndividuals
            Return MyBase.Channel.GetScheduledNutritionEducationClassForIndividuals(IndividualIDs)
        End Function
        
        ''' <summary>
        ''' Each tuple holds an Integer, two Dates and another Integer, all read by position.
        ''' </summary>
        Public Function GetNextPossibleAppointments(ByVal ClinicID As Integer, ByVal FamilyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Date, Date, Integer)) Implements AppointmentDataService.IAppointmentDataService.GetNextPossibleAppointments
            Return MyBase.Channel.GetNextPossibleAppointments(ClinicID, FamilyID)
        End Function
        
        ''' <summary>
        ''' One clinic's schedule for a single date sent as given.
        ''' </summary>
        Public Function GetDailyAppointmentSchedule(ByVal ClinicID As Integer, ByVal ScheduledDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.GetDailyAppointmentSchedule
            Return MyBase.Channel.GetDailyAppointmentSchedule(ClinicID, ScheduledDate)
        End Function
        
        ''' <summary>
        ''' Same criteria as ScheduledAppointmentSearch, with family member details in the reply.
        ''' </summary>
        Public Function ScheduledAppointmentSearchWithFamilyMemberDetails(ByVal SearchCriteria As Crossroads.Model.ScheduledAppointmentSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.Appointment) Implements AppointmentDataService.IAppointmentDataService.ScheduledAppointmentSearchWithFamilyMemberDetails
            Return MyBase.Channel.ScheduledAppointmentSearchWithFamilyMemberDetails(SearchCriteria)
        End Function
        
        ''' <summary>
        ''' One Boolean for a whole list of appointment IDs; it does not say which appointment
        ''' exceeded the limit.
        ''' </summary>
        Public Function IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipants(ByVal AppointmentIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipants
            Return MyBase.Channel.IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipants(AppointmentIDs)
        End Function
        
        ''' <summary>
        ''' Single appointment ID, unlike the reschedule check above, which takes a list.
        ''' </summary>
        Public Function IsAppointmentCancellationAttemptWithinAllowedLimitForParticipants(ByVal AppointmentID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.IsAppointmentCancellationAttemptWithinAllowedLimitForParticipants
            Return MyBase.Channel.IsAppointmentCancellationAttemptWithinAllowedLimitForParticipants(AppointmentID)
        End Function
        
        ''' <summary>
        ''' Sends a whole Appointment and gets an Integer slot ID from the reply.
        ''' </summary>
        Public Function GetMasterCalendarSlotIDForNewAppointment(ByVal Appointment As Crossroads.Model.Appointment) As Integer Implements AppointmentDataService.IAppointmentDataService.GetMasterCalendarSlotIDForNewAppointment
            Return MyBase.Channel.GetMasterCalendarSlotIDForNewAppointment(Appointment)
        End Function
        
        ''' <summary>
        ''' Upcoming telehealth appointments for many clinics in one request.
        ''' </summary>
        Public Function GetUpcomingTelehealthAppointments(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthAppointment) Implements AppointmentDataService.IAppointmentDataService.GetUpcomingTelehealthAppointments
            Return MyBase.Channel.GetUpcomingTelehealthAppointments(ClinicIDs)
        End Function
        
        ''' <summary>
        ''' Cancel requests for the listed clinics.
        ''' </summary>
        Public Function GetCancelTelehealthAppointmentRequestList(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthApptCancel) Implements AppointmentDataService.IAppointmentDataService.GetCancelTelehealthAppointmentRequestList
            Return MyBase.Channel.GetCancelTelehealthAppointmentRequestList(ClinicIDs)
        End Function
        
        ''' <summary>
        ''' Parameterless lookup of telehealth appointment types.
        ''' </summary>
        Public Function GetTelehealthAppointmentTypes() As System.Collections.Generic.List(Of Crossroads.Model.ctApptType) Implements AppointmentDataService.IAppointmentDataService.GetTelehealthAppointmentTypes
            Return MyBase.Channel.GetTelehealthAppointmentTypes
        End Function
        
        ''' <summary>
        ''' New requests for the listed clinics; reschedule requests come from a separate call with
        ''' the same reply type.
        ''' </summary>
        Public Function GetNewTelehealthAppointmentRequestList(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthApptRequest) Implements AppointmentDataService.IAppointmentDataService.GetNewTelehealthAppointmentRequestList
            Return MyBase.Channel.GetNewTelehealthAppointmentRequestList(ClinicIDs)
        End Function
        
        ''' <summary>
        ''' Parameterless lookup of requested time frames.
        ''' </summary>
        Public Function GetAppointmentTimeFrameList() As System.Collections.Generic.List(Of Crossroads.Model.ctApptRequestedTimeFrame) Implements AppointmentDataService.IAppointmentDataService.GetAppointmentTimeFrameList
            Return MyBase.Channel.GetAppointmentTimeFrameList
        End Function
        
        ''' <summary>
        ''' Same TelehealthApptRequest reply type as the new request list, from a separate call.
        ''' </summary>
        Public Function GetRescheduleTelehealthAppointmentRequestList(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.TelehealthApptRequest) Implements AppointmentDataService.IAppointmentDataService.GetRescheduleTelehealthAppointmentRequestList
            Return MyBase.Channel.GetRescheduleTelehealthAppointmentRequestList(ClinicIDs)
        End Function
        
        ''' <summary>
        ''' The request ID is Nullable, so Nothing can be sent; what the service does then is
        ''' decided remotely.
        ''' </summary>
        Public Function SetTelehealthAppointmentRequestComplete(ByVal NewRequestID As System.Nullable(Of Integer)) As Boolean Implements AppointmentDataService.IAppointmentDataService.SetTelehealthAppointmentRequestComplete
            Return MyBase.Channel.SetTelehealthAppointmentRequestComplete(NewRequestID)
        End Function
        
        ''' <summary>
        ''' Updates by appointment ID with a Boolean outcome.
        ''' </summary>
        Public Function UpdateTelehealthAppointmentUpdateStatus(ByVal AppointmentID As Integer) As Boolean Implements AppointmentDataService.IAppointmentDataService.UpdateTelehealthAppointmentUpdateStatus
            Return MyBase.Channel.UpdateTelehealthAppointmentUpdateStatus(AppointmentID)
        End Function
        
        ''' <summary>
        ''' Parameterless cleanup run; the caller learns only a Boolean, with other failures
        ''' arriving as exceptions.
        ''' </summary>
        Public Function ProcessTelehealthPortalDataCleanup() As Boolean Implements AppointmentDataService.IAppointmentDataService.ProcessTelehealthPortalDataCleanup
            Return MyBase.Channel.ProcessTelehealthPortalDataCleanup
        End Function
    End Class
End Namespace
