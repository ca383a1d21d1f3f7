' Declares the largest service contract in the model: roles and permissions, user lookup and
' several authentication paths, password and security-question handling, work locations and access
' levels, staff training and education, local agency, clinic and regional area maintenance, vendor
' portal accounts, navigation pages and dashboards, and reporting-period statistics. The interface
' holds no state, so any order between these calls is set by callers and the implementing class.
' Location-scoped queries take state agency, local agency and clinic IDs as Integer?, so any level
' can be left as Nothing. Many results are Tuples whose item order is the only description of
' their content, so callers must keep that order.
Imports System.Net

Namespace Crossroads.Model

''' <summary>
''' What the application calls on the SecurityDataService; SecurityDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface ISecurityDataService
    ''' <summary>
    ''' This and the next three return the same List(Of AppRole), either without a filter or
    ''' filtered by a single clinic, local agency or state ID.
    ''' </summary>
    Function GetAppRoles() As System.Collections.Generic.List(Of AppRole)
    Function GetAppRolesByClinicID(ClinicID As Integer) As System.Collections.Generic.List(Of AppRole)
    Function GetAppRolesByLocalAgencyID(LocalAgencyID As Integer) As System.Collections.Generic.List(Of AppRole)
    Function GetAppRolesByStateID(StateID As Integer) As System.Collections.Generic.List(Of AppRole)
    Function GetUserByUserName(UserName As String) As AppUser
    Function GetUser(UserID As Integer) As AppUser
    ''' <summary>
    ''' Returns only a DateTime, not the user record, so a caller can compare it with a value read
    ''' earlier.
    ''' </summary>
    Function GetAppUserTimeStamp(userId As Integer) As DateTime
    Function VerifyUserByUserName(UserName As String) As Boolean
    Function GetUserByEmailAddress(EmailAddress As String) As AppUser
    Function GetUserByResetPasswordID(ResetPasswordId As String) As Crossroads.Model.AppUser
    ''' <summary>
    ''' Matches ILoginDataService.AuthenticateUser parameter for parameter: an AppUser is returned
    ''' and ReturnCode, location status, SecurityConfiguration, the external flag and its message
    ''' come back through ByRef arguments.
    ''' </summary>
    Function AuthenticateUser(UserName As String, Password As String, ByRef ReturnCode As AppUser.ReturnCode, ByRef ClinicStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As AppUser
    ''' <summary>
    ''' Takes an AppUserType instead of a stored user, returns a Boolean and hands back the Status
    ''' and the response message by reference.
    ''' </summary>
    Function AuthenticateNonExistentUserExternally(UserName As String, Password As String, AppUserType As Crossroads.Model.AppUserType, ByRef Status As AppUser.ReturnCode, ByRef ExternalAutheticationResponseMessage As String) As Boolean
    Function RecordSucessfulLogin(AppUserID As Integer, UserName As String) As Boolean
    ''' <summary>
    ''' This and the three authentication variants after it return an AppUser and hand back the same
    ''' three ByRef results: a ReturnCode, the location status and the SecurityConfiguration.
    ''' </summary>
    Function AuthenticateUserBySecurityQuestion(UserName As String, SecurityQuestionResponce As String, ByRef Status As AppUser.ReturnCode, ByRef LocationStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As SecurityConfiguration) As AppUser
    ''' <summary>
    ''' The secret arrives as a typed Guid here and as a String in AuthenticateUserBySecurityValue;
    ''' both also take a Key.
    ''' </summary>
    Function AuthenticateUserBySecurityGuid(UserName As String, SecurityGuid As Guid, Key As String, ByRef ReturnCode As AppUser.ReturnCode, ByRef ClinicStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As SecurityConfiguration) As AppUser
    Function AuthenticateUserBySecurityValue(UserName As String, SecurityValue As String, Key As String, ByRef ReturnCode As AppUser.ReturnCode, ByRef ClinicStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As SecurityConfiguration) As AppUser
    Function PhalconURLAuthentication(UserName As String, ByRef ReturnCode As AppUser.ReturnCode, ByRef ClinicStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As SecurityConfiguration) As AppUser
    Function GetAppUserTypeByUserName(UserName As String, ByRef AppUserTypeID As Integer) As Boolean
    Function GetPasswordChanges(UserID As Integer) As IList(Of PasswordChange)
    ''' <summary>
    ''' SelectedSecurityQuestionID is Integer?, so it can be Nothing; the ReturnCode comes back by
    ''' reference alongside the returned list of PasswordChange.
    ''' </summary>
    Function SavePassordChange(UserID As Integer, NewPassword As String, SelectedSecurityQuestionID As Integer?, SecurityQuestionAnswer As String, ByRef ReturnCode As AppUser.ReturnCode) As IList(Of PasswordChange)
    Sub SaveResetPasswordRequest(AppUser As AppUser)
    Function GetAllSecurityQuestions() As List(Of SecurityQuestion)
    ''' <summary>
    ''' Returns an Integer, while UpdateSecurityQuestions takes the question IDs together with a
    ''' SecurityConfigurationID and returns a Boolean.
    ''' </summary>
    Function UpdateSecurityConfiguration(SecurityConfiguration As SecurityConfiguration) As Integer
    Function UpdateSecurityQuestions(SecurityQuestionIDs As List(Of Integer), SecurityConfigurationID As Integer) As Boolean
    Function GetSecurityQuestion(UserName As String) As SecurityQuestion
    Function GetSecurityQuestions(UserTypeID As Integer) As IList(Of SecurityQuestion)
    Function GetSecurityConfiguration(UserTypeID As Integer) As SecurityConfiguration
    ''' <summary>
    ''' Looks the configuration up by a type name String, where GetSecurityConfiguration takes a
    ''' numeric UserTypeID.
    ''' </summary>
    Function GetSecurityConfigurationByTypeName(UserType As String) As SecurityConfiguration
    Function GetAppUserRolesClinic(UserID As Integer) As IList(Of AppUserAppRoleClinic)
    ''' <summary>
    ''' Like GetLocalAgenciesLatestUpdate and GetClinicsLatestUpdate, returns only a DateTime for
    ''' the user rather than the records themselves.
    ''' </summary>
    Function GetNavPageLatestUpdate(UserID As Integer) As DateTime
    Function GetAppUserRoles(UserID As Integer) As IList(Of AppRole)
    Function GetAppUsersByRole(RoleID As Integer) As List(Of AppUser)
    Function GetAppUsersByAppPermissionCode(AppPermissionID As Integer) As List(Of AppUser)
    Function GetPersonByID(UserID As Integer) As Person
    Function GetAppUsersHasAccessToClinic(ClinicID As Integer) As IList(Of AppUser)
    Function GetAppUsersHasToAccessLocalAgency(LocalAgencyID As Integer) As IList(Of AppUser)
    Function GetLocalAgenciesForUser(UserID As Integer) As IList(Of LocalAgency)
    Function GetLocalAgencyByName(LocalAgencyName As String) As LocalAgency
    Function GetClinicsForUser(UserID As Integer) As IList(Of Clinic)
    Function GetLocalAgenciesLatestUpdate(UserID As Integer) As DateTime
    Function GetClinicsLatestUpdate(UserID As Integer) As DateTime
    Function GetStateAgenciesForUser(UserID As Integer) As IList(Of StateAgency)
    ''' <summary>
    ''' All six lists are ByRef, so the caller passes variables the implementation can replace;
    ''' GetSpecialAccessLocation is the only ByVal input besides UserID, and the Boolean result
    ''' reports the outcome.
    ''' </summary>
    Function GetWorkLocationListsForUser(ByVal UserID As Integer, ByRef Clinics As List(Of Clinic), ByRef LocalAgencies As List(Of LocalAgency), ByRef StateAgencies As List(Of StateAgency), ByVal GetSpecialAccessLocation As Boolean, ByRef SpeacialAccessClinicIDs As List(Of Integer), ByRef SpecialLocalAgencyAccessIDs As List(Of Integer), ByRef SpecialAccessStateAgencyIDs As List(Of Integer)) As Boolean
    ''' <summary>
    ''' Returns in one Tuple what GetWorkLocationListsForUser hands back by reference, in the same
    ''' order: Item1 clinics, Item2 local agencies, Item3 state agencies, then Item4 to Item6 the
    ''' three Integer ID lists.
    ''' </summary>
    Function GetLoggedInUserLocations(ByVal UserID As Integer, ByVal GetSpecialAccessLocation As Boolean) As Tuple(Of List(Of Clinic), List(Of LocalAgency), List(Of StateAgency), List(Of Integer), List(Of Integer), List(Of Integer))
    ''' <summary>
    ''' Each location ID is Integer?, so a default can be set at any level; for example, passing
    ''' Nothing for ClinicID leaves only the state and local agency IDs given.
    ''' </summary>
    Function AddOrUpdateUserDefaultLocation(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As Boolean
    ''' <summary>
    ''' Takes the same four arguments as GetAppRoleAppPermissionAccessLevels and returns the same
    ''' type, so a caller can request either set for one location.
    ''' </summary>
    Function GetAppRoleAppPermissionAccessLevels(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As IList(Of AppRoleAppPermissionAccessLevel)
    Function GetAppRoleAppPermissionAfterHoursAccessLevels(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As IList(Of AppRoleAppPermissionAccessLevel)
    ''' <summary>
    ''' The ...IDsByAppUserAppPermissionCode variants further down take the same two arguments and
    ''' return only Integer IDs instead of full records.
    ''' </summary>
    Function GetLocalAgenciesByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As IList(Of LocalAgency)
    Function GetStateAgenciesByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As IList(Of StateAgency)
    Function GetAppPermissionsByUserLocation(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As IList(Of AppPermission)
    Function GetSurveyDistributionList(SampleLevel As String, SampleLevelLocationID As Integer) As List(Of SurveyDistributionList)
    ''' <summary>
    ''' The three-list form of GetWorkLocationListsForUser, without the special-access flag and the
    ''' ID lists.
    ''' </summary>
    Function GetWorkLocationsForUser(UserID As Integer, ByRef Clinics As List(Of Clinic), ByRef LocalAgencies As List(Of LocalAgency), ByRef StateAgencies As List(Of StateAgency)) As Boolean
    Function GetPhone(PhoneID As Integer) As Phone
    Function GetAssociatedUserLocationStatus(UserID As Integer) As Crossroads.Model.AssociatedLocationStatus
    Function GetLocalAgencyIDsByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As System.Collections.Generic.IList(Of Integer)
    Function GetLocalAgenciesByStateAgencyID(StateAgencyID As Integer) As System.Collections.Generic.List(Of LocalAgency)
    Function GetClinicsByLocalAgencyIDs(LocalAgencyIDs As List(Of Integer)) As System.Collections.Generic.List(Of Clinic)
    Function GetClinicIDsByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As System.Collections.Generic.IList(Of Integer)
    Function GetClinicsByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As System.Collections.Generic.IList(Of Clinic)
    ''' <summary>
    ''' This Sub and SaveOrUpdateLAInEBT return nothing; each takes the phone number as a String and
    ''' carries an IsDisconnected flag.
    ''' </summary>
    Sub SaveorUpdateClinicInEBT(Clinic As Clinic, LocalAgencyID As Integer, PhoneNumber As String, Person As Person, Address As Address, StateAgencyID As Integer, IsDisconnected As Boolean)
    Sub SaveOrUpdateLAInEBT(LocalAgency As LocalAgency, PhoneNumber As String, Person As Person, Address As Address, StateAgencyID As Integer, IsDisconnected As Boolean)
    Function AuthenticateUserOnActiveDirectory(userName As String, password As String) As Model.UserAuthenticationResponse
    ''' <summary>
    ''' This Tuple shape, a UserProfileResponse followed by a Boolean, a String and a Boolean,
    ''' recurs in the NCID and external profile lookups below, so one handler can read them all.
    ''' </summary>
    Function GetUserProfileFromActiveDirectory(userId As String, userName As String, password As String) As Tuple(Of Model.UserProfileResponse, Boolean, String, Boolean)
    Function GetUserPasswordExpiryDateFromActiveDirectory(userId As String, userName As String, password As String) As Date
    Function UpdateActiveDirectoryUserProfile(UserProfileResponse As Model.UserProfileResponse) As Boolean
    ''' <summary>
    ''' BypassGuidCheck is a plain Boolean, so every caller must choose a value explicitly.
    ''' </summary>
    Function AuthenticateUserOnNcid(userId As String, password As String, BypassGuidCheck As Boolean) As Model.UserAuthenticationResponse
    Function GetUserProfileFromNCID(userid As String) As Tuple(Of Model.UserProfileResponse, Boolean, String, Boolean)
    Function GetUserProfileFromNCIDByGuid(Guid As String) As Tuple(Of Model.UserProfileResponse, Boolean, String, Boolean)
    ''' <summary>
    ''' Both trailing parameters are Optional, so a call with only userid gets Nothing and False.
    ''' Defaults come from the declaration the caller compiles against, so a call through this
    ''' interface uses these values even if the implementing class declares others.
    ''' </summary>
    Function GetExternalUserProfileInformation(userid As String, Optional Guid As String = Nothing, Optional GetByGuid As Boolean = False) As Tuple(Of Model.UserProfileResponse, Boolean, String, Boolean)
    Function UpdateExternalUserProfileInformation(UserProfileResponse As Model.UserProfileResponse) As Boolean
    ''' <summary>
    ''' The four settings come back through ByRef Strings, not Booleans, so callers convert them
    ''' themselves; the function's own Boolean is separate from those values.
    ''' </summary>
    Function GetAuthenticationConfigurationValues(ByRef PerformExternalAuthentication As String, ByRef NonStaffAuthenticateExternal As String, ByRef AllowExternalStaffProfileUpdate As String, ByRef ExternalSystemProvidesGUID As String) As Boolean
    Function GetConfigurationValue(key As String) As String
    Function GetAllStaffTrainingTypes() As System.Collections.Generic.List(Of StaffTrainingType)
    Function AddOrUpdateStaffTrainingType(StaffTrainingType As StaffTrainingType) As Integer
    Function DeleteStaffTrainingType(StaffTrainingType As StaffTrainingType) As Boolean
    Function AssignNewStaffTrainingsByAppUserIDAppRoleID(AppUserID As Integer, AppRoleID As Integer) As Boolean
    Function GetStaffTrainingTypeByID(StaffTrainingTypeID As Integer) As StaffTrainingType
    Function AddOrUpdateStaffTrainingHistory(passedStaffTrainingHistory As StaffTrainingHistory) As Integer
    Function GetStaffTrainingHistoryByID(StaffTrainingHistoryID As Integer) As StaffTrainingHistory
    Function GetAllStaffTrainingHistorysByAppUserIDs(AppUserIDs As List(Of Integer)) As System.Collections.Generic.List(Of StaffTrainingHistory)
    Function DeleteStaffTrainingHistory(passedStaffTrainingHistory As StaffTrainingHistory) As Boolean
    ''' <summary>
    ''' Takes the previous and the current StaffTrainingHistory together, so the implementation
    ''' receives both states in one call.
    ''' </summary>
    Function UpdateUserTrainingStatusAcrossAllRoles(PreviousStaffTrainingHistory As StaffTrainingHistory, CurrentStaffTrainingHistory As StaffTrainingHistory) As Boolean
    Function GetStaffEventToRolesByStaffEventID(StaffEventID As Integer) As System.Collections.Generic.IList(Of StaffEventToRole)
    Function GetAllStaffTrainingHistorys() As System.Collections.Generic.IList(Of StaffTrainingHistory)
    Function GetAllStaffTrainingHistorysByTrainingStatusID(TrainingStatusID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory)
    Function GetAllStaffTrainingHistorysByAppUserID(AppUserID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory)
    Function GetAllStaffTrainingHistorysByAppRoleID(AppRoleID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory)
    Function GetAllStaffTrainingHistorysByStaffTrainingTypeID(StaffTrainingTypeID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory)
    Function GetAllStaffTrainingHistorysByStaffEventStaffID(StaffEventStaffID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory)
    ''' <summary>
    ''' Item1 and Item2 are lists of six-part Tuples (Integer, four Strings, List(Of Integer)), and
    ''' Item3 is the list of StaffTrainingHistory; GetUserStatusActiveRolesAndStaffTrainingHistories
    ''' returns the same shape.
    ''' </summary>
    Function GetStaffTrainingHistoriesByLocalAgency(LocalAgencyID As Integer) As Tuple(Of List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of StaffTrainingHistory))
    ''' <summary>
    ''' Puts a list of (Integer, List(Of Integer)) pairs first, so everything shifts by one against
    ''' GetStaffTrainingHistoriesByLocalAgency: the two six-part lists are Item2 and Item3, and the
    ''' histories are Item4.
    ''' </summary>
    Function GetStaffTrainingHistoriesByClinics(ClinicIDs As List(Of Integer)) As Tuple(Of List(Of Tuple(Of Integer, List(Of Integer))), List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of StaffTrainingHistory))
    Function GetUserStatusActiveRolesAndStaffTrainingHistories(UserID As Integer) As Tuple(Of List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of StaffTrainingHistory))
    Function AddOrUpdateAppRoletoStaffTrainingType(passedAppRoletoStaffTrainingType As AppRoletoStaffTrainingType) As Integer
    Function DeleteAppRoletoStaffTrainingType(passedAppRoletoStaffTrainingType As AppRoletoStaffTrainingType) As Boolean
    Function GetAllAppRoletoStaffTrainingTypes() As System.Collections.Generic.IList(Of AppRoletoStaffTrainingType)
    Function GetAllAppRoletoStaffTrainingTypesByAppRoleID(AppRoleID As Integer) As System.Collections.Generic.IList(Of AppRoletoStaffTrainingType)
    Function GetAllAppRoletoStaffTrainingTypesByStaffTrainingTypeID(StaffTrainingTypeID As Integer) As System.Collections.Generic.IList(Of AppRoletoStaffTrainingType)
    Function GetAllAppUserAppRoleClinicByAppUserID(AppUserID As Integer) As List(Of AppUserAppRoleClinic)
    ''' <summary>
    ''' StaffID is Integer?, so it can be left as Nothing while the logged-in user and the
    ''' permission ID are always given.
    ''' </summary>
    Function GetCommonWorkLocationClinicIDsAmidLoggedInUserAndStaff(LoggedInUserID As Integer, StaffID As Integer?, StaffTrainingMasterCalendarAppPermissionID As Integer) As List(Of Integer)
    Function GetStaffEducationByAppUserID(AppUserID As Integer) As System.Collections.Generic.List(Of StaffEducation)
    Function DeleteStaffEducation(StaffEducationID As Integer) As Boolean
    ''' <summary>
    ''' Returns a StaffEducation rather than a flag, so the caller receives the stored object back.
    ''' </summary>
    Function AddOrUpdateStaffEducation(StaffEducation As StaffEducation, EducationInformationRequestComplete As Boolean) As StaffEducation
    ''' <summary>
    ''' These four login-history members repeat the signatures in ILoginDataService, and
    ''' GetIPAddress is why System.Net is imported.
    ''' </summary>
    Function AddOrUpdateLoginHistory(UserLoginHistory As LoginHistory) As Boolean
    Function UpdateAppUserLoginHistory(UserID As Integer, NavPageID As Integer, IsSuccessFul As Boolean) As Boolean
    Function GetLoginHistory(UserID As Integer, IsSuccessful As Boolean) As LoginHistory
    Function GetIPAddress() As IPAddress
    Function SaveOrUpdateUserProfile(AppUser As AppUser) As Integer
    ''' <summary>
    ''' GetAppUserToFamilyIDCounts and GetAppUserToFamilyByAppUserID both return a single Integer.
    ''' </summary>
    Function AddAppUserToFamily(AppUserID As Integer, FamilyID As Integer) As Boolean
    Function GetAppUserToFamilyIDCounts(FamilyID As Integer) As Integer
    Function GetAppUserToFamilyByAppUserID(AppUserID As Integer) As Integer
    Function SaveOrUpdatePerson(Person As Person) As Integer
    Function IsEBTEnabled(StateAgencyID As Integer) As Boolean
    ''' <summary>
    ''' Takes the holiday list together with a Year as separate arguments.
    ''' </summary>
    Function AddorUpdateStateHolidays(stateAgencyID As Integer, Holidays As System.Collections.Generic.List(Of Holiday), Year As Integer) As Boolean
    Function GetClinicsByMiles(ZipCode As String, Miles As Integer) As List(Of ClinicSearch)
    ''' <summary>
    ''' EffectiveEndDate is DateTime?, so it can be Nothing, while EffectiveStartDate is always
    ''' required.
    ''' </summary>
    Function UpdateRegionalAreaBasicInfo(RegionalAreaID As Integer, StateAgencyID As Integer, AlternateId As String, RegionalAreaName As String, EmailAddress As String, EffectiveStartDate As DateTime, EffectiveEndDate As DateTime?) As Integer
    Function GetRegionalArea(RegionalAreaID As Integer) As RegionalArea
    Function GetRegionalAreaAssociations(StateAgencyID As Integer, EffectiveDate As Date) As List(Of RegionalAreaTransport)
    Function SaveRegionalAreaClinic(TimeframeDefinition As RegionalAreaClinic) As Integer
    Function DeleteRegionalAreaClinic(TimeframeDefinitionID As Integer) As Boolean
    Function GetRegionalAreaClinicsForClinic(ClinicID As Integer) As List(Of RegionalAreaClinic)
    ''' <summary>
    ''' IsMailingAddress is passed beside the address, and the saved RegionalAreaToAddress is
    ''' returned, so the caller can replace its copy with the result.
    ''' </summary>
    Function RegionalAreaUpdateAddress(LocalAgencyID As Integer, IsMailingAddress As Boolean, Address As RegionalAreaToAddress) As Crossroads.Model.RegionalAreaToAddress
    Function RegionalAreaAddOrUpdateContactPerson(LocalAgencyID As Integer, Obj As RegionalAreaContactPerson) As RegionalAreaContactPerson
    Function IsRegionalAreaNameDuplicate(RegionalAreaID As Integer, RegionalAreaName As String) As Boolean
    ''' <summary>
    ''' PrimaryTelephoneIndex is a position in Telephones, not a phone ID, and TelephoneIDs comes
    ''' back by reference; UpdateLocalAgencyContactTelephones follows the same pattern.
    ''' </summary>
    Function UpdateRegionalAreaContactTelephones(RegionalAreaContactPersonID As Integer, Telephones As IList(Of Phone), PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As List(Of Integer)) As Boolean
    Function AddOrUpdateRegionalAreaTelephone(RegionalAreaID As Integer, Telephone As Crossroads.Model.Phone) As Crossroads.Model.RegionalAreaToPhone
    Function RegionalAreaDeleteMailingAddress(RegionalAreaToAddressID As Integer) As Boolean
    Function DeleteRegionalAreaToPhone(RegionalAreaToPhoneID As Integer) As Boolean
    Function GetLocalAgencyHolidaysByYear(LocalAgencyID As Integer, StateAgencyID As Integer, Year As Integer) As System.Collections.Generic.List(Of Model.Holiday)
    ''' <summary>
    ''' Seven of the arguments are Integer? or String and can be Nothing, while LocalAgencyID and
    ''' StateAgencyID are plain Integers.
    ''' </summary>
    Function UpdateBasicInfo(LocalAgencyID As Integer, StateAgencyID As Integer, AlternateId As String, LocalAgencyName As String, EmailAddress As String, OrganizationTypeID As Integer?, RegionID As Integer?, FinanceBillingCode As String, StartFiscalYearID As Integer?, EndFiscalYearID As Integer?, DefaultHoursNote As String) As Integer
    Function UpdateAddress(LocalAgencyID As Integer, IsMailingAddress As Boolean, Address As Crossroads.Model.LocalAgencyToAddress) As Crossroads.Model.LocalAgencyToAddress
    ''' <summary>
    ''' Returns a List of Integer pairs for the hours passed in.
    ''' </summary>
    Function InsertOrUpdateLocalAgencyHoursOfOperation(LocalAgencyID As Integer, HoursOfOperations As System.Collections.Generic.List(Of Model.LocalAgencyHoursOfOperation)) As List(Of Tuple(Of Integer, Integer))
    ''' <summary>
    ''' The Boolean reports the outcome, and the IDs come back in the ByRef HolidayIDS list.
    ''' </summary>
    Function AddOrUpdateLocalAgencyHolidays(LocalAgencyID As Integer, Holidays As System.Collections.Generic.List(Of Holiday), ByRef HolidayIDS As System.Collections.Generic.List(Of Integer)) As Boolean
    Function AddOrUpdateLocalAgencyTelephone(LocalAgencyID As Integer, Telephone As Crossroads.Model.Phone) As Crossroads.Model.LocalAgencyToPhone
    Function AddOrUpdateLocalAgencyFaxNumber(LocalAgencyID As Integer, Telephone As Crossroads.Model.Phone) As Crossroads.Model.LocalAgencyToPhone
    Function UpdateLocalAgencyContactTelephones(LocalAgencyContactPersonID As Integer, Telephones As IList(Of Crossroads.Model.Phone), PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As List(Of Integer)) As Boolean
    Function AddOrUpdateContactPerson(LocalAgencyID As Integer, Obj As Crossroads.Model.LocalAgencyContactPerson) As Crossroads.Model.LocalAgencyContactPerson
    ''' <summary>
    ''' Any criterion can be left empty: the IDs are Integer? and the names are Strings.
    ''' </summary>
    Function GetLocalAgenciesByCriteria(LocalAgencyName As String, LocalAgencyID As Integer?, AlternateId As String, Region As Integer?, OrganizationID As Integer?) As List(Of Model.LocalAgency)
    Function DeleteMailingAddress(LocalAgencyToAddressID As Integer) As Boolean
    Function DeleteLocalAgencyToPhone(LocalAgencyToPhoneID As Integer) As Boolean
    Function GetClinicByID(ClinicID As Integer) As Clinic
    ''' <summary>
    ''' Takes one ID but returns a List(Of StateAgency), so callers take the element they need from
    ''' the list.
    ''' </summary>
    Function GetStateAgencyByID(StateAgencyID As Integer) As System.Collections.Generic.List(Of StateAgency)
    Function GetClinicIDsByState(stateAgencyID As Integer) As List(Of Integer)
    Function GetClinicIDByAlternateId(AlternateId As String) As Integer
    Function IsStateFoodInstrument(stateAgencyID As Integer) As Boolean
    ''' <summary>
    ''' Takes an AsOfDate, so the answer applies to the date given; IsStateFoodInstrument takes only
    ''' the state ID.
    ''' </summary>
    Function IsStateFullyEBT(stateAgencyID As Integer, AsOfDate As Date) As Boolean
    Function GetLocalAgencyByID(LocalAgencyID As Integer) As LocalAgency
    ''' <summary>
    ''' Each of these duplicate checks takes the record's own ID along with the value being tested;
    ''' the clinic checks below follow the same pattern.
    ''' </summary>
    Function IsLocalAgencyNameDuplicate(LocalAgencyID As Integer, LocalAgencyName As String) As Boolean
    Function IsLocalAgencyFinanceCodeDuplicate(LocalAgencyID As Integer, FinanceCode As String) As Boolean
    Function IsLocalAgencyAlternateIdDuplicate(LocalAgencyID As Integer, AlternateId As String) As Boolean
    Function IsLocalAgencyPhysicalAddressDuplicate(LocalAgencyID As Integer, PhysicalAddress As String) As Boolean
    ''' <summary>
    ''' GetClinicsByCriteria returns full Clinic records, while GetClinicBasicInfoByCriteria returns
    ''' ClinicSearch_Result rows for the same kind of criteria.
    ''' </summary>
    Function GetClinicsByCriteria(ClinicName As String, ClinicID As Integer?, AlternateId As String) As List(Of Model.Clinic)
    Function GetClinicBasicInfoByCriteria(ClinicName As String, ClinicID As Integer?, AltId As String) As List(Of Model.ClinicSearch_Result)
    Function GetClinicContactPersonByClinicID(ClinicID As Integer) As ClinicContactPerson
    Function IsClinicNameDuplicate(ClinicID As Integer, ClinicName As String) As Boolean
    Function IsClinicAlternateIdDuplicate(ClinicID As Integer, AlternateId As String) As Boolean
    Function IsClinicPhysicalAddressDuplicate(ClinicID As Integer, PhysicalAddress As String) As Boolean
    Function DeleteClinicToPhone(ClinicToPhoneID As Integer) As Boolean
    Function DeleteClinicToAddress(ClinicToAddressID As Integer) As Boolean
    Function GetClinicToAddresses(ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicToAddress)
    Function GetClinicToPhones(ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicToPhone)
    ''' <summary>
    ''' Returns the saved Clinic, and three more results come back by reference: the contact-person
    ''' phone list, PrimaryTelephoneID as Integer? and the ClinicConfiguration.
    ''' PrimaryTelephoneIndex is Integer? and can be Nothing.
    ''' </summary>
    Function AddOrUpdateClinic(Clinic As Model.Clinic, ByRef ClinicContactPersonToPhones As List(Of ClinicContactPersonToPhone), PrimaryTelephoneIndex As Integer?, ByRef PrimaryTelephoneID As Integer?, ByRef ClinicConfiguration As ClinicConfiguration) As Crossroads.Model.Clinic
    Function GetUsersByCriteria(filter As Model.AppUserSearchFilter) As IList(Of Model.AppUser)
    ''' <summary>
    ''' Takes the same AppUserSearchFilter as GetUsersByCriteria, so one filter object gives both
    ''' the list and its count.
    ''' </summary>
    Function GetUserCountByCriteria(filter As Model.AppUserSearchFilter) As Integer
    Function GetAppUserAppRoleClinicsByClinic(ClinicID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinic)
    Function GetAppUserAppRoleClinicApprovalsByClinic(ClinicID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinicApproval)
    Function GetAppUserAppRoleClinicsByLocalAgency(LocalAgencyID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinic)
    Function GetAppUserAppRoleClinicApprovalsByLocalAgency(LocalAgencyID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinicApproval)
    Function GetAppUserAppRoleClinicsByUserSystemID(UserSystemID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinic)
    Function GetAppUserAppRoleClinicApprovalsByUserSystemID(UserSystemID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinicApproval)
    Function GetAppUserRoleClinicApprovalByID(ID As Integer) As Model.AppUserAppRoleClinicApproval
    ''' <summary>
    ''' Each text criterion has its own Exact flag, and the role, local agency and clinic lists
    ''' narrow the search together with IncludeStates.
    ''' </summary>
    Function GetAppUserAppRoleClinicApprovalsByQuery(UserID As String, ExactUserID As Boolean, FirstName As String, ExactFirstName As Boolean, LastName As String, ExactLastName As Boolean, RoleIDs As System.Collections.Generic.IList(Of Integer), Locals As System.Collections.Generic.IList(Of Integer), Clinics As System.Collections.Generic.IList(Of Integer), IncludeStates As Boolean) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinicApproval)
    ''' <summary>
    ''' DeleteAppUserAppRoleClinicsForRoleManagement takes the same list type as this method, so the
    ''' caller decides which of the two to call.
    ''' </summary>
    Function DeleteAppUserAppRoleClinics(AppUserAppRoleClinics As System.Collections.Generic.List(Of Model.AppUserAppRoleClinic)) As Boolean
    Function DeleteAppUserAppRoleClinicsForRoleManagement(AppUserAppRoleClinics As System.Collections.Generic.List(Of Model.AppUserAppRoleClinic)) As Boolean
    Function DeleteAppUserAppRoleClinicApprovals(AppUserAppRoleClinics As System.Collections.Generic.List(Of Model.AppUserAppRoleClinicApproval)) As Boolean
    ''' <summary>
    ''' The approvals save returns a list of UpdateRecordStatusMessage, while the plain save below
    ''' returns a list of Integer.
    ''' </summary>
    Function SaveOrUpdateAppUserAppRoleClinicApprovals(AppUserAppRoleClinicApprovals As System.Collections.Generic.List(Of Model.AppUserAppRoleClinicApproval)) As System.Collections.Generic.List(Of UpdateRecordStatusMessage)
    Function SaveOrUpdateAppUserAppRoleClinics(AppUserAppRoleClinics As System.Collections.Generic.List(Of Model.AppUserAppRoleClinic)) As System.Collections.Generic.List(Of Integer)
    Function GetClinicCertificationFunctionOrders(ClinicID As Integer, StateAgencyID As Integer) As System.Collections.Generic.IList(Of Model.ClinicFunctionOrder)
    Function UpdateStateCertificationFunctionOrder(NavPages As List(Of ClinicFunctionOrder)) As Boolean
    ''' <summary>
    ''' Scoped like the access-level queries: the user ID is required and the three location IDs are
    ''' Integer?.
    ''' </summary>
    Function GetNavPages(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As System.Collections.Generic.IList(Of Model.NavPage)
    Function GetNavPageByView(ViewName As String) As Model.NavPage
    ''' <summary>
    ''' Takes a list of view names and returns a list of Integer IDs.
    ''' </summary>
    Function GetNavPageIDsByViews(ViewNames As List(Of String)) As List(Of Integer)
    Function AddOrUpdateFamilyWorkFlow(WorkflowTiming As Model.WorkflowTiming) As Boolean
    Function GetFamilyWorkFlowByAppointmentID(AppointmentID As Integer) As System.Collections.Generic.List(Of Model.WorkflowTiming)
    Function GetAllAppointmentTypes() As System.Collections.Generic.List(Of Model.AppointmentType)
    ''' <summary>
    ''' The date arguments are all Date?, so a single SelectedDate or a StartDate and EndDate range
    ''' can be given with the rest left as Nothing; the workflow queries below use the same three.
    ''' </summary>
    Function GetAggregateRecordsForAllFunctions(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, AgencyId As Integer?, Clinicid As Integer?) As System.Collections.Generic.List(Of Model.FunctionalStatistics)
    Function GetWorkFlowSummaryByLocalAgency(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, AgencyList As List(Of Integer)) As System.Collections.Generic.List(Of Model.WorkflowStatistics)
    Function GetWorkFlowSummaryByClinic(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, LocalagencyID As Integer, ClinicList As List(Of Integer)) As System.Collections.Generic.List(Of Model.WorkflowStatistics)
    Function GetAppointmentsByClinicAgencyDate(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, agencyID As Integer, clinicID As Integer) As System.Collections.Generic.List(Of Model.WorkFlowReport)
    Function GetWorkFlowSummaryByAppointmentTypeAndClinic(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, selectedclinicid As Integer) As System.Collections.Generic.List(Of Model.WorkflowStatistics)
    Function GetNavDashboardGroupsForUser(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As System.Collections.Generic.IList(Of Model.NavDashboardGroup)
    Function GetAllNavDashboardGroups() As System.Collections.Generic.IList(Of Model.NavDashboardGroup)
    Function GetNavDashboardGroup(DashboardGroupID As Integer) As Model.NavDashboardGroup
    Function AddOrUpdateNavDashboardGroup(NavDashboardGroup As Model.NavDashboardGroup) As Model.NavDashboardGroup
    Function DeleteNavDashboardGroup(NavDashboardGroupID As Integer) As Boolean
    Function DeleteNavDashboardItems(NavDashboardGroupID As Integer) As Boolean
    Function GetNavDashboardItem(DashboardItemID As Integer) As Model.NavDashboardItem
    Function AddOrUpdateNavDashboardItem(NavDashboardItem As Model.NavDashboardItem) As Model.NavDashboardItem
    Function DeleteNavDashboardItem(DashboardItemID As Integer) As Boolean
    ''' <summary>
    ''' Returns a String, not a NavPage object.
    ''' </summary>
    Function GetNavPageByAppPermissionID(AppPermissionID As Integer) As String
    Function GetAllAppPermissions() As System.Collections.Generic.IList(Of Model.AppPermission)
    Function GetAllAppPermissionsByParentCode(AppPermissionCode As Integer) As System.Collections.Generic.List(Of Model.AppPermission)
    Function AddParticipantPortalUser(PersonID As Integer, UserName As String, Password As String, EmailAddress As String, SecurityQuestionId As Integer, SecurityQuestionAnswer As String, GUID As String) As Model.AppUser
    ''' <summary>
    ''' VendorID and VendorParentID are Integer?, so either can be Nothing; GUID and NCIDGuid are
    ''' both passed as Strings.
    ''' </summary>
    Function AddOrUpdateVendorPortalAppUser(VendorID As Integer?, VendorParentID As Integer?, PersonID As Integer, UserName As String, Password As String, SecurityQuestionId As Integer?, SecurityQuestionAnswer As String, GUID As String, NCIDGuid As String) As Model.VendorPortalAppUser
    Function AddVendorPortalUser(VendorID As Integer?, VendorParentID As Integer?, PersonID As Integer, UserName As String, Password As String, GUID As String, NCIDGuid As String) As Boolean
    Function AddNCIDVendorPortalUser(VendorID As Integer?, VendorParentID As Integer?, AppUser As AppUser) As Boolean
    Function EditVendorPortalUserAccountInfo(AppUserID As Integer, SecurityQuestionId As Integer, SecurityQuestionAnswer As String) As Boolean
    Function UpdateVendorPortalAppUserInfo(OldUserName As String, NewUserName As String, Password As String) As Boolean
    Function UpdateAppUserName(OldUserName As String, NewUserName As String, NewGUID As String) As Boolean
    Function SetVendorPortalUserActiveFlag(IsActive As Boolean, AppUserID As Integer) As Boolean
    Function SetVendorPortalUserArchiveFlag(Archive As Boolean, AppUserID As Integer) As Boolean
    ''' <summary>
    ''' Uses the same ByRef results as AuthenticateUser but returns a VendorPortalAppUser.
    ''' </summary>
    Function AuthenticateVendorPortalUser(UserName As String, Password As String, ByRef ReturnCode As Model.AppUser.ReturnCode, ByRef ClinicStatus As Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As Model.VendorPortalAppUser
    Function GetVendorPortalAppUserByAppUserID(AppUserID As Integer) As Model.VendorPortalAppUser
    Function GetVendorPortalAppUserByUserName(UserName As String) As Model.VendorPortalAppUser
    Function GetVendorPortalAppUserByStore(FirstName As String, LastName As String, SNAPId As String) As Model.VendorPortalAppUser
    Function GetVendorPortalAppUsers(VendorID As Integer?, VendorParentID As Integer?) As System.Collections.Generic.List(Of Model.VendorPortalAppUser)
    Function GetVendorPortalLoginHistoryByVendor(VendorID As Integer?, VendorParentID As Integer?) As Model.LoginHistory
    ''' <summary>
    ''' The reporting calls share the arguments CurrentMonthToDate, a FiscalYear, a Month and
    ''' ShowForAllMonths, then a local agency or clinic ID.
    ''' </summary>
    Function GetStaffByClinicsReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As List(Of Crossroads.Model.StaffReport)
    Function GetAppointmentsCountByClinicsReportingPeriod(Year As FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of Integer, Integer, Integer?))
    Function GetAppointmentsCountByCustomDateRange(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of Tuple(Of Integer, Integer, Integer?))
    Function GetClinicAppointmentsCountByCustomDateRange(StartDate As Date, EndDate As Date, ClinicIDNum As Integer) As List(Of Tuple(Of Integer, Integer, Integer?))
    Function GetAppointmentsCountByFamilies(Year As Crossroads.Model.FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of String, Integer, Integer?))
    Function GetAppointmentsCountByIndividuals(Year As Crossroads.Model.FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of String, Integer, Integer?))
    Function GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As Tuple(Of Double?, Double?)
    ''' <summary>
    ''' Each element has eight values, so the last is nested: items 1 to 7 are the Integer and six
    ''' Decimal?, and the eighth is read as Rest.Item1.
    ''' </summary>
    Function GetStaffToParticipantRatioByClinicsJobCategory(Year As Crossroads.Model.FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of Integer, Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Tuple(Of Decimal?)))
    ''' <summary>
    ''' Has the same layout without the leading Integer: seven Decimal? values in Item1 to Item7 and
    ''' the eighth in Rest.Item1.
    ''' </summary>
    Function GetAverageStaffToParticipantRatioByLocalAgencyReportingPeriod(Year As Crossroads.Model.FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As Tuple(Of Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Tuple(Of Decimal?))
    Function GetNSACostForLocalAgencies(CurrentMonthToDate As Boolean, Year As FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of Integer, Integer, Decimal))
    Function GetNSACostByLocalAgencyReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As Tuple(Of Decimal, Decimal, Decimal)
    Function GetAppointmentsCountByLocalAgencyReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelLocalAgencyID As Integer) As List(Of Tuple(Of String, Integer?, Integer?, Decimal?, Integer?, Integer?))
    Function GetAverageStaffByLocalAgencyReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of String, Decimal?))
    Function ExecuteLocalAgnecyStatisticsEndofDayProcessing() As Boolean
    Function ExecuteFamilyWorkFlowEndofDayProcessing() As Boolean
    Function GetCertificationReportsByClinicIDList(Month As Integer, Year As Integer, ClinicIDs As List(Of Integer)) As List(Of CertificationReport)
    ''' <summary>
    ''' Item1 is an Integer?, Item2 and Item3 are Decimal?, and Item4 is a list of (String,
    ''' Decimal?) pairs.
    ''' </summary>
    Function GetLocalAgenyCaseloadToStaffRatioByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As Tuple(Of Integer?, Decimal?, Decimal?, List(Of Tuple(Of String, Decimal?)))
    Function GetCaseloadToTotalStaffRatioByReportingPeriodClinics(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ClinicIDs As List(Of Integer)) As List(Of Tuple(Of Integer, Decimal?))
    Function GetCaseloadToStaffRatioByReportingPeriodRoleClinics(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ClinicIDs As List(Of Integer)) As List(Of Tuple(Of Integer, List(Of Tuple(Of Integer, Decimal?))))
    ''' <summary>
    ''' Unlike the local agency version, none of these values are nullable: an Integer, three
    ''' Decimals, then a list of (String, Decimal).
    ''' </summary>
    Function GetCaseloadToStaffRatioByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As Tuple(Of Integer, Decimal, Decimal, Decimal, List(Of Tuple(Of String, Decimal)))
    Function GetClinicsAppointmentsCountByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of Integer, Integer, Integer?))
    Function GetClinicWalkInsCountByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of Integer, Integer))
    Function GetAppointmentsCountByClinicReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of String, Integer?, Integer?, Decimal?, Integer?, Integer?))
    Function GetClinicsAppointmentsCountByFamilies(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of String, Integer, Integer?))
    Function GetClinicsAppointmentsCountByIndividuals(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of String, Integer, Integer?))
    ''' <summary>
    ''' Item1 is a list of Integer pairs, and Item2 and Item3 are plain Doubles.
    ''' </summary>
    Function GetClinicTotalCertificationsAverageLocalAgencyStateAgencyCertificationsByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As Tuple(Of List(Of Tuple(Of Integer, Integer)), Double, Double)
    Function GetClinicsCertificationsByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of Integer, Integer, Integer))
    Function GetSpaceToCaseloadRatioByReportingPeriod(CurrentMonthToDate As Boolean, Year As FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of Integer, Decimal?))
    Function GetClinicFoodCostByReportingPeriod(CurrentMonthToDate As Boolean, Year As FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As FoodCostReport
    Function GetLocalAgencyAllClinicsFoodCostByReportingPeriod(CurrentMonthToDate As Boolean, Year As FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of FoodCostReport)
    ''' <summary>
    ''' This function and UpdateStaffTrainingRecords take no arguments and report only a Boolean.
    ''' </summary>
    Function UpdateExpiredAppuserAccounts() As Boolean
    Function UpdateStaffTrainingRecords() As Boolean
    Function GetAllAppPermissionsAccessLevelsForAppRole(RoleID As Integer) As System.Collections.Generic.List(Of Model.AppRoleAppPermissionAccessLevel)
    ''' <summary>
    ''' Saves the role and its permission access levels in one call and returns an Integer.
    ''' </summary>
    Function AddOrUpdateRoleDetails(RoleDetail As Model.AppRole, PermissionAndAccessLevelDetails As System.Collections.Generic.List(Of Model.AppRoleAppPermissionAccessLevel)) As Integer
    Function DeleteAppRole(RoleID As Integer) As Boolean
    Function GetAllAppPermissionsAndSystemTasks() As List(Of AppPermission)
    Function IsRoleNameDuplicate(RoleID As Integer, RoleName As String) As Boolean
    Function GetClinicRoomsByClinicID(clinicID As Integer) As System.Collections.Generic.List(Of Model.ClinicRoom)
    ''' <summary>
    ''' Adds an appointmentStart and an appointmentCutoff to the clinic ID, unlike
    ''' GetClinicRoomsByClinicID.
    ''' </summary>
    Function GetClinicRoomsByClinicIDWithDetails(clinicID As Integer, appointmentStart As DateTime, appointmentCutoff As DateTime) As System.Collections.Generic.List(Of ClinicRoom)
    Function GetClinicRoombyID(clinicRoomId As Integer) As ClinicRoom
    Function GetLocalAgencyFamilyWorkflowsByStateID(stateAgencyID As Integer, appointmentDate As Date) As List(Of LocalAgencyFamilyWorkflow)
    Function GetClinicAppointmentSummaryByClinicID(clinicID As Integer, appointmentDate As Date) As ClinicAppointmentSummary
    ''' <summary>
    ''' Returns a Dictionary that maps an Integer key to a List(Of Integer).
    ''' </summary>
    Function GetAppointmentTypeToNavPageByClinicID(clinicID As Integer) As Dictionary(Of Integer, List(Of Integer))
    Function GetClinicRoomsWithNavigationLinksByClinicID(ClinicID As Integer) As List(Of Integer)
    Function GetNavPagesByClinicRoom(clinicRoomID As Integer) As List(Of Model.NavPagesByClinicRoom)
    ''' <summary>
    ''' SaveNavPagesByClinicRoom and SaveAppointmentTypesByClinicRoom are Subs, so no result comes
    ''' back from either save.
    ''' </summary>
    Sub SaveNavPagesByClinicRoom(clinicRoomID As Integer, pages As List(Of Model.NavPagesByClinicRoom))
    Function GetNavPagesByAppointmentType(appointmentTypeID As Integer) As List(Of NavPagesByAppointmentType)
    Sub SaveAppointmentTypesByClinicRoom(appointmentTypeID As Integer, pages As List(Of NavPagesByAppointmentType))
    ''' <summary>
    ''' Takes the rooms to save and the IDs to delete in the same call, and returns a List(Of
    ''' Integer).
    ''' </summary>
    Function SaveClinicRooms(rooms As List(Of ClinicRoom), deletedRoomIDs As List(Of Integer)) As List(Of Integer)
    Function GetAllLocalAgenciesbyState(stateAgencyid As Integer) As List(Of LocalAgency)
    ''' <summary>
    ''' Takes no user ID, so the implementation determines which user's settings to return.
    ''' </summary>
    Function GetAppUserSettingsForLoggedInUser() As AppUserSetting
    ''' <summary>
    ''' The add-or-update and remove calls for settings and color schemes each take an IList and
    ''' return a single Boolean for the whole list.
    ''' </summary>
    Function AddOrUpdateAppUserSettings(Settings As IList(Of AppUserSetting)) As Boolean
    Function RemoveAppUserSettings(Settings As IList(Of AppUserSetting)) As Boolean
    Function GetColorSchemes() As System.Collections.Generic.IList(Of Model.ctColorScheme)
    Function AddOrUpdateColorScheme(Schemes As IList(Of ctColorScheme)) As Boolean
    Function RemoveColorSchemes(Schemes As IList(Of ctColorScheme)) As Boolean
    Function GetDatabaseConnectionInfo() As String
End Interface

End Namespace
