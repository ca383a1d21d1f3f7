' Declares the data operations the application uses for families and their members. These cover
' lookups and searches, and creation and updates of families, individuals, addresses, phones and
' proxies. They also cover pregnancies and outcomes, case files and sanctions, transfers,
' duplicate links, CNDS and Phalcon exchanges, and telehealth portal data. Several members hand
' back more than one value by pairing a return value with ByRef parameters, so callers must pass
' variables they can read afterwards. Many Add and Save members return an Integer, while the
' Delete members return Boolean or nothing. The Imports lets members name types from
' Crossroads.Model.Lookup without the namespace prefix.
Imports Crossroads.Model.Lookup

Namespace Crossroads.Model

''' <summary>
''' What the application calls on the FamilyDataService; FamilyDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IFamilyDataService
    ''' <summary>
    ''' DataEncode turns a String into a Byte array and DataDecode takes a Byte array to a String,
    ''' so values passed between the two are bytes, not text.
    ''' </summary>
    Function DataEncode(ByVal EncodeMe As String) As Byte()
    Function DataDecode(ByVal DecodeMe() As Byte) As String
    Function GetFamilyHeaderDetails(ByVal FamilyID As Integer) As Model.FamilyHeaderDetails
    ''' <summary>
    ''' Date is a value type, so these timestamp lookups cannot return a null reference; a Nothing
    ''' assigned to a Date becomes Date.MinValue.
    ''' </summary>
    Function GetFamilyTimeStamp(ByVal FamilyID As Integer) As Date
    Function GetChildTimeStamp(ByVal ChildID As Integer) As Date
    Function GetWomanTimeStamp(ByVal WomanID As Integer) As Date
    Function GetFamily(ByVal FamilyID As Integer) As Model.Family
    Function GetMultipleFamilies(ByVal FamilyIDs As List(Of Integer)) As List(Of Model.Family)
    ''' <summary>
    ''' FamilyID is a String here, while GetFamily and most other members take it as an Integer, so
    ''' a numeric ID must be converted before it is passed to this search.
    ''' </summary>
    Function LookupFamilies(ByVal FamilyID As String, ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Model.Family)
    Function LookupWICStaff(ByVal Username As String, ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Model.AppUser)
    Function GetFamilyByWICID(ByVal WICID As String) As Model.Family
    Function GetParentGuardian1FullName(ByVal FamilyID As Integer) As String
    Function GetFamilyWICID(ByVal FamilyID As Integer) As String
    ''' <summary>
    ''' The WIC ID goes in as a String and the result is an Integer, a value type, so this return
    ''' cannot be Nothing.
    ''' </summary>
    Function GetFamilyIDByWicID(ByVal wicID As String) As Integer
    Function GetFamilyByAppUserID(ByVal AppUserID As Integer) As Model.Family
    ''' <summary>
    ''' Besides the Boolean result, AppUserName is ByRef, so a user name can come back through the
    ''' caller's variable; a literal or expression passed there cannot carry a value back.
    ''' </summary>
    Function IsFamilyAssociatedWithAppUser(ByVal FamilyID As Integer, ByRef AppUserName As String) As Boolean
    Function GetFamilyByIndividualId(ByVal IndividualId As Integer) As Model.Family
    Function GetParentGuardianCareTaker(ByVal PGCID As Integer) As Model.ParentGuardianCareTaker
    Function GetAddress(ByVal AddressID As Integer) As Model.Address
    Function GetCurrentAddress(ByVal FamilyID As Integer, ByVal IsMailingAddress As Boolean) As Model.Address
    Function GetProxy(ByVal ProxyID As Integer) As Model.Proxy
    Function GetTelephone(ByVal PhoneID As Integer) As Model.Phone
    Function GetIndividualsTimeStamp(ByVal FamilyID As Integer) As Date
    Function GetIndividuals(ByVal FamilyID As Integer) As IList(Of Model.Individual)
    Function GetIndividualFullName(ByVal IndividualID As Integer) As String
    ''' <summary>
    ''' The three enrollee counts share one shape and differ only in which location ID they take;
    ''' Month and Year are separate Integers rather than a Date, so a caller holding a Date passes
    ''' its Month and Year properties.
    ''' </summary>
    Function GetEnrolleeCountByStateAgencyAndMonth(StateAgencyID As Integer, Month As Integer, Year As Integer) As Integer
    Function GetEnrolleeCountByLocalAgencyAndMonth(LocalAgencyID As Integer, Month As Integer, Year As Integer) As Integer
    Function GetEnrolleeCountByClinicAndMonth(ClinicID As Integer, Month As Integer, Year As Integer) As Integer
    Function GetSurveyDistributionList(SampleLevel As String, SampleLevelLocationID As Integer) As List(Of SurveyDistributionList)
    ''' <summary>
    ''' Besides its Integer result, CreateFamily has seven ByRef parameters that can pass values
    ''' back: the WIC ID, both parent/guardian IDs, the caretaker ID, both proxy IDs and the
    ''' telephone ID list, whose List variable itself can be replaced.
    ''' </summary>
    Function CreateFamily(FamilyObj As Family, ByRef WicID As String, ByRef ParentGuardian1ID As Integer, ByRef ParentGuardian2ID As Integer, ByRef CareTakerID As Integer, ByRef Proxy1ID As Integer, ByRef Proxy2ID As Integer, ByRef TelephoneIDs As List(Of Integer)) As Integer
    Function CreateFamilyFromPhalcon(FamilyData As PhalconFamilyData) As PhalconNewFamilyDataResponse
    Function GetUniqueFamilyID(ClinicID As Integer) As String
    ''' <summary>
    ''' UpdatePhoneNumbers is Optional with a default of True, so a caller that omits it passes
    ''' True; only an explicit False changes that.
    ''' </summary>
    Function UpdateFamily(ByVal FamilyObj As Model.Family, Optional ByVal UpdatePhoneNumbers As Boolean = True) As Boolean
    Function UpdateFamilyFromPhalcon(ByVal FamilyData As PhalconFamilyData) As Boolean
    ''' <summary>
    ''' AddChild and AddWoman return an Integer and can also pass a participant ID back through the
    ''' ByRef ParticipantID, so callers supply a String variable.
    ''' </summary>
    Function AddChild(ByVal FamilyID As Integer, Child As Model.Child, ByRef ParticipantID As String) As Integer
    Function AddWoman(ByVal FamilyID As Integer, Woman As Model.Woman, ByRef ParticipantID As String) As Integer
    ''' <summary>
    ''' Takes a whole list of applicants in one call and returns a list of NewApplicantResponse,
    ''' rather than one result per call as AddChild and AddWoman do.
    ''' </summary>
    Function AddIndividualsWithApplication(NewApplicants As List(Of Model.NewApplicant)) As List(Of NewApplicantResponse)
    Function AddParentGaurdian2(ByVal FamilyID As Integer, ParentGuardian2 As Crossroads.Model.ParentGuardianCareTaker) As Integer
    Function AddCareTaker(ByVal FamilyID As Integer, CareTaker As Crossroads.Model.ParentGuardianCareTaker) As Integer
    Function AddPhysicalAddress(ByVal FamilyID As Integer, Address As Crossroads.Model.Address) As Integer
    Function AddMailingAddress(ByVal FamilyID As Integer, Address As Crossroads.Model.Address) As Integer
    Function AddOrUpdateTelephone(ByVal FamilyID As Integer, Telephone As Crossroads.Model.Phone) As Integer
    Function UpdateFamilyDetailsOnSaveNewParticipants(ByVal FamilyID As Integer) As Boolean
    ''' <summary>
    ''' In a positional call, adjacent Booleans such as IsInterpreterNeeded and
    ''' IsSignLanguageInterpreterNeeded, or IsFoster and IsProxyRefused, still compile if swapped,
    ''' so named arguments are safer here; CommentThreadID is the only Nullable(Of Integer)
    ''' parameter and accepts Nothing.
    ''' </summary>
    Function UpdateBasicInfo(ByVal FamilyID As Integer, ByVal WicId As String, ByVal HomelessStatus As HomelessStatus, ByVal MigrantStatus As MigrantStatus, ByVal MilitaryStatus As MilitaryStatus, ByVal EmailAddress As String, ByVal IsConfidentiality As Boolean, ByVal LanguageRead As LanguageRead, ByVal LanguageSpoken As LanguageSpoken, ByVal IsInterpreterNeeded As Boolean, ByVal IsSignLanguageInterpreterNeeded As Boolean, ByVal VoterRegistration As VoterRegistration, ByVal ResidenceProof As Lookup.ResidenceProof, ByVal IsFoster As Boolean, ByVal IsProxyRefused As Boolean, CommentThreadID As Integer?, PreferredMethodOfContact As PreferredMethodOfContact) As Boolean
    Function UpdateParentGuardian(ByVal ParentGuardianObj As Model.ParentGuardianCareTaker) As Boolean
    ''' <summary>
    ''' IsMailingAddress is the same flag name GetCurrentAddress takes; UpdateAddress returns an
    ''' Integer rather than the Boolean that most Update members return.
    ''' </summary>
    Function UpdateAddress(ByVal FamilyID As Integer, ByVal IsMailingAddress As Boolean, ByVal Address As Address) As Integer
    ''' <summary>
    ''' PrimaryTelephoneIndex is a plain Integer that travels with the Telephones list, whereas
    ''' UpdatePrimaryTelephone takes a PhoneID; TelephoneIDs is ByRef so a list can be handed back.
    ''' </summary>
    Function UpdateTelephones(ByVal FamilyID As Integer, ByVal Telephones As IList(Of Phone), ByVal PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As List(Of Integer)) As Boolean
    Function UpdatePrimaryTelephone(ByVal FamilyID As Integer, ByVal PhoneID As Integer) As Boolean
    Function UpdateProxy(ByVal ProxyObj As Model.Proxy) As Boolean
    Function DeleteParentGuardian2(ByVal FamilyID As Integer) As Boolean
    Function DeleteCareTaker(ByVal FamilyID As Integer) As Boolean
    Function DeletePhysicalAddress(ByVal FamilyID As Integer) As Boolean
    Function DeleteMailingAddress(ByVal FamilyID As Integer) As Boolean
    ''' <summary>
    ''' DeleteTelephone takes one PhoneID and DeleteTelephones an IList of them; both are scoped by
    ''' FamilyID and return Boolean.
    ''' </summary>
    Function DeleteTelephone(ByVal FamilyID As Integer, ByVal PhoneID As Integer) As Boolean
    Function DeleteTelephones(ByVal FamilyID As Integer, ByVal PhoneIDs As IList(Of Integer)) As Boolean
    Function DeleteProxy1(ByVal FamilyID As Integer) As Boolean
    Function DeleteProxy2(ByVal FamilyID As Integer) As Boolean
    Function DeleteFamily(ByVal FamilyID As Integer) As Boolean
    ''' <summary>
    ''' This member and GetIndividualParticipantIDByID map between the Integer individual ID and the
    ''' String participant ID in opposite directions.
    ''' </summary>
    Function GetIndividualIDByParticipantID(ParticipantID As String) As Integer
    Function GetIndividualParticipantIDByID(ByVal IndividualID As Integer) As String
    Function GetIndividualByParticipantId(ByVal participantId As String) As Individual
    Function GetIndividual(ByVal IndividualID As Integer) As Individual
    Function GetAllMedicalDocumentationPhysician() As System.Collections.Generic.IList(Of Model.MedicalDocumentationPhysician)
    Function GetAllFamiliesWithIDs(ByVal familyIds As System.Collections.Generic.IList(Of Integer)) As System.Collections.Generic.IList(Of Model.Family)
    Function GetAllIndividuals() As System.Collections.Generic.IList(Of Model.Individual)
    ''' <summary>
    ''' DateOfBirth is a non-nullable DateTime here, so every call must supply a date, whereas
    ''' GetSearchResults accepts Nothing for its date of birth.
    ''' </summary>
    Function FindDuplicates(ByVal FirstName As String, ByVal LastName As String, ByVal DateOfBirth As DateTime, ByVal Address As String, ByVal ZipCode As String, ByVal SSN As String) As IList(Of Model.IndividualDuplicateSearchResult)
    ''' <summary>
    ''' ClinicId is a list despite its singular name, and the result is a list of Integer pairs read
    ''' through Item1 and Item2.
    ''' </summary>
    Function GetActiveTelehealthFamiliesPerClinic(ClinicId As System.Collections.Generic.IList(Of Integer)) As System.Collections.Generic.IList(Of System.Tuple(Of Integer, Integer))
    ''' <summary>
    ''' Takes 23 positional parameters, many of them adjacent Booleans and Strings, so argument
    ''' order is easy to break; SearchLocationOption is an Int16, so passing an Integer variable
    ''' needs CShort under Option Strict On.
    ''' </summary>
    Function GetSearchResults(IsParentGuardianSearch As Boolean, IsIndividualSearch As Boolean, IsCaretakerSearch As Boolean, IsProxySearch As Boolean, FirstName As System.String, IsFirstNameExact As Boolean, LastName As System.String, IsLastNameExact As Boolean, MiddleInitial As System.String, DateOfBirth As System.Nullable(Of Date), IsDateOfBirthExact As Boolean, WicCategory As System.String, ParticipantID As System.String, TelephoneNumber As System.String, AliasName As System.String, FamilyWicID As System.String, SSN As System.String, MedicaidNumber As System.String, SearchLocationOption As System.Int16, SearchLocationID As Integer, IsOnlineSearch As Boolean, EBTCardNumber As System.String, ShowActive As Boolean) As System.Collections.Generic.IList(Of Model.FamilySearch_Result)
    ''' <summary>
    ''' IssuanceDay and SelectedClinicID are adjacent Int32 values, so swapping them compiles
    ''' without error.
    ''' </summary>
    Function UpdateFamilyIssuanceDay(FamilyID As System.Int32, IssuanceDay As System.Int32, SelectedClinicID As System.Int32, IsDisconnected As Boolean) As System.Boolean
    Function UpdateFamilyIssuanceFrequency(FamilyID As System.Int32, IssuanceFrequencyID As System.Int32) As System.Boolean
    ''' <summary>
    ''' ClinicId is Integer? and can be passed as Nothing; Mode is a plain String, so no enum limits
    ''' the values a caller may pass.
    ''' </summary>
    Function UpdateOnlineFamilyStatusAndClinic(FamilyID As Integer, IndividualIDs As List(Of Integer), Mode As String, IsClinicDiferrent As Boolean, ClinicId As Integer?) As Boolean
    Function GetAllFormulaGivenAmount() As IList(Of FormulaGivenAmount)
    Function GetIndividualorNothingByParticipantId(ByVal participantId As String) As Individual
    ''' <summary>
    ''' _IsProxy1 is a Boolean that chooses between the two proxies, the same pairing that
    ''' DeleteProxy1 and DeleteProxy2 split into separate members.
    ''' </summary>
    Function GetFamilyProxyActivation(ByVal _FamilyID As Integer, ByVal _IsProxy1 As Boolean) As Model.FamilyProxyActivation
    Function AddFamilyProxyActivation(ByVal _FamilyProxyActivation As Model.FamilyProxyActivation) As Integer
    Function UpdateFamilyProxyActivation(ByVal _FamilyProxyActivation As Model.FamilyProxyActivation) As Boolean
    Function UpdateFamilyProxyInactiveDate(ByVal _FamilyProxyActivationID As Integer, ByVal _InactiveDate As Date) As Boolean
    ''' <summary>
    ''' The audit details come back as a Tuple whose Item1 is a Date and whose Item2 is a String.
    ''' </summary>
    Function GetFamilyAuditDetails(FamilyID As Integer) As Tuple(Of Date, String)
    Function UpdateFamilyAuditFields(ByVal FamilyID As Integer) As Boolean
    ''' <summary>
    ''' Returns a TransferLogVOC instance rather than an Integer key, so a caller that needs the
    ''' saved record works from the returned object.
    ''' </summary>
    Function AddorUpdateTransferLogVOC(ByVal TransferLogVOC As Model.TransferLogVOC) As Model.TransferLogVOC
    Function GetTransferLogVOC(ByVal IndividualID As Integer) As Model.TransferLogVOC
    Function GetTransferLogVOCByID(ByVal ID As Integer) As Model.TransferLogVOC
    Function GetCaseFile(ByVal CaseFileID As Integer) As Model.CaseFile
    Function CreateStaffCaseFile(ByVal ID As Integer) As Model.CaseFile
    Function CreateWICCaseFile(ByVal WICID As String) As Model.CaseFile
    Function GetWICStaff() As System.Collections.Generic.List(Of Model.AppUser)
    ''' <summary>
    ''' CaseFileCreateDate and SelectedStaff are Nullable, so either filter can be passed as
    ''' Nothing.
    ''' </summary>
    Function GetCaseFiles(ByVal CaseFileNumber As String, ByVal CaseFileCreateDate As Nullable(Of Date), ByVal CaseFileStatus As String, ByVal WICID As String, ByVal SelectedStaff As Nullable(Of Integer)) As System.Collections.Generic.List(Of Model.CaseFile)
    Function CloseCaseFile(ByVal CaseFileNumber As String, ByVal CaseFileFinalAssessmentID As Integer, ByVal Comments As String) As Boolean
    Function SaveCaseInvestigation(_CaseInvestigation As Model.CaseInvestigation) As Integer
    Function SaveCaseInvestigator(_CaseInvestigator As Model.CaseInvestigator) As Integer
    Function GetCaseInvestigators(_CaseInvestigationID As Integer) As System.Collections.Generic.List(Of Model.CaseInvestigator)
    ''' <summary>
    ''' DeleteCaseInvestigators and SaveSanctionedIndividuals are Subs, so they give the caller no
    ''' result to check.
    ''' </summary>
    Sub DeleteCaseInvestigators(_CaseInvestigationID As Integer)
    Function SaveCaseSanction(_CaseSanction As Model.CaseSanction) As Integer
    Sub SaveSanctionedIndividuals(_IDs As System.Collections.Generic.List(Of Integer), _CaseSanctionID As Integer)
    Function GetSanctionedIndividualIDs(_CaseSanctionID As Integer) As System.Collections.Generic.List(Of Integer)
    Function GetSanctionedIndividuals(_CaseSanctionID As Integer) As List(Of String)
    ''' <summary>
    ''' SetIndividualDQStatus and RemoveIndividualDQStatus take no arguments, so a caller cannot
    ''' narrow them to particular individuals.
    ''' </summary>
    Sub SetIndividualDQStatus()
    Sub RemoveIndividualDQStatus()
    Function SaveCaseAppeal(_CaseAppeal As Model.CaseAppeal) As Integer
    ''' <summary>
    ''' The telehealth members come in family and individual variants with the same
    ''' TelehealthDataType argument; FamilyID and IndividualID are both plain Integers, so passing
    ''' one where the other belongs still compiles.
    ''' </summary>
    Function GetTelehealthPortalData(FamilyID As Integer, DataType As TelehealthDataType) As TelehealthPortalData
    Function IsTelehealthDataAvailableForFamily(ByVal FamilyID As Integer, DataType As TelehealthDataType) As Boolean
    Function GetTelehealthPortalDocumentResultsForFamily(ByVal FamilyID As Integer, DataType As TelehealthDataType) As List(Of TelehealthDocumentResult)
    Function IsTelehealthDataAvailableForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As Boolean
    Function GetTelehealthPortalDataForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As TelehealthPortalData
    Function GetTelehealthPortalDocumentResultsForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As List(Of TelehealthDocumentResult)
    Function IsTelehealthDocumentsAvailableForFamily(FamilyID As Integer, DataType As TelehealthDataType) As Boolean
    Function IsTelehealthDocumentsAvailableForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As Boolean
    Function GetTelehealthPortalDocument(ByVal TelehealthDocumentID As Integer) As Byte()
    ''' <summary>
    ''' IsTelehealthSignatureAvailable and GetLatestTelehealthSignature take the same FamilyID and
    ''' signature-type list, so a check and the fetch after it use identical arguments.
    ''' </summary>
    Function IsTelehealthSignatureAvailable(ByVal FamilyID As Integer, ByVal SignatureTypes As Generic.List(Of TelehealthSignatureType)) As Boolean
    Function SaveScannedDocument(ScannedDocument As ScannedDocument) As Integer
    Function GetLatestTelehealthSignature(ByVal FamilyID As Integer, ByVal SignatureTypes As Generic.List(Of TelehealthSignatureType)) As TelehealthSignature
    Function SaveCaseFairHearing(_CaseFairHearing As Model.CaseFairHearing) As Integer
    Function SaveCaseFileScannedFileInformation(ScannedDocument As CaseFileToScannedDocument) As Integer
    Function AddOrUpdateDisassociateParticipant(Model As DisassociateParticipant) As Integer
    Function GetAllDisassociateParticipantsByIndividualIDs(Individuals As List(Of Integer)) As List(Of DisassociateParticipant)
    Function SearchDualEnrollments(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult)
    Function SearchDualIndividuals(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult)
    Function SearchDualParticipations(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult)
    Function SearchDualRedemptions(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult)
    Function SearchArbitraryParticipations(SearchFilter As ArbitraryParticipationSearchFilter) As List(Of DualParticipationSearchResult)
    Function GetIndividualsByClinicIDList(ByVal ClinicIDs As List(Of Integer)) As List(Of Model.Individual)
    Function CndsPersonSearch(person As Individual, SSNEnabled As Boolean) As SearchCndsPersonResponse
    Function CndsPersonCreate(person As Individual) As CreateCndsPersonResponse
    Function CndsPersonUpdate(person As Individual) As CreateCndsPersonResponse
    Function CndsPersonLookupById(id As System.String) As CreateCndsPersonResponse
    ''' <summary>
    ''' sourceid and targetid are both Strings, so the compiler does not catch them being passed in
    ''' reverse order.
    ''' </summary>
    Function CndsPersonMerge(sourceid As System.String, targetid As System.String, personid As Integer) As MergeCndsPersonResponse
    Function SaveCndsTxHistory(transaction As CndsTransactionHistory) As Boolean
    Function SendIndividualDataToPhalcon(userName As String, Individuals As List(Of Individual), ClinicID As Integer, IsNewFamily As Boolean) As Boolean
    Function ProcessCndsBatchJob() As Boolean
    Function GetFamilyIDByEBTCardNo(EBTCardNo As String) As Integer
    ''' <summary>
    ''' Returns a Boolean and passes any resulting ID back through the ByRef NewCndsId, so the
    ''' caller supplies a String variable to receive it.
    ''' </summary>
    Function GenerateOrReplaceCndsId(OldCndsId As String, GenerateNewId As Boolean, ByRef NewCndsId As String) As Boolean
    Function ConvertCndsIdToOriginalFormat(CndsId As String) As Boolean
    Function GetStateAgencyIDListByFamilyWICID(FamilyWICIDList As List(Of String)) As List(Of Tuple(Of String, Integer))
    Function GetParticipantInfoFromHis(CndsId As String, FipsCode As String) As Model.His.wicResultResponse
    Function FamilyCommunicationMailMerge(CommunicationQueue As CommunicationQueue, CommunicationTemplate As CommunicationTemplate, SecondaryFirstName As String, SecondaryLastName As String, SecondaryPhoneNumber As String) As String
    ''' <summary>
    ''' Both individual IDs are Integer? and either can be passed as Nothing; DecisionMade is a
    ''' String rather than an enum.
    ''' </summary>
    Function SaveDuplicateIndividualStaffDecision(ByVal SelectedIndividualID As Integer?, ByVal CreatedIndividualID As Integer?, ByVal DecisionMade As String, ByVal WICStaffID As Integer) As Boolean
    ''' <summary>
    ''' Returns a Long, unlike the Integer results of most other Add members, so storing it in an
    ''' Integer needs a narrowing conversion under Option Strict On.
    ''' </summary>
    Function AddorUpdateOtherStateParticipant(otherStateParticipant As OtherStateParticipant) As Long
    Sub DeleteOtherStateparticipations(stateAbbreviationviation As String)
    Function AddDuplicateIndividualLink(Link As DuplicateIndividualLink) As Integer
    Function UnLink(PrimaryIndividualID As Integer, DuplicateIndividualID As Integer) As Boolean
    ''' <summary>
    ''' The list member and the count member that follows take the same IndividualID and
    ''' IsFetchingPrimaryLinks pair, so a count can be requested with exactly the arguments of the
    ''' list call.
    ''' </summary>
    Function GetDuplicateIndividualLinksByIndividualID(IndividualID As Integer, IsFetchingPrimaryLinks As Boolean) As System.Collections.Generic.List(Of Model.DuplicateIndividualLink)
    Function GetDuplicateIndividualLinksWithCndsIdCountByIndividualID(IndividualID As Integer, IsFetchingPrimaryLinks As Boolean) As Integer
    ''' <summary>
    ''' Returns a DuplicateIndividualValidation object rather than a Boolean; its primary and
    ''' duplicate IDs are both Integers, as in UnLink, so their order is not checked by the
    ''' compiler.
    ''' </summary>
    Function CanAddDuplicateIndividualLink(PrimaryIndividualID As Integer, DuplicateIndividualID As Integer) As DuplicateIndividualValidation
    Function DualParticipationBuild() As Boolean
    Function GetChild(ID As Integer) As Child
    Function UpdateChild(Child As Child, familyId As Integer) As Boolean
    Function GetPregnancyOutcome(ChildID As Integer) As PregnancyOutcome
    Sub LinkPregnancyOutcomeForChild(ChildID As Integer, PregnancyoutcomeID As Integer)
    Sub UnlinkPregnancyOutcomeForChild(ChildID As Integer, PregnancyOutcomeID As Integer)
    Function GetChildsByDOB(DateOfBirth As DateTime) As System.Collections.Generic.List(Of Child)
    ''' <summary>
    ''' Each health-condition Add takes a CommentThreadID that may be Nothing and returns an Int32,
    ''' and each has a DeleteAll Sub keyed by the same outcome or pregnancy ID.
    ''' </summary>
    Function AddChildMedicalHealthCondition(PregnancyOutcomeID As System.Int32, HealthConditionID As System.Int32, ByVal CommentThreadID As System.Nullable(Of Integer)) As System.Int32
    Sub DeleteAllChildMedicalHealthConditions(PregnancyOutcomeID As System.Int32)
    Function UpdateWoman(woman As Model.Woman, familyId As Integer) As Boolean
    Function GetWoman(ID As Integer) As Woman
    Function GetWomanByPregnancy(PregnancyID As Integer) As Woman
    ''' <summary>
    ''' ScanDocumentIDs is ByRef in both AddPregnancy and UpdatePregnancy, so the caller's list
    ''' variable can be replaced; UpdatePregnancy is a Sub and returns no value.
    ''' </summary>
    Function AddPregnancy(WomanID As Integer, Pregnancy As Pregnancy, ByRef ScanDocumentIDs As List(Of Integer)) As Integer
    Sub UpdatePregnancy(Pregnancy As Pregnancy, ByRef ScanDocumentIDs As List(Of Integer))
    Sub UpdatePrePregnancyBMI(PregnancyId As Integer, PrePregnancyBMI As Decimal)
    Sub RemovePregnancy(WomanID As Integer, Pregnancy As Pregnancy)
    Function AddPregnancyInducedHealthCondition(PregnancyID As System.Int32, HealthConditionID As System.Int32, ByVal CommentThreadID As System.Nullable(Of Integer)) As System.Int32
    Sub DeleteAllPregnancyInducedHealthConditions(PregnancyID As System.Int32)
    Function AddPregnancyNutritionRelatedHealthCondition(PregnancyID As System.Int32, HealthConditionID As System.Int32, ByVal CommentThreadID As System.Nullable(Of Integer)) As System.Int32
    Sub DeleteAllPregnancyNutritionRelatedHealthConditions(PregnancyID As System.Int32)
    ''' <summary>
    ''' Unlike the health-condition Adds around it, the labor-medication Add takes no
    ''' CommentThreadID.
    ''' </summary>
    Function AddPregnancyLaborMedication(PregnancyID As System.Int32, LaborMedicationID As System.Int32) As System.Int32
    Sub DeleteAllPregnancyLaborMedications(PregnancyID As System.Int32)
    Function AddPregnancyOutcome(PregnancyOutcome As PregnancyOutcome) As Integer
    Sub RemovePregnancyOutcome(PregnancyOutcomeID As Integer)
    Sub LinkPregnancyOutcomeForPregnancy(PregnancyID As Integer, PregnancyOutcomeID As Integer)
    ''' <summary>
    ''' CanBeAutoDYADLinked and UnlinkDyadFromChildHealth are adjacent Booleans, so a positional
    ''' call that swaps them compiles, while the matching Link member takes only the two IDs.
    ''' </summary>
    Sub UnlinkPregnancyOutcomeForPregnancy(PregnancyID As Integer, PregnancyOutcomeID As Integer, CanBeAutoDYADLinked As Boolean, UnlinkDyadFromChildHealth As Boolean)
    ''' <summary>
    ''' WeeksGestation is Integer?, so Nothing can be passed; the weight member after it takes a
    ''' Decimal in grams, as its parameter name states.
    ''' </summary>
    Sub UpdatePregnancyOutcomeGestationalAge(PregnancyOutcomeID As Integer, WeeksGestation As Integer?)
    Sub UpdatePregnancyWeightAtDelivery(PregnancyId As Integer, WeightAtDeliveryInGrams As Decimal)
    Function GetAllPregnancies(WomanID As Integer) As List(Of Pregnancy)
    Function GetAllWomanWithPregnancyOutcomesOnDeliveryDateWithNoChildren(DeliveryDate As DateTime) As List(Of Woman)
    Function GetPregnancyOutcomes(PregnancyID As Integer) As List(Of PregnancyOutcome)
    ''' <summary>
    ''' TransferClinic and TransferFamily take old and new IDs as adjacent Integers, so reversing
    ''' them compiles, plus a CommentThreadID that may be Nothing.
    ''' </summary>
    Function TransferClinic(FamilyID As Integer, OldClinicID As Integer, NewClinicID As Integer, CommentThreadID As Integer?) As Boolean
    Function TransferFamily(IndividualIDs As IList(Of Integer), OldFamilyID As Integer, NewFamilyID As Integer, CommentThreadID As Integer?) As Boolean
    Function GetFamilyTransferClinic(FamilyID As Integer) As TransferLogClinic
    Function SoftDeleteParticipationDuringTransfer(IndividualIDs As IList(Of Integer), ParticipationMonthID As Integer) As Boolean
    Function GetIDFromCndsTransactionHistory(ParticipantID As String) As Integer
    Function GetTelehealthUserList(Criteria As TelehealthUserSearchCriteria) As List(Of TelehealthUser)
    Function UpdateTelehealthUserList(SelectedUserList As System.Collections.Generic.List(Of TelehealthUser)) As Boolean
    Function GetTelehealthFamilyCommMessages(FamilyId As Integer) As List(Of TelehealthCommMessage)
    Function GetTelehealthFamilyCommDocs(FamilyId As Integer) As List(Of TelehealthCommDocument)
    Function GetTelehealthFamilyCommMessage(MessageId As Integer) As TelehealthCommMessage
    Function GetTelehealthFamilyCommDoc(DocumentId As Integer) As TelehealthCommDocument
    Function InsertTelehealthDocumentList(Selected As TelehealthCommDocument, ContentPdf As Byte()) As Boolean
    Function UpdateTelehealthFamilyCommDocument(Document As TelehealthCommDocument) As Boolean
    Function InsertTelehealthFamilyCommDocument(Document As TelehealthCommDocument) As Boolean
    ''' <summary>
    ''' Returns an Integer, while the other telehealth Insert members return Boolean.
    ''' </summary>
    Function InsertTelehealthDocumentContent(Content As TelehealthDocumentContent) As Integer
    Function UpdateTelehealthFamilyCommMessage(Message As TelehealthCommMessage) As Boolean
    Function InsertTelehealthFamilyCommMessage(Message As TelehealthCommMessage) As Boolean
    Function GetTelehealthDocumentContent(DocId As Integer) As TelehealthDocumentContent
    Function IsFamilyInPortalDashboard(ByVal FamilyID As Integer) As Boolean
    ''' <summary>
    ''' Direction is a bare Integer, so no type limits its values; the document and message searches
    ''' take the same clinic list and Direction.
    ''' </summary>
    Function GetTelehealthCommDocByLocation(ClinicIDList As List(Of Integer), Direction As Integer) As System.Collections.Generic.List(Of TelehealthCommSearchResult)
    Function GetTelehealthCommMessageByLocation(ClinicIDList As List(Of Integer), Direction As Integer) As System.Collections.Generic.List(Of TelehealthCommSearchResult)
    Function InsertTelehealthGoogleMeetLink(SelectedLink As TelehealthMeetingLink) As Boolean
    ''' <summary>
    ''' Returns the link as a String, while InsertTelehealthGoogleMeetLink takes a
    ''' TelehealthMeetingLink object.
    ''' </summary>
    Function GetTelehealthGoogleMeetLink(AppointmentID As Integer) As String
End Interface

End Namespace
