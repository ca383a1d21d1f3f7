' Adapts the care plan, nutrition education, breast pump, peer counseling, goal, activity history
' and referral operations of a remote WCF service to the ICarePlanDataService interface. The only
' shared state is the generated proxy in m_Svc. CreateServiceClient builds that proxy, and New
' calls it once so the field is set before any interface method reads it. Each interface method
' reads the channel state, gets a replacement proxy from CreateServiceClient when that state is
' Faulted, and then passes its arguments straight into the matching proxy operation. Results come
' back unaltered, except where the interface promises an IList; those results are copied with
' ToList first. Offline addressing, serializer limits and credentials are all set inside
' CreateServiceClient, so they change only when a proxy is rebuilt.
Imports System.ServiceModel.Description
Imports System.ServiceModel
Imports Crossroads.Model

Namespace Crossroads.ProxyService
    ''' <summary>
    ''' Implements ICarePlanDataService by forwarding each call unchanged to the generated
    ''' CarePlanDataServiceClient proxy. Every method follows one pattern: rebuild the proxy if its
    ''' channel has faulted, then make exactly one service call. This class does no caching,
    ''' validation or retrying, so service and transport exceptions reach the caller as thrown.
    ''' </summary>
    Public Class CarePlanDataServiceWrapper
        Inherits DataServiceBase
        Implements ICarePlanDataService

#Region "Service Client to the Data Layer Service"
        ''' <summary>
        ''' The one proxy shared by all methods of this instance. It is created in the constructor
        ''' and only ever replaced, never set to Nothing.
        ''' </summary>
        Private m_Svc As CarePlanDataService.CarePlanDataServiceClient

        ''' <summary>
        ''' Builds a new proxy and stores it in m_Svc. It runs from the constructor and again
        ''' whenever a method finds the current channel faulted. Every endpoint change below must
        ''' happen here, before the first operation call opens the channel. WCF does not allow the
        ''' channel factory's endpoint settings to change once it is open.
        ''' </summary>
        Private Sub CreateServiceClient()
            ' When New makes the first call, the field is still Nothing and this branch is
            ' skipped. On a rebuild, the old proxy is aborted rather than closed. Close on a
            ' faulted WCF channel throws, while Abort tears the channel down at once without
            ' raising. The rebuild therefore does not itself fail on the dead channel.
            If m_Svc IsNot Nothing Then
                m_Svc.Abort()
            End If
            ' The name must match a client endpoint in the application configuration. If none
            ' matches, the constructor throws, and so does every caller of this method, including
            ' New.
            m_Svc = New CarePlanDataService.CarePlanDataServiceClient("WSHttpBinding_ICarePlanDataService")
            ' IsOffline is read only when the client is built. A change in offline state therefore
            ' takes effect at the next rebuild, not on a client that is still healthy.
            If WrapperHelper.IsOffline Then
                ' The configured address is passed to WrapperHelper with "CarePlan" to derive the
                ' local address. Only the address is swapped; binding, contract and other
                ' configured settings stay as they are.
                m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "CarePlan", True))
                ' Only in offline mode, each operation's MaxItemsInObjectGraph is raised to
                ' Int32.MaxValue, so the serializer's object count limit does not reject large
                ' result graphs. Online calls keep whatever limit the configuration sets.
                ' Operations without a DataContractSerializerOperationBehavior are skipped.
                For Each _OperationDescription As OperationDescription In m_Svc.Endpoint.Contract.Operations
                    ' Find returns Nothing when an operation has no behavior of that type, which
                    ' is why the result is tested before use.
                    Dim dataContractBehavior As DataContractSerializerOperationBehavior = _OperationDescription.Behaviors.Find(Of DataContractSerializerOperationBehavior)()
                    If dataContractBehavior IsNot Nothing Then
                        ' Int32.MaxValue is the largest value this property can hold. In offline
                        ' mode no practical item count limit is left for these operations.
                        dataContractBehavior.MaxItemsInObjectGraph = Int32.MaxValue
                    End If
                Next
            End If

            ' The behaviors collection is keyed by type and holds at most one ClientCredentials.
            ' The configured instance must be removed before the replacement is added, because
            ' adding a second one of the same type throws. This step runs in both online and
            ' offline mode.
            Dim _credentials As ClientCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of ClientCredentials)
            ' Lookup and removal act on the channel factory's endpoint. ClientBase exposes that
            ' same endpoint as m_Svc.Endpoint, so the credentials attach to whichever address was
            ' set above.
            m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(_credentials)
            ' Credentials are requested from GetClientCredentials again on every rebuild, not
            ' carried over from the faulted client.
            m_Svc.ChannelFactory.Endpoint.Behaviors.Add(GetClientCredentials(True))
        End Sub
#End Region


        ''' <summary>
        ''' The proxy is built eagerly. Configuration and credential errors therefore surface when
        ''' the wrapper is created, not on the first call.
        ''' </summary>
        Public Sub New()
            ' Because this runs before any interface method can be reached, every method may read
            ' m_Svc.InnerChannel without checking for Nothing.
            CreateServiceClient()
        End Sub


#Region "Functions and Subroutines"

