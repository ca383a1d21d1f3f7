' Declares the synchronous contract that callers use for care plan statements and goals, nutrition
' education contacts, topics and providers, breast pump issuance, peer counseling, referrals and
' per-record activity history. Callers pass integer keys, dates or model objects and get back
' model objects, lists, Integers, Booleans or Dates, so each call finishes before the caller
' continues. Callers depend only on this interface, so they stay unchanged if the implementation
' is swapped, for example for a test double. No member encodes a required call order; any
' sequencing, such as saving a contact before reading its details, is left to the implementation
' and its callers.
Namespace Crossroads.Model

''' <summary>
''' What the application calls on the CarePlanDataService; CarePlanDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface ICarePlanDataService
    ''' <summary>
    ''' Returns an Integer rather than the saved statement, so a caller that needs the stored record
    ''' reads it back through one of the statement getters.
    ''' </summary>
    Function AddOrUpdateCarePlanStatement(CarePlanStatement As Model.CarePlanStatement) As Integer
    Function GetIndividualCarePlanStatements(IndividualID As Integer) As List(Of CarePlanStatement)
    Function GetFamilyCarePlanStatements(FamilyID As Integer) As List(Of CarePlanStatement)
    Function GetNutritionEducationContact(ID As Integer) As NutritionEducationContact
    Function GetNutritionEducationContacts(IndividualId As Integer) As IList(Of NutritionEducationContact)
    ''' <summary>
    ''' Narrows the per-individual contact list to one certification by adding a second key.
    ''' </summary>
    Function GetNutritionEducationContactsByIndividualAndCertID(IndividualId As Integer, CertificationID As Integer) As List(Of NutritionEducationContact)
    ''' <summary>
    ''' Takes the owning individual's key apart from the detail object, so the detail itself need
    ''' not carry it when it is saved.
    ''' </summary>
    Function SaveOrUpdateNutritionEducationContactDetail(ScheduledProgram As NutritionEducationContactDetail, IndividaulId As Integer) As Integer
    Function GetNutritionEducationTopics() As IList(Of NutritionEducationTopic)
    ''' <summary>
    ''' Pairs with GetNutritionEducationTopics: a caller holding a copy of the topic list can
    ''' compare this single DateTime against the one it last saw instead of fetching the whole list
    ''' again.
    ''' </summary>
    Function GetNutritionEducationTopicsLatestUpdate() As DateTime
    Function GetNutritionEducationTopic(NutritionEducationContactDetailID As Integer) As NutritionEducationTopic
    Function GetNutritionEducationContactDetailsByIndividual(IndividualID As Integer) As IList(Of NutritionEducationContactDetail)
    ''' <summary>
    ''' Mode is a free-form String; the contract places no limit on its values, so caller and
    ''' implementation must agree on them.
    ''' </summary>
    Function GetNutritionEducationContactByIndividualAndDate(IndividualIDs As List(Of Integer), ContactDate As Date, Mode As String) As List(Of NutritionEducationContact)
    Function GetNutritionEducationTopicByClassMethodID(NutritionEducationTopicMethodID As Integer) As NutritionEducationTopic
    ''' <summary>
    ''' Both dates and the clinic key list together bound the refusal search; an empty clinic list
    ''' is still a valid argument at this level.
    ''' </summary>
    Function NutritionEducationClassRefusalsByClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of NutritionEducationContactRefusal)
    Function GetNutritionEducationContactDetailsByFamily(IndividualIDs As List(Of Integer)) As IList(Of NutritionEducationContactDetail)
    Function GetNutritionEducationContactDetailsByNutritionEducationContactID(NutritionalEducationCotactID As Integer) As IList(Of NutritionEducationContactDetail)
    Function GetNutritionEducationContactDetailsByContactDetailID(NutritionEducationContactDetailID As Integer) As NutritionEducationContactDetail
    Function DeleteNutritionEducationContactDetail(NtritionalEducationContactDetailID As Integer) As Boolean
    Function GetNutritionEducationTopicMethodByID(NutritionEducationTopicMethodID As Integer) As Model.NutritionEducationTopicMethod
    Function GetNutritionEducationTopicMethod(NutritionEducationTopicMethodID As Integer, NutritionEducationTopicID As Integer) As Model.NutritionEducationTopicMethod
    Function GetNutritionalEducationProviderByID(NutritionalEducationProviderID As Integer) As NutritionalEducationProvider
    Function SaveNutrionEducationContact(NutritionEducationContacts As List(Of NutritionEducationContact)) As Integer
    Function GetNutritionEducationContactRefusedByContactID(NutritionalEducationCotactID As Integer) As IList(Of NutritionEducationContactRefusal)
    ''' <summary>
    ''' Takes no arguments and reports only a Boolean, so a caller gets no detail about what the
    ''' end-of-day run changed.
    ''' </summary>
    Function NutritionEducationEODProcess() As Boolean
    Function GetNutritionEducationContactByIndividual(IndividualIDs As List(Of Integer)) As List(Of NutritionEducationContact)
    ''' <summary>
    ''' Optional activeOnly defaults to False, so a call that omits it asks for all questions; VB
    ''' compiles optional defaults into each call site, so changing the default needs callers
    ''' rebuilt.
    ''' </summary>
    Function GetBreastPumpIssuanceQuestions(Optional activeOnly As Boolean = False) As IList(Of BreastPumpIssuanceQuestion)
    Function GetBreastPumpIssuanceQuestionAnswersForQuestion(QuestionID As Integer) As IList(Of BreastPumpIssuanceQuestionAnswer)
    Function GetBreastPumpIssuanceQuestionAnswer(QuestionAnswerID As Integer) As BreastPumpIssuanceQuestionAnswer
    Function GetDefaultNextQuestion(QuestionID As Integer) As BreastPumpIssuanceQuestion
    Function GetBreastPumpIssuanceAnswers(BreastPumpIssuanceContactID As Integer) As IList(Of BreastPumpIssuanceAnswer)
    Function GetBreastPumpIssuanceContact(IndividualId As Integer) As IList(Of BreastPumpIssuanceContact)
    Function GetBreastPumpIssuanceContactByProductType(ProductTypeID As Integer) As IList(Of BreastPumpIssuanceContact)
    ''' <summary>
    ''' AsOfDate fixes the point in time against which reservations for the product type are judged.
    ''' </summary>
    Function GetBreastPumpIssuanceContactReservationsByProductType(ProductTypeID As Integer, AsOfDate As Date) As IList(Of BreastPumpIssuanceContact)
    Function GetBreastPumpIssuanceContactByInventoryTransactionID(InventoryTransactionID As Integer) As BreastPumpIssuanceContact
    ''' <summary>
    ''' Needs both the contact key and the answer keys, so an answer can be removed only in the
    ''' context of its contact.
    ''' </summary>
    Function DeleteBreastPumpIssuanceAnswers(BreastPumpIssuanceContactID As Integer, BreastPumpIssuanceAnswerIDs As IList(Of Integer)) As Boolean
    Function AddOrUpdateBreastPumpIssuanceAnswer(BreastPumpIssuanceContactID As Integer, BreastPumpIssuanceAnswer As BreastPumpIssuanceAnswer) As Integer
    Function AddOrUpdateBreastPumpIssuanceContact(BreastPumpIssuanceContact As BreastPumpIssuanceContact, IndividualId As Integer) As Integer
    Function AddOrUpdateBreastPumpIssuanceQuestion(BreastPumpIssuanceQuestion As BreastPumpIssuanceQuestion) As Integer
    ''' <summary>
    ''' A Sub returns nothing, so a caller learns of a failed removal only if the implementation
    ''' raises an exception; the same holds for the next two removals.
    ''' </summary>
    Sub RemoveBreastPumpIssuanceQuestion(BreastPumpIssuanceQuestionID As Integer)
    Sub RemoveBreastPumpIssuanceQuestionAnswer(BreastPumpIssuanceQuestionAnswerID As Integer)
    Sub RemoveBreastPumpIssuanceAnswersForQuestion(BreastPumpIssuanceQuestionID As Integer)
    Function AddOrUpdateBreastPumpIssuanceQuestionAnswer(BreastPumpIssuanceQuestionAnswer As BreastPumpIssuanceQuestionAnswer) As Integer
    Function GetPeerCounselingContacts(IndividualID As Integer) As IList(Of BreastFeedingPeerCounseling)
    Function SaveOrUpdatePeerCounseling(PeerCounseling As BreastFeedingPeerCounseling, IndividualID As Integer) As Integer
    Function DeletePeerCounseling(PeerCounselingID As Integer) As Boolean
    Function AddCarePlanGoal(CarePlanGoal As Model.CarePlanGoal) As Integer
    Function DeleteFreeFormGoal(CarePlanGoalID As Integer) As Boolean
    Function GetCarePlanGoals(CanApplyToFamily As Boolean) As IList(Of CarePlanGoal)
    Function GetCarePlanGoalsAll() As IList(Of CarePlanGoal)
    Function GetCarePlanGoalsByFamily(FamilyID As Integer) As IList(Of CarePlanGoal)
    Function GetCarePlanGoalAssigns(IndividualID As Integer) As IList(Of CarePlanGoalAssigned)
    ''' <summary>
    ''' CertificationID is Integer?, so Nothing is a legal argument here, unlike the plain
    ''' IndividualID beside it.
    ''' </summary>
    Function GetCarePlanGoalAssignsForCertificationPeriod(IndividualID As Integer, CertificationID As Integer?) As IList(Of CarePlanGoalAssigned)
    Function GetCarePlanGoalFamilyAssigns(ByVal FamilyID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.CarePlanGoalAssigned)
    Function AddOrUpdateCarePlanGoalAssigned(CarePlanGoalAssigned As Model.CarePlanGoalAssigned) As Integer
    ''' <summary>
    ''' ByRef lets the implementation assign a different list to the caller's variable, so callers
    ''' should read the variable again after the call instead of keeping an earlier reference; the
    ''' next method takes its list ByVal and cannot do this.
    ''' </summary>
    Function AddOrUpdateCarePlanGoalAssignedAll(ByRef CarePlanGoalAssigned As List(Of CarePlanGoalAssigned)) As Boolean
    Function AddOrUpdateCarePlanGoalAssigns(CarePlanGoalAssigned As List(Of CarePlanGoalAssigned)) As Boolean
    Function DeleteCarePlanGoalAssigned(CarePlanGoalAssignedID As Integer) As Boolean
    Function GetCarePlanGoal(CarePlanGoalID As Integer) As Model.CarePlanGoal
    Function GetCarePlanGoalAssignsHistoryForIndividual(IndividualID As Integer) As IList(Of CarePlanGoalAssigned)
    Function GetCarePlanGoalAssignsHistoryForFamily(FamilyID As Integer) As IList(Of CarePlanGoalAssigned)
    ''' <summary>
    ''' The three trailing Booleans travel with every call; the date pair and the family key bound
    ''' the history alongside the individual key list.
    ''' </summary>
    Function GetAllActivityHistory(ByVal IndividualIDs As List(Of Integer), ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, IsEBTEnabled As Boolean, IsDisconnected As Boolean, IsSelectedAllParticipant As Boolean) As List(Of JournalTransactionHistory)
    ''' <summary>
    ''' Same shape as GetAllActivityHistory with one extra ActivityID that selects a single
    ''' activity.
    ''' </summary>
    Function GetSelectedActivityHistory(ByVal IndividualIDs As List(Of Integer), ActivityID As Integer, ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, IsEBTEnabled As Boolean, IsDisconnected As Boolean, IsSelectedAllParticipant As Boolean) As List(Of JournalTransactionHistory)
    Function GetCertificationInformation(CertificationID As Integer) As Certification
    Function GetNutritionEducationInformation(NutritionID As Integer) As NutritionEducationContactDetail
    Function GetBreastPumpInformation(BreastPumpID As Integer) As BreastPumpIssuanceContact
    Function GetReferralInformation(ReferralContactDetailID As Integer) As ReferralContactDetail
    Function GetGoalsInformation(GoalsID As Integer) As CarePlanGoalAssigned
    Function GetCardIssuanceInformation(CardIssuanceID As Integer) As CardIssuance
    Function CardDeactivationInformation(CardIssuanceID As Integer) As CardDeactivation
    Function GetPeerInformation(PeerID As Integer) As BreastFeedingPeerCounseling
    Function GetFoodInstrumentInformation(FoodInstrumentID As Integer) As FoodInstrument
    Function GetFoodPrescribedInformation(FoodPrescribedID As Integer) As FoodPrescriptionDetail
    Function GetTransferLogClinicInformation(TransferLogClinicID As Integer) As TransferLogClinic
    Function GetTransferLogFamilyInformation(TransferLogFamilyID As Integer) As TransferLogFamily
    Function GetReferalContact(referalContactId As Integer) As ReferralContact
    Function SaveOrUpdateReferralContactDetail(rc As ReferralContactDetail, referralContactId As Integer) As Integer
    ''' <summary>
    ''' Every coordinate, program, mile and county argument is nullable, so callers can leave out
    ''' any of them; SearchType and ZipCode are plain Strings whose accepted values are not fixed by
    ''' the contract.
    ''' </summary>
    Function GetListOfReferredOrganization(ByVal HomeLatitude As Decimal?, ByVal HomeLongitude As Decimal?, ByVal ClinicLatitude As Decimal?, ByVal ClinicLongitude As Decimal?, ProgramID As Integer?, ByVal Miles As Integer?, ByVal SearchType As String, ByVal CountyID As Integer?, ByVal ZipCode As String) As IList(Of Organization)
    ''' <summary>
    ''' Unlike the organization search, all three arguments here are required value types and cannot
    ''' be Nothing.
    ''' </summary>
    Function GetListOfClinicsByProximity(ByVal ClinicLatitude As Decimal, ByVal ClinicLongitude As Decimal, ByVal Miles As Integer) As List(Of ClinicSearch)
    Function GetReferalContactDetailsForRefContactID(refId As Integer) As List(Of ReferralContactDetail)
    Function GetReferalContactByContactDetailID(refContactDetailId As Integer) As ReferralContact
    ''' <summary>
    ''' Saves a whole list and reports only a Boolean, whereas the single-detail save returns an
    ''' Integer.
    ''' </summary>
    Function SaveOrUpdateReferralContact(ReferralContacts As List(Of ReferralContact)) As Boolean
    Function GetReferralContactHistory(IndividualIDs As List(Of Integer)) As List(Of ReferralContact)
    Function GetOrganization(OrganizationID As Integer) As Organization
    Function GetAddressByID(PhysicalAddressID As Integer) As Address
    Function GetContactPerson(ContactPersonID As Integer) As Person
    Function DeleteReferralContactDetail(ByVal ReferralContactDetailID As Integer) As Boolean
    Function SaveOrUpdateNutritionEducationProvider(NutritionEducationProvider As NutritionalEducationProvider) As Integer
    Function GetNutritionEducationProviders() As List(Of NutritionalEducationProvider)
    ''' <summary>
    ''' Returns the topic object itself rather than an Integer, so the caller receives the saved
    ''' state in one step.
    ''' </summary>
    Function SaveOrUpdateNutritionEducationTopic(NutritionEducationTopic As NutritionEducationTopic) As NutritionEducationTopic
    Function GetNutritionEducationTopicByID(NutritionEducationTopicID As Integer) As NutritionEducationTopic
    Function GetAllOrganizations() As List(Of Organization)
    ''' <summary>
    ''' Also hands back the saved Organization object instead of a key.
    ''' </summary>
    Function SaveOrUpdateReferralOrganization(Organization As Organization) As Organization
    Function GetOrganizationHoursOfOperation(_OrganizationID As Integer) As List(Of HoursOfOperation)
    ''' <summary>
    ''' Takes the whole Individual and a CarePlanType rather than keys, so the caller must already
    ''' have loaded the individual.
    ''' </summary>
    Function GetPregnantWomanDetailedCarePlanData(_individual As Individual, _CarePlanType As CarePlanType) As IndividualDetailedCarePlan
    ''' <summary>
    ''' Date is a value type, so this cannot return Nothing; an implementation with nothing to
    ''' report can only return some Date value, such as the default.
    ''' </summary>
    Function PrevCertEndDateWithIn30DaysOfCertStartdate(CertId As Integer, IndId As Integer) As Date
End Interface

End Namespace
