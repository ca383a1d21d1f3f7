' Declares the WCF service contract through which clients read and change family, woman, child,
' pregnancy, case file, dual participation, CNDS and telehealth records; it holds signatures only,
' so all behavior sits in whichever class implements it. Every member is marked OperationContract,
' and since none sets IsOneWay, even the Sub operations are request-reply and the caller waits
' until the service answers. Arguments and results travel as Crossroads.Model data types. ByRef
' parameters are sent in both directions, so values the service assigns to them reach the caller
' after the call. Operations whose signatures use the base Individual type list Woman and Child as
' known types so those instances can be serialized in its place.
Imports System.ServiceModel
Imports Crossroads.Model
Imports Crossroads.Model.Lookup

Namespace FamilyDataService
    ''' <summary>
    ''' The contract Namespace becomes the XML namespace of its messages and, with the operation
    ''' name, forms the default SOAP action. ConfigurationName is the name that endpoint entries in
    ''' configuration must use, so changing either breaks existing clients and config files.
    ''' Operation names must stay unique, because WCF rejects two operations sharing a name unless
    ''' each OperationContract sets its own Name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")>
    <ServiceContract([Namespace]:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="FamilyDataService.IFamilyDataService")> _
Public Interface IFamilyDataService

#Region "SPECIAL"
        ''' <summary>
        ''' Takes no arguments, so whatever set of records it works from is chosen entirely on the
        ''' service side; the Boolean is the only result the caller sees.
        ''' </summary>
        <OperationContract()>
        Function DualParticipationBuild() As Boolean

#End Region

#Region "CHILD"

        ''' <summary>
        ''' Returns the Child model for one ID; because the declared type is Child rather than
        ''' Individual, no known-type attributes are needed here.
        ''' </summary>
        <OperationContract()>
        Function GetChild(ID As Integer) As Child

        ''' <summary>
        ''' The family key is passed separately from the Child object; UpdateWoman follows the same
        ''' shape.
        ''' </summary>
        <OperationContract()>
        Function UpdateChild(Child As Child, familyId As Integer) As Boolean

#End Region

#Region "PREGNANCY OUTCOME"
        ''' <summary>
        ''' Looks the outcome up by child ID rather than by outcome ID, and returns a single
        ''' PregnancyOutcome.
        ''' </summary>
        <OperationContract()>
        Function GetPregnancyOutcome(ChildID As Integer) As PregnancyOutcome

        ''' <summary>
        ''' Link and unlink take the same pair of IDs, child then outcome, so a link can be undone
        ''' with the arguments that made it; the pregnancy-side unlink further down takes extra
        ''' flags.
        ''' </summary>
        <OperationContract()>
        Sub LinkPregnancyOutcomeForChild(ChildID As Integer, PregnancyoutcomeID As Integer)

        <OperationContract()>
        Sub UnlinkPregnancyOutcomeForChild(ChildID As Integer, PregnancyOutcomeID As Integer)

#End Region

#Region "GETCHILDSBYDOB"
        ''' <summary>
        ''' Matches on a DateTime, so any time-of-day part the caller sends travels with it; the
        ''' result is a list because several children can share one birth date.
        ''' </summary>
        <OperationContract()>
        Function GetChildsByDOB(DateOfBirth As DateTime) As List(Of Child)


#End Region

#Region "ADDMEDICALHEALTHCONDITION"
        ''' <summary>
        ''' Adds one health condition to a pregnancy outcome. The comment thread is Nullable, so a
        ''' call can carry no thread at all, which is distinct from sending zero. The contract has
        ''' no per-item removal for these, so changing the set means
        ''' DeleteAllChildMedicalHealthConditions followed by one Add per remaining condition.
        ''' </summary>
        <OperationContract()>
        Function AddChildMedicalHealthCondition(PregnancyOutcomeID As Integer, HealthConditionID As Integer, CommentThreadID As Integer?) As Integer
        ''' <summary>
        ''' Clears every condition for the outcome ID in one call and returns nothing.
        ''' </summary>
        <OperationContract()>
        Sub DeleteAllChildMedicalHealthConditions(PregnancyOutcomeID As Integer)

#End Region

