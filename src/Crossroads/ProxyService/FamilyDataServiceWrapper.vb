' Forwards every IFamilyDataService member to one generated WCF client,
' FamilyDataService.FamilyDataServiceClient, kept in the field m_Svc. The constructor builds that
' client through CreateServiceClient, which loads the named endpoint configuration, redirects it
' and raises the serializer's object-graph limit when WrapperHelper reports offline mode, and
' swaps in the credentials from GetClientCredentials(True). Each interface member first checks
' whether the client's channel has faulted and, if it has, rebuilds the client before making
' exactly one proxy call. Results come back as the proxy returns them, apart from ToList copies on
' some collections.
Imports Crossroads.Model
Imports Crossroads.Model.Lookup
Imports System.ServiceModel.Description

Namespace Crossroads.ProxyService

''' <summary>
''' Adds no logic of its own beyond the fault check and the collection copies. No member catches
''' anything, so exceptions thrown by the proxy, including communication errors, reach the caller
''' unchanged. Nothing returned by the service is passed straight back, except where ToList is
''' applied to it. One instance keeps one client for its whole life and replaces it only after a
''' fault.
''' </summary>
Public Class FamilyDataServiceWrapper
    Inherits DataServiceBase
    Implements IFamilyDataService

    ''' <summary>
    ''' The live proxy that every member calls through. Only CreateServiceClient assigns it, and the
    ''' constructor calls that first, so it is set before any interface member can run. Later
    ''' assignments replace the whole client after aborting the old one. All members read this one
    ''' field, so a rebuild triggered inside one member changes the client used by every later call
    ''' on this instance.
    ''' </summary>
    Private m_Svc As FamilyDataService.FamilyDataServiceClient

    ''' <summary>
    ''' Creates a new proxy and configures it before use: the endpoint address and serializer limits
    ''' for offline mode, then the credential behavior. This has to happen before the channel opens,
    ''' because WCF applies the address and endpoint behaviors when the client is opened. A client
    ''' opens on its first proxy call after this method returns.
    ''' </summary>
    Private Sub CreateServiceClient()
        ' On a rebuild the previous client is aborted rather than closed. Close on a faulted
        ' channel throws, while Abort tears it down at once without any message exchange. During
        ' the constructor's call m_Svc is still Nothing, so this step is skipped.
        If m_Svc IsNot Nothing Then m_Svc.Abort()
        ' The string names a client endpoint in the application's configuration, which supplies
        ' the binding, address and behaviors. Construction throws if the configuration has no
        ' endpoint of that name for this contract. Every rebuild reads the same configuration
        ' again, so the offline changes below start from the configured values each time rather
        ' than from the aborted client's settings.
        m_Svc = New FamilyDataService.FamilyDataServiceClient("WSHttpBinding_IFamilyDataService")
        ' The mode check runs on every rebuild. A client rebuilt after a fault therefore follows
        ' whatever WrapperHelper.IsOffline returns at that moment, not the mode in effect when the
        ' wrapper was constructed.
        If WrapperHelper.IsOffline() Then
            ' The configured address string, the text "Family" and True go to
            ' WrapperHelper.GetOfflineEndPointAddress, and the address it returns replaces the
            ' endpoint's. The input is always the freshly loaded configured address, so repeated
            ' rebuilds never feed an already rewritten address back in.
            m_Svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "Family", True))
            ' Only the offline branch touches serializer settings; online clients keep the limits
            ' from their configuration. The loop walks the contract's operations because this
            ' limit is held per operation, not per endpoint.
            For Each op As OperationDescription In m_Svc.Endpoint.Contract.Operations
                ' Find returns Nothing for operations that carry no
                ' DataContractSerializerOperationBehavior, for example operations using another
                ' serializer, and the check below skips those.
                Dim dataContractBehavior As DataContractSerializerOperationBehavior = op.Behaviors.Find(Of DataContractSerializerOperationBehavior)()
                ' Int32.MaxValue lifts the cap on how many objects one message may contain. Large
                ' replies, such as whole lists of Individual objects, are then not rejected by the
                ' serializer's item limit.
                If dataContractBehavior IsNot Nothing Then dataContractBehavior.MaxItemsInObjectGraph = Int32.MaxValue
            Next
        End If
        ' Looks up the ClientCredentials behavior the client received from configuration.
        ' ChannelFactory.Endpoint is the same endpoint object as m_Svc.Endpoint used above, so
        ' this acts on the client just configured.
        Dim behavior As ClientCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of ClientCredentials)()
        ' Endpoint behaviors are keyed by type, so the collection holds at most one
        ' ClientCredentials. Adding the new one without first removing the old one would throw an
        ' ArgumentException for the duplicate key.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(behavior)
        ' GetClientCredentials(True) supplies the credentials used for every call on this client.
        ' This runs on each rebuild, so a rebuilt client gets credentials produced anew rather
        ' than the aborted client's.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(GetClientCredentials(True))
    End Sub

    ''' <summary>
    ''' Builds the client during construction. A missing endpoint configuration, or an error from
    ''' the offline or credential setup, therefore surfaces here rather than on the first service
    ''' call.
    ''' </summary>
    Public Sub New()
        CreateServiceClient()
    End Sub

    ''' <summary>
    ''' Sends the string to the service and returns the bytes it replies with. No encoding happens
    ''' locally, so this member needs a reachable endpoint like every other.
    ''' </summary>
    Public Function DataEncode(ByVal EncodeMe As String) As Byte() Implements Model.IFamilyDataService.DataEncode
        ' Every member starts with this guard. A faulted channel rejects all further calls, so the
        ' client is rebuilt before use; only the Faulted state triggers this, and a Closed or
        ' Aborted client is used as it is. The guard does not retry: if the call below leaves the
        ' channel faulted, the exception reaches the caller. For example, if a GetFamily call
        ' faults the channel it throws, and the next GetAddress call sees Faulted, runs
        ' CreateServiceClient, then proceeds on the new client.
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        ' The proxy call is synchronous and its result is returned directly, so the caller waits
        ' for the full round trip.
        Return m_Svc.DataEncode(EncodeMe)
    End Function

    ''' <summary>
    ''' Has the same shape as DataEncode with the types swapped: the byte array goes to the service
    ''' and its string reply is returned. A Nothing array is forwarded as is, and what happens to it
    ''' is decided remotely.
    ''' </summary>
    Public Function DataDecode(ByVal DecodeMe() As Byte) As String Implements Model.IFamilyDataService.DataDecode
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DataDecode(DecodeMe)
    End Function

    Public Function GetFamilyHeaderDetails(ByVal FamilyID As Integer) As Model.FamilyHeaderDetails Implements Model.IFamilyDataService.GetFamilyHeaderDetails
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyHeaderDetails(FamilyID)
    End Function

    ''' <summary>
    ''' The timestamp getters return Date, a value type, so they can never hand back Nothing; the
    ''' service's value is returned unchanged. Nothing in this class caches results, so each
    ''' timestamp check is a separate request to the service.
    ''' </summary>
    Public Function GetFamilyTimeStamp(ByVal FamilyID As Integer) As Date Implements Model.IFamilyDataService.GetFamilyTimeStamp
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyTimeStamp(FamilyID)
    End Function

    Public Function GetChildTimeStamp(ByVal ChildID As Integer) As Date Implements Model.IFamilyDataService.GetChildTimeStamp
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetChildTimeStamp(ChildID)
    End Function

    Public Function GetWomanTimeStamp(ByVal WomanID As Integer) As Date Implements Model.IFamilyDataService.GetWomanTimeStamp
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetWomanTimeStamp(WomanID)
    End Function

    ''' <summary>
    ''' Returns the deserialized Family exactly as received. If the service replies with no object,
    ''' the caller gets Nothing, since no check or substitution happens here.
    ''' </summary>
    Public Function GetFamily(ByVal FamilyID As Integer) As Model.Family Implements Model.IFamilyDataService.GetFamily
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamily(FamilyID)
    End Function

    ''' <summary>
    ''' The caller's List(Of Integer) is handed to the proxy as is and the proxy's List is returned
    ''' as is. Unlike the IList members further down, no ToList copy is made, so a Nothing list is
    ''' forwarded to the service rather than failing locally.
    ''' </summary>
    Public Function GetMultipleFamilies(ByVal FamilyIDs As List(Of Integer)) As List(Of Model.Family) Implements Model.IFamilyDataService.GetMultipleFamilies
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetMultipleFamilies(FamilyIDs)
    End Function

    ''' <summary>
    ''' FamilyID arrives here as a String, unlike the Integer IDs elsewhere. All three search values
    ''' go to the service untrimmed and unchecked, so empty or partial values are interpreted
    ''' remotely.
    ''' </summary>
    Public Function LookupFamilies(ByVal FamilyID As String, ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Model.Family) Implements Model.IFamilyDataService.LookupFamilies
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.LookupFamilies(FamilyID, FirstName, LastName)
    End Function

    Public Function LookupWICStaff(ByVal Username As String, ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Model.AppUser) Implements Model.IFamilyDataService.LookupWICStaff
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.LookupWICStaff(Username, FirstName, LastName)
    End Function

    Public Function GetFamilyByWICID(ByVal WICID As String) As Model.Family Implements Model.IFamilyDataService.GetFamilyByWICID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyByWICID(WICID)
    End Function

    Public Function GetParentGuardian1FullName(ByVal FamilyID As Integer) As String Implements Model.IFamilyDataService.GetParentGuardian1FullName
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetParentGuardian1FullName(FamilyID)
    End Function

    Public Function GetFamilyWICID(ByVal FamilyID As Integer) As String Implements Model.IFamilyDataService.GetFamilyWICID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyWICID(FamilyID)
    End Function

    Public Function GetFamilyIDByWicID(ByVal wicID As String) As Integer Implements Model.IFamilyDataService.GetFamilyIDByWicID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyIDByWicID(wicID)
    End Function

    Public Function GetFamilyByAppUserID(ByVal AppUserID As Integer) As Model.Family Implements IFamilyDataService.GetFamilyByAppUserID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyByAppUserID(AppUserID)
    End Function

    ''' <summary>
    ''' AppUserName is ByRef and is passed on as the same variable. If the proxy writes to it, the
    ''' new value reaches the caller's variable along with the Boolean result.
    ''' </summary>
    Public Function IsFamilyAssociatedWithAppUser(ByVal FamilyID As Integer, ByRef AppUserName As String) As Boolean Implements IFamilyDataService.IsFamilyAssociatedWithAppUser
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.IsFamilyAssociatedWithAppUser(FamilyID, AppUserName)
    End Function

    Public Function GetFamilyByIndividualId(ByVal IndividualId As Integer) As Model.Family Implements Model.IFamilyDataService.GetFamilyByIndividualId
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyByIndividualId(IndividualId)
    End Function

    Public Function GetParentGuardianCareTaker(ByVal PGCID As Integer) As Model.ParentGuardianCareTaker Implements Model.IFamilyDataService.GetParentGuardianCareTaker
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetParentGuardianCareTaker(PGCID)
    End Function

    Public Function GetAddress(ByVal AddressID As Integer) As Model.Address Implements Model.IFamilyDataService.GetAddress
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetAddress(AddressID)
    End Function

    Public Function GetCurrentAddress(ByVal FamilyID As Integer, ByVal IsMailingAddress As Boolean) As Model.Address Implements Model.IFamilyDataService.GetCurrentAddress
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetCurrentAddress(FamilyID, IsMailingAddress)
    End Function

    Public Function GetProxy(ByVal ProxyID As Integer) As Model.Proxy Implements Model.IFamilyDataService.GetProxy
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetProxy(ProxyID)
    End Function

    Public Function GetTelephone(ByVal PhoneID As Integer) As Model.Phone Implements Model.IFamilyDataService.GetTelephone
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelephone(PhoneID)
    End Function

    Public Function GetIndividualsTimeStamp(ByVal FamilyID As Integer) As Date Implements Model.IFamilyDataService.GetIndividualsTimeStamp
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetIndividualsTimeStamp(FamilyID)
    End Function

    ''' <summary>
    ''' The interface promises an IList, so the proxy's result is copied into a new List with
    ''' ToList. Callers who change that list change only their copy.
    ''' </summary>
    Public Function GetIndividuals(ByVal FamilyID As Integer) As IList(Of Model.Individual) Implements Model.IFamilyDataService.GetIndividuals
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        ' ToList throws ArgumentNullException when the proxy returns Nothing, so a Nothing reply
        ' surfaces here as an exception, while an empty reply yields an empty List.
        Return m_Svc.GetIndividuals(FamilyID).ToList
    End Function

    Public Function GetIndividualFullName(ByVal IndividualID As Integer) As String Implements Model.IFamilyDataService.GetIndividualFullName
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetIndividualFullName(IndividualID)
    End Function

    ''' <summary>
    ''' Month and Year go to the service exactly as given. No range check happens here, so a value
    ''' such as Month 13 or Year 0 is left for the service to accept or reject.
    ''' </summary>
    Public Function GetEnrolleeCountByStateAgencyAndMonth(StateAgencyID As Integer, Month As Integer, Year As Integer) As Integer Implements IFamilyDataService.GetEnrolleeCountByStateAgencyAndMonth
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetEnrolleeCountByStateAgencyAndMonth(StateAgencyID, Month, Year)
    End Function

    Public Function GetEnrolleeCountByLocalAgencyAndMonth(LocalAgencyID As Integer, Month As Integer, Year As Integer) As Integer Implements IFamilyDataService.GetEnrolleeCountByLocalAgencyAndMonth
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetEnrolleeCountByLocalAgencyAndMonth(LocalAgencyID, Month, Year)
    End Function

    Public Function GetEnrolleeCountByClinicAndMonth(ClinicID As Integer, Month As Integer, Year As Integer) As Integer Implements IFamilyDataService.GetEnrolleeCountByClinicAndMonth
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetEnrolleeCountByClinicAndMonth(ClinicID, Month, Year)
    End Function

    Public Function GetSurveyDistributionList(SampleLevel As String, SampleLevelLocationID As Integer) As List(Of SurveyDistributionList) Implements IFamilyDataService.GetSurveyDistributionList
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetSurveyDistributionList(SampleLevel, SampleLevelLocationID)
    End Function

    ''' <summary>
    ''' Several outputs come back through ByRef parameters. WicID, both parent-guardian IDs,
    ''' CareTakerID, both proxy IDs and TelephoneIDs are passed on as the caller's own variables, so
    ''' whatever the proxy assigns to them is visible after the call, alongside the Integer it
    ''' returns.
    ''' </summary>
    Public Function CreateFamily(FamilyObj As Family, ByRef WicID As String, ByRef ParentGuardian1ID As Integer, ByRef ParentGuardian2ID As Integer, ByRef CareTakerID As Integer, ByRef Proxy1ID As Integer, ByRef Proxy2ID As Integer, ByRef TelephoneIDs As List(Of Integer)) As Integer Implements IFamilyDataService.CreateFamily
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        ' The arguments follow declaration order. Five of the ByRef parameters are Integers, so
        ' swapping two of them would compile and silently exchange the IDs the caller receives.
        Return m_Svc.CreateFamily(FamilyObj, WicID, ParentGuardian1ID, ParentGuardian2ID, CareTakerID, Proxy1ID, Proxy2ID, TelephoneIDs)
    End Function

    Public Function CreateFamilyFromPhalcon(FamilyData As PhalconFamilyData) As PhalconNewFamilyDataResponse Implements IFamilyDataService.CreateFamilyFromPhalcon
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CreateFamilyFromPhalcon(FamilyData)
    End Function

    Public Function GetUniqueFamilyID(ClinicID As Integer) As String Implements IFamilyDataService.GetUniqueFamilyID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetUniqueFamilyID(ClinicID)
    End Function

    ''' <summary>
    ''' UpdatePhoneNumbers defaults to True, and the value is always forwarded explicitly. A caller
    ''' who omits it therefore sends True to the service, and False reaches the service only when
    ''' passed explicitly.
    ''' </summary>
    Public Function UpdateFamily(ByVal FamilyObj As Model.Family, Optional ByVal UpdatePhoneNumbers As Boolean = True) As Boolean Implements IFamilyDataService.UpdateFamily
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateFamily(FamilyObj, UpdatePhoneNumbers)
    End Function

    Public Function UpdateFamilyFromPhalcon(ByVal FamilyData As PhalconFamilyData) As Boolean Implements IFamilyDataService.UpdateFamilyFromPhalcon
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateFamilyFromPhalcon(FamilyData)
    End Function

    ''' <summary>
    ''' ParticipantID is ByRef and is forwarded as the caller's variable, so an identifier assigned
    ''' by the proxy reaches the caller together with the Integer result. AddWoman below follows the
    ''' same pattern.
    ''' </summary>
    Public Function AddChild(ByVal FamilyID As Integer, Child As Model.Child, ByRef ParticipantID As String) As Integer Implements Model.IFamilyDataService.AddChild
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddChild(FamilyID, Child, ParticipantID)
    End Function

    Public Function AddWoman(ByVal FamilyID As Integer, Woman As Model.Woman, ByRef ParticipantID As String) As Integer Implements Model.IFamilyDataService.AddWoman
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddWoman(FamilyID, Woman, ParticipantID)
    End Function

    ''' <summary>
    ''' One request carries the whole applicant list and one response list comes back. The wrapper
    ''' does not split the list into separate calls.
    ''' </summary>
    Public Function AddIndividualsWithApplication(NewApplicants As List(Of Model.NewApplicant)) As List(Of NewApplicantResponse) Implements IFamilyDataService.AddIndividualsWithApplication
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddIndividualsWithApplication(NewApplicants)
    End Function

    Public Function AddParentGaurdian2(ByVal FamilyID As Integer, ParentGuardian2 As Crossroads.Model.ParentGuardianCareTaker) As Integer Implements Model.IFamilyDataService.AddParentGaurdian2
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddParentGaurdian2(FamilyID, ParentGuardian2)
    End Function

    Public Function AddCareTaker(ByVal FamilyID As Integer, CareTaker As Crossroads.Model.ParentGuardianCareTaker) As Integer Implements Model.IFamilyDataService.AddCareTaker
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddCareTaker(FamilyID, CareTaker)
    End Function

    Public Function AddPhysicalAddress(ByVal FamilyID As Integer, Address As Crossroads.Model.Address) As Integer Implements Model.IFamilyDataService.AddPhysicalAddress
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddPhysicalAddress(FamilyID, Address)
    End Function

    Public Function AddMailingAddress(ByVal FamilyID As Integer, Address As Crossroads.Model.Address) As Integer Implements Model.IFamilyDataService.AddMailingAddress
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddMailingAddress(FamilyID, Address)
    End Function

    Public Function AddOrUpdateTelephone(ByVal FamilyID As Integer, Telephone As Crossroads.Model.Phone) As Integer Implements Model.IFamilyDataService.AddOrUpdateTelephone
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddOrUpdateTelephone(FamilyID, Telephone)
    End Function

    Public Function UpdateFamilyDetailsOnSaveNewParticipants(ByVal FamilyID As Integer) As Boolean Implements IFamilyDataService.UpdateFamilyDetailsOnSaveNewParticipants
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateFamilyDetailsOnSaveNewParticipants(FamilyID)
    End Function

    ''' <summary>
    ''' Seventeen values are forwarded by position in one call. Five of them are Booleans:
    ''' IsConfidentiality, IsInterpreterNeeded, IsSignLanguageInterpreterNeeded, IsFoster and
    ''' IsProxyRefused. Reordering either list would still compile while sending flags to the wrong
    ''' fields, so keep this parameter list and the call below in the same order.
    ''' </summary>
    Public Function UpdateBasicInfo(ByVal FamilyID As Integer, ByVal WicId As String, ByVal HomelessStatus As HomelessStatus, ByVal MigrantStatus As MigrantStatus, _
        ByVal MilitaryStatus As MilitaryStatus, ByVal EmailAddress As String, ByVal IsConfidentiality As Boolean, ByVal LanguageRead As LanguageRead, ByVal LanguageSpoken As LanguageSpoken, _
        ByVal IsInterpreterNeeded As Boolean, ByVal IsSignLanguageInterpreterNeeded As Boolean, ByVal VoterRegistration As VoterRegistration, _
        ByVal ResidenceProof As Lookup.ResidenceProof, _
        ByVal IsFoster As Boolean, _
        ByVal IsProxyRefused As Boolean,
        CommentThreadID As Integer?,
        PreferredMethodOfContact As PreferredMethodOfContact) As Boolean Implements Model.IFamilyDataService.UpdateBasicInfo
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        ' CommentThreadID is Integer? and is passed as is, so Nothing reaches the service as no
        ' value rather than as zero.
        Return m_Svc.UpdateBasicInfo(FamilyID, WicId, HomelessStatus, MigrantStatus, MilitaryStatus, EmailAddress, IsConfidentiality, _
                                     LanguageRead, LanguageSpoken, IsInterpreterNeeded, IsSignLanguageInterpreterNeeded, VoterRegistration, ResidenceProof, _
                                     IsFoster, IsProxyRefused, CommentThreadID, PreferredMethodOfContact)
    End Function

    Public Function UpdateParentGuardian(ByVal ParentGuardianObj As Model.ParentGuardianCareTaker) As Boolean Implements Model.IFamilyDataService.UpdateParentGuardian
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateParentGuardian(ParentGuardianObj)
    End Function

    Public Function UpdateAddress(ByVal FamilyID As Integer, ByVal IsMailingAddress As Boolean, ByVal Address As Address) As Integer Implements IFamilyDataService.UpdateAddress
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateAddress(FamilyID, IsMailingAddress, Address)
    End Function

    ''' <summary>
    ''' Telephones is copied into a new List before the call. TelephoneIDs is ByRef and handed over
    ''' as the caller's variable, so IDs assigned by the proxy come back through it.
    ''' PrimaryTelephoneIndex is a position and is forwarded unchecked; for example, index 2 with
    ''' only two phones is not caught here.
    ''' </summary>
    Public Function UpdateTelephones(ByVal FamilyID As Integer, ByVal Telephones As IList(Of Phone), ByVal PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As List(Of Integer)) As Boolean Implements IFamilyDataService.UpdateTelephones
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        ' Telephones.ToList throws ArgumentNullException when Telephones is Nothing, before any
        ' request is sent.
        Return m_Svc.UpdateTelephones(FamilyID, Telephones.ToList, PrimaryTelephoneIndex, TelephoneIDs)
    End Function

    Public Function UpdatePrimaryTelephone(ByVal FamilyID As Integer, ByVal PhoneID As Integer) As Boolean Implements IFamilyDataService.UpdatePrimaryTelephone
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdatePrimaryTelephone(FamilyID, PhoneID)
    End Function

    Public Function UpdateProxy(ByVal ProxyObj As Model.Proxy) As Boolean Implements Model.IFamilyDataService.UpdateProxy
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateProxy(ProxyObj)
    End Function

    Public Function DeleteParentGuardian2(ByVal FamilyID As Integer) As Boolean Implements Model.IFamilyDataService.DeleteParentGuardian2
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DeleteParentGuardian2(FamilyID)
    End Function

    Public Function DeleteCareTaker(ByVal FamilyID As Integer) As Boolean Implements Model.IFamilyDataService.DeleteCareTaker
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DeleteCareTaker(FamilyID)
    End Function

    Public Function DeletePhysicalAddress(ByVal FamilyID As Integer) As Boolean Implements Model.IFamilyDataService.DeletePhysicalAddress
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DeletePhysicalAddress(FamilyID)
    End Function

    Public Function DeleteMailingAddress(ByVal FamilyID As Integer) As Boolean Implements Model.IFamilyDataService.DeleteMailingAddress
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DeleteMailingAddress(FamilyID)
    End Function

    Public Function DeleteTelephone(ByVal FamilyID As Integer, ByVal PhoneID As Integer) As Boolean Implements Model.IFamilyDataService.DeleteTelephone
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DeleteTelephone(FamilyID, PhoneID)
    End Function

    ''' <summary>
    ''' PhoneIDs is copied into a List for the proxy. An empty list is still sent as a request,
    ''' while a Nothing list throws ArgumentNullException locally.
    ''' </summary>
    Public Function DeleteTelephones(ByVal FamilyID As Integer, ByVal PhoneIDs As IList(Of Integer)) As Boolean Implements Model.IFamilyDataService.DeleteTelephones
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DeleteTelephones(FamilyID, PhoneIDs.ToList)
    End Function

    Public Function DeleteProxy1(ByVal FamilyID As Integer) As Boolean Implements Model.IFamilyDataService.DeleteProxy1
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DeleteProxy1(FamilyID)
    End Function

    Public Function DeleteProxy2(ByVal FamilyID As Integer) As Boolean Implements Model.IFamilyDataService.DeleteProxy2
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DeleteProxy2(FamilyID)
    End Function

    Public Function DeleteFamily(ByVal FamilyID As Integer) As Boolean Implements Model.IFamilyDataService.DeleteFamily
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DeleteFamily(FamilyID)
    End Function

    Public Function GetIndividualIDByParticipantID(ParticipantID As String) As Integer Implements IFamilyDataService.GetIndividualIDByParticipantID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetIndividualIDByParticipantID(ParticipantID)
    End Function

    Public Function GetIndividualParticipantIDByID(ByVal IndividualID As Integer) As String Implements Model.IFamilyDataService.GetIndividualParticipantIDByID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetIndividualParticipantIDByID(IndividualID)
    End Function

    ''' <summary>
    ''' This member and GetIndividualorNothingByParticipantId below forward the same participantId
    ''' to two differently named proxy operations. Any difference in what they return for an unknown
    ''' ID comes from the service.
    ''' </summary>
    Public Function GetIndividualByParticipantId(ByVal participantId As String) As Individual Implements Model.IFamilyDataService.GetIndividualByParticipantId
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetIndividualByParticipantId(participantId)
    End Function

    Public Function GetIndividual(ByVal IndividualID As Integer) As Individual Implements Model.IFamilyDataService.GetIndividual
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetIndividual(IndividualID)
    End Function

    ''' <summary> 
    '''  Gets the Medical Documentation Physician information for all Individuals that are a Physician.
    ''' </summary> 
    ''' <returns> All Individuals that are a Physician.</returns> 
    Public Function GetAllMedicalDocumentationPhysician() As System.Collections.Generic.IList(Of Model.MedicalDocumentationPhysician) Implements Model.IFamilyDataService.GetAllMedicalDocumentationPhysician
        ' Takes no arguments, so the whole set arrives in one reply. That reply is subject to the
        ' binding's message size limits and, when online, to the configured serializer item limit.
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        ' The proxy's result is copied into a List to match the IList return type.
        Return m_Svc.GetAllMedicalDocumentationPhysician.ToList()
    End Function

    ''' <summary> 
    '''  Gets all Families with the given IDs.
    ''' </summary> 
    ''' <returns> The Families with the given IDs.</returns> 
    Public Function GetAllFamiliesWithIDs(ByVal familyIds As System.Collections.Generic.IList(Of Integer)) As System.Collections.Generic.IList(Of Model.Family) Implements Model.IFamilyDataService.GetAllFamiliesWithIDs
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        ' familyIds is copied into a List before the call, and the reply is copied again on the
        ' way back. Either one being Nothing makes ToList throw ArgumentNullException; for the
        ' input, that happens before anything is sent.
        Return m_Svc.GetAllFamiliesWithIDs(familyIds.ToList()).ToList()
    End Function

    ''' <summary> 
    '''  Gets all Individuals.
    ''' </summary> 
    ''' <returns> All Individuals.</returns> 
    Public Function GetAllIndividuals() As System.Collections.Generic.IList(Of Model.Individual) Implements Model.IFamilyDataService.GetAllIndividuals
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetAllIndividuals.ToList()
    End Function

    ''' <summary> 
    ''' Gets the Duplicate Individuals
    ''' </summary> 
    ''' <param name="FirstName">FirstName</param>
    ''' <param name="LastName">LastName</param>
    ''' <param name="DateOfBirth">DateOfBirth</param>
    ''' <param name="Address">Address</param>
    ''' <param name="ZipCode">Zipcode</param>
    ''' <param name="SSN">SSN</param>
    ''' <returns> Duplicate Individuals List.</returns> 
    Public Function FindDuplicates(ByVal FirstName As String, ByVal LastName As String, ByVal DateOfBirth As DateTime, ByVal Address As String, ByVal ZipCode As String, ByVal SSN As String) As IList(Of Model.IndividualDuplicateSearchResult) Implements Model.IFamilyDataService.FindDuplicates
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        ' DateOfBirth is a non-nullable DateTime here, so every duplicate search sends a date,
        ' whereas GetSearchResults below takes a nullable one. The six values are forwarded in
        ' order and the reply is copied into a List.
        Return m_Svc.FindDuplicates(FirstName, LastName, DateOfBirth, Address, ZipCode, SSN).ToList()
    End Function

    ''' <summary>
    ''' ClinicId is passed to the proxy as the IList it arrived as, without the ToList copy other
    ''' members make. Only the reply of Integer pairs is copied into a List.
    ''' </summary>
    Public Function GetActiveTelehealthFamiliesPerClinic(ClinicId As System.Collections.Generic.IList(Of Integer)) As System.Collections.Generic.IList(Of System.Tuple(Of Integer, Integer)) Implements Model.IFamilyDataService.GetActiveTelehealthFamiliesPerClinic
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetActiveTelehealthFamiliesPerClinic(ClinicId).ToList()
    End Function
    ''' <summary>
    ''' Twenty-three search values go to the service by position. Nine are Booleans and eleven are
    ''' Strings, so a reordered argument would compile and search the wrong field. Keep this
    ''' signature and the call below aligned.
    ''' </summary>
    Public Function GetSearchResults(IsParentGuardianSearch As Boolean, IsIndividualSearch As Boolean, IsCaretakerSearch As Boolean, IsProxySearch As Boolean, FirstName As System.String, IsFirstNameExact As Boolean, LastName As System.String, IsLastNameExact As Boolean, MiddleInitial As System.String, DateOfBirth As System.Nullable(Of Date), IsDateOfBirthExact As Boolean, WicCategory As System.String, ParticipantID As System.String, TelephoneNumber As System.String, AliasName As System.String, FamilyWicID As System.String, SSN As System.String, MedicaidNumber As System.String, SearchLocationOption As System.Int16, SearchLocationID As Integer, IsOnlineSearch As Boolean, EBTCardNumber As System.String, ShowActive As Boolean) As System.Collections.Generic.IList(Of Model.FamilySearch_Result) Implements Model.IFamilyDataService.GetSearchResults

        ' DateOfBirth may be Nothing and is forwarded that way. SearchLocationOption is an Int16
        ' and SearchLocationID an Integer, and both are passed without checks.
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetSearchResults(IsParentGuardianSearch, IsIndividualSearch, IsCaretakerSearch, IsProxySearch, FirstName, IsFirstNameExact, LastName, IsLastNameExact, MiddleInitial, DateOfBirth, IsDateOfBirthExact, WicCategory, ParticipantID, TelephoneNumber, AliasName, FamilyWicID, SSN, MedicaidNumber, SearchLocationOption, SearchLocationID, IsOnlineSearch, EBTCardNumber, ShowActive).ToList()

    End Function

    ''' <summary>
    ''' All four values, including IsDisconnected, are forwarded unchanged. IssuanceDay is not
    ''' range-checked here.
    ''' </summary>
    Public Function UpdateFamilyIssuanceDay(FamilyID As System.Int32, IssuanceDay As System.Int32, SelectedClinicID As System.Int32, IsDisconnected As Boolean) As System.Boolean Implements Model.IFamilyDataService.UpdateFamilyIssuanceDay
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateFamilyIssuanceDay(FamilyID, IssuanceDay, SelectedClinicID, IsDisconnected)
    End Function

    Public Function UpdateFamilyIssuanceFrequency(FamilyID As System.Int32, IssuanceFrequencyID As System.Int32) As System.Boolean Implements Model.IFamilyDataService.UpdateFamilyIssuanceFrequency
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateFamilyIssuanceFrequency(FamilyID, IssuanceFrequencyID)
    End Function

    ''' <summary>
    ''' ClinicId is Integer?, so Nothing is forwarded as no value, and Mode is a free string sent as
    ''' given. IndividualIDs goes to the proxy as the caller's List, without a copy.
    ''' </summary>
    Public Function UpdateOnlineFamilyStatusAndClinic(FamilyID As Integer, IndividualIDs As List(Of Integer), Mode As String, IsClinicDiferrent As Boolean, ClinicId As Integer?) As Boolean Implements IFamilyDataService.UpdateOnlineFamilyStatusAndClinic
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateOnlineFamilyStatusAndClinic(FamilyID, IndividualIDs, Mode, IsClinicDiferrent, ClinicId)
    End Function

    Public Function GetAllFormulaGivenAmount() As IList(Of FormulaGivenAmount) Implements IFamilyDataService.GetAllFormulaGivenAmount
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetAllFormulaGivenAmount().ToList()
    End Function

    Public Function GetIndividualorNothingByParticipantId(ByVal participantId As String) As Individual Implements Model.IFamilyDataService.GetIndividualorNothingByParticipantId
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetIndividualorNothingByParticipantId(participantId)
    End Function

    Public Function GetFamilyProxyActivation(ByVal _FamilyID As Integer, ByVal _IsProxy1 As Boolean) As Model.FamilyProxyActivation Implements Model.IFamilyDataService.GetFamilyProxyActivation
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyProxyActivation(_FamilyID, _IsProxy1)
    End Function

    Public Function AddFamilyProxyActivation(ByVal _FamilyProxyActivation As Model.FamilyProxyActivation) As Integer Implements Model.IFamilyDataService.AddFamilyProxyActivation
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddFamilyProxyActivation(_FamilyProxyActivation)
    End Function

    Public Function UpdateFamilyProxyActivation(ByVal _FamilyProxyActivation As Model.FamilyProxyActivation) As Boolean Implements Model.IFamilyDataService.UpdateFamilyProxyActivation
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateFamilyProxyActivation(_FamilyProxyActivation)
    End Function

    ''' <summary>
    ''' _InactiveDate is a full Date, time part included, and is forwarded without truncation.
    ''' </summary>
    Public Function UpdateFamilyProxyInactiveDate(ByVal _FamilyProxyActivationID As Integer, ByVal _InactiveDate As Date) As Boolean Implements Model.IFamilyDataService.UpdateFamilyProxyInactiveDate
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateFamilyProxyInactiveDate(_FamilyProxyActivationID, _InactiveDate)
    End Function

    ''' <summary>
    ''' Returns the proxy's pair of a Date and a String as received. What each item holds is set by
    ''' the service, not here.
    ''' </summary>
    Public Function GetFamilyAuditDetails(FamilyID As Integer) As Tuple(Of Date, String) Implements Model.IFamilyDataService.GetFamilyAuditDetails
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyAuditDetails(FamilyID)
    End Function

    Public Function UpdateFamilyAuditFields(ByVal FamilyID As Integer) As Boolean Implements Model.IFamilyDataService.UpdateFamilyAuditFields
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateFamilyAuditFields(FamilyID)
    End Function

    ''' <summary>
    ''' Returns a TransferLogVOC object from the service rather than an ID. The argument is
    ''' serialized into the request, so the instance the caller passed in is not updated by this
    ''' wrapper.
    ''' </summary>
    Public Function AddorUpdateTransferLogVOC(ByVal TransferLogVOC As Model.TransferLogVOC) As Model.TransferLogVOC Implements Model.IFamilyDataService.AddorUpdateTransferLogVOC
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddorUpdateTransferLogVOC(TransferLogVOC)
    End Function

    Public Function GetTransferLogVOC(ByVal IndividualID As Integer) As Model.TransferLogVOC Implements Model.IFamilyDataService.GetTransferLogVOC
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTransferLogVOC(IndividualID)
    End Function

    Public Function GetTransferLogVOCByID(ByVal ID As Integer) As Model.TransferLogVOC Implements Model.IFamilyDataService.GetTransferLogVOCByID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTransferLogVOCByID(ID)
    End Function

    Public Function GetCaseFile(ByVal CaseFileID As Integer) As Model.CaseFile Implements Model.IFamilyDataService.GetCaseFile
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetCaseFile(CaseFileID)
    End Function

    Public Function CreateStaffCaseFile(ByVal ID As Integer) As Model.CaseFile Implements Model.IFamilyDataService.CreateStaffCaseFile
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CreateStaffCaseFile(ID)
    End Function

    Public Function CreateWICCaseFile(ByVal WICID As String) As Model.CaseFile Implements Model.IFamilyDataService.CreateWICCaseFile
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CreateWICCaseFile(WICID)
    End Function


    Public Function GetWICStaff() As System.Collections.Generic.List(Of Model.AppUser) Implements Model.IFamilyDataService.GetWICStaff
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetWICStaff()
    End Function

    ''' <summary>
    ''' CaseFileCreateDate and SelectedStaff are nullable, and CaseFileNumber, CaseFileStatus and
    ''' WICID are strings. All five go to the service as given, so the service decides which of them
    ''' act as filters when empty or Nothing.
    ''' </summary>
    Public Function GetCaseFiles(ByVal CaseFileNumber As String, ByVal CaseFileCreateDate As Nullable(Of Date), ByVal CaseFileStatus As String, ByVal WICID As String, ByVal SelectedStaff As Nullable(Of Integer)) As System.Collections.Generic.List(Of Model.CaseFile) Implements Model.IFamilyDataService.GetCaseFiles
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetCaseFiles(CaseFileNumber, CaseFileCreateDate, CaseFileStatus, WICID, SelectedStaff)
    End Function
    ''' <summary>
    ''' Identifies the case file by its CaseFileNumber string rather than an Integer ID; the Boolean
    ''' result is the service's.
    ''' </summary>
    Public Function CloseCaseFile(ByVal CaseFileNumber As String, ByVal CaseFileFinalAssessmentID As Integer, ByVal Comments As String) As Boolean Implements Model.IFamilyDataService.CloseCaseFile
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CloseCaseFile(CaseFileNumber, CaseFileFinalAssessmentID, Comments)
    End Function

    Public Function SaveCaseInvestigation(_CaseInvestigation As Model.CaseInvestigation) As Integer Implements Model.IFamilyDataService.SaveCaseInvestigation
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SaveCaseInvestigation(_CaseInvestigation)
    End Function

    Public Function SaveCaseInvestigator(_CaseInvestigator As Model.CaseInvestigator) As Integer Implements Model.IFamilyDataService.SaveCaseInvestigator
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SaveCaseInvestigator(_CaseInvestigator)
    End Function

    Public Function GetCaseInvestigators(_CaseInvestigationID As Integer) As System.Collections.Generic.List(Of Model.CaseInvestigator) Implements Model.IFamilyDataService.GetCaseInvestigators
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetCaseInvestigators(_CaseInvestigationID)
    End Function

    ''' <summary>
    ''' This is a Sub, so the proxy returns no value and an exception is the only sign of failure
    ''' the caller sees.
    ''' </summary>
    Public Sub DeleteCaseInvestigators(_CaseInvestigationID As Integer) Implements Model.IFamilyDataService.DeleteCaseInvestigators
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.DeleteCaseInvestigators(_CaseInvestigationID)
    End Sub

    Public Function SaveCaseSanction(_CaseSanction As Model.CaseSanction) As Integer Implements Model.IFamilyDataService.SaveCaseSanction
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SaveCaseSanction(_CaseSanction)
    End Function

    ''' <summary>
    ''' Takes the ID list first and the sanction ID second, and the list is forwarded without a
    ''' copy.
    ''' </summary>
    Public Sub SaveSanctionedIndividuals(_IDs As System.Collections.Generic.List(Of Integer), _CaseSanctionID As Integer) Implements Model.IFamilyDataService.SaveSanctionedIndividuals
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.SaveSanctionedIndividuals(_IDs, _CaseSanctionID)
    End Sub

    ''' <summary>
    ''' Returns Integer IDs, while GetSanctionedIndividuals below returns strings for the same
    ''' _CaseSanctionID.
    ''' </summary>
    Public Function GetSanctionedIndividualIDs(_CaseSanctionID As Integer) As System.Collections.Generic.List(Of Integer) Implements Model.IFamilyDataService.GetSanctionedIndividualIDs
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetSanctionedIndividualIDs(_CaseSanctionID)
    End Function

    Public Function GetSanctionedIndividuals(_CaseSanctionID As Integer) As List(Of String) Implements IFamilyDataService.GetSanctionedIndividuals
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetSanctionedIndividuals(_CaseSanctionID)

    End Function

    ''' <summary>
    ''' Sends no data at all, so its effect depends entirely on the service.
    ''' RemoveIndividualDQStatus below has the same shape.
    ''' </summary>
    Public Sub SetIndividualDQStatus() Implements Model.IFamilyDataService.SetIndividualDQStatus
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.SetIndividualDQStatus()
    End Sub

    Public Sub RemoveIndividualDQStatus() Implements Model.IFamilyDataService.RemoveIndividualDQStatus
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.RemoveIndividualDQStatus()
    End Sub

    Public Function SaveCaseAppeal(_CaseAppeal As Model.CaseAppeal) As Integer Implements Model.IFamilyDataService.SaveCaseAppeal
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SaveCaseAppeal(_CaseAppeal)
    End Function

    ''' <summary>
    ''' This member and the telehealth members after it take a TelehealthDataType alongside a family
    ''' or individual ID and forward both unchanged.
    ''' </summary>
    Public Function GetTelehealthPortalData(FamilyID As Integer, DataType As TelehealthDataType) As TelehealthPortalData Implements Model.IFamilyDataService.GetTelehealthPortalData
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthPortalData(FamilyID, DataType)
    End Function

    Public Function IsTelehealthDataAvailableForFamily(ByVal FamilyID As Integer, DataType As TelehealthDataType) As Boolean Implements Model.IFamilyDataService.IsTelehealthDataAvailableForFamily
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.IsTelehealthDataAvailableForFamily(FamilyID, DataType)
    End Function

    Public Function GetTelehealthPortalDocumentResultsForFamily(ByVal FamilyID As Integer, DataType As TelehealthDataType) As List(Of TelehealthDocumentResult) Implements Model.IFamilyDataService.GetTelehealthPortalDocumentResultsForFamily
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthPortalDocumentResultsForFamily(FamilyID, DataType)
    End Function

    Public Function IsTelehealthDataAvailableForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As Boolean Implements Model.IFamilyDataService.IsTelehealthDataAvailableForIndividual
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.IsTelehealthDataAvailableForIndividual(IndividualID, DataType)
    End Function

    Public Function GetTelehealthPortalDataForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As TelehealthPortalData Implements IFamilyDataService.GetTelehealthPortalDataForIndividual
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthPortalDataForIndividual(IndividualID, DataType)
    End Function

    Public Function GetTelehealthPortalDocumentResultsForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As List(Of TelehealthDocumentResult) Implements IFamilyDataService.GetTelehealthPortalDocumentResultsForIndividual
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthPortalDocumentResultsForIndividual(IndividualID, DataType)
    End Function

    Public Function IsTelehealthDocumentsAvailableForFamily(FamilyID As Integer, DataType As TelehealthDataType) As Boolean Implements IFamilyDataService.IsTelehealthDocumentsAvailableForFamily
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.IsTelehealthDocumentsAvailableForFamily(FamilyID, DataType)
    End Function

    Public Function IsTelehealthDocumentsAvailableForIndividual(IndividualID As Integer, DataType As TelehealthDataType) As Boolean Implements IFamilyDataService.IsTelehealthDocumentsAvailableForIndividual
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.IsTelehealthDocumentsAvailableForIndividual(IndividualID, DataType)
    End Function

    ''' <summary>
    ''' Returns the raw Byte array from the service. Its size counts against the binding's message
    ''' limits, and no decoding happens here.
    ''' </summary>
    Public Function GetTelehealthPortalDocument(ByVal TelehealthDocumentID As Integer) As Byte() Implements Model.IFamilyDataService.GetTelehealthPortalDocument
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthPortalDocument(TelehealthDocumentID)
    End Function

    ''' <summary>
    ''' SignatureTypes is forwarded as the caller's List. GetLatestTelehealthSignature below takes
    ''' the same pair of arguments.
    ''' </summary>
    Public Function IsTelehealthSignatureAvailable(ByVal FamilyID As Integer, ByVal SignatureTypes As Generic.List(Of TelehealthSignatureType)) As Boolean Implements Model.IFamilyDataService.IsTelehealthSignatureAvailable
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.IsTelehealthSignatureAvailable(FamilyID, SignatureTypes)
    End Function

    Public Function SaveScannedDocument(ScannedDocument As ScannedDocument) As Integer Implements Model.IFamilyDataService.SaveScannedDocument
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SaveScannedDocument(ScannedDocument)
    End Function

    Public Function GetLatestTelehealthSignature(ByVal FamilyID As Integer, ByVal SignatureTypes As Generic.List(Of TelehealthSignatureType)) As TelehealthSignature Implements Model.IFamilyDataService.GetLatestTelehealthSignature
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetLatestTelehealthSignature(FamilyID, SignatureTypes)
    End Function

    Public Function SaveCaseFairHearing(_CaseFairHearing As Model.CaseFairHearing) As Integer Implements Model.IFamilyDataService.SaveCaseFairHearing
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SaveCaseFairHearing(_CaseFairHearing)
    End Function

    Public Function SaveCaseFileScannedFileInformation(ScannedDocument As CaseFileToScannedDocument) As Integer Implements IFamilyDataService.SaveCaseFileScannedFileInformation
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SaveCaseFileScannedFileInformation(ScannedDocument)
    End Function

    ''' <summary>
    ''' The parameter is named Model, so inside this method the name refers to the argument rather
    ''' than the Crossroads.Model namespace. A type from that namespace would need its full name
    ''' here.
    ''' </summary>
    Public Function AddOrUpdateDisassociateParticipant(Model As DisassociateParticipant) As Integer Implements Model.IFamilyDataService.AddOrUpdateDisassociateParticipant
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddOrUpdateDisassociateParticipant(Model)
    End Function

    Public Function GetAllDisassociateParticipantsByIndividualIDs(Individuals As List(Of Integer)) As List(Of DisassociateParticipant) Implements Model.IFamilyDataService.GetAllDisassociateParticipantsByIndividualIDs
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetAllDisassociateParticipantsByIndividualIDs(Individuals)
    End Function

    ''' <summary>
    ''' This search and the three after it take the same DualParticipationSearchFilter type and
    ''' return the same result type; they differ only in which proxy operation they call.
    ''' </summary>
    Public Function SearchDualEnrollments(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult) Implements Model.IFamilyDataService.SearchDualEnrollments
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SearchDualEnrollments(SearchFilter)
    End Function

    Public Function SearchDualIndividuals(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult) Implements Model.IFamilyDataService.SearchDualIndividuals
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SearchDualIndividuals(SearchFilter)
    End Function

    Public Function SearchDualParticipations(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult) Implements Model.IFamilyDataService.SearchDualParticipations
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SearchDualParticipations(SearchFilter)
    End Function

    Public Function SearchDualRedemptions(SearchFilter As DualParticipationSearchFilter) As List(Of DualParticipationSearchResult) Implements Model.IFamilyDataService.SearchDualRedemptions
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SearchDualRedemptions(SearchFilter)
    End Function

    ''' <summary>
    ''' Takes an ArbitraryParticipationSearchFilter but returns the same
    ''' DualParticipationSearchResult list as the searches above.
    ''' </summary>
    Public Function SearchArbitraryParticipations(SearchFilter As ArbitraryParticipationSearchFilter) As List(Of DualParticipationSearchResult) Implements Model.IFamilyDataService.SearchArbitraryParticipations
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SearchArbitraryParticipations(SearchFilter)
    End Function

    Public Function GetIndividualsByClinicIDList(ByVal ClinicIDs As List(Of Integer)) As List(Of Model.Individual) Implements Model.IFamilyDataService.GetIndividualsByClinicIDList
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetIndividualsByClinicIDList(ClinicIDs)
    End Function

    ''' <summary>
    ''' SSNEnabled is forwarded as given. The Individual is serialized into the request, so any
    ''' change the service makes to it does not reach the caller's object.
    ''' </summary>
    Public Function CndsPersonSearch(person As Individual, SSNEnabled As Boolean) As SearchCndsPersonResponse Implements Model.IFamilyDataService.CndsPersonSearch
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CndsPersonSearch(person, SSNEnabled)
    End Function

    Public Function CndsPersonCreate(person As Individual) As CreateCndsPersonResponse Implements Model.IFamilyDataService.CndsPersonCreate
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CndsPersonCreate(person)
    End Function

    Public Function CndsPersonUpdate(person As Individual) As CreateCndsPersonResponse Implements Model.IFamilyDataService.CndsPersonUpdate
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CndsPersonUpdate(person)
    End Function

    Public Function CndsPersonLookupById(id As System.String) As CreateCndsPersonResponse Implements Model.IFamilyDataService.CndsPersonLookupById
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CndsPersonLookupById(id)
    End Function

    ''' <summary>
    ''' sourceid and targetid are both strings, so passing them in swapped order would compile. The
    ''' call keeps source, target and personid in declaration order.
    ''' </summary>
    Public Function CndsPersonMerge(sourceid As System.String, targetid As System.String, personid As Integer) As MergeCndsPersonResponse Implements Model.IFamilyDataService.CndsPersonMerge
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CndsPersonMerge(sourceid, targetid, personid)
    End Function

    Public Function SaveCndsTxHistory(transaction As CndsTransactionHistory) As Boolean Implements Model.IFamilyDataService.SaveCndsTxHistory
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SaveCndsTxHistory(transaction)
    End Function

    ''' <summary>
    ''' Sends the given individuals together with userName, ClinicID and IsNewFamily in one call;
    ''' the Boolean reply is the only outcome returned.
    ''' </summary>
    Public Function SendIndividualDataToPhalcon(userName As String, Individuals As List(Of Individual), ClinicID As Integer, IsNewFamily As Boolean) As Boolean Implements Model.IFamilyDataService.SendIndividualDataToPhalcon
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SendIndividualDataToPhalcon(userName, Individuals, ClinicID, IsNewFamily)
    End Function

    ''' <summary>
    ''' Runs the batch through a single synchronous request. The caller waits until the service
    ''' replies or the binding's send timeout from configuration expires.
    ''' </summary>
    Public Function ProcessCndsBatchJob() As Boolean Implements Model.IFamilyDataService.ProcessCndsBatchJob
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.ProcessCndsBatchJob()
    End Function

    Public Function GetFamilyIDByEBTCardNo(EBTCardNo As String) As Integer Implements IFamilyDataService.GetFamilyIDByEBTCardNo
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyIDByEBTCardNo(EBTCardNo)
    End Function

    ''' <summary>
    ''' NewCndsId is ByRef and handed to the proxy as the caller's variable, so a new ID set by the
    ''' proxy is returned through it. The Boolean result comes back separately.
    ''' </summary>
    Public Function GenerateOrReplaceCndsId(OldCndsId As String, GenerateNewId As Boolean, ByRef NewCndsId As String) As Boolean Implements IFamilyDataService.GenerateOrReplaceCndsId
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GenerateOrReplaceCndsId(OldCndsId, GenerateNewId, NewCndsId)
    End Function

    Public Function ConvertCndsIdToOriginalFormat(CndsId As String) As Boolean Implements IFamilyDataService.ConvertCndsIdToOriginalFormat
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.ConvertCndsIdToOriginalFormat(CndsId)
    End Function

    ''' <summary>
    ''' Returns the proxy's list of String and Integer pairs for the given strings; the input list
    ''' is forwarded without a copy.
    ''' </summary>
    Public Function GetStateAgencyIDListByFamilyWICID(FamilyWICIDList As List(Of String)) As List(Of Tuple(Of String, Integer)) Implements IFamilyDataService.GetStateAgencyIDListByFamilyWICID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetStateAgencyIDListByFamilyWICID(FamilyWICIDList)
    End Function

    ''' <summary>
    ''' The return type lives in the Model.His namespace, unlike the other results here. CndsId and
    ''' FipsCode are forwarded unchanged.
    ''' </summary>
    Public Function GetParticipantInfoFromHis(CndsId As String, FipsCode As String) As Model.His.wicResultResponse Implements IFamilyDataService.GetParticipantInfoFromHis
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetParticipantInfoFromHis(CndsId, FipsCode)
    End Function

    ''' <summary>
    ''' Returns a String built by the service from the queue entry, the template and the three
    ''' secondary contact values; nothing is merged locally.
    ''' </summary>
    Public Function FamilyCommunicationMailMerge(CommunicationQueue As CommunicationQueue, CommunicationTemplate As CommunicationTemplate, SecondaryFirstName As String, SecondaryLastName As String, SecondaryPhoneNumber As String) As String Implements Model.IFamilyDataService.FamilyCommunicationMailMerge
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.FamilyCommunicationMailMerge(CommunicationQueue, CommunicationTemplate, SecondaryFirstName, SecondaryLastName, SecondaryPhoneNumber)
    End Function

    ''' <summary>
    ''' Both individual IDs are Integer? and go to the service as Nothing when absent. DecisionMade
    ''' is a free string.
    ''' </summary>
    Public Function SaveDuplicateIndividualStaffDecision(ByVal SelectedIndividualID As Integer?, ByVal CreatedIndividualID As Integer?, ByVal DecisionMade As String, ByVal WICStaffID As Integer) As Boolean Implements Model.IFamilyDataService.SaveDuplicateIndividualStaffDecision
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SaveDuplicateIndividualStaffDecision(SelectedIndividualID, CreatedIndividualID, DecisionMade, WICStaffID)
    End Function

    ''' <summary>
    ''' The only member here that returns Long. A result such as 2,147,483,648 assigned to an
    ''' Integer variable throws an OverflowException in the caller.
    ''' </summary>
    Public Function AddorUpdateOtherStateParticipant(otherStateParticipant As OtherStateParticipant) As Long Implements Model.IFamilyDataService.AddorUpdateOtherStateParticipant
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddorUpdateOtherStateParticipant(otherStateParticipant)
    End Function

    ''' <summary>
    ''' The single string argument is forwarded untouched, and the Sub returns nothing.
    ''' </summary>
    Public Sub DeleteOtherStateparticipations(stateAbbreviationviation As String) Implements Model.IFamilyDataService.DeleteOtherStateparticipations
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.DeleteOtherStateparticipations(stateAbbreviationviation)
    End Sub

    Public Function AddDuplicateIndividualLink(Link As DuplicateIndividualLink) As Integer Implements Model.IFamilyDataService.AddDuplicateIndividualLink
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddDuplicateIndividualLink(Link)
    End Function

    ''' <summary>
    ''' PrimaryIndividualID and DuplicateIndividualID are both Integers, so their order matters and
    ''' is not checked. AddDuplicateIndividualLink above passes them inside one object instead.
    ''' </summary>
    Public Function UnLink(PrimaryIndividualID As Integer, DuplicateIndividualID As Integer) As Boolean Implements Model.IFamilyDataService.UnLink
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UnLink(PrimaryIndividualID, DuplicateIndividualID)
    End Function

    Public Function GetDuplicateIndividualLinksByIndividualID(IndividualID As Integer, IsFetchingPrimaryLinks As Boolean) As System.Collections.Generic.List(Of Model.DuplicateIndividualLink) Implements Model.IFamilyDataService.GetDuplicateIndividualLinksByIndividualID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetDuplicateIndividualLinksByIndividualID(IndividualID, IsFetchingPrimaryLinks)
    End Function

    ''' <summary>
    ''' Returns a count as an Integer. IsFetchingPrimaryLinks is forwarded just as in
    ''' GetDuplicateIndividualLinksByIndividualID.
    ''' </summary>
    Public Function GetDuplicateIndividualLinksWithCndsIdCountByIndividualID(IndividualID As Integer, IsFetchingPrimaryLinks As Boolean) As Integer Implements IFamilyDataService.GetDuplicateIndividualLinksWithCndsIdCountByIndividualID
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetDuplicateIndividualLinksWithCndsIdCountByIndividualID(IndividualID, IsFetchingPrimaryLinks)
    End Function

    ''' <summary>
    ''' Returns a DuplicateIndividualValidation object from the service rather than a Boolean.
    ''' </summary>
    Public Function CanAddDuplicateIndividualLink(PrimaryIndividualID As Integer, DuplicateIndividualID As Integer) As DuplicateIndividualValidation Implements Model.IFamilyDataService.CanAddDuplicateIndividualLink
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.CanAddDuplicateIndividualLink(PrimaryIndividualID, DuplicateIndividualID)
    End Function

    Public Function DualParticipationBuild() As Boolean Implements IFamilyDataService.DualParticipationBuild
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.DualParticipationBuild()
    End Function
    Public Function GetChild(ID As Integer) As Child Implements IFamilyDataService.GetChild
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetChild(ID)
    End Function

    ''' <summary>
    ''' familyId comes second here, after the Child, which is the reverse of AddChild's order.
    ''' UpdateWoman below uses the same order as this method.
    ''' </summary>
    Public Function UpdateChild(Child As Child, familyId As Integer) As Boolean Implements IFamilyDataService.UpdateChild
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateChild(Child, familyId)
    End Function
    Public Function GetPregnancyOutcome(ChildID As Integer) As PregnancyOutcome Implements IFamilyDataService.GetPregnancyOutcome
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetPregnancyOutcome(ChildID)
    End Function

    Public Sub LinkPregnancyOutcomeForChild(ChildID As Integer, PregnancyoutcomeID As Integer) Implements IFamilyDataService.LinkPregnancyOutcomeForChild
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.LinkPregnancyOutcomeForChild(ChildID, PregnancyoutcomeID)
    End Sub

    Public Sub UnlinkPregnancyOutcomeForChild(ChildID As Integer, PregnancyOutcomeID As Integer) Implements IFamilyDataService.UnlinkPregnancyOutcomeForChild
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.UnlinkPregnancyOutcomeForChild(ChildID, PregnancyOutcomeID)
    End Sub
    ''' <summary>
    ''' DateOfBirth is forwarded with its time part; no truncation to the date happens here.
    ''' </summary>
    Public Function GetChildsByDOB(DateOfBirth As DateTime) As System.Collections.Generic.List(Of Child) Implements IFamilyDataService.GetChildsByDOB
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetChildsByDOB(DateOfBirth)
    End Function
    ''' <summary>
    ''' CommentThreadID is Integer? and goes out as Nothing when absent. The two IDs before it are
    ''' both Int32, so the compiler does not check their order.
    ''' </summary>
    Public Function AddChildMedicalHealthCondition(PregnancyOutcomeID As System.Int32, HealthConditionID As System.Int32, ByVal CommentThreadID As System.Nullable(Of Integer)) As System.Int32 Implements Model.IFamilyDataService.AddChildMedicalHealthCondition
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddChildMedicalHealthCondition(PregnancyOutcomeID, HealthConditionID, CommentThreadID)
    End Function

    Public Sub DeleteAllChildMedicalHealthConditions(PregnancyOutcomeID As System.Int32) Implements Model.IFamilyDataService.DeleteAllChildMedicalHealthConditions
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.DeleteAllChildMedicalHealthConditions(PregnancyOutcomeID)
    End Sub
    Public Function UpdateWoman(woman As Model.Woman, familyId As Integer) As Boolean Implements Model.IFamilyDataService.UpdateWoman
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateWoman(woman, familyId)
    End Function
    Public Function GetWoman(ID As Integer) As Woman Implements IFamilyDataService.GetWoman
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetWoman(ID)
    End Function
    Public Function GetWomanByPregnancy(PregnancyID As Integer) As Woman Implements IFamilyDataService.GetWomanByPregnancy
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetWomanByPregnancy(PregnancyID)
    End Function
    ''' <summary>
    ''' ScanDocumentIDs is ByRef and forwarded as the caller's variable, so IDs the proxy assigns
    ''' come back through it. UpdatePregnancy below does the same, though as a Sub it has no other
    ''' result.
    ''' </summary>
    Public Function AddPregnancy(WomanID As Integer, Pregnancy As Pregnancy, ByRef ScanDocumentIDs As List(Of Integer)) As Integer Implements IFamilyDataService.AddPregnancy
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddPregnancy(WomanID, Pregnancy, ScanDocumentIDs)
    End Function

    Public Sub UpdatePregnancy(Pregnancy As Pregnancy, ByRef ScanDocumentIDs As List(Of Integer)) Implements IFamilyDataService.UpdatePregnancy
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.UpdatePregnancy(Pregnancy, ScanDocumentIDs)
    End Sub

    ''' <summary>
    ''' PrePregnancyBMI is a Decimal and is forwarded without rounding or range checks.
    ''' </summary>
    Public Sub UpdatePrePregnancyBMI(PregnancyId As Integer, PrePregnancyBMI As Decimal) Implements IFamilyDataService.UpdatePrePregnancyBMI
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.UpdatePrePregnancyBMI(PregnancyId, PrePregnancyBMI)
    End Sub

    Public Sub RemovePregnancy(WomanID As Integer, Pregnancy As Pregnancy) Implements IFamilyDataService.RemovePregnancy
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.RemovePregnancy(WomanID, Pregnancy)
    End Sub
    Public Function AddPregnancyInducedHealthCondition(PregnancyID As System.Int32, HealthConditionID As System.Int32, ByVal CommentThreadID As System.Nullable(Of Integer)) As System.Int32 Implements Model.IFamilyDataService.AddPregnancyInducedHealthCondition
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddPregnancyInducedHealthCondition(PregnancyID, HealthConditionID, CommentThreadID)
    End Function

    Public Sub DeleteAllPregnancyInducedHealthConditions(PregnancyID As System.Int32) Implements Model.IFamilyDataService.DeleteAllPregnancyInducedHealthConditions
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.DeleteAllPregnancyInducedHealthConditions(PregnancyID)
    End Sub

    Public Function AddPregnancyNutritionRelatedHealthCondition(PregnancyID As System.Int32, HealthConditionID As System.Int32, ByVal CommentThreadID As System.Nullable(Of Integer)) As System.Int32 Implements Model.IFamilyDataService.AddPregnancyNutritionRelatedHealthCondition
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddPregnancyNutritionRelatedHealthCondition(PregnancyID, HealthConditionID, CommentThreadID)
    End Function

    Public Sub DeleteAllPregnancyNutritionRelatedHealthConditions(PregnancyID As System.Int32) Implements Model.IFamilyDataService.DeleteAllPregnancyNutritionRelatedHealthConditions
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.DeleteAllPregnancyNutritionRelatedHealthConditions(PregnancyID)
    End Sub
    Public Function AddPregnancyLaborMedication(PregnancyID As System.Int32, LaborMedicationID As System.Int32) As System.Int32 Implements Model.IFamilyDataService.AddPregnancyLaborMedication
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddPregnancyLaborMedication(PregnancyID, LaborMedicationID)
    End Function

    Public Sub DeleteAllPregnancyLaborMedications(PregnancyID As System.Int32) Implements Model.IFamilyDataService.DeleteAllPregnancyLaborMedications
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.DeleteAllPregnancyLaborMedications(PregnancyID)
    End Sub
    Public Function AddPregnancyOutcome(PregnancyOutcome As PregnancyOutcome) As Integer Implements IFamilyDataService.AddPregnancyOutcome
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.AddPregnancyOutcome(PregnancyOutcome)
    End Function

    Public Sub RemovePregnancyOutcome(PregnancyOutcomeID As Integer) Implements IFamilyDataService.RemovePregnancyOutcome
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.RemovePregnancyOutcome(PregnancyOutcomeID)
    End Sub

    Public Sub LinkPregnancyOutcomeForPregnancy(PregnancyID As Integer, PregnancyOutcomeID As Integer) Implements IFamilyDataService.LinkPregnancyOutcomeForPregnancy
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.LinkPregnancyOutcomeForPregnancy(PregnancyID, PregnancyOutcomeID)
    End Sub

    ''' <summary>
    ''' CanBeAutoDYADLinked and UnlinkDyadFromChildHealth are adjacent Booleans, so swapping them
    ''' would compile; keep the call in declaration order.
    ''' </summary>
    Public Sub UnlinkPregnancyOutcomeForPregnancy(PregnancyID As Integer, PregnancyOutcomeID As Integer, CanBeAutoDYADLinked As Boolean, UnlinkDyadFromChildHealth As Boolean) Implements IFamilyDataService.UnlinkPregnancyOutcomeForPregnancy
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.UnlinkPregnancyOutcomeForPregnancy(PregnancyID, PregnancyOutcomeID, CanBeAutoDYADLinked, UnlinkDyadFromChildHealth)
    End Sub

    ''' <summary>
    ''' WeeksGestation is Integer?, so Nothing is sent as no value rather than as zero.
    ''' </summary>
    Public Sub UpdatePregnancyOutcomeGestationalAge(PregnancyOutcomeID As Integer, WeeksGestation As Integer?) Implements Model.IFamilyDataService.UpdatePregnancyOutcomeGestationalAge
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.UpdatePregnancyOutcomeGestationalAge(PregnancyOutcomeID, WeeksGestation)
    End Sub

    ''' <summary>
    ''' WeightAtDeliveryInGrams is forwarded as the Decimal given; no unit conversion or rounding
    ''' happens here.
    ''' </summary>
    Public Sub UpdatePregnancyWeightAtDelivery(PregnancyId As Integer, WeightAtDeliveryInGrams As Decimal) Implements Model.IFamilyDataService.UpdatePregnancyWeightAtDelivery
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        m_Svc.UpdatePregnancyWeightAtDelivery(PregnancyId, WeightAtDeliveryInGrams)
    End Sub
    Public Function GetAllPregnancies(WomanID As Integer) As List(Of Pregnancy) Implements IFamilyDataService.GetAllPregnancies
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetAllPregnancies(WomanID)
    End Function
    Public Function GetAllWomanWithPregnancyOutcomesOnDeliveryDateWithNoChildren(DeliveryDate As DateTime) As List(Of Woman) Implements IFamilyDataService.GetAllWomanWithPregnancyOutcomesOnDeliveryDateWithNoChildren
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetAllWomanWithPregnancyOutcomesOnDeliveryDateWithNoChildren(DeliveryDate)
    End Function
    Public Function GetPregnancyOutcomes(PregnancyID As Integer) As List(Of PregnancyOutcome) Implements IFamilyDataService.GetPregnancyOutcomes
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetPregnancyOutcomes(PregnancyID)
    End Function

    ''' <summary>
    ''' OldClinicID and NewClinicID are both Integers forwarded by position, and CommentThreadID may
    ''' be Nothing.
    ''' </summary>
    Public Function TransferClinic(FamilyID As Integer, OldClinicID As Integer, NewClinicID As Integer, CommentThreadID As Integer?) As Boolean Implements Model.IFamilyDataService.TransferClinic
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.TransferClinic(FamilyID, OldClinicID, NewClinicID, CommentThreadID)
    End Function
    ''' <summary>
    ''' IndividualIDs is copied into a List before the call. A Nothing list throws
    ''' ArgumentNullException locally, while an empty one is still sent.
    ''' </summary>
    Public Function TransferFamily(IndividualIDs As IList(Of Integer), OldFamilyID As Integer, NewFamilyID As Integer, CommentThreadID As Integer?) As Boolean Implements Model.IFamilyDataService.TransferFamily
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.TransferFamily(IndividualIDs.ToList(), OldFamilyID, NewFamilyID, CommentThreadID)
    End Function

    Public Function GetFamilyTransferClinic(FamilyID As Integer) As TransferLogClinic Implements IFamilyDataService.GetFamilyTransferClinic
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetFamilyTransferClinic(FamilyID)
    End Function

    ''' <summary>
    ''' Like TransferFamily, this copies IndividualIDs into a List; ParticipationMonthID is
    ''' forwarded unchanged.
    ''' </summary>
    Public Function SoftDeleteParticipationDuringTransfer(IndividualIDs As IList(Of Integer), ParticipationMonthID As Integer) As Boolean Implements Model.IFamilyDataService.SoftDeleteParticipationDuringTransfer
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.SoftDeleteParticipationDuringTransfer(IndividualIDs.ToList(), ParticipationMonthID)
    End Function

    Public Function GetIDFromCndsTransactionHistory(ParticipantID As String) As Integer Implements Model.IFamilyDataService.GetIDFromCndsTransactionHistory
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetIDFromCndsTransactionHistory(ParticipantID)
    End Function

    ''' <summary>
    ''' Gets the list of users who can handle telehealth communications for the  specified agency WIC ID.
    ''' </summary>
    ''' <param name="Criteria">Criteria for searching for possible telehealth communication recipients.</param>
    ''' <returns>A List of users registered for telehealth handling.</returns>
    Public Function GetTelehealthUserList(Criteria As TelehealthUserSearchCriteria) As List(Of TelehealthUser) Implements Model.IFamilyDataService.GetTelehealthUserList
        ' Criteria is serialized whole into the request, and the returned list comes straight from
        ' the proxy without a copy.
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthUserList(Criteria)
    End Function

    ''' <summary>
    ''' Adds user to the list of service agency communications handlers.
    ''' </summary>
    ''' <param name="SelectedUserList">The selected user registered for the service agency communications handler.</param>
    ''' <returns>True on success.</returns>
    Public Function UpdateTelehealthUserList(SelectedUserList As System.Collections.Generic.List(Of TelehealthUser)) As Boolean Implements Model.IFamilyDataService.UpdateTelehealthUserList
        ' The whole selected list goes in one request, and the Boolean result is the service's.
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateTelehealthUserList(SelectedUserList)
    End Function

    ''' <summary>
    ''' Gets the communication messages between the  participant family and the service agency.
    ''' </summary>
    ''' <param name="FamilyId"> Family Id </param>
    ''' <returns>List of messages.</returns>
    Public Function GetTelehealthFamilyCommMessages(FamilyId As Integer) As List(Of TelehealthCommMessage) Implements Model.IFamilyDataService.GetTelehealthFamilyCommMessages
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthFamilyCommMessages(FamilyId)
    End Function

    ''' <summary>
    ''' Gets documents for a family from the telehealth source agency or service agency.
    ''' </summary>
    ''' <param name="FamilyId"> Family Id </param>
    ''' <returns>List of documents.</returns>
    Public Function GetTelehealthFamilyCommDocs(FamilyId As Integer) As List(Of TelehealthCommDocument) Implements Model.IFamilyDataService.GetTelehealthFamilyCommDocs
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthFamilyCommDocs(FamilyId)
    End Function

    ''' <summary>
    ''' Gets a specific communication message.
    ''' </summary>
    ''' <param name="MessageId">The specific message ID.</param>
    ''' <returns>A message.</returns>
    Public Function GetTelehealthFamilyCommMessage(MessageId As Integer) As TelehealthCommMessage Implements Model.IFamilyDataService.GetTelehealthFamilyCommMessage
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthFamilyCommMessage(MessageId)
    End Function

    ''' <summary>
    ''' Gets a specific communication document.
    ''' </summary>
    ''' <param name="DocumentId">The specific document ID.</param>
    ''' <returns>A document.</returns>
    Public Function GetTelehealthFamilyCommDoc(DocumentId As Integer) As TelehealthCommDocument Implements Model.IFamilyDataService.GetTelehealthFamilyCommDoc
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthFamilyCommDoc(DocumentId)
    End Function

    ''' <summary>
    ''' Inserts a new Document and its corresponding content, if PDF content of the sms CMT.
    ''' </summary>
    ''' <param name="Selected">The document to be inserted.</param>
    ''' <returns>True if successful.</returns>
    Public Function InsertTelehealthDocumentList(Selected As TelehealthCommDocument, ContentPdf As Byte()) As Boolean Implements Model.IFamilyDataService.InsertTelehealthDocumentList
        ' Sends the document and its PDF bytes together in one request. A large ContentPdf counts
        ' against the binding's message size limits.
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.InsertTelehealthDocumentList(Selected, ContentPdf)
    End Function

    ''' <summary>
    ''' Updates an existing document.
    ''' </summary>
    ''' <param name="Document">The document to be updated.</param>
    ''' <returns>True if successful.</returns>
    Public Function UpdateTelehealthFamilyCommDocument(Document As TelehealthCommDocument) As Boolean Implements Model.IFamilyDataService.UpdateTelehealthFamilyCommDocument
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateTelehealthFamilyCommDocument(Document)
    End Function

    ''' <summary>
    ''' Inserts a new document.
    ''' </summary>
    ''' <param name="Document">The document to be inserted.</param>
    ''' <returns>True if successful.</returns>
    Public Function InsertTelehealthFamilyCommDocument(Document As TelehealthCommDocument) As Boolean Implements Model.IFamilyDataService.InsertTelehealthFamilyCommDocument
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.InsertTelehealthFamilyCommDocument(Document)
    End Function

    ''' <summary>
    ''' Inserts a new document content.
    ''' </summary>
    ''' <param name="Content">The document content to be inserted.</param>
    Public Function InsertTelehealthDocumentContent(Content As TelehealthDocumentContent) As Integer Implements IFamilyDataService.InsertTelehealthDocumentContent
        ' Returns an Integer from the service, unlike the Boolean-returning inserts around it.
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.InsertTelehealthDocumentContent(Content)
    End Function

    ''' <summary>
    ''' Updates an existing message.
    ''' </summary>
    ''' <param name="Message">The message to be updated.</param>
    ''' <returns>True if successful.</returns>
    Public Function UpdateTelehealthFamilyCommMessage(Message As TelehealthCommMessage) As Boolean Implements Model.IFamilyDataService.UpdateTelehealthFamilyCommMessage
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.UpdateTelehealthFamilyCommMessage(Message)
    End Function

    ''' <summary>
    ''' Inserts a new message.
    ''' </summary>
    ''' <param name="Message">The message be inserted.</param>
    ''' <returns>True if successful.</returns>
    Public Function InsertTelehealthFamilyCommMessage(Message As TelehealthCommMessage) As Boolean Implements Model.IFamilyDataService.InsertTelehealthFamilyCommMessage
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.InsertTelehealthFamilyCommMessage(Message)
    End Function

    ''' <summary>
    ''' Gets a specific document content by the document ID.
    ''' </summary>
    ''' <param name="DocId">The document id.</param>
    ''' <returns>The document content.</returns>
    Public Function GetTelehealthDocumentContent(DocId As Integer) As TelehealthDocumentContent Implements Model.IFamilyDataService.GetTelehealthDocumentContent
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthDocumentContent(DocId)
    End Function

    '''<summary>
    ''' Determines if a given family id belongs to the portal dashboard.
    '''</summary>
    '''<param name="FamilyID">The specific family id.</param>
    '''<returns>True if belongs to portal dashboard.</returns>
    Public Function IsFamilyInPortalDashboard(ByVal FamilyID As Integer) As Boolean Implements Model.IFamilyDataService.IsFamilyInPortalDashboard
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.IsFamilyInPortalDashboard(FamilyID)
    End Function

    ''' <summary>
    ''' Gets the telehealth communication documents for all families by location in a given direction.
    ''' </summary>
    ''' <param name="ClinicIDList">The list of clinics to search for.</param>
    ''' <param name="Direction">The direction of the document - to/from Agency.</param>
    ''' <returns>The communication documents.</returns>
    Public Function GetTelehealthCommDocByLocation(ClinicIDList As List(Of Integer), Direction As Integer) As System.Collections.Generic.List(Of TelehealthCommSearchResult) Implements Model.IFamilyDataService.GetTelehealthCommDocByLocation
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        ' Direction is a plain Integer forwarded unchecked; the service decides what each value
        ' means.
        Return m_Svc.GetTelehealthCommDocByLocation(ClinicIDList, Direction)
    End Function

    ''' <summary>
    ''' Gets the telehealth SMS communication messages for all families by location in a given direction.
    ''' </summary>
    ''' <param name="ClinicIDList">The list of clinics to search for.</param>
    ''' <param name="Direction">The direction of the message - to/from Agency.</param>
    ''' <returns>The communication messages.</returns>
    Public Function GetTelehealthCommMessageByLocation(ClinicIDList As List(Of Integer), Direction As Integer) As System.Collections.Generic.List(Of TelehealthCommSearchResult) Implements Model.IFamilyDataService.GetTelehealthCommMessageByLocation
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthCommMessageByLocation(ClinicIDList, Direction)
    End Function

    ''' <summary>
    ''' Inserts a google meet link for an external telehealth session.
    ''' </summary>
    ''' <param name="SelectedLink">The link to be inserted.</param>
    ''' <returns>True if successful.</returns>
    Public Function InsertTelehealthGoogleMeetLink(SelectedLink As TelehealthMeetingLink) As Boolean Implements Model.IFamilyDataService.InsertTelehealthGoogleMeetLink
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.InsertTelehealthGoogleMeetLink(SelectedLink)
    End Function

    ''' <summary>
    ''' Gets the last stored google meet link.
    ''' </summary>
    ''' <param name="AppointmentID">The appointment id receiving the meet link.</param>
    ''' <returns>The last google meet link.</returns>
    Public Function GetTelehealthGoogleMeetLink(AppointmentID As Integer) As String Implements Model.IFamilyDataService.GetTelehealthGoogleMeetLink
        ' Returns the service's String as is, Nothing included. Like every other member, it
        ' rebuilds a faulted client before calling.
        If (m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted) Then CreateServiceClient()
        Return m_Svc.GetTelehealthGoogleMeetLink(AppointmentID)
    End Function
End Class

End Namespace