#Region "Carepaln statements"
        ''' <summary>
        ''' Sends the statement in one request and returns the Integer the service reports. Nothing
        ''' here tells an add apart from an update; the same proxy operation handles both.
        ''' </summary>
        Public Function AddOrUpdateCarePlanStatement(CarePlanStatement As Model.CarePlanStatement) As Integer Implements Model.ICarePlanDataService.AddOrUpdateCarePlanStatement
            ' A faulted WCF channel rejects every further call, so the client is rebuilt first.
            ' Only the Faulted state is checked. If a fault is raised during the call below, it is
            ' not retried here: the exception goes to the caller, and the next call on this
            ' wrapper gets the new client.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                ' After the rebuild, m_Svc refers to a fresh proxy whose channel is Created rather
                ' than Faulted. The call below therefore goes out on a new channel, and the old
                ' one has already been aborted.
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateCarePlanStatement(CarePlanStatement)
        End Function
        ''' <summary>
        ''' IndividualID is sent as is. Zero or negative values are not filtered out here.
        ''' </summary>
        Public Function GetIndividualCarePlanStatements(IndividualID As Integer) As List(Of CarePlanStatement) Implements ICarePlanDataService.GetIndividualCarePlanStatements
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The proxy's result is returned directly, so a Nothing result reaches the caller as
            ' Nothing.
            Return m_Svc.GetIndividualCarePlanStatements(IndividualID)
        End Function
        ''' <summary>
        ''' Same pattern as the individual lookup, keyed by FamilyID. The proxy's List is returned
        ''' directly, with no copy.
        ''' </summary>
        Public Function GetFamilyCarePlanStatements(FamilyID As Integer) As List(Of CarePlanStatement) Implements ICarePlanDataService.GetFamilyCarePlanStatements
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFamilyCarePlanStatements(FamilyID)
        End Function


#End Region

#Region "Nutrition Education Addendum"

#Region "Nutrition Education Provider"
        ''' <summary>
        ''' Returns one contact for ID with no conversion, so a Nothing reply passes through to the
        ''' caller unchanged.
        ''' </summary>
        Public Function GetNutritionEducationContact(ID As Integer) As NutritionEducationContact Implements ICarePlanDataService.GetNutritionEducationContact
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationContact(ID)
        End Function

        ''' <summary>
        ''' Because of the copy below, a caller that adds to or removes from the returned list
        ''' changes only the new List, not the object the proxy produced.
        ''' </summary>
        Public Function GetNutritionEducationContacts(IndividualId As Integer) As IList(Of NutritionEducationContact) Implements ICarePlanDataService.GetNutritionEducationContacts
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' ToList copies the proxy's result into a new List to match the interface's IList
            ' return type. If the service returns Nothing, ToList throws ArgumentNullException
            ' here. This differs from methods that return the proxy result directly and pass
            ' Nothing through.
            Return m_Svc.GetNutritionEducationContacts(IndividualId).ToList()
        End Function

        ''' <summary>
        ''' Both keys are Integers passed in declared order. Swapping them at a call site would
        ''' compile and would query with the values in the wrong places.
        ''' </summary>
        Public Function GetNutritionEducationContactsByIndividualAndCertID(IndividualId As Integer, CertificationID As Integer) As List(Of NutritionEducationContact) Implements ICarePlanDataService.GetNutritionEducationContactsByIndividualAndCertID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationContactsByIndividualAndCertID(IndividualId, CertificationID)
        End Function

        ''' <summary>
        ''' The detail goes first and the individual second, and the proxy call keeps that order.
        ''' The Integer result is the service's reply, passed through untouched.
        ''' </summary>
        Public Function SaveOrUpdateNutritionEducationContactDetail(ScheduledProgram As NutritionEducationContactDetail, IndividaulId As Integer) As Integer Implements ICarePlanDataService.SaveOrUpdateNutritionEducationContactDetail
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveOrUpdateNutritionEducationContactDetail(ScheduledProgram, IndividaulId)
        End Function

        ''' <summary>
        ''' Every call makes a fresh round trip and builds a new List through ToList, even when the
        ''' topics have not changed since the last call.
        ''' </summary>
        Public Function GetNutritionEducationTopics() As IList(Of NutritionEducationTopic) Implements ICarePlanDataService.GetNutritionEducationTopics
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Same ToList rule applies: an empty result gives an empty list, but a Nothing result
            ' throws instead of being returned.
            Return m_Svc.GetNutritionEducationTopics.ToList()
        End Function

        ''' <summary>
        ''' DateTime is a value type, so unlike the list methods this one has no Nothing result. A
        ''' failed call reaches the caller only as an exception.
        ''' </summary>
        Public Function GetNutritionEducationTopicsLatestUpdate() As DateTime Implements ICarePlanDataService.GetNutritionEducationTopicsLatestUpdate
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The DateTime is returned exactly as deserialized from the reply. This wrapper
            ' applies no time zone conversion.
            Return m_Svc.GetNutritionEducationTopicsLatestUpdate
        End Function

        ''' <summary>
        ''' The value is forwarded unchanged to the proxy operation of the same name. What the ID is
        ''' matched against is decided by the service, not here.
        ''' </summary>
        Public Function GetNutritionEducationTopic(NutritionEducationContactDetailID As Integer) As NutritionEducationTopic Implements ICarePlanDataService.GetNutritionEducationTopic
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationTopic(NutritionEducationContactDetailID)
        End Function

        ''' <summary>
        ''' ToList copies the reply. For example, a reply of two details yields a new two-item List,
        ''' and an empty reply yields an empty List.
        ''' </summary>
        Public Function GetNutritionEducationContactDetailsByIndividual(IndividualID As Integer) As IList(Of NutritionEducationContactDetail) Implements ICarePlanDataService.GetNutritionEducationContactDetailsByIndividual
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationContactDetailsByIndividual(IndividualID).ToList
        End Function

        ''' <summary>
        ''' IndividualIDs, ContactDate and Mode are forwarded unchecked. How Mode is interpreted is
        ''' decided by the service.
        ''' </summary>
        Public Function GetNutritionEducationContactByIndividualAndDate(IndividualIDs As List(Of Integer), ContactDate As Date, Mode As String) As List(Of NutritionEducationContact) Implements ICarePlanDataService.GetNutritionEducationContactByIndividualAndDate
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The list is serialized into the request when this call runs. Entries the caller adds
            ' afterwards have no effect on this query.
            Return m_Svc.GetNutritionEducationContactByIndividualAndDate(IndividualIDs, ContactDate, Mode)
        End Function

        ''' <summary>
        ''' Looks up a topic by a method ID. The ID is not validated, and the single object returned
        ''' is passed through without conversion.
        ''' </summary>
        Public Function GetNutritionEducationTopicByClassMethodID(NutritionEducationTopicMethodID As Integer) As NutritionEducationTopic Implements ICarePlanDataService.GetNutritionEducationTopicByClassMethodID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationTopicByClassMethodID(NutritionEducationTopicMethodID)
        End Function

        ''' <summary>
        ''' The date range and clinic list go to the service as given. Nothing here checks that
        ''' StartDate precedes EndDate or that ClinicIDs is non-empty or non-null.
        ''' </summary>
        Public Function NutritionEducationClassRefusalsByClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of NutritionEducationContactRefusal) Implements ICarePlanDataService.NutritionEducationClassRefusalsByClinicIDList
            ' The faulted check runs before any argument is touched. If the channel had faulted,
            ' the proxy is rebuilt even when the service later rejects the arguments.
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.NutritionEducationClassRefusalsByClinicIDList(StartDate, EndDate, ClinicIDs)
        End Function

        ''' <summary>
        ''' Takes a list of individual IDs even though the method is named for a family. The list is
        ''' sent as given, and the reply is copied with ToList.
        ''' </summary>
        Public Function GetNutritionEducationContactDetailsByFamily(IndividualIDs As List(Of Integer)) As IList(Of NutritionEducationContactDetail) Implements ICarePlanDataService.GetNutritionEducationContactDetailsByFamily
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationContactDetailsByFamily(IndividualIDs).ToList
        End Function

        ''' <summary>
        ''' One Integer key in, a list of details out, copied with ToList like the other detail
        ''' queries in this region.
        ''' </summary>
        Public Function GetNutritionEducationContactDetailsByNutritionEducationContactID(NutritionalEducationCotactID As Integer) As IList(Of NutritionEducationContactDetail) Implements ICarePlanDataService.GetNutritionEducationContactDetailsByNutritionEducationContactID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationContactDetailsByNutritionEducationContactID(NutritionalEducationCotactID).ToList
        End Function

        ''' <summary>
        ''' Returns one detail rather than a list, so no ToList copy is made and a Nothing reply
        ''' reaches the caller.
        ''' </summary>
        Public Function GetNutritionEducationContactDetailsByContactDetailID(NutritionEducationContactDetailID As Integer) As NutritionEducationContactDetail Implements ICarePlanDataService.GetNutritionEducationContactDetailsByContactDetailID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationContactDetailsByContactDetailID(NutritionEducationContactDetailID)
        End Function

        ''' <summary>
        ''' The Boolean is the service's answer, passed through. A transport or service failure
        ''' throws instead of producing False.
        ''' </summary>
        Public Function DeleteNutritionEducationContactDetail(NtritionalEducationContactDetailID As Integer) As Boolean Implements ICarePlanDataService.DeleteNutritionEducationContactDetail
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.DeleteNutritionEducationContactDetail(NtritionalEducationContactDetailID)
        End Function

        ''' <summary>
        ''' Single-key lookup. Compare GetNutritionEducationTopicMethod below, which also needs the
        ''' topic ID.
        ''' </summary>
        Public Function GetNutritionEducationTopicMethodByID(NutritionEducationTopicMethodID As Integer) As Model.NutritionEducationTopicMethod Implements Model.ICarePlanDataService.GetNutritionEducationTopicMethodByID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationTopicMethodByID(NutritionEducationTopicMethodID)
        End Function

        Public Function GetNutritionEducationTopicMethod(NutritionEducationTopicMethodID As Integer, NutritionEducationTopicID As Integer) As Model.NutritionEducationTopicMethod Implements Model.ICarePlanDataService.GetNutritionEducationTopicMethod

            ' Two Integer keys in a fixed order, method ID first and topic ID second, matching the
            ' proxy call exactly.
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationTopicMethod(NutritionEducationTopicMethodID, NutritionEducationTopicID)
        End Function

        ''' <summary>
        ''' One provider by its ID, returned as the proxy gives it, with no Nothing check.
        ''' </summary>
        Public Function GetNutritionalEducationProviderByID(NutritionalEducationProviderID As Integer) As NutritionalEducationProvider Implements ICarePlanDataService.GetNutritionalEducationProviderByID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionalEducationProviderByID(NutritionalEducationProviderID)
        End Function

        ''' <summary>
        ''' All contacts in the list travel in a single request. The returned Integer is whatever
        ''' the service reports.
        ''' </summary>
        Public Function SaveNutrionEducationContact(NutritionEducationContacts As List(Of NutritionEducationContact)) As Integer Implements ICarePlanDataService.SaveNutrionEducationContact
            ' A large list produces one large message. That message is subject to the binding's
            ' configured size limits and, outside offline mode, to the configured object count
            ' limit.
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveNutrionEducationContact(NutritionEducationContacts)
        End Function

        Public Function GetNutritionEducationContactRefusedByContactID(NutritionalEducationCotactID As Integer) As IList(Of NutritionEducationContactRefusal) Implements ICarePlanDataService.GetNutritionEducationContactRefusedByContactID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' A contact with no refusals gives an empty List only if the service sends an empty
            ' collection. A Nothing reply makes ToList throw instead.
            Return m_Svc.GetNutritionEducationContactRefusedByContactID(NutritionalEducationCotactID).ToList
        End Function

        ''' <summary>
        ''' Takes no arguments. The whole process runs on the service side, and this wrapper returns
        ''' only its Boolean result.
        ''' </summary>
        Public Function NutritionEducationEODProcess() As Boolean Implements ICarePlanDataService.NutritionEducationEODProcess
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The call is synchronous. This method returns only after the service reports its
            ' Boolean, or it throws.
            Return m_Svc.NutritionEducationEODProcess()
        End Function

        ''' <summary>
        ''' Unlike the detail queries that use ToList, this list is returned exactly as the proxy
        ''' gives it, so a Nothing reply passes through.
        ''' </summary>
        Public Function GetNutritionEducationContactByIndividual(IndividualIDs As List(Of Integer)) As List(Of NutritionEducationContact) Implements ICarePlanDataService.GetNutritionEducationContactByIndividual
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNutritionEducationContactByIndividual(IndividualIDs)
        End Function
