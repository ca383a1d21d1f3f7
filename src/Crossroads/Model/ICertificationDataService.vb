' Declares the synchronous contract for certification work: applications and certifications,
' income and adjunct programs, bloodwork, lead tests, immunization, social, dietary, family
' assessment, anthropometric, pregnancy and breastfeeding contacts, risk data, growth statistics,
' signatures, wait and call lists, and scheduled batch jobs. Many save methods return an Integer
' and also take ByRef lists such as ScannedDocumentIDs, so a single call can hand several results
' back through the caller's own variables. Reference tables are paired with LatestUpdate methods
' that return one Date, letting a caller check for change before fetching a whole table again.
' Methods that tie a contact to an application take both keys and return only a Boolean.
Imports Crossroads.Model.Lookup

Namespace Crossroads.Model

''' <summary>
''' What the application calls on the CertificationDataService; CertificationDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface ICertificationDataService
    Function GetAllCertificationSignaturesbyfamilyId(familyID As Integer) As List(Of CertificationSignature)
    ''' <summary>
    ''' Filters by both the individual and a WicCategory model value, so the same individual can
    ''' yield different lists under different categories.
    ''' </summary>
    Function GetCertificationsByIndividual(individualId As Integer, wicCategory As Model.WicCategory) As List(Of Certification)
    ''' <summary>
    ''' Two results come back: the Application as the return value and the certification key through
    ''' the ByRef CertificationID; passing a literal or expression there compiles but discards the
    ''' written-back value.
    ''' </summary>
    Function SaveCertification(mCertification As Certification, ApplicationID As Integer, ByRef CertificationID As Integer) As Application
    Function GetCertificationByID(CertificationID As Integer) As Certification
    ''' <summary>
    ''' Active, Recent and previous variants sit side by side; the contract itself does not define
    ''' how each chooses its certification.
    ''' </summary>
    Function GetActiveCertification(IndividualID As Integer) As Certification
    Function GetActiveCertificationDetails(IndividualID As Integer) As CertificationDetail
    Function GetRecentCertificationDetails(IndividualID As Integer) As CertificationDetail
    Function GetCertificationDetailsListForIndividual(IndividualID As Integer) As List(Of CertificationDetail)
    Function GetIndividualHeaderDetails(IndividualID As Integer, FamilyID As Integer) As IndividualHeaderDetails
    ''' <summary>
    ''' Each Tuple pairs an individual key with an optional Date, so Nothing is allowed in the
    ''' second position for any individual in the list.
    ''' </summary>
    Function GetAllIndividualsHeaderDetails(IndividualIDs As List(Of Tuple(Of Integer, Date?)), FamilyID As Integer) As List(Of IndividualHeaderDetails)
    Function GetRecentCertification(IndividualID As Integer) As Certification
    Function GetAllPreviousCertificationsForIndividual(IndividualID As Integer) As IList(Of Certification)
    ''' <summary>
    ''' The certification list is the return value, while bloodwork-due details come back through
    ''' the ByRef list, so the caller needs a variable there to read them.
    ''' </summary>
    Function GetTemporaryCertificationsByClinicID(ClinicID As Integer, ByRef _BloodworkDueDetails As List(Of BloodworkDueDetail)) As List(Of Certification)
    Function IsCertifiedToday(IndividualID As Integer) As Boolean
    Function IsIndividualCertified(IndividualID As Integer) As Boolean
    Function IsIndividualCertifiedAndNotOnWaitlist(IndividualID As Integer) As Boolean
    ''' <summary>
    ''' Takes a start and end date, whereas the AsOfThisDate check below takes one date; both answer
    ''' with a Boolean only.
    ''' </summary>
    Function IsIndividualCertifiedAnyDayBetweenTheseDates(IndividualID As Integer, AsOfThisStartDate As Date, AsOfThisEndDate As Date) As Boolean
    Function IsIndividualCertifiedAsOfThisDate(IndividualID As Integer, AsOfThisDate As Date) As Boolean
    Function IsIndividualTemporarilyCertified(IndividualID As Integer) As Boolean
    Function IsIndividualCertifiedAtleastOnce(IndividualID As Integer) As Boolean
    Function CheckCertificationForIDCardIssuance(FamilyID As Integer) As Boolean
    Function CheckFosterCertificationForIDCardIssuance(IndividualID As Integer) As Boolean
    Function GetIncomeContactByFamily(FamilyID As Integer) As IncomeContact
    Function GetFosterIncomeContact(IndividualID As Integer) As IncomeContact
    Function GetIncomeContactByID(IncomeContactID As Integer) As IncomeContact
    Function GetFosterIncomeContactHistory(IndividualID As Integer) As List(Of IncomeHistoryItem)
    Function GetIncomeContactHistoryByFamily(FamilyID As Integer) As List(Of IncomeHistoryItem)
    Function GetIncomeDetails(IncomeContactID As Integer) As IList(Of IncomeDetail)
    ''' <summary>
    ''' The Boolean is the only status; the income and adjunct details themselves arrive through the
    ''' two ByRef lists, which the implementation may replace outright.
    ''' </summary>
    Function GetIncomeContactAllDetailsByID(IncomeContactID As Integer, ByRef IncomeDetails As List(Of IncomeDetail), ByRef AdjunctDetails As List(Of AdjunctDetail)) As Boolean
    Function AfterCertificationUpdateWomanBreastFeedingorNonBFCategory(IndividualID As Integer, WicCategoryID As Integer, CurrentCertificationID As Integer, CurrentCertificationStartDate As Date) As Boolean
    ''' <summary>
    ''' Besides the Integer result, three ByRef key lists for income details, adjunct details and
    ''' scanned documents can be written back, so callers should read all three variables after the
    ''' call.
    ''' </summary>
    Function AddOrUpdateIncomeContact(IncomeContact As IncomeContact, FamilyID As Integer, ByRef IncomeDetailIDs As List(Of Integer), ByRef AdjunctDetailIDs As List(Of Integer), ByRef ScannedDocumentIDs As List(Of Integer)) As Integer
    Function GetCurrentIncomeEligibilities() As IList(Of IncomeEligibilityAmount)
    Function GetSelfDeclaredIncomeRanges() As IList(Of SelfDeclaredIncomeRange)
    ''' <summary>
    ''' FosterIndividualID is Integer?, so Nothing is accepted; the two Dictionary arguments are
    ''' keyed by String, and their key format must match what the implementation expects.
    ''' </summary>
    Function SendIncomeHL7MessageToPhalcon(FosterIndividualID As Integer?, FamilyId As Integer, username As String, ClinicID As Integer, IndividualPhalconIDAssociation As Dictionary(Of String, String), IndividualChrNumberAssociation As Dictionary(Of String, String)) As Boolean
    Function GetAdjunctPrograms() As IList(Of AdjunctProgram)
    Function GetAdjunctDetails(IncomeContactID As Integer) As IList(Of AdjunctDetail)
    Function GetAdjunctDetailsForAllIndividualsInFamily(FamilyID As Integer) As IList(Of AdjunctDetail)
    Function GetEDDHistory(PregnancyID As Integer) As IList(Of EDDHistory)
    ''' <summary>
    ''' A Sub taking two dates gives no result back; failure surfaces only as an exception if the
    ''' implementation throws one.
    ''' </summary>
    Sub AddEDDHistory(_PregnancyID As Integer, _EDD As Date, LatestEDD As Date)
    ''' <summary>
    ''' FromDate may be Nothing while ToDate is required, so the range can be open at its start but
    ''' never at its end.
    ''' </summary>
    Function GetBloodworkContacts(IndividualID As Integer, FromDate As Date?, ToDate As Date) As List(Of BloodworkContact)
    Function GetAllBloodworkContacts(IndividualID As Integer) As IList(Of BloodworkContact)
    Function GetAllLeadTestContacts(IndividualID As Integer) As IList(Of LeadTestContact)
    Function GetPreviousBloodworkContacts(IndividualID As Integer, BeforeDate As Date) As IList(Of BloodworkContact)
    Function GetIndividualByBioChemicalContactID(BioChemicalContactID As Integer) As Individual
    ''' <summary>
    ''' The ByRef ScannedDocumentIDs list lets scanned-document keys come back alongside the Integer
    ''' result; the lead test save below works the same way.
    ''' </summary>
    Function AddOrUpdateBloodworkContact(BloodworkContactObj As BloodworkContact, IndividualID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer
    Function AddOrUpdateLeadTestContact(LeadTestContactObj As LeadTestContact, IndividualID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer
    Function GetImmunizationContact(IndividualID As Integer, ContactID As Integer) As ImmunizationContact
    ''' <summary>
    ''' Carries an ApplicationID in addition to the individual key, so the immunization contact is
    ''' saved in the context of an application.
    ''' </summary>
    Function AddOrUpdateImmunizationContact(ImmunizationContact As ImmunizationContact, IndividualID As Integer, ApplicationID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer
    ''' <summary>
    ''' Returns two Strings in an unnamed Tuple, read as Item1 and Item2, so caller and
    ''' implementation must agree on what each position holds.
    ''' </summary>
    Function CheckImmunizationStatus(Individual As Individual, LoggedInUser As String, ClinicID As Integer) As Tuple(Of String, String)
    ''' <summary>
    ''' Error text comes back through the ByRef Errormessage, so a caller should inspect that
    ''' variable as well as the returned list rather than rely on an exception.
    ''' </summary>
    Function GetImmunizationHistory(Individual As Individual, LoggedInUser As String, ClinicID As Integer, ByRef Errormessage As String) As List(Of ImmunizationHistoryItem)
    Function AddOrUpdateSocialContact(ChildSocialContactObj As ChildSocialContact, IndividualID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer
    Function AddOrUpdateWomanSocialContact(WomanSocialContactObj As WomanSocialContact, IndividualID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer
    Function GetWomanSocialContactHistory(indId As Integer) As List(Of WomanSocialContact)
    Function GetChildSocialContactHistory(indId As Integer) As List(Of ChildSocialContact)
    Function GetWomanBySocialContact(WomanSocialContactID As Integer) As Woman
    Function GetChildBySocialContact(ChildSocialContactID As Integer) As Child
    Function AddOrUpdateAssessmentQuestion(_AssessmentQuestion As AssessmentQuestion) As Integer
    ''' <summary>
    ''' Takes AssessmentQuestionModel items, whereas the overload-like method below takes plain
    ''' questions plus a separate answer list.
    ''' </summary>
    Function AddOrUpdateAllAssessmentQuestions(_AssessmentQuestions As List(Of AssessmentQuestionModel)) As Boolean
    Function AddOrUpdateAssessmentQuestionAnswer(_AssessmentQuestionAnswer As AssessmentQuestionAnswer) As Integer
    Function AddOrUpdateAssessmentQuestions(_AssessmentQuestions As List(Of AssessmentQuestion), _AssessmentQuestionAnswer As List(Of AssessmentQuestionAnswer)) As Boolean
    Function AddOrUpdateAssessmentAnswers(_AssessmentAnswer As List(Of AssessmentAnswer)) As Boolean
    Function GetAssessmentAnswers() As List(Of AssessmentAnswer)
    Function GetAllAssessmentQuestionAnswers() As List(Of AssessmentQuestionAnswer)
    Function GetAllAssessmentQuestions() As List(Of AssessmentQuestion)
    ''' <summary>
    ''' WicCategoryID and DietaryAgeCategoryId are nullable and may be Nothing, while the question
    ''' type key is always required.
    ''' </summary>
    Function GetAssessmentQuestions(WicCategoryID As Integer?, DietaryAgeCategoryId As Integer?, CtAssessmentQuestionTypeId As Integer) As List(Of AssessmentQuestion)
    Function GetAllAssessementQuestionModule(IsVendorAssessment As Boolean) As List(Of AssessmentQuestionModel)
    Function GetAssessmentQuestionAnswersForQuestion(QuestionID As Integer) As List(Of AssessmentQuestionAnswer)
    Function GetAllActiveAssessmentQuestions() As List(Of AssessmentQuestion)
    Function GetDietaryAssessmentAnswers(DietaryContactID As Integer) As List(Of AssessmentAnswer)
    Function AddOrUpdateDietaryContact(DietaryContact As DietaryContact, ApplicationID As Integer, ByRef ScannedDocumentIDs As List(Of Integer), ByRef INPIDs As List(Of Integer)) As Integer
    ''' <summary>
    ''' Four outputs are possible: the Integer result and the ByRef AssessmentAnswers,
    ''' ScannedDocumentIDs and INPIDs lists; RemovedAssessmentAnswerIDs is ByVal, so it is input
    ''' only.
    ''' </summary>
    Function AddOrUpdateDietaryContactWithAssessmentAnswers(DietaryContact As DietaryContact, ByRef AssessmentAnswers As List(Of AssessmentAnswer), RemovedAssessmentAnswerIDs As List(Of Integer), ApplicationID As Integer, ByRef ScannedDocumentIDs As List(Of Integer), ByRef INPIDs As List(Of Integer)) As Integer
    ''' <summary>
    ''' Mirrors the dietary version for family assessment, without scanned documents or INP keys.
    ''' </summary>
    Function AddorUpdateFamilyAssessmentContactWithAssessmentAnswers(FamilyAssessmentContact As FamilyAssessmentContact, ByRef AssessmentAnswers As List(Of AssessmentAnswer), RemovedAssessmentAnswerIDs As List(Of Integer)) As Integer
    Function AddOrUpdateAssessmentAnswer(AssessmentAnswer As AssessmentAnswer) As Integer
    Function DeleteAssessmentAnswers(AssessmentAnswerIDs As IList(Of Integer)) As Boolean
    Function DeleteAssessmentQuestionAnswers(AssessmentQuestionAnswerIDs As IList(Of Integer)) As Boolean
    Function GetDietaryContactByIndividualID(indId As Integer) As DietaryContact
    Function GetDietaryContactHistory(indId As Integer) As List(Of Model.DietaryContact)
    ''' <summary>
    ''' Takes a DateOfBirth rather than a key, so the category depends only on the date passed in.
    ''' </summary>
    Function GetDietaryAgeCategory(DateOfBirth As Date) As DietaryAgeCategory
    Function GetAssessmentQuestion(AssessmentQuestionID As Integer) As AssessmentQuestion
    Function GetAssessmentQuestionAnswer(QuestionAnswerID As Integer) As AssessmentQuestionAnswer
    Sub DeleteBloodworkContact(ID As Integer)
    Sub DeleteLeadTestContact(ID As Integer)
    ''' <summary>
    ''' Removal of an income contact is given its detail, adjunct and scanned document keys
    ''' explicitly, so the caller must collect those lists before calling.
    ''' </summary>
    Sub DeleteIncomeContactByID(IncomeContactID As Integer, IncDetailIds As List(Of Integer), AdjDetailIds As List(Of Integer), ScanDocIds As List(Of Integer))
    Function EndCurrentCertification(CertificationID As Integer) As Boolean
    Function GetCertificationHistory(IndividualID As Integer) As List(Of CertificationHistoryItem)
    Function GetCertificationHistoryItemSummaryDetails(CertificationID As Integer) As CertificationHistoryItem
    Function GetAdjunctProgramByID(programID As Integer) As AdjunctProgram
    Function GetFamilyAssessmentContactsByDateRangeAndClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of FamilyAssessmentContact)
    Function GetCertificationsAndIndividualsByDateRangeAndClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of CertificationReport)
    Function VerifyExternalAdjunctProgramParticipation(ProgramVerificationCriteria As AdjunctProgramVerificationCriteria) As AdjunctProgramVerificationResponse
    ''' <summary>
    ''' The returned CertificationExtensionStatus is the outcome, while the new end date and
    ''' extension record come back through the two ByRef arguments; callers should read them only
    ''' together with the status.
    ''' </summary>
    Function ExtendCertification(CertificationID As Integer, CertifyWithoutAppointment As Boolean, ByRef UpdatedEndDate As Date, ByRef CertificationExtension As CertificationExtension) As CertificationExtensionStatus
    Function GetIndividualDetail(IndividualID As Integer) As IndividualDetail
    ''' <summary>
    ''' A Sub taking the whole Certification object, so nothing comes back to tell the caller what
    ''' changed.
    ''' </summary>
    Sub CompletePresumptiveAssessment(mCertification As Certification)
    Function WasEverPresumptivelyCertified(WomanID As Integer) As Boolean
    Function AddOrUpdateFamilyAssessmentContact(FamilyAssessmentContact As FamilyAssessmentContact) As Integer
    Function GetFamilyAssessmentAnswers(FamilyAssessmentContactID As Integer) As List(Of AssessmentAnswer)
    Function AddOrUpdateFamilyAssessmentAnswer(FamilyAssessmentContactID As Integer, AssessmentAnswer As AssessmentAnswer) As Integer
    Function GetFamilyAssessmentContactByFamilyID(FamilyID As Integer) As FamilyAssessmentContact
    Function GetFamilyAssessmentContactHistory(FamilyID As Integer) As List(Of FamilyAssessmentContact)
    Function GetWomanLatestHeight(PregnancyID As Integer) As Length
    ''' <summary>
    ''' ChildID leads the argument list here, unlike most saves, which take the individual key after
    ''' the contact.
    ''' </summary>
    Function AddOrUpdateAnthropometricContact(ChildID As Integer, Contact As ChildAnthropometricContact, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer
    Function GetAnthropometricContactHistoryForChild(ChildID As Integer) As List(Of ChildAnthropometricContactHistoryItem)
    Function GetAnthropometricContactHistoryForWoman(WomanID As Integer) As List(Of WomanAnthropometricContactHistoryItem)
    Sub RemoveAnthropometricContact(ID As Integer)
    ''' <summary>
    ''' The contact itself is ByRef, so the implementation may replace the caller's object, for
    ''' example with one carrying stored values, as well as the scanned-document list.
    ''' </summary>
    Function AddOrUpdateWomanAnthropometricContact(ByRef WomanAnthroprometricContact As WomanAnthropometricContact, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer
    ''' <summary>
    ''' The weight is a Decimal in grams, so a caller holding another unit must convert before
    ''' calling.
    ''' </summary>
    Sub UpdateWomanAnthropometricContactWeight(AnthropometricContactID As Integer, TotalWeightInGrams As Decimal)
    Sub DeleteAnthropometricContactHistoryItem(ID As Integer)
    Function GetPregnancyByWomanIdAndMeasurementDate(WomanID As Integer, MeasurementDate As Date) As Pregnancy
    ''' <summary>
    ''' Each statistics table has a matching LatestUpdate method further down that returns one Date,
    ''' so a cached copy can be checked for change without fetching the whole table.
    ''' </summary>
    Function GetWeightToAgeStatistics() As IList(Of WeightToAge)
    Function GetWHOWeightToAgeStatistics() As IList(Of WHOWeightToAge)
    Function GetWeightToGestationStatistics() As IList(Of WeightToGestation)
    Function GetLengthToAgeStatistics() As IList(Of LengthToAge)
    Function GetWHOLengthToAgeStatistics() As IList(Of WHOLengthToAge)
    Function GetStatureToAgeStatistics() As IList(Of StatureToAge)
    Function GetWeightToStatureStatistics() As IList(Of WeightToStature)
    Function GetWeightToLengthStatistics() As IList(Of WeightToLength)
    Function GetWHOWeightToLengthStatistics() As IList(Of WHOWeightToLength)
    Function GetHCToAgeStatistics() As IList(Of HCToAge)
    Function GetWHOHCToAgeStatistics() As IList(Of WHOHCToAge)
    Function GetBMIToAgeStatistics() As IList(Of BMIToAge)
    Function GetChild(PregnancyOutcomeID As Integer) As Child
    Function GetPregnancyOutcomeByID(PregnancyOutcomeID As Integer) As PregnancyOutcome
    Function GetPregnancyOutcomesByPregnancyID(PregnancyID As Integer) As List(Of PregnancyOutcome)
    Function GetPregnancy(PregnancyOutcomeID As Integer) As Pregnancy
    ''' <summary>
    ''' Pregnancy and outcome removals are Subs, so a caller gets no status back.
    ''' </summary>
    Sub DeletePregnancyFromHistory(PregnancyID As Integer)
    ''' <summary>
    ''' Creates an outcome from a birth result key and a child key and returns the new object.
    ''' </summary>
    Function CreatePregnancyOutcome(PregnancyBirthResultID As Integer, ChildID As Integer) As PregnancyOutcome
    Sub UpdatePregnancyOutcome(PregnancyOutcome As PregnancyOutcome)
    Function SavePregnancyOutcome(PregnancyOutcome As PregnancyOutcome) As Integer
    Sub DeletePregnancyOutcome(PregnancyOutcomeID As Integer)
    Function FindWicParticipationDuringPregnancy(IndividualID As Integer, PregnancyID As Integer) As Boolean
    Function FindWhetherMotherWasWicParticipantDuringPregnancy(WomanID As Integer, PregnancyID As Integer) As Boolean
    Function GetLinkedChildrenByFamilyID(FamilyID As Integer) As List(Of Individual)
    ''' <summary>
    ''' Returns outcomes while the next method returns only child keys for the same family-based
    ''' selection.
    ''' </summary>
    Function GetPregnancyOutcomeForLinkedChildrenIDsLessThanOneYearOld(FamilyID As Integer) As List(Of PregnancyOutcome)
    Function GetLinkedChildrenIDsLessThanOneYearOld(FamilyID As Integer) As List(Of Integer)
    Function AddOrUpdateBreastfeedingContact(BreastFeedingContact As BreastFeedingContact) As Integer
    Sub DeleteBreastfeedingContact(BreastFeedingContactID As Integer)
    Function GetBreastfeedingContactForChild(ChildID As Integer) As BreastFeedingContact
    Function GetBreastfeedingContactForWoman(WomanID As Integer) As BreastFeedingContact
    Function AddBreastfeedingContactComplication(BreastfeedingContactID As Integer, BreastfeedingComplicationID As Integer) As BreastFeedingContactComplication
    Sub DeleteAllBreastfeedingContactComplications(BreastfeedingContactID As Integer)
    ''' <summary>
    ''' Removes only the listed complications, whereas the method above removes every complication
    ''' of the contact.
    ''' </summary>
    Sub DeleteBreastfeedingContactComplications(BreastfeedingContactID As Integer, ComplicationIds As List(Of Integer))
    Function GetBreastfeedingContactComplications(BreastFeedingContactID As Integer) As List(Of BreastFeedingContactComplication)
    Function GetBreastfeedingContact(BreastFeedingContactID As Integer) As BreastFeedingContact
    Function GetBreastfeedingContactsByIndividual(IndividualID As Integer, IsWoman As Boolean) As List(Of BreastFeedingContact)
    ''' <summary>
    ''' Takes a contact key, a date and a linked child key together.
    ''' </summary>
    Function GetBreastfeedingContactByIndividualAndDate(BreastFeedingContactID As Integer, ContactDate As Date, LinkedChildID As Integer) As BreastFeedingContact
    Function GetLatestBreastfeedingContactByIndividual(BreastFeedingContactID As Integer, LinkedChildID As Integer) As BreastFeedingContact
    Function GetChildScannedDocuments(ChildID As Integer) As List(Of ChildScannedDocument)
    Function GetChildIDsOfMultiples(WomanID As Integer) As List(Of Integer)
    Function SaveApplication(mApplication As Application) As Integer
    Function UpdateApplicationAndWomanWICCategory(ApplicationID As Integer, WomanID As Integer, WICCategoryID As Integer) As Boolean
    Function GetApplication(indID As Integer) As Application
    Function GetApplications(individualID As Integer) As List(Of Application)
    Function GetPregnancyByApplicationID(ApplicationID As Integer) As Pregnancy
    Function GetPregnancyByPregnancyID(PregnancyID As Integer) As Pregnancy
    Function GetImmunizationContactForApplication(ApplicationID As Integer) As ImmunizationContact
    Function GetBloodworkContactByID(BloodworkContactID As Integer) As BloodworkContact
    Function GetLeadTestContactByID(LeadTestContactID As Integer) As LeadTestContact
    Function GetRiskContactByApplication(ApplicationID As Integer) As RiskContact
    Function GetPregnancyOutcomeByApplication(ApplicationID As Integer) As PregnancyOutcome
    Function GetSocialContactByApplication(ApplicationID As Integer) As SocialContact
    Function GetDietaryContactByApplication(ApplicationID As Integer) As DietaryContact
    Function GetReferralContactByApplication(ApplicationID As Integer) As ReferralContact
    Function GetChildAnthropometricContact(AnthropometricContactID As Integer) As ChildAnthropometricContact
    Function GetWomanAnthropometricContact(AnthropometricContactID As Integer) As WomanAnthropometricContact
    Function GetSocialContact(SocialContactID As Integer, IsChild As Boolean) As SocialContact
    Function GetWomanSocialContact(SocialContactID As Integer) As WomanSocialContact
    Function GetChildSocialContact(SocialContactID As Integer) As ChildSocialContact
    Function GetDietaryContact(DietaryContactID As Integer) As DietaryContact
    Function GetFamilyAssessmentContact(FamilyAssessmentContactID As Integer) As FamilyAssessmentContact
    Function GetImmunizationContactByID(ImmunizationContactID As Integer) As ImmunizationContact
    Function GetReferralContact(ReferralContactID As Integer) As ReferralContact
    ''' <summary>
    ''' This method and the others through AddOrUpdateReferralContact link an existing contact to an
    ''' application by two keys and return only a Boolean.
    ''' </summary>
    Function AddOrUpdateImmunizationContactForApplication(ApplicationID As Integer, ImmunizationContactID As Integer) As Boolean
    Function AddOrUpdatePregnancy(ApplicationID As Integer, PregnancyID As Integer) As Boolean
    Function AddOrUpdateBloodworkContactForApplication(ApplicationID As Integer, BloodworkContactID As Integer) As Boolean
    Function AddOrUpdateLeadTestContactForApplication(ApplicationID As Integer, LeadTestContactID As Integer) As Boolean
    Function AddOrUpdateAnthropometricContactForApplication(ApplicationID As Integer, AnthropometricContactID As Integer) As Boolean
    Function AddOrUpdatePregnancyOutcome(ApplicationID As Integer, PregnancyOutcomeID As Integer) As Boolean
    Function AddOrUpdateSocialContactForApplication(ApplicationID As Integer, SocialContactID As Integer) As Boolean
    Function AddOrUpdateDietaryContactForApplication(ApplicationID As Integer, DietaryContactID As Integer) As Boolean
    Function AddOrUpdateRiskContactForApplication(ApplicationID As Integer, RiskContactID As Integer) As Boolean
    Function AddOrUpdateReferralContact(ApplicationID As Integer, ReferralContactID As Integer) As Boolean
    ''' <summary>
    ''' Both start methods return an Application, so the caller should continue with the returned
    ''' object rather than the one it passed in.
    ''' </summary>
    Function StartNewApplicationForChild(NewApplication As Application, Individual As Individual, FamilyObj As Family) As Application
    Function StartNewApplicationForWoman(NewApplication As Application, Woman As Woman, WicCategoryID As Integer, FamilyObj As Family) As Application
    Function GetChildAnthroContactSummary(ApplicationID As Integer) As AnthroContactSummary
    ''' <summary>
    ''' Records the ineligibility reason and the deciding user's key in the same call.
    ''' </summary>
    Function UpdateApplicationAsInEligible(ApplicationID As Integer, InEligibilityReasonID As Integer, InEligibilityDeterminedByAppUserID As Integer) As Boolean
    Function UpdateApplicationAsExpired(ApplicationID As Integer) As Boolean
    Function GetWomanAnthroContactSummary(ApplicationID As Integer) As AnthroContactSummary
    Function GetBioChemicalContactSummary(ApplicationID As Integer) As BioChemicalContactSummary
    Function GetWomanHealthSummary(ApplicationID As Integer) As WomanHealthSummary
    Function GetChildHealthSummary(ApplicationID As Integer) As ChildHealthSummary
    ''' <summary>
    ''' IdentificationProofID is Integer?, so Nothing can be passed; ResidenceProofID below behaves
    ''' the same.
    ''' </summary>
    Function UpdateIdentityDocumentforApplication(ApplicationID As Integer, IdentificationProofID As Integer?) As Boolean
    Function UpdateResidenceProofforFamily(FamilyID As Integer, ResidenceProofID As Integer?) As Boolean
    Function UpdateApplicationWithWICCategoryChangeProcess(Application As Application) As Boolean
    Function GetIndividualWICStatus(IndividualID As Integer) As WicStatus
    Sub UpdatePregnanyProofVerification(IndividualID As Integer, ProofOfPregnancyID As Integer?)
    Function CheckAndMarkCertificationAsFullForPresumptiveRF(IndividualID As Integer) As Boolean
    ''' <summary>
    ''' Returns a Dictionary keyed by String with Integer values, so callers look up entries by
    ''' string keys that the implementation defines.
    ''' </summary>
    Function GetApplicationContactStatus(ApplicationID As Integer) As Dictionary(Of String, Integer)
    Function GetAllRiskContacts(IndividualID As Integer) As System.Collections.Generic.IList(Of RiskContact)
    ''' <summary>
    ''' Each history entry is an unnamed Tuple of a RiskContact, two Dates and an Integer, reachable
    ''' only as Item1 to Item4, so the position order is part of the contract.
    ''' </summary>
    Function GetRiskContactHistory(IndividualID As Integer) As List(Of Tuple(Of RiskContact, Date, Date, Integer))
    Function GetRiskContactByID(RiskContactID As Integer) As RiskContact
    ''' <summary>
    ''' The risk contact and both key lists are ByRef, so after the call the caller's variables may
    ''' hold objects other than the ones it passed.
    ''' </summary>
    Function AddOrUpdateRiskContact(ByRef RiskContact As RiskContact, IndividualID As Integer, ByRef RiskContactDetailIDs As List(Of Integer), ByRef ScannedDocumentIDs As List(Of Integer)) As Integer
    Function GetAssignedRiskContactDetails(IndividualId As Integer) As System.Collections.Generic.IList(Of RiskContactDetail)
    Function GetIndividual(RiskContactID As Integer) As Individual
    ''' <summary>
    ''' Operator is a VB keyword, so the type name is bracketed to be used as an identifier.
    ''' </summary>
    Function GetOperators() As List(Of [Operator])
    Function GetAltitudeBloodWorkAdjustments() As List(Of AltitudeBloodWorkAdjustment)
    Function GetRiskAgeCategories() As List(Of RiskAgeCategory)
    Function GetFoodAgeCategories() As List(Of FoodAgeCategory)
    Function GetRiskThresholds() As List(Of RiskThreshold)
    Function GetRiskCodes() As List(Of RiskCode)
    ''' <summary>
    ''' Updates several settings of one risk code at once; the Boolean is the only status returned.
    ''' </summary>
    Function UpdateRiskCodeAndRiskAssignmentType(RiskCodeID As Integer, IsHighRisk As Boolean, IsActive As Boolean, TypeID As Integer) As Boolean
    Function GetRiskFactors() As List(Of RiskFactor)
    Function GetRiskFactorAssignmentTypes() As List(Of RiskFactorAssignmentType)
    Function GetAnemiaCutOffs() As List(Of AnemiaCutOff)
    Function GetRiskFactorDefaults() As List(Of RiskFactorDefault)
    Function GetWICElementThresholds() As List(Of WICElementThreshold)
    Function GetWICElementRangeValidations() As List(Of WICElementRangeValidation)
    ''' <summary>
    ''' These LatestUpdate methods pair with the reference table getters above; each returns a
    ''' non-nullable Date.
    ''' </summary>
    Function GetWICElementThresholdsLatestUpdate() As Date
    Function GetWICElementRangeValidationsLatestUpdate() As Date
    Function GetRiskFactorsLatestUpdate() As Date
    Function GetRiskCodesLatestUpdate() As Date
    Function GetAnemiaCutOffsLatestUpdate() As Date
    Function GetIncomeEligibilitiesLatestUpdate() As Date
    Function GetSelfDeclaredIncomeRangesLatestUpdate() As Date
    Function GetAdjunctProgramsLatestUpdate() As Date
    Function AddOrUpdateCertificationTermination(CertificationTermination As CertificationTermination) As Integer
    Function GetCertificationTermination(CertificationID As Integer) As CertificationTermination
    ''' <summary>
    ''' Nullable(Of Date) is the same type as Date?, so Nothing is accepted for DeceasedDate.
    ''' </summary>
    Function UpdateIndividualDeceasedDate(IndividualID As Integer, DeceasedDate As Nullable(Of Date), WicCategoryID As Integer) As Boolean
    ''' <summary>
    ''' The Process methods take no arguments and return only a Boolean, so each batch run reports
    ''' success or failure without detail.
    ''' </summary>
    Function ProcessCertificationBatch() As Boolean
    Function ProcessClinicNutritionEducation() As Boolean
    Function ProcessClinicAutoDialer() As Boolean
    Function ProcessAutoEmailer() As Boolean
    Function ProcessAutoSMS() As Boolean
    Function ProcessClinicCheckOut() As Boolean
    Function ProcessParticipantAndProgramCharacteristicsStudyFile() As Boolean
    Function ProcessParticipantAndProgramCharacteristicsStudyFTP() As Boolean
    ''' <summary>
    ''' Returns the saved Signature object rather than a key, as the certification signature save
    ''' below also does.
    ''' </summary>
    Function SaveorUpdateSignature(signature As Signature) As Signature
    Function GetAllSignaturesForCertification(CertificationID As Integer) As List(Of Signature)
    Function GetSignaturebyId(signatureId As Integer) As Signature
    ''' <summary>
    ''' Each audit method returns an unnamed Tuple of a Date and a String, read as Item1 and Item2.
    ''' </summary>
    Function GetBloodWorkAuditDetails(IndividualID As Integer) As Tuple(Of Date, String)
    Function GetLeadTestAuditDetails(IndividualID As Integer) As Tuple(Of Date, String)
    Function GetWomanAnthropometricAuditDetails(IndividualID As Integer) As Tuple(Of Date, String)
    Function GetChildAnthopometricAuditDetails(IndividualID As Integer) As Tuple(Of Date, String)
    ''' <summary>
    ''' Date is a value type, so none of these timestamp methods can return Nothing; assigning
    ''' Nothing to a Date yields its default value, midnight of 1 January in year 1.
    ''' </summary>
    Function GetIndividualApplicationTimeStamp(IndividualID As Integer) As Date
    Function GetIndividualActiveCertificationTimeStamp(IndividualID As Integer) As Date
    Function GetDietaryContactTimeStamp(DietaryContactID As Integer) As Date
    Function GetChildSocialContactTimeStamp(SocialContactID As Integer) As Date
    Function GetWomanSocialContactTimeStamp(SocialContactID As Integer) As Date
    Function GetIncomeContactTimeStamp(IncomeContactID As Integer) As Date
    Function GetFamilyAssessmentContactTimeStamp(FamilyAssessmentContactID As Integer) As Date
    Function GetRiskContactTimeStamp(RiskContactID As Integer) As Date
    Function GetBloodworkContactTimeStamp(BloodworkContactID As Integer) As Date
    Function GetLeadTestContactTimeStamp(LeadTestContactID As Integer) As Date
    Function GetChildAnthroContactTimeStamp(AnthroContactID As Integer) As Date
    Function GetWomanAnthroContactTimeStamp(AnthroContactID As Integer) As Date
    Function GetPregnancyTimeStamp(PregnancyID As Integer) As Date
    Function GetPregnancyOutcomeTimeStamp(PregnancyOutcomeID As Integer) As Date
    Function GetHCToAgeStatisticsLatestUpdate() As Date
    Function GetBMIToAgeStatisticsLatestUpdate() As Date
    Function GetLengthToAgeStatisticsLatestUpdate() As Date
    Function GetStatureToAgeStatisticsLatestUpdate() As Date
    Function GetWeightToAgeStatisticsLatestUpdate() As Date
    Function GetWeightToGestationStatisticsLatestUpdate() As Date
    Function GetWeightToLengthStatisticsLatestUpdate() As Date
    Function GetWeightToStatureStatisticsLatestUpdate() As Date
    Function GetWHOWeightToAgeStatisticsLatestUpdate() As Date
    Function GetWHOLengthToAgeStatisticsLatestUpdate() As Date
    Function GetWHOHCToAgeStatisticsLatestUpdate() As Date
    Function GetWHOWeightToLengthStatisticsLatestUpdate() As Date
    Function SaveorUpdateCertificationSignature(certificationSignature As CertificationSignature) As CertificationSignature
    Function GetCertificationSignaturebyId(id As Integer) As CertificationSignature
    Function GetCertificationSignaturebyfamilyId(familyId As Integer) As CertificationSignature
    Function GetWaitListByID(waitListID As Integer) As WaitList
    Function IsIndividualOnWaitList(individualID As Integer) As Boolean
    ''' <summary>
    ''' waitListStatus is a nullable nested enumeration-style type, so Nothing is a legal argument
    ''' alongside the name filters.
    ''' </summary>
    Function GetWaitListWithExtendedProperties(clinicID As Integer, firstName As String, lastName As String, waitListStatus As WaitList.WaitListStatus?) As List(Of WaitList)
    Function SaveWaitList(waitList As WaitList) As Integer
    Sub WaitListNotifyForAppointment(waitListID As Integer)
    Function GetCurrentWaitListCriteriaSetting() As WaitListCriteriaSetting
    Function SaveOrUpdateWaitListCriteriaSetting(WaitListCriteriaSetting As WaitListCriteriaSetting) As Integer
    Function IsWaitListActive(clinicID As Integer) As Boolean
    Function GetWaitListCriterias(includeActive As Boolean) As List(Of WaitListCriteria)
    ''' <summary>
    ''' The middle item of each Tuple is Object, so its type is checked only at run time, not by the
    ''' compiler.
    ''' </summary>
    Function GetParticipationCountByWaitListCriterias(StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?, TreeNodeValues As List(Of Tuple(Of Integer, Object, Integer))) As Integer
    ''' <summary>
    ''' Uses the fully qualified Model.Lookup type, which names the same WICCategory that the
    ''' Imports line brings into scope.
    ''' </summary>
    Function GetOrderedWICCategory() As List(Of Model.Lookup.WICCategory)
    Function MeetsWaitListCriteria(clinicID As Integer, applicationID As Integer) As Boolean
    ''' <summary>
    ''' Every criterion except clinicID is nullable, so a caller can test only the criteria it
    ''' knows.
    ''' </summary>
    Function MeetsWaitListCriteriaByCriteria(clinicID As Integer, priorityLevelID As Integer?, wicCategoryID As Integer?, highRisk As Boolean?, riskScore As Integer?, dateOfBirth As Date?) As Boolean
    Function SaveOrUpdateWaitListCriteria(WaitListCriteria As WaitListCriteria) As Integer
    Function DeleteWaitListCriteria(WaitListCriteriaID As Integer) As Boolean
    Function GetWaitListCriteriaByID(waitlistCriteriaId As Integer) As WaitListCriteria
    Function GetWaitListCriteriaSettingByID(WaitListCriteriaSettingID As Integer) As WaitListCriteriaSetting
    Sub WaitListActivate(waitListID As Integer)
    Function GetCallListByID(callListID As Integer) As CallList
    Function GetCallListWithExtendedProperties(clinicID As Integer, firstName As String, lastName As String, waitListStatus As CallList.CallListStatus?) As List(Of CallList)
    Function IsIndividualOnCallList(individualID As Integer) As Boolean
    Sub CallListNotifyForAppointment(callListID As Integer)
    ''' <summary>
    ''' Records the removing user's key and a removal reason key with the removal.
    ''' </summary>
    Sub CallListRemove(callListID As Integer, appUserID As Integer, removalReasonID As Integer)
    Function MeetsCallListCriteria(clinicID As Integer, wicCategoryID As Integer, dateOfBirth As Date) As Boolean
    Function CallListSave(callList As CallList) As Integer
    ''' <summary>
    ''' Combines optional agency and clinic keys with an effective date and two flags that choose
    ''' between forecast and waitlist handling.
    ''' </summary>
    Function WaitListCriteriaRepeated(StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?, EffectiveDate As Date, isForecastModel As Boolean, isWaitlist As Boolean) As Boolean
    Function GetCallListCriterias(includeActive As Boolean) As List(Of CallListCriteria)
    Function DeleteCallListCriteria(CallListCriteriaID As Integer) As Boolean
    Function SaveOrUpdateCallListCriteria(CallListCriteria As CallListCriteria) As Integer
    Function IsCallListActive(clinicID As Integer) As Boolean
    Function CreateWicParticipantList() As Boolean
    Function GetEnvironmentalHealthExtract() As Boolean
    Function GetIndividualDetailedCarePlan(_Individual As Individual) As String
    ''' <summary>
    ''' IsWoman changes which individual's documents are meant, together with the family and
    ''' individual keys.
    ''' </summary>
    Function GetIndividualScannedDocuments(FamilyID As Integer, IndividualID As Integer, IsWoman As Boolean) As List(Of IndividualScannedDocument)
    Function ProcessMAROParticipantsList() As Boolean
    ''' <summary>
    ''' Returns a Date, so a caller gets the resulting EDD value back from the same call.
    ''' </summary>
    Function UpdatePregnancyEDD(ParticipantId As Integer, LatestEDD As Date) As Date
    Function GetUpdateDataItemAuditByID(ID As Integer) As UpdateDataItemAudit
    Function GetUpdateDataItemAuditsByIndividualID(IndividualID As Integer) As List(Of UpdateDataItemAudit)
    ''' <summary>
    ''' Wraps its input and output in request and response objects rather than separate arguments.
    ''' </summary>
    Function UpdateDataItem(Request As UpdateDataItemRequest) As UpdateDataItemResponse
End Interface

End Namespace
