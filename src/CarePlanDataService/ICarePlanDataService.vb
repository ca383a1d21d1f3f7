' Declares the WCF service contract that client proxies use to reach a remote care-plan data
' service. Each member is one request-reply SOAP operation: its OperationContract attribute fixes
' the message names, and its parameters and return value become the serialized request and reply
' bodies. The operations are grouped into regions for care plan statements, nutrition education,
' breast pump issuance, peer counseling, goals, activity history, detail lookups, referrals,
' providers, topics, organizations and detailed care plans. The interface holds no state and fixes
' no call order. Every Crossroads.Model type it carries must serialize the same way on both ends,
' and operations whose object graphs may hold Woman or Child instances declare them as known
' types.
Imports Crossroads.Model

Namespace CarePlanDataService
    ''' <summary>
    ''' The contract namespace set here is the prefix of every Action and ReplyAction below, and it
    ''' also qualifies the message elements. ConfigurationName is the key that a client endpoint in
    ''' configuration uses to select this contract. Changing either one on only one side means
    ''' client and service messages no longer match. The interface is declared Public so proxies and
    ''' channel factories outside the namespace can use it.
    ''' </summary>
    <System.ServiceModel.ServiceContract([Namespace]:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="CarePlanDataService.ICarePlanDataService"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Interface ICarePlanDataService
        ''' <summary>
        ''' Every Action below follows one pattern: the contract namespace, then
        ''' /ICarePlanDataService/, then the operation name. ReplyAction adds Response to that, so
        ''' this operation's reply action ends in AddOrUpdateCarePlanStatementResponse. The method
        ''' name and parameter names also name the XML wrapper elements, so renaming either changes
        ''' the wire format even if these strings stay. Here the whole request is one statement
        ''' object, and the Integer reply is whatever value the service returns for it.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateCarePlanStatement", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateCarePlanStatementResponse")>
        Function AddOrUpdateCarePlanStatement(ByVal CarePlanStatement As Crossroads.Model.CarePlanStatement) As Integer

        ''' <summary>
        ''' The argument is a single individual key and the reply is a list. The contract does not
        ''' say whether "no statements" comes back as an empty list or as Nothing, so callers should
        ''' allow for both.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetIndividualCarePlanStatements", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetIndividualCarePlanStatementsResponse")>
        Function GetIndividualCarePlanStatements(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanStatement)

        ''' <summary>
        ''' This is the family-level counterpart of the previous lookup. It takes one family key
        ''' instead of an individual key but returns the same CarePlanStatement list type, so one
        ''' display path can consume either reply.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetFamilyCarePlanStatements", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetFamilyCarePlanStatementsResponse")>
        Function GetFamilyCarePlanStatements(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanStatement)