#End Region

#End Region

#Region "Breast Pump Addendum"

#Region "Breast Pump Issuance Question"

        ''' <summary>
        ''' If activeOnly is omitted, False is sent to the service.
        ''' </summary>
        Public Function GetBreastPumpIssuanceQuestions(Optional activeOnly As Boolean = False) As IList(Of BreastPumpIssuanceQuestion) Implements ICarePlanDataService.GetBreastPumpIssuanceQuestions
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' activeOnly is the only filter available here. The reply is copied with ToList, so a
            ' reply of five questions gives a new five-item List.
            Return m_Svc.GetBreastPumpIssuanceQuestions(activeOnly).ToList()
        End Function

        Public Function GetBreastPumpIssuanceQuestionAnswersForQuestion(QuestionID As Integer) As IList(Of BreastPumpIssuanceQuestionAnswer) Implements ICarePlanDataService.GetBreastPumpIssuanceQuestionAnswersForQuestion
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Answer options for one QuestionID. The copy is made even for an empty reply, which
            ' gives an empty List.
            Return m_Svc.GetBreastPumpIssuanceQuestionAnswersForQuestion(QuestionID).ToList()
        End Function

        ''' <summary>
        ''' One answer by its own ID, returned without conversion.
        ''' </summary>
        Public Function GetBreastPumpIssuanceQuestionAnswer(QuestionAnswerID As Integer) As BreastPumpIssuanceQuestionAnswer Implements ICarePlanDataService.GetBreastPumpIssuanceQuestionAnswer
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetBreastPumpIssuanceQuestionAnswer(QuestionAnswerID)
        End Function

        ''' <summary>
        ''' Returns the single question the service supplies for QuestionID. No selection logic runs
        ''' in this wrapper.
        ''' </summary>
        Public Function GetDefaultNextQuestion(QuestionID As Integer) As BreastPumpIssuanceQuestion Implements ICarePlanDataService.GetDefaultNextQuestion
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetDefaultNextQuestion(QuestionID)
        End Function