#Region "WOMAN"

        <OperationContract()>
        Function UpdateWoman(woman As Woman, familyId As Integer) As Boolean

        <OperationContract()>
        Function GetWoman(ID As Integer) As Woman

        ''' <summary>
        ''' Resolves the woman from a pregnancy ID, the reverse direction of GetAllPregnancies,
        ''' which goes from a woman ID to her pregnancies.
        ''' </summary>
        <OperationContract()>
        Function GetWomanByPregnancy(PregnancyID As Integer) As Woman

        ''' <summary>
        ''' ScanDocumentIDs is ByRef, so the list goes out with the request and the service's
        ''' version comes back in the reply; the caller must read the list after the call rather
        ''' than rely on its own copy. UpdatePregnancy passes the list the same way.
        ''' </summary>
        <OperationContract()>
        Function AddPregnancy(WomanID As Integer, Pregnancy As Pregnancy, ByRef ScanDocumentIDs As List(Of Integer)) As Integer

        <OperationContract()>
        Sub UpdatePregnancy(Pregnancy As Pregnancy, ByRef ScanDocumentIDs As List(Of Integer))

        ''' <summary>
        ''' Changes only the BMI figure of one pregnancy, sent as a Decimal, without sending the
        ''' whole Pregnancy object.
        ''' </summary>
        <OperationContract()>
        Sub UpdatePrePregnancyBMI(PregnancyId As Integer, PrePregnancyBMI As Decimal)

        ''' <summary>
        ''' Takes both the woman ID and the Pregnancy object, unlike RemovePregnancyOutcome, which
        ''' needs only the outcome ID.
        ''' </summary>
        <OperationContract()>
        Sub RemovePregnancy(WomanID As Integer, Pregnancy As Pregnancy)

        ''' <summary>
        ''' Pregnancy-level conditions come in two separate sets, induced and nutrition-related,
        ''' each with its own Add and DeleteAll pair and no single-item delete. Labor medications
        ''' below follow the same pair pattern but carry no comment thread.
        ''' </summary>
        <OperationContract()>
        Function AddPregnancyInducedHealthCondition(PregnancyID As Integer, HealthConditionID As Integer, CommentThreadID As Integer?) As Integer

        <OperationContract()>
        Sub DeleteAllPregnancyInducedHealthConditions(PregnancyID As Integer)

        <OperationContract()>
        Function AddPregnancyNutritionRelatedHealthCondition(PregnancyID As Integer, HealthConditionID As Integer, CommentThreadID As Integer?) As Integer

        <OperationContract()>
        Sub DeleteAllPregnancyNutritionRelatedHealthConditions(PregnancyID As Integer)

        <OperationContract()>
        Function AddPregnancyLaborMedication(PregnancyID As Integer, LaborMedicationID As Integer) As Integer

        <OperationContract()>
        Sub DeleteAllPregnancyLaborMedications(PregnancyID As Integer)

        ''' <summary>
        ''' Adds an outcome from the object alone and returns an Integer; linking an outcome to a
        ''' pregnancy or a child is offered as separate Link operations.
        ''' </summary>
        <OperationContract()>
        Function AddPregnancyOutcome(PregnancyOutcome As PregnancyOutcome) As Integer

        <OperationContract()>
        Sub RemovePregnancyOutcome(PregnancyOutcomeID As Integer)

        <OperationContract()>
        Sub LinkPregnancyOutcomeForPregnancy(PregnancyID As Integer, PregnancyOutcomeID As Integer)

        ''' <summary>
        ''' Unlike the matching Link call, unlinking from a pregnancy takes two extra Booleans,
        ''' CanBeAutoDYADLinked and UnlinkDyadFromChildHealth, so every caller must choose both
        ''' flags on each unlink.
        ''' </summary>
        <OperationContract()>
        Sub UnlinkPregnancyOutcomeForPregnancy(PregnancyID As Integer, PregnancyOutcomeID As Integer, CanBeAutoDYADLinked As Boolean, UnlinkDyadFromChildHealth As Boolean)

        ''' <summary>
        ''' WeeksGestation is Nullable, so the call can carry no value at all, which is distinct
        ''' from sending zero.
        ''' </summary>
        <OperationContract()>
        Sub UpdatePregnancyOutcomeGestationalAge(PregnancyOutcomeID As Integer, WeeksGestation As Integer?)

        ''' <summary>
        ''' The weight is passed in grams as a Decimal, so a caller holding any other unit must
        ''' convert before the call.
        ''' </summary>
        <OperationContract()>
        Sub UpdatePregnancyWeightAtDelivery(PregnancyId As Integer, WeightAtDeliveryInGrams As Decimal)


        <OperationContract()>
        Function GetAllPregnancies(WomanID As Integer) As List(Of Pregnancy)

        <OperationContract()>
        Function GetAllWomanWithPregnancyOutcomesOnDeliveryDateWithNoChildren(DeliveryDate As DateTime) As List(Of Woman)

        <OperationContract()>
        Function GetPregnancyOutcomes(PregnancyID As Integer) As List(Of PregnancyOutcome)


#End Region

#Region "FAMILY"

        ''' <summary>
        ''' Both the old and the new clinic IDs are sent, so the service receives the expected
        ''' current clinic along with the target; the comment thread is optional.
        ''' </summary>
        <OperationContract()>
        Function TransferClinic(FamilyID As Integer, OldClinicID As Integer, NewClinicID As Integer, CommentThreadID As Integer?) As Boolean

        ''' <summary>
        ''' IndividualIDs selects which members move between the old and new family, so a transfer
        ''' need not cover the whole family.
        ''' </summary>
        <OperationContract()>
        Function TransferFamily(IndividualIDs As List(Of Integer), OldFamilyID As Integer, NewFamilyID As Integer, CommentThreadID As Integer?) As Boolean

        <OperationContract()>
        Function GetFamilyTransferClinic(FamilyID As Integer) As TransferLogClinic

        ''' <summary>
        ''' Takes one ParticipationMonthID per call alongside the list of individuals.
        ''' </summary>
        <OperationContract()>
        Function SoftDeleteParticipationDuringTransfer(IndividualIDs As List(Of Integer), ParticipationMonthID As Integer) As Boolean

        ''' <summary>
        ''' DataEncode and DataDecode form a String-to-Byte() pair and back; the contract itself
        ''' fixes no byte format, so bytes from one are meant for the other.
        ''' </summary>
        <OperationContract()>
        Function DataEncode(EncodeMe As String) As Byte()

        <OperationContract()>
        Function DataDecode(DecodeMe As Byte()) As String

        <OperationContract()>
        Function GetFamilyHeaderDetails(FamilyID As Integer) As FamilyHeaderDetails

        ''' <summary>
        ''' The timestamp getters return DateTime, a value type, so the reply always holds a date
        ''' and cannot be Nothing. Separate getters for family, child, woman and individuals let
        ''' each timestamp be read without loading the full record.
        ''' </summary>
        <OperationContract()>
        Function GetFamilyTimeStamp(FamilyID As Integer) As DateTime

        <OperationContract()>
        Function GetChildTimeStamp(ChildID As Integer) As DateTime

        <OperationContract()>
        Function GetWomanTimeStamp(WomanID As Integer) As DateTime

        <OperationContract()>
        Function GetFamily(FamilyID As Integer) As Family

        <OperationContract()>
        Function GetMultipleFamilies(FamilyIDs As List(Of Integer)) As List(Of Family)

        ''' <summary>
        ''' FamilyID is typed String here, unlike the Integer family keys used elsewhere in the
        ''' contract, and is sent together with the name parts.
        ''' </summary>
        <OperationContract()>
        Function LookupFamilies(FamilyID As String, FirstName As String, LastName As String) As List(Of Family)

        <OperationContract()>
        Function LookupWICStaff(Username As String, FirstName As String, LastName As String) As List(Of AppUser)

        ''' <summary>
        ''' The String WICID and the Integer family key are different types: GetFamilyIDByWicID goes
        ''' from the first to the second, and GetFamilyWICID goes the other way.
        ''' </summary>
        <OperationContract()>
        Function GetFamilyByWICID(WICID As String) As Family

        <OperationContract()>
        Function GetParentGuardian1FullName(FamilyID As Integer) As String

        <OperationContract()>
        Function GetFamilyWICID(FamilyID As Integer) As String

        <OperationContract()>
        Function GetFamilyIDByWicID(wicID As String) As Integer


        <OperationContract()>
        Function GetFamilyByAppUserID(AppUserID As Integer) As Family

        ''' <summary>
        ''' Returns a Boolean and fills AppUserName through ByRef, so the name can only be read once
        ''' the call has returned.
        ''' </summary>
        <OperationContract()>
        Function IsFamilyAssociatedWithAppUser(FamilyID As Integer, ByRef AppUserName As String) As Boolean

        <OperationContract()>
        Function GetFamilyByIndividualId(IndividualId As Integer) As Family

        <OperationContract()>
        Function GetParentGuardianCareTaker(PGCID As Integer) As ParentGuardianCareTaker

        <OperationContract()>
        Function GetAddress(AddressID As Integer) As Address

        ''' <summary>
        ''' IsMailingAddress selects which of the two address kinds is returned; adding and deleting
        ''' those kinds are separate operations for physical and mailing addresses.
        ''' </summary>
        <OperationContract()>
        Function GetCurrentAddress(FamilyID As Integer, IsMailingAddress As Boolean) As Address

        <OperationContract()>
        Function GetProxy(ProxyID As Integer) As Proxy

        <OperationContract()>
        Function GetTelephone(PhoneID As Integer) As Phone

        <OperationContract()>
        Function GetIndividualsTimeStamp(FamilyID As Integer) As DateTime

        <OperationContract()>
        Function GetIndividuals(FamilyID As Integer) As List(Of Individual)

        <OperationContract()>
        Function GetIndividualFullName(IndividualID As Integer) As String

        ''' <summary>
        ''' The three enrollee counts take Month and Year as separate Integers at state agency,
        ''' local agency and clinic level; the contract puts no range on either value.
        ''' </summary>
        <OperationContract()>
        Function GetEnrolleeCountByStateAgencyAndMonth(StateAgencyID As Integer, Month As Integer, Year As Integer) As Integer

        <OperationContract()>
        Function GetEnrolleeCountByLocalAgencyAndMonth(LocalAgencyID As Integer, Month As Integer, Year As Integer) As Integer

        <OperationContract()>
        Function GetEnrolleeCountByClinicAndMonth(ClinicID As Integer, Month As Integer, Year As Integer) As Integer

        <OperationContract()>
        Function GetSurveyDistributionList(SampleLevel As String, SampleLevelLocationID As Integer) As List(Of SurveyDistributionList)

        ''' <summary>
        ''' Creates a family from one Family object and hands values back through seven ByRef
        ''' parameters: the WicID string, the two parent guardian IDs, the caretaker ID, the two
        ''' proxy IDs and a telephone ID list. WCF returns ByRef values in the reply, so callers
        ''' must read them from their variables after the call; the Integer result is separate from
        ''' all of these.
        ''' </summary>
        <OperationContract()>
        Function CreateFamily(FamilyObj As Family, ByRef WicID As String, ByRef ParentGuardian1ID As Integer, ByRef ParentGuardian2ID As Integer, ByRef CareTakerID As Integer, ByRef Proxy1ID As Integer, ByRef Proxy2ID As Integer, ByRef TelephoneIDs As List(Of Integer)) As Integer

        ''' <summary>
        ''' The Phalcon variants take their own PhalconFamilyData type instead of Family; create
        ''' returns a PhalconNewFamilyDataResponse, while the update below returns only a Boolean.
        ''' </summary>
        <OperationContract()>
        Function CreateFamilyFromPhalcon(FamilyData As PhalconFamilyData) As PhalconNewFamilyDataResponse

        <OperationContract()>
        Function GetUniqueFamilyID(ClinicID As Integer) As String

        ''' <summary>
        ''' UpdatePhoneNumbers is a per-call switch sent with the Family; telephones can also be
        ''' changed on their own through UpdateTelephones.
        ''' </summary>
        <OperationContract()>
        Function UpdateFamily(FamilyObj As Family, UpdatePhoneNumbers As Boolean) As Boolean

        <OperationContract()>
        Function UpdateFamilyFromPhalcon(FamilyData As PhalconFamilyData) As Boolean

        ''' <summary>
        ''' AddChild and AddWoman return an Integer and also fill ParticipantID through ByRef,
        ''' giving the caller a String identifier alongside the numeric one.
        ''' </summary>
        <OperationContract()>
        Function AddChild(FamilyID As Integer, Child As Child, ByRef ParticipantID As String) As Integer

        <OperationContract()>
        Function AddWoman(FamilyID As Integer, Woman As Woman, ByRef ParticipantID As String) As Integer

        ''' <summary>
        ''' Batch form of the add calls: a list of NewApplicant goes out and a list of
        ''' NewApplicantResponse comes back in one round trip.
        ''' </summary>
        <OperationContract()>
        Function AddIndividualsWithApplication(NewApplicants As List(Of NewApplicant)) As List(Of NewApplicantResponse)

        <OperationContract()>
        Function AddParentGaurdian2(FamilyID As Integer, ParentGuardian2 As ParentGuardianCareTaker) As Integer

        <OperationContract()>
        Function AddCareTaker(FamilyID As Integer, CareTaker As ParentGuardianCareTaker) As Integer

        <OperationContract()>
        Function AddPhysicalAddress(FamilyID As Integer, Address As Address) As Integer

        <OperationContract()>
        Function AddMailingAddress(FamilyID As Integer, Address As Address) As Integer

        ''' <summary>
        ''' A single add-or-update entry point for a telephone, whereas addresses have separate Add
        ''' and Update calls.
        ''' </summary>
        <OperationContract()>
        Function AddOrUpdateTelephone(FamilyID As Integer, Telephone As Phone) As Integer

        <OperationContract()>
        Function UpdateFamilyDetailsOnSaveNewParticipants(FamilyID As Integer) As Boolean

        ''' <summary>
        ''' Every basic-information field is a separate positional parameter, so each call must
        ''' supply all of them, including the Nullable CommentThreadID. Adding a field means
        ''' changing this signature and regenerating client proxies.
        ''' </summary>
        <OperationContract()>
        Function UpdateBasicInfo(FamilyID As Integer, WicId As String, HomelessStatus As HomelessStatus, MigrantStatus As MigrantStatus, MilitaryStatus As MilitaryStatus, EmailAddress As String, IsConfidentiality As Boolean,
                                       LanguageRead As LanguageRead, LanguageSpoken As LanguageSpoken, IsInterpreterNeeded As Boolean, IsSignLanguageInterpreterNeeded As Boolean,
                                       VoterRegistration As VoterRegistration, ResidenceProof As ResidenceProof, IsFoster As Boolean, IsProxyRefused As Boolean, CommentThreadID As Integer?,
                                       PreferredMethodOfContact As PreferredMethodOfContact) As Boolean

        <OperationContract()>
        Function UpdateParentGuardian(ParentGuardianObj As ParentGuardianCareTaker) As Boolean

        <OperationContract()>
        Function UpdateAddress(FamilyID As Integer, IsMailingAddress As Boolean, Address As Address) As Integer

        ''' <summary>
        ''' PrimaryTelephoneIndex is an Integer position rather than a phone ID, and TelephoneIDs is
        ''' ByRef, so the IDs come back in the reply; UpdatePrimaryTelephone instead picks the
        ''' primary by PhoneID.
        ''' </summary>
        <OperationContract()>
        Function UpdateTelephones(FamilyID As Integer, Telephones As List(Of Phone), PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As List(Of Integer)) As Boolean

        <OperationContract()>
        Function UpdatePrimaryTelephone(FamilyID As Integer, PhoneID As Integer) As Boolean

        <OperationContract()>
        Function UpdateProxy(ProxyObj As Proxy) As Boolean

        ''' <summary>
        ''' Deletes are split per slot: second parent guardian, caretaker, each address kind, each
        ''' proxy, and telephones singly or by list.
        ''' </summary>
        <OperationContract()>
        Function DeleteParentGuardian2(FamilyID As Integer) As Boolean

        <OperationContract()>
        Function DeleteCareTaker(FamilyID As Integer) As Boolean

        <OperationContract()>
        Function DeletePhysicalAddress(FamilyID As Integer) As Boolean

        <OperationContract()>
        Function DeleteMailingAddress(FamilyID As Integer) As Boolean

        <OperationContract()>
        Function DeleteTelephone(FamilyID As Integer, PhoneID As Integer) As Boolean

        <OperationContract()>
        Function DeleteTelephones(FamilyID As Integer, PhoneIDs As List(Of Integer)) As Boolean

        <OperationContract()>
        Function DeleteProxy1(FamilyID As Integer) As Boolean

        <OperationContract()>
        Function DeleteProxy2(FamilyID As Integer) As Boolean

        <OperationContract()>
        Function DeleteFamily(FamilyID As Integer) As Boolean

        ''' <summary>
        ''' These two calls convert between the Integer individual key and the String participant
        ''' ID, one in each direction.
        ''' </summary>
        <OperationContract()>
        Function GetIndividualIDByParticipantID(ParticipantID As String) As Integer

        <OperationContract()>
        Function GetIndividualParticipantIDByID(IndividualID As Integer) As String

        ''' <summary>
        ''' The declared return type is Individual, so Woman and Child are listed as known types;
        ''' without them the serializer rejects instances of those types. Any other type returned in
        ''' place of Individual needs its own ServiceKnownType on each such operation.
        ''' </summary>
        <OperationContract>
        <ServiceKnownType(GetType(Woman))>
        <ServiceKnownType(GetType(Child))>
        Function GetIndividualByParticipantId(participantId As String) As Individual

        <OperationContract>
        <ServiceKnownType(GetType(Woman))>
        <ServiceKnownType(GetType(Child))>
        Function GetIndividual(IndividualID As Integer) As Individual

        <OperationContract()>
        Function GetAllMedicalDocumentationPhysician() As List(Of MedicalDocumentationPhysician)

        <OperationContract()>
        Function GetAllFamiliesWithIDs(familyIds As List(Of Integer)) As List(Of Family)

        <OperationContract()>
        Function GetAllIndividuals() As List(Of Individual)

        ''' <summary>
        ''' All identifying values, including SSN, are plain strings beside a DateTime, and the
        ''' result type IndividualDuplicateSearchResult is separate from Individual.
        ''' </summary>
        <OperationContract()>
        Function FindDuplicates(FirstName As String, LastName As String, DateOfBirth As DateTime, Address As String, ZipCode As String, SSN As String) As List(Of IndividualDuplicateSearchResult)

        ''' <summary>
        ''' Takes an IList of clinic IDs and returns pairs of two Integers; Tuple carries no field
        ''' names, so the meaning of Item1 and Item2 is set by the implementation.
        ''' </summary>
        <OperationContract()>
        Function GetActiveTelehealthFamiliesPerClinic(ClinicId As IList(Of Integer)) As IList(Of Tuple(Of Integer, Integer))

        ''' <summary>
        ''' Every criterion is positional, so the order of the many String and Boolean arguments
        ''' matters. DateOfBirth is Nullable so a search can omit it, and each Is...Exact flag
        ''' follows the field it goes with.
        ''' </summary>
        <OperationContract()>
        Function GetSearchResults(IsParentGuardianSearch As Boolean, IsIndividualSearch As Boolean, IsCaretakerSearch As Boolean, IsProxySearch As Boolean, FirstName As String, IsFirstNameExact As Boolean, LastName As String, IsLastNameExact As Boolean, MiddleInitial As String, DateOfBirth As Nullable(Of DateTime), IsDateOfBirthExact As Boolean, WicCategory As String, ParticipantID As String, TelephoneNumber As String, AliasName As String, FamilyWicID As String, SSN As String, MedicaidNumber As String, SearchLocationOption As Short, SearchLocationID As Integer, IsOnlineSearch As Boolean, EBTCardNumber As String, ShowActive As Boolean) As List(Of FamilySearch_Result)

        ''' <summary>
        ''' The issuance day is a plain Integer with no range set by the contract, and it travels
        ''' with the selected clinic and the IsDisconnected flag.
        ''' </summary>
        <OperationContract()>
        Function UpdateFamilyIssuanceDay(FamilyID As Integer, IssuanceDay As Integer, SelectedClinicID As Integer, IsDisconnected As Boolean) As Boolean

        <OperationContract()>
        Function UpdateFamilyIssuanceFrequency(FamilyID As Integer, IssuanceFrequencyID As Integer) As Boolean

        ''' <summary>
        ''' Mode is a free String and ClinicId is Nullable, so a call can carry no clinic, with
        ''' IsClinicDiferrent passed alongside.
        ''' </summary>
        <OperationContract()>
        Function UpdateOnlineFamilyStatusAndClinic(FamilyID As Integer, IndividualIDs As List(Of Integer), Mode As String, IsClinicDiferrent As Boolean, ClinicId As Integer?) As Boolean

        <OperationContract()>
        Function GetAllFormulaGivenAmount() As List(Of FormulaGivenAmount)

        <OperationContract()>
        <ServiceKnownType(GetType(Woman))>
        <ServiceKnownType(GetType(Child))>
        Function GetIndividualorNothingByParticipantId(participantId As String) As Individual

        ''' <summary>
        ''' The _IsProxy1 Boolean selects between proxy 1 and proxy 2, so only two proxy slots can
        ''' be addressed.
        ''' </summary>
        <OperationContract()>
        Function GetFamilyProxyActivation(_FamilyID As Integer, _IsProxy1 As Boolean) As FamilyProxyActivation

        <OperationContract()>
        Function AddFamilyProxyActivation(_FamilyProxyActivation As FamilyProxyActivation) As Integer

        <OperationContract()>
        Function UpdateFamilyProxyActivation(_FamilyProxyActivation As FamilyProxyActivation) As Boolean

        <OperationContract()>
        Function UpdateFamilyProxyInactiveDate(_FamilyProxyActivationID As Integer, _InactiveDate As Date) As Boolean

        ''' <summary>
        ''' Returns a Tuple of a DateTime and a String with no field names; UpdateFamilyAuditFields
        ''' takes only the family ID, so the values it writes come from the service side.
        ''' </summary>
        <OperationContract()>
        Function GetFamilyAuditDetails(FamilyID As Integer) As Tuple(Of DateTime, String)

        <OperationContract()>
        Function UpdateFamilyAuditFields(FamilyID As Integer) As Boolean

        ''' <summary>
        ''' Returns a TransferLogVOC rather than an ID, so the caller gets the saved object back
        ''' from the same call.
        ''' </summary>
        <OperationContract()>
        Function AddorUpdateTransferLogVOC(TransferLogVOC As TransferLogVOC) As TransferLogVOC

        <OperationContract()>
        Function GetTransferLogVOC(IndividualID As Integer) As TransferLogVOC

        <OperationContract()>
        Function GetTransferLogVOCByID(ID As Integer) As TransferLogVOC

        <OperationContract()>
        Function GetCaseFile(CaseFileID As Integer) As CaseFile

        ''' <summary>
        ''' Staff case files are created from an Integer ID and WIC case files from a String WICID,
        ''' and both return a CaseFile.
        ''' </summary>
        <OperationContract()>
        Function CreateStaffCaseFile(ID As Integer) As CaseFile

        <OperationContract()>
        Function CreateWICCaseFile(WICID As String) As CaseFile
