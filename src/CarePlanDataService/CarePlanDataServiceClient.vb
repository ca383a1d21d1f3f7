' Provides a typed WCF client for the ICarePlanDataService contract. Each operation method passes
' its arguments, in declared order, to MyBase.Channel and returns whatever that proxy returns. The
' constructors only choose where the endpoint comes from: configuration by name, configuration
' with a replaced address, or a binding and address given in code. The class adds no fields of its
' own. The channel is created the first time Channel is read and is reused by later calls on the
' same instance. Option Strict On rules out late binding, so every forwarded call is checked
' against the interface signature at compile time.
Option Strict On
Option Explicit On

Imports Crossroads.Model

Namespace CarePlanDataService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members. Stepping into a call
    ''' therefore does not stop inside the forwarding code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CarePlanDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of CarePlanDataService.ICarePlanDataService)
        Implements CarePlanDataService.ICarePlanDataService
        
        ''' <summary>
        ''' With no endpoint name, ClientBase looks up the endpoint for ICarePlanDataService in the
        ''' application configuration. It throws when the configuration holds no endpoint, or more
        ''' than one endpoint, for that contract.
        ''' </summary>
        Public Sub New()
            ' Nothing is sent over the network here. The channel is created and opened only when
            ' an operation first reads MyBase.Channel, so an unreachable service shows up on the
            ' first call, not at construction.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match the name attribute of a client endpoint element for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Constructing with a name that matches no endpoint element fails at this point,
            ' before any operation is attempted.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string replaces the address of the named endpoint, while the binding and behaviors
        ''' still come from configuration. A string that is not a valid absolute URI throws when the
        ''' address is built.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' This overload lets one configured endpoint point at different hosts without editing
            ' the configuration file. Every host then gets the same binding settings.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can
        ''' carry an identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Because the whole address is replaced, any identity on the supplied EndpointAddress
            ' takes the place of the one listed on the configured endpoint.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from the given binding and address without reading any endpoint
        ''' element from configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configured endpoint behaviors are applied. Add any that are needed through the
            ' Endpoint property before the first operation call, since the channel factory cannot
            ' be changed once it is open.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The statement object is serialized into the request, so values the service assigns on
        ''' its copy never reach the caller's instance. The Integer result is the only data that
        ''' comes back.
        ''' </summary>
        Public Function AddOrUpdateCarePlanStatement(ByVal CarePlanStatement As Crossroads.Model.CarePlanStatement) As Integer Implements CarePlanDataService.ICarePlanDataService.AddOrUpdateCarePlanStatement
            Return MyBase.Channel.AddOrUpdateCarePlanStatement(CarePlanStatement)
        End Function
        
        ''' <summary>
        ''' The list is built fresh from each reply. Two calls with the same IndividualID return
        ''' lists that are not reference-equal, even when their contents match.
        ''' </summary>
        Public Function GetIndividualCarePlanStatements(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanStatement) Implements CarePlanDataService.ICarePlanDataService.GetIndividualCarePlanStatements
            Return MyBase.Channel.GetIndividualCarePlanStatements(IndividualID)
        End Function
        
        ''' <summary>
        ''' FamilyID is not checked on this side, so 0 or a negative value reaches the service
        ''' unchanged.
        ''' </summary>
        Public Function GetFamilyCarePlanStatements(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanStatement) Implements CarePlanDataService.ICarePlanDataService.GetFamilyCarePlanStatements
            Return MyBase.Channel.GetFamilyCarePlanStatements(FamilyID)
        End Function
        
        ''' <summary>
        ''' This returns one record rather than a list. A reply that carries a null arrives as
        ''' Nothing, so check the result before dereferencing it.
        ''' </summary>
        Public Function GetNutritionEducationContact(ByVal ID As Integer) As Crossroads.Model.NutritionEducationContact Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContact
            Return MyBase.Channel.GetNutritionEducationContact(ID)
        End Function
        
        ''' <summary>
        ''' This takes one individual ID. GetNutritionEducationContactByIndividual is the separate
        ''' operation that takes a list of IDs.
        ''' </summary>
        Public Function GetNutritionEducationContacts(ByVal IndividualId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContacts
            Return MyBase.Channel.GetNutritionEducationContacts(IndividualId)
        End Function
        
        ''' <summary>
        ''' Individual ID comes first and certification ID second. Both are Integer, so passing them
        ''' the other way round compiles and queries the wrong records.
        ''' </summary>
        Public Function GetNutritionEducationContactsByIndividualAndCertID(ByVal IndividualId As Integer, ByVal CertificationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContactsByIndividualAndCertID
            ' The call relays both Integers in declared order. Named arguments at the call site
            ' are the only guard against a swap.
            Return MyBase.Channel.GetNutritionEducationContactsByIndividualAndCertID(IndividualId, CertificationID)
        End Function
        
        ''' <summary>
        ''' The parameter name IndividaulId is used as it stands. The detail object goes first and
        ''' the Integer second, and the returned Integer is the only data that comes back from the
        ''' save.
        ''' </summary>
        Public Function SaveOrUpdateNutritionEducationContactDetail(ByVal ScheduledProgram As Crossroads.Model.NutritionEducationContactDetail, ByVal IndividaulId As Integer) As Integer Implements CarePlanDataService.ICarePlanDataService.SaveOrUpdateNutritionEducationContactDetail
            Return MyBase.Channel.SaveOrUpdateNutritionEducationContactDetail(ScheduledProgram, IndividaulId)
        End Function
        
        ''' <summary>
        ''' Nothing is cached in this class, so every call requests the full topic list again and
        ''' costs a round trip.
        ''' </summary>
        Public Function GetNutritionEducationTopics() As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationTopic) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationTopics
            Return MyBase.Channel.GetNutritionEducationTopics
        End Function
        
        ''' <summary>
        ''' Date is a value type, so this call never returns Nothing. Compare the result with an
        ''' earlier one to tell whether it changed.
        ''' </summary>
        Public Function GetNutritionEducationTopicsLatestUpdate() As Date Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationTopicsLatestUpdate
            Return MyBase.Channel.GetNutritionEducationTopicsLatestUpdate
        End Function
        
        ''' <summary>
        ''' The key is a contact detail ID, not a topic ID. GetNutritionEducationTopicByID and
        ''' GetNutritionEducationTopicByClassMethodID are the lookups by other keys.
        ''' </summary>
        Public Function GetNutritionEducationTopic(ByVal NutritionEducationContactDetailID As Integer) As Crossroads.Model.NutritionEducationTopic Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationTopic
            Return MyBase.Channel.GetNutritionEducationTopic(NutritionEducationContactDetailID)
        End Function
        
        ''' <summary>
        ''' This is the per-individual form. GetNutritionEducationContactDetailsByFamily takes a
        ''' list of individual IDs instead.
        ''' </summary>
        Public Function GetNutritionEducationContactDetailsByIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactDetail) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContactDetailsByIndividual
            Return MyBase.Channel.GetNutritionEducationContactDetailsByIndividual(IndividualID)
        End Function
        
        ''' <summary>
        ''' Mode is sent exactly as given and is not checked against any set of values here, so the
        ''' service alone decides which values it accepts. ContactDate is serialized together with
        ''' its DateTimeKind.
        ''' </summary>
        Public Function GetNutritionEducationContactByIndividualAndDate(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal ContactDate As Date, ByVal Mode As String) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContactByIndividualAndDate
            Return MyBase.Channel.GetNutritionEducationContactByIndividualAndDate(IndividualIDs, ContactDate, Mode)
        End Function
        
        ''' <summary>
        ''' The parameter is named NutritionEducationTopicMethodID while the method name says
        ''' ClassMethodID. The value is relayed unchanged either way.
        ''' </summary>
        Public Function GetNutritionEducationTopicByClassMethodID(ByVal NutritionEducationTopicMethodID As Integer) As Crossroads.Model.NutritionEducationTopic Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationTopicByClassMethodID
            Return MyBase.Channel.GetNutritionEducationTopicByClassMethodID(NutritionEducationTopicMethodID)
        End Function
        
        ''' <summary>
        ''' The two dates come before the clinic list here, while GetAllActivityHistory puts its
        ''' list first. A Date and a List differ in type, so a call copied in the wrong order fails
        ''' to compile instead of sending the wrong values.
        ''' </summary>
        Public Function NutritionEducationClassRefusalsByClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactRefusal) Implements CarePlanDataService.ICarePlanDataService.NutritionEducationClassRefusalsByClinicIDList
            Return MyBase.Channel.NutritionEducationClassRefusalsByClinicIDList(StartDate, EndDate, ClinicIDs)
        End Function
        
        Public Function GetNutritionEducationContactDetailsByFamily(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactDetail) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContactDetailsByFamily
            ' An empty list and Nothing reach the service as different values. The empty list is
            ' serialized as an empty collection, and Nothing is serialized as a null.
            Return MyBase.Channel.GetNutritionEducationContactDetailsByFamily(IndividualIDs)
        End Function
        
        ''' <summary>
        ''' The parameter name NutritionalEducationCotactID is used as it stands. This returns every
        ''' detail record for one contact as a list.
        ''' </summary>
        Public Function GetNutritionEducationContactDetailsByNutritionEducationContactID(ByVal NutritionalEducationCotactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactDetail) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContactDetailsByNutritionEducationContactID
            Return MyBase.Channel.GetNutritionEducationContactDetailsByNutritionEducationContactID(NutritionalEducationCotactID)
        End Function
        
        Public Function GetNutritionEducationContactDetailsByContactDetailID(ByVal NutritionEducationContactDetailID As Integer) As Crossroads.Model.NutritionEducationContactDetail Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContactDetailsByContactDetailID
            ' Despite the plural name, the result is a single NutritionEducationContactDetail and
            ' not a list.
            Return MyBase.Channel.GetNutritionEducationContactDetailsByContactDetailID(NutritionEducationContactDetailID)
        End Function
        
        Public Function DeleteNutritionEducationContactDetail(ByVal NtritionalEducationContactDetailID As Integer) As Boolean Implements CarePlanDataService.ICarePlanDataService.DeleteNutritionEducationContactDetail
            ' A False result and a thrown exception are separate failure paths, and the caller has
            ' to handle both.
            Return MyBase.Channel.DeleteNutritionEducationContactDetail(NtritionalEducationContactDetailID)
        End Function
        
        Public Function GetNutritionEducationTopicMethodByID(ByVal NutritionEducationTopicMethodID As Integer) As Crossroads.Model.NutritionEducationTopicMethod Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationTopicMethodByID
            ' This looks up by one key only. GetNutritionEducationTopicMethod below also takes a
            ' topic ID as a second key.
            Return MyBase.Channel.GetNutritionEducationTopicMethodByID(NutritionEducationTopicMethodID)
        End Function
        
        ''' <summary>
        ''' Topic method ID comes first and topic ID second. Both are Integer, so the order is not
        ''' checked at compile time.
        ''' </summary>
        Public Function GetNutritionEducationTopicMethod(ByVal NutritionEducationTopicMethodID As Integer, ByVal NutritionEducationTopicID As Integer) As Crossroads.Model.NutritionEducationTopicMethod Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationTopicMethod
            Return MyBase.Channel.GetNutritionEducationTopicMethod(NutritionEducationTopicMethodID, NutritionEducationTopicID)
        End Function
        
        ''' <summary>
        ''' Both Nutritional and Nutrition spellings occur in member and type names in this class. A
        ''' text search for one spelling misses the members that use the other.
        ''' </summary>
        Public Function GetNutritionalEducationProviderByID(ByVal NutritionalEducationProviderID As Integer) As Crossroads.Model.NutritionalEducationProvider Implements CarePlanDataService.ICarePlanDataService.GetNutritionalEducationProviderByID
            Return MyBase.Channel.GetNutritionalEducationProviderByID(NutritionalEducationProviderID)
        End Function
        
        ''' <summary>
        ''' The name SaveNutrionEducationContact must match the contract exactly. The whole list
        ''' goes in one request, so the message grows with the list, and one Integer comes back for
        ''' the batch rather than one per item.
        ''' </summary>
        Public Function SaveNutrionEducationContact(ByVal NutritionEducationContacts As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact)) As Integer Implements CarePlanDataService.ICarePlanDataService.SaveNutrionEducationContact
            Return MyBase.Channel.SaveNutrionEducationContact(NutritionEducationContacts)
        End Function
        
        ''' <summary>
        ''' Refusals are keyed by contact here. NutritionEducationClassRefusalsByClinicIDList
        ''' returns the same NutritionEducationContactRefusal type, filtered by clinic list and date
        ''' range instead.
        ''' </summary>
        Public Function GetNutritionEducationContactRefusedByContactID(ByVal NutritionalEducationCotactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContactRefusal) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContactRefusedByContactID
            Return MyBase.Channel.GetNutritionEducationContactRefusedByContactID(NutritionalEducationCotactID)
        End Function
        
        ''' <summary>
        ''' With no arguments and only a Boolean back, nothing on this side records what the
        ''' operation did. A long-running call is bounded by the binding's send timeout and raises a
        ''' TimeoutException when it exceeds that limit.
        ''' </summary>
        Public Function NutritionEducationEODProcess() As Boolean Implements CarePlanDataService.ICarePlanDataService.NutritionEducationEODProcess
            Return MyBase.Channel.NutritionEducationEODProcess
        End Function
        
        ''' <summary>
        ''' The whole ID list is serialized into a single request. GetNutritionEducationContacts is
        ''' the form that takes one ID.
        ''' </summary>
        Public Function GetNutritionEducationContactByIndividual(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NutritionEducationContact) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationContactByIndividual
            Return MyBase.Channel.GetNutritionEducationContactByIndividual(IndividualIDs)
        End Function
        
        ''' <summary>
        ''' No overload omits activeOnly, so every call site states its choice explicitly, and the
        ''' flag is always sent.
        ''' </summary>
        Public Function GetBreastPumpIssuanceQuestions(ByVal activeOnly As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceQuestion) Implements CarePlanDataService.ICarePlanDataService.GetBreastPumpIssuanceQuestions
            Return MyBase.Channel.GetBreastPumpIssuanceQuestions(activeOnly)
        End Function
        
        ''' <summary>
        ''' Answers are fetched by question ID. GetBreastPumpIssuanceQuestionAnswer fetches one
        ''' answer by its own ID.
        ''' </summary>
        Public Function GetBreastPumpIssuanceQuestionAnswersForQuestion(ByVal QuestionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceQuestionAnswer) Implements CarePlanDataService.ICarePlanDataService.GetBreastPumpIssuanceQuestionAnswersForQuestion
            Return MyBase.Channel.GetBreastPumpIssuanceQuestionAnswersForQuestion(QuestionID)
        End Function
        
        Public Function GetBreastPumpIssuanceQuestionAnswer(ByVal QuestionAnswerID As Integer) As Crossroads.Model.BreastPumpIssuanceQuestionAnswer Implements CarePlanDataService.ICarePlanDataService.GetBreastPumpIssuanceQuestionAnswer
            Return MyBase.Channel.GetBreastPumpIssuanceQuestionAnswer(QuestionAnswerID)
        End Function
        
        ''' <summary>
        ''' Both the input ID and the result refer to questions. The service decides which question
        ''' is returned; this method only relays it.
        ''' </summary>
        Public Function GetDefaultNextQuestion(ByVal QuestionID As Integer) As Crossroads.Model.BreastPumpIssuanceQuestion Implements CarePlanDataService.ICarePlanDataService.GetDefaultNextQuestion
            Return MyBase.Channel.GetDefaultNextQuestion(QuestionID)
        End Function
        
        ''' <summary>
        ''' BreastPumpIssuanceAnswer, keyed here by contact ID, is a different model type from
        ''' BreastPumpIssuanceQuestionAnswer, which the lookups above key by question.
        ''' </summary>
        Public Function GetBreastPumpIssuanceAnswers(ByVal BreastPumpIssuanceContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceAnswer) Implements CarePlanDataService.ICarePlanDataService.GetBreastPumpIssuanceAnswers
            Return MyBase.Channel.GetBreastPumpIssuanceAnswers(BreastPumpIssuanceContactID)
        End Function
        
        ''' <summary>
        ''' The name is singular, but the result is a list of contacts for one individual.
        ''' </summary>
        Public Function GetBreastPumpIssuanceContact(ByVal IndividualId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceContact) Implements CarePlanDataService.ICarePlanDataService.GetBreastPumpIssuanceContact
            Return MyBase.Channel.GetBreastPumpIssuanceContact(IndividualId)
        End Function
        
        Public Function GetBreastPumpIssuanceContactByProductType(ByVal ProductTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceContact) Implements CarePlanDataService.ICarePlanDataService.GetBreastPumpIssuanceContactByProductType
            Return MyBase.Channel.GetBreastPumpIssuanceContactByProductType(ProductTypeID)
        End Function
        
        ''' <summary>
        ''' AsOfDate is sent as a full Date, including its time of day and DateTimeKind. Two calls
        ''' on the same day with different times therefore send different values.
        ''' </summary>
        Public Function GetBreastPumpIssuanceContactReservationsByProductType(ByVal ProductTypeID As Integer, ByVal AsOfDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceContact) Implements CarePlanDataService.ICarePlanDataService.GetBreastPumpIssuanceContactReservationsByProductType
            Return MyBase.Channel.GetBreastPumpIssuanceContactReservationsByProductType(ProductTypeID, AsOfDate)
        End Function
        
        ''' <summary>
        ''' This returns a single contact, or Nothing if the reply carries a null.
        ''' </summary>
        Public Function GetBreastPumpIssuanceContactByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.BreastPumpIssuanceContact Implements CarePlanDataService.ICarePlanDataService.GetBreastPumpIssuanceContactByInventoryTransactionID
            Return MyBase.Channel.GetBreastPumpIssuanceContactByInventoryTransactionID(InventoryTransactionID)
        End Function
        
        ''' <summary>
        ''' The contact ID and the list of answer IDs are sent together in one request.
        ''' </summary>
        Public Function DeleteBreastPumpIssuanceAnswers(ByVal BreastPumpIssuanceContactID As Integer, ByVal BreastPumpIssuanceAnswerIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements CarePlanDataService.ICarePlanDataService.DeleteBreastPumpIssuanceAnswers
            ' The Boolean covers the whole batch and there is no result per ID. A partial outcome
            ' cannot be told apart from full success or full failure on this side.
            Return MyBase.Channel.DeleteBreastPumpIssuanceAnswers(BreastPumpIssuanceContactID, BreastPumpIssuanceAnswerIDs)
        End Function
        
        Public Function AddOrUpdateBreastPumpIssuanceAnswer(ByVal BreastPumpIssuanceContactID As Integer, ByVal BreastPumpIssuanceAnswer As Crossroads.Model.BreastPumpIssuanceAnswer) As Integer Implements CarePlanDataService.ICarePlanDataService.AddOrUpdateBreastPumpIssuanceAnswer
            ' The contact ID leads and the answer object follows. The answer object sent is not
            ' updated with anything the service assigns.
            Return MyBase.Channel.AddOrUpdateBreastPumpIssuanceAnswer(BreastPumpIssuanceContactID, BreastPumpIssuanceAnswer)
        End Function
        
        ''' <summary>
        ''' Here the object leads and the ID follows, the reverse of
        ''' AddOrUpdateBreastPumpIssuanceAnswer. The types differ, so a swapped call fails to
        ''' compile.
        ''' </summary>
        Public Function AddOrUpdateBreastPumpIssuanceContact(ByVal BreastPumpIssuanceContact As Crossroads.Model.BreastPumpIssuanceContact, ByVal IndividualId As Integer) As Integer Implements CarePlanDataService.ICarePlanDataService.AddOrUpdateBreastPumpIssuanceContact
            Return MyBase.Channel.AddOrUpdateBreastPumpIssuanceContact(BreastPumpIssuanceContact, IndividualId)
        End Function
        
        ''' <summary>
        ''' The Integer result is the only data that comes back. The question object passed in keeps
        ''' its original values.
        ''' </summary>
        Public Function AddOrUpdateBreastPumpIssuanceQuestion(ByVal BreastPumpIssuanceQuestion As Crossroads.Model.BreastPumpIssuanceQuestion) As Integer Implements CarePlanDataService.ICarePlanDataService.AddOrUpdateBreastPumpIssuanceQuestion
            Return MyBase.Channel.AddOrUpdateBreastPumpIssuanceQuestion(BreastPumpIssuanceQuestion)
        End Function
        
        ''' <summary>
        ''' There is no return value. A failed removal shows up only as an exception from the call.
        ''' </summary>
        Public Sub RemoveBreastPumpIssuanceQuestion(ByVal BreastPumpIssuanceQuestionID As Integer) Implements CarePlanDataService.ICarePlanDataService.RemoveBreastPumpIssuanceQuestion
            MyBase.Channel.RemoveBreastPumpIssuanceQuestion(BreastPumpIssuanceQuestionID)
        End Sub
        
        ''' <summary>
        ''' There is no return value. A failed removal shows up only as an exception from the call.
        ''' </summary>
        Public Sub RemoveBreastPumpIssuanceQuestionAnswer(ByVal BreastPumpIssuanceQuestionAnswerID As Integer) Implements CarePlanDataService.ICarePlanDataService.RemoveBreastPumpIssuanceQuestionAnswer
            MyBase.Channel.RemoveBreastPumpIssuanceQuestionAnswer(BreastPumpIssuanceQuestionAnswerID)
        End Sub
        
        ''' <summary>
        ''' There is no return value. A failed removal shows up only as an exception from the call.
        ''' </summary>
        Public Sub RemoveBreastPumpIssuanceAnswersForQuestion(ByVal BreastPumpIssuanceQuestionID As Integer) Implements CarePlanDataService.ICarePlanDataService.RemoveBreastPumpIssuanceAnswersForQuestion
            ' Removing a question and removing its answers are separate calls with no transaction
            ' between them in this class. If the second call fails, the first one has already been
            ' done.
            MyBase.Channel.RemoveBreastPumpIssuanceAnswersForQuestion(BreastPumpIssuanceQuestionID)
        End Sub
        
        ''' <summary>
        ''' As with AddOrUpdateBreastPumpIssuanceQuestion, only the Integer result returns any data
        ''' from the save.
        ''' </summary>
        Public Function AddOrUpdateBreastPumpIssuanceQuestionAnswer(ByVal BreastPumpIssuanceQuestionAnswer As Crossroads.Model.BreastPumpIssuanceQuestionAnswer) As Integer Implements CarePlanDataService.ICarePlanDataService.AddOrUpdateBreastPumpIssuanceQuestionAnswer
            Return MyBase.Channel.AddOrUpdateBreastPumpIssuanceQuestionAnswer(BreastPumpIssuanceQuestionAnswer)
        End Function
        
        ''' <summary>
        ''' Each BreastFeedingPeerCounseling in the list is a new object deserialized from the
        ''' reply.
        ''' </summary>
        Public Function GetPeerCounselingContacts(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastFeedingPeerCounseling) Implements CarePlanDataService.ICarePlanDataService.GetPeerCounselingContacts
            Return MyBase.Channel.GetPeerCounselingContacts(IndividualID)
        End Function
        
        ''' <summary>
        ''' The object goes first and IndividualID second, the same order used by
        ''' AddOrUpdateBreastPumpIssuanceContact.
        ''' </summary>
        Public Function SaveOrUpdatePeerCounseling(ByVal PeerCounseling As Crossroads.Model.BreastFeedingPeerCounseling, ByVal IndividualID As Integer) As Integer Implements CarePlanDataService.ICarePlanDataService.SaveOrUpdatePeerCounseling
            Return MyBase.Channel.SaveOrUpdatePeerCounseling(PeerCounseling, IndividualID)
        End Function
        
        ''' <summary>
        ''' A False result and an exception are separate outcomes for the caller to handle.
        ''' </summary>
        Public Function DeletePeerCounseling(ByVal PeerCounselingID As Integer) As Boolean Implements CarePlanDataService.ICarePlanDataService.DeletePeerCounseling
            Return MyBase.Channel.DeletePeerCounseling(PeerCounselingID)
        End Function
        
        ''' <summary>
        ''' This class has no update counterpart for a goal. Only AddCarePlanGoal exists for
        ''' CarePlanGoal itself.
        ''' </summary>
        Public Function AddCarePlanGoal(ByVal CarePlanGoal As Crossroads.Model.CarePlanGoal) As Integer Implements CarePlanDataService.ICarePlanDataService.AddCarePlanGoal
            Return MyBase.Channel.AddCarePlanGoal(CarePlanGoal)
        End Function
        
        ''' <summary>
        ''' This is the only operation in this class that deletes a CarePlanGoal by its ID.
        ''' </summary>
        Public Function DeleteFreeFormGoal(ByVal CarePlanGoalID As Integer) As Boolean Implements CarePlanDataService.ICarePlanDataService.DeleteFreeFormGoal
            Return MyBase.Channel.DeleteFreeFormGoal(CarePlanGoalID)
        End Function
        
        ''' <summary>
        ''' The Boolean is relayed as given. GetCarePlanGoalsAll is the separate operation with no
        ''' argument.
        ''' </summary>
        Public Function GetCarePlanGoals(ByVal CanApplyToFamily As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoal) Implements CarePlanDataService.ICarePlanDataService.GetCarePlanGoals
            Return MyBase.Channel.GetCarePlanGoals(CanApplyToFamily)
        End Function
        
        Public Function GetCarePlanGoalsAll() As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoal) Implements CarePlanDataService.ICarePlanDataService.GetCarePlanGoalsAll
            Return MyBase.Channel.GetCarePlanGoalsAll
        End Function
        
        ''' <summary>
        ''' This is keyed by family. GetCarePlanGoalFamilyAssigns returns the assigned records for a
        ''' family rather than the goals.
        ''' </summary>
        Public Function GetCarePlanGoalsByFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoal) Implements CarePlanDataService.ICarePlanDataService.GetCarePlanGoalsByFamily
            Return MyBase.Channel.GetCarePlanGoalsByFamily(FamilyID)
        End Function
        
        ''' <summary>
        ''' This returns CarePlanGoalAssigned records, not CarePlanGoal, for one individual.
        ''' </summary>
        Public Function GetCarePlanGoalAssigns(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned) Implements CarePlanDataService.ICarePlanDataService.GetCarePlanGoalAssigns
            Return MyBase.Channel.GetCarePlanGoalAssigns(IndividualID)
        End Function
        
        ''' <summary>
        ''' A CertificationId of Nothing is sent as a null, kept distinct from 0.
        ''' </summary>
        Public Function GetCarePlanGoalAssignsForCertificationPeriod(ByVal IndividualID As Integer, ByVal CertificationId As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned) Implements CarePlanDataService.ICarePlanDataService.GetCarePlanGoalAssignsForCertificationPeriod
            Return MyBase.Channel.GetCarePlanGoalAssignsForCertificationPeriod(IndividualID, CertificationId)
        End Function
        
        Public Function GetCarePlanGoalFamilyAssigns(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned) Implements CarePlanDataService.ICarePlanDataService.GetCarePlanGoalFamilyAssigns
            Return MyBase.Channel.GetCarePlanGoalFamilyAssigns(FamilyID)
        End Function
        
        ''' <summary>
        ''' This is the single-item form. AddOrUpdateCarePlanGoalAssignedAll and
        ''' AddOrUpdateCarePlanGoalAssigns are the list forms.
        ''' </summary>
        Public Function AddOrUpdateCarePlanGoalAssigned(ByVal CarePlanGoalAssigned As Crossroads.Model.CarePlanGoalAssigned) As Integer Implements CarePlanDataService.ICarePlanDataService.AddOrUpdateCarePlanGoalAssigned
            Return MyBase.Channel.AddOrUpdateCarePlanGoalAssigned(CarePlanGoalAssigned)
        End Function
        
        ''' <summary>
        ''' The list is passed ByRef, so the call sends it to the service and then writes the list
        ''' from the reply back into the caller's variable. After the call that variable can point
        ''' to a different list object than the one passed in. Any other reference kept to the
        ''' original list will not see what the service changed. The Boolean result and the replaced
        ''' list are two separate outputs, and both need checking.
        ''' </summary>
        Public Function AddOrUpdateCarePlanGoalAssignedAll(ByRef CarePlanGoalAssigned As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned)) As Boolean Implements CarePlanDataService.ICarePlanDataService.AddOrUpdateCarePlanGoalAssignedAll
            ' The list from the reply is assigned into the caller's variable whether the Boolean
            ' is True or False. If the call throws, the variable is left as it was.
            Return MyBase.Channel.AddOrUpdateCarePlanGoalAssignedAll(CarePlanGoalAssigned)
        End Function
        
        ''' <summary>
        ''' Unlike AddOrUpdateCarePlanGoalAssignedAll, this takes the list ByVal. The caller's
        ''' variable keeps the list it passed, and nothing the service changes on its side comes
        ''' back through it.
        ''' </summary>
        Public Function AddOrUpdateCarePlanGoalAssigns(ByVal CarePlanGoalAssigned As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned)) As Boolean Implements CarePlanDataService.ICarePlanDataService.AddOrUpdateCarePlanGoalAssigns
            Return MyBase.Channel.AddOrUpdateCarePlanGoalAssigns(CarePlanGoalAssigned)
        End Function
        
        ''' <summary>
        ''' This deletes one assigned record by its ID. The goal it refers to is not touched by this
        ''' call.
        ''' </summary>
        Public Function DeleteCarePlanGoalAssigned(ByVal CarePlanGoalAssignedID As Integer) As Boolean Implements CarePlanDataService.ICarePlanDataService.DeleteCarePlanGoalAssigned
            Return MyBase.Channel.DeleteCarePlanGoalAssigned(CarePlanGoalAssignedID)
        End Function
        
        ''' <summary>
        ''' This is a single goal lookup. Nothing is returned from any cache on this side.
        ''' </summary>
        Public Function GetCarePlanGoal(ByVal CarePlanGoalID As Integer) As Crossroads.Model.CarePlanGoal Implements CarePlanDataService.ICarePlanDataService.GetCarePlanGoal
            Return MyBase.Channel.GetCarePlanGoal(CarePlanGoalID)
        End Function
        
        ''' <summary>
        ''' This keys the history by individual. GetCarePlanGoalAssignsHistoryForFamily is the
        ''' family-keyed form.
        ''' </summary>
        Public Function GetCarePlanGoalAssignsHistoryForIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned) Implements CarePlanDataService.ICarePlanDataService.GetCarePlanGoalAssignsHistoryForIndividual
            Return MyBase.Channel.GetCarePlanGoalAssignsHistoryForIndividual(IndividualID)
        End Function
        
        Public Function GetCarePlanGoalAssignsHistoryForFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CarePlanGoalAssigned) Implements CarePlanDataService.ICarePlanDataService.GetCarePlanGoalAssignsHistoryForFamily
            Return MyBase.Channel.GetCarePlanGoalAssignsHistoryForFamily(FamilyID)
        End Function
        
        ''' <summary>
        ''' The three Booleans go in a fixed order: IsEBTEnabled, IsDisconnected,
        ''' IsSelectedAllParticipant. Because they share a type, a swapped pair compiles without
        ''' warning. FamilyID comes directly after the ID list in this method.
        ''' </summary>
        Public Function GetAllActivityHistory(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal IsEBTEnabled As Boolean, ByVal IsDisconnected As Boolean, ByVal IsSelectedAllParticipant As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.JournalTransactionHistory) Implements CarePlanDataService.ICarePlanDataService.GetAllActivityHistory
            ' StartDate and EndDate also share a type, so a reversed range compiles. Nothing here
            ' checks that StartDate is not later than EndDate.
            Return MyBase.Channel.GetAllActivityHistory(IndividualIDs, FamilyID, StartDate, EndDate, IsEBTEnabled, IsDisconnected, IsSelectedAllParticipant)
        End Function
        
        ''' <summary>
        ''' ActivityID is inserted between the ID list and FamilyID. Any call moved between this
        ''' method and GetAllActivityHistory therefore has to shift every positional argument after
        ''' the list.
        ''' </summary>
        Public Function GetSelectedActivityHistory(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer), ByVal ActivityID As Integer, ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal IsEBTEnabled As Boolean, ByVal IsDisconnected As Boolean, ByVal IsSelectedAllParticipant As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.JournalTransactionHistory) Implements CarePlanDataService.ICarePlanDataService.GetSelectedActivityHistory
            ' Apart from ActivityID, the inputs match GetAllActivityHistory, including the same
            ' Date pair and Boolean tail.
            Return MyBase.Channel.GetSelectedActivityHistory(IndividualIDs, ActivityID, FamilyID, StartDate, EndDate, IsEBTEnabled, IsDisconnected, IsSelectedAllParticipant)
        End Function
        
        ''' <summary>
        ''' Each Information lookup from here through GetTransferLogFamilyInformation takes one
        ''' Integer key and returns one model object built from the reply.
        ''' </summary>
        Public Function GetCertificationInformation(ByVal CertificationID As Integer) As Crossroads.Model.Certification Implements CarePlanDataService.ICarePlanDataService.GetCertificationInformation
            Return MyBase.Channel.GetCertificationInformation(CertificationID)
        End Function
        
        ''' <summary>
        ''' The result type is NutritionEducationContactDetail, the same type returned by
        ''' GetNutritionEducationContactDetailsByContactDetailID.
        ''' </summary>
        Public Function GetNutritionEducationInformation(ByVal NutritionID As Integer) As Crossroads.Model.NutritionEducationContactDetail Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationInformation
            Return MyBase.Channel.GetNutritionEducationInformation(NutritionID)
        End Function
        
        ''' <summary>
        ''' This returns a BreastPumpIssuanceContact, the same type that the other breast pump
        ''' contact lookups return.
        ''' </summary>
        Public Function GetBreastPumpInformation(ByVal BreastPumpID As Integer) As Crossroads.Model.BreastPumpIssuanceContact Implements CarePlanDataService.ICarePlanDataService.GetBreastPumpInformation
            Return MyBase.Channel.GetBreastPumpInformation(BreastPumpID)
        End Function
        
        Public Function GetReferralInformation(ByVal ReferralContactDetailID As Integer) As Crossroads.Model.ReferralContactDetail Implements CarePlanDataService.ICarePlanDataService.GetReferralInformation
            Return MyBase.Channel.GetReferralInformation(ReferralContactDetailID)
        End Function
        
        ''' <summary>
        ''' The result is a CarePlanGoalAssigned record, not a CarePlanGoal.
        ''' </summary>
        Public Function GetGoalsInformation(ByVal GoalsID As Integer) As Crossroads.Model.CarePlanGoalAssigned Implements CarePlanDataService.ICarePlanDataService.GetGoalsInformation
            Return MyBase.Channel.GetGoalsInformation(GoalsID)
        End Function
        
        Public Function GetCardIssuanceInformation(ByVal CardIssuanceID As Integer) As Crossroads.Model.CardIssuance Implements CarePlanDataService.ICarePlanDataService.GetCardIssuanceInformation
            Return MyBase.Channel.GetCardIssuanceInformation(CardIssuanceID)
        End Function
        
        ''' <summary>
        ''' Unlike its neighbours, this name has no Get prefix. It is keyed by CardIssuanceID, the
        ''' same key GetCardIssuanceInformation uses.
        ''' </summary>
        Public Function CardDeactivationInformation(ByVal CardIssuanceID As Integer) As Crossroads.Model.CardDeactivation Implements CarePlanDataService.ICarePlanDataService.CardDeactivationInformation
            Return MyBase.Channel.CardDeactivationInformation(CardIssuanceID)
        End Function
        
        ''' <summary>
        ''' This returns the same BreastFeedingPeerCounseling type that GetPeerCounselingContacts
        ''' returns as a list.
        ''' </summary>
        Public Function GetPeerInformation(ByVal PeerID As Integer) As Crossroads.Model.BreastFeedingPeerCounseling Implements CarePlanDataService.ICarePlanDataService.GetPeerInformation
            Return MyBase.Channel.GetPeerInformation(PeerID)
        End Function
        
        Public Function GetFoodInstrumentInformation(ByVal FoodInstrumentID As Integer) As Crossroads.Model.FoodInstrument Implements CarePlanDataService.ICarePlanDataService.GetFoodInstrumentInformation
            Return MyBase.Channel.GetFoodInstrumentInformation(FoodInstrumentID)
        End Function
        
        ''' <summary>
        ''' The key is named FoodPrescribedID, and the result type is FoodPrescriptionDetail.
        ''' </summary>
        Public Function GetFoodPrescribedInformation(ByVal FoodPrescribedID As Integer) As Crossroads.Model.FoodPrescriptionDetail Implements CarePlanDataService.ICarePlanDataService.GetFoodPrescribedInformation
            Return MyBase.Channel.GetFoodPrescribedInformation(FoodPrescribedID)
        End Function
        
        Public Function GetTransferLogClinicInformation(ByVal TransferLogClinicID As Integer) As Crossroads.Model.TransferLogClinic Implements CarePlanDataService.ICarePlanDataService.GetTransferLogClinicInformation
            Return MyBase.Channel.GetTransferLogClinicInformation(TransferLogClinicID)
        End Function
        
        ''' <summary>
        ''' This is the family-keyed sibling of GetTransferLogClinicInformation. Each one returns
        ''' its own model type.
        ''' </summary>
        Public Function GetTransferLogFamilyInformation(ByVal TransferLogFamilyID As Integer) As Crossroads.Model.TransferLogFamily Implements CarePlanDataService.ICarePlanDataService.GetTransferLogFamilyInformation
            Return MyBase.Channel.GetTransferLogFamilyInformation(TransferLogFamilyID)
        End Function
        
        ''' <summary>
        ''' Referal and Referral spellings both occur in this class, for example here and in
        ''' SaveOrUpdateReferralContact. Searching for one spelling misses the other.
        ''' </summary>
        Public Function GetReferalContact(ByVal referalContactId As Integer) As Crossroads.Model.ReferralContact Implements CarePlanDataService.ICarePlanDataService.GetReferalContact
            Return MyBase.Channel.GetReferalContact(referalContactId)
        End Function
        
        ''' <summary>
        ''' The detail object rc goes first and the referral contact ID second. Only the Integer
        ''' comes back from the save.
        ''' </summary>
        Public Function SaveOrUpdateReferralContactDetail(ByVal rc As Crossroads.Model.ReferralContactDetail, ByVal referralContactId As Integer) As Integer Implements CarePlanDataService.ICarePlanDataService.SaveOrUpdateReferralContactDetail
            Return MyBase.Channel.SaveOrUpdateReferralContactDetail(rc, referralContactId)
        End Function
        
        ''' <summary>
        ''' The four coordinates are positional and share one type: home latitude, home longitude,
        ''' clinic latitude, clinic longitude. Swapping any two still compiles and sends a different
        ''' search. Each Nullable argument that is Nothing travels as a null, not as zero.
        ''' </summary>
        Public Function GetListOfReferredOrganization(ByVal HomeLatitude As System.Nullable(Of Decimal), ByVal HomeLongitude As System.Nullable(Of Decimal), ByVal ClinicLatitude As System.Nullable(Of Decimal), ByVal ClinicLongitude As System.Nullable(Of Decimal), ByVal ProgramID As System.Nullable(Of Integer), ByVal Miles As System.Nullable(Of Integer), ByVal SearchType As String, ByVal CountyID As System.Nullable(Of Integer), ByVal ZipCode As String) As System.Collections.Generic.List(Of Crossroads.Model.Organization) Implements CarePlanDataService.ICarePlanDataService.GetListOfReferredOrganization
            ' SearchType and ZipCode are plain strings that are not checked here. Miles is
            ' Nullable in this method, unlike in GetListOfClinicsByProximity.
            Return MyBase.Channel.GetListOfReferredOrganization(HomeLatitude, HomeLongitude, ClinicLatitude, ClinicLongitude, ProgramID, Miles, SearchType, CountyID, ZipCode)
        End Function
        
        ''' <summary>
        ''' These coordinates are not Nullable, so there is no way to leave one out. A 0 here is
        ''' sent as a real coordinate value.
        ''' </summary>
        Public Function GetListOfClinicsByProximity(ByVal ClinicLatitude As Decimal, ByVal ClinicLongitude As Decimal, ByVal Miles As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicSearch) Implements CarePlanDataService.ICarePlanDataService.GetListOfClinicsByProximity
            ' Miles is a plain Integer here, so it is always sent with a value.
            Return MyBase.Channel.GetListOfClinicsByProximity(ClinicLatitude, ClinicLongitude, Miles)
        End Function
        
        ''' <summary>
        ''' This lists the details for one contact. GetReferalContactByContactDetailID goes the
        ''' other way, from a detail ID to its contact.
        ''' </summary>
        Public Function GetReferalContactDetailsForRefContactID(ByVal refId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ReferralContactDetail) Implements CarePlanDataService.ICarePlanDataService.GetReferalContactDetailsForRefContactID
            Return MyBase.Channel.GetReferalContactDetailsForRefContactID(refId)
        End Function
        
        Public Function GetReferalContactByContactDetailID(ByVal refContactDetailId As Integer) As Crossroads.Model.ReferralContact Implements CarePlanDataService.ICarePlanDataService.GetReferalContactByContactDetailID
            Return MyBase.Channel.GetReferalContactByContactDetailID(refContactDetailId)
        End Function
        
        ''' <summary>
        ''' The whole list is saved in one request. The single Boolean gives no result for each
        ''' contact.
        ''' </summary>
        Public Function SaveOrUpdateReferralContact(ByVal ReferralContacts As System.Collections.Generic.List(Of Crossroads.Model.ReferralContact)) As Boolean Implements CarePlanDataService.ICarePlanDataService.SaveOrUpdateReferralContact
            Return MyBase.Channel.SaveOrUpdateReferralContact(ReferralContacts)
        End Function
        
        ''' <summary>
        ''' The ID list is serialized into one request. An empty list and Nothing arrive at the
        ''' service as different values.
        ''' </summary>
        Public Function GetReferralContactHistory(ByVal IndividualIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.ReferralContact) Implements CarePlanDataService.ICarePlanDataService.GetReferralContactHistory
            Return MyBase.Channel.GetReferralContactHistory(IndividualIDs)
        End Function
        
        ''' <summary>
        ''' This is a single lookup. GetAllOrganizations returns the full list.
        ''' </summary>
        Public Function GetOrganization(ByVal OrganizationID As Integer) As Crossroads.Model.Organization Implements CarePlanDataService.ICarePlanDataService.GetOrganization
            Return MyBase.Channel.GetOrganization(OrganizationID)
        End Function
        
        ''' <summary>
        ''' This returns an Address looked up by PhysicalAddressID.
        ''' </summary>
        Public Function GetAddressByID(ByVal PhysicalAddressID As Integer) As Crossroads.Model.Address Implements CarePlanDataService.ICarePlanDataService.GetAddressByID
            Return MyBase.Channel.GetAddressByID(PhysicalAddressID)
        End Function
        
        ''' <summary>
        ''' The result is a Person object deserialized from the reply.
        ''' </summary>
        Public Function GetContactPerson(ByVal ContactPersonID As Integer) As Crossroads.Model.Person Implements CarePlanDataService.ICarePlanDataService.GetContactPerson
            Return MyBase.Channel.GetContactPerson(ContactPersonID)
        End Function
        
        ''' <summary>
        ''' This deletes by detail ID. A False result is separate from an exception and needs its
        ''' own handling.
        ''' </summary>
        Public Function DeleteReferralContactDetail(ByVal ReferralContactDetailID As Integer) As Boolean Implements CarePlanDataService.ICarePlanDataService.DeleteReferralContactDetail
            Return MyBase.Channel.DeleteReferralContactDetail(ReferralContactDetailID)
        End Function
        
        ''' <summary>
        ''' Only the Integer returns from this save, unlike SaveOrUpdateNutritionEducationTopic,
        ''' which returns the whole object.
        ''' </summary>
        Public Function SaveOrUpdateNutritionEducationProvider(ByVal NutritionEducationProvider As Crossroads.Model.NutritionalEducationProvider) As Integer Implements CarePlanDataService.ICarePlanDataService.SaveOrUpdateNutritionEducationProvider
            Return MyBase.Channel.SaveOrUpdateNutritionEducationProvider(NutritionEducationProvider)
        End Function
        
        ''' <summary>
        ''' Nothing is cached, so each call fetches the provider list again.
        ''' </summary>
        Public Function GetNutritionEducationProviders() As System.Collections.Generic.List(Of Crossroads.Model.NutritionalEducationProvider) Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationProviders
            Return MyBase.Channel.GetNutritionEducationProviders
        End Function
        
        ''' <summary>
        ''' The returned topic is built from the reply message and is a separate object from the
        ''' argument. Values the service sets are only visible on the return value.
        ''' </summary>
        Public Function SaveOrUpdateNutritionEducationTopic(ByVal NutritionEducationTopic As Crossroads.Model.NutritionEducationTopic) As Crossroads.Model.NutritionEducationTopic Implements CarePlanDataService.ICarePlanDataService.SaveOrUpdateNutritionEducationTopic
            Return MyBase.Channel.SaveOrUpdateNutritionEducationTopic(NutritionEducationTopic)
        End Function
        
        ''' <summary>
        ''' This is the lookup by topic ID. The other topic lookups in this class take a contact
        ''' detail ID or a topic method ID.
        ''' </summary>
        Public Function GetNutritionEducationTopicByID(ByVal NutritionEducationTopicID As Integer) As Crossroads.Model.NutritionEducationTopic Implements CarePlanDataService.ICarePlanDataService.GetNutritionEducationTopicByID
            Return MyBase.Channel.GetNutritionEducationTopicByID(NutritionEducationTopicID)
        End Function
        
        ''' <summary>
        ''' This has no filter or caching, so every call fetches every organization.
        ''' </summary>
        Public Function GetAllOrganizations() As System.Collections.Generic.List(Of Crossroads.Model.Organization) Implements CarePlanDataService.ICarePlanDataService.GetAllOrganizations
            Return MyBase.Channel.GetAllOrganizations
        End Function
        
        ''' <summary>
        ''' As with SaveOrUpdateNutritionEducationTopic, the returned organization is a separate
        ''' object from the argument. Read values the service sets from the return value.
        ''' </summary>
        Public Function SaveOrUpdateReferralOrganization(ByVal Organization As Crossroads.Model.Organization) As Crossroads.Model.Organization Implements CarePlanDataService.ICarePlanDataService.SaveOrUpdateReferralOrganization
            Return MyBase.Channel.SaveOrUpdateReferralOrganization(Organization)
        End Function
        
        ''' <summary>
        ''' The leading underscore in _OrganizationID is part of the parameter name only. The value
        ''' is relayed unchanged.
        ''' </summary>
        Public Function GetOrganizationHoursOfOperation(ByVal _OrganizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation) Implements CarePlanDataService.ICarePlanDataService.GetOrganizationHoursOfOperation
            Return MyBase.Channel.GetOrganizationHoursOfOperation(_OrganizationID)
        End Function
        
        ''' <summary>
        ''' The whole Individual object is serialized into the request, not just an identifier.
        ''' Message size therefore grows with the object's serialized members.
        ''' </summary>
        Public Function GetPregnantWomanDetailedCarePlanData(ByVal _individual As Crossroads.Model.Individual, ByVal _CarePlanType As Crossroads.Model.CarePlanType) As Crossroads.Model.IndividualDetailedCarePlan Implements CarePlanDataService.ICarePlanDataService.GetPregnantWomanDetailedCarePlanData
            ' The result is a new IndividualDetailedCarePlan. The _individual argument is not
            ' updated by the call.
            Return MyBase.Channel.GetPregnantWomanDetailedCarePlanData(_individual, _CarePlanType)
        End Function
        
        ''' <summary>
        ''' Certification ID comes first and individual ID second, the reverse of
        ''' GetNutritionEducationContactsByIndividualAndCertID. Both are Integer, so a swap
        ''' compiles.
        ''' </summary>
        Public Function PrevCertEndDateWithIn30DaysOfCertStartdate(ByVal CertId As Integer, ByVal IndId As Integer) As Date Implements CarePlanDataService.ICarePlanDataService.PrevCertEndDateWithIn30DaysOfCertStartdate
            ' Date is a value type, so this call never returns Nothing.
            Return MyBase.Channel.PrevCertEndDateWithIn30DaysOfCertStartdate(CertId, IndId)
        End Function
    End Class
End Namespace