#End Region

#Region "Breast Pump Issuance"
        ''' <summary>
        ''' Keyed by contact ID, not by individual. The reply is copied into a new List.
        ''' </summary>
        Public Function GetBreastPumpIssuanceAnswers(BreastPumpIssuanceContactID As Integer) As IList(Of BreastPumpIssuanceAnswer) Implements ICarePlanDataService.GetBreastPumpIssuanceAnswers
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetBreastPumpIssuanceAnswers(BreastPumpIssuanceContactID).ToList()
        End Function

        ''' <summary>
        ''' Despite the singular name, this returns a list of contacts for IndividualId, copied with
        ''' ToList.
        ''' </summary>
        Public Function GetBreastPumpIssuanceContact(IndividualId As Integer) As IList(Of BreastPumpIssuanceContact) Implements ICarePlanDataService.GetBreastPumpIssuanceContact
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetBreastPumpIssuanceContact(IndividualId).ToList()
        End Function

        ''' <summary>
        ''' ProductTypeID is the only key. The reply is copied into a new List, as in the
        ''' neighbouring contact queries.
        ''' </summary>
        Public Function GetBreastPumpIssuanceContactByProductType(ProductTypeID As Integer) As IList(Of BreastPumpIssuanceContact) Implements ICarePlanDataService.GetBreastPumpIssuanceContactByProductType
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetBreastPumpIssuanceContactByProductType(ProductTypeID).ToList()
        End Function

        Public Function GetBreastPumpIssuanceContactReservationsByProductType(ProductTypeID As Integer, AsOfDate As Date) As IList(Of BreastPumpIssuanceContact) Implements ICarePlanDataService.GetBreastPumpIssuanceContactReservationsByProductType
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' AsOfDate is sent as given, including its time part and Kind. Nothing here truncates
            ' it to midnight.
            Return m_Svc.GetBreastPumpIssuanceContactReservationsByProductType(ProductTypeID, AsOfDate).ToList()
        End Function

        ''' <summary>
        ''' One contact found through an inventory transaction ID, passed through without a Nothing
        ''' check.
        ''' </summary>
        Public Function GetBreastPumpIssuanceContactByInventoryTransactionID(InventoryTransactionID As Integer) As BreastPumpIssuanceContact Implements ICarePlanDataService.GetBreastPumpIssuanceContactByInventoryTransactionID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetBreastPumpIssuanceContactByInventoryTransactionID(InventoryTransactionID)
        End Function

        ''' <summary>
        ''' Callers may pass any IList, such as an array. The conversion below builds a List from
        ''' it, so an array of three IDs becomes a three-item List for the proxy.
        ''' </summary>
        Public Function DeleteBreastPumpIssuanceAnswers(BreastPumpIssuanceContactID As Integer, BreastPumpIssuanceAnswerIDs As IList(Of Integer)) As Boolean Implements ICarePlanDataService.DeleteBreastPumpIssuanceAnswers
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The IDs are copied to a List for the proxy call. A Nothing list throws
            ' ArgumentNullException here before any request is sent, although the faulted check
            ' above has already run.
            Return m_Svc.DeleteBreastPumpIssuanceAnswers(BreastPumpIssuanceContactID, BreastPumpIssuanceAnswerIDs.ToList())
        End Function

        Public Function AddOrUpdateBreastPumpIssuanceAnswer(BreastPumpIssuanceContactID As Integer, BreastPumpIssuanceAnswer As BreastPumpIssuanceAnswer) As Integer Implements ICarePlanDataService.AddOrUpdateBreastPumpIssuanceAnswer
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The contact ID comes first and the answer second. The Integer result is passed
            ' through exactly as the service returns it.
            Return m_Svc.AddOrUpdateBreastPumpIssuanceAnswer(BreastPumpIssuanceContactID, BreastPumpIssuanceAnswer)
        End Function

        Public Function AddOrUpdateBreastPumpIssuanceContact(BreastPumpIssuanceContact As BreastPumpIssuanceContact, IndividualId As Integer) As Integer Implements ICarePlanDataService.AddOrUpdateBreastPumpIssuanceContact
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Argument order is object then IndividualId, the reverse of
            ' AddOrUpdateBreastPumpIssuanceAnswer, which puts the ID first.
            Return m_Svc.AddOrUpdateBreastPumpIssuanceContact(BreastPumpIssuanceContact, IndividualId)
        End Function

        Public Function AddOrUpdateBreastPumpIssuanceQuestion(BreastPumpIssuanceQuestion As BreastPumpIssuanceQuestion) As Integer Implements ICarePlanDataService.AddOrUpdateBreastPumpIssuanceQuestion
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Saves one question in a single request and returns the service's Integer unchanged.
            Return m_Svc.AddOrUpdateBreastPumpIssuanceQuestion(BreastPumpIssuanceQuestion)
        End Function

        ''' <summary>
        ''' This is a Sub, so the caller learns of a failed removal only through an exception.
        ''' </summary>
        Public Sub RemoveBreastPumpIssuanceQuestion(BreastPumpIssuanceQuestionID As Integer) Implements ICarePlanDataService.RemoveBreastPumpIssuanceQuestion
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            m_Svc.RemoveBreastPumpIssuanceQuestion(BreastPumpIssuanceQuestionID)
        End Sub

        ''' <summary>
        ''' Removes by answer ID. Like the other Remove methods, it reads no reply value.
        ''' </summary>
        Public Sub RemoveBreastPumpIssuanceQuestionAnswer(BreastPumpIssuanceQuestionAnswerID As Integer) Implements ICarePlanDataService.RemoveBreastPumpIssuanceQuestionAnswer
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            m_Svc.RemoveBreastPumpIssuanceQuestionAnswer(BreastPumpIssuanceQuestionAnswerID)
        End Sub

        ''' <summary>
        ''' Takes a question ID, whereas RemoveBreastPumpIssuanceQuestionAnswer takes an answer ID.
        ''' Both are plain Integers, so mixing them up still compiles.
        ''' </summary>
        Public Sub RemoveBreastPumpIssuanceAnswersForQuestion(BreastPumpIssuanceQuestionID As Integer) Implements ICarePlanDataService.RemoveBreastPumpIssuanceAnswersForQuestion
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            m_Svc.RemoveBreastPumpIssuanceAnswersForQuestion(BreastPumpIssuanceQuestionID)
        End Sub

        Public Function AddOrUpdateBreastPumpIssuanceQuestionAnswer(BreastPumpIssuanceQuestionAnswer As BreastPumpIssuanceQuestionAnswer) As Integer Implements ICarePlanDataService.AddOrUpdateBreastPumpIssuanceQuestionAnswer
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Single save of one answer option. The Integer reply is passed through.
            Return m_Svc.AddOrUpdateBreastPumpIssuanceQuestionAnswer(BreastPumpIssuanceQuestionAnswer)
        End Function
#End Region

#End Region

#Region "Breast Feeding Peer Counseling"
        Public Function GetPeerCounselingContacts(IndividualID As Integer) As IList(Of BreastFeedingPeerCounseling) Implements ICarePlanDataService.GetPeerCounselingContacts
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Peer counseling records for one individual, copied into a new List.
            Return m_Svc.GetPeerCounselingContacts(IndividualID).ToList
        End Function

        Public Function SaveOrUpdatePeerCounseling(PeerCounseling As BreastFeedingPeerCounseling, IndividualID As Integer) As Integer Implements ICarePlanDataService.SaveOrUpdatePeerCounseling
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The record comes first and IndividualID second, matching the proxy operation's
            ' order.
            Return m_Svc.SaveOrUpdatePeerCounseling(PeerCounseling, IndividualID)
        End Function
        Public Function DeletePeerCounseling(PeerCounselingID As Integer) As Boolean Implements ICarePlanDataService.DeletePeerCounseling
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Deletes by record ID alone. No individual is passed, so that ID is the only thing
            ' identifying what is removed.
            Return m_Svc.DeletePeerCounseling(PeerCounselingID)
        End Function

#End Region

#Region "Care Plan Goals"

        Public Function AddCarePlanGoal(CarePlanGoal As Model.CarePlanGoal) As Integer Implements Model.ICarePlanDataService.AddCarePlanGoal
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The goal object is serialized into the request, and the returned Integer comes
            ' straight from the service.
            Return m_Svc.AddCarePlanGoal(CarePlanGoal)
        End Function

        Public Function DeleteFreeFormGoal(CarePlanGoalID As Integer) As Boolean Implements Model.ICarePlanDataService.DeleteFreeFormGoal
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Delete by goal ID, returning the service's Boolean unchanged.
            Return m_Svc.DeleteFreeFormGoal(CarePlanGoalID)
        End Function

        Public Function GetCarePlanGoals(CanApplyToFamily As Boolean) As IList(Of CarePlanGoal) Implements Model.ICarePlanDataService.GetCarePlanGoals
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' CanApplyToFamily is the only filter. The Boolean is forwarded as given, and the
            ' reply is copied with ToList.
            Return m_Svc.GetCarePlanGoals(CanApplyToFamily).ToList()
        End Function
        Public Function GetCarePlanGoalsAll() As IList(Of CarePlanGoal) Implements ICarePlanDataService.GetCarePlanGoalsAll
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' No filter argument. Compare GetCarePlanGoals, which narrows the results by
            ' CanApplyToFamily.
            Return m_Svc.GetCarePlanGoalsAll().ToList()
        End Function
        Public Function GetCarePlanGoalsByFamily(FamilyID As Integer) As IList(Of CarePlanGoal) Implements ICarePlanDataService.GetCarePlanGoalsByFamily
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Goals for one FamilyID, copied into a new List.
            Return m_Svc.GetCarePlanGoalsByFamily(FamilyID).ToList()
        End Function


        Public Function GetCarePlanGoalAssigns(IndividualID As Integer) As IList(Of CarePlanGoalAssigned) Implements Model.ICarePlanDataService.GetCarePlanGoalAssigns
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Assignments for one individual. The ForCertificationPeriod variant below narrows
            ' them further by certification.
            Return m_Svc.GetCarePlanGoalAssigns(IndividualID).ToList()
        End Function

        ''' <summary>
        ''' A Nothing CertificationID is sent as a null value. How that is interpreted is up to the
        ''' service.
        ''' </summary>
        Public Function GetCarePlanGoalAssignsForCertificationPeriod(IndividualID As Integer, CertificationID As Integer?) As IList(Of CarePlanGoalAssigned) Implements Model.ICarePlanDataService.GetCarePlanGoalAssignsForCertificationPeriod
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetCarePlanGoalAssignsForCertificationPeriod(IndividualID, CertificationID).ToList()
        End Function

        Public Function GetCarePlanGoalFamilyAssigns(ByVal FamilyID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.CarePlanGoalAssigned) Implements Model.ICarePlanDataService.GetCarePlanGoalFamilyAssigns
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The fully qualified return type is the same IList of CarePlanGoalAssigned that the
            ' neighbouring methods use. Results are keyed by FamilyID and copied with ToList.
            Return m_Svc.GetCarePlanGoalFamilyAssigns(FamilyID).ToList()
        End Function

        Public Function AddOrUpdateCarePlanGoalAssigned(CarePlanGoalAssigned As Model.CarePlanGoalAssigned) As Integer Implements Model.ICarePlanDataService.AddOrUpdateCarePlanGoalAssigned
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Saves a single assignment and returns the service's Integer.
            Return m_Svc.AddOrUpdateCarePlanGoalAssigned(CarePlanGoalAssigned)
        End Function
        ''' <summary>
        ''' ByRef matches the interface signature. This method never assigns to the parameter
        ''' itself.
        ''' </summary>
        Public Function AddOrUpdateCarePlanGoalAssignedAll(ByRef CarePlanGoalAssigned As List(Of CarePlanGoalAssigned)) As Boolean Implements ICarePlanDataService.AddOrUpdateCarePlanGoalAssignedAll
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Passing this ByRef argument on to the proxy call lets the proxy write back to the
            ' caller's variable if its own parameter is ByRef. Whether it does so depends on the
            ' proxy signature.
            Return m_Svc.AddOrUpdateCarePlanGoalAssignedAll(CarePlanGoalAssigned)
        End Function
        ''' <summary>
        ''' Unlike AddOrUpdateCarePlanGoalAssignedAll, the list is taken ByVal.
        ''' </summary>
        Public Function AddOrUpdateCarePlanGoalAssigns(CarePlanGoalAssigned As List(Of CarePlanGoalAssigned)) As Boolean Implements ICarePlanDataService.AddOrUpdateCarePlanGoalAssigns
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateCarePlanGoalAssigns(CarePlanGoalAssigned)
        End Function
        Public Function DeleteCarePlanGoalAssigned(CarePlanGoalAssignedID As Integer) As Boolean Implements Model.ICarePlanDataService.DeleteCarePlanGoalAssigned
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Delete by assignment ID. The Boolean comes from the service.
            Return m_Svc.DeleteCarePlanGoalAssigned(CarePlanGoalAssignedID)
        End Function

        Public Function GetCarePlanGoal(CarePlanGoalID As Integer) As Model.CarePlanGoal Implements Model.ICarePlanDataService.GetCarePlanGoal
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Single goal with no ToList, so a Nothing reply passes through.
            Return m_Svc.GetCarePlanGoal(CarePlanGoalID)
        End Function

        Public Function GetCarePlanGoalAssignsHistoryForIndividual(IndividualID As Integer) As IList(Of CarePlanGoalAssigned) Implements Model.ICarePlanDataService.GetCarePlanGoalAssignsHistoryForIndividual
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' History for one individual, copied with ToList. An empty history gives an empty
            ' List.
            Return m_Svc.GetCarePlanGoalAssignsHistoryForIndividual(IndividualID).ToList
        End Function

        Public Function GetCarePlanGoalAssignsHistoryForFamily(FamilyID As Integer) As IList(Of CarePlanGoalAssigned) Implements Model.ICarePlanDataService.GetCarePlanGoalAssignsHistoryForFamily
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Family-level history, copied the same way as the individual history above.
            Return m_Svc.GetCarePlanGoalAssignsHistoryForFamily(FamilyID).ToList
        End Function