#End Region


#Region "CaseFiles and ScannedDocuments"

        <OperationContract()>
        Function GetWICStaff() As List(Of AppUser)

        ''' <summary>
        ''' CaseFileCreateDate and SelectedStaff are Nullable, so either filter can be left out; the
        ''' String filters have no such marker in the contract.
        ''' </summary>
        <OperationContract()>
        Function GetCaseFiles(CaseFileNumber As String, CaseFileCreateDate As Date?, CaseFileStatus As String, WICID As String, SelectedStaff As Integer?) As List(Of CaseFile)

        <OperationContract()>
        Function CloseCaseFile(CaseFileNumber As String, CaseFileFinalAssessmentID As Integer, Comments As String) As Boolean

        <OperationContract()>
        Function SaveCaseInvestigation(_CaseInvestigation As CaseInvestigation) As Integer

        <OperationContract()>
        Function SaveCaseInvestigator(_CaseInvestigator As CaseInvestigator) As Integer

        <OperationContract()>
        Function GetCaseInvestigators(_CaseInvestigationID As Integer) As List(Of CaseInvestigator)

        <OperationContract()>
        Sub DeleteCaseInvestigators(_CaseInvestigationID As Integer)

        <OperationContract()>
        Function SaveCaseSanction(_CaseSanction As CaseSanction) As Integer

        ''' <summary>
        ''' SaveSanctionedIndividuals takes IDs and returns nothing, while the two getters below
        ''' return the same sanction's individuals as IDs and as strings.
        ''' </summary>
        <OperationContract()>
        Sub SaveSanctionedIndividuals(_IDs As List(Of Integer), _CaseSanctionID As Integer)

        <OperationContract()>
        Function GetSanctionedIndividualIDs(_CaseSanctionID As Integer) As List(Of Integer)

        <OperationContract()>
        Function GetSanctionedIndividuals(_CaseSanctionID As Integer) As List(Of String)

        ''' <summary>
        ''' Both DQ status operations take no arguments, so which individuals they touch is decided
        ''' on the service side.
        ''' </summary>
        <OperationContract()>
        Sub SetIndividualDQStatus()

        <OperationContract()>
        Sub RemoveIndividualDQStatus()

        <OperationContract()>
        Function SaveCaseAppeal(_CaseAppeal As CaseAppeal) As Integer

        <OperationContract()>
        Function SaveCaseFairHearing(_CaseFairHearing As CaseFairHearing) As Integer

        <OperationContract()>
        Function SaveCaseFileScannedFileInformation(ScannedDocument As CaseFileToScannedDocument) As Integer