#Region "Nutrition Education Contact Methods"

        ''' <summary>
        ''' ServiceKnownType registers Woman and Child with the serializer for this operation only.
        ''' That lets a reply whose contact graph holds either type, in a member declared as a
        ''' broader type, be read back. The same pair is repeated on each operation whose graph may
        ''' carry them. Leaving it off an operation makes that operation fail to deserialize such an
        ''' instance unless the types are made known another way.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactResponse"),
          System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
          System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function GetNutritionEducationContact(ByVal ID As Integer) As Crossroads.Model.NutritionEducationContact

        ''' <summary>
        ''' Unlike the previous operation, this one returns every contact for an individual as a
        ''' list and declares no Woman or Child known types. If a contact in this list ever carries
        ''' such an instance, its deserialization depends on those types being known elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContacts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactsResponse")>
        Function GetNutritionEducationContacts(ByVal IndividualId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact)

        ''' <summary>
        ''' Both keys are plain Integers and neither may be sent as nil. This differs from the
        ''' certification argument of GetCarePlanGoalAssignsForCertificationPeriod, which is
        ''' nullable.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactsByIndividualAndCertID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactsByIndividualAndCertIDResponse")>
        Function GetNutritionEducationContactsByIndividualAndCertID(ByVal IndividualId As Integer, ByVal CertificationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact)


        ''' <summary>
        ''' The second parameter is spelled IndividaulId. Because parameter names are the element
        ''' names in the request, it has to stay as it stands to match the service. The Woman and
        ''' Child known types apply in both directions here, so the detail object sent from the
        ''' client may itself hold such an instance.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateNutritionEducationContactDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateNutritionEducationContactDetailResponse"),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function SaveOrUpdateNutritionEducationContactDetail(ByVal ScheduledProgram As Crossroads.Model.NutritionEducationContactDetail, ByVal IndividaulId As Integer) As Integer

        ''' <summary>
        ''' Takes no arguments and returns the full topic list in one reply. Its size is bounded
        ''' only by the binding's maximum received message size on the client.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopics", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicsResponse")>
        Function GetNutritionEducationTopics() As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationTopic)

        ''' <summary>
        ''' Returns one DateTime for the topic set as a whole, since it takes no topic key. VB's
        ''' Date and System.DateTime are the same type, so this value compares directly with the
        ''' Date arguments used elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicsLatestUpdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicsLatestUpdateResponse")>
        Function GetNutritionEducationTopicsLatestUpdate() As System.DateTime

        ''' <summary>
        ''' The key is a contact detail ID, not a topic ID. The lookup goes from a recorded detail
        ''' to its topic, and GetNutritionEducationTopicByID below takes the topic's own key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicResponse")>
        Function GetNutritionEducationTopic(ByVal NutritionEducationContactDetailID As Integer) As Crossroads.Model.NutritionEducationTopic

        ''' <summary>
        ''' Returns detail records, not contact headers, for one individual. Compare
        ''' GetNutritionEducationContacts, which returns the contacts themselves for the same kind
        ''' of key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactDetailsByIndividual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactDetailsByIndividualResponse")>
        Function GetNutritionEducationContactDetailsByIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactDetail)

        ''' <summary>
        ''' Takes a list of individuals, one date and a free-form Mode string. The contract does not
        ''' limit Mode to any set of values, so the accepted strings are defined by the service
        ''' alone. A spelling the service does not recognise still passes through serialization
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactByIndividualAndDate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactByIndividualAndDateResponse")>
        Function GetNutritionEducationContactByIndividualAndDate(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal ContactDate As Date, ByVal Mode As String) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact)

        ''' <summary>
        ''' Returns a topic when given a topic method key. GetNutritionEducationTopicMethodByID,
        ''' with the same argument type, returns the method record instead.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicByClassMethodID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicByClassMethodIDResponse")>
        Function GetNutritionEducationTopicByClassMethodID(ByVal NutritionEducationTopicMethodID As Integer) As Crossroads.Model.NutritionEducationTopic

        ''' <summary>
        ''' Filters refusals by a start date, an end date and a list of clinic keys. The operation
        ''' name carries no Get prefix, but its Action string repeats the name exactly as declared
        ''' and must keep doing so.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/NutritionEducationClassRefusalsByClinicIDList", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/NutritionEducationClassRefusalsByClinicIDListResponse")>
        Function NutritionEducationClassRefusalsByClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactRefusal)


        ''' <summary>
        ''' Despite the ByFamily name, the argument is a list of individual keys, not a family key.
        ''' The caller assembles the family's member IDs before calling.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactDetailsByFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactDetailsByFamilyResponse")>
        Function GetNutritionEducationContactDetailsByFamily(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactDetail)

        ''' <summary>
        ''' The parameter name NutritionalEducationCotactID is part of the request element and must
        ''' be kept as written. The reply is a list, so one contact can yield several details.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactDetailsByNutritionEducationContactID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactDetailsByNutritionEducationContactIDResponse")>
        Function GetNutritionEducationContactDetailsByNutritionEducationContactID(ByVal NutritionalEducationCotactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactDetail)

        ''' <summary>
        ''' This is the single-record form of the detail lookups. Because it carries the Woman and
        ''' Child known types, the returned detail may reference either.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactDetailsByContactDetailID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactDetailsByContactDetailIDResponse"),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function GetNutritionEducationContactDetailsByContactDetailID(ByVal NutritionEducationContactDetailID As Integer) As Crossroads.Model.NutritionEducationContactDetail

        ''' <summary>
        ''' The Boolean reply is the only result the caller receives. A failure raised inside the
        ''' service arrives as a fault exception rather than as False.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteNutritionEducationContactDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteNutritionEducationContactDetailResponse")>
        Function DeleteNutritionEducationContactDetail(ByVal NtritionalEducationContactDetailID As Integer) As Boolean

        ''' <summary>
        ''' Looks up a topic method by its own key alone. The next operation adds a topic key to the
        ''' same lookup.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicMethodByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicMethodByIDResponse")>
        Function GetNutritionEducationTopicMethodByID(ByVal NutritionEducationTopicMethodID As Integer) As Crossroads.Model.NutritionEducationTopicMethod

        ''' <summary>
        ''' Needs both the method key and the topic key. Callers holding only the method key use
        ''' GetNutritionEducationTopicMethodByID above instead.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicMethod", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicMethodResponse")>
        Function GetNutritionEducationTopicMethod(ByVal NutritionEducationTopicMethodID As Integer, ByVal NutritionEducationTopicID As Integer) As Crossroads.Model.NutritionEducationTopicMethod


        ''' <summary>
        ''' The spelling NutritionalEducationProvider, with "Nutritional", is the model type's name
        ''' and also appears in the provider region below. It must match the type compiled into the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionalEducationProviderByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionalEducationProviderByIDResponse")>
        Function GetNutritionalEducationProviderByID(ByVal NutritionalEducationProviderID As Integer) As Crossroads.Model.NutritionalEducationProvider


        ''' <summary>
        ''' Sends a whole list of contacts in one request but gets back a single Integer. The reply
        ''' is therefore one value for the batch, not one value per contact.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveNutrionEducationContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveNutrionEducationContactResponse")>
        Function SaveNutrionEducationContact(ByVal NutritionEducationContacts As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact)) As Integer

        ''' <summary>
        ''' Returns refusals tied to one contact key. It reuses the NutritionalEducationCotactID
        ''' parameter spelling from the detail lookup above.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactRefusedByContactID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactRefusedByContactIDResponse")>
        Function GetNutritionEducationContactRefusedByContactID(ByVal NutritionalEducationCotactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactRefusal)

        ''' <summary>
        ''' Takes no arguments, so everything this process acts on comes from the service's own
        ''' data. The Boolean reply is its only result; service errors surface as faults.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/NutritionEducationEODProcess", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/NutritionEducationEODProcessResponse")>
        Function NutritionEducationEODProcess() As Boolean

        ''' <summary>
        ''' This is the list-of-individuals form of the contact lookup, returning contacts for all
        ''' the given keys in one reply. GetNutritionEducationContacts handles a single individual.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactByIndividual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationContactByIndividualResponse")>
        Function GetNutritionEducationContactByIndividual(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact)

#End Region


#Region "Breast Pump Methods"


        ''' <summary>
        ''' The activeOnly flag is the only filter. False and True are both sent as-is, and what
        ''' each returns is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceQuestions", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceQuestionsResponse")>
        Function GetBreastPumpIssuanceQuestions(ByVal activeOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceQuestion)

        ''' <summary>
        ''' Returns the answer choices defined for one question, keyed by the question ID. These are
        ''' BreastPumpIssuanceQuestionAnswer records, which differ from the recorded
        ''' BreastPumpIssuanceAnswer records returned per contact below.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceQuestionAnswersForQuestion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceQuestionAnswersForQuestionResponse")>
        Function GetBreastPumpIssuanceQuestionAnswersForQuestion(ByVal QuestionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceQuestionAnswer)


        ''' <summary>
        ''' This is the single-record form of the previous lookup, keyed by the answer choice's own
        ''' ID.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceQuestionAnswer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceQuestionAnswerResponse")>
        Function GetBreastPumpIssuanceQuestionAnswer(ByVal QuestionAnswerID As Integer) As Crossroads.Model.BreastPumpIssuanceQuestionAnswer

        ''' <summary>
        ''' Given one question's key, it returns a single question object. The name marks it as the
        ''' default next question, which implies the service orders questions into a sequence.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetDefaultNextQuestion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetDefaultNextQuestionResponse")>
        Function GetDefaultNextQuestion(ByVal QuestionID As Integer) As Crossroads.Model.BreastPumpIssuanceQuestion

        ''' <summary>
        ''' Returns the answers recorded against one issuance contact. The key is a contact ID, not
        ''' a question ID.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceAnswers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceAnswersResponse")>
        Function GetBreastPumpIssuanceAnswers(ByVal BreastPumpIssuanceContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceAnswer)

        ''' <summary>
        ''' Although the name is singular, the reply is a list, because one individual key can match
        ''' several issuance contacts.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceContactResponse")>
        Function GetBreastPumpIssuanceContact(ByVal IndividualId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceContact)

        ''' <summary>
        ''' Selects contacts by product type alone, with no individual or date filter.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceContactByProductType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceContactByProductTypeResponse")>
        Function GetBreastPumpIssuanceContactByProductType(ByVal ProductTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceContact)


        ''' <summary>
        ''' This is the same product-type selection as above with an AsOfDate added. The date
        ''' travels as a serialized DateTime, so its Kind and time of day reach the service as the
        ''' caller set them.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceContactReservationsByProductType", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceContactReservationsByProductTypeResponse")>
        Function GetBreastPumpIssuanceContactReservationsByProductType(ByVal ProductTypeID As Integer, ByVal AsOfDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceContact)

        ''' <summary>
        ''' Keyed by an inventory transaction ID, it returns one contact. It carries the Woman and
        ''' Child known types because the returned contact graph may hold them.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceContactByInventoryTransactionID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpIssuanceContactByInventoryTransactionIDResponse"),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function GetBreastPumpIssuanceContactByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.BreastPumpIssuanceContact


        ''' <summary>
        ''' Takes the owning contact's key plus a list of answer keys, so the deletion is scoped to
        ''' that contact. A Boolean reports the outcome for the whole list.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteBreastPumpIssuanceAnswers", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteBreastPumpIssuanceAnswersResponse")>
        Function DeleteBreastPumpIssuanceAnswers(ByVal BreastPumpIssuanceContactID As Integer, ByVal BreastPumpIssuanceAnswerIDs As System.Collections.Generic.List(Of Integer)) As Boolean

        ''' <summary>
        ''' The contact key travels separately from the answer object, so the service receives the
        ''' owning contact even when the answer itself does not carry it.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateBreastPumpIssuanceAnswer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateBreastPumpIssuanceAnswerResponse")>
        Function AddOrUpdateBreastPumpIssuanceAnswer(ByVal BreastPumpIssuanceContactID As Integer, ByVal BreastPumpIssuanceAnswer As Crossroads.Model.BreastPumpIssuanceAnswer) As Integer


        ''' <summary>
        ''' Pairs the contact object with an individual key and carries Woman and Child known types,
        ''' so the contact sent from the client may hold such an instance.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateBreastPumpIssuanceContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateBreastPumpIssuanceContactResponse"),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function AddOrUpdateBreastPumpIssuanceContact(ByVal BreastPumpIssuanceContact As Crossroads.Model.BreastPumpIssuanceContact, ByVal IndividualId As Integer) As Integer

        ''' <summary>
        ''' Saves one question definition and returns an Integer from the service.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateBreastPumpIssuanceQuestion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateBreastPumpIssuanceQuestionResponse")>
        Function AddOrUpdateBreastPumpIssuanceQuestion(ByVal BreastPumpIssuanceQuestion As Crossroads.Model.BreastPumpIssuanceQuestion) As Integer

        ''' <summary>
        ''' A Sub without IsOneWay is still request-reply. The caller blocks until the service sends
        ''' the empty reply, and any service-side failure comes back as a fault rather than being
        ''' lost.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/RemoveBreastPumpIssuanceQuestion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/RemoveBreastPumpIssuanceQuestionResponse")>
        Sub RemoveBreastPumpIssuanceQuestion(ByVal BreastPumpIssuanceQuestionID As Integer)


        ''' <summary>
        ''' Removes one answer choice by its key. Like the other Subs, it replies only to confirm
        ''' completion.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/RemoveBreastPumpIssuanceQuestionAnswer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/RemoveBreastPumpIssuanceQuestionAnswerResponse")>
        Sub RemoveBreastPumpIssuanceQuestionAnswer(ByVal BreastPumpIssuanceQuestionAnswerID As Integer)

        ''' <summary>
        ''' The key here is a question ID, so this removes answers by their question rather than one
        ''' answer by its own key as the previous operation does.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/RemoveBreastPumpIssuanceAnswersForQuestion", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/RemoveBreastPumpIssuanceAnswersForQuestionResponse")>
        Sub RemoveBreastPumpIssuanceAnswersForQuestion(ByVal BreastPumpIssuanceQuestionID As Integer)

        ''' <summary>
        ''' Saves one answer choice for a question and returns an Integer. The answer object is the
        ''' only argument, so any link to its question has to be inside that object.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateBreastPumpIssuanceQuestionAnswer", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateBreastPumpIssuanceQuestionAnswerResponse")>
        Function AddOrUpdateBreastPumpIssuanceQuestionAnswer(ByVal BreastPumpIssuanceQuestionAnswer As Crossroads.Model.BreastPumpIssuanceQuestionAnswer) As Integer


#End Region

#Region "Peer Counseling Contacts"



        ''' <summary>
        ''' The reply type is BreastFeedingPeerCounseling even though the operation speaks of
        ''' contacts. One individual key yields a list of those records.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetPeerCounselingContacts", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetPeerCounselingContactsResponse")>
        Function GetPeerCounselingContacts(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastFeedingPeerCounseling)

        ''' <summary>
        ''' The record and the individual key are sent as separate arguments, matching the pattern
        ''' of the other save operations that take an owner key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdatePeerCounseling", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdatePeerCounselingResponse")>
        Function SaveOrUpdatePeerCounseling(ByVal PeerCounseling As Crossroads.Model.BreastFeedingPeerCounseling, ByVal IndividualID As Integer) As Integer


        ''' <summary>
        ''' Deletes one peer counseling record by key and reports the outcome as a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeletePeerCounseling", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeletePeerCounselingResponse")>
        Function DeletePeerCounseling(ByVal PeerCounselingID As Integer) As Boolean

#End Region

#Region "GoalBank"
        ''' <summary>
        ''' This is add-only. There is no update variant for goals in this region, unlike the
        ''' AddOrUpdate operations for assigned goals.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddCarePlanGoal", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddCarePlanGoalResponse")>
        Function AddCarePlanGoal(ByVal CarePlanGoal As Crossroads.Model.CarePlanGoal) As Integer

        ''' <summary>
        ''' Only the goal key is sent. Whether a goal counts as free form is for the service to
        ''' check, not the contract.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteFreeFormGoal", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteFreeFormGoalResponse")>
        Function DeleteFreeFormGoal(ByVal CarePlanGoalID As Integer) As Boolean


        ''' <summary>
        ''' The single flag is the only filter, so False and True each select one group of goals.
        ''' GetCarePlanGoalsAll below takes no filter.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoals", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalsResponse")>
        Function GetCarePlanGoals(ByVal CanApplyToFamily As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoal)

        ''' <summary>
        ''' The unfiltered form of GetCarePlanGoals, taking no arguments.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalsAll", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalsAllResponse")>
        Function GetCarePlanGoalsAll() As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoal)

        ''' <summary>
        ''' Takes a family key and returns goal definitions rather than assignments. Compare
        ''' GetCarePlanGoalFamilyAssigns below, which returns CarePlanGoalAssigned records for the
        ''' same kind of key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalsByFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalsByFamilyResponse")>
        Function GetCarePlanGoalsByFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoal)


        ''' <summary>
        ''' Returns the goal assignments for one individual. The two history operations at the end
        ''' of this region return the same type for the same key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalAssigns", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalAssignsResponse")>
        Function GetCarePlanGoalAssigns(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned)


        ''' <summary>
        ''' CertificationId is nullable, so Nothing is sent as a nil element instead of a number.
        ''' Any value, including zero, is passed through unchanged, and how nil is treated is up to
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalAssignsForCertificationPeriod", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalAssignsForCertificationPeriodResponse")>
        Function GetCarePlanGoalAssignsForCertificationPeriod(ByVal IndividualID As Integer, ByVal CertificationId As Integer?) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned)

        ''' <summary>
        ''' This is the family-key form of GetCarePlanGoalAssigns.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalFamilyAssigns", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalFamilyAssignsResponse")>
        Function GetCarePlanGoalFamilyAssigns(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned)


        ''' <summary>
        ''' Saves one assignment and returns an Integer. The two operations that follow take lists
        ''' of assignments instead.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateCarePlanGoalAssigned", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateCarePlanGoalAssignedResponse")>
        Function AddOrUpdateCarePlanGoalAssigned(ByVal CarePlanGoalAssigned As Crossroads.Model.CarePlanGoalAssigned) As Integer

        ''' <summary>
        ''' ByRef makes the list an in/out parameter in WCF. The list is sent in the request, and
        ''' the service's copy comes back in the reply and replaces the caller's variable. Code that
        ''' kept a reference to the old list will not see the changes.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateCarePlanGoalAssignedAll", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateCarePlanGoalAssignedAllResponse")>
        Function AddOrUpdateCarePlanGoalAssignedAll(ByRef CarePlanGoalAssigned As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned)) As Boolean

        ''' <summary>
        ''' It has the same argument type as the previous operation but is passed ByVal. Nothing the
        ''' service changes in the list returns to the caller, who gets only the Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateCarePlanGoalAssigns", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/AddOrUpdateCarePlanGoalAssignsResponse")>
        Function AddOrUpdateCarePlanGoalAssigns(ByVal CarePlanGoalAssigned As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned)) As Boolean

        ''' <summary>
        ''' Deletes one assignment by key. This is separate from DeleteFreeFormGoal, which takes a
        ''' goal key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteCarePlanGoalAssigned", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteCarePlanGoalAssignedResponse")>
        Function DeleteCarePlanGoalAssigned(ByVal CarePlanGoalAssignedID As Integer) As Boolean

        ''' <summary>
        ''' Fetches one goal definition by the same key type that DeleteFreeFormGoal accepts.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoal", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalResponse")>
        Function GetCarePlanGoal(ByVal CarePlanGoalID As Integer) As Crossroads.Model.CarePlanGoal


        ''' <summary>
        ''' Returns the same CarePlanGoalAssigned type as GetCarePlanGoalAssigns for the same key.
        ''' The difference in content is defined by the service.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalAssignsHistoryForIndividual", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalAssignsHistoryForIndividualResponse")>
        Function GetCarePlanGoalAssignsHistoryForIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned)


        ''' <summary>
        ''' This is the family-key form of the individual history lookup above.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalAssignsHistoryForFamily", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCarePlanGoalAssignsHistoryForFamilyResponse")>
        Function GetCarePlanGoalAssignsHistoryForFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned)