#End Region

#Region "Card Issuance Service Calls"
        ''' <summary>
        ''' All seven arguments are forwarded by position. IsEBTEnabled, IsDisconnected and
        ''' IsSelectedAllParticipant are adjacent Booleans, so if their order is changed here or in
        ''' the proxy, the code still compiles but sends the wrong flags.
        ''' </summary>
        Public Function GetAllActivityHistory(ByVal IndividualIDs As List(Of Integer), ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, IsEBTEnabled As Boolean, IsDisconnected As Boolean, IsSelectedAllParticipant As Boolean) As List(Of JournalTransactionHistory) Implements Model.ICarePlanDataService.GetAllActivityHistory
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Both dates go to the service as given. Nothing checks that StartDate is not after
            ' EndDate.
            Return m_Svc.GetAllActivityHistory(IndividualIDs, FamilyID, StartDate, EndDate, IsEBTEnabled, IsDisconnected, IsSelectedAllParticipant)
        End Function
        ''' <summary>
        ''' Same positional rule as GetAllActivityHistory, with ActivityID as the second argument.
        ''' </summary>
        Public Function GetSelectedActivityHistory(ByVal IndividualIDs As List(Of Integer), ActivityID As Integer, ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, IsEBTEnabled As Boolean, IsDisconnected As Boolean, IsSelectedAllParticipant As Boolean) As List(Of JournalTransactionHistory) Implements Model.ICarePlanDataService.GetSelectedActivityHistory
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            Return m_Svc.GetSelectedActivityHistory(IndividualIDs, ActivityID, FamilyID, StartDate, EndDate, IsEBTEnabled, IsDisconnected, IsSelectedAllParticipant)
        End Function

        Public Function GetCertificationInformation(CertificationID As Integer) As Certification Implements Model.ICarePlanDataService.GetCertificationInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The GetXxxInformation methods in this region each take one Integer key and return
            ' one object with no conversion. A Nothing reply therefore reaches the caller as
            ' Nothing.
            Return m_Svc.GetCertificationInformation(CertificationID)
        End Function
        Public Function GetNutritionEducationInformation(NutritionID As Integer) As NutritionEducationContactDetail Implements ICarePlanDataService.GetNutritionEducationInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Returns a NutritionEducationContactDetail for NutritionID, the same type that the
            ' detail queries above return.
            Return m_Svc.GetNutritionEducationInformation(NutritionID)
        End Function

        Public Function GetBreastPumpInformation(BreastPumpID As Integer) As BreastPumpIssuanceContact Implements Model.ICarePlanDataService.GetBreastPumpInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Returns a BreastPumpIssuanceContact for BreastPumpID, the same type that the breast
            ' pump contact queries return.
            Return m_Svc.GetBreastPumpInformation(BreastPumpID)
        End Function
        Public Function GetReferralInformation(ReferralContactDetailID As Integer) As ReferralContactDetail Implements ICarePlanDataService.GetReferralInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' One referral contact detail by its ID.
            Return m_Svc.GetReferralInformation(ReferralContactDetailID)
        End Function

        Public Function GetGoalsInformation(GoalsID As Integer) As CarePlanGoalAssigned Implements Model.ICarePlanDataService.GetGoalsInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Returns a CarePlanGoalAssigned, the type that the goal assignment methods also use.
            Return m_Svc.GetGoalsInformation(GoalsID)
        End Function

        Public Function GetCardIssuanceInformation(CardIssuanceID As Integer) As CardIssuance Implements Model.ICarePlanDataService.GetCardIssuanceInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' One CardIssuance by its ID, passed through.
            Return m_Svc.GetCardIssuanceInformation(CardIssuanceID)
        End Function
        Public Function CardDeactivationInformation(CardIssuanceID As Integer) As CardDeactivation Implements Model.ICarePlanDataService.CardDeactivationInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Named without the Get prefix, but it has the same shape as the reads around it: one
            ' Integer key in, one CardDeactivation out.
            Return m_Svc.CardDeactivationInformation(CardIssuanceID)
        End Function

        Public Function GetPeerInformation(PeerID As Integer) As BreastFeedingPeerCounseling Implements Model.ICarePlanDataService.GetPeerInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Returns a BreastFeedingPeerCounseling record for PeerID.
            Return m_Svc.GetPeerInformation(PeerID)
        End Function

        Public Function GetFoodInstrumentInformation(FoodInstrumentID As Integer) As FoodInstrument Implements ICarePlanDataService.GetFoodInstrumentInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' One FoodInstrument by its ID.
            Return m_Svc.GetFoodInstrumentInformation(FoodInstrumentID)
        End Function

        Public Function GetFoodPrescribedInformation(FoodPrescribedID As Integer) As FoodPrescriptionDetail Implements ICarePlanDataService.GetFoodPrescribedInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Returns a FoodPrescriptionDetail for FoodPrescribedID.
            Return m_Svc.GetFoodPrescribedInformation(FoodPrescribedID)
        End Function

        Public Function GetTransferLogClinicInformation(TransferLogClinicID As Integer) As TransferLogClinic Implements ICarePlanDataService.GetTransferLogClinicInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' One TransferLogClinic by its ID.
            Return m_Svc.GetTransferLogClinicInformation(TransferLogClinicID)
        End Function

        Public Function GetTransferLogFamilyInformation(TransferLogFamilyID As Integer) As TransferLogFamily Implements ICarePlanDataService.GetTransferLogFamilyInformation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' One TransferLogFamily by its ID, with the same pass-through behavior as the other
            ' lookups in this region.
            Return m_Svc.GetTransferLogFamilyInformation(TransferLogFamilyID)
        End Function
