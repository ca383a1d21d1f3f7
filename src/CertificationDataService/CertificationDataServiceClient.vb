' Forwards every call on the ICertificationDataService contract to a remote service and hands back
' the reply. Each public member passes its arguments unchanged to MyBase.Channel, the channel that
' ClientBase builds for the endpoint chosen by the constructor, and returns the deserialized
' result. Beyond what ClientBase holds (endpoint, factory and channel), the class keeps no state,
' so each call is a separate blocking round trip. The channel opens on first use. If it faults,
' this instance can make no more calls and has to be aborted and replaced. Many reads pair with a
' small LatestUpdate or TimeStamp call that lets a caller check for changes before fetching again,
' and many saves return an ID or an object that the caller must take up in place of what it sent.
Option Strict On
Option Explicit On

Imports System

Namespace CertificationDataService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these forwarding members instead of into
    ''' them, so a breakpoint has to go in the calling code. The class implements the contract
    ''' interface itself, so callers can hold it as ICertificationDataService and use a different
    ''' implementation in tests without changing their code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CertificationDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of CertificationDataService.ICertificationDataService)
        Implements CertificationDataService.ICertificationDataService
        
        ''' <summary>
        ''' Uses the single client endpoint configured for this contract in the application
        ''' configuration file. It throws InvalidOperationException when no such endpoint exists. It
        ''' also throws when more than one exists; in that case a constructor that takes the
        ''' endpoint name is required.
        ''' </summary>
        Public Sub New()
            ' The endpoint is looked up in the base constructor, so a configuration problem
            ' surfaces when the object is created, before the first service call.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the client endpoint whose name attribute matches endpointConfigurationName.
        ''' Binding, behaviours and address all come from that entry. An unknown name throws
        ''' InvalidOperationException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name must match the configured endpoint name exactly; nothing here checks it or
            ' falls back to another endpoint.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named endpoint but sends to remoteAddress
        ''' instead of the configured address. The string is parsed as a URI when the
        ''' EndpointAddress is built, so a malformed value throws UriFormatException before any call
        ''' is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Only the address is replaced. Binding settings such as timeouts still come from the
            ' named configuration entry.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the String overload, except the EndpointAddress can carry an identity and
        ''' headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry. Timeouts, message size quotas and security come only from
        ''' the Binding object passed here, so they must be set on it before construction.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configuration is read, so the endpoint starts with default behaviours only. Add
            ' any behaviour through Endpoint.Behaviors before the first call opens the channel,
            ' because the channel cannot be changed once it is open.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Returns when the length-to-age reference table was last changed.
        ''' GetLengthToAgeStatistics takes no filter and transfers the whole table. A caller can
        ''' compare this date with one it stored to decide whether that larger call is needed. The
        ''' other StatisticsLatestUpdate methods pair with their statistics lists in the same way.
        ''' </summary>
        Public Function GetLengthToAgeStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetLengthToAgeStatisticsLatestUpdate
            ' MyBase.Channel is created on first access and opened by the first call through it,
            ' so the first request of a new instance also pays the connection cost.
            Return MyBase.Channel.GetLengthToAgeStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetStatureToAgeStatistics. Compare the result with a date kept from an
        ''' earlier call of this same method, not with the local clock, so that both values come
        ''' from the service.
        ''' </summary>
        Public Function GetStatureToAgeStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetStatureToAgeStatisticsLatestUpdate
            Return MyBase.Channel.GetStatureToAgeStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Reports only on the GetWeightToAgeStatistics table; the WHO weight-to-age table has its
        ''' own check in GetWHOWeightToAgeStatisticsLatestUpdate, and one date says nothing about
        ''' the other.
        ''' </summary>
        Public Function GetWeightToAgeStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWeightToAgeStatisticsLatestUpdate
            Return MyBase.Channel.GetWeightToAgeStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetWeightToGestationStatistics. None of the WHO members here has a
        ''' weight-to-gestation counterpart, so this single date covers that table.
        ''' </summary>
        Public Function GetWeightToGestationStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWeightToGestationStatisticsLatestUpdate
            Return MyBase.Channel.GetWeightToGestationStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetWeightToLengthStatistics and is separate from
        ''' GetWHOWeightToLengthStatisticsLatestUpdate; refresh each cache from its own date.
        ''' </summary>
        Public Function GetWeightToLengthStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWeightToLengthStatisticsLatestUpdate
            Return MyBase.Channel.GetWeightToLengthStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetWeightToStatureStatistics. The stature tables and the length tables are
        ''' fetched and dated separately, so a change to one does not show in the other's date.
        ''' </summary>
        Public Function GetWeightToStatureStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWeightToStatureStatisticsLatestUpdate
            Return MyBase.Channel.GetWeightToStatureStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' The WHO tables carry their own update dates, separate from the tables without the
        ''' prefix, so each one needs its own check.
        ''' </summary>
        Public Function GetWHOWeightToAgeStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWHOWeightToAgeStatisticsLatestUpdate
            ' The partner list, GetWHOWeightToAgeStatistics, returns WHOWeightToAge items, not
            ' WeightToAge, so the WHO cache and the plain cache cannot share one list.
            Return MyBase.Channel.GetWHOWeightToAgeStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetWHOLengthToAgeStatistics, whose items are of type WHOLengthToAge.
        ''' </summary>
        Public Function GetWHOLengthToAgeStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWHOLengthToAgeStatisticsLatestUpdate
            Return MyBase.Channel.GetWHOLengthToAgeStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetWHOHCToAgeStatistics. The head-circumference table without the WHO prefix
        ''' is dated by GetHCToAgeStatisticsLatestUpdate further down.
        ''' </summary>
        Public Function GetWHOHCToAgeStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWHOHCToAgeStatisticsLatestUpdate
            Return MyBase.Channel.GetWHOHCToAgeStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetWHOWeightToLengthStatistics, whose items are of type WHOWeightToLength.
        ''' </summary>
        Public Function GetWHOWeightToLengthStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWHOWeightToLengthStatisticsLatestUpdate
            Return MyBase.Channel.GetWHOWeightToLengthStatisticsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Use the returned signature afterwards. The one passed in is serialized into the request
        ''' and does not receive the values the service assigns.
        ''' </summary>
        Public Function SaveorUpdateCertificationSignature(ByVal certificationSignature As Crossroads.Model.CertificationSignature) As Crossroads.Model.CertificationSignature Implements CertificationDataService.ICertificationDataService.SaveorUpdateCertificationSignature
            ' The client sends the same request whether the record is new or existing; the service
            ' decides from the object's contents whether to insert or to update.
            Return MyBase.Channel.SaveorUpdateCertificationSignature(certificationSignature)
        End Function
        
        ''' <summary>
        ''' The result is a reference type, so an ID with no record behind it can come back as
        ''' Nothing or as a fault, depending on the service; callers have to handle both.
        ''' </summary>
        Public Function GetCertificationSignaturebyId(ByVal id As Integer) As Crossroads.Model.CertificationSignature Implements CertificationDataService.ICertificationDataService.GetCertificationSignaturebyId
            Return MyBase.Channel.GetCertificationSignaturebyId(id)
        End Function
        
        ''' <summary>
        ''' Returns a single signature for the family. GetAllCertificationSignaturesbyfamilyId
        ''' returns every one, so the service alone decides which of several this picks.
        ''' </summary>
        Public Function GetCertificationSignaturebyfamilyId(ByVal familyId As Integer) As Crossroads.Model.CertificationSignature Implements CertificationDataService.ICertificationDataService.GetCertificationSignaturebyfamilyId
            Return MyBase.Channel.GetCertificationSignaturebyfamilyId(familyId)
        End Function
        
        ''' <summary>
        ''' Returns one WaitList. The nested enum WaitList.WaitListStatus, used as a filter in
        ''' GetWaitListWithExtendedProperties, belongs to this same type.
        ''' </summary>
        Public Function GetWaitListByID(ByVal waitListID As Integer) As Crossroads.Model.WaitList Implements CertificationDataService.ICertificationDataService.GetWaitListByID
            Return MyBase.Channel.GetWaitListByID(waitListID)
        End Function
        
        ''' <summary>
        ''' The answer holds only at the moment of the call. Saving a wait list entry afterwards is
        ''' a separate request, so another user can change the state in between. The check and the
        ''' save together are not atomic.
        ''' </summary>
        Public Function IsIndividualOnWaitList(ByVal individualID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.IsIndividualOnWaitList
            Return MyBase.Channel.IsIndividualOnWaitList(individualID)
        End Function
        
        ''' <summary>
        ''' waitListStatus is nullable; Nothing sends no status, and the service decides what that
        ''' filters. firstName and lastName may be Nothing and then travel as null.
        ''' </summary>
        Public Function GetWaitListWithExtendedProperties(ByVal clinicID As Integer, ByVal firstName As String, ByVal lastName As String, ByVal waitListStatus As System.Nullable(Of Crossroads.Model.WaitList.WaitListStatus)) As System.Collections.Generic.List(Of Crossroads.Model.WaitList) Implements CertificationDataService.ICertificationDataService.GetWaitListWithExtendedProperties
            ' The names are sent exactly as typed. Nothing here trims, changes case or adds
            ' wildcards, so any such matching happens on the service side.
            Return MyBase.Channel.GetWaitListWithExtendedProperties(clinicID, firstName, lastName, waitListStatus)
        End Function
        
        ''' <summary>
        ''' The returned Integer is the only value sent back. The WaitList object passed in is not
        ''' updated with it.
        ''' </summary>
        Public Function SaveWaitList(ByVal waitList As Crossroads.Model.WaitList) As Integer Implements CertificationDataService.ICertificationDataService.SaveWaitList
            ' The Integer is the only link to the stored entry, so keep it if the entry has to be
            ' reloaded, for example through GetWaitListByID.
            Return MyBase.Channel.SaveWaitList(waitList)
        End Function
        
        ''' <summary>
        ''' Returns nothing, so the caller learns of failure only through an exception.
        ''' </summary>
        Public Sub WaitListNotifyForAppointment(ByVal waitListID As Integer) Implements CertificationDataService.ICertificationDataService.WaitListNotifyForAppointment
            MyBase.Channel.WaitListNotifyForAppointment(waitListID)
        End Sub
        
        ''' <summary>
        ''' No argument narrows the lookup, so the service alone decides which setting counts as
        ''' current. Use GetWaitListCriteriaSettingByID to read a particular one.
        ''' </summary>
        Public Function GetCurrentWaitListCriteriaSetting() As Crossroads.Model.WaitListCriteriaSetting Implements CertificationDataService.ICertificationDataService.GetCurrentWaitListCriteriaSetting
            Return MyBase.Channel.GetCurrentWaitListCriteriaSetting
        End Function
        
        ''' <summary>
        ''' The parameter has the same name as its type, so inside this method the bare name
        ''' WaitListCriteriaSetting means the argument. The object goes out whole and only an
        ''' Integer comes back.
        ''' </summary>
        Public Function SaveOrUpdateWaitListCriteriaSetting(ByVal WaitListCriteriaSetting As Crossroads.Model.WaitListCriteriaSetting) As Integer Implements CertificationDataService.ICertificationDataService.SaveOrUpdateWaitListCriteriaSetting
            Return MyBase.Channel.SaveOrUpdateWaitListCriteriaSetting(WaitListCriteriaSetting)
        End Function
        
        ''' <summary>
        ''' Checks a single clinic; IsCallListActive has the same shape for the call list. The
        ''' answer holds only at the moment of the call.
        ''' </summary>
        Public Function IsWaitListActive(ByVal clinicID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.IsWaitListActive
            Return MyBase.Channel.IsWaitListActive(clinicID)
        End Function
        
        ''' <summary>
        ''' The flag is sent as is and no filtering happens on this side, so the service decides
        ''' which entries a False value leaves out.
        ''' </summary>
        Public Function GetWaitListCriterias(ByVal includeActive As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.WaitListCriteria) Implements CertificationDataService.ICertificationDataService.GetWaitListCriterias
            Return MyBase.Channel.GetWaitListCriterias(includeActive)
        End Function
        
        ''' <summary>
        ''' Each Tuple element is sent positionally as Item1, Item2 and Item3. The Object item is
        ''' serialized as its runtime type. Primitive types are known to the serializer; any other
        ''' type has to be declared as a known type on the contract, or serialization fails before
        ''' the request leaves the client. A Nothing agency or clinic ID is sent as null rather than
        ''' zero.
        ''' </summary>
        Public Function GetParticipationCountByWaitListCriterias(ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer), ByVal TreeNodeValues As System.Collections.Generic.List(Of System.Tuple(Of Integer, Object, Integer))) As Integer Implements CertificationDataService.ICertificationDataService.GetParticipationCountByWaitListCriterias
            ' All four arguments travel in one message, so a long TreeNodeValues list makes a
            ' larger request but still only one round trip.
            Return MyBase.Channel.GetParticipationCountByWaitListCriterias(StateAgencyID, LocalAgencyID, ClinicID, TreeNodeValues)
        End Function
        
        ''' <summary>
        ''' List order survives serialization, so the order the service chose reaches the caller
        ''' unchanged; sorting the list again throws that order away.
        ''' </summary>
        Public Function GetOrderedWICCategory() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.WICCategory) Implements CertificationDataService.ICertificationDataService.GetOrderedWICCategory
            Return MyBase.Channel.GetOrderedWICCategory
        End Function
        
        ''' <summary>
        ''' Evaluates the criteria against an application the service already holds, so the
        ''' application has to be saved first.
        ''' </summary>
        Public Function MeetsWaitListCriteria(ByVal clinicID As Integer, ByVal applicationID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.MeetsWaitListCriteria
            Return MyBase.Channel.MeetsWaitListCriteria(clinicID, applicationID)
        End Function
        
        ''' <summary>
        ''' Evaluates the criteria from values the caller supplies and needs no application ID,
        ''' unlike MeetsWaitListCriteria. Each argument passed as Nothing is sent as null.
        ''' </summary>
        Public Function MeetsWaitListCriteriaByCriteria(ByVal clinicID As Integer, ByVal priorityLevelID As System.Nullable(Of Integer), ByVal wicCategoryID As System.Nullable(Of Integer), ByVal highRisk As System.Nullable(Of Boolean), ByVal riskScore As System.Nullable(Of Integer), ByVal dateOfBirth As System.Nullable(Of Date)) As Boolean Implements CertificationDataService.ICertificationDataService.MeetsWaitListCriteriaByCriteria
            ' Here dateOfBirth is nullable and can be left out, whereas MeetsCallListCriteria
            ' requires a plain Date.
            Return MyBase.Channel.MeetsWaitListCriteriaByCriteria(clinicID, priorityLevelID, wicCategoryID, highRisk, riskScore, dateOfBirth)
        End Function
        
        ''' <summary>
        ''' Same shape as SaveOrUpdateCallListCriteria: the object goes out, an Integer comes back,
        ''' and the argument keeps its pre-call values.
        ''' </summary>
        Public Function SaveOrUpdateWaitListCriteria(ByVal WaitListCriteria As Crossroads.Model.WaitListCriteria) As Integer Implements CertificationDataService.ICertificationDataService.SaveOrUpdateWaitListCriteria
            Return MyBase.Channel.SaveOrUpdateWaitListCriteria(WaitListCriteria)
        End Function
        
        ''' <summary>
        ''' Reports the outcome as a Boolean, so a False answer is a normal return. The Sub deletes
        ''' elsewhere in this class can signal trouble only by throwing.
        ''' </summary>
        Public Function DeleteWaitListCriteria(ByVal WaitListCriteriaID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.DeleteWaitListCriteria
            Return MyBase.Channel.DeleteWaitListCriteria(WaitListCriteriaID)
        End Function
        
        ''' <summary>
        ''' Returns a reference type, so an unknown ID can come back as Nothing; check before use.
        ''' </summary>
        Public Function GetWaitListCriteriaByID(ByVal waitlistCriteriaId As Integer) As Crossroads.Model.WaitListCriteria Implements CertificationDataService.ICertificationDataService.GetWaitListCriteriaByID
            Return MyBase.Channel.GetWaitListCriteriaByID(waitlistCriteriaId)
        End Function
        
        ''' <summary>
        ''' Fetches one specific setting by ID, unlike GetCurrentWaitListCriteriaSetting, which lets
        ''' the service pick one.
        ''' </summary>
        Public Function GetWaitListCriteriaSettingByID(ByVal WaitListCriteriaSettingID As Integer) As Crossroads.Model.WaitListCriteriaSetting Implements CertificationDataService.ICertificationDataService.GetWaitListCriteriaSettingByID
            Return MyBase.Channel.GetWaitListCriteriaSettingByID(WaitListCriteriaSettingID)
        End Function
        
        ''' <summary>
        ''' Only the ID is sent, so whatever the service acts on must already be stored under it. A
        ''' failure shows only as an exception.
        ''' </summary>
        Public Sub WaitListActivate(ByVal waitListID As Integer) Implements CertificationDataService.ICertificationDataService.WaitListActivate
            MyBase.Channel.WaitListActivate(waitListID)
        End Sub
        
        ''' <summary>
        ''' Call-list counterpart of GetWaitListByID; the nested CallList.CallListStatus enum
        ''' belongs to the type returned here.
        ''' </summary>
        Public Function GetCallListByID(ByVal callListID As Integer) As Crossroads.Model.CallList Implements CertificationDataService.ICertificationDataService.GetCallListByID
            Return MyBase.Channel.GetCallListByID(callListID)
        End Function
        
        ''' <summary>
        ''' The status argument is of type CallList.CallListStatus, not WaitList.WaitListStatus,
        ''' even though it carries the same name as in GetWaitListWithExtendedProperties.
        ''' </summary>
        Public Function GetCallListWithExtendedProperties(ByVal clinicID As Integer, ByVal firstName As String, ByVal lastName As String, ByVal waitListStatus As System.Nullable(Of Crossroads.Model.CallList.CallListStatus)) As System.Collections.Generic.List(Of Crossroads.Model.CallList) Implements CertificationDataService.ICertificationDataService.GetCallListWithExtendedProperties
            Return MyBase.Channel.GetCallListWithExtendedProperties(clinicID, firstName, lastName, waitListStatus)
        End Function
        
        ''' <summary>
        ''' The same holds as for IsIndividualOnWaitList: the check and a following CallListSave are
        ''' two separate requests.
        ''' </summary>
        Public Function IsIndividualOnCallList(ByVal individualID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.IsIndividualOnCallList
            Return MyBase.Channel.IsIndividualOnCallList(individualID)
        End Function
        
        ''' <summary>
        ''' Call-list twin of WaitListNotifyForAppointment. Only the ID is sent, and failure shows
        ''' only as an exception.
        ''' </summary>
        Public Sub CallListNotifyForAppointment(ByVal callListID As Integer) Implements CertificationDataService.ICertificationDataService.CallListNotifyForAppointment
            MyBase.Channel.CallListNotifyForAppointment(callListID)
        End Sub
        
        ''' <summary>
        ''' Returns nothing. appUserID and removalReasonID are sent exactly as given, with no check
        ''' on this side.
        ''' </summary>
        Public Sub CallListRemove(ByVal callListID As Integer, ByVal appUserID As Integer, ByVal removalReasonID As Integer) Implements CertificationDataService.ICertificationDataService.CallListRemove
            MyBase.Channel.CallListRemove(callListID, appUserID, removalReasonID)
        End Sub
        
        ''' <summary>
        ''' dateOfBirth is a plain Date, so it cannot be left out. An uninitialized Date variable
        ''' holds the first of January of year 1, and that value would be sent as is.
        ''' </summary>
        Public Function MeetsCallListCriteria(ByVal clinicID As Integer, ByVal wicCategoryID As Integer, ByVal dateOfBirth As Date) As Boolean Implements CertificationDataService.ICertificationDataService.MeetsCallListCriteria
            Return MyBase.Channel.MeetsCallListCriteria(clinicID, wicCategoryID, dateOfBirth)
        End Function
        
        ''' <summary>
        ''' Like SaveWaitList, returns only an Integer. The CallList passed in keeps its pre-call
        ''' values.
        ''' </summary>
        Public Function CallListSave(ByVal callList As Crossroads.Model.CallList) As Integer Implements CertificationDataService.ICertificationDataService.CallListSave
            Return MyBase.Channel.CallListSave(callList)
        End Function
        
        ''' <summary>
        ''' A False result holds only at the moment of the call. The save that follows is a separate
        ''' request, so two users can both pass this check. A Nothing agency or clinic ID is sent as
        ''' null.
        ''' </summary>
        Public Function WaitListCriteriaRepeated(ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer), ByVal EffectiveDate As Date, ByVal isForecastModel As Boolean, ByVal isWaitlist As Boolean) As Boolean Implements CertificationDataService.ICertificationDataService.WaitListCriteriaRepeated
            ' isForecastModel and isWaitlist are plain Booleans and are always sent; neither can
            ' be left unspecified, unlike the three nullable IDs.
            Return MyBase.Channel.WaitListCriteriaRepeated(StateAgencyID, LocalAgencyID, ClinicID, EffectiveDate, isForecastModel, isWaitlist)
        End Function
        
        ''' <summary>
        ''' Call-list counterpart of GetWaitListCriterias, with the same includeActive flag passed
        ''' through unchanged.
        ''' </summary>
        Public Function GetCallListCriterias(ByVal includeActive As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CallListCriteria) Implements CertificationDataService.ICertificationDataService.GetCallListCriterias
            Return MyBase.Channel.GetCallListCriterias(includeActive)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean like DeleteWaitListCriteria, so a refusal can come back as False
        ''' without an exception.
        ''' </summary>
        Public Function DeleteCallListCriteria(ByVal CallListCriteriaID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.DeleteCallListCriteria
            Return MyBase.Channel.DeleteCallListCriteria(CallListCriteriaID)
        End Function
        
        ''' <summary>
        ''' Only the Integer comes back; the CallListCriteria argument is not updated with anything
        ''' the service assigns.
        ''' </summary>
        Public Function SaveOrUpdateCallListCriteria(ByVal CallListCriteria As Crossroads.Model.CallListCriteria) As Integer Implements CertificationDataService.ICertificationDataService.SaveOrUpdateCallListCriteria
            Return MyBase.Channel.SaveOrUpdateCallListCriteria(CallListCriteria)
        End Function
        
        ''' <summary>
        ''' Clinic-scoped, like IsWaitListActive. The result can go stale as soon as it arrives.
        ''' </summary>
        Public Function IsCallListActive(ByVal clinicID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.IsCallListActive
            Return MyBase.Channel.IsCallListActive(clinicID)
        End Function
        
        ''' <summary>
        ''' Returns only a Boolean for the whole job. As with ProcessCertificationBatch, the call
        ''' blocks until the service finishes or the client times out.
        ''' </summary>
        Public Function CreateWicParticipantList() As Boolean Implements CertificationDataService.ICertificationDataService.CreateWicParticipantList
            Return MyBase.Channel.CreateWicParticipantList
        End Function
        
        ''' <summary>
        ''' Takes no input and returns only a Boolean, so no part of the extract itself reaches the
        ''' caller. It blocks for the whole job, like the Process methods.
        ''' </summary>
        Public Function GetEnvironmentalHealthExtract() As Boolean Implements CertificationDataService.ICertificationDataService.GetEnvironmentalHealthExtract
            Return MyBase.Channel.GetEnvironmentalHealthExtract
        End Function
        
        ''' <summary>
        ''' The whole Individual object graph is serialized into the request, so the message grows
        ''' with everything that object references. Only the resulting String comes back.
        ''' </summary>
        Public Function GetIndividualDetailedCarePlan(ByVal _Individual As Crossroads.Model.Individual) As String Implements CertificationDataService.ICertificationDataService.GetIndividualDetailedCarePlan
            Return MyBase.Channel.GetIndividualDetailedCarePlan(_Individual)
        End Function
        
        ''' <summary>
        ''' IsWoman is sent along with both IDs and its meaning is fixed by the service.
        ''' GetChildScannedDocuments is the lookup that takes a child ID alone.
        ''' </summary>
        Public Function GetIndividualScannedDocuments(ByVal FamilyID As Integer, ByVal IndividualID As Integer, ByVal IsWoman As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.IndividualScannedDocument) Implements CertificationDataService.ICertificationDataService.GetIndividualScannedDocuments
            Return MyBase.Channel.GetIndividualScannedDocuments(FamilyID, IndividualID, IsWoman)
        End Function
        
        ''' <summary>
        ''' A whole job in one blocking call. Only a Boolean returns, and a timeout on the client
        ''' does not stop the work already running on the service.
        ''' </summary>
        Public Function ProcessMAROParticipantsList() As Boolean Implements CertificationDataService.ICertificationDataService.ProcessMAROParticipantsList
            Return MyBase.Channel.ProcessMAROParticipantsList
        End Function
        
        ''' <summary>
        ''' Returns nothing, so a failure shows only as an exception; the other Sub members below
        ''' behave the same way.
        ''' </summary>
        Public Sub DeletePregnancyOutcome(ByVal PregnancyOutcomeID As Integer) Implements CertificationDataService.ICertificationDataService.DeletePregnancyOutcome
            MyBase.Channel.DeletePregnancyOutcome(PregnancyOutcomeID)
        End Sub
        
        ''' <summary>
        ''' Both IDs are plain Integers sent in this order; an individual ID and a pregnancy ID
        ''' passed the wrong way round are not caught here.
        ''' </summary>
        Public Function FindWicParticipationDuringPregnancy(ByVal IndividualID As Integer, ByVal PregnancyID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.FindWicParticipationDuringPregnancy
            Return MyBase.Channel.FindWicParticipationDuringPregnancy(IndividualID, PregnancyID)
        End Function
        
        ''' <summary>
        ''' Same argument shape as FindWicParticipationDuringPregnancy. Both values are bare
        ''' Integers, so the client cannot tell a woman ID from any other ID.
        ''' </summary>
        Public Function FindWhetherMotherWasWicParticipantDuringPregnancy(ByVal WomanID As Integer, ByVal PregnancyID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.FindWhetherMotherWasWicParticipantDuringPregnancy
            Return MyBase.Channel.FindWhetherMotherWasWicParticipantDuringPregnancy(WomanID, PregnancyID)
        End Function
        
        ''' <summary>
        ''' Returns full Individual objects for the family. GetLinkedChildrenIDsLessThanOneYearOld
        ''' returns bare IDs under an age cut-off instead.
        ''' </summary>
        Public Function GetLinkedChildrenByFamilyID(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Individual) Implements CertificationDataService.ICertificationDataService.GetLinkedChildrenByFamilyID
            Return MyBase.Channel.GetLinkedChildrenByFamilyID(FamilyID)
        End Function
        
        ''' <summary>
        ''' The one-year cut-off needs a reference date, and none is passed in. The service
        ''' therefore applies it against its own clock, not the client's.
        ''' </summary>
        Public Function GetPregnancyOutcomeForLinkedChildrenIDsLessThanOneYearOld(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PregnancyOutcome) Implements CertificationDataService.ICertificationDataService.GetPregnancyOutcomeForLinkedChildrenIDsLessThanOneYearOld
            Return MyBase.Channel.GetPregnancyOutcomeForLinkedChildrenIDsLessThanOneYearOld(FamilyID)
        End Function
        
        ''' <summary>
        ''' Same rule as GetPregnancyOutcomeForLinkedChildrenIDsLessThanOneYearOld: the reference
        ''' date comes from the service, not from this machine.
        ''' </summary>
        Public Function GetLinkedChildrenIDsLessThanOneYearOld(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Integer) Implements CertificationDataService.ICertificationDataService.GetLinkedChildrenIDsLessThanOneYearOld
            Return MyBase.Channel.GetLinkedChildrenIDsLessThanOneYearOld(FamilyID)
        End Function
        
        ''' <summary>
        ''' The contact goes out ByVal and only an Integer returns; values the service assigns to
        ''' the object do not reach the caller's copy.
        ''' </summary>
        Public Function AddOrUpdateBreastfeedingContact(ByVal BreastFeedingContact As Crossroads.Model.BreastFeedingContact) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateBreastfeedingContact
            Return MyBase.Channel.AddOrUpdateBreastfeedingContact(BreastFeedingContact)
        End Function
        
        ''' <summary>
        ''' Sends only the ID. Nothing reports whether the contact existed, apart from an exception.
        ''' </summary>
        Public Sub DeleteBreastfeedingContact(ByVal BreastFeedingContactID As Integer) Implements CertificationDataService.ICertificationDataService.DeleteBreastfeedingContact
            MyBase.Channel.DeleteBreastfeedingContact(BreastFeedingContactID)
        End Sub
        
        ''' <summary>
        ''' Returns a single contact for a child ID; GetBreastfeedingContactsByIndividual returns
        ''' the full list for an individual.
        ''' </summary>
        Public Function GetBreastfeedingContactForChild(ByVal ChildID As Integer) As Crossroads.Model.BreastFeedingContact Implements CertificationDataService.ICertificationDataService.GetBreastfeedingContactForChild
            Return MyBase.Channel.GetBreastfeedingContactForChild(ChildID)
        End Function
        
        ''' <summary>
        ''' Woman-side counterpart of GetBreastfeedingContactForChild. The result may be Nothing
        ''' when the service has none to return.
        ''' </summary>
        Public Function GetBreastfeedingContactForWoman(ByVal WomanID As Integer) As Crossroads.Model.BreastFeedingContact Implements CertificationDataService.ICertificationDataService.GetBreastfeedingContactForWoman
            Return MyBase.Channel.GetBreastfeedingContactForWoman(WomanID)
        End Function
        
        ''' <summary>
        ''' Returns the created link as an object. Use that object, since only the two IDs were
        ''' sent.
        ''' </summary>
        Public Function AddBreastfeedingContactComplication(ByVal BreastfeedingContactID As Integer, ByVal BreastfeedingComplicationID As Integer) As Crossroads.Model.BreastFeedingContactComplication Implements CertificationDataService.ICertificationDataService.AddBreastfeedingContactComplication
            Return MyBase.Channel.AddBreastfeedingContactComplication(BreastfeedingContactID, BreastfeedingComplicationID)
        End Function
        
        ''' <summary>
        ''' One request removes every complication linked to the contact. Use
        ''' DeleteBreastfeedingContactComplications when only some IDs should go.
        ''' </summary>
        Public Sub DeleteAllBreastfeedingContactComplications(ByVal BreastfeedingContactID As Integer) Implements CertificationDataService.ICertificationDataService.DeleteAllBreastfeedingContactComplications
            MyBase.Channel.DeleteAllBreastfeedingContactComplications(BreastfeedingContactID)
        End Sub
        
        ''' <summary>
        ''' Removes only the complication IDs in the list.
        ''' DeleteAllBreastfeedingContactComplications removes all of them without needing the list.
        ''' </summary>
        Public Sub DeleteBreastfeedingContactComplications(ByVal BreastfeedingContactID As Integer, ByVal ComplicationIds As System.Collections.Generic.List(Of Integer)) Implements CertificationDataService.ICertificationDataService.DeleteBreastfeedingContactComplications
            MyBase.Channel.DeleteBreastfeedingContactComplications(BreastfeedingContactID, ComplicationIds)
        End Sub
        
        ''' <summary>
        ''' Returns the link objects that AddBreastfeedingContactComplication creates, for one
        ''' contact ID.
        ''' </summary>
        Public Function GetBreastfeedingContactComplications(ByVal BreastFeedingContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastFeedingContactComplication) Implements CertificationDataService.ICertificationDataService.GetBreastfeedingContactComplications
            Return MyBase.Channel.GetBreastfeedingContactComplications(BreastFeedingContactID)
        End Function
        
        ''' <summary>
        ''' Fetches by contact ID; the ForChild and ForWoman variants take the individual's ID
        ''' instead.
        ''' </summary>
        Public Function GetBreastfeedingContact(ByVal BreastFeedingContactID As Integer) As Crossroads.Model.BreastFeedingContact Implements CertificationDataService.ICertificationDataService.GetBreastfeedingContact
            Return MyBase.Channel.GetBreastfeedingContact(BreastFeedingContactID)
        End Function
        
        ''' <summary>
        ''' IsWoman is sent with the ID and its meaning is fixed by the service. The list keeps the
        ''' order of the reply.
        ''' </summary>
        Public Function GetBreastfeedingContactsByIndividual(ByVal IndividualID As Integer, ByVal IsWoman As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.BreastFeedingContact) Implements CertificationDataService.ICertificationDataService.GetBreastfeedingContactsByIndividual
            Return MyBase.Channel.GetBreastfeedingContactsByIndividual(IndividualID, IsWoman)
        End Function
        
        ''' <summary>
        ''' Three values go out in this order: the BreastFeedingContactID argument, ContactDate with
        ''' its time of day, and LinkedChildID. The match rule is applied by the service.
        ''' </summary>
        Public Function GetBreastfeedingContactByIndividualAndDate(ByVal BreastFeedingContactID As Integer, ByVal ContactDate As Date, ByVal LinkedChildID As Integer) As Crossroads.Model.BreastFeedingContact Implements CertificationDataService.ICertificationDataService.GetBreastfeedingContactByIndividualAndDate
            Return MyBase.Channel.GetBreastfeedingContactByIndividualAndDate(BreastFeedingContactID, ContactDate, LinkedChildID)
        End Function
        
        ''' <summary>
        ''' Same first and last arguments as GetBreastfeedingContactByIndividualAndDate but with no
        ''' date. The service decides which contact counts as latest.
        ''' </summary>
        Public Function GetLatestBreastfeedingContactByIndividual(ByVal BreastFeedingContactID As Integer, ByVal LinkedChildID As Integer) As Crossroads.Model.BreastFeedingContact Implements CertificationDataService.ICertificationDataService.GetLatestBreastfeedingContactByIndividual
            Return MyBase.Channel.GetLatestBreastfeedingContactByIndividual(BreastFeedingContactID, LinkedChildID)
        End Function
        
        ''' <summary>
        ''' Takes only the child ID, unlike GetIndividualScannedDocuments, which also needs the
        ''' family ID and the IsWoman flag.
        ''' </summary>
        Public Function GetChildScannedDocuments(ByVal ChildID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ChildScannedDocument) Implements CertificationDataService.ICertificationDataService.GetChildScannedDocuments
            Return MyBase.Channel.GetChildScannedDocuments(ChildID)
        End Function
        
        ''' <summary>
        ''' Returns bare Integers. Loading details for each child costs a further call per ID.
        ''' </summary>
        Public Function GetChildIDsOfMultiples(ByVal WomanID As Integer) As System.Collections.Generic.List(Of Integer) Implements CertificationDataService.ICertificationDataService.GetChildIDsOfMultiples
            Return MyBase.Channel.GetChildIDsOfMultiples(WomanID)
        End Function
        
        ''' <summary>
        ''' mApplication is ByVal, so only the Integer returns; the object is not updated with
        ''' values the service assigns.
        ''' </summary>
        Public Function SaveApplication(ByVal mApplication As Crossroads.Model.Application) As Integer Implements CertificationDataService.ICertificationDataService.SaveApplication
            Return MyBase.Channel.SaveApplication(mApplication)
        End Function
        
        ''' <summary>
        ''' Three IDs and one Boolean result. A False answer is a normal return, not an exception.
        ''' </summary>
        Public Function UpdateApplicationAndWomanWICCategory(ByVal ApplicationID As Integer, ByVal WomanID As Integer, ByVal WICCategoryID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.UpdateApplicationAndWomanWICCategory
            Return MyBase.Channel.UpdateApplicationAndWomanWICCategory(ApplicationID, WomanID, WICCategoryID)
        End Function
        
        ''' <summary>
        ''' Looks up by individual ID, not application ID. It returns one Application while
        ''' GetApplications returns the full list, so the service decides which one comes back here.
        ''' </summary>
        Public Function GetApplication(ByVal indID As Integer) As Crossroads.Model.Application Implements CertificationDataService.ICertificationDataService.GetApplication
            Return MyBase.Channel.GetApplication(indID)
        End Function
        
        ''' <summary>
        ''' Returns every Application for the individual in one list; GetApplication returns a
        ''' single one chosen by the service.
        ''' </summary>
        Public Function GetApplications(ByVal individualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Application) Implements CertificationDataService.ICertificationDataService.GetApplications
            Return MyBase.Channel.GetApplications(individualID)
        End Function
        
        ''' <summary>
        ''' Looks up by application; GetPregnancyByPregnancyID and GetPregnancy, which takes an
        ''' outcome ID, reach the same type by other keys.
        ''' </summary>
        Public Function GetPregnancyByApplicationID(ByVal ApplicationID As Integer) As Crossroads.Model.Pregnancy Implements CertificationDataService.ICertificationDataService.GetPregnancyByApplicationID
            Return MyBase.Channel.GetPregnancyByApplicationID(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Direct lookup by pregnancy ID. The other Pregnancy getters differ only in the key they
        ''' take.
        ''' </summary>
        Public Function GetPregnancyByPregnancyID(ByVal PregnancyID As Integer) As Crossroads.Model.Pregnancy Implements CertificationDataService.ICertificationDataService.GetPregnancyByPregnancyID
            Return MyBase.Channel.GetPregnancyByPregnancyID(PregnancyID)
        End Function
        
        ''' <summary>
        ''' Keyed by application. GetImmunizationContactByID keys by contact, and
        ''' GetImmunizationContact takes both an individual and a contact ID.
        ''' </summary>
        Public Function GetImmunizationContactForApplication(ByVal ApplicationID As Integer) As Crossroads.Model.ImmunizationContact Implements CertificationDataService.ICertificationDataService.GetImmunizationContactForApplication
            Return MyBase.Channel.GetImmunizationContactForApplication(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Direct lookup by contact ID; GetBloodworkContacts and its siblings return lists per
        ''' individual.
        ''' </summary>
        Public Function GetBloodworkContactByID(ByVal BloodworkContactID As Integer) As Crossroads.Model.BloodworkContact Implements CertificationDataService.ICertificationDataService.GetBloodworkContactByID
            Return MyBase.Channel.GetBloodworkContactByID(BloodworkContactID)
        End Function
        
        ''' <summary>
        ''' Direct lookup by contact ID, the lead-test counterpart of GetBloodworkContactByID.
        ''' </summary>
        Public Function GetLeadTestContactByID(ByVal LeadTestContactID As Integer) As Crossroads.Model.LeadTestContact Implements CertificationDataService.ICertificationDataService.GetLeadTestContactByID
            Return MyBase.Channel.GetLeadTestContactByID(LeadTestContactID)
        End Function
        
        ''' <summary>
        ''' Keyed by application ID; GetRiskContactByID keys by the contact itself.
        ''' </summary>
        Public Function GetRiskContactByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.RiskContact Implements CertificationDataService.ICertificationDataService.GetRiskContactByApplication
            Return MyBase.Channel.GetRiskContactByApplication(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Keyed by application; GetPregnancyOutcomeByID keys by the outcome ID.
        ''' </summary>
        Public Function GetPregnancyOutcomeByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.PregnancyOutcome Implements CertificationDataService.ICertificationDataService.GetPregnancyOutcomeByApplication
            Return MyBase.Channel.GetPregnancyOutcomeByApplication(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Keyed by application and typed as the general SocialContact; GetWomanSocialContact and
        ''' GetChildSocialContact return the specific types.
        ''' </summary>
        Public Function GetSocialContactByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.SocialContact Implements CertificationDataService.ICertificationDataService.GetSocialContactByApplication
            Return MyBase.Channel.GetSocialContactByApplication(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Keyed by application; GetDietaryContact takes the contact's own ID.
        ''' </summary>
        Public Function GetDietaryContactByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.DietaryContact Implements CertificationDataService.ICertificationDataService.GetDietaryContactByApplication
            Return MyBase.Channel.GetDietaryContactByApplication(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Keyed by application; GetReferralContact takes the contact's own ID.
        ''' </summary>
        Public Function GetReferralContactByApplication(ByVal ApplicationID As Integer) As Crossroads.Model.ReferralContact Implements CertificationDataService.ICertificationDataService.GetReferralContactByApplication
            Return MyBase.Channel.GetReferralContactByApplication(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Returns the child type. GetWomanAnthropometricContact is the separate lookup for women,
        ''' and the two results share no declared type in these signatures.
        ''' </summary>
        Public Function GetChildAnthropometricContact(ByVal AnthropometricContactID As Integer) As Crossroads.Model.ChildAnthropometricContact Implements CertificationDataService.ICertificationDataService.GetChildAnthropometricContact
            Return MyBase.Channel.GetChildAnthropometricContact(AnthropometricContactID)
        End Function
        
        ''' <summary>
        ''' Woman counterpart of GetChildAnthropometricContact; a wrong kind of ID is not caught on
        ''' this side.
        ''' </summary>
        Public Function GetWomanAnthropometricContact(ByVal AnthropometricContactID As Integer) As Crossroads.Model.WomanAnthropometricContact Implements CertificationDataService.ICertificationDataService.GetWomanAnthropometricContact
            Return MyBase.Channel.GetWomanAnthropometricContact(AnthropometricContactID)
        End Function
        
        ''' <summary>
        ''' IsChild is sent with the ID. The result is typed as SocialContact, so members found only
        ''' on the woman or child types need TryCast, which gives Nothing when the object is not of
        ''' that type.
        ''' </summary>
        Public Function GetSocialContact(ByVal SocialContactID As Integer, ByVal IsChild As Boolean) As Crossroads.Model.SocialContact Implements CertificationDataService.ICertificationDataService.GetSocialContact
            Return MyBase.Channel.GetSocialContact(SocialContactID, IsChild)
        End Function
        
        ''' <summary>
        ''' Returns the woman-specific type directly, with no flag and no cast needed.
        ''' </summary>
        Public Function GetWomanSocialContact(ByVal SocialContactID As Integer) As Crossroads.Model.WomanSocialContact Implements CertificationDataService.ICertificationDataService.GetWomanSocialContact
            Return MyBase.Channel.GetWomanSocialContact(SocialContactID)
        End Function
        
        ''' <summary>
        ''' Returns the child-specific type directly; GetChildSocialContactTimeStamp gives its
        ''' stored time.
        ''' </summary>
        Public Function GetChildSocialContact(ByVal SocialContactID As Integer) As Crossroads.Model.ChildSocialContact Implements CertificationDataService.ICertificationDataService.GetChildSocialContact
            Return MyBase.Channel.GetChildSocialContact(SocialContactID)
        End Function
        
        ''' <summary>
        ''' Fetches by the contact's own ID; the ByApplication and ByIndividualID variants use other
        ''' keys.
        ''' </summary>
        Public Function GetDietaryContact(ByVal DietaryContactID As Integer) As Crossroads.Model.DietaryContact Implements CertificationDataService.ICertificationDataService.GetDietaryContact
            Return MyBase.Channel.GetDietaryContact(DietaryContactID)
        End Function
        
        ''' <summary>
        ''' Fetches by contact ID; GetFamilyAssessmentContactByFamilyID keys by family instead.
        ''' </summary>
        Public Function GetFamilyAssessmentContact(ByVal FamilyAssessmentContactID As Integer) As Crossroads.Model.FamilyAssessmentContact Implements CertificationDataService.ICertificationDataService.GetFamilyAssessmentContact
            Return MyBase.Channel.GetFamilyAssessmentContact(FamilyAssessmentContactID)
        End Function
        
        ''' <summary>
        ''' Direct lookup by contact ID, needing neither the application nor the individual.
        ''' </summary>
        Public Function GetImmunizationContactByID(ByVal ImmunizationContactID As Integer) As Crossroads.Model.ImmunizationContact Implements CertificationDataService.ICertificationDataService.GetImmunizationContactByID
            Return MyBase.Channel.GetImmunizationContactByID(ImmunizationContactID)
        End Function
        
        ''' <summary>
        ''' Direct lookup by contact ID; GetReferralContactByApplication keys by application.
        ''' </summary>
        Public Function GetReferralContact(ByVal ReferralContactID As Integer) As Crossroads.Model.ReferralContact Implements CertificationDataService.ICertificationDataService.GetReferralContact
            Return MyBase.Channel.GetReferralContact(ReferralContactID)
        End Function
        
        ''' <summary>
        ''' Links an existing contact to an application by ID alone. The contact must already be
        ''' stored, so save it first and pass the ID its save call returned. The other
        ''' AddOrUpdate...ForApplication calls and AddOrUpdatePregnancy, AddOrUpdatePregnancyOutcome
        ''' and AddOrUpdateReferralContact follow the same shape.
        ''' </summary>
        Public Function AddOrUpdateImmunizationContactForApplication(ByVal ApplicationID As Integer, ByVal ImmunizationContactID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateImmunizationContactForApplication
            Return MyBase.Channel.AddOrUpdateImmunizationContactForApplication(ApplicationID, ImmunizationContactID)
        End Function
        
        ''' <summary>
        ''' Takes two IDs; the Pregnancy object itself is not sent. A False result is a normal
        ''' return, not an exception.
        ''' </summary>
        Public Function AddOrUpdatePregnancy(ByVal ApplicationID As Integer, ByVal PregnancyID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdatePregnancy
            Return MyBase.Channel.AddOrUpdatePregnancy(ApplicationID, PregnancyID)
        End Function
        
        ''' <summary>
        ''' Both values are IDs. Save the contact with AddOrUpdateBloodworkContact first and pass
        ''' the Integer that call returned.
        ''' </summary>
        Public Function AddOrUpdateBloodworkContactForApplication(ByVal ApplicationID As Integer, ByVal BloodworkContactID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateBloodworkContactForApplication
            Return MyBase.Channel.AddOrUpdateBloodworkContactForApplication(ApplicationID, BloodworkContactID)
        End Function
        
        ''' <summary>
        ''' Link step after AddOrUpdateLeadTestContact; only the two IDs travel.
        ''' </summary>
        Public Function AddOrUpdateLeadTestContactForApplication(ByVal ApplicationID As Integer, ByVal LeadTestContactID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateLeadTestContactForApplication
            Return MyBase.Channel.AddOrUpdateLeadTestContactForApplication(ApplicationID, LeadTestContactID)
        End Function
        
        ''' <summary>
        ''' Links by ID only. For a child the contact is saved first through
        ''' AddOrUpdateAnthropometricContact.
        ''' </summary>
        Public Function AddOrUpdateAnthropometricContactForApplication(ByVal ApplicationID As Integer, ByVal AnthropometricContactID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateAnthropometricContactForApplication
            Return MyBase.Channel.AddOrUpdateAnthropometricContactForApplication(ApplicationID, AnthropometricContactID)
        End Function
        
        ''' <summary>
        ''' Takes the outcome's ID; SavePregnancyOutcome or CreatePregnancyOutcome produce a stored
        ''' outcome to link.
        ''' </summary>
        Public Function AddOrUpdatePregnancyOutcome(ByVal ApplicationID As Integer, ByVal PregnancyOutcomeID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdatePregnancyOutcome
            Return MyBase.Channel.AddOrUpdatePregnancyOutcome(ApplicationID, PregnancyOutcomeID)
        End Function
        
        ''' <summary>
        ''' Links a social contact already saved, for example through AddOrUpdateSocialContact or
        ''' AddOrUpdateWomanSocialContact.
        ''' </summary>
        Public Function AddOrUpdateSocialContactForApplication(ByVal ApplicationID As Integer, ByVal SocialContactID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateSocialContactForApplication
            Return MyBase.Channel.AddOrUpdateSocialContactForApplication(ApplicationID, SocialContactID)
        End Function
        
        ''' <summary>
        ''' Links by ID only. AddOrUpdateDietaryContact itself already takes an ApplicationID, so
        ''' the two calls overlap in what they send.
        ''' </summary>
        Public Function AddOrUpdateDietaryContactForApplication(ByVal ApplicationID As Integer, ByVal DietaryContactID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateDietaryContactForApplication
            Return MyBase.Channel.AddOrUpdateDietaryContactForApplication(ApplicationID, DietaryContactID)
        End Function
        
        ''' <summary>
        ''' Link step after AddOrUpdateRiskContact, whose Integer result supplies RiskContactID.
        ''' </summary>
        Public Function AddOrUpdateRiskContactForApplication(ByVal ApplicationID As Integer, ByVal RiskContactID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateRiskContactForApplication
            Return MyBase.Channel.AddOrUpdateRiskContactForApplication(ApplicationID, RiskContactID)
        End Function
        
        ''' <summary>
        ''' Same two-ID shape as the ForApplication link calls, although this name leaves that
        ''' suffix out.
        ''' </summary>
        Public Function AddOrUpdateReferralContact(ByVal ApplicationID As Integer, ByVal ReferralContactID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateReferralContact
            Return MyBase.Channel.AddOrUpdateReferralContact(ApplicationID, ReferralContactID)
        End Function
        
        ''' <summary>
        ''' All three objects are serialized into the request. Use the returned Application, because
        ''' NewApplication is not updated by the call.
        ''' </summary>
        Public Function StartNewApplicationForChild(ByVal NewApplication As Crossroads.Model.Application, ByVal Individual As Crossroads.Model.Individual, ByVal FamilyObj As Crossroads.Model.Family) As Crossroads.Model.Application Implements CertificationDataService.ICertificationDataService.StartNewApplicationForChild
            Return MyBase.Channel.StartNewApplicationForChild(NewApplication, Individual, FamilyObj)
        End Function
        
        ''' <summary>
        ''' Same rule as StartNewApplicationForChild. WicCategoryID travels as a separate argument,
        ''' not taken from Woman.
        ''' </summary>
        Public Function StartNewApplicationForWoman(ByVal NewApplication As Crossroads.Model.Application, ByVal Woman As Crossroads.Model.Woman, ByVal WicCategoryID As Integer, ByVal FamilyObj As Crossroads.Model.Family) As Crossroads.Model.Application Implements CertificationDataService.ICertificationDataService.StartNewApplicationForWoman
            Return MyBase.Channel.StartNewApplicationForWoman(NewApplication, Woman, WicCategoryID, FamilyObj)
        End Function
        
        ''' <summary>
        ''' Keyed by application. GetWomanAnthroContactSummary returns the same AnthroContactSummary
        ''' type for women.
        ''' </summary>
        Public Function GetChildAnthroContactSummary(ByVal ApplicationID As Integer) As Crossroads.Model.AnthroContactSummary Implements CertificationDataService.ICertificationDataService.GetChildAnthroContactSummary
            Return MyBase.Channel.GetChildAnthroContactSummary(ApplicationID)
        End Function
        
        ''' <summary>
        ''' All three values are plain Integers and are always sent. The user ID is not checked on
        ''' this side.
        ''' </summary>
        Public Function UpdateApplicationAsInEligible(ByVal ApplicationID As Integer, ByVal InEligibilityReasonID As Integer, ByVal InEligibilityDeterminedByAppUserID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.UpdateApplicationAsInEligible
            Return MyBase.Channel.UpdateApplicationAsInEligible(ApplicationID, InEligibilityReasonID, InEligibilityDeterminedByAppUserID)
        End Function
        
        ''' <summary>
        ''' Only the application ID is sent; no date goes with it, so the service supplies any date
        ''' it needs.
        ''' </summary>
        Public Function UpdateApplicationAsExpired(ByVal ApplicationID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.UpdateApplicationAsExpired
            Return MyBase.Channel.UpdateApplicationAsExpired(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Woman counterpart of GetChildAnthroContactSummary, with the same return type.
        ''' </summary>
        Public Function GetWomanAnthroContactSummary(ByVal ApplicationID As Integer) As Crossroads.Model.AnthroContactSummary Implements CertificationDataService.ICertificationDataService.GetWomanAnthroContactSummary
            Return MyBase.Channel.GetWomanAnthroContactSummary(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Keyed by application and returns a BioChemicalContactSummary built by the service.
        ''' </summary>
        Public Function GetBioChemicalContactSummary(ByVal ApplicationID As Integer) As Crossroads.Model.BioChemicalContactSummary Implements CertificationDataService.ICertificationDataService.GetBioChemicalContactSummary
            Return MyBase.Channel.GetBioChemicalContactSummary(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Woman-specific summary per application; GetChildHealthSummary returns the child type.
        ''' </summary>
        Public Function GetWomanHealthSummary(ByVal ApplicationID As Integer) As Crossroads.Model.WomanHealthSummary Implements CertificationDataService.ICertificationDataService.GetWomanHealthSummary
            Return MyBase.Channel.GetWomanHealthSummary(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Child-specific summary per application, with a different return type from
        ''' GetWomanHealthSummary.
        ''' </summary>
        Public Function GetChildHealthSummary(ByVal ApplicationID As Integer) As Crossroads.Model.ChildHealthSummary Implements CertificationDataService.ICertificationDataService.GetChildHealthSummary
            Return MyBase.Channel.GetChildHealthSummary(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Passing Nothing for IdentificationProofID sends null, not zero. The service decides
        ''' whether that clears the stored proof.
        ''' </summary>
        Public Function UpdateIdentityDocumentforApplication(ByVal ApplicationID As Integer, ByVal IdentificationProofID As System.Nullable(Of Integer)) As Boolean Implements CertificationDataService.ICertificationDataService.UpdateIdentityDocumentforApplication
            Return MyBase.Channel.UpdateIdentityDocumentforApplication(ApplicationID, IdentificationProofID)
        End Function
        
        ''' <summary>
        ''' As with UpdateIdentityDocumentforApplication, Nothing travels as null, and its effect is
        ''' decided by the service.
        ''' </summary>
        Public Function UpdateResidenceProofforFamily(ByVal FamilyID As Integer, ByVal ResidenceProofID As System.Nullable(Of Integer)) As Boolean Implements CertificationDataService.ICertificationDataService.UpdateResidenceProofforFamily
            Return MyBase.Channel.UpdateResidenceProofforFamily(FamilyID, ResidenceProofID)
        End Function
        
        ''' <summary>
        ''' Sends the whole Application instead of IDs, unlike UpdateApplicationAndWomanWICCategory.
        ''' Only a Boolean returns.
        ''' </summary>
        Public Function UpdateApplicationWithWICCategoryChangeProcess(ByVal Application As Crossroads.Model.Application) As Boolean Implements CertificationDataService.ICertificationDataService.UpdateApplicationWithWICCategoryChangeProcess
            Return MyBase.Channel.UpdateApplicationWithWICCategoryChangeProcess(Application)
        End Function
        
        ''' <summary>
        ''' Returns a WicStatus for the individual ID; it reflects the service's state at the moment
        ''' of the call.
        ''' </summary>
        Public Function GetIndividualWICStatus(ByVal IndividualID As Integer) As Crossroads.Model.WicStatus Implements CertificationDataService.ICertificationDataService.GetIndividualWICStatus
            Return MyBase.Channel.GetIndividualWICStatus(IndividualID)
        End Function
        
        ''' <summary>
        ''' Returns nothing, so a failure is visible only as an exception. A Nothing
        ''' ProofOfPregnancyID is sent as null.
        ''' </summary>
        Public Sub UpdatePregnanyProofVerification(ByVal IndividualID As Integer, ByVal ProofOfPregnancyID As System.Nullable(Of Integer)) Implements CertificationDataService.ICertificationDataService.UpdatePregnanyProofVerification
            MyBase.Channel.UpdatePregnanyProofVerification(IndividualID, ProofOfPregnancyID)
        End Sub
        
        ''' <summary>
        ''' Only a Boolean returns for the IndividualID sent, so the caller cannot see what, if
        ''' anything, the service changed.
        ''' </summary>
        Public Function CheckAndMarkCertificationAsFullForPresumptiveRF(ByVal IndividualID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.CheckAndMarkCertificationAsFullForPresumptiveRF
            Return MyBase.Channel.CheckAndMarkCertificationAsFullForPresumptiveRF(IndividualID)
        End Function
        
        ''' <summary>
        ''' The dictionary is rebuilt from the reply with the default String comparer, so key
        ''' lookups are case-sensitive. They must match the service's spelling exactly.
        ''' </summary>
        Public Function GetApplicationContactStatus(ByVal ApplicationID As Integer) As System.Collections.Generic.Dictionary(Of String, Integer) Implements CertificationDataService.ICertificationDataService.GetApplicationContactStatus
            Return MyBase.Channel.GetApplicationContactStatus(ApplicationID)
        End Function
        
        ''' <summary>
        ''' Returns every RiskContact for the individual. GetRiskContactHistory wraps each one with
        ''' two Dates and an Integer.
        ''' </summary>
        Public Function GetAllRiskContacts(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RiskContact) Implements CertificationDataService.ICertificationDataService.GetAllRiskContacts
            Return MyBase.Channel.GetAllRiskContacts(IndividualID)
        End Function
        
        ''' <summary>
        ''' The Tuple items are positional: Item1 is the RiskContact, and the meaning of the two
        ''' Dates and the Integer is fixed by the service. Code reading them must keep the same
        ''' order.
        ''' </summary>
        Public Function GetRiskContactHistory(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.RiskContact, Date, Date, Integer)) Implements CertificationDataService.ICertificationDataService.GetRiskContactHistory
            Return MyBase.Channel.GetRiskContactHistory(IndividualID)
        End Function
        
        Public Function GetRiskContactByID(ByVal RiskContactID As Integer) As Crossroads.Model.RiskContact Implements CertificationDataService.ICertificationDataService.GetRiskContactByID
            ' Direct lookup by contact ID; GetIndividual goes the other way, from a risk contact
            ' ID to its Individual.
            Return MyBase.Channel.GetRiskContactByID(RiskContactID)
        End Function
        
        ''' <summary>
        ''' All three ByRef arguments are written back when the call returns. RiskContact,
        ''' RiskContactDetailIDs and ScannedDocumentIDs then refer to new instances deserialized
        ''' from the reply. Any other variable still holding the old objects keeps the pre-call
        ''' values.
        ''' </summary>
        Public Function AddOrUpdateRiskContact(ByRef RiskContact As Crossroads.Model.RiskContact, ByVal IndividualID As Integer, ByRef RiskContactDetailIDs As System.Collections.Generic.List(Of Integer), ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateRiskContact
            Return MyBase.Channel.AddOrUpdateRiskContact(RiskContact, IndividualID, RiskContactDetailIDs, ScannedDocumentIDs)
        End Function
        
        Public Function GetAssignedRiskContactDetails(ByVal IndividualId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RiskContactDetail) Implements CertificationDataService.ICertificationDataService.GetAssignedRiskContactDetails
            ' Keyed by individual, not by risk contact; it returns detail objects, whereas
            ' AddOrUpdateRiskContact exchanges detail IDs.
            Return MyBase.Channel.GetAssignedRiskContactDetails(IndividualId)
        End Function
        
        ''' <summary>
        ''' Looks up by a risk contact ID, not an individual ID, despite the general name.
        ''' </summary>
        Public Function GetIndividual(ByVal RiskContactID As Integer) As Crossroads.Model.Individual Implements CertificationDataService.ICertificationDataService.GetIndividual
            Return MyBase.Channel.GetIndividual(RiskContactID)
        End Function
        
        ''' <summary>
        ''' Parameterless lookup; the full list comes back on every call. No LatestUpdate partner
        ''' exists here, so a cache has no cheap change check.
        ''' </summary>
        Public Function GetOperators() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.Operator) Implements CertificationDataService.ICertificationDataService.GetOperators
            Return MyBase.Channel.GetOperators
        End Function
        
        ''' <summary>
        ''' Whole list, no parameters and no update-date partner; any cache must be refreshed by
        ''' fetching it all again.
        ''' </summary>
        Public Function GetAltitudeBloodWorkAdjustments() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.AltitudeBloodWorkAdjustment) Implements CertificationDataService.ICertificationDataService.GetAltitudeBloodWorkAdjustments
            Return MyBase.Channel.GetAltitudeBloodWorkAdjustments
        End Function
        
        ''' <summary>
        ''' Parameterless lookup returning RiskAgeCategory items; GetFoodAgeCategories is a separate
        ''' list of a different type.
        ''' </summary>
        Public Function GetRiskAgeCategories() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.RiskAgeCategory) Implements CertificationDataService.ICertificationDataService.GetRiskAgeCategories
            Return MyBase.Channel.GetRiskAgeCategories
        End Function
        
        ''' <summary>
        ''' Parameterless lookup returning FoodAgeCategory items. GetDietaryAgeCategory returns a
        ''' single item of a different type, chosen from a birth date.
        ''' </summary>
        Public Function GetFoodAgeCategories() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.FoodAgeCategory) Implements CertificationDataService.ICertificationDataService.GetFoodAgeCategories
            Return MyBase.Channel.GetFoodAgeCategories
        End Function
        
        ''' <summary>
        ''' Whole list of RiskThreshold items; no update-date partner is available.
        ''' </summary>
        Public Function GetRiskThresholds() As System.Collections.Generic.List(Of Crossroads.Model.RiskThreshold) Implements CertificationDataService.ICertificationDataService.GetRiskThresholds
            Return MyBase.Channel.GetRiskThresholds
        End Function
        
        ''' <summary>
        ''' Whole list; GetRiskCodesLatestUpdate tells whether a cached copy is out of date.
        ''' </summary>
        Public Function GetRiskCodes() As System.Collections.Generic.List(Of Crossroads.Model.RiskCode) Implements CertificationDataService.ICertificationDataService.GetRiskCodes
            Return MyBase.Channel.GetRiskCodes
        End Function
        
        ''' <summary>
        ''' Both Booleans and TypeID are always sent. Neither flag can be left out, so a caller
        ''' changing one must also pass the value it wants for the other.
        ''' </summary>
        Public Function UpdateRiskCodeAndRiskAssignmentType(ByVal RiskCodeID As Integer, ByVal IsHighRisk As Boolean, ByVal IsActive As Boolean, ByVal TypeID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.UpdateRiskCodeAndRiskAssignmentType
            Return MyBase.Channel.UpdateRiskCodeAndRiskAssignmentType(RiskCodeID, IsHighRisk, IsActive, TypeID)
        End Function
        
        ''' <summary>
        ''' Whole list; pairs with GetRiskFactorsLatestUpdate for a change check.
        ''' </summary>
        Public Function GetRiskFactors() As System.Collections.Generic.List(Of Crossroads.Model.RiskFactor) Implements CertificationDataService.ICertificationDataService.GetRiskFactors
            Return MyBase.Channel.GetRiskFactors
        End Function
        
        ''' <summary>
        ''' Parameterless lookup. Its items are the kinds of assignment that TypeID in
        ''' UpdateRiskCodeAndRiskAssignmentType selects among, judging by the shared wording.
        ''' </summary>
        Public Function GetRiskFactorAssignmentTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.RiskFactorAssignmentType) Implements CertificationDataService.ICertificationDataService.GetRiskFactorAssignmentTypes
            Return MyBase.Channel.GetRiskFactorAssignmentTypes
        End Function
        
        ''' <summary>
        ''' Whole list; pairs with GetAnemiaCutOffsLatestUpdate.
        ''' </summary>
        Public Function GetAnemiaCutOffs() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.AnemiaCutOff) Implements CertificationDataService.ICertificationDataService.GetAnemiaCutOffs
            Return MyBase.Channel.GetAnemiaCutOffs
        End Function
        
        ''' <summary>
        ''' Whole list of RiskFactorDefault items; no update-date partner exists here.
        ''' </summary>
        Public Function GetRiskFactorDefaults() As System.Collections.Generic.List(Of Crossroads.Model.RiskFactorDefault) Implements CertificationDataService.ICertificationDataService.GetRiskFactorDefaults
            Return MyBase.Channel.GetRiskFactorDefaults
        End Function
        
        ''' <summary>
        ''' Whole list; GetWICElementThresholdsLatestUpdate is the matching date check.
        ''' </summary>
        Public Function GetWICElementThresholds() As System.Collections.Generic.List(Of Crossroads.Model.WICElementThreshold) Implements CertificationDataService.ICertificationDataService.GetWICElementThresholds
            Return MyBase.Channel.GetWICElementThresholds
        End Function
        
        ''' <summary>
        ''' Whole list; GetWICElementRangeValidationsLatestUpdate is its date check.
        ''' </summary>
        Public Function GetWICElementRangeValidations() As System.Collections.Generic.List(Of Crossroads.Model.WICElementRangeValidation) Implements CertificationDataService.ICertificationDataService.GetWICElementRangeValidations
            Return MyBase.Channel.GetWICElementRangeValidations
        End Function
        
        ''' <summary>
        ''' Pairs with GetWICElementThresholds in the same way as the statistics update dates: the
        ''' date call is small and the list call returns the whole set.
        ''' </summary>
        Public Function GetWICElementThresholdsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWICElementThresholdsLatestUpdate
            Return MyBase.Channel.GetWICElementThresholdsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetWICElementRangeValidations. Store the date next to the cached list so the
        ''' next comparison has something to compare with.
        ''' </summary>
        Public Function GetWICElementRangeValidationsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetWICElementRangeValidationsLatestUpdate
            Return MyBase.Channel.GetWICElementRangeValidationsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetRiskFactors; a newer date than the stored one means the list should be
        ''' fetched again.
        ''' </summary>
        Public Function GetRiskFactorsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetRiskFactorsLatestUpdate
            Return MyBase.Channel.GetRiskFactorsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetRiskCodes. UpdateRiskCodeAndRiskAssignmentType can be one reason this date
        ''' moves.
        ''' </summary>
        Public Function GetRiskCodesLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetRiskCodesLatestUpdate
            Return MyBase.Channel.GetRiskCodesLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetAnemiaCutOffs.
        ''' </summary>
        Public Function GetAnemiaCutOffsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetAnemiaCutOffsLatestUpdate
            Return MyBase.Channel.GetAnemiaCutOffsLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetCurrentIncomeEligibilities; the date can be compared before fetching the
        ''' full list again.
        ''' </summary>
        Public Function GetIncomeEligibilitiesLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetIncomeEligibilitiesLatestUpdate
            Return MyBase.Channel.GetIncomeEligibilitiesLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetSelfDeclaredIncomeRanges.
        ''' </summary>
        Public Function GetSelfDeclaredIncomeRangesLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetSelfDeclaredIncomeRangesLatestUpdate
            Return MyBase.Channel.GetSelfDeclaredIncomeRangesLatestUpdate
        End Function
        
        ''' <summary>
        ''' Pairs with GetAdjunctPrograms.
        ''' </summary>
        Public Function GetAdjunctProgramsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetAdjunctProgramsLatestUpdate
            Return MyBase.Channel.GetAdjunctProgramsLatestUpdate
        End Function
        
        ''' <summary>
        ''' The termination goes out ByVal and only an Integer returns; the object is not updated.
        ''' </summary>
        Public Function AddOrUpdateCertificationTermination(ByVal CertificationTermination As Crossroads.Model.CertificationTermination) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateCertificationTermination
            Return MyBase.Channel.AddOrUpdateCertificationTermination(CertificationTermination)
        End Function
        
        ''' <summary>
        ''' Keyed by certification ID, not termination ID, so it assumes one termination per
        ''' certification as seen from the client.
        ''' </summary>
        Public Function GetCertificationTermination(ByVal CertificationID As Integer) As Crossroads.Model.CertificationTermination Implements CertificationDataService.ICertificationDataService.GetCertificationTermination
            Return MyBase.Channel.GetCertificationTermination(CertificationID)
        End Function
        
        ''' <summary>
        ''' DeceasedDate is nullable and is sent as null when Nothing. WicCategoryID is a required
        ''' Integer and is always sent.
        ''' </summary>
        Public Function UpdateIndividualDeceasedDate(ByVal IndividualID As Integer, ByVal DeceasedDate As System.Nullable(Of Date), ByVal WicCategoryID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.UpdateIndividualDeceasedDate
            Return MyBase.Channel.UpdateIndividualDeceasedDate(IndividualID, DeceasedDate, WicCategoryID)
        End Function
        
        ''' <summary>
        ''' Runs a whole batch process inside one request-reply call. The client thread blocks until
        ''' the service answers. If the job runs longer than the binding's receive timeout, the
        ''' client throws TimeoutException. The service side is not cancelled by that and can keep
        ''' running, so a retry can start the job a second time.
        ''' </summary>
        Public Function ProcessCertificationBatch() As Boolean Implements CertificationDataService.ICertificationDataService.ProcessCertificationBatch
            Return MyBase.Channel.ProcessCertificationBatch
        End Function
        
        ''' <summary>
        ''' A whole job in one blocking call, like ProcessCertificationBatch; a client timeout does
        ''' not stop the service, so retry with care.
        ''' </summary>
        Public Function ProcessClinicNutritionEducation() As Boolean Implements CertificationDataService.ICertificationDataService.ProcessClinicNutritionEducation
            Return MyBase.Channel.ProcessClinicNutritionEducation
        End Function
        
        ''' <summary>
        ''' Same blocking shape. Only a Boolean reports the outcome, and a retry after a timeout can
        ''' run the job twice.
        ''' </summary>
        Public Function ProcessClinicAutoDialer() As Boolean Implements CertificationDataService.ICertificationDataService.ProcessClinicAutoDialer
            Return MyBase.Channel.ProcessClinicAutoDialer
        End Function
        
        ''' <summary>
        ''' Blocking job call; the Boolean is all that comes back.
        ''' </summary>
        Public Function ProcessAutoEmailer() As Boolean Implements CertificationDataService.ICertificationDataService.ProcessAutoEmailer
            Return MyBase.Channel.ProcessAutoEmailer
        End Function
        
        ''' <summary>
        ''' Blocking job call with the same retry caution as the other Process members.
        ''' </summary>
        Public Function ProcessAutoSMS() As Boolean Implements CertificationDataService.ICertificationDataService.ProcessAutoSMS
            Return MyBase.Channel.ProcessAutoSMS
        End Function
        
        ''' <summary>
        ''' Blocking job call. A False result and an exception are two different outcomes for the
        ''' caller to handle.
        ''' </summary>
        Public Function ProcessClinicCheckOut() As Boolean Implements CertificationDataService.ICertificationDataService.ProcessClinicCheckOut
            Return MyBase.Channel.ProcessClinicCheckOut
        End Function
        
        ''' <summary>
        ''' The file and transfer steps are separate calls, each with its own Boolean result and its
        ''' own timeout.
        ''' </summary>
        Public Function ProcessParticipantAndProgramCharacteristicsStudyFile() As Boolean Implements CertificationDataService.ICertificationDataService.ProcessParticipantAndProgramCharacteristicsStudyFile
            Return MyBase.Channel.ProcessParticipantAndProgramCharacteristicsStudyFile
        End Function
        
        Public Function ProcessParticipantAndProgramCharacteristicsStudyFTP() As Boolean Implements CertificationDataService.ICertificationDataService.ProcessParticipantAndProgramCharacteristicsStudyFTP
            ' The client enforces no order between the two steps. Check that
            ' ProcessParticipantAndProgramCharacteristicsStudyFile returned True before calling
            ' this if the order matters.
            Return MyBase.Channel.ProcessParticipantAndProgramCharacteristicsStudyFTP
        End Function
        
        ''' <summary>
        ''' As with SaveorUpdateCertificationSignature, only the returned Signature reflects what
        ''' the service stored.
        ''' </summary>
        Public Function SaveorUpdateSignature(ByVal signature As Crossroads.Model.Signature) As Crossroads.Model.Signature Implements CertificationDataService.ICertificationDataService.SaveorUpdateSignature
            Return MyBase.Channel.SaveorUpdateSignature(signature)
        End Function
        
        Public Function GetAllSignaturesForCertification(ByVal CertificationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Signature) Implements CertificationDataService.ICertificationDataService.GetAllSignaturesForCertification
            ' Returns every Signature for the certification; SaveorUpdateSignature returns the
            ' stored copy of one.
            Return MyBase.Channel.GetAllSignaturesForCertification(CertificationID)
        End Function
        
        Public Function GetSignaturebyId(ByVal signatureId As Integer) As Crossroads.Model.Signature Implements CertificationDataService.ICertificationDataService.GetSignaturebyId
            ' Direct lookup by signature ID; the result can be Nothing.
            Return MyBase.Channel.GetSignaturebyId(signatureId)
        End Function
        
        ''' <summary>
        ''' Item1 is the Date and Item2 the String. The audit methods below share this Tuple shape
        ''' and positional order.
        ''' </summary>
        Public Function GetBloodWorkAuditDetails(ByVal IndividualID As Integer) As System.Tuple(Of Date, String) Implements CertificationDataService.ICertificationDataService.GetBloodWorkAuditDetails
            Return MyBase.Channel.GetBloodWorkAuditDetails(IndividualID)
        End Function
        
        Public Function GetLeadTestAuditDetails(ByVal IndividualID As Integer) As System.Tuple(Of Date, String) Implements CertificationDataService.ICertificationDataService.GetLeadTestAuditDetails
            ' Same Tuple(Of Date, String) shape as GetBloodWorkAuditDetails, for lead tests.
            Return MyBase.Channel.GetLeadTestAuditDetails(IndividualID)
        End Function
        
        Public Function GetWomanAnthropometricAuditDetails(ByVal IndividualID As Integer) As System.Tuple(Of Date, String) Implements CertificationDataService.ICertificationDataService.GetWomanAnthropometricAuditDetails
            ' Same positional Tuple shape, for the woman's anthropometric record.
            Return MyBase.Channel.GetWomanAnthropometricAuditDetails(IndividualID)
        End Function
        
        Public Function GetChildAnthopometricAuditDetails(ByVal IndividualID As Integer) As System.Tuple(Of Date, String) Implements CertificationDataService.ICertificationDataService.GetChildAnthopometricAuditDetails
            ' Same positional Tuple shape, for the child's anthropometric record.
            Return MyBase.Channel.GetChildAnthopometricAuditDetails(IndividualID)
        End Function
        
        ''' <summary>
        ''' Returns a Date, which cannot be Nothing. A record the service cannot find has to show up
        ''' either as some default value or as a fault, so learn which before comparing timestamps.
        ''' The other TimeStamp methods below share this shape.
        ''' </summary>
        Public Function GetIndividualApplicationTimeStamp(ByVal IndividualID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetIndividualApplicationTimeStamp
            Return MyBase.Channel.GetIndividualApplicationTimeStamp(IndividualID)
        End Function
        
        Public Function GetIndividualActiveCertificationTimeStamp(ByVal IndividualID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetIndividualActiveCertificationTimeStamp
            ' Date-only result like GetIndividualApplicationTimeStamp, so the same not-found
            ' caution applies.
            Return MyBase.Channel.GetIndividualActiveCertificationTimeStamp(IndividualID)
        End Function
        
        Public Function GetDietaryContactTimeStamp(ByVal DietaryContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetDietaryContactTimeStamp
            ' Keyed by the contact's own ID, with the same Date-only shape.
            Return MyBase.Channel.GetDietaryContactTimeStamp(DietaryContactID)
        End Function
        
        ''' <summary>
        ''' Child social contact counterpart; the woman's has its own method.
        ''' </summary>
        Public Function GetChildSocialContactTimeStamp(ByVal SocialContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetChildSocialContactTimeStamp
            Return MyBase.Channel.GetChildSocialContactTimeStamp(SocialContactID)
        End Function
        
        ''' <summary>
        ''' Woman social contact counterpart of GetChildSocialContactTimeStamp.
        ''' </summary>
        Public Function GetWomanSocialContactTimeStamp(ByVal SocialContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetWomanSocialContactTimeStamp
            Return MyBase.Channel.GetWomanSocialContactTimeStamp(SocialContactID)
        End Function
        
        ''' <summary>
        ''' Keyed by income contact ID, with the same Date-only shape.
        ''' </summary>
        Public Function GetIncomeContactTimeStamp(ByVal IncomeContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetIncomeContactTimeStamp
            Return MyBase.Channel.GetIncomeContactTimeStamp(IncomeContactID)
        End Function
        
        ''' <summary>
        ''' Keyed by family assessment contact ID.
        ''' </summary>
        Public Function GetFamilyAssessmentContactTimeStamp(ByVal FamilyAssessmentContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetFamilyAssessmentContactTimeStamp
            Return MyBase.Channel.GetFamilyAssessmentContactTimeStamp(FamilyAssessmentContactID)
        End Function
        
        ''' <summary>
        ''' Keyed by risk contact ID.
        ''' </summary>
        Public Function GetRiskContactTimeStamp(ByVal RiskContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetRiskContactTimeStamp
            Return MyBase.Channel.GetRiskContactTimeStamp(RiskContactID)
        End Function
        
        ''' <summary>
        ''' Keyed by bloodwork contact ID.
        ''' </summary>
        Public Function GetBloodworkContactTimeStamp(ByVal BloodworkContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetBloodworkContactTimeStamp
            Return MyBase.Channel.GetBloodworkContactTimeStamp(BloodworkContactID)
        End Function
        
        ''' <summary>
        ''' Keyed by lead-test contact ID.
        ''' </summary>
        Public Function GetLeadTestContactTimeStamp(ByVal LeadTestContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetLeadTestContactTimeStamp
            Return MyBase.Channel.GetLeadTestContactTimeStamp(LeadTestContactID)
        End Function
        
        ''' <summary>
        ''' Child anthropometric contact; the woman's has its own method.
        ''' </summary>
        Public Function GetChildAnthroContactTimeStamp(ByVal AnthroContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetChildAnthroContactTimeStamp
            Return MyBase.Channel.GetChildAnthroContactTimeStamp(AnthroContactID)
        End Function
        
        ''' <summary>
        ''' Woman anthropometric contact counterpart.
        ''' </summary>
        Public Function GetWomanAnthroContactTimeStamp(ByVal AnthroContactID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetWomanAnthroContactTimeStamp
            Return MyBase.Channel.GetWomanAnthroContactTimeStamp(AnthroContactID)
        End Function
        
        ''' <summary>
        ''' Keyed by pregnancy ID.
        ''' </summary>
        Public Function GetPregnancyTimeStamp(ByVal PregnancyID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetPregnancyTimeStamp
            Return MyBase.Channel.GetPregnancyTimeStamp(PregnancyID)
        End Function
        
        ''' <summary>
        ''' Keyed by pregnancy outcome ID.
        ''' </summary>
        Public Function GetPregnancyOutcomeTimeStamp(ByVal PregnancyOutcomeID As Integer) As Date Implements CertificationDataService.ICertificationDataService.GetPregnancyOutcomeTimeStamp
            Return MyBase.Channel.GetPregnancyOutcomeTimeStamp(PregnancyOutcomeID)
        End Function
        
        Public Function GetHCToAgeStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetHCToAgeStatisticsLatestUpdate
            ' Pairs with GetHCToAgeStatistics and is separate from the WHO head-circumference
            ' date.
            Return MyBase.Channel.GetHCToAgeStatisticsLatestUpdate
        End Function
        
        Public Function GetBMIToAgeStatisticsLatestUpdate() As Date Implements CertificationDataService.ICertificationDataService.GetBMIToAgeStatisticsLatestUpdate
            ' Pairs with GetBMIToAgeStatistics; none of the WHO members here covers BMI.
            Return MyBase.Channel.GetBMIToAgeStatisticsLatestUpdate
        End Function
        
        Public Function GetAllCertificationSignaturesbyfamilyId(ByVal familyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CertificationSignature) Implements CertificationDataService.ICertificationDataService.GetAllCertificationSignaturesbyfamilyId
            ' Returns every signature for the family, whereas GetCertificationSignaturebyfamilyId
            ' returns one.
            Return MyBase.Channel.GetAllCertificationSignaturesbyfamilyId(familyID)
        End Function
        
        ''' <summary>
        ''' wicCategory is sent as a Crossroads.Model.WicCategory value, not as an ID.
        ''' </summary>
        Public Function GetCertificationsByIndividual(ByVal individualId As Integer, ByVal wicCategory As Crossroads.Model.WicCategory) As System.Collections.Generic.List(Of Crossroads.Model.Certification) Implements CertificationDataService.ICertificationDataService.GetCertificationsByIndividual
            Return MyBase.Channel.GetCertificationsByIndividual(individualId, wicCategory)
        End Function
        
        ''' <summary>
        ''' CertificationID is ByRef, so the caller's variable is overwritten with whatever the
        ''' service sends back. The function result is an Application, not the certification.
        ''' mCertification itself is not updated.
        ''' </summary>
        Public Function SaveCertification(ByVal mCertification As Crossroads.Model.Certification, ByVal ApplicationID As Integer, ByRef CertificationID As Integer) As Crossroads.Model.Application Implements CertificationDataService.ICertificationDataService.SaveCertification
            Return MyBase.Channel.SaveCertification(mCertification, ApplicationID, CertificationID)
        End Function
        
        Public Function GetCertificationByID(ByVal CertificationID As Integer) As Crossroads.Model.Certification Implements CertificationDataService.ICertificationDataService.GetCertificationByID
            ' Direct lookup by certification ID; the result can be Nothing.
            Return MyBase.Channel.GetCertificationByID(CertificationID)
        End Function
        
        Public Function GetActiveCertification(ByVal IndividualID As Integer) As Crossroads.Model.Certification Implements CertificationDataService.ICertificationDataService.GetActiveCertification
            ' Returns a Certification chosen by the service for the individual;
            ' GetActiveCertificationDetails returns a CertificationDetail instead.
            Return MyBase.Channel.GetActiveCertification(IndividualID)
        End Function
        
        Public Function GetActiveCertificationDetails(ByVal IndividualID As Integer) As Crossroads.Model.CertificationDetail Implements CertificationDataService.ICertificationDataService.GetActiveCertificationDetails
            ' Detail type for the active certification; GetRecentCertificationDetails applies the
            ' service's rule for the most recent one.
            Return MyBase.Channel.GetActiveCertificationDetails(IndividualID)
        End Function
        
        Public Function GetRecentCertificationDetails(ByVal IndividualID As Integer) As Crossroads.Model.CertificationDetail Implements CertificationDataService.ICertificationDataService.GetRecentCertificationDetails
            ' Same return type as GetActiveCertificationDetails but a different selection rule on
            ' the service side.
            Return MyBase.Channel.GetRecentCertificationDetails(IndividualID)
        End Function
        
        Public Function GetCertificationDetailsListForIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CertificationDetail) Implements CertificationDataService.ICertificationDataService.GetCertificationDetailsListForIndividual
            ' Returns every CertificationDetail for the individual in one list.
            Return MyBase.Channel.GetCertificationDetailsListForIndividual(IndividualID)
        End Function
        
        Public Function GetIndividualHeaderDetails(ByVal IndividualID As Integer, ByVal FamilyID As Integer) As Crossroads.Model.IndividualHeaderDetails Implements CertificationDataService.ICertificationDataService.GetIndividualHeaderDetails
            ' One individual per round trip; GetAllIndividualsHeaderDetails covers many in one
            ' request.
            Return MyBase.Channel.GetIndividualHeaderDetails(IndividualID, FamilyID)
        End Function
        
        ''' <summary>
        ''' Fetches header details for many individuals in one round trip. Calling
        ''' GetIndividualHeaderDetails in a loop costs one request each. Each Tuple pairs an
        ''' individual ID with an optional Date, and Nothing is sent as null.
        ''' </summary>
        Public Function GetAllIndividualsHeaderDetails(ByVal IndividualIDs As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Date))), ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.IndividualHeaderDetails) Implements CertificationDataService.ICertificationDataService.GetAllIndividualsHeaderDetails
            Return MyBase.Channel.GetAllIndividualsHeaderDetails(IndividualIDs, FamilyID)
        End Function
        
        Public Function GetRecentCertification(ByVal IndividualID As Integer) As Crossroads.Model.Certification Implements CertificationDataService.ICertificationDataService.GetRecentCertification
            ' Certification counterpart of GetRecentCertificationDetails.
            Return MyBase.Channel.GetRecentCertification(IndividualID)
        End Function
        
        Public Function GetAllPreviousCertificationsForIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Certification) Implements CertificationDataService.ICertificationDataService.GetAllPreviousCertificationsForIndividual
            ' List result. The service decides which certifications count as previous.
            Return MyBase.Channel.GetAllPreviousCertificationsForIndividual(IndividualID)
        End Function
        
        ''' <summary>
        ''' The clinic's temporary certifications are the result. The bloodwork-due details arrive
        ''' separately through the ByRef _BloodworkDueDetails, which is replaced on return.
        ''' </summary>
        Public Function GetTemporaryCertificationsByClinicID(ByVal ClinicID As Integer, ByRef _BloodworkDueDetails As System.Collections.Generic.List(Of Crossroads.Model.BloodworkDueDetail)) As System.Collections.Generic.List(Of Crossroads.Model.Certification) Implements CertificationDataService.ICertificationDataService.GetTemporaryCertificationsByClinicID
            Return MyBase.Channel.GetTemporaryCertificationsByClinicID(ClinicID, _BloodworkDueDetails)
        End Function
        
        ''' <summary>
        ''' "Today" is judged by the service, since no date is sent. A client whose clock or time
        ''' zone differs can see a different answer near midnight.
        ''' </summary>
        Public Function IsCertifiedToday(ByVal IndividualID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.IsCertifiedToday
            Return MyBase.Channel.IsCertifiedToday(IndividualID)
        End Function
        
        Public Function IsIndividualCertified(ByVal IndividualID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.IsIndividualCertified
            ' Only the ID is sent, so the service answers for its own current date.
            Return MyBase.Channel.IsIndividualCertified(IndividualID)
        End Function
        
        Public Function IsIndividualCertifiedAndNotOnWaitlist(ByVal IndividualID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.IsIndividualCertifiedAndNotOnWaitlist
            ' Combines two conditions in one call, so the caller learns only the combined answer,
            ' not which condition failed.
            Return MyBase.Channel.IsIndividualCertifiedAndNotOnWaitlist(IndividualID)
        End Function
        
        ''' <summary>
        ''' Both bounds are sent as full Date values, including any time of day they carry. Whether
        ''' each bound is inclusive is decided by the service.
        ''' </summary>
        Public Function IsIndividualCertifiedAnyDayBetweenTheseDates(ByVal IndividualID As Integer, ByVal AsOfThisStartDate As Date, ByVal AsOfThisEndDate As Date) As Boolean Implements CertificationDataService.ICertificationDataService.IsIndividualCertifiedAnyDayBetweenTheseDates
            Return MyBase.Channel.IsIndividualCertifiedAnyDayBetweenTheseDates(IndividualID, AsOfThisStartDate, AsOfThisEndDate)
        End Function
        
        ''' <summary>
        ''' AsOfThisDate is sent with its time of day as well. An uninitialized Date sent here is
        ''' the first of January of year 1, not today.
        ''' </summary>
        Public Function IsIndividualCertifiedAsOfThisDate(ByVal IndividualID As Integer, ByVal AsOfThisDate As Date) As Boolean Implements CertificationDataService.ICertificationDataService.IsIndividualCertifiedAsOfThisDate
            Return MyBase.Channel.IsIndividualCertifiedAsOfThisDate(IndividualID, AsOfThisDate)
        End Function
        
        Public Function IsIndividualTemporarilyCertified(ByVal IndividualID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.IsIndividualTemporarilyCertified
            ' Only the ID is sent; the answer holds only at the moment of the call.
            Return MyBase.Channel.IsIndividualTemporarilyCertified(IndividualID)
        End Function
        
        Public Function IsIndividualCertifiedAtleastOnce(ByVal IndividualID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.IsIndividualCertifiedAtleastOnce
            ' Ever-certified check for one individual, with no date argument.
            Return MyBase.Channel.IsIndividualCertifiedAtleastOnce(IndividualID)
        End Function
        
        Public Function CheckCertificationForIDCardIssuance(ByVal FamilyID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.CheckCertificationForIDCardIssuance
            ' Family-level check; CheckFosterCertificationForIDCardIssuance checks one individual
            ' instead.
            Return MyBase.Channel.CheckCertificationForIDCardIssuance(FamilyID)
        End Function
        
        Public Function CheckFosterCertificationForIDCardIssuance(ByVal IndividualID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.CheckFosterCertificationForIDCardIssuance
            ' Individual-level counterpart of CheckCertificationForIDCardIssuance.
            Return MyBase.Channel.CheckFosterCertificationForIDCardIssuance(IndividualID)
        End Function
        
        Public Function GetIncomeContactByFamily(ByVal FamilyID As Integer) As Crossroads.Model.IncomeContact Implements CertificationDataService.ICertificationDataService.GetIncomeContactByFamily
            ' Keyed by family; GetFosterIncomeContact keys by individual.
            Return MyBase.Channel.GetIncomeContactByFamily(FamilyID)
        End Function
        
        Public Function GetFosterIncomeContact(ByVal IndividualID As Integer) As Crossroads.Model.IncomeContact Implements CertificationDataService.ICertificationDataService.GetFosterIncomeContact
            ' Keyed by individual, not family, with the same IncomeContact return type.
            Return MyBase.Channel.GetFosterIncomeContact(IndividualID)
        End Function
        
        Public Function GetIncomeContactByID(ByVal IncomeContactID As Integer) As Crossroads.Model.IncomeContact Implements CertificationDataService.ICertificationDataService.GetIncomeContactByID
            ' Direct lookup by income contact ID.
            Return MyBase.Channel.GetIncomeContactByID(IncomeContactID)
        End Function
        
        Public Function GetFosterIncomeContactHistory(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.IncomeHistoryItem) Implements CertificationDataService.ICertificationDataService.GetFosterIncomeContactHistory
            ' Keyed by individual; GetIncomeContactHistoryByFamily returns the same item type per
            ' family.
            Return MyBase.Channel.GetFosterIncomeContactHistory(IndividualID)
        End Function
        
        Public Function GetIncomeContactHistoryByFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.IncomeHistoryItem) Implements CertificationDataService.ICertificationDataService.GetIncomeContactHistoryByFamily
            ' Family counterpart of GetFosterIncomeContactHistory.
            Return MyBase.Channel.GetIncomeContactHistoryByFamily(FamilyID)
        End Function
        
        Public Function GetIncomeDetails(ByVal IncomeContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.IncomeDetail) Implements CertificationDataService.ICertificationDataService.GetIncomeDetails
            ' Income details only. GetIncomeContactAllDetailsByID returns income and adjunct
            ' details together in one request.
            Return MyBase.Channel.GetIncomeDetails(IncomeContactID)
        End Function
        
        ''' <summary>
        ''' The income and adjunct details come back through the two ByRef lists, not through the
        ''' result. The Boolean result only reports what the service decides it reports. Whatever
        ''' lists the caller passed in are replaced, not appended to.
        ''' </summary>
        Public Function GetIncomeContactAllDetailsByID(ByVal IncomeContactID As Integer, ByRef IncomeDetails As System.Collections.Generic.List(Of Crossroads.Model.IncomeDetail), ByRef AdjunctDetails As System.Collections.Generic.List(Of Crossroads.Model.AdjunctDetail)) As Boolean Implements CertificationDataService.ICertificationDataService.GetIncomeContactAllDetailsByID
            Return MyBase.Channel.GetIncomeContactAllDetailsByID(IncomeContactID, IncomeDetails, AdjunctDetails)
        End Function
        
        Public Function AfterCertificationUpdateWomanBreastFeedingorNonBFCategory(ByVal IndividualID As Integer, ByVal WicCategoryID As Integer, ByVal CurrentCertificationID As Integer, ByVal CurrentCertificationStartDate As Date) As Boolean Implements CertificationDataService.ICertificationDataService.AfterCertificationUpdateWomanBreastFeedingorNonBFCategory
            ' All four values are required, and CurrentCertificationStartDate is a plain Date, so
            ' an uninitialized value is sent as the first of January of year 1.
            Return MyBase.Channel.AfterCertificationUpdateWomanBreastFeedingorNonBFCategory(IndividualID, WicCategoryID, CurrentCertificationID, CurrentCertificationStartDate)
        End Function
        
        ''' <summary>
        ''' IncomeContact is ByVal, unlike RiskContact in AddOrUpdateRiskContact. Values the service
        ''' assigns to it never reach the caller; only the Integer result and the three ByRef ID
        ''' lists come back.
        ''' </summary>
        Public Function AddOrUpdateIncomeContact(ByVal IncomeContact As Crossroads.Model.IncomeContact, ByVal FamilyID As Integer, ByRef IncomeDetailIDs As System.Collections.Generic.List(Of Integer), ByRef AdjunctDetailIDs As System.Collections.Generic.List(Of Integer), ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateIncomeContact
            Return MyBase.Channel.AddOrUpdateIncomeContact(IncomeContact, FamilyID, IncomeDetailIDs, AdjunctDetailIDs, ScannedDocumentIDs)
        End Function
        
        Public Function GetCurrentIncomeEligibilities() As System.Collections.Generic.List(Of Crossroads.Model.IncomeEligibilityAmount) Implements CertificationDataService.ICertificationDataService.GetCurrentIncomeEligibilities
            ' Whole list; GetIncomeEligibilitiesLatestUpdate is its cheap change check.
            Return MyBase.Channel.GetCurrentIncomeEligibilities
        End Function
        
        Public Function GetSelfDeclaredIncomeRanges() As System.Collections.Generic.List(Of Crossroads.Model.SelfDeclaredIncomeRange) Implements CertificationDataService.ICertificationDataService.GetSelfDeclaredIncomeRanges
            ' Whole list; pairs with GetSelfDeclaredIncomeRangesLatestUpdate.
            Return MyBase.Channel.GetSelfDeclaredIncomeRanges
        End Function
        
        ''' <summary>
        ''' Both dictionaries are keyed and valued by String, so integer IDs must be turned into
        ''' text by the caller. A Nothing FosterIndividualID is sent as null.
        ''' </summary>
        Public Function SendIncomeHL7MessageToPhalcon(ByVal FosterIndividualID As System.Nullable(Of Integer), ByVal FamilyId As Integer, ByVal username As String, ByVal ClinicID As Integer, ByVal IndividualPhalconIDAssociation As System.Collections.Generic.Dictionary(Of String, String), ByVal IndividualChrNumberAssociation As System.Collections.Generic.Dictionary(Of String, String)) As Boolean Implements CertificationDataService.ICertificationDataService.SendIncomeHL7MessageToPhalcon
            ' username travels as an ordinary String argument, so it is protected only by whatever
            ' security the binding applies.
            Return MyBase.Channel.SendIncomeHL7MessageToPhalcon(FosterIndividualID, FamilyId, username, ClinicID, IndividualPhalconIDAssociation, IndividualChrNumberAssociation)
        End Function
        
        Public Function GetAdjunctPrograms() As System.Collections.Generic.List(Of Crossroads.Model.AdjunctProgram) Implements CertificationDataService.ICertificationDataService.GetAdjunctPrograms
            ' Whole list; pairs with GetAdjunctProgramsLatestUpdate. GetAdjunctProgramByID fetches
            ' a single program.
            Return MyBase.Channel.GetAdjunctPrograms
        End Function
        
        Public Function GetAdjunctDetails(ByVal IncomeContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AdjunctDetail) Implements CertificationDataService.ICertificationDataService.GetAdjunctDetails
            ' Keyed by income contact; GetAdjunctDetailsForAllIndividualsInFamily keys by family.
            Return MyBase.Channel.GetAdjunctDetails(IncomeContactID)
        End Function
        
        Public Function GetAdjunctDetailsForAllIndividualsInFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AdjunctDetail) Implements CertificationDataService.ICertificationDataService.GetAdjunctDetailsForAllIndividualsInFamily
            ' Family-wide list; use GetAdjunctDetails when only one income contact is needed.
            Return MyBase.Channel.GetAdjunctDetailsForAllIndividualsInFamily(FamilyID)
        End Function
        
        Public Function GetEDDHistory(ByVal PregnancyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.EDDHistory) Implements CertificationDataService.ICertificationDataService.GetEDDHistory
            ' List per pregnancy; AddEDDHistory adds to it and UpdatePregnancyEDD returns the date
            ' actually stored.
            Return MyBase.Channel.GetEDDHistory(PregnancyID)
        End Function
        
        ''' <summary>
        ''' Both dates are required, since Date cannot be Nothing; an uninitialized value is sent as
        ''' the first of January of year 1.
        ''' </summary>
        Public Sub AddEDDHistory(ByVal _PregnancyID As Integer, ByVal _EDD As Date, ByVal LatestEDD As Date) Implements CertificationDataService.ICertificationDataService.AddEDDHistory
            MyBase.Channel.AddEDDHistory(_PregnancyID, _EDD, LatestEDD)
        End Sub
        
        ''' <summary>
        ''' Only FromDate can be left open with Nothing. ToDate is a plain Date and is always sent.
        ''' </summary>
        Public Function GetBloodworkContacts(ByVal IndividualID As Integer, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.BloodworkContact) Implements CertificationDataService.ICertificationDataService.GetBloodworkContacts
            Return MyBase.Channel.GetBloodworkContacts(IndividualID, FromDate, ToDate)
        End Function
        
        Public Function GetAllBloodworkContacts(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BloodworkContact) Implements CertificationDataService.ICertificationDataService.GetAllBloodworkContacts
            ' No date range, unlike GetBloodworkContacts; everything for the individual comes
            ' back.
            Return MyBase.Channel.GetAllBloodworkContacts(IndividualID)
        End Function
        
        Public Function GetAllLeadTestContacts(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LeadTestContact) Implements CertificationDataService.ICertificationDataService.GetAllLeadTestContacts
            ' Lead-test counterpart of GetAllBloodworkContacts, with no date range either.
            Return MyBase.Channel.GetAllLeadTestContacts(IndividualID)
        End Function
        
        ''' <summary>
        ''' BeforeDate is sent with its time of day; whether the boundary is inclusive is decided by
        ''' the service.
        ''' </summary>
        Public Function GetPreviousBloodworkContacts(ByVal IndividualID As Integer, ByVal BeforeDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.BloodworkContact) Implements CertificationDataService.ICertificationDataService.GetPreviousBloodworkContacts
            Return MyBase.Channel.GetPreviousBloodworkContacts(IndividualID, BeforeDate)
        End Function
        
        Public Function GetIndividualByBioChemicalContactID(ByVal BioChemicalContactID As Integer) As Crossroads.Model.Individual Implements CertificationDataService.ICertificationDataService.GetIndividualByBioChemicalContactID
            ' Goes from a biochemical contact ID to its Individual; the result can be Nothing.
            Return MyBase.Channel.GetIndividualByBioChemicalContactID(BioChemicalContactID)
        End Function
        
        ''' <summary>
        ''' ScannedDocumentIDs is ByRef and is replaced on return. BloodworkContactObj is ByVal and
        ''' keeps its pre-call values.
        ''' </summary>
        Public Function AddOrUpdateBloodworkContact(ByVal BloodworkContactObj As Crossroads.Model.BloodworkContact, ByVal IndividualID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateBloodworkContact
            Return MyBase.Channel.AddOrUpdateBloodworkContact(BloodworkContactObj, IndividualID, ScannedDocumentIDs)
        End Function
        
        ''' <summary>
        ''' Same shape as AddOrUpdateBloodworkContact: only the Integer result and
        ''' ScannedDocumentIDs come back.
        ''' </summary>
        Public Function AddOrUpdateLeadTestContact(ByVal LeadTestContactObj As Crossroads.Model.LeadTestContact, ByVal IndividualID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateLeadTestContact
            Return MyBase.Channel.AddOrUpdateLeadTestContact(LeadTestContactObj, IndividualID, ScannedDocumentIDs)
        End Function
        
        Public Function GetImmunizationContact(ByVal IndividualID As Integer, ByVal ContactID As Integer) As Crossroads.Model.ImmunizationContact Implements CertificationDataService.ICertificationDataService.GetImmunizationContact
            ' Takes both an individual ID and a contact ID, sent in that order.
            Return MyBase.Channel.GetImmunizationContact(IndividualID, ContactID)
        End Function
        
        ''' <summary>
        ''' ImmunizationContact is ByVal; only the Integer result and the ByRef ScannedDocumentIDs
        ''' return to the caller.
        ''' </summary>
        Public Function AddOrUpdateImmunizationContact(ByVal ImmunizationContact As Crossroads.Model.ImmunizationContact, ByVal IndividualID As Integer, ByVal ApplicationID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateImmunizationContact
            Return MyBase.Channel.AddOrUpdateImmunizationContact(ImmunizationContact, IndividualID, ApplicationID, ScannedDocumentIDs)
        End Function
        
        ''' <summary>
        ''' Both results are unnamed Strings in Item1 and Item2. Their order, not their names,
        ''' carries the meaning.
        ''' </summary>
        Public Function CheckImmunizationStatus(ByVal Individual As Crossroads.Model.Individual, ByVal LoggedInUser As String, ByVal ClinicID As Integer) As System.Tuple(Of String, String) Implements CertificationDataService.ICertificationDataService.CheckImmunizationStatus
            Return MyBase.Channel.CheckImmunizationStatus(Individual, LoggedInUser, ClinicID)
        End Function
        
        ''' <summary>
        ''' Errormessage is ByRef, so the text the service leaves there replaces the caller's value
        ''' on return. A normal return with a list does not by itself mean Errormessage is empty, so
        ''' check both.
        ''' </summary>
        Public Function GetImmunizationHistory(ByVal Individual As Crossroads.Model.Individual, ByVal LoggedInUser As String, ByVal ClinicID As Integer, ByRef Errormessage As String) As System.Collections.Generic.List(Of Crossroads.Model.ImmunizationHistoryItem) Implements CertificationDataService.ICertificationDataService.GetImmunizationHistory
            Return MyBase.Channel.GetImmunizationHistory(Individual, LoggedInUser, ClinicID, Errormessage)
        End Function
        
        ''' <summary>
        ''' Takes a ChildSocialContact despite the general name; AddOrUpdateWomanSocialContact
        ''' handles women.
        ''' </summary>
        Public Function AddOrUpdateSocialContact(ByVal ChildSocialContactObj As Crossroads.Model.ChildSocialContact, ByVal IndividualID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateSocialContact
            Return MyBase.Channel.AddOrUpdateSocialContact(ChildSocialContactObj, IndividualID, ScannedDocumentIDs)
        End Function
        
        Public Function AddOrUpdateWomanSocialContact(ByVal WomanSocialContactObj As Crossroads.Model.WomanSocialContact, ByVal IndividualID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateWomanSocialContact
            ' Woman counterpart of AddOrUpdateSocialContact. The contact is ByVal, and only the
            ' Integer and ScannedDocumentIDs return.
            Return MyBase.Channel.AddOrUpdateWomanSocialContact(WomanSocialContactObj, IndividualID, ScannedDocumentIDs)
        End Function
        
        Public Function GetWomanSocialContactHistory(ByVal indId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WomanSocialContact) Implements CertificationDataService.ICertificationDataService.GetWomanSocialContactHistory
            ' History list of the woman type for one individual ID.
            Return MyBase.Channel.GetWomanSocialContactHistory(indId)
        End Function
        
        Public Function GetChildSocialContactHistory(ByVal indId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ChildSocialContact) Implements CertificationDataService.ICertificationDataService.GetChildSocialContactHistory
            ' History list of the child type, the counterpart of GetWomanSocialContactHistory.
            Return MyBase.Channel.GetChildSocialContactHistory(indId)
        End Function
        
        Public Function GetWomanBySocialContact(ByVal WomanSocialContactID As Integer) As Crossroads.Model.Woman Implements CertificationDataService.ICertificationDataService.GetWomanBySocialContact
            ' Goes from a woman social contact ID to its Woman.
            Return MyBase.Channel.GetWomanBySocialContact(WomanSocialContactID)
        End Function
        
        Public Function GetChildBySocialContact(ByVal ChildSocialContactID As Integer) As Crossroads.Model.Child Implements CertificationDataService.ICertificationDataService.GetChildBySocialContact
            ' Goes from a child social contact ID to its Child.
            Return MyBase.Channel.GetChildBySocialContact(ChildSocialContactID)
        End Function
        
        ''' <summary>
        ''' The question is ByVal; only the Integer comes back.
        ''' </summary>
        Public Function AddOrUpdateAssessmentQuestion(ByVal _AssessmentQuestion As Crossroads.Model.AssessmentQuestion) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateAssessmentQuestion
            Return MyBase.Channel.AddOrUpdateAssessmentQuestion(_AssessmentQuestion)
        End Function
        
        Public Function AddOrUpdateAllAssessmentQuestions(ByVal _AssessmentQuestions As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionModel)) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateAllAssessmentQuestions
            ' Takes AssessmentQuestionModel items, the same type that
            ' GetAllAssessementQuestionModule returns, so a fetched list can be edited and sent
            ' back whole.
            Return MyBase.Channel.AddOrUpdateAllAssessmentQuestions(_AssessmentQuestions)
        End Function
        
        Public Function AddOrUpdateAssessmentQuestionAnswer(ByVal _AssessmentQuestionAnswer As Crossroads.Model.AssessmentQuestionAnswer) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateAssessmentQuestionAnswer
            ' The answer is ByVal; only the Integer comes back.
            Return MyBase.Channel.AddOrUpdateAssessmentQuestionAnswer(_AssessmentQuestionAnswer)
        End Function
        
        ''' <summary>
        ''' Questions and their question-answers travel together in one request.
        ''' </summary>
        Public Function AddOrUpdateAssessmentQuestions(ByVal _AssessmentQuestions As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestion), ByVal _AssessmentQuestionAnswer As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionAnswer)) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateAssessmentQuestions
            Return MyBase.Channel.AddOrUpdateAssessmentQuestions(_AssessmentQuestions, _AssessmentQuestionAnswer)
        End Function
        
        Public Function AddOrUpdateAssessmentAnswers(ByVal _AssessmentAnswer As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer)) As Boolean Implements CertificationDataService.ICertificationDataService.AddOrUpdateAssessmentAnswers
            ' One request for the whole list; only a Boolean reports the outcome.
            Return MyBase.Channel.AddOrUpdateAssessmentAnswers(_AssessmentAnswer)
        End Function
        
        Public Function GetAssessmentAnswers() As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer) Implements CertificationDataService.ICertificationDataService.GetAssessmentAnswers
            ' Parameterless; returns every AssessmentAnswer the service sends, with no filter
            ' here.
            Return MyBase.Channel.GetAssessmentAnswers
        End Function
        
        Public Function GetAllAssessmentQuestionAnswers() As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionAnswer) Implements CertificationDataService.ICertificationDataService.GetAllAssessmentQuestionAnswers
            ' Parameterless; GetAssessmentQuestionAnswersForQuestion narrows the list to one
            ' question.
            Return MyBase.Channel.GetAllAssessmentQuestionAnswers
        End Function
        
        Public Function GetAllAssessmentQuestions() As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestion) Implements CertificationDataService.ICertificationDataService.GetAllAssessmentQuestions
            ' Parameterless; GetAllActiveAssessmentQuestions and GetAssessmentQuestions return
            ' narrower lists.
            Return MyBase.Channel.GetAllAssessmentQuestions
        End Function
        
        ''' <summary>
        ''' A Nothing WicCategoryID or DietaryAgeCategoryId is sent as null;
        ''' CtAssessmentQuestionTypeId is required.
        ''' </summary>
        Public Function GetAssessmentQuestions(ByVal WicCategoryID As System.Nullable(Of Integer), ByVal DietaryAgeCategoryId As System.Nullable(Of Integer), ByVal CtAssessmentQuestionTypeId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestion) Implements CertificationDataService.ICertificationDataService.GetAssessmentQuestions
            Return MyBase.Channel.GetAssessmentQuestions(WicCategoryID, DietaryAgeCategoryId, CtAssessmentQuestionTypeId)
        End Function
        
        Public Function GetAllAssessementQuestionModule(ByVal IsVendorAssessment As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionModel) Implements CertificationDataService.ICertificationDataService.GetAllAssessementQuestionModule
            ' The flag is sent as is. The AssessmentQuestionModel list can go back through
            ' AddOrUpdateAllAssessmentQuestions.
            Return MyBase.Channel.GetAllAssessementQuestionModule(IsVendorAssessment)
        End Function
        
        Public Function GetAssessmentQuestionAnswersForQuestion(ByVal QuestionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestionAnswer) Implements CertificationDataService.ICertificationDataService.GetAssessmentQuestionAnswersForQuestion
            ' Keyed by question ID.
            Return MyBase.Channel.GetAssessmentQuestionAnswersForQuestion(QuestionID)
        End Function
        
        Public Function GetAllActiveAssessmentQuestions() As System.Collections.Generic.List(Of Crossroads.Model.AssessmentQuestion) Implements CertificationDataService.ICertificationDataService.GetAllActiveAssessmentQuestions
            ' Parameterless. The service decides what counts as active.
            Return MyBase.Channel.GetAllActiveAssessmentQuestions
        End Function
        
        Public Function GetDietaryAssessmentAnswers(ByVal DietaryContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer) Implements CertificationDataService.ICertificationDataService.GetDietaryAssessmentAnswers
            ' Keyed by dietary contact ID; GetFamilyAssessmentAnswers is the family counterpart.
            Return MyBase.Channel.GetDietaryAssessmentAnswers(DietaryContactID)
        End Function
        
        ''' <summary>
        ''' ScannedDocumentIDs and INPIDs are ByRef, so both lists are replaced by the ones in the
        ''' reply.
        ''' </summary>
        Public Function AddOrUpdateDietaryContact(ByVal DietaryContact As Crossroads.Model.DietaryContact, ByVal ApplicationID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer), ByRef INPIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateDietaryContact
            Return MyBase.Channel.AddOrUpdateDietaryContact(DietaryContact, ApplicationID, ScannedDocumentIDs, INPIDs)
        End Function
        
        ''' <summary>
        ''' AssessmentAnswers is ByRef and comes back as a new list from the reply.
        ''' RemovedAssessmentAnswerIDs is ByVal and only travels to the service. ScannedDocumentIDs
        ''' and INPIDs are ByRef and are replaced on return as well.
        ''' </summary>
        Public Function AddOrUpdateDietaryContactWithAssessmentAnswers(ByVal DietaryContact As Crossroads.Model.DietaryContact, ByRef AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer), ByVal RemovedAssessmentAnswerIDs As System.Collections.Generic.List(Of Integer), ByVal ApplicationID As Integer, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer), ByRef INPIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateDietaryContactWithAssessmentAnswers
            Return MyBase.Channel.AddOrUpdateDietaryContactWithAssessmentAnswers(DietaryContact, AssessmentAnswers, RemovedAssessmentAnswerIDs, ApplicationID, ScannedDocumentIDs, INPIDs)
        End Function
        
        ''' <summary>
        ''' AssessmentAnswers is ByRef and comes back replaced. RemovedAssessmentAnswerIDs is ByVal
        ''' and is only sent.
        ''' </summary>
        Public Function AddorUpdateFamilyAssessmentContactWithAssessmentAnswers(ByVal FamilyAssessmentContact As Crossroads.Model.FamilyAssessmentContact, ByRef AssessmentAnswers As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer), ByVal RemovedAssessmentAnswerIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddorUpdateFamilyAssessmentContactWithAssessmentAnswers
            Return MyBase.Channel.AddorUpdateFamilyAssessmentContactWithAssessmentAnswers(FamilyAssessmentContact, AssessmentAnswers, RemovedAssessmentAnswerIDs)
        End Function
        
        Public Function AddOrUpdateAssessmentAnswer(ByVal AssessmentAnswer As Crossroads.Model.AssessmentAnswer) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateAssessmentAnswer
            ' Single-answer save; the list variants save many answers in one request.
            Return MyBase.Channel.AddOrUpdateAssessmentAnswer(AssessmentAnswer)
        End Function
        
        ''' <summary>
        ''' All IDs go in one request, avoiding one round trip per answer.
        ''' </summary>
        Public Function DeleteAssessmentAnswers(ByVal AssessmentAnswerIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements CertificationDataService.ICertificationDataService.DeleteAssessmentAnswers
            Return MyBase.Channel.DeleteAssessmentAnswers(AssessmentAnswerIDs)
        End Function
        
        ''' <summary>
        ''' Same shape as DeleteAssessmentAnswers: one request for the whole list.
        ''' </summary>
        Public Function DeleteAssessmentQuestionAnswers(ByVal AssessmentQuestionAnswerIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements CertificationDataService.ICertificationDataService.DeleteAssessmentQuestionAnswers
            Return MyBase.Channel.DeleteAssessmentQuestionAnswers(AssessmentQuestionAnswerIDs)
        End Function
        
        Public Function GetDietaryContactByIndividualID(ByVal indId As Integer) As Crossroads.Model.DietaryContact Implements CertificationDataService.ICertificationDataService.GetDietaryContactByIndividualID
            ' Keyed by individual. The service picks which contact comes back;
            ' GetDietaryContactHistory returns them all.
            Return MyBase.Channel.GetDietaryContactByIndividualID(indId)
        End Function
        
        Public Function GetDietaryContactHistory(ByVal indId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.DietaryContact) Implements CertificationDataService.ICertificationDataService.GetDietaryContactHistory
            ' Full list for the individual.
            Return MyBase.Channel.GetDietaryContactHistory(indId)
        End Function
        
        ''' <summary>
        ''' Only the birth date is sent, so the age is worked out by the service against its own
        ''' current date.
        ''' </summary>
        Public Function GetDietaryAgeCategory(ByVal DateOfBirth As Date) As Crossroads.Model.Lookup.DietaryAgeCategory Implements CertificationDataService.ICertificationDataService.GetDietaryAgeCategory
            Return MyBase.Channel.GetDietaryAgeCategory(DateOfBirth)
        End Function
        
        Public Function GetAssessmentQuestion(ByVal AssessmentQuestionID As Integer) As Crossroads.Model.AssessmentQuestion Implements CertificationDataService.ICertificationDataService.GetAssessmentQuestion
            ' Direct lookup by question ID.
            Return MyBase.Channel.GetAssessmentQuestion(AssessmentQuestionID)
        End Function
        
        Public Function GetAssessmentQuestionAnswer(ByVal QuestionAnswerID As Integer) As Crossroads.Model.AssessmentQuestionAnswer Implements CertificationDataService.ICertificationDataService.GetAssessmentQuestionAnswer
            ' Direct lookup by question-answer ID.
            Return MyBase.Channel.GetAssessmentQuestionAnswer(QuestionAnswerID)
        End Function
        
        Public Sub DeleteBloodworkContact(ByVal ID As Integer) Implements CertificationDataService.ICertificationDataService.DeleteBloodworkContact
            ' Sub with only the ID; a failure shows only as an exception.
            MyBase.Channel.DeleteBloodworkContact(ID)
        End Sub
        
        Public Sub DeleteLeadTestContact(ByVal ID As Integer) Implements CertificationDataService.ICertificationDataService.DeleteLeadTestContact
            ' Lead-test counterpart of DeleteBloodworkContact, with the same exception-only
            ' failure.
            MyBase.Channel.DeleteLeadTestContact(ID)
        End Sub
        
        ''' <summary>
        ''' The ID lists of income details, adjunct details and scanned documents are sent along
        ''' with the contact ID in the same request.
        ''' </summary>
        Public Sub DeleteIncomeContactByID(ByVal IncomeContactID As Integer, ByVal IncDetailIds As System.Collections.Generic.List(Of Integer), ByVal AdjDetailIds As System.Collections.Generic.List(Of Integer), ByVal ScanDocIds As System.Collections.Generic.List(Of Integer)) Implements CertificationDataService.ICertificationDataService.DeleteIncomeContactByID
            MyBase.Channel.DeleteIncomeContactByID(IncomeContactID, IncDetailIds, AdjDetailIds, ScanDocIds)
        End Sub
        
        Public Function EndCurrentCertification(ByVal CertificationID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.EndCurrentCertification
            ' Only the ID is sent, and a False result is a normal return.
            Return MyBase.Channel.EndCurrentCertification(CertificationID)
        End Function
        
        Public Function GetCertificationHistory(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.CertificationHistoryItem) Implements CertificationDataService.ICertificationDataService.GetCertificationHistory
            ' Returns CertificationHistoryItem entries; GetCertificationHistoryItemSummaryDetails
            ' fetches one by certification ID.
            Return MyBase.Channel.GetCertificationHistory(IndividualID)
        End Function
        
        Public Function GetCertificationHistoryItemSummaryDetails(ByVal CertificationID As Integer) As Crossroads.Model.CertificationHistoryItem Implements CertificationDataService.ICertificationDataService.GetCertificationHistoryItemSummaryDetails
            ' Keyed by certification ID, returning the same item type as GetCertificationHistory.
            Return MyBase.Channel.GetCertificationHistoryItemSummaryDetails(CertificationID)
        End Function
        
        Public Function GetAdjunctProgramByID(ByVal programID As Integer) As Crossroads.Model.AdjunctProgram Implements CertificationDataService.ICertificationDataService.GetAdjunctProgramByID
            ' Single program by ID; GetAdjunctPrograms returns all of them.
            Return MyBase.Channel.GetAdjunctProgramByID(programID)
        End Function
        
        Public Function GetFamilyAssessmentContactsByDateRangeAndClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FamilyAssessmentContact) Implements CertificationDataService.ICertificationDataService.GetFamilyAssessmentContactsByDateRangeAndClinicIDList
            ' Both dates go with their time of day. An empty ClinicIDs list is sent as empty and
            ' Nothing as null; the service decides what each means.
            Return MyBase.Channel.GetFamilyAssessmentContactsByDateRangeAndClinicIDList(StartDate, EndDate, ClinicIDs)
        End Function
        
        Public Function GetCertificationsAndIndividualsByDateRangeAndClinicIDList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CertificationReport) Implements CertificationDataService.ICertificationDataService.GetCertificationsAndIndividualsByDateRangeAndClinicIDList
            ' Same arguments as GetFamilyAssessmentContactsByDateRangeAndClinicIDList, returning
            ' CertificationReport rows.
            Return MyBase.Channel.GetCertificationsAndIndividualsByDateRangeAndClinicIDList(StartDate, EndDate, ClinicIDs)
        End Function
        
        Public Function VerifyExternalAdjunctProgramParticipation(ByVal ProgramVerificationCriteria As Crossroads.Model.AdjunctProgramVerificationCriteria) As Crossroads.Model.AdjunctProgramVerificationResponse Implements CertificationDataService.ICertificationDataService.VerifyExternalAdjunctProgramParticipation
            ' The whole criteria object goes out and a response object comes back; nothing is
            ' checked on this side.
            Return MyBase.Channel.VerifyExternalAdjunctProgramParticipation(ProgramVerificationCriteria)
        End Function
        
        ''' <summary>
        ''' UpdatedEndDate is a ByRef Date and is always overwritten when the call returns, whatever
        ''' the outcome. Check the returned CertificationExtensionStatus before trusting it or
        ''' CertificationExtension. Because Date cannot be Nothing, an unset end date still arrives
        ''' as a value.
        ''' </summary>
        Public Function ExtendCertification(ByVal CertificationID As Integer, ByVal CertifyWithoutAppointment As Boolean, ByRef UpdatedEndDate As Date, ByRef CertificationExtension As Crossroads.Model.CertificationExtension) As Crossroads.Model.CertificationExtensionStatus Implements CertificationDataService.ICertificationDataService.ExtendCertification
            Return MyBase.Channel.ExtendCertification(CertificationID, CertifyWithoutAppointment, UpdatedEndDate, CertificationExtension)
        End Function
        
        Public Function GetIndividualDetail(ByVal IndividualID As Integer) As Crossroads.Model.IndividualDetail Implements CertificationDataService.ICertificationDataService.GetIndividualDetail
            ' Keyed by individual; the result can be Nothing.
            Return MyBase.Channel.GetIndividualDetail(IndividualID)
        End Function
        
        Public Sub CompletePresumptiveAssessment(ByVal mCertification As Crossroads.Model.Certification) Implements CertificationDataService.ICertificationDataService.CompletePresumptiveAssessment
            ' The Certification is ByVal and this is a Sub, so nothing the service changes reaches
            ' the caller, and failure shows only as an exception.
            MyBase.Channel.CompletePresumptiveAssessment(mCertification)
        End Sub
        
        Public Function WasEverPresumptivelyCertified(ByVal WomanID As Integer) As Boolean Implements CertificationDataService.ICertificationDataService.WasEverPresumptivelyCertified
            ' Keyed by woman ID, with no date; the answer covers whatever history the service
            ' holds.
            Return MyBase.Channel.WasEverPresumptivelyCertified(WomanID)
        End Function
        
        Public Function AddOrUpdateFamilyAssessmentContact(ByVal FamilyAssessmentContact As Crossroads.Model.FamilyAssessmentContact) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateFamilyAssessmentContact
            ' The contact is ByVal and has no scanned-document list;
            ' AddorUpdateFamilyAssessmentContactWithAssessmentAnswers also saves its answers.
            Return MyBase.Channel.AddOrUpdateFamilyAssessmentContact(FamilyAssessmentContact)
        End Function
        
        Public Function GetFamilyAssessmentAnswers(ByVal FamilyAssessmentContactID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AssessmentAnswer) Implements CertificationDataService.ICertificationDataService.GetFamilyAssessmentAnswers
            ' Keyed by family assessment contact ID.
            Return MyBase.Channel.GetFamilyAssessmentAnswers(FamilyAssessmentContactID)
        End Function
        
        Public Function AddOrUpdateFamilyAssessmentAnswer(ByVal FamilyAssessmentContactID As Integer, ByVal AssessmentAnswer As Crossroads.Model.AssessmentAnswer) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateFamilyAssessmentAnswer
            ' Saves one answer under the contact ID; only the Integer comes back.
            Return MyBase.Channel.AddOrUpdateFamilyAssessmentAnswer(FamilyAssessmentContactID, AssessmentAnswer)
        End Function
        
        Public Function GetFamilyAssessmentContactByFamilyID(ByVal FamilyID As Integer) As Crossroads.Model.FamilyAssessmentContact Implements CertificationDataService.ICertificationDataService.GetFamilyAssessmentContactByFamilyID
            ' Keyed by family; the service picks which contact is returned.
            Return MyBase.Channel.GetFamilyAssessmentContactByFamilyID(FamilyID)
        End Function
        
        Public Function GetFamilyAssessmentContactHistory(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FamilyAssessmentContact) Implements CertificationDataService.ICertificationDataService.GetFamilyAssessmentContactHistory
            ' Full list per family.
            Return MyBase.Channel.GetFamilyAssessmentContactHistory(FamilyID)
        End Function
        
        ''' <summary>
        ''' Takes a pregnancy ID, not a woman ID, and returns a Length object rather than a bare
        ''' number.
        ''' </summary>
        Public Function GetWomanLatestHeight(ByVal PregnancyID As Integer) As Crossroads.Model.Length Implements CertificationDataService.ICertificationDataService.GetWomanLatestHeight
            Return MyBase.Channel.GetWomanLatestHeight(PregnancyID)
        End Function
        
        ''' <summary>
        ''' The child ID is passed separately from the contact object. ScannedDocumentIDs is ByRef
        ''' and is replaced on return.
        ''' </summary>
        Public Function AddOrUpdateAnthropometricContact(ByVal ChildID As Integer, ByVal Contact As Crossroads.Model.ChildAnthropometricContact, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateAnthropometricContact
            Return MyBase.Channel.AddOrUpdateAnthropometricContact(ChildID, Contact, ScannedDocumentIDs)
        End Function
        
        Public Function GetAnthropometricContactHistoryForChild(ByVal ChildID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ChildAnthropometricContactHistoryItem) Implements CertificationDataService.ICertificationDataService.GetAnthropometricContactHistoryForChild
            ' Child history list of ChildAnthropometricContactHistoryItem items.
            Return MyBase.Channel.GetAnthropometricContactHistoryForChild(ChildID)
        End Function
        
        Public Function GetAnthropometricContactHistoryForWoman(ByVal WomanID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WomanAnthropometricContactHistoryItem) Implements CertificationDataService.ICertificationDataService.GetAnthropometricContactHistoryForWoman
            ' Woman history list, with a different item type from the child list.
            Return MyBase.Channel.GetAnthropometricContactHistoryForWoman(WomanID)
        End Function
        
        Public Sub RemoveAnthropometricContact(ByVal ID As Integer) Implements CertificationDataService.ICertificationDataService.RemoveAnthropometricContact
            ' Sub with only the ID. DeleteAnthropometricContactHistoryItem is a separate call.
            MyBase.Channel.RemoveAnthropometricContact(ID)
        End Sub
        
        ''' <summary>
        ''' The contact is ByRef here, so the caller's variable is replaced by the object in the
        ''' reply. Keep working with that variable rather than with any earlier reference to the
        ''' same contact.
        ''' </summary>
        Public Function AddOrUpdateWomanAnthropometricContact(ByRef WomanAnthroprometricContact As Crossroads.Model.WomanAnthropometricContact, ByRef ScannedDocumentIDs As System.Collections.Generic.List(Of Integer)) As Integer Implements CertificationDataService.ICertificationDataService.AddOrUpdateWomanAnthropometricContact
            Return MyBase.Channel.AddOrUpdateWomanAnthropometricContact(WomanAnthroprometricContact, ScannedDocumentIDs)
        End Function
        
        ''' <summary>
        ''' The weight is in grams, not kilograms or pounds. For example, 65.5 kg is sent as 65500
        ''' and 150 lb as roughly 68039.
        ''' </summary>
        Public Sub UpdateWomanAnthropometricContactWeight(ByVal AnthropometricContactID As Integer, ByVal TotalWeightInGrams As Decimal) Implements CertificationDataService.ICertificationDataService.UpdateWomanAnthropometricContactWeight
            MyBase.Channel.UpdateWomanAnthropometricContactWeight(AnthropometricContactID, TotalWeightInGrams)
        End Sub
        
        Public Sub DeleteAnthropometricContactHistoryItem(ByVal ID As Integer) Implements CertificationDataService.ICertificationDataService.DeleteAnthropometricContactHistoryItem
            ' Sub with only the ID; failure shows only as an exception.
            MyBase.Channel.DeleteAnthropometricContactHistoryItem(ID)
        End Sub
        
        Public Function GetPregnancyByWomanIdAndMeasurementDate(ByVal WomanID As Integer, ByVal MeasurementDate As Date) As Crossroads.Model.Pregnancy Implements CertificationDataService.ICertificationDataService.GetPregnancyByWomanIdAndMeasurementDate
            ' MeasurementDate goes with its time of day, and the service chooses which pregnancy
            ' it falls under.
            Return MyBase.Channel.GetPregnancyByWomanIdAndMeasurementDate(WomanID, MeasurementDate)
        End Function
        
        ''' <summary>
        ''' Returns the complete table, with no parameters to narrow it. The matching LatestUpdate
        ''' call lets a caller avoid fetching it when nothing has changed.
        ''' </summary>
        Public Function GetWeightToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WeightToAge) Implements CertificationDataService.ICertificationDataService.GetWeightToAgeStatistics
            Return MyBase.Channel.GetWeightToAgeStatistics
        End Function
        
        Public Function GetWHOWeightToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WHOWeightToAge) Implements CertificationDataService.ICertificationDataService.GetWHOWeightToAgeStatistics
            ' Whole WHO weight-to-age table, dated by GetWHOWeightToAgeStatisticsLatestUpdate.
            Return MyBase.Channel.GetWHOWeightToAgeStatistics
        End Function
        
        Public Function GetWeightToGestationStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WeightToGestation) Implements CertificationDataService.ICertificationDataService.GetWeightToGestationStatistics
            ' Whole table, dated by GetWeightToGestationStatisticsLatestUpdate.
            Return MyBase.Channel.GetWeightToGestationStatistics
        End Function
        
        Public Function GetLengthToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.LengthToAge) Implements CertificationDataService.ICertificationDataService.GetLengthToAgeStatistics
            ' Whole table, dated by GetLengthToAgeStatisticsLatestUpdate.
            Return MyBase.Channel.GetLengthToAgeStatistics
        End Function
        
        Public Function GetWHOLengthToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WHOLengthToAge) Implements CertificationDataService.ICertificationDataService.GetWHOLengthToAgeStatistics
            ' Whole WHO table, dated by GetWHOLengthToAgeStatisticsLatestUpdate.
            Return MyBase.Channel.GetWHOLengthToAgeStatistics
        End Function
        
        Public Function GetStatureToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.StatureToAge) Implements CertificationDataService.ICertificationDataService.GetStatureToAgeStatistics
            ' Whole table, dated by GetStatureToAgeStatisticsLatestUpdate.
            Return MyBase.Channel.GetStatureToAgeStatistics
        End Function
        
        Public Function GetWeightToStatureStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WeightToStature) Implements CertificationDataService.ICertificationDataService.GetWeightToStatureStatistics
            ' Whole table, dated by GetWeightToStatureStatisticsLatestUpdate.
            Return MyBase.Channel.GetWeightToStatureStatistics
        End Function
        
        Public Function GetWeightToLengthStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WeightToLength) Implements CertificationDataService.ICertificationDataService.GetWeightToLengthStatistics
            ' Whole table, dated by GetWeightToLengthStatisticsLatestUpdate.
            Return MyBase.Channel.GetWeightToLengthStatistics
        End Function
        
        Public Function GetWHOWeightToLengthStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WHOWeightToLength) Implements CertificationDataService.ICertificationDataService.GetWHOWeightToLengthStatistics
            ' Whole WHO table, dated by GetWHOWeightToLengthStatisticsLatestUpdate.
            Return MyBase.Channel.GetWHOWeightToLengthStatistics
        End Function
        
        Public Function GetHCToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.HCToAge) Implements CertificationDataService.ICertificationDataService.GetHCToAgeStatistics
            ' Whole table, dated by GetHCToAgeStatisticsLatestUpdate.
            Return MyBase.Channel.GetHCToAgeStatistics
        End Function
        
        Public Function GetWHOHCToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.WHOHCToAge) Implements CertificationDataService.ICertificationDataService.GetWHOHCToAgeStatistics
            ' Whole WHO table, dated by GetWHOHCToAgeStatisticsLatestUpdate.
            Return MyBase.Channel.GetWHOHCToAgeStatistics
        End Function
        
        Public Function GetBMIToAgeStatistics() As System.Collections.Generic.List(Of Crossroads.Model.BMIToAge) Implements CertificationDataService.ICertificationDataService.GetBMIToAgeStatistics
            ' Whole table, dated by GetBMIToAgeStatisticsLatestUpdate.
            Return MyBase.Channel.GetBMIToAgeStatistics
        End Function
        
        ''' <summary>
        ''' Takes a pregnancy outcome ID, not a child ID.
        ''' </summary>
        Public Function GetChild(ByVal PregnancyOutcomeID As Integer) As Crossroads.Model.Child Implements CertificationDataService.ICertificationDataService.GetChild
            Return MyBase.Channel.GetChild(PregnancyOutcomeID)
        End Function
        
        Public Function GetPregnancyOutcomeByID(ByVal PregnancyOutcomeID As Integer) As Crossroads.Model.PregnancyOutcome Implements CertificationDataService.ICertificationDataService.GetPregnancyOutcomeByID
            ' Direct lookup by outcome ID.
            Return MyBase.Channel.GetPregnancyOutcomeByID(PregnancyOutcomeID)
        End Function
        
        Public Function GetPregnancyOutcomesByPregnancyID(ByVal PregnancyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PregnancyOutcome) Implements CertificationDataService.ICertificationDataService.GetPregnancyOutcomesByPregnancyID
            ' Every outcome for one pregnancy, in the order of the reply.
            Return MyBase.Channel.GetPregnancyOutcomesByPregnancyID(PregnancyID)
        End Function
        
        ''' <summary>
        ''' Takes a pregnancy outcome ID, not a pregnancy ID; GetPregnancyByPregnancyID is the
        ''' lookup by pregnancy.
        ''' </summary>
        Public Function GetPregnancy(ByVal PregnancyOutcomeID As Integer) As Crossroads.Model.Pregnancy Implements CertificationDataService.ICertificationDataService.GetPregnancy
            Return MyBase.Channel.GetPregnancy(PregnancyOutcomeID)
        End Function
        
        Public Sub DeletePregnancyFromHistory(ByVal PregnancyID As Integer) Implements CertificationDataService.ICertificationDataService.DeletePregnancyFromHistory
            ' Sub with only the ID. Failure shows only as an exception.
            MyBase.Channel.DeletePregnancyFromHistory(PregnancyID)
        End Sub
        
        ''' <summary>
        ''' Creates and returns a new outcome. UpdatePregnancyOutcome returns nothing, and
        ''' SavePregnancyOutcome returns only an Integer.
        ''' </summary>
        Public Function CreatePregnancyOutcome(ByVal PregnancyBirthResultID As Integer, ByVal ChildID As Integer) As Crossroads.Model.PregnancyOutcome Implements CertificationDataService.ICertificationDataService.CreatePregnancyOutcome
            Return MyBase.Channel.CreatePregnancyOutcome(PregnancyBirthResultID, ChildID)
        End Function
        
        Public Sub UpdatePregnancyOutcome(ByVal PregnancyOutcome As Crossroads.Model.PregnancyOutcome) Implements CertificationDataService.ICertificationDataService.UpdatePregnancyOutcome
            ' Sub; the outcome is ByVal, so nothing the service changes reaches the caller.
            MyBase.Channel.UpdatePregnancyOutcome(PregnancyOutcome)
        End Sub
        
        Public Function SavePregnancyOutcome(ByVal PregnancyOutcome As Crossroads.Model.PregnancyOutcome) As Integer Implements CertificationDataService.ICertificationDataService.SavePregnancyOutcome
            ' The outcome is ByVal and only an Integer returns, unlike CreatePregnancyOutcome,
            ' which returns the object.
            Return MyBase.Channel.SavePregnancyOutcome(PregnancyOutcome)
        End Function
        
        ''' <summary>
        ''' The returned Date is the one the service ends up storing. It can differ from LatestEDD,
        ''' so use the result rather than the argument.
        ''' </summary>
        Public Function UpdatePregnancyEDD(ByVal ParticipantId As Integer, ByVal LatestEDD As Date) As Date Implements CertificationDataService.ICertificationDataService.UpdatePregnancyEDD
            Return MyBase.Channel.UpdatePregnancyEDD(ParticipantId, LatestEDD)
        End Function
        
        Public Function GetUpdateDataItemAuditByID(ByVal ID As Integer) As Crossroads.Model.UpdateDataItemAudit Implements CertificationDataService.ICertificationDataService.GetUpdateDataItemAuditByID
            ' Direct lookup by audit ID.
            Return MyBase.Channel.GetUpdateDataItemAuditByID(ID)
        End Function
        
        Public Function GetUpdateDataItemAuditsByIndividualID(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.UpdateDataItemAudit) Implements CertificationDataService.ICertificationDataService.GetUpdateDataItemAuditsByIndividualID
            ' Every audit for the individual, in the order of the reply.
            Return MyBase.Channel.GetUpdateDataItemAuditsByIndividualID(IndividualID)
        End Function
        
        ''' <summary>
        ''' The request and response types are declared in this proxy namespace, unlike the other
        ''' members, which use the shared Crossroads.Model types.
        ''' </summary>
        Public Function UpdateDataItem(ByVal Request As CertificationDataService.UpdateDataItemRequest) As CertificationDataService.UpdateDataItemResponse Implements CertificationDataService.ICertificationDataService.UpdateDataItem
            Return MyBase.Channel.UpdateDataItem(Request)
        End Function
    End Class
End Namespace