#End Region

#Region "Activities"

        ''' <summary>
        ''' Takes both a list of individual keys and a family key, a date range, and three flags.
        ''' All seven arguments are sent on every call, so a caller cannot omit any of them. False
        ''' is an explicit value on the wire, not an absent one.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetAllActivityHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetAllActivityHistoryResponse")>
        Function GetAllActivityHistory(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal FamilyID As Integer,
                                       ByVal StartDate As System.DateTime, ByVal EndDate As System.DateTime, ByVal IsEBTEnabled As Boolean, ByVal IsDisconnected As Boolean,
                                       ByVal IsSelectedAllParticipant As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.JournalTransactionHistory)


        ''' <summary>
        ''' This adds an ActivityID to the arguments of GetAllActivityHistory, in a different order.
        ''' Because parameters map to elements by name, swapping same-typed arguments in a caller
        ''' still compiles but sends wrong values, for example a family key in the ActivityID slot.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetSelectedActivityHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetSelectedActivityHistoryResponse")>
        Function GetSelectedActivityHistory(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal ActivityID As Integer,
                                            ByVal FamilyID As Integer, ByVal StartDate As System.DateTime, ByVal EndDate As System.DateTime,
                                            ByVal IsEBTEnabled As Boolean, ByVal IsDisconnected As Boolean, ByVal IsSelectedAllParticipant As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.JournalTransactionHistory)