#End Region


#Region "Dual Participation"

        ''' <summary>
        ''' Returns an Integer whether it adds or updates; the lookup below takes a whole list of
        ''' individual IDs in one call.
        ''' </summary>
        <OperationContract()>
        Function AddOrUpdateDisassociateParticipant(Model As DisassociateParticipant) As Integer

        <OperationContract()>
        Function GetAllDisassociateParticipantsByIndividualIDs(Individuals As List(Of Integer)) As List(Of DisassociateParticipant)

        ''' <summary>
        ''' The dual searches share one filter type and one result type, so a field added to
        ''' DualParticipationSearchFilter reaches all of them; SearchArbitraryParticipations has its
        ''' own filter but returns the same results.
        ''' </summary>
        <OperationContract()>
        Function SearchDualEnrollments(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult)

        <OperationContract()>
        Function SearchDualIndividuals(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult)

        <OperationContract()>
        Function SearchDualParticipations(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult)

        <OperationContract()>
        Function SearchArbitraryParticipations(SearchFilter As ArbitraryParticipationSearchFilter) As List(Of DualParticipationSearchResult)


        <OperationContract()>
        Function SearchDualRedemptions(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult)
#End Region

#Region "CNDS"
        <OperationContract()>
        Function GetIndividualsByClinicIDList(ClinicIDs As List(Of Integer)) As List(Of Individual)

        ''' <summary>
        ''' The CNDS person calls take an Individual argument, so Woman and Child are listed as
        ''' known types for the input as well as for results; SSNEnabled is passed with each search.
        ''' </summary>
        <OperationContract()>
        <ServiceKnownType(GetType(Woman))>
        <ServiceKnownType(GetType(Child))>
        Function CndsPersonSearch(person As Individual, SSNEnabled As Boolean) As SearchCndsPersonResponse

        <OperationContract()>
        <ServiceKnownType(GetType(Woman))>
        <ServiceKnownType(GetType(Child))>
        Function CndsPersonCreate(person As Individual) As CreateCndsPersonResponse

        <OperationContract()>
        <ServiceKnownType(GetType(Woman))>
        <ServiceKnownType(GetType(Child))>
        Function CndsPersonUpdate(person As Individual) As CreateCndsPersonResponse

        <OperationContract()>
        Function CndsPersonLookupById(id As String) As CreateCndsPersonResponse

        ''' <summary>
        ''' Merge takes two String IDs and an Integer person key.
        ''' </summary>
        <OperationContract()>
        Function CndsPersonMerge(sourceid As String, targetid As String, personid As Integer) As MergeCndsPersonResponse

        <OperationContract()>
        Function SaveCndsTxHistory(transaction As CndsTransactionHistory) As Boolean

        <OperationContract()>
        Function SendIndividualDataToPhalcon(userName As String, Individuals As List(Of Individual), ClinicID As Integer, IsNewFamily As Boolean) As Boolean

        <OperationContract()>
        Function ProcessCndsBatchJob() As Boolean

        <OperationContract()>
        Function GetFamilyIDByEBTCardNo(EBTCardNo As String) As Integer

        ''' <summary>
        ''' Returns a Boolean and sets NewCndsId through ByRef, with GenerateNewId sent beside
        ''' OldCndsId on every call.
        ''' </summary>
        <OperationContract()>
        Function GenerateOrReplaceCndsId(OldCndsId As String, GenerateNewId As Boolean, ByRef NewCndsId As String) As Boolean

        <OperationContract()>
        Function ConvertCndsIdToOriginalFormat(CndsId As String) As Boolean

        <OperationContract()>
        Function GetStateAgencyIDListByFamilyWICID(FamilyWICIDList As List(Of String)) As List(Of Tuple(Of String, Integer))

        ''' <summary>
        ''' Returns His.wicResultResponse, a type from the His namespace rather than from
        ''' Crossroads.Model.
        ''' </summary>
        <OperationContract()>
        Function GetParticipantInfoFromHis(CndsId As String, FipsCode As String) As His.wicResultResponse