#End Region

#Region " Referral Contact Service Calls "
        Public Function GetReferalContact(referalContactId As Integer) As ReferralContact Implements Model.ICarePlanDataService.GetReferalContact
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' One ReferralContact by its ID, passed through unconverted.
            Return m_Svc.GetReferalContact(referalContactId)
        End Function

        Public Function SaveOrUpdateReferralContactDetail(rc As ReferralContactDetail, referralContactId As Integer) As Integer Implements Model.ICarePlanDataService.SaveOrUpdateReferralContactDetail
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The detail comes first and the referral contact ID second. The Integer reply is
            ' passed through.
            Return m_Svc.SaveOrUpdateReferralContactDetail(rc, referralContactId)
        End Function

        ''' <summary>
        ''' The nullable coordinates, ProgramID, Miles and CountyID are forwarded as they are, with
        ''' no checks here. The four Decimal? coordinates are positional, so swapping latitude and
        ''' longitude compiles without warning. As with the other ToList calls, a Nothing result
        ''' throws.
        ''' </summary>
        Public Function GetListOfReferredOrganization(ByVal HomeLatitude As Decimal?, ByVal HomeLongitude As Decimal?, ByVal ClinicLatitude As Decimal?, ByVal ClinicLongitude As Decimal?, ProgramID As Integer?, ByVal Miles As Integer?, ByVal SearchType As String, ByVal CountyID As Integer?, ByVal ZipCode As String) As IList(Of Organization) Implements Model.ICarePlanDataService.GetListOfReferredOrganization
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' For example, a search with only ZipCode set sends Nothing for every nullable value,
            ' and the wrapper adds no defaults of its own.
            Return m_Svc.GetListOfReferredOrganization(HomeLatitude, HomeLongitude, ClinicLatitude, ClinicLongitude, ProgramID, Miles, SearchType, CountyID, ZipCode).ToList
        End Function

        ''' <summary>
        ''' These parameters are not nullable, unlike those of GetListOfReferredOrganization, so the
        ''' caller must supply all three values.
        ''' </summary>
        Public Function GetListOfClinicsByProximity(ByVal ClinicLatitude As Decimal, ByVal ClinicLongitude As Decimal, ByVal Miles As Integer) As List(Of ClinicSearch) Implements Model.ICarePlanDataService.GetListOfClinicsByProximity
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' The List comes back as the proxy returns it, with no ToList copy, unlike
            ' GetListOfReferredOrganization above.
            Return m_Svc.GetListOfClinicsByProximity(ClinicLatitude, ClinicLongitude, Miles)
        End Function

        Public Function GetReferalContactDetailsForRefContactID(refId As Integer) As List(Of ReferralContactDetail) Implements Model.ICarePlanDataService.GetReferalContactDetailsForRefContactID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Details for one referral contact, returned directly, so Nothing passes through.
            Return m_Svc.GetReferalContactDetailsForRefContactID(refId)
        End Function
        Public Function GetReferalContactByContactDetailID(refContactDetailId As Integer) As ReferralContact Implements Model.ICarePlanDataService.GetReferalContactByContactDetailID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Takes a detail ID and returns a ReferralContact, the reverse of the lookup above.
            Return m_Svc.GetReferalContactByContactDetailID(refContactDetailId)
        End Function

        ''' <summary>
        ''' The whole list is saved in one request, and only a Boolean result comes back.
        ''' </summary>
        Public Function SaveOrUpdateReferralContact(ReferralContacts As List(Of ReferralContact)) As Boolean Implements Model.ICarePlanDataService.SaveOrUpdateReferralContact
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveOrUpdateReferralContact(ReferralContacts)
        End Function

        Public Function GetReferralContactHistory(IndividualIDs As List(Of Integer)) As List(Of ReferralContact) Implements ICarePlanDataService.GetReferralContactHistory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Takes a list of individual IDs and returns the proxy's List directly.
            Return m_Svc.GetReferralContactHistory(IndividualIDs)
        End Function
        Public Function GetOrganization(OrganizationID As Integer) As Organization Implements Model.ICarePlanDataService.GetOrganization
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' One organization by ID.
            Return m_Svc.GetOrganization(OrganizationID)
        End Function
        Public Function GetAddressByID(PhysicalAddressID As Integer) As Address Implements Model.ICarePlanDataService.GetAddressByID
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' One Address by PhysicalAddressID.
            Return m_Svc.GetAddressByID(PhysicalAddressID)
        End Function
        Public Function GetContactPerson(ContactPersonID As Integer) As Person Implements Model.ICarePlanDataService.GetContactPerson
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' One Person by ContactPersonID.
            Return m_Svc.GetContactPerson(ContactPersonID)
        End Function

        Public Function DeleteReferralContactDetail(ByVal ReferralContactDetailID As Integer) As Boolean Implements Model.ICarePlanDataService.DeleteReferralContactDetail
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Delete by detail ID, returning the service's Boolean.
            Return m_Svc.DeleteReferralContactDetail(ReferralContactDetailID)
        End Function
#End Region

#Region " Referral Organization Service Calls "
        Public Function SaveOrUpdateNutritionEducationProvider(NutritionEducationProvider As NutritionalEducationProvider) As Integer Implements ICarePlanDataService.SaveOrUpdateNutritionEducationProvider
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Returns the service's Integer. The provider object passed in is not updated here
            ' with anything from the reply.
            Return m_Svc.SaveOrUpdateNutritionEducationProvider(NutritionEducationProvider)
        End Function

        Public Function GetNutritionEducationProviders() As List(Of NutritionalEducationProvider) Implements ICarePlanDataService.GetNutritionEducationProviders
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' No arguments. The proxy's List is returned as is, with no ToList copy.
            Return m_Svc.GetNutritionEducationProviders
        End Function

        Public Function SaveOrUpdateNutritionEducationTopic(NutritionEducationTopic As NutritionEducationTopic) As NutritionEducationTopic Implements ICarePlanDataService.SaveOrUpdateNutritionEducationTopic
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Returns a topic object rather than an ID. The argument is serialized into the
            ' request, so values the service assigns appear only in the returned object, not in
            ' the one passed in.
            Return m_Svc.SaveOrUpdateNutritionEducationTopic(NutritionEducationTopic)
        End Function

        Public Function GetNutritionEducationTopicByID(NutritionEducationTopicID As Integer) As NutritionEducationTopic Implements ICarePlanDataService.GetNutritionEducationTopicByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' One topic by its own ID. Compare GetNutritionEducationTopic, which takes a detail ID
            ' instead.
            Return m_Svc.GetNutritionEducationTopicByID(NutritionEducationTopicID)
        End Function

        Public Function GetAllOrganizations() As List(Of Organization) Implements Model.ICarePlanDataService.GetAllOrganizations
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' No filter. The proxy's List is returned directly.
            Return m_Svc.GetAllOrganizations()
        End Function
        Public Function SaveOrUpdateReferralOrganization(Organization As Organization) As Organization Implements Model.ICarePlanDataService.SaveOrUpdateReferralOrganization
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' As with the topic save, values the service sets are visible only in the returned
            ' Organization, not in the argument.
            Return m_Svc.SaveOrUpdateReferralOrganization(Organization)
        End Function
        Public Function GetOrganizationHoursOfOperation(_OrganizationID As Integer) As List(Of HoursOfOperation) Implements ICarePlanDataService.GetOrganizationHoursOfOperation
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' Hours of operation for one organization, returned as the proxy gives them.
            Return m_Svc.GetOrganizationHoursOfOperation(_OrganizationID)
        End Function

#End Region

#Region " Pregnat Woman Detail Care plan "
        ''' <summary>
        ''' The full Individual object is serialized into the request, not just an ID. Its object
        ''' graph therefore counts against the serializer limits, and only offline mode lifts the
        ''' item count limit.
        ''' </summary>
        Public Function GetPregnantWomanDetailedCarePlanData(_individual As Individual, _CarePlanType As CarePlanType) As IndividualDetailedCarePlan Implements ICarePlanDataService.GetPregnantWomanDetailedCarePlanData
            If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
                CreateServiceClient()
            End If
            ' CarePlanType is sent together with the individual. The wrapper does not choose or
            ' check the plan type.
            Return m_Svc.GetPregnantWomanDetailedCarePlanData(_individual, _CarePlanType)
        End Function
        Public Function PrevCertEndDateWithIn30DaysOfCertStartdate(CertId As Integer, IndId As Integer) As Date Implements ICarePlanDataService.PrevCertEndDateWithIn30DaysOfCertStartdate
            ' This single-line If performs the same faulted check as the other methods.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Date is a value type, so there is no Nothing case to handle. The Date is returned as
            ' deserialized.
            Return m_Svc.PrevCertEndDateWithIn30DaysOfCertStartdate(CertId, IndId)
        End Function

#End Region

#End Region

    End Class
End Namespace