#End Region

#Region "Detailed CarePlan"


        ''' <summary>
        ''' The detail operations in this region each take one record key and return one model
        ''' object, typically for one history entry. Here a certification key returns a
        ''' Certification.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCertificationInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCertificationInformationResponse")>
        Function GetCertificationInformation(ByVal CertificationID As Integer) As Crossroads.Model.Certification

        ''' <summary>
        ''' The argument is named NutritionID, but the reply is a NutritionEducationContactDetail.
        ''' It carries the Woman and Child known types, as
        ''' GetNutritionEducationContactDetailsByContactDetailID does for the same return type.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationInformationResponse"),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function GetNutritionEducationInformation(ByVal NutritionID As Integer) As Crossroads.Model.NutritionEducationContactDetail

        ''' <summary>
        ''' Returns a BreastPumpIssuanceContact with Woman and Child known types, like the other
        ''' operations that return that type by a single key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetBreastPumpInformationResponse"),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function GetBreastPumpInformation(ByVal BreastPumpID As Integer) As Crossroads.Model.BreastPumpIssuanceContact

        ''' <summary>
        ''' Returns one referral detail by its key. DeleteReferralContactDetail below uses the same
        ''' kind of key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferralInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferralInformationResponse")>
        Function GetReferralInformation(ByVal ReferralContactDetailID As Integer) As Crossroads.Model.ReferralContactDetail

        ''' <summary>
        ''' The GoalsID key returns a CarePlanGoalAssigned, meaning an assignment rather than a goal
        ''' definition.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetGoalsInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetGoalsInformationResponse")>
        Function GetGoalsInformation(ByVal GoalsID As Integer) As Crossroads.Model.CarePlanGoalAssigned


        ''' <summary>
        ''' The Woman and Child known types let the returned card issuance graph hold either type.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCardIssuanceInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetCardIssuanceInformationResponse"),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function GetCardIssuanceInformation(ByVal CardIssuanceID As Integer) As Crossroads.Model.CardIssuance

        ''' <summary>
        ''' Takes a card issuance key, not a deactivation key, and returns a CardDeactivation. The
        ''' deactivation is reached through the issuance it belongs to.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/CardDeactivationInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/CardDeactivationInformationResponse"),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function CardDeactivationInformation(ByVal CardIssuanceID As Integer) As Crossroads.Model.CardDeactivation


        ''' <summary>
        ''' Returns one BreastFeedingPeerCounseling record, the same type that
        ''' GetPeerCounselingContacts returns in a list.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetPeerInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetPeerInformationResponse")>
        Function GetPeerInformation(ByVal PeerID As Integer) As Crossroads.Model.BreastFeedingPeerCounseling

        ''' <summary>
        ''' Returns one FoodInstrument by its key, with no known types declared for its graph.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetFoodInstrumentInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetFoodInstrumentInformationResponse")>
        Function GetFoodInstrumentInformation(ByVal FoodInstrumentID As Integer) As Crossroads.Model.FoodInstrument

        ''' <summary>
        ''' The argument is named FoodPrescribedID, but the reply type is FoodPrescriptionDetail.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetFoodPrescribedInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetFoodPrescribedInformationResponse")>
        Function GetFoodPrescribedInformation(ByVal FoodPrescribedID As Integer) As Crossroads.Model.FoodPrescriptionDetail

        ''' <summary>
        ''' The clinic form of the transfer log lookup. Unlike the family form below, it declares no
        ''' Woman or Child known types.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetTransferLogClinicInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetTransferLogClinicInformationResponse")>
        Function GetTransferLogClinicInformation(ByVal TransferLogClinicID As Integer) As Crossroads.Model.TransferLogClinic

        ''' <summary>
        ''' Carries the Woman and Child known types, so the returned family transfer log may hold
        ''' either type.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetTransferLogFamilyInformation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetTransferLogFamilyInformationResponse"),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function GetTransferLogFamilyInformation(ByVal TransferLogFamilyID As Integer) As Crossroads.Model.TransferLogFamily

#End Region


#Region "Referral Contact Methods"
        ''' <summary>
        ''' Returns one referral contact header by key. The parameter name is spelled
        ''' referalContactId, and the contract keeps that spelling on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferalContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferalContactResponse")>
        Function GetReferalContact(ByVal referalContactId As Integer) As Crossroads.Model.ReferralContact


        ''' <summary>
        ''' The detail object and its parent contact key are sent separately, so the service
        ''' receives the parent even for a new detail that does not yet reference it.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateReferralContactDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateReferralContactDetailResponse")>
        Function SaveOrUpdateReferralContactDetail(ByVal rc As Crossroads.Model.ReferralContactDetail, ByVal referralContactId As Integer) As Integer

        ''' <summary>
        ''' Every numeric argument is nullable, and both strings may be Nothing, so any of them can
        ''' be sent as nil. The contract does not fix which combination the service needs, for
        ''' example home coordinates plus Miles versus CountyID or ZipCode. SearchType is free text
        ''' whose accepted values the service alone defines.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetListOfReferredOrganization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetListOfReferredOrganizationResponse")>
        Function GetListOfReferredOrganization(ByVal HomeLatitude As Decimal?, ByVal HomeLongitude As Decimal?, ByVal ClinicLatitude As Decimal?, ByVal ClinicLongitude As Decimal?, ByVal ProgramID As Integer?, ByVal Miles As Integer?, ByVal SearchType As String, ByVal CountyID As Integer?, ByVal ZipCode As String) As System.Collections.Generic.List(Of Crossroads.Model.Organization)


        ''' <summary>
        ''' Unlike GetListOfReferredOrganization, these coordinates and the mile radius are not
        ''' nullable. The caller must supply real values, and the Decimals arrive without rounding.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetListOfClinicsByProximity", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetListOfClinicsByProximityResponse")>
        Function GetListOfClinicsByProximity(ByVal ClinicLatitude As Decimal, ByVal ClinicLongitude As Decimal, ByVal Miles As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicSearch)

        ''' <summary>
        ''' Returns all detail records under one referral contact, keyed by the parent's ID.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferalContactDetailsForRefContactID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferalContactDetailsForRefContactIDResponse")>
        Function GetReferalContactDetailsForRefContactID(ByVal refId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ReferralContactDetail)


        ''' <summary>
        ''' This is the reverse of the previous lookup: a detail key returns its parent referral
        ''' contact.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferalContactByContactDetailID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferalContactByContactDetailIDResponse")>
        Function GetReferalContactByContactDetailID(ByVal refContactDetailId As Integer) As Crossroads.Model.ReferralContact


        ''' <summary>
        ''' Saves a list of referral contacts in one request and returns a single Boolean for the
        ''' whole batch.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateReferralContact", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateReferralContactResponse")>
        Function SaveOrUpdateReferralContact(ByVal ReferralContacts As System.Collections.Generic.List(Of Crossroads.Model.ReferralContact)) As Boolean

        ''' <summary>
        ''' Takes a list of individual keys, so one call covers several people. The reply is a flat
        ''' list of contacts.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferralContactHistory", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetReferralContactHistoryResponse")>
        Function GetReferralContactHistory(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.ReferralContact)

        ''' <summary>
        ''' Returns one organization by key. The organization region below has the list and save
        ''' operations for the same type.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetOrganization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetOrganizationResponse")>
        Function GetOrganization(ByVal OrganizationID As Integer) As Crossroads.Model.Organization


        ''' <summary>
        ''' Keyed by a physical address ID, it returns the generic Address model type.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetAddressByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetAddressByIDResponse")>
        Function GetAddressByID(ByVal PhysicalAddressID As Integer) As Crossroads.Model.Address


        ''' <summary>
        ''' A contact person key returns the generic Person model type.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetContactPerson", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetContactPersonResponse")>
        Function GetContactPerson(ByVal ContactPersonID As Integer) As Crossroads.Model.Person


        ''' <summary>
        ''' Deletes one referral detail and reports the outcome as a Boolean. GetReferralInformation
        ''' and SaveOrUpdateReferralContactDetail work on the same records.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteReferralContactDetail", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/DeleteReferralContactDetailResponse")>
        Function DeleteReferralContactDetail(ByVal ReferralContactDetailID As Integer) As Boolean

