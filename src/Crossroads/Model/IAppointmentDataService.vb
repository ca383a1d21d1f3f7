' Declares a contract of 237 members covering appointment types, slot, asset, clinic-hours and
' class templates, holidays, staff and training events, the master calendar, pending lists,
' communication templates and queues, check-in and check-out, and telehealth requests. Only
' CheckInWalkInAppointments is a Sub, and no member returns a Task, so each call blocks its caller
' until it finishes. Several members return extra results through ByRef arguments besides their
' return value. A caller gets those only when it passes a writable variable, field or property,
' because VB hands any other expression a temporary copy. Adding, removing or retyping a member
' stops every implementing class from compiling until it matches again.
Namespace Crossroads.Model

''' <summary>
''' What the application calls on the AppointmentDataService; AppointmentDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IAppointmentDataService
    Function GetAppointmentTypeByID(ByVal AppointmentTypeID As Integer) As AppointmentType
    Function GetAllAppointmentTypes(ByVal ClinicID As Integer) As List(Of AppointmentType)
    ''' <summary>
    ''' Takes the same ClinicID as GetAllAppointmentTypes but returns a single Date instead of the
    ''' list. Date is a value type, so an implementation that returns Nothing gives the caller
    ''' Date.MinValue, not a null.
    ''' </summary>
    Function GetAllAppointmentTypesLatestUpdate(ByVal ClinicID As Integer) As Date
    Function GetAppointmentTypes(ClinicID As Integer, Name As String) As List(Of AppointmentType)
    Function GetActiveAppointmentTypes(ClinicID As Integer) As List(Of AppointmentType)
    Function GetSubTypeAppointmentTypes(ClinicID As Integer) As List(Of AppointmentType)
    Function SaveOrUpdateAppointmentType(ByVal AppointmentType As AppointmentType) As AppointmentType
    ''' <summary>
    ''' Takes a list of category IDs along with the type ID. The Boolean is the only outcome the
    ''' signature reports.
    ''' </summary>
    Function DeleteAppointmentType(ByVal AppointmentTypeID As Integer, ByVal AppointmentTypeWicCategoryIDs As List(Of Integer)) As Boolean
    Function AppointmentTypeIsUsedInMasterCalenderOrSlotTemplate(AppointmentTypeID As Integer) As Boolean
    ''' <summary>
    ''' Dictionary keys are unique, so each ID carries exactly one value per call. Building the
    ''' argument with Add and a repeated key throws ArgumentException in the caller before this
    ''' method is reached.
    ''' </summary>
    Function SaveAppointmentTypeDisplayOrder(ByVal DisplayOrderChangeIDs As Dictionary(Of Integer, Integer)) As Boolean
    ''' <summary>
    ''' Returns an immutable System.Tuple: Item1 is the Date and Item2 is the String. Neither
    ''' component can be changed once the caller receives it.
    ''' </summary>
    Function GetAppointmentTypeAuditDetails(ByVal AppointmentTypeID As Integer) As System.Tuple(Of Date, String)
    Function GetTelehealthAppointmentTypes() As List(Of ctApptType)
    Function GetNewTelehealthAppointmentRequestList(ClinicIDs As List(Of Integer)) As List(Of TelehealthApptRequest)
    Function GetAppointmentTimeFrameList() As List(Of ctApptRequestedTimeFrame)
    ''' <summary>
    ''' The All and Active variants take only ClinicID. The two list methods below take a duration
    ''' type ID and an IsActiveOnly flag instead.
    ''' </summary>
    Function GetAllResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem)
    ''' <summary>
    ''' Has the same parameter list as GetNumberBasedAppointmentSlotTemplateList, so calling one in
    ''' place of the other still compiles. Both return AppointmentTemplateListItem lists.
    ''' </summary>
    Function GetResourceBasedAppointmentSlotTemplateList(ClinicID As Integer, AppointmentTemplateDurationTypeID As Integer, IsActiveOnly As Boolean) As List(Of AppointmentTemplateListItem)
    Function GetNumberBasedAppointmentSlotTemplateList(ClinicID As Integer, AppointmentTemplateDurationTypeID As Integer, IsActiveOnly As Boolean) As List(Of AppointmentTemplateListItem)
    Function GetActiveResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem)
    Function GetAllNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem)
    Function GetActiveNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem)
    ''' <summary>
    ''' Template is ByRef, so the implementation may swap in a different AppointmentSlotTemplate
    ''' object. After the call, read the template from the variable that was passed, not from an
    ''' earlier copy of the reference.
    ''' </summary>
    Function AddOrUpdateAppointmentSlotTemplate(ByRef Template As AppointmentSlotTemplate) As Integer
    Function GetAppointmentSlotTemplate(ByVal AppointmentSlotTemplateID As Integer) As AppointmentSlotTemplate
    ''' <summary>
    ''' TemplateType is the AppointmentModule enum also taken by GetTemplateAuditDetails and by both
    ''' template-apply methods further down.
    ''' </summary>
    Function CheckIfTemplateNameIsAlreadyExists(Name As String, AppointmentTemplateType As Crossroads.Model.AppointmentModule.TemplateType, ClinicID As Integer) As Boolean
    Function GetTemplateAuditDetails(TemplateID As Integer, TemplateType As AppointmentModule.TemplateType) As Crossroads.Model.AuditDetails
    Function GetAppointmentSlotTemplateTimeSlots(AppointmentSlotTemplateID As Integer) As List(Of AppointmentSlotTemplateTimeSlot)
    Function GetAppointmentSlotTemplateTimeSlotLanguages(AppointmentSlotTemplateTimeSlotID As Integer) As List(Of AppointmentSlotTemplateTimeSlotLanguage)
    Function GetAppointmentSlotTemplateTimeSlotAppointmentTypes(AppointmentSlotTemplateID As Integer) As List(Of AppointmentType)
    Function GetWICStaffsByClinicID(ByVal ClinicID As Integer) As List(Of WICStaff)
    Function GetFTEAssignedWICStaffByClinicID(ByVal ClinicID As Integer) As List(Of WICStaff)
    Function GetWICStaffByID(ByVal WICStaffID As Integer) As WICStaff
    Function GetGenericStaffRolesByClinicID(ByVal ClinicID As Integer) As List(Of GenericStaffRole)
    Function GetGenericStaffRoleByID(ByVal GenericStaffRoleID As Integer) As GenericStaffRole
    Function GetAllWICStaff() As List(Of WICStaff)
    ''' <summary>
    ''' Slot is ByRef while MasterCalendarData is passed by value, so only the slot reference can be
    ''' replaced for the caller. GetConflictingMasterCalendarSlots takes the same pair, both by
    ''' value.
    ''' </summary>
    Function AddOrUpdateMasterCalendarSlot(ByRef Slot As MasterCalendarSlot, MasterCalendarData As MasterCalendarDay) As Boolean
    Function GetAssetByID(AssetID As Integer) As Asset
    Function SaveAssetDetails(ByVal AssetDetails As Asset) As Integer
    Function GetAllAssetsByLocationID(LocationID As Integer, LocationContext As LocationContext) As List(Of Asset)
    ''' <summary>
    ''' The start-date and end-date checks take the same location, context and asset ID and differ
    ''' only in the date passed. Both return AssetEndDateConflictDetails lists, even this start-date
    ''' check.
    ''' </summary>
    Function CheckCanChangeAssetStartDate(LocationID As Integer, LocationContext As LocationContext, AssetID As Integer, NewStartDate As Date) As List(Of AssetEndDateConflictDetails)
    Function CheckCanChangeAssetEndDate(LocationID As Integer, LocationContext As LocationContext, AssetID As Integer, NewEndDate As Date) As List(Of AssetEndDateConflictDetails)
    Function GetAllAssets() As List(Of Asset)
    ''' <summary>
    ''' Has the same ClinicID, duration-type and IsActiveOnly shape as the resource-based,
    ''' number-based and nutrition education class template list methods.
    ''' </summary>
    Function GetAssetTemplatesListByClinicIDAndDurationType(ByVal ClinicID As Integer, ByVal DurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As List(Of AppointmentTemplateListItem)
    Function GetActiveAssetTemplatesListByClinicID(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem)
    Function GetAllAssetTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As List(Of AssetTemplateTimeSlot)
    ''' <summary>
    ''' Template is passed by value and TimeSlotIDs is ByRef, so the ID list is the only argument
    ''' the implementation can hand back. The Integer result comes back separately.
    ''' </summary>
    Function AddOrUpdateAssetTemplate(ByVal Template As AssetTemplate, ByRef TimeSlotIDs As List(Of Integer)) As Integer
    Function GetAssetTemplateByID(ByVal AssetTemplateID As Integer) As AssetTemplate
    Function GetAllAssetTemplatesList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem)
    ''' <summary>
    ''' Has the same shape as AddOrUpdateAssetTemplate: the template by value, the time slot ID list
    ''' ByRef, and an Integer result.
    ''' </summary>
    Function AddOrUpdateClinicHoursTemplate(ByVal template As ClinicHoursTemplate, ByRef timeSlotIDS As List(Of Integer)) As Integer
    Function GetClinicHoursTemplateByID(ByVal templateID As Integer) As ClinicHoursTemplate
    Function GetClinicHoursTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As List(Of ClinicHoursTemplateTimeSlot)
    Function GetAllActiveClinicHoursTemplatesList(ByVal clinicID As Integer) As List(Of AppointmentTemplateListItem)
    Function GetAllClinicHoursTemplatesListByDurationType(ClinicID As Integer, AppointmentTemplateDurationTypeID As Integer) As List(Of AppointmentTemplateListItem)
    ''' <summary>
    ''' Holidays go in by value and HolidayIDS comes back ByRef. A caller that needs the IDs must
    ''' pass a writable list variable, and the Boolean result is separate from them.
    ''' </summary>
    Function AddOrUpdateClinicHolidays(ByVal ClinicID As Integer, ByVal Holidays As List(Of Holiday), ByRef HolidayIDS As List(Of Integer)) As Boolean
    ''' <summary>
    ''' Takes the same ClinicDefaultHoursOfOperation type that GetDefaultClinicWorkingHours returns,
    ''' and returns slot IDs through the ByRef list.
    ''' </summary>
    Function AddOrUpdateClinicDefaultHoursOfOperation(ByVal TimeSlots As List(Of ClinicDefaultHoursOfOperation), ByRef TimeSlotIDS As List(Of Integer)) As Boolean
    Function AddOrUpdateClinicDefaultWorkingDay(ByVal WorkingDay As ClinicDefaultWorkingDay) As Integer
    ''' <summary>
    ''' The three ByYear lookups (clinic, state and local agency) each filter by an Integer Year.
    ''' The GetAll holiday methods below take only the owner ID.
    ''' </summary>
    Function GetClinicHolidaysByYear(ByVal ClinicID As Integer, ByVal Year As Integer) As List(Of Holiday)
    Function GetStateHolidaysByYear(ByVal StateID As Integer, ByVal Year As Integer) As List(Of Holiday)
    Function GetLocalAgencyHolidaysByYear(ByVal LocalAgencyID As Integer, ByVal Year As Integer) As List(Of Holiday)
    Function GetAllStateHolidays(ByVal StateID As Integer) As List(Of Holiday)
    Function GetAllLocalAgencyHolidays(ByVal LocalAgencyID As Integer) As List(Of Holiday)
    Function GetAllClinicHolidays(ByVal ClinincID As Integer) As List(Of Holiday)
    ''' <summary>
    ''' Like GetAllAppointmentTypesLatestUpdate, returns a non-nullable Date for the same ID that
    ''' GetAllClinicHolidays takes.
    ''' </summary>
    Function GetAllClinicHolidaysLatestUpdate(ByVal ClinincID As Integer) As Date
    Function GetDefaultClinicWorkingHours(ByVal ClinicID As Integer) As List(Of ClinicDefaultHoursOfOperation)
    Function GetClinicDefaultWorkingDay(ByVal ClinicID As Integer) As ClinicDefaultWorkingDay
    Function GetAllClinicHoursTemplatesList(ByVal clinicID As Integer) As List(Of AppointmentTemplateListItem)
    Function GetCurrentYearClinicHoursOfOperation(ByVal ClinicID As Integer) As List(Of ClinicHoursOfOperation)
    ''' <summary>
    ''' Pairs with GetCurrentYearClinicHoursOfOperation on the same ClinicID.
    ''' GetClinicHoursOfOperation below takes an explicit StartDate and EndDate instead of the
    ''' current year.
    ''' </summary>
    Function GetCurrentYearClinicHoursOfOperationLatestUpdate(ByVal ClinicID As Integer) As Date
    Function GetClinicHoursOfOperation(ClinicID As Integer, StartDate As Date, EndDate As Date) As List(Of ClinicHoursOfOperation)
    ''' <summary>
    ''' Three ID lists come back ByRef alongside the Integer result. Callers must pass three
    ''' writable list variables to see all of them.
    ''' </summary>
    Function AddOrUpdateStaffEvent(StaffEvent As Model.StaffEvent, ByRef AssetIDS As List(Of Integer), ByRef StaffIDS As List(Of Integer), ByRef StaffEventToRoleIDS As List(Of Integer)) As Integer
    Function GetStaffEventByID(ID As Integer) As Model.StaffEvent
    Function GetAllStaffEventsByClinicID(ClinicID As Integer) As List(Of Model.StaffEvent)
    ''' <summary>
    ''' Returns the same element type it receives in InputCriteria. RequiredTime is a TimespanBase,
    ''' not a System.TimeSpan.
    ''' </summary>
    Function CheckStaffEventResourcesAvailability(StaffEventID As Integer, ScheduledDate As Date, RequiredTime As TimespanBase, InputCriteria As List(Of StaffEventResourceAvailability)) As List(Of StaffEventResourceAvailability)
    Function GetAvailableWICStaffForStaffEvent(Criteria As StaffEventWICStaffSearchCriteria) As List(Of StaffEventWICStaffSearchResult)
    Function GetWICStaffAccessibleLocations(ID As Integer) As List(Of StaffEventWICStaffSearchResult)
    Function CancelStaffEvents(StaffEventIDs As List(Of Integer)) As Boolean
    Function CancelTrainingEventRegistrationForVendor(StaffEventID As Integer, VendorID As Integer) As Boolean
    Function GetAppointmentByID(ByVal ID As Integer) As Appointment
    Function GetAppointmentsByIDs(ByVal IDs As List(Of Integer)) As List(Of Appointment)
    ''' <summary>
    ''' Both flags default to True. VB fills optional defaults from the declaration the call binds
    ''' to, so any call through this interface that omits them passes True, whatever defaults the
    ''' implementing class declares.
    ''' </summary>
    Function AddOrUpdateAppointments(Appts As List(Of Appointment), Optional MarkAppointmentSlotsAsAvailable As Boolean = True, Optional MarkAssetSlotsAsAvailable As Boolean = True) As List(Of Integer)
    ''' <summary>
    ''' The only Sub in the interface. It returns nothing, so the signature gives the caller no
    ''' result to check.
    ''' </summary>
    Sub CheckInWalkInAppointments(appointments As List(Of Appointment))
    ''' <summary>
    ''' The four collections are typed IList rather than List, so callers may pass arrays or any
    ''' other IList implementation of the right element type.
    ''' </summary>
    Function AddOrUpdateTrainingEvent(ByVal StaffEvent As StaffEvent, ByVal CalendarStaffs As IList(Of StaffEventStaff), ByVal StaffEventVendors As IList(Of StaffEventToVendor), ByVal StaffEventVendorRepresentatives As IList(Of StaffEventToVendorRepresentative), ByVal StaffEventAssets As IList(Of StaffEventAsset)) As StaffEvent
    Function GetTrainingEvent(ByVal StaffEventID As Integer) As StaffEvent
    ''' <summary>
    ''' Fills five ByRef lists as well as returning the StaffEvent. Each of the five must be a
    ''' writable target in the caller for its contents to arrive.
    ''' </summary>
    Function GetTrainingEventWithData(ByVal StaffEventID As Integer, ByRef Vendors As List(Of Vendor), ByRef VendorRepresentatives As List(Of VendorRepresentative), ByRef StaffEventToVendors As List(Of StaffEventToVendor), ByRef StaffEventToVendorRepresentatives As List(Of StaffEventToVendorRepresentative), ByRef StaffEventStaffs As List(Of StaffEventStaff)) As StaffEvent
    ''' <summary>
    ''' VendorRepresentative is both ByRef and the return type, so the caller gets a representative
    ''' back two ways. The signature does not require them to be the same object.
    ''' </summary>
    Function PopulateVendorToVendorRepresentativesForVendorRepresentative(ByRef VendorRepresentative As VendorRepresentative) As VendorRepresentative
    Function GetFutureVendorTrainingEventsByVendorID(ByVal VendorID As Integer) As List(Of VendorTrainingEventDisplay)
    Function InsertOrUpdateVendorTrainingEventHistory(VendorTrainingEventHistory As VendorTrainingEventHistory) As Integer
    Function GetVendorTrainingTypeforTIPReport(ByVal VendorWICID As String, ByVal FiscalYear As Integer) As String
    Function GetPastVendorTrainingEventsByVendorID(ByVal VendorID As Integer) As List(Of StaffEvent)
    ''' <summary>
    ''' VendorIDs and ctTrainingEventTypeIDs are both Integer lists, so passing them in the wrong
    ''' order still compiles.
    ''' </summary>
    Function GetFutureOpenVendorTrainingEvents(ByVal VendorIDs As List(Of Integer), ByVal ctTrainingEventTypeIDs As List(Of Integer), ByVal IncludeAdditionalData As Boolean) As List(Of StaffEvent)
    Function InsertOrUpdateStaffEventVendorRepresentatives(StaffEventID As Integer, VendorID As Integer, ctVendorRepresentativeTypeID As Integer, VendorRepresentatives As List(Of VendorRepresentative)) As StaffEvent
    Function InsertOrUpdateVendorRepresentative(VendorID As Integer, ctVendorRepresentativeTypeID As Integer, VendorRepresentative As VendorRepresentative) As VendorRepresentative
    Function GetVendorTrainingEventHistoryForEvent(TrainingEventID As Integer) As List(Of VendorTrainingEventHistory)
    Function AddOrUpdateVendorTrainingEventHistories(ByVal VendorTrainingEventHistories As List(Of VendorTrainingEventHistory)) As List(Of VendorTrainingEventHistory)
    ''' <summary>
    ''' Takes the same template, date-range and selected-date arguments as
    ''' ApplyTemplateOnSelectedDates, plus IsInPreviewMode. It returns MasterCalendarConflict items
    ''' instead of a Boolean.
    ''' </summary>
    Function CheckIfWeCanApplyTemplateOnSelectedDates(ClinicID As Integer, TemplateType As AppointmentModule.TemplateType, TemplateOption As AppointmentModule.AppointmentTemplateDurationType, TemplateID As Integer, StartDate As Date, EndDate As Date, ListOfSelectedDates As List(Of Date), IsInPreviewMode As Boolean) As List(Of MasterCalendarConflict)
    ''' <summary>
    ''' Inserts AppointmentAllTemplateApplyOptionID and a free-form ApplyOptionData string before
    ''' TemplateID. From TemplateOption onward its positional order therefore differs from
    ''' CheckIfWeCanApplyTemplateOnSelectedDates.
    ''' </summary>
    Function ApplyTemplateOnSelectedDates(ClinicID As Integer, TemplateType As AppointmentModule.TemplateType, TemplateOption As AppointmentModule.AppointmentTemplateDurationType, AppointmentAllTemplateApplyOptionID As Integer, ApplyOptionData As String, TemplateID As Integer, StartDate As Date, EndDate As Date, ListOfSelectedDates As List(Of Date)) As Boolean
    ''' <summary>
    ''' Each result tuple pairs a Date with that date's list. Because the result is a List of Tuple
    ''' rather than a Dictionary, its type does not stop the same date from appearing twice.
    ''' </summary>
    Function GetMasterCalendarDayClinicHoursForSelectedDates(ClinicId As Integer, SelectedDates As List(Of Date)) As List(Of Tuple(Of Date, List(Of MasterCalendarDayClinicHour)))
    Function GetMasterCalendarDayAssetbyID(ID As Integer) As MasterCalendarDayAsset
    Function GetMasterCalendarDayAssetsForSelectedDates(ClinicID As Integer, SelectedDates As List(Of Date)) As List(Of Tuple(Of Date, List(Of MasterCalendarDayAsset)))
    ''' <summary>
    ''' Has the same shape as GetMasterCalendarDayAssetsForSelectedDates, with an extra AssetID
    ''' argument.
    ''' </summary>
    Function GetMasterCalendarDayAssetsForSelectedDatesByAssetID(ClinicID As Integer, SelectedDates As List(Of Date), AssetID As Integer) As List(Of Tuple(Of Date, List(Of MasterCalendarDayAsset)))
    Function GetMasterCalendarSlotsForSelectedDates(ClinicID As Integer, SelectedDates As List(Of Date)) As List(Of Tuple(Of Date, List(Of MasterCalendarSlot)))
    Function GetTemplateApplieds(ClinicID As Integer) As List(Of TemplateApplied)
    Function GetNutritionEducationClassTemplatesListByClinicIDAndDurationType(ByVal ClinicID As Integer, ByVal DurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As List(Of AppointmentTemplateListItem)
    Function GetAllNutritionEducationClassTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As List(Of NutritionEducationClassTemplateTimeSlot)
    Function GetNutritionEducationClassTemplateByID(ByVal NutritionEducationClassTemplateID As Integer) As NutritionEducationClassTemplate
    Function AddOrUpdateNutritionEducationClassTemplate(ByRef Template As NutritionEducationClassTemplate) As Integer
    Function GetActiveNutritionEducationClassTemplatesListByClinicID(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem)
    Function GetNutritionEducationTopicsByClassType() As List(Of NutritionEducationTopic)
    Function GetNutritionEducationTopicsByClassTypeID(TopicID As Integer) As NutritionEducationTopic
    Function GetAllNutritionEducationClassTemplatesList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem)
    Function SearchAppointmentsForAvailability(ByVal SearchFilter As AppointmentAvailabilitySearchCriteria) As List(Of MasterCalendarDay)
    ''' <summary>
    ''' Takes the same AppointmentAvailabilitySearchCriteria as SearchAppointmentsForAvailability
    ''' but returns Appointment items rather than MasterCalendarDay. The type places no range on
    ''' NthAvailabilityValue.
    ''' </summary>
    Function FindNthAppointmentAvailability(ByVal SearchFilter As AppointmentAvailabilitySearchCriteria, ByVal NthAvailabilityValue As Integer) As List(Of Appointment)
    ''' <summary>
    ''' The count and the result-set index are two Integers in that order, so swapping them still
    ''' compiles.
    ''' </summary>
    Function FindAppointmentAvailability(ByVal SearchFilter As AppointmentAvailabilitySearchCriteria, ByVal NoOfAvailableAppointmentsToBeReturned As Integer, ByVal ResultsSetIndex As Integer) As List(Of Appointment)
    ''' <summary>
    ''' Takes the same AppointmentSearchCriteriaBase as GetDefaultAppointmentData,
    ''' GetClinicOperatingHours, GetAssetsAvailabilityData, DefaultNutritionalEducationClassSearch
    ''' and DefaultStaffEventSearch, so one criteria object can be passed to each.
    ''' </summary>
    Function GetDefaultAppointmentDataWithoutScheduledAppointments(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of MasterCalendarDay)
    Function GetDefaultAppointmentData(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of MasterCalendarDay)
    Function GetClinicOperatingHours(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of ClinicHoursOfOperation)
    Function GetClinicOperatingHoursForSelectedDays(ClinicID As Integer, CalendarDays As List(Of Date)) As List(Of ClinicHoursOfOperation)
    Function GetAssetsAvailabilityData(ByVal SearchCriteria As AppointmentSearchCriteriaBase) As List(Of MasterCalendarDay)
    Function ScheduledAppointmentSearch(ByVal SearchCriteria As ScheduledAppointmentSearchCriteria) As List(Of Appointment)
    Function GetPastAppointments(ByVal SearchCriteria As PastAppointmentSearchCriteria) As List(Of Appointment)
    Function GetPastNutritionEducationClasses(ByVal SearchCriteria As PastNutritionEducationClassSearchCriteria) As List(Of NutritionEducationClass)
    ''' <summary>
    ''' IndividualAppointmentFilter maps each Integer key to a list of strings. Keys are unique, so
    ''' each key has exactly one list.
    ''' </summary>
    Function FindFutureDuplicateAppointments(StartDate As Date, EndDate As Date, FamilyID As Integer, IndividualAppointmentFilter As Dictionary(Of Integer, List(Of String))) As List(Of Appointment)
    Function FindFutureFamilyAppointments(StartDate As Date, EndDate As Date, FamilyIDs As List(Of Integer)) As List(Of Appointment)
    Function GetMasterCalendarSlotByID(ID As Integer) As MasterCalendarSlot
    ''' <summary>
    ''' Returns a three-part Tuple: Item1 is an Integer, Item2 a String and Item3 a Boolean.
    ''' </summary>
    Function FindLeastLoadedStaffOrGenricRoleID(CalendarDate As Date, ClinicID As Integer, Time As TimespanBase, AppointmentTypeID As Integer) As Tuple(Of Integer, String, Boolean)
    Function GetScheduledAppointmentsForIndividuals(IndividualIDs As List(Of Integer)) As List(Of Appointment)
    Function GetScheduledNutritionEducationClassForIndividuals(IndividualIDs As List(Of Integer)) As List(Of Model.NutritionEducationClass)
    ''' <summary>
    ''' Each entry is a four-part Tuple: Item1 is an Integer, Item2 and Item3 are Dates, and Item4
    ''' is an Integer. The two Dates are easy to mix up by position.
    ''' </summary>
    Function GetNextPossibleAppointments(ClinicID As Integer, FamilyID As Integer) As List(Of Tuple(Of Integer, Date, Date, Integer))
    Function GetDailyAppointmentSchedule(ClinicID As Integer, ScheduledDate As Date) As List(Of Appointment)
    Function ScheduledAppointmentSearchWithFamilyMemberDetails(SearchCriteria As ScheduledAppointmentSearchCriteria) As List(Of Appointment)
    ''' <summary>
    ''' Takes a list of appointment IDs, while the cancellation check below takes a single
    ''' AppointmentID.
    ''' </summary>
    Function IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipants(AppointmentIDs As List(Of Integer)) As Boolean
    Function IsAppointmentCancellationAttemptWithinAllowedLimitForParticipants(AppointmentID As Integer) As Boolean
    Function GetMasterCalendarSlotIDForNewAppointment(ByVal Appointment As Appointment) As Integer
    Function IsIndividualNeedsNutritionEducationIndividualAppointment(IndividualID As Integer) As Boolean
    Function GetMasterCalendarSlots(SlotIDs As List(Of Integer)) As List(Of MasterCalendarSlot)
    ''' <summary>
    ''' Takes the same argument pair as AddOrUpdateMasterCalendarSlot, but both by value here.
    ''' </summary>
    Function GetConflictingMasterCalendarSlots(Slot As MasterCalendarSlot, MasterCalendarData As MasterCalendarDay) As List(Of MasterCalendarSlot)
    Function SaveAppUserCalendarCriteriaInformation(ByVal AppUserCalendarCriteria As AppUserCalendarCriteria) As Integer
    Function SaveAppUserCalendarCriteriaDetail(ByVal AppUserCalendarCriteriaDetails As List(Of AppUserCalendarCriteriaDetail)) As Integer
    Function DeleteAppUserCalendarCriteriaDetails(ByVal AppUserCalendarCriteria As AppUserCalendarCriteria) As Integer
    ''' <summary>
    ''' Takes the whole AppUser object, while DeleteAppUserCalendarCriteriaByAppUserID takes only
    ''' the Integer ID with the ClinicID.
    ''' </summary>
    Function GetAppUserCalendarCriteria(ByVal AppUser As AppUser, ByVal ClinicID As Integer) As Model.AppUserCalendarCriteria
    Function DeleteAppUserCalendarCriteriaByAppUserID(ByVal AppUserID As Integer, ByVal ClinicID As Integer) As Integer
    ''' <summary>
    ''' Takes no arguments and reports only a Boolean.
    ''' </summary>
    Function CleanupMasterCalendarSlots() As Boolean
    Function SearchNutritionEducationClassAvailability(ByVal SearchFilter As NutritionEducationClassSearchCriteria) As List(Of NutritionEducationClass)
    ''' <summary>
    ''' Takes the same criteria type as SearchNutritionEducationClassAvailability, plus a family ID.
    ''' </summary>
    Function SearchOnlineNutritionEducationClassAvailability(ByVal SearchFilter As NutritionEducationClassSearchCriteria, ByVal _FamilyID As Integer) As List(Of NutritionEducationClass)
    Function GetNutritionEducationClassWICCategoryByClassID(ByVal _ClassID As Integer) As List(Of Integer)
    Function DefaultNutritionalEducationClassSearch(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of NutritionEducationClass)
    Function GetNutritionEducationClassByClassID(ByVal _ClassID As Integer) As NutritionEducationClass
    Function UpdateNutritionEducationClass(NutritionEducationClassID As Integer, ctNutritionEducationClassModeID As Integer) As NutritionEducationClass
    Function DefaultStaffEventSearch(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of StaffEvent)
    Function VendorTrainingAppointmentSearch(ByVal SearchCriteria As ScheduledVendorTrainingEventSearchCriteria) As List(Of StaffEvent)
    Function StaffEventSearchByLocation(ByVal SearchFilter As ScheduledStaffEventSearchCriteria) As List(Of StaffEvent)
    Function StaffTrainingAppointmentSearch(ByVal SearchCriteria As ScheduledStaffTrainingEventSearchCriteria) As List(Of StaffEvent)
    Function AddOrUpdateStaffEventScannedDocument(ByVal ScannedDocument As StaffEventToScannedDocument) As Integer
    Function SaveOrUpdateNutritionEducationClassAttendee(NutritionEducationClassAttendees As List(Of NutritionEducationClassAttendee)) As Boolean
    Function GetNutritionEducationClass(ByVal NutritionEducationClassID As Integer) As NutritionEducationClass
    ''' <summary>
    ''' NutritionEducationClassID is Integer?, so a caller may pass Nothing. An implementation can
    ''' test HasValue to tell that case apart from a real ID, including zero.
    ''' </summary>
    Function CancelNutritionEducationClassForFamily(ByVal FamilyID As Integer, ByVal IndividualIDs As List(Of Integer), ByVal NutritionEducationClassID As Integer?) As Boolean
    Function GetBookedNutritionEducationClassIDForAttendeeByTopicID(_TopicID As Integer, _IndividualID As Integer) As Integer
    Function IsNutritionEducationClassScheduledForFamily(ByVal FamilyID As Integer) As Boolean
    Function NutritionEducationClassScheduledForFamilyClinic(ByVal FamilyID As Integer, ByVal ClinicID As Integer) As List(Of Integer)
    Function CancelNutritionEducationClassForFamilyClinic(ByVal FamilyID As Integer, ByVal ClassIDs As List(Of Integer)) As Boolean
    Function NutritionEducationClassTotalAttendanceByClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of NutritionEducationClassAttendee)
    ''' <summary>
    ''' Returns pairs of Appointment in Item1 and Item2, and fills RescheduleAppointmentPrintFields
    ''' ByRef as a second output.
    ''' </summary>
    Function GetFirstAvailabilityForRescheduleAppointmentsInMass(ClinicID As Integer, SelectedDate As Date, UseSameWICStaff As Boolean, AppointmentIDs As List(Of Integer), ByRef RescheduleAppointmentPrintFields As List(Of RescheduleAppointmentPrintField)) As List(Of Tuple(Of Appointment, Appointment))
    Function GetMasterCalendarDayByID(ID As Integer) As MasterCalendarDay
    Function AddOrUpdateCommentThreadIDOnAppointment(AppointmentID As Integer, CommentThreadID As Integer) As Boolean
    Function GetPendingList(ClinicId As Integer) As List(Of PendingList)
    Function DeletePendingList(PendingListToDelete As List(Of PendingList)) As Boolean
    Function SavePendingListOutofOrderSelection(PendingList As PendingList) As Boolean
    ''' <summary>
    ''' The single-item counterpart of AddOrUpdatePendingLists, which returns a list of Integers.
    ''' </summary>
    Function AddOrUpdateToPendingList(ByVal PendingList As PendingList) As Integer
    Function AddOrUpdatePendingLists(ByVal PendingLists As List(Of PendingList)) As List(Of Integer)
    Function GetPendingListByAppointmentID(ID As Integer) As PendingList
    Function GetCommunicationTemplateByAppPermissionCode(ByVal AppPermissionCode As Integer) As CommunicationTemplate
    Function GetCommunicationTemplatesByAppPermissionCode(ByVal AppPermissionCode As Integer) As List(Of CommunicationTemplate)
    Function GetCommunicationTypeByClinicID(ByVal ClinicID As Integer) As List(Of CommunicationType)
    Function GetCommunicationTypeByLocalAgencyID(ByVal LocalAgencyID As Integer) As List(Of CommunicationType)
    Function GetCommunicationTypeByStateAgencyID(ByVal StateAgencyID As Integer) As List(Of CommunicationType)
    Function GetCommunicationTypeByAppointmentTypeID(ByVal AppointmentTypeID As Integer) As CommunicationType
    Function GetCommunicationTemplatesByCommunicationType(CommunicationTypeID As Integer) As List(Of CommunicationTemplate)
    Function AddOrUpdateCommunicationTemplate(ByVal _CommunicationTemplate As CommunicationTemplate, ByVal _CommunicationTemplateContent As CommunicationTemplateContent) As Integer
    Function GetAllCommunicationTemplateFields() As List(Of CommunicationTemplateFields)
    Function GetAllCommunicationFunctionalAreas() As List(Of CommunicationFunctionalArea)
    Function GetAllCommunicationFunctionalAreasByFunctionalAreaID(ByVal _CommunicationFunctionalAreaID As Integer) As CommunicationFunctionalArea
    Function GetCommunicationTypeByID(CommunicationTypeID As Integer) As CommunicationType
    Function AddOrUpdateCommunicationType(CommunicationType As CommunicationType) As Integer
    Function GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaID(ByVal _FunctionalAreaID As Integer) As List(Of CommunicationFunctionalAreaToCommunicationTemplateFields)
    Function GetAllctNavModule() As List(Of ctNavModule)
    Function GetAllctReportCategory() As List(Of ctReportCategory)
    Function GetCommunicationResultsByFamilyID(ByVal _FamilyID As Integer) As List(Of CommunicationResults)
    Function GetCommunicationResultByID(ByVal _CommunicationResultID As Integer) As CommunicationResults
    Function ManageCommunicationQueueMailMerge(ByVal CommunicationQueue As CommunicationQueue, ByVal CommunicationTemplate As CommunicationTemplate) As String
    Function GetCommunicationTemplateFields() As List(Of CommunicationTemplateFields)
    Function DeleteCommunicationType(ByVal CommunicationType As CommunicationType) As Boolean
    Function GetCommunicationQueueByID(ByVal _CommunicationQueueID As Integer) As CommunicationQueue
    Function DeleteCommunicationQueue(ByVal CommunicationQueue As CommunicationQueue) As Boolean
    Function GetAllCommunicationQueue(ByVal ClinicID As Integer) As List(Of CommunicationQueue)
    ''' <summary>
    ''' Adds a CommunicationQueueFilter to the ClinicID taken by GetAllCommunicationQueue.
    ''' </summary>
    Function GetAllCommunicationQueueFiltered(ByVal ClinicID As Integer,filter As CommunicationQueueFilter) As List(Of CommunicationQueue)
    Function GetAllCommunicationQueueforLocalAgency(ByVal LocalAgencyID As Integer) As List(Of CommunicationQueue)
    Function GetAllCommunicationQueueforStateAgency(ByVal StateAgencyID As Integer) As List(Of CommunicationQueue)
    Function GetctCommunicationTemplateTypes() As List(Of ctCommunicationTemplateTypes)
    Function GetCommunicationTemplateByID(ByVal _CommunicationTemplateID As Integer) As CommunicationTemplate
    Function GetCommunicationTemplatesByTemplateEnumID(ByVal _TemplateEnumID As Integer, CommunicationTypeID As Integer) As List(Of CommunicationTemplate)
    ''' <summary>
    ''' LocalAgencyID and ClinicID default to 0. These defaults are compiled into each call made
    ''' through this interface, so a caller that omits them passes 0.
    ''' </summary>
    Function GetCommunicationTemplatesForStateAgencyByCommunicationType(CommunicationTypeID As Integer, StateAgencyID As Integer, Optional LocalAgencyID As Integer = 0, Optional ClinicID As Integer = 0) As List(Of CommunicationTemplate)
    ''' <summary>
    ''' Only ClinicID is optional here, and it also defaults to 0.
    ''' </summary>
    Function GetCommunicationTemplatesForLocalAgencyByCommunicationType(CommunicationTypeID As Integer, LocalAgencyID As Integer, Optional ClinicID As Integer = 0) As List(Of CommunicationTemplate)
    Function GetCommunicationTemplatesForClinicByCommunicationType(CommunicationTypeID As Integer, ClinicID As Integer) As List(Of CommunicationTemplate)
    Function GetCommunicationTemplatesByLocationContext(CommunicationTypeID As Integer, SelectedLocation As LocationContext) As List(Of CommunicationTemplate)
    Function GetCommunicationTemplateFieldHeaders() As List(Of CommunicationTemplateFieldHeader)
    Function GetCommunicationTemplateContentByLanguageID(ByVal _lkLanguageReadID As Integer, ByVal _CommunicationTemplateID As Integer) As CommunicationTemplateContent
    Function GetCommunicationTemplateContentList(ByVal _CommunicationTemplateID As Integer) As List(Of CommunicationTemplateContent)
    Function RescheduleCommunicationQueue(ByVal _NewAppointmentID As Integer) As Boolean
    Function AddOrUpdateToCommunicationQueue(ByVal CommunicationQueue As CommunicationQueue) As Boolean
    ''' <summary>
    ''' Adds a String argument to the CommunicationQueue that AddOrUpdateToCommunicationQueue takes.
    ''' </summary>
    Function AddOrUpdateToCommunicationQueueResults(ByVal CommunicationQueue As CommunicationQueue, _flowdoc As String) As Boolean
    Function AddOrUpdateNutritionEducationToCommunicationQueue(ByVal _ClassAttendeesToBeScheduled As List(Of NutritionEducationClassAttendee)) As Boolean
    Function AddOrUpdateToCommunicationQueueByAppointmentID(ByVal _NewAppointmentID As Integer) As Boolean
    Function GetClinicPhoneByClinicID(ClinicID As Integer) As Phone
    ''' <summary>
    ''' The Boolean parameter DeletePendingList has the same name as the DeletePendingList method
    ''' above. In a call with named arguments, DeletePendingList:= refers to this parameter.
    ''' </summary>
    Function CancelAppointment(AppointmentIDs As List(Of Integer), SelectedCancelReasonID As Integer, DeletePendingList As Boolean) As Boolean
    ''' <summary>
    ''' This method and SaveAppointmentTemplateImport share parameter names but not types or order.
    ''' SelectedTemplatedIDs is a Dictionary here and a List there. SelectedResourceBasedIDs maps
    ''' IDs to lists here but is a flat List there. SelectedMappingAppointmentIDs is seventh here
    ''' and last there. Named arguments prevent silent mix-ups among the many Integer lists.
    ''' </summary>
    Function ImportingClinicTemplateInformation(SourceClinicID As Integer, DestinationClinicID As Integer, SelectedTemplatedIDs As Dictionary(Of Integer, String), SelectedAssetIDs As List(Of Integer), SelectedResourceBasedIDs As Dictionary(Of Integer, List(Of Integer)), SelectedNumberBasedIDs As List(Of Integer), SelectedNEClassIDs As List(Of Integer), SelectedMappingAppointmentIDs As List(Of Tuple(Of Integer, Integer?, String)), SelectedSystemDefinedAppointmentTypeIDs As List(Of Integer), SelectedUserDefinedAppointmentTypes As List(Of Integer)) As Boolean
    ''' <summary>
    ''' Each mapping tuple holds an Integer, an Integer? that may be Nothing, and a String.
    ''' </summary>
    Function SaveAppointmentTemplateImport(SourceClinicID As Integer, DestinationClinicID As Integer, SelectedTemplatedIDs As List(Of Integer), SelectedAssetIDs As List(Of Integer), SelectedResourceBasedIDs As List(Of Integer), SelectedNumberBasedIDs As List(Of Integer), SelectedNEClassIDs As List(Of Integer), SelectedSystemDefinedAppointmentTypeIDs As List(Of Integer), SelectedUserDefinedAppointmentTypes As List(Of Integer), SelectedMappingAppointmentIDs As List(Of Tuple(Of Integer, Integer?, String))) As Boolean
    Function GetAppointmentTemplateImport(SourceClinicID As Integer, DestinationClinicID As Integer) As List(Of AppointmentTemplateImport)
    Function GetTemplatesImported(ClinicID As Integer) As List(Of AppointmentTemplateImport)
    ''' <summary>
    ''' This and the batch methods below take no arguments and report only a Boolean.
    ''' </summary>
    Function EndOfDayCheckoutProcess() As Boolean
    Function ProcessEmailManageCommunicationQueueBatch() As Boolean
    Function ProcessSMSCommunicationBatch() As Boolean
    Function ProcessAutoDialerManageCommunicationQueueBatch() As Boolean
    Function ProcessMissedManageCommunicationQueueBatch() As Boolean
    ''' <summary>
    ''' AppointmentID is a List(Of Integer), and the result is an Integer list rather than the
    ''' Boolean that CheckOutFamilyByAppointmentIDs returns.
    ''' </summary>
    Function CheckInFamilyByAppointmentIDs(ClinicID As Integer, AppointmentID As List(Of Integer), FamilyID As Integer, CheckInTime As Date) As List(Of Integer)
    Function CheckOutFamilyByAppointmentIDs(ClinicID As Integer, AppointmentIDs As List(Of Integer), CheckOutTime As Date) As Boolean
    Function CheckOutFamilyAppointmentsForToday(ClinicID As Integer, FamilyID As Integer, CheckOutTime As Date) As Boolean
    Function GetAppointmentTiming(AppointmentID As Integer) As AppointmentTiming
    ''' <summary>
    ''' Every argument is a String, so swapping any two of them still compiles.
    ''' </summary>
    Function SendTextCommunication(_flowdocument As String, _phonenumber As String, _fromemailaddress As String, _subject As String, _carrier As String) As Boolean
    ''' <summary>
    ''' _attachments defaults to Nothing, so the implementation receives a null list when a caller
    ''' omits it.
    ''' </summary>
    Function SendEmailCommunication(_flowdocument As String, _emailaddress As String, _fromemailaddress As String, _subject As String, Optional _attachments As List(Of AttachmentsList) = Nothing) As Boolean
    ''' <summary>
    ''' QueueIDList defaults to Nothing when omitted, and the Integer result comes back separately.
    ''' </summary>
    Function AutodialProcess(processStateId As Integer, Optional QueueIDList As List(Of Integer) = Nothing) As Integer
    ''' <summary>
    ''' Staff are passed as two separate lists, WICStaffIDs and GenericStaffIDs.
    ''' NumberOfConcurrentSlots is a plain Integer with no range set by its type.
    ''' </summary>
    Function MarkUnavailability(ClinicID As Integer, StartDate As Date, EndDate As Date, Time As TimespanBase, WICStaffIDs As List(Of Integer), GenericStaffIDs As List(Of Integer), NumberOfConcurrentSlots As Integer, AppointmentTypeIDs As List(Of Integer)) As Crossroads.Model.MarkUnAvailabilityResponse
    ''' <summary>
    ''' staffId is Integer?, so Nothing is a valid argument. appointmentExportType is a bare
    ''' Integer, not an enum.
    ''' </summary>
    Function GetAppointmentsForExport(appointmentExportType As Integer, clinicId As Integer, staffId As Integer?, dateStart As Date, dateEnd As Date) As List(Of AppointmentICSExport)
    ''' <summary>
    ''' Takes both a list of IDs and a list of Appointment objects. The signature does not require
    ''' the two lists to match.
    ''' </summary>
    Function SendAppointmentChangeToPhalcon(userName As String, appointmentIDs As List(Of Integer), appointments As List(Of Appointment)) As Boolean
    Function GetUpcomingTelehealthAppointments(ClinicIDs As List(Of Integer)) As List(Of TelehealthAppointment)
    ''' <summary>
    ''' The ID is Integer?, so a caller may pass Nothing.
    ''' </summary>
    Function SetTelehealthAppointmentRequestComplete(NewRquestID As Integer?) As Boolean
    Function GetCancelTelehealthAppointmentRequestList(ClinicIDs As List(Of Integer)) As List(Of Crossroads.Model.TelehealthApptCancel)
    Function GetRescheduleTelehealthAppointmentRequestList(ClinicIDs As List(Of Integer)) As List(Of Crossroads.Model.TelehealthApptRequest)
    Function UpdateTelehealthAppointmentUpdateStatus(AppointmentID As Integer) As Boolean
    ''' <summary>
    ''' Takes no arguments and reports only a Boolean.
    ''' </summary>
    Function ProcessTelehealthPortalDataCleanup() As Boolean
End Interface

End Namespace