#End Region

        ''' <summary>
        ''' Returns the merged text as one String, with the secondary contact's name and phone
        ''' passed separately from the queue item and template.
        ''' </summary>
        <OperationContract()>
        Function FamilyCommunicationMailMerge(CommunicationQueue As CommunicationQueue, CommunicationTemplate As CommunicationTemplate, SecondaryFirstName As String, SecondaryLastName As String, SecondaryPhoneNumber As String) As String

        ''' <summary>
        ''' Both individual IDs are Nullable, so a decision can be recorded with either one absent,
        ''' while WICStaffID is always required.
        ''' </summary>
        <OperationContract()>
        Function SaveDuplicateIndividualStaffDecision(SelectedIndividualID As Integer?, CreatedIndividualID As Integer?, DecisionMade As String, WICStaffID As Integer) As Boolean

        ''' <summary>
        ''' Returns Long, the only operation in the contract with a 64-bit result.
        ''' </summary>
        <OperationContract>
        Function AddorUpdateOtherStateParticipant(otherStateParticipant As OtherStateParticipant) As Long

        <OperationContract>
        Sub DeleteOtherStateparticipations(stateAbbreviationviation As String)

        ''' <summary>
        ''' ServiceKnownType covers every parameter and the result of the operation, so the link
        ''' object may carry Woman or Child instances; UnLink below takes the same primary and
        ''' duplicate ID pair as plain Integers.
        ''' </summary>
        <OperationContract()>
        <ServiceKnownType(GetType(Woman))>
        <ServiceKnownType(GetType(Child))>
        Function AddDuplicateIndividualLink(Link As DuplicateIndividualLink) As Integer

        <OperationContract()>
        Function UnLink(PrimaryIndividualID As Integer, DuplicateIndividualID As Integer) As Boolean

        ''' <summary>
        ''' IsFetchingPrimaryLinks switches per call between the two link directions for the given
        ''' individual; the count variant below takes the same pair.
        ''' </summary>
        <OperationContract()>
        Function GetDuplicateIndividualLinksByIndividualID(IndividualID As Integer, IsFetchingPrimaryLinks As Boolean) As List(Of DuplicateIndividualLink)

        <OperationContract>
        Function GetDuplicateIndividualLinksWithCndsIdCountByIndividualID(IndividualID As Integer, IsFetchingPrimaryLinks As Boolean) As Integer

        <OperationContract>
        <ServiceKnownType(GetType(Woman))>
        <ServiceKnownType(GetType(Child))>
        Function CanAddDuplicateIndividualLink(PrimaryIndividualID As Integer, DuplicateIndividualID As Integer) As DuplicateIndividualValidation

        <OperationContract()>
        Function GetIDFromCndsTransactionHistory(ParticipantID As String) As Integer

        ''' <summary>
        ''' Telehealth data and documents come in family and individual variants keyed by a
        ''' TelehealthDataType, and each Get has a Boolean Is...Available companion so a caller can
        ''' test before fetching.
        ''' </summary>
        <OperationContract()>
        Function GetTelehealthPortalData(FamilyID As Integer, DataType As TelehealthDataType) As TelehealthPortalData

        <OperationContract()>
        Function IsTelehealthDataAvailableForFamily(FamilyID As Integer, DataType As TelehealthDataType) As Boolean

        <OperationContract()>
        Function GetTelehealthPortalDocumentResultsForFamily(FamilyID As Integer, DataType As TelehealthDataType) As List(Of TelehealthDocumentResult)

        <OperationContract()>
        Function GetTelehealthPortalDocumentResultsForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As List(Of TelehealthDocumentResult)

        <OperationContract()>
        Function IsTelehealthDocumentsAvailableForFamily(FamilyID As Integer, DataType As TelehealthDataType) As Boolean

        <OperationContract()>
        Function IsTelehealthDocumentsAvailableForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As Boolean

        ''' <summary>
        ''' Returns the document as raw Byte(), so large documents count against the binding's
        ''' message size limits; InsertTelehealthDocumentList sends PDF bytes the other way under
        ''' the same limits.
        ''' </summary>
        <OperationContract()>
        Function GetTelehealthPortalDocument(TelehealthDocumentID As Integer) As Byte()

        <OperationContract()>
        Function IsTelehealthDataAvailableForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As Boolean

        <OperationContract()>
        Function GetTelehealthPortalDataForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As TelehealthPortalData

        <OperationContract()>
        Function SaveScannedDocument(ScannedDocument As ScannedDocument) As Integer

        ''' <summary>
        ''' The signature calls take a list of TelehealthSignatureType, so one call covers several
        ''' types.
        ''' </summary>
        <OperationContract()>
        Function IsTelehealthSignatureAvailable(FamilyID As Integer, SignatureTypes As List(Of TelehealthSignatureType)) As Boolean

        <OperationContract()>
        Function GetLatestTelehealthSignature(FamilyID As Integer, SignatureTypes As List(Of TelehealthSignatureType)) As TelehealthSignature

        ''' <summary>
        ''' Messages and documents each have list-by-family, get-by-ID, insert and update calls;
        ''' those inserts return Boolean, while InsertTelehealthDocumentContent returns an Integer.
        ''' </summary>
        <OperationContract()>
        Function GetTelehealthFamilyCommMessages(FamilyId As Integer) As List(Of TelehealthCommMessage)

        <OperationContract()>
        Function GetTelehealthFamilyCommDocs(FamilyId As Integer) As List(Of TelehealthCommDocument)

        <OperationContract()>
        Function GetTelehealthFamilyCommMessage(MessageId As Integer) As TelehealthCommMessage

        <OperationContract()>
        Function GetTelehealthFamilyCommDoc(DocumentId As Integer) As TelehealthCommDocument

        <OperationContract()>
        Function UpdateTelehealthFamilyCommDocument(Document As TelehealthCommDocument) As Boolean

        <OperationContract()>
        Function InsertTelehealthFamilyCommDocument(Document As TelehealthCommDocument) As Boolean

        <OperationContract()>
        Function InsertTelehealthDocumentContent(Content As TelehealthDocumentContent) As Integer

        <OperationContract()>
        Function UpdateTelehealthFamilyCommMessage(Message As TelehealthCommMessage) As Boolean

        <OperationContract()>
        Function InsertTelehealthFamilyCommMessage(Message As TelehealthCommMessage) As Boolean

        <OperationContract()>
        Function UpdateTelehealthUserList(SelectedUserList As List(Of TelehealthUser)) As Boolean

        <OperationContract()>
        Function GetTelehealthUserList(Criteria As TelehealthUserSearchCriteria) As List(Of TelehealthUser)

        <OperationContract()>
        Function GetTelehealthDocumentContent(DocId As Integer) As TelehealthDocumentContent

        <OperationContract()>
        Function InsertTelehealthDocumentList(Selected As TelehealthCommDocument, ContentPdf As Byte()) As Boolean

        <OperationContract()>
        Function IsFamilyInPortalDashboard(FamilyID As Integer) As Boolean

        ''' <summary>
        ''' Both location searches take a list of clinic IDs and an Integer Direction, shared by the
        ''' document and message variants.
        ''' </summary>
        <OperationContract()>
        Function GetTelehealthCommDocByLocation(ClinicIDList As List(Of Integer), Direction As Integer) As List(Of TelehealthCommSearchResult)

        <OperationContract()>
        Function GetTelehealthCommMessageByLocation(ClinicIDList As List(Of Integer), Direction As Integer) As List(Of TelehealthCommSearchResult)

        ''' <summary>
        ''' The meeting link is stored from a TelehealthMeetingLink object but read back by
        ''' appointment ID as a plain String.
        ''' </summary>
        <OperationContract()>
        Function InsertTelehealthGoogleMeetLink(SelectedLink As TelehealthMeetingLink) As Boolean

        <OperationContract()>
        Function GetTelehealthGoogleMeetLink(AppointmentID As Integer) As String

    End Interface

End Namespace