#End Region


#Region "Nutritional Education Provider Methods"

        ''' <summary>
        ''' Saves a provider object and returns an Integer. The matching lookup by key is
        ''' GetNutritionalEducationProviderByID in the nutrition education region.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateNutritionEducationProvider", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateNutritionEducationProviderResponse")>
        Function SaveOrUpdateNutritionEducationProvider(ByVal NutritionEducationProvider As Crossroads.Model.NutritionalEducationProvider) As Integer


        ''' <summary>
        ''' Takes no arguments and returns every provider in one list.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationProviders", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationProvidersResponse")>
        Function GetNutritionEducationProviders() As System.Collections.Generic.List(Of Crossroads.Model.NutritionalEducationProvider)

#End Region

#Region "Nutrition Education Topic Methods"


        ''' <summary>
        ''' Unlike most save operations here, it returns the topic object instead of an Integer. The
        ''' caller receives the service's version of the whole record after saving.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateNutritionEducationTopic", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateNutritionEducationTopicResponse")>
        Function SaveOrUpdateNutritionEducationTopic(ByVal NutritionEducationTopic As Crossroads.Model.NutritionEducationTopic) As Crossroads.Model.NutritionEducationTopic

        ''' <summary>
        ''' Keyed by the topic's own ID, unlike GetNutritionEducationTopic, which starts from a
        ''' contact detail key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicByID", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetNutritionEducationTopicByIDResponse")>
        Function GetNutritionEducationTopicByID(ByVal NutritionEducationTopicID As Integer) As Crossroads.Model.NutritionEducationTopic

#End Region


#Region "Organization Methods"
        ''' <summary>
        ''' Takes no arguments and returns every organization in one list.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetAllOrganizations", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetAllOrganizationsResponse")>
        Function GetAllOrganizations() As System.Collections.Generic.List(Of Crossroads.Model.Organization)

        ''' <summary>
        ''' Like the topic save, this returns the organization object itself, so the reply replaces
        ''' the caller's copy instead of reporting only a key.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateReferralOrganization", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/SaveOrUpdateReferralOrganizationResponse")>
        Function SaveOrUpdateReferralOrganization(ByVal Organization As Crossroads.Model.Organization) As Crossroads.Model.Organization

        ''' <summary>
        ''' The leading underscore in _OrganizationID is part of the request element name and must
        ''' be kept. The reply lists the organization's hours as separate HoursOfOperation records.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetOrganizationHoursOfOperation", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetOrganizationHoursOfOperationResponse")>
        Function GetOrganizationHoursOfOperation(ByVal _OrganizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation)

#End Region


#Region "Care Plan Detailed Methods"
        ''' <summary>
        ''' Sends a whole Individual object and a CarePlanType, not keys. The Woman and Child known
        ''' types let the argument and the returned IndividualDetailedCarePlan hold either type.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetPregnantWomanDetailedCarePlanData", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/GetPregnantWomanDetailedCarePlanDataResponse"),
           System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>
        Function GetPregnantWomanDetailedCarePlanData(ByVal _individual As Crossroads.Model.Individual, ByVal _CarePlanType As Crossroads.Model.CarePlanType) As Crossroads.Model.IndividualDetailedCarePlan

        ''' <summary>
        ''' Date is a value type, so the reply always carries a date and cannot be Nothing. The two
        ''' keys are sent with certification first and individual second.
        ''' </summary>
        <System.ServiceModel.OperationContract([Action]:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/PrevCertEndDateWithIn30DaysOfCertStartdate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/ICarePlanDataService/PrevCertEndDateWithIn30DaysOfCertStartdateResponse")>
        Function PrevCertEndDateWithIn30DaysOfCertStartdate(ByVal CertId As Integer, ByVal IndId As Integer) As Date


#End Region


    End Interface
End Namespace
