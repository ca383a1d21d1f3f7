' Exposes the appointment data service to the rest of the program through the
' IAppointmentDataService interface by delegating every member to one generated WCF client held in
' m_Svc. The constructor calls CreateServiceClient, which builds the client from a named binding
' configuration, redirects its endpoint and lifts the object-graph limit when WrapperHelper
' reports offline mode, and swaps in credentials supplied by the base class. Each public member
' first checks whether the client's channel has faulted and, if so, rebuilds the client, then
' passes its arguments to the same-named client operation and returns that result. Exceptions
' propagate to the caller, and a call that faults the channel is not retried; the next call sees
' the Faulted state and gets a fresh client.
Imports System.ServiceModel
Imports Crossroads.Model

Namespace Crossroads.ProxyService

    ''' <summary>
    ''' Implements the interface purely by forwarding: besides the one client it keeps no data, so
    ''' every rule about inputs, results and persistence lives in the remote service, not here.
    ''' DataServiceBase supplies GetClientCredentials, which is used while the client is built.
    ''' </summary>
    Public Class AppointmentDataServiceWrapper
        Inherits DataServiceBase
        Implements IAppointmentDataService

        ''' <summary>
        ''' The single live client shared by every member. CreateServiceClient replaces it in place,
        ''' so after a rebuild every later call goes through the new instance. It is Nothing only
        ''' before the first CreateServiceClient run, and the constructor makes that run happen
        ''' before any interface member can be called.
        ''' </summary>
        Private m_Svc As AppointmentDataService.AppointmentDataServiceClient

        ''' <summary>
        ''' Builds and configures a fresh client and stores it in m_Svc; called once from the
        ''' constructor and again by any member that finds the channel Faulted. The order matters:
        ''' the old client is aborted, the new one created, endpoint and serializer settings
        ''' adjusted and credentials swapped, all before any operation opens the new channel,
        ''' because WCF rejects behavior changes once the channel factory has opened.
        ''' </summary>
        Private Sub CreateServiceClient()
            'Release the previous client before replacing it
            If m_Svc IsNot Nothing Then m_Svc.Abort()
            'Create the service wrapper
            m_Svc = New AppointmentDataService.AppointmentDataServiceClient("WSHttpBinding_IAppointmentDataService")

            ' Only in offline mode are the address and the serializer limits changed; otherwise
            ' the address and limits from configuration stay in effect.
            If WrapperHelper.IsOffline Then
                'Alter the endpoint and throttling when running locally
                m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "Appointment", True))

                ' Walks every operation in the contract so the limit applies to each call made
                ' through this client, not just one.
                For Each operation As System.ServiceModel.Description.OperationDescription In m_Svc.Endpoint.Contract.Operations
                    ' Find returns Nothing when an operation has no DataContractSerializer
                    ' behavior attached, which is why the next line checks before setting the
                    ' limit.
                    Dim DataContractSerializerOperationBehavior As System.ServiceModel.Description.DataContractSerializerOperationBehavior = operation.Behaviors.Find(Of System.ServiceModel.Description.DataContractSerializerOperationBehavior)()
                    If Not DataContractSerializerOperationBehavior Is Nothing Then
                        ' Integer.MaxValue removes the cap on how many objects one message may
                        ' serialize or deserialize, so large result graphs do not fail with a
                        ' quota error in offline mode.
                        DataContractSerializerOperationBehavior.MaxItemsInObjectGraph = Integer.MaxValue
                    End If
                Next
            End If

            'Load the credentials
            Dim creds As System.ServiceModel.Description.ClientCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of System.ServiceModel.Description.ClientCredentials)()
            ' The ClientCredentials behavior created from configuration is removed first because
            ' the behavior collection is keyed by type and would throw on a second
            ' ClientCredentials being added.
            m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(creds)
            ' The replacement comes from the base class helper, with the argument shown. Because
            ' it is attached to the channel factory's endpoint before any call, it governs every
            ' request this client sends.
            m_Svc.ChannelFactory.Endpoint.Behaviors.Add(GetClientCredentials(True))

        End Sub

        ''' <summary>
        ''' Creating the wrapper builds a configured client immediately, so the first interface call
        ''' already finds a usable m_Svc.
        ''' </summary>
        Public Sub New()
            ' Base construction runs first, so members inherited from DataServiceBase are
            ' initialized before CreateServiceClient calls GetClientCredentials.
            MyBase.New()
            CreateServiceClient()
        End Sub

        Public Function GetAppointmentTypeByID(ByVal AppointmentTypeID As Integer) As AppointmentType Implements Crossroads.Model.IAppointmentDataService.GetAppointmentTypeByID
            ' Faulted-channel guard repeated in every member: if an earlier call left the channel
            ' Faulted, the whole client is rebuilt before use. Example: call A hits a
            ' communication error and faults the channel, so A's caller gets the exception; call B
            ' then sees Faulted, rebuilds, and runs against the new client. Any other state,
            ' including Closed, leaves the existing client in place.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Forwards the ID and returns the proxy's object as is; nothing is cached, so each
            ' call is a round trip.
            Return m_Svc.GetAppointmentTypeByID(AppointmentTypeID)
        End Function

        ''' <summary>
        ''' Passes the clinic ID through; the list returned is whatever the service sends, and this
        ''' wrapper never substitutes an empty list for Nothing.
        ''' </summary>
        Public Function GetAllAppointmentTypes(ByVal ClinicID As Integer) As List(Of AppointmentType) Implements Crossroads.Model.IAppointmentDataService.GetAllAppointmentTypes
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllAppointmentTypes(ClinicID)
        End Function

        ''' <summary>
        ''' Returns the Date straight from the proxy, with no local adjustment of time zone or kind
        ''' before callers compare it.
        ''' </summary>
        Public Function GetAllAppointmentTypesLatestUpdate(ByVal ClinicID As Integer) As Date Implements Crossroads.Model.IAppointmentDataService.GetAllAppointmentTypesLatestUpdate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllAppointmentTypesLatestUpdate(ClinicID)
        End Function

        ''' <summary>
        ''' Both the clinic ID and the name go through unchanged, including a Nothing or empty name;
        ''' any matching on the name happens remotely.
        ''' </summary>
        Public Function GetAppointmentTypes(ClinicID As Integer, Name As String) As List(Of AppointmentType) Implements IAppointmentDataService.GetAppointmentTypes
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAppointmentTypes(ClinicID, Name)
        End Function
        ''' <summary>
        ''' Forwards only the clinic ID; any filtering of the list is done by the service, not in
        ''' this class.
        ''' </summary>
        Public Function GetActiveAppointmentTypes(ClinicID As Integer) As List(Of AppointmentType) Implements IAppointmentDataService.GetActiveAppointmentTypes
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetActiveAppointmentTypes(ClinicID)
        End Function
        ''' <summary>
        ''' Forwards the clinic ID; the list comes back without local sorting or filtering.
        ''' </summary>
        Public Function GetSubTypeAppointmentTypes(ClinicID As Integer) As List(Of AppointmentType) Implements IAppointmentDataService.GetSubTypeAppointmentTypes
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetSubTypeAppointmentTypes(ClinicID)
        End Function

        ''' <summary>
        ''' Sends the whole object and returns the object the service sends back. That result is a
        ''' separately deserialized instance, not the argument, so callers must use the returned
        ''' value to see what the service stored.
        ''' </summary>
        Public Function SaveOrUpdateAppointmentType(ByVal AppointmentType As AppointmentType) As AppointmentType Implements Crossroads.Model.IAppointmentDataService.SaveOrUpdateAppointmentType
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.SaveOrUpdateAppointmentType(AppointmentType)
        End Function

        ''' <summary>
        ''' The ID and the list of related IDs go out in one request, and the Boolean result is
        ''' returned unchanged.
        ''' </summary>
        Public Function DeleteAppointmentType(ByVal AppointmentTypeID As Integer, ByVal AppointmentTypeWicCategoryIDs As List(Of Integer)) As Boolean Implements Crossroads.Model.IAppointmentDataService.DeleteAppointmentType
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.DeleteAppointmentType(AppointmentTypeID, AppointmentTypeWicCategoryIDs)
        End Function

        ''' <summary>
        ''' The Boolean comes from a single remote call; nothing is checked locally.
        ''' </summary>
        Public Function AppointmentTypeIsUsedInMasterCalenderOrSlotTemplate(AppointmentTypeID As Integer) As Boolean Implements IAppointmentDataService.AppointmentTypeIsUsedInMasterCalenderOrSlotTemplate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.AppointmentTypeIsUsedInMasterCalenderOrSlotTemplate(AppointmentTypeID)
        End Function

        ''' <summary>
        ''' The dictionary is serialized as sent, so all its key/value pairs reach the service
        ''' together in one request; an empty dictionary is still sent.
        ''' </summary>
        Public Function SaveAppointmentTypeDisplayOrder(ByVal DisplayOrderChangeIDs As Dictionary(Of Integer, Integer)) As Boolean Implements Crossroads.Model.IAppointmentDataService.SaveAppointmentTypeDisplayOrder
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.SaveAppointmentTypeDisplayOrder(DisplayOrderChangeIDs)
        End Function

        ''' <summary>
        ''' Returns the Tuple of a date and a string exactly as the proxy produces it; Tuple is
        ''' immutable, so callers read Item1 and Item2 directly.
        ''' </summary>
        Public Function GetAppointmentTypeAuditDetails(ByVal AppointmentTypeID As Integer) As System.Tuple(Of Date, String) Implements Crossroads.Model.IAppointmentDataService.GetAppointmentTypeAuditDetails
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAppointmentTypeAuditDetails(AppointmentTypeID)
        End Function

        'Telehealth Appointment Types for mapping 
        Public Function GetTelehealthAppointmentTypes() As List(Of ctApptType) Implements Crossroads.Model.IAppointmentDataService.GetTelehealthAppointmentTypes
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Takes no arguments, so the service returns the full list on every call.
            Return m_Svc.GetTelehealthAppointmentTypes()
        End Function

        'Telehealth appointment requests
        Public Function GetNewTelehealthAppointmentRequestList(ClinicIDs As List(Of Integer)) As List(Of TelehealthApptRequest) Implements Crossroads.Model.IAppointmentDataService.GetNewTelehealthAppointmentRequestList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' The list of clinic IDs is sent as one argument, so several clinics are covered in a
            ' single round trip.
            Return m_Svc.GetNewTelehealthAppointmentRequestList(ClinicIDs)
        End Function
        'Time Frame 
        Public Function GetAppointmentTimeFrameList() As List(Of ctApptRequestedTimeFrame) Implements IAppointmentDataService.GetAppointmentTimeFrameList

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Takes no arguments; the list is fetched from the service each time.
            Return m_Svc.GetAppointmentTimeFrameList()
        End Function
        'AppointmentSlotTemplates 
        Public Function GetAllResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetAllResourceBasedAppointmentSlotTemplateList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Forwards the clinic ID only; the template list is passed through untouched.
            Return m_Svc.GetAllResourceBasedAppointmentSlotTemplateList(ClinicID)
        End Function

        ''' <summary>
        ''' Three filters go to the service in one call: clinic, duration type ID and the
        ''' active-only flag.
        ''' </summary>
        Public Function GetResourceBasedAppointmentSlotTemplateList(ClinicID As Integer, AppointmentTemplateDurationTypeID As Integer, IsActiveOnly As Boolean) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetResourceBasedAppointmentSlotTemplateList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetResourceBasedAppointmentSlotTemplateList(ClinicID, AppointmentTemplateDurationTypeID, IsActiveOnly)
        End Function

        ''' <summary>
        ''' Same parameter shape as the resource-based variant above, forwarded to the number-based
        ''' operation.
        ''' </summary>
        Public Function GetNumberBasedAppointmentSlotTemplateList(ClinicID As Integer, AppointmentTemplateDurationTypeID As Integer, IsActiveOnly As Boolean) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetNumberBasedAppointmentSlotTemplateList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetNumberBasedAppointmentSlotTemplateList(ClinicID, AppointmentTemplateDurationTypeID, IsActiveOnly)
        End Function

        ''' <summary>
        ''' Forwards the clinic ID only; unlike the three-argument variants, no duration type or
        ''' active flag is passed.
        ''' </summary>
        Public Function GetActiveResourceBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetActiveResourceBasedAppointmentSlotTemplateList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetActiveResourceBasedAppointmentSlotTemplateList(ClinicID)
        End Function

        ''' <summary>
        ''' Single-argument counterpart of the number-based list call; the clinic ID is the only
        ''' filter sent.
        ''' </summary>
        Public Function GetAllNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetAllNumberBasedAppointmentSlotTemplateList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllNumberBasedAppointmentSlotTemplateList(ClinicID)
        End Function

        ''' <summary>
        ''' Forwards the clinic ID and returns the proxy's list unchanged.
        ''' </summary>
        Public Function GetActiveNumberBasedAppointmentSlotTemplateList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetActiveNumberBasedAppointmentSlotTemplateList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetActiveNumberBasedAppointmentSlotTemplateList(ClinicID)
        End Function

        ''' <summary>
        ''' Template is ByRef and passed straight into the proxy call, so if the proxy also takes it
        ''' ByRef, whatever object it assigns replaces the caller's variable. The Integer result is
        ''' the service's return value.
        ''' </summary>
        Public Function AddOrUpdateAppointmentSlotTemplate(ByRef Template As AppointmentSlotTemplate) As Integer Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateAppointmentSlotTemplate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.AddOrUpdateAppointmentSlotTemplate(Template)
        End Function

        ''' <summary>
        ''' Forwards the ID; if the service finds nothing, whatever it returns, Nothing included,
        ''' reaches the caller unchanged.
        ''' </summary>
        Public Function GetAppointmentSlotTemplate(ByVal AppointmentSlotTemplateID As Integer) As AppointmentSlotTemplate Implements Crossroads.Model.IAppointmentDataService.GetAppointmentSlotTemplate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAppointmentSlotTemplate(AppointmentSlotTemplateID)
        End Function

        ''' <summary>
        ''' The name, template type enum and clinic ID are forwarded; the enum travels as its
        ''' serialized value, and the Boolean answer is computed remotely.
        ''' </summary>
        Public Function CheckIfTemplateNameIsAlreadyExists(Name As String, AppointmentTemplateType As Crossroads.Model.AppointmentModule.TemplateType, ClinicID As Integer) As Boolean Implements Crossroads.Model.IAppointmentDataService.CheckIfTemplateNameIsAlreadyExists
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.CheckIfTemplateNameIsAlreadyExists(Name, AppointmentTemplateType, ClinicID)
        End Function

        ''' <summary>
        ''' Returns the AuditDetails object built by the service; nothing is added or altered
        ''' locally.
        ''' </summary>
        Public Function GetTemplateAuditDetails(TemplateID As Integer, TemplateType As AppointmentModule.TemplateType) As Crossroads.Model.AuditDetails Implements Crossroads.Model.IAppointmentDataService.GetTemplateAuditDetails
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetTemplateAuditDetails(TemplateID, TemplateType)
        End Function

        ''' <summary>
        ''' Forwards the template ID and returns the proxy's list of time slots as is.
        ''' </summary>
        Public Function GetAppointmentSlotTemplateTimeSlots(AppointmentSlotTemplateID As Integer) As List(Of AppointmentSlotTemplateTimeSlot) Implements Crossroads.Model.IAppointmentDataService.GetAppointmentSlotTemplateTimeSlots
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAppointmentSlotTemplateTimeSlots(AppointmentSlotTemplateID)
        End Function

        ''' <summary>
        ''' Takes a time slot ID, not a template ID, and forwards it unchanged.
        ''' </summary>
        Public Function GetAppointmentSlotTemplateTimeSlotLanguages(AppointmentSlotTemplateTimeSlotID As Integer) As List(Of AppointmentSlotTemplateTimeSlotLanguage) Implements Crossroads.Model.IAppointmentDataService.GetAppointmentSlotTemplateTimeSlotLanguages
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAppointmentSlotTemplateTimeSlotLanguages(AppointmentSlotTemplateTimeSlotID)
        End Function

        ''' <summary>
        ''' Although the result is a list of appointment types, the argument is a template ID; it is
        ''' forwarded without translation.
        ''' </summary>
        Public Function GetAppointmentSlotTemplateTimeSlotAppointmentTypes(AppointmentSlotTemplateID As Integer) As List(Of AppointmentType) Implements Crossroads.Model.IAppointmentDataService.GetAppointmentSlotTemplateTimeSlotAppointmentTypes
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAppointmentSlotTemplateTimeSlotAppointmentTypes(AppointmentSlotTemplateID)
        End Function

        'Appointment staff information
        Public Function GetWICStaffsByClinicID(ByVal ClinicID As Integer) As List(Of WICStaff) Implements Crossroads.Model.IAppointmentDataService.GetWICStaffsByClinicID
            ' Forwards the clinic ID; the staff list is returned as the service produces it.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetWICStaffsByClinicID(ClinicID)
        End Function

        ''' <summary>
        ''' Forwards the clinic ID to a separate operation from the plain staff list above; any
        ''' difference in the results comes from the service.
        ''' </summary>
        Public Function GetFTEAssignedWICStaffByClinicID(ByVal ClinicID As Integer) As List(Of WICStaff) Implements Crossroads.Model.IAppointmentDataService.GetFTEAssignedWICStaffByClinicID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetFTEAssignedWICStaffByClinicID(ClinicID)
        End Function

        ''' <summary>
        ''' Single-record lookup by ID, forwarded unchanged.
        ''' </summary>
        Public Function GetWICStaffByID(ByVal WICStaffID As Integer) As WICStaff Implements Crossroads.Model.IAppointmentDataService.GetWICStaffByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetWICStaffByID(WICStaffID)
        End Function

        ''' <summary>
        ''' Forwards the clinic ID and returns the role list unchanged.
        ''' </summary>
        Public Function GetGenericStaffRolesByClinicID(ByVal ClinicID As Integer) As List(Of GenericStaffRole) Implements Crossroads.Model.IAppointmentDataService.GetGenericStaffRolesByClinicID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetGenericStaffRolesByClinicID(ClinicID)
        End Function

        ''' <summary>
        ''' Single-role lookup by ID; the result is passed back as is.
        ''' </summary>
        Public Function GetGenericStaffRoleByID(ByVal GenericStaffRoleID As Integer) As GenericStaffRole Implements Crossroads.Model.IAppointmentDataService.GetGenericStaffRoleByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetGenericStaffRoleByID(GenericStaffRoleID)
        End Function

        ''' <summary>
        ''' No filter is sent, so the service decides the full extent of the list.
        ''' </summary>
        Public Function GetAllWICStaff() As List(Of WICStaff) Implements IAppointmentDataService.GetAllWICStaff
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllWICStaff()
        End Function

        'Master Calendar Slot
        Public Function AddOrUpdateMasterCalendarSlot(ByRef Slot As MasterCalendarSlot, MasterCalendarData As MasterCalendarDay) As Boolean Implements IAppointmentDataService.AddOrUpdateMasterCalendarSlot
            ' Slot is ByRef and goes straight to the proxy, so a replacement object assigned by
            ' the proxy reaches the caller's variable; the day object travels as an ordinary
            ' argument, and the Boolean result comes from the service.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.AddOrUpdateMasterCalendarSlot(Slot, MasterCalendarData)
        End Function

        'Asset Information
        Public Function GetAssetByID(AssetID As Integer) As Asset Implements IAppointmentDataService.GetAssetByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Forwards the ID and returns the proxy's object.
            Return m_Svc.GetAssetByID(AssetID)
        End Function

        ''' <summary>
        ''' The object is serialized to the service, so changes the service makes to it are not
        ''' reflected in the caller's instance; only the Integer result comes back.
        ''' </summary>
        Public Function SaveAssetDetails(ByVal AssetDetails As Asset) As Integer Implements IAppointmentDataService.SaveAssetDetails
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.SaveAssetDetails(AssetDetails)
        End Function

        ''' <summary>
        ''' The location ID and the location context object are sent together; how the context
        ''' narrows the search is decided remotely.
        ''' </summary>
        Public Function GetAllAssetsByLocationID(LocationID As Integer, LocationContext As LocationContext) As List(Of Asset) Implements IAppointmentDataService.GetAllAssetsByLocationID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllAssetsByLocationID(LocationID, LocationContext)
        End Function

        'Check If End Date Change Would Conflict with a Medical Equipment
        Public Function CheckCanChangeAssetStartDate(LocationID As Integer, LocationContext As LocationContext, AssetID As Integer, NewStartDate As Date) As List(Of AssetEndDateConflictDetails) Implements IAppointmentDataService.CheckCanChangeAssetStartDate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Sends location, context, asset ID and the proposed new date, and returns the list of
            ' conflict details from the service; an empty list and Nothing are both passed through
            ' as received.
            Return m_Svc.CheckCanChangeAssetStartDate(LocationID, LocationContext, AssetID, NewStartDate)
        End Function

        Public Function CheckCanChangeAssetEndDate(LocationID As Integer, LocationContext As LocationContext, AssetID As Integer, NewEndDate As Date) As List(Of AssetEndDateConflictDetails) Implements IAppointmentDataService.CheckCanChangeAssetEndDate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Same shape as the start-date check, but with the proposed end date; the conflict
            ' list comes back unchanged.
            Return m_Svc.CheckCanChangeAssetEndDate(LocationID, LocationContext, AssetID, NewEndDate)
        End Function

        Public Function GetAllAssets() As List(Of Asset) Implements IAppointmentDataService.GetAllAssets
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' No arguments; the whole list is fetched on each call.
            Return m_Svc.GetAllAssets()
        End Function

        'Asset Appointment Template 
        Public Function GetAssetTemplatesListByClinicIDAndDurationType(ByVal ClinicID As Integer, ByVal DurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetAssetTemplatesListByClinicIDAndDurationType
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Clinic, duration type ID and active-only flag are all forwarded in one call.
            Return m_Svc.GetAssetTemplatesListByClinicIDAndDurationType(ClinicID, DurationTypeID, IsActiveOnly)
        End Function

        Public Function GetActiveAssetTemplatesListByClinicID(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetActiveAssetTemplatesListByClinicID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Only the clinic ID is forwarded; the returned list is passed through.
            Return m_Svc.GetActiveAssetTemplatesListByClinicID(ClinicID)
        End Function

        Public Function GetAllAssetTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As List(Of AssetTemplateTimeSlot) Implements Crossroads.Model.IAppointmentDataService.GetAllAssetTemplateTimeSlotsByTemplateID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Forwards the template ID and returns its time slot list as received.
            Return m_Svc.GetAllAssetTemplateTimeSlotsByTemplateID(templateID)
        End Function

        Public Function AddOrUpdateAssetTemplate(ByVal Template As AssetTemplate, ByRef TimeSlotIDs As List(Of Integer)) As Integer Implements IAppointmentDataService.AddOrUpdateAssetTemplate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Template is sent by value; TimeSlotIDs is ByRef, so if the proxy assigns a new list
            ' to it, that list replaces the caller's variable. The Integer result comes from the
            ' service.
            Return m_Svc.AddOrUpdateAssetTemplate(Template, TimeSlotIDs)
        End Function

        Public Function GetAssetTemplateByID(ByVal AssetTemplateID As Integer) As AssetTemplate Implements Crossroads.Model.IAppointmentDataService.GetAssetTemplateByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Single template lookup by ID, forwarded unchanged.
            Return m_Svc.GetAssetTemplateByID(AssetTemplateID)
        End Function

        Public Function GetAllAssetTemplatesList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetAllAssetTemplatesList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Forwards the clinic ID and returns the template list as is.
            Return m_Svc.GetAllAssetTemplatesList(ClinicID)
        End Function

        'Clinic Hours Template 
        Public Function AddOrUpdateClinicHoursTemplate(ByVal template As ClinicHoursTemplate, ByRef timeSlotIDS As List(Of Integer)) As Integer Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateClinicHoursTemplate
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' Template goes by value while the ID list is ByRef and handed straight to the proxy,
            ' so a list the proxy assigns replaces the caller's variable; the Integer result is
            ' passed back.
            Return m_Svc.AddOrUpdateClinicHoursTemplate(template, timeSlotIDS)
        End Function

        Public Function GetClinicHoursTemplateByID(ByVal templateID As Integer) As ClinicHoursTemplate Implements Crossroads.Model.IAppointmentDataService.GetClinicHoursTemplateByID
            ' Forwards the template ID and returns the object from the service.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetClinicHoursTemplateByID(templateID)
        End Function

        Public Function GetClinicHoursTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As List(Of ClinicHoursTemplateTimeSlot) Implements Crossroads.Model.IAppointmentDataService.GetClinicHoursTemplateTimeSlotsByTemplateID
            ' Forwards the template ID and returns the time slot list unchanged.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetClinicHoursTemplateTimeSlotsByTemplateID(templateID)
        End Function

        Public Function GetAllActiveClinicHoursTemplatesList(ByVal clinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetAllActiveClinicHoursTemplatesList
            ' Forwards the clinic ID; the list is returned without further filtering here.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllActiveClinicHoursTemplatesList(clinicID)
        End Function

        Public Function GetAllClinicHoursTemplatesListByDurationType(ClinicID As Integer, AppointmentTemplateDurationTypeID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetAllClinicHoursTemplatesListByDurationType
            ' Clinic ID and duration type ID are forwarded together in one request.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.GetAllClinicHoursTemplatesListByDurationType(ClinicID, AppointmentTemplateDurationTypeID)
        End Function

        'Clinic Default Holidays 
        Public Function AddOrUpdateClinicHolidays(ByVal ClinicID As Integer, ByVal Holidays As List(Of Holiday), ByRef HolidayIDS As List(Of Integer)) As Boolean Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateClinicHolidays
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' The clinic ID and holiday list go by value; HolidayIDS is ByRef and given directly
            ' to the proxy, so an ID list it assigns reaches the caller's variable. The Boolean
            ' result is the service's.
            Return m_Svc.AddOrUpdateClinicHolidays(ClinicID, Holidays, HolidayIDS)
        End Function
        'Clinic Default Hours Of Opreation 
        Public Function AddOrUpdateClinicDefaultHoursOfOperation(ByVal TimeSlots As List(Of ClinicDefaultHoursOfOperation), ByRef TimeSlotIDS As List(Of Integer)) As Boolean Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateClinicDefaultHoursOfOperation
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            ' TimeSlots is sent by value; TimeSlotIDS is ByRef and passed straight through, so a
            ' list the proxy assigns flows back to the caller. The Boolean result is returned
            ' unchanged.
            Return m_Svc.AddOrUpdateClinicDefaultHoursOfOperation(TimeSlots, TimeSlotIDS)
        End Function

        ''' <summary>
        ''' The object is serialized to the service, so only the returned Integer, not the caller's
        ''' instance, reflects what the service did.
        ''' </summary>
        Public Function AddOrUpdateClinicDefaultWorkingDay(ByVal WorkingDay As ClinicDefaultWorkingDay) As Integer Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateClinicDefaultWorkingDay
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            Return m_Svc.AddOrUpdateClinicDefaultWorkingDay(WorkingDay)
        End Function
    ''' <summary>
    ''' Both the clinic ID and the year are forwarded as given; the year is not range-checked here.
    ''' </summary>
    Public Function GetClinicHolidaysByYear(ByVal ClinicID As Integer, ByVal Year As Integer) As List(Of Holiday) Implements Crossroads.Model.IAppointmentDataService.GetClinicHolidaysByYear
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetClinicHolidaysByYear(ClinicID, Year)
    End Function

    ''' <summary>
    ''' Same shape as the clinic variant, with a state ID in place of the clinic ID.
    ''' </summary>
    Public Function GetStateHolidaysByYear(ByVal StateID As Integer, ByVal Year As Integer) As List(Of Holiday) Implements Crossroads.Model.IAppointmentDataService.GetStateHolidaysByYear
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStateHolidaysByYear(StateID, Year)
    End Function

    ''' <summary>
    ''' Same shape again, keyed by a local agency ID and a year.
    ''' </summary>
    Public Function GetLocalAgencyHolidaysByYear(ByVal LocalAgencyID As Integer, ByVal Year As Integer) As List(Of Holiday) Implements Crossroads.Model.IAppointmentDataService.GetLocalAgencyHolidaysByYear
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLocalAgencyHolidaysByYear(LocalAgencyID, Year)
    End Function

    ''' <summary>
    ''' No year is passed, so the service decides which holidays make up the full list.
    ''' </summary>
    Public Function GetAllStateHolidays(ByVal StateID As Integer) As List(Of Holiday) Implements Crossroads.Model.IAppointmentDataService.GetAllStateHolidays
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllStateHolidays(StateID)
    End Function
    ''' <summary>
    ''' Forwards the local agency ID only; no year is sent.
    ''' </summary>
    Public Function GetAllLocalAgencyHolidays(ByVal LocalAgencyID As Integer) As List(Of Holiday) Implements Crossroads.Model.IAppointmentDataService.GetAllLocalAgencyHolidays
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllLocalAgencyHolidays(LocalAgencyID)
    End Function
    ''' <summary>
    ''' Forwards the clinic ID under its misspelled parameter name; the value is passed unchanged.
    ''' </summary>
    Public Function GetAllClinicHolidays(ByVal ClinincID As Integer) As List(Of Holiday) Implements Crossroads.Model.IAppointmentDataService.GetAllClinicHolidays
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllClinicHolidays(ClinincID)
    End Function
    ''' <summary>
    ''' Returns the Date straight from the service; callers can compare it with a stored timestamp
    ''' to decide whether to fetch the full holiday list again.
    ''' </summary>
    Public Function GetAllClinicHolidaysLatestUpdate(ByVal ClinincID As Integer) As Date Implements Crossroads.Model.IAppointmentDataService.GetAllClinicHolidaysLatestUpdate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllClinicHolidaysLatestUpdate(ClinincID)
    End Function

    ''' <summary>
    ''' Forwards the clinic ID and returns the list of default hours as received.
    ''' </summary>
    Public Function GetDefaultClinicWorkingHours(ByVal ClinicID As Integer) As List(Of ClinicDefaultHoursOfOperation) Implements Crossroads.Model.IAppointmentDataService.GetDefaultClinicWorkingHours
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDefaultClinicWorkingHours(ClinicID)
    End Function

    ''' <summary>
    ''' Single-object lookup by clinic ID, forwarded as is.
    ''' </summary>
    Public Function GetClinicDefaultWorkingDay(ByVal ClinicID As Integer) As ClinicDefaultWorkingDay Implements Crossroads.Model.IAppointmentDataService.GetClinicDefaultWorkingDay
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetClinicDefaultWorkingDay(ClinicID)
    End Function

    ''' <summary>
    ''' Forwards the clinic ID to the unfiltered template list operation, as opposed to the
    ''' active-only and duration-type variants above.
    ''' </summary>
    Public Function GetAllClinicHoursTemplatesList(ByVal clinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetAllClinicHoursTemplatesList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllClinicHoursTemplatesList(clinicID)
    End Function

    'Master Calendar Day Clinic Hour
    Public Function GetCurrentYearClinicHoursOfOperation(ByVal ClinicID As Integer) As List(Of ClinicHoursOfOperation) Implements Crossroads.Model.IAppointmentDataService.GetCurrentYearClinicHoursOfOperation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Only the clinic ID is sent, so the current year is decided by the service, not by the
        ' local clock.
        Return m_Svc.GetCurrentYearClinicHoursOfOperation(ClinicID)
    End Function
    'Get Current Year Latest Updated date  
    Public Function GetCurrentYearClinicHoursOfOperationLatestUpdate(ByVal ClinicID As Integer) As Date Implements Crossroads.Model.IAppointmentDataService.GetCurrentYearClinicHoursOfOperationLatestUpdate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns a Date from the service unchanged; the year it covers is determined remotely.
        Return m_Svc.GetCurrentYearClinicHoursOfOperationLatestUpdate(ClinicID)
    End Function

    ''' <summary>
    ''' Clinic ID and both date bounds are forwarded as given; no check here that the start precedes
    ''' the end.
    ''' </summary>
    Public Function GetClinicHoursOfOperation(ClinicID As Integer, StartDate As Date, EndDate As Date) As List(Of ClinicHoursOfOperation) Implements IAppointmentDataService.GetClinicHoursOfOperation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetClinicHoursOfOperation(ClinicID, StartDate, EndDate)
    End Function

    'Staff Event
    Public Function AddOrUpdateStaffEvent(StaffEvent As Model.StaffEvent, ByRef AssetIDS As List(Of Integer), ByRef StaffIDS As List(Of Integer), ByRef StaffEventToRoleIDS As List(Of Integer)) As Integer Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateStaffEvent
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The event object goes by value, while the three ID lists are ByRef and handed straight
        ' to the proxy, so any list the proxy assigns replaces the caller's variable. The Integer
        ' result is the service's.
        Return m_Svc.AddOrUpdateStaffEvent(StaffEvent, AssetIDS, StaffIDS, StaffEventToRoleIDS)
    End Function
    ''' <summary>
    ''' Forwards the ID and returns the event as the service sends it.
    ''' </summary>
    Public Function GetStaffEventByID(ID As Integer) As Model.StaffEvent Implements Crossroads.Model.IAppointmentDataService.GetStaffEventByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStaffEventByID(ID)
    End Function
    ''' <summary>
    ''' Forwards the clinic ID and returns the event list unchanged.
    ''' </summary>
    Public Function GetAllStaffEventsByClinicID(ClinicID As Integer) As List(Of Model.StaffEvent) Implements Crossroads.Model.IAppointmentDataService.GetAllStaffEventsByClinicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllStaffEventsByClinicID(ClinicID)
    End Function

    ''' <summary>
    ''' Event ID, date, time span and the criteria list all go out in one request; the service
    ''' returns its own list, not the input list updated in place.
    ''' </summary>
    Public Function CheckStaffEventResourcesAvailability(StaffEventID As Integer, ScheduledDate As Date, RequiredTime As TimespanBase, InputCriteria As List(Of StaffEventResourceAvailability)) As List(Of StaffEventResourceAvailability) Implements Crossroads.Model.IAppointmentDataService.CheckStaffEventResourcesAvailability
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CheckStaffEventResourcesAvailability(StaffEventID, ScheduledDate, RequiredTime, InputCriteria)
    End Function
    ''' <summary>
    ''' The criteria object is serialized whole and the result list is returned unchanged.
    ''' </summary>
    Public Function GetAvailableWICStaffForStaffEvent(Criteria As StaffEventWICStaffSearchCriteria) As List(Of StaffEventWICStaffSearchResult) Implements Crossroads.Model.IAppointmentDataService.GetAvailableWICStaffForStaffEvent
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAvailableWICStaffForStaffEvent(Criteria)
    End Function
    ''' <summary>
    ''' Forwards the ID and returns the result list from the service.
    ''' </summary>
    Public Function GetWICStaffAccessibleLocations(ID As Integer) As List(Of StaffEventWICStaffSearchResult) Implements Crossroads.Model.IAppointmentDataService.GetWICStaffAccessibleLocations
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWICStaffAccessibleLocations(ID)
    End Function

    ''' <summary>
    ''' The whole list of IDs is sent in one request; the single Boolean covers the batch as the
    ''' service reports it.
    ''' </summary>
    Public Function CancelStaffEvents(StaffEventIDs As List(Of Integer)) As Boolean Implements IAppointmentDataService.CancelStaffEvents
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CancelStaffEvents(StaffEventIDs)
    End Function

    ''' <summary>
    ''' Both IDs are forwarded together and the Boolean answer comes from the service.
    ''' </summary>
    Public Function CancelTrainingEventRegistrationForVendor(StaffEventID As Integer, VendorID As Integer) As Boolean Implements IAppointmentDataService.CancelTrainingEventRegistrationForVendor
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CancelTrainingEventRegistrationForVendor(StaffEventID, VendorID)
    End Function
    'Appointment
    Public Function GetAppointmentByID(ByVal ID As Integer) As Appointment Implements Crossroads.Model.IAppointmentDataService.GetAppointmentByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Single-record lookup by ID, forwarded unchanged.
        Return m_Svc.GetAppointmentByID(ID)
    End Function

    ''' <summary>
    ''' Sends all IDs in one request rather than one call per ID; the order of the result is
    ''' whatever the service returns.
    ''' </summary>
    Public Function GetAppointmentsByIDs(ByVal IDs As List(Of Integer)) As List(Of Appointment) Implements Crossroads.Model.IAppointmentDataService.GetAppointmentsByIDs
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAppointmentsByIDs(IDs)
    End Function

    ''' <summary>
    ''' Both flags are Optional and default to True, so a caller that omits them sends True for
    ''' each. The returned Integer list is the service's answer for the batch.
    ''' </summary>
    Public Function AddOrUpdateAppointments(Appts As List(Of Appointment), Optional MarkAppointmentSlotsAsAvailable As Boolean = True, Optional MarkAssetSlotsAsAvailable As Boolean = True) As List(Of Integer) Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateAppointments
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateAppointments(Appts, MarkAppointmentSlotsAsAvailable, MarkAssetSlotsAsAvailable)
    End Function

    ''' <summary>
    ''' The only Sub here: nothing is returned, so a failure surfaces only as an exception from the
    ''' proxy call.
    ''' </summary>
    Public Sub CheckInWalkInAppointments(appointments As List(Of Appointment)) Implements Crossroads.Model.IAppointmentDataService.CheckInWalkInAppointments
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
            m_Svc.CheckInWalkInAppointments(appointments)
    End Sub

    ''' <summary>
    ''' Takes IList parameters while the proxy takes List, so each one is converted before the call.
    ''' </summary>
    Public Function AddOrUpdateTrainingEvent(ByVal StaffEvent As StaffEvent, ByVal CalendarStaffs As IList(Of StaffEventStaff), ByVal StaffEventVendors As IList(Of StaffEventToVendor), ByVal StaffEventVendorRepresentatives As IList(Of StaffEventToVendorRepresentative), ByVal StaffEventAssets As IList(Of StaffEventAsset)) As StaffEvent Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateTrainingEvent
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' ToList copies each IList into a new List, so changes the proxy makes to those lists
        ' never reach the caller's collections. If any of the four is Nothing, ToList throws
        ' before the request is sent, after the fault check has already run.
        Return m_Svc.AddOrUpdateTrainingEvent(StaffEvent, CalendarStaffs.ToList, StaffEventVendors.ToList, StaffEventVendorRepresentatives.ToList, StaffEventAssets.ToList)
    End Function

    ''' <summary>
    ''' Forwards the event ID and returns the object from the service.
    ''' </summary>
    Public Function GetTrainingEvent(ByVal StaffEventID As Integer) As StaffEvent Implements Crossroads.Model.IAppointmentDataService.GetTrainingEvent
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetTrainingEvent(StaffEventID)
    End Function

    ''' <summary>
    ''' Five ByRef lists are handed straight to the proxy alongside the ID, so lists the proxy
    ''' assigns replace the caller's variables and the event comes back as the return value. Callers
    ''' must pass variables, not expressions, to receive them.
    ''' </summary>
    Public Function GetTrainingEventWithData(ByVal StaffEventID As Integer, ByRef Vendors As List(Of Vendor), ByRef VendorRepresentatives As List(Of VendorRepresentative), ByRef StaffEventToVendors As List(Of StaffEventToVendor), ByRef StaffEventToVendorRepresentatives As List(Of StaffEventToVendorRepresentative), ByRef StaffEventStaffs As List(Of StaffEventStaff)) As StaffEvent Implements Crossroads.Model.IAppointmentDataService.GetTrainingEventWithData
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetTrainingEventWithData(StaffEventID, Vendors, VendorRepresentatives, StaffEventToVendors, StaffEventToVendorRepresentatives, StaffEventStaffs)
    End Function

    'Vendor Objects
    Public Function PopulateVendorToVendorRepresentativesForVendorRepresentative(ByRef VendorRepresentative As VendorRepresentative) As VendorRepresentative Implements Crossroads.Model.IAppointmentDataService.PopulateVendorToVendorRepresentativesForVendorRepresentative
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The object is ByRef and also returned, so a caller can receive the result through both
        ' the variable and the return value, depending on what the proxy assigns.
        Return m_Svc.PopulateVendorToVendorRepresentativesForVendorRepresentative(VendorRepresentative)
    End Function

    'Batch Jobs
    Public Function GetFutureVendorTrainingEventsByVendorID(ByVal VendorID As Integer) As List(Of VendorTrainingEventDisplay) Implements Crossroads.Model.IAppointmentDataService.GetFutureVendorTrainingEventsByVendorID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Forwards the ID and returns the display list unchanged.
        Return m_Svc.GetFutureVendorTrainingEventsByVendorID(VendorID)
    End Function

    ''' <summary>
    ''' The history object is serialized to the service; the Integer result is what comes back, not
    ''' changes to the argument.
    ''' </summary>
    Public Function InsertOrUpdateVendorTrainingEventHistory(VendorTrainingEventHistory As VendorTrainingEventHistory) As Integer Implements Crossroads.Model.IAppointmentDataService.InsertOrUpdateVendorTrainingEventHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.InsertOrUpdateVendorTrainingEventHistory(VendorTrainingEventHistory)
    End Function
    ''' <summary>
    ''' A string ID and an Integer year are forwarded; the String result is returned exactly as
    ''' received, Nothing included.
    ''' </summary>
    Public Function GetVendorTrainingTypeforTIPReport(ByVal VendorWICID As String, ByVal FiscalYear As Integer) As String Implements Crossroads.Model.IAppointmentDataService.GetVendorTrainingTypeforTIPReport
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetVendorTrainingTypeforTIPReport(VendorWICID, FiscalYear)
    End Function
    ''' <summary>
    ''' Forwards the ID; the list of past events is passed through as is.
    ''' </summary>
    Public Function GetPastVendorTrainingEventsByVendorID(ByVal VendorID As Integer) As List(Of StaffEvent) Implements Crossroads.Model.IAppointmentDataService.GetPastVendorTrainingEventsByVendorID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPastVendorTrainingEventsByVendorID(VendorID)
    End Function

    ''' <summary>
    ''' Two ID lists and a flag are forwarded; the flag is passed through and its effect on the
    ''' result is decided remotely.
    ''' </summary>
    Public Function GetFutureOpenVendorTrainingEvents(ByVal VendorIDs As List(Of Integer), ByVal ctTrainingEventTypeIDs As List(Of Integer), ByVal IncludeAdditionalData As Boolean) As List(Of StaffEvent) Implements Crossroads.Model.IAppointmentDataService.GetFutureOpenVendorTrainingEvents
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFutureOpenVendorTrainingEvents(VendorIDs, ctTrainingEventTypeIDs, IncludeAdditionalData)
    End Function

    ''' <summary>
    ''' Four arguments split across lines are forwarded in the same order; the service returns the
    ''' updated event object.
    ''' </summary>
    Public Function InsertOrUpdateStaffEventVendorRepresentatives(StaffEventID As Integer,
                         VendorID As Integer,
                         ctVendorRepresentativeTypeID As Integer,
                         VendorRepresentatives As List(Of VendorRepresentative)) As StaffEvent Implements Crossroads.Model.IAppointmentDataService.InsertOrUpdateStaffEventVendorRepresentatives
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.InsertOrUpdateStaffEventVendorRepresentatives(StaffEventID, VendorID, ctVendorRepresentativeTypeID, VendorRepresentatives)
    End Function

    ''' <summary>
    ''' Forwards the vendor ID, type ID and representative; the returned object, not the argument,
    ''' carries the result.
    ''' </summary>
    Public Function InsertOrUpdateVendorRepresentative(VendorID As Integer,
                         ctVendorRepresentativeTypeID As Integer,
                         VendorRepresentative As VendorRepresentative) As VendorRepresentative Implements Crossroads.Model.IAppointmentDataService.InsertOrUpdateVendorRepresentative
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.InsertOrUpdateVendorRepresentative(VendorID, ctVendorRepresentativeTypeID, VendorRepresentative)
    End Function

    ''' <summary>
    ''' Forwards the event ID and returns the history list unchanged.
    ''' </summary>
    Public Function GetVendorTrainingEventHistoryForEvent(TrainingEventID As Integer) As List(Of VendorTrainingEventHistory) Implements Crossroads.Model.IAppointmentDataService.GetVendorTrainingEventHistoryForEvent
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetVendorTrainingEventHistoryForEvent(TrainingEventID)
    End Function

    ''' <summary>
    ''' Sends the list and returns a separate list deserialized from the service's reply; callers
    ''' should use the returned entries.
    ''' </summary>
    Public Function AddOrUpdateVendorTrainingEventHistories(ByVal VendorTrainingEventHistories As List(Of VendorTrainingEventHistory)) As List(Of VendorTrainingEventHistory) Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateVendorTrainingEventHistories
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateVendorTrainingEventHistories(VendorTrainingEventHistories)
    End Function

    ''' <summary>
    ''' Eight arguments, including the two enums, the date range, the explicit date list and the
    ''' preview flag, are forwarded in order. The returned conflict list is what callers check
    ''' before applying.
    ''' </summary>
    Public Function CheckIfWeCanApplyTemplateOnSelectedDates(ClinicID As Integer, TemplateType As AppointmentModule.TemplateType, TemplateOption As AppointmentModule.AppointmentTemplateDurationType,
                                                             TemplateID As Integer, StartDate As Date, EndDate As Date, ListOfSelectedDates As List(Of Date), IsInPreviewMode As Boolean) As List(Of MasterCalendarConflict) Implements IAppointmentDataService.CheckIfWeCanApplyTemplateOnSelectedDates
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CheckIfWeCanApplyTemplateOnSelectedDates(ClinicID, TemplateType, TemplateOption, TemplateID, StartDate, EndDate, ListOfSelectedDates, IsInPreviewMode)
    End Function

    ''' <summary>
    ''' Same leading arguments as the check above plus the option ID and its data string; the
    ''' Boolean reports the service's outcome.
    ''' </summary>
    Public Function ApplyTemplateOnSelectedDates(ClinicID As Integer, TemplateType As AppointmentModule.TemplateType, TemplateOption As AppointmentModule.AppointmentTemplateDurationType,
                                                 AppointmentAllTemplateApplyOptionID As Integer, ApplyOptionData As String, TemplateID As Integer, StartDate As Date, EndDate As Date,
                                                 ListOfSelectedDates As List(Of Date)) As Boolean Implements IAppointmentDataService.ApplyTemplateOnSelectedDates
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ApplyTemplateOnSelectedDates(ClinicID, TemplateType, TemplateOption, AppointmentAllTemplateApplyOptionID, ApplyOptionData, TemplateID, StartDate, EndDate, ListOfSelectedDates)
    End Function

    ''' <summary>
    ''' Returns a list of tuples pairing each date with its list of hour records, as built by the
    ''' service; no local grouping happens here.
    ''' </summary>
    Public Function GetMasterCalendarDayClinicHoursForSelectedDates(ClinicId As Integer, SelectedDates As List(Of Date)) As List(Of Tuple(Of Date, List(Of MasterCalendarDayClinicHour))) Implements IAppointmentDataService.GetMasterCalendarDayClinicHoursForSelectedDates
      If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetMasterCalendarDayClinicHoursForSelectedDates(ClinicId, SelectedDates)
    End Function

    ''' <summary>
    ''' Single record by ID, forwarded unchanged.
    ''' </summary>
    Public Function GetMasterCalendarDayAssetbyID(ID As Integer) As MasterCalendarDayAsset Implements Crossroads.Model.IAppointmentDataService.GetMasterCalendarDayAssetbyID
             If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetMasterCalendarDayAssetbyID(ID)
    End Function

    ''' <summary>
    ''' Returns date-keyed tuples of asset entries exactly as the service produces them.
    ''' </summary>
    Public Function GetMasterCalendarDayAssetsForSelectedDates(ClinicID As Integer, SelectedDates As List(Of Date)) As List(Of Tuple(Of Date, List(Of MasterCalendarDayAsset))) Implements Crossroads.Model.IAppointmentDataService.GetMasterCalendarDayAssetsForSelectedDates
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetMasterCalendarDayAssetsForSelectedDates(ClinicID, SelectedDates)
    End Function
     
    ''' <summary>
    ''' Adds an asset ID filter to the date-based asset lookup; all three arguments are forwarded in
    ''' order.
    ''' </summary>
    Public Function GetMasterCalendarDayAssetsForSelectedDatesByAssetID(ClinicID As Integer, SelectedDates As List(Of Date), AssetID As Integer) As List(Of Tuple(Of Date, List(Of MasterCalendarDayAsset))) Implements Crossroads.Model.IAppointmentDataService.GetMasterCalendarDayAssetsForSelectedDatesByAssetID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetMasterCalendarDayAssetsForSelectedDatesByAssetID(ClinicID, SelectedDates, AssetID)
    End Function

    ''' <summary>
    ''' Returns a list of tuples pairing each date with its slots, as produced by the service.
    ''' </summary>
    Public Function GetMasterCalendarSlotsForSelectedDates(ClinicID As Integer, SelectedDates As List(Of Date)) As List(Of Tuple(Of Date, List(Of MasterCalendarSlot))) Implements Crossroads.Model.IAppointmentDataService.GetMasterCalendarSlotsForSelectedDates
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetMasterCalendarSlotsForSelectedDates(ClinicID, SelectedDates)
    End Function

    ''' <summary>
    ''' Forwards the clinic ID and returns the list unchanged.
    ''' </summary>
    Public Function GetTemplateApplieds(ClinicID As Integer) As List(Of TemplateApplied) Implements Crossroads.Model.IAppointmentDataService.GetTemplateApplieds
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetTemplateApplieds(ClinicID)
    End Function


    ''' <summary>
    ''' Clinic, duration type and active-only flag go out together.
    ''' </summary>
    Public Function GetNutritionEducationClassTemplatesListByClinicIDAndDurationType(ByVal ClinicID As Integer, ByVal DurationTypeID As Integer, ByVal IsActiveOnly As Boolean) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetNutritionEducationClassTemplatesListByClinicIDAndDurationType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetNutritionEducationClassTemplatesListByClinicIDAndDurationType(ClinicID, DurationTypeID, IsActiveOnly)
    End Function

    ''' <summary>
    ''' Forwards the template ID and returns the slot list as received.
    ''' </summary>
    Public Function GetAllNutritionEducationClassTemplateTimeSlotsByTemplateID(ByVal templateID As Integer) As List(Of NutritionEducationClassTemplateTimeSlot) Implements Crossroads.Model.IAppointmentDataService.GetAllNutritionEducationClassTemplateTimeSlotsByTemplateID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllNutritionEducationClassTemplateTimeSlotsByTemplateID(templateID)
    End Function
    'Nutrition Education Class Template'
    Public Function GetNutritionEducationClassTemplateByID(ByVal NutritionEducationClassTemplateID As Integer) As NutritionEducationClassTemplate Implements Crossroads.Model.IAppointmentDataService.GetNutritionEducationClassTemplateByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Forwards the ID and returns the template object.
        Return m_Svc.GetNutritionEducationClassTemplateByID(NutritionEducationClassTemplateID)
    End Function

    ''' <summary>
    ''' Template is ByRef and passed straight to the proxy, so a replacement object it assigns
    ''' reaches the caller; the Integer comes back as the return value.
    ''' </summary>
    Public Function AddOrUpdateNutritionEducationClassTemplate(ByRef Template As NutritionEducationClassTemplate) As Integer Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateNutritionEducationClassTemplate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateNutritionEducationClassTemplate(Template)
    End Function

    ''' <summary>
    ''' Forwards the clinic ID and returns the list as is.
    ''' </summary>
    Public Function GetActiveNutritionEducationClassTemplatesListByClinicID(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetActiveNutritionEducationClassTemplatesListByClinicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetActiveNutritionEducationClassTemplatesListByClinicID(ClinicID)
    End Function

    ''' <summary>
    ''' Despite its name, this takes no argument; it returns whatever list the service produces.
    ''' </summary>
    Public Function GetNutritionEducationTopicsByClassType() As List(Of NutritionEducationTopic) Implements Crossroads.Model.IAppointmentDataService.GetNutritionEducationTopicsByClassType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetNutritionEducationTopicsByClassType()
    End Function
    ''' <summary>
    ''' The parameter is named TopicID and is forwarded as is; a single topic object comes back.
    ''' </summary>
    Public Function GetNutritionEducationTopicsByClassTypeID(TopicID As Integer) As NutritionEducationTopic Implements Crossroads.Model.IAppointmentDataService.GetNutritionEducationTopicsByClassTypeID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetNutritionEducationTopicsByClassTypeID(TopicID)
    End Function
    ''' <summary>
    ''' Forwards the clinic ID to the unfiltered list operation.
    ''' </summary>
    Public Function GetAllNutritionEducationClassTemplatesList(ByVal ClinicID As Integer) As List(Of AppointmentTemplateListItem) Implements Crossroads.Model.IAppointmentDataService.GetAllNutritionEducationClassTemplatesList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllNutritionEducationClassTemplatesList(ClinicID)
    End Function

    'Appointment Scheduling
    Public Function SearchAppointmentsForAvailability(ByVal SearchFilter As AppointmentAvailabilitySearchCriteria) As List(Of MasterCalendarDay) Implements IAppointmentDataService.SearchAppointmentsForAvailability
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The criteria object is serialized whole; the list of day objects comes back unchanged.
        Return m_Svc.SearchAppointmentsForAvailability(SearchFilter)
    End Function

        ''' <summary>
        ''' Forwards the criteria and the Nth value together; the result list is returned as is.
        ''' </summary>
        Public Function FindNthAppointmentAvailability(ByVal SearchFilter As AppointmentAvailabilitySearchCriteria, ByVal NthAvailabilityValue As Integer) As List(Of Appointment) Implements IAppointmentDataService.FindNthAppointmentAvailability
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.FindNthAppointmentAvailability(SearchFilter, NthAvailabilityValue)
    End Function

    ''' <summary>
    ''' The count and result-set index are forwarded with the criteria; how they page the results is
    ''' decided remotely.
    ''' </summary>
    Public Function FindAppointmentAvailability(ByVal SearchFilter As AppointmentAvailabilitySearchCriteria, ByVal NoOfAvailableAppointmentsToBeReturned As Integer, ByVal ResultsSetIndex As Integer) As List(Of Appointment) Implements IAppointmentDataService.FindAppointmentAvailability
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.FindAppointmentAvailability(SearchFilter, NoOfAvailableAppointmentsToBeReturned, ResultsSetIndex)
    End Function

    ''' <summary>
    ''' Forwards the criteria base object to a separate operation from the default-data call below;
    ''' any difference in content comes from the service.
    ''' </summary>
    Public Function GetDefaultAppointmentDataWithoutScheduledAppointments(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of MasterCalendarDay) Implements IAppointmentDataService.GetDefaultAppointmentDataWithoutScheduledAppointments
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDefaultAppointmentDataWithoutScheduledAppointments(SearchFilter)
    End Function

    ''' <summary>
    ''' Forwards the criteria and returns the day list unchanged.
    ''' </summary>
    Public Function GetDefaultAppointmentData(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of MasterCalendarDay) Implements IAppointmentDataService.GetDefaultAppointmentData
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDefaultAppointmentData(SearchFilter)
    End Function

    ''' <summary>
    ''' Same criteria base type as above; the result is a list of hours records.
    ''' </summary>
    Public Function GetClinicOperatingHours(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of ClinicHoursOfOperation) Implements IAppointmentDataService.GetClinicOperatingHours
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetClinicOperatingHours(SearchFilter)
    End Function

    ''' <summary>
    ''' Takes an explicit list of dates instead of a criteria object; both arguments are forwarded.
    ''' </summary>
    Public Function GetClinicOperatingHoursForSelectedDays(ClinicID As Integer, CalendarDays As List(Of Date)) As List(Of ClinicHoursOfOperation) Implements IAppointmentDataService.GetClinicOperatingHoursForSelectedDays
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetClinicOperatingHoursForSelectedDays(ClinicID, CalendarDays)
    End Function

        ''' <summary>
        ''' Forwards the criteria and returns the day list as received.
        ''' </summary>
        Public Function GetAssetsAvailabilityData(ByVal SearchCriteria As AppointmentSearchCriteriaBase) As List(Of MasterCalendarDay) Implements IAppointmentDataService.GetAssetsAvailabilityData
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAssetsAvailabilityData(SearchCriteria)
      End Function

      'Appointment Lookup
      Public Function ScheduledAppointmentSearch(ByVal SearchCriteria As ScheduledAppointmentSearchCriteria) As List(Of Appointment) Implements IAppointmentDataService.ScheduledAppointmentSearch
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
         ' The criteria object is forwarded and the appointment list returned unchanged.
         Return m_Svc.ScheduledAppointmentSearch(SearchCriteria)
      End Function

      'Past Appointments
      Public Function GetPastAppointments(ByVal SearchCriteria As PastAppointmentSearchCriteria) As List(Of Appointment) Implements IAppointmentDataService.GetPastAppointments
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
         ' Forwards the criteria and returns the list as is.
         Return m_Svc.GetPastAppointments(SearchCriteria)
      End Function

      ''' <summary>
      ''' Forwards the criteria and returns the class list unchanged.
      ''' </summary>
      Public Function GetPastNutritionEducationClasses(ByVal SearchCriteria As PastNutritionEducationClassSearchCriteria) As List(Of NutritionEducationClass) Implements IAppointmentDataService.GetPastNutritionEducationClasses
         If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
         Return m_Svc.GetPastNutritionEducationClasses(SearchCriteria)
      End Function

    ''' <summary>
    ''' The dictionary maps Integer keys to string lists and is serialized with the date range and
    ''' family ID in one request.
    ''' </summary>
    Public Function FindFutureDuplicateAppointments(StartDate As Date, EndDate As Date, FamilyID As Integer, IndividualAppointmentFilter As Dictionary(Of Integer, List(Of String))) As List(Of Appointment) Implements IAppointmentDataService.FindFutureDuplicateAppointments
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.FindFutureDuplicateAppointments(StartDate, EndDate, FamilyID, IndividualAppointmentFilter)
    End Function

    ''' <summary>
    ''' Date range and a list of family IDs go out together; the appointment list comes back
    ''' unchanged.
    ''' </summary>
    Public Function FindFutureFamilyAppointments(StartDate As Date, EndDate As Date, FamilyIDs As List(Of Integer)) As List(Of Appointment) Implements IAppointmentDataService.FindFutureFamilyAppointments
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.FindFutureFamilyAppointments(StartDate, EndDate, FamilyIDs)
    End Function

    ''' <summary>
    ''' Single slot by ID, forwarded unchanged.
    ''' </summary>
    Public Function GetMasterCalendarSlotByID(ID As Integer) As MasterCalendarSlot Implements IAppointmentDataService.GetMasterCalendarSlotByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetMasterCalendarSlotByID(ID)
    End Function

    ''' <summary>
    ''' Returns a three-part Tuple of an Integer, a String and a Boolean exactly as the service
    ''' builds it; nothing here interprets its parts.
    ''' </summary>
    Public Function FindLeastLoadedStaffOrGenricRoleID(CalendarDate As Date, ClinicID As Integer, Time As TimespanBase, AppointmentTypeID As Integer) As Tuple(Of Integer, String, Boolean) Implements IAppointmentDataService.FindLeastLoadedStaffOrGenricRoleID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.FindLeastLoadedStaffOrGenricRoleID(CalendarDate, ClinicID, Time, AppointmentTypeID)
    End Function

    ''' <summary>
    ''' Sends all the IDs in one request and returns the combined list.
    ''' </summary>
    Public Function GetScheduledAppointmentsForIndividuals(IndividualIDs As List(Of Integer)) As List(Of Appointment) Implements IAppointmentDataService.GetScheduledAppointmentsForIndividuals
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetScheduledAppointmentsForIndividuals(IndividualIDs)
    End Function

    ''' <summary>
    ''' Forwards the ID list and returns the class list unchanged.
    ''' </summary>
    Public Function GetScheduledNutritionEducationClassForIndividuals(IndividualIDs As List(Of Integer)) As List(Of Model.NutritionEducationClass) Implements IAppointmentDataService.GetScheduledNutritionEducationClassForIndividuals
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetScheduledNutritionEducationClassForIndividuals(IndividualIDs)
    End Function

    ''' <summary>
    ''' Returns tuples of an Integer, two Dates and an Integer straight from the service; callers
    ''' must rely on the service for the meaning of each part.
    ''' </summary>
    Public Function GetNextPossibleAppointments(ClinicID As Integer, FamilyID As Integer) As List(Of Tuple(Of Integer, Date, Date, Integer)) Implements Crossroads.Model.IAppointmentDataService.GetNextPossibleAppointments
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetNextPossibleAppointments(ClinicID, FamilyID)
    End Function

    ''' <summary>
    ''' Clinic ID and date are forwarded together; the list is returned as is.
    ''' </summary>
    Public Function GetDailyAppointmentSchedule(ClinicID As Integer, ScheduledDate As Date) As List(Of Appointment) Implements IAppointmentDataService.GetDailyAppointmentSchedule
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDailyAppointmentSchedule(ClinicID, ScheduledDate)
    End Function

    ''' <summary>
    ''' Same criteria type as the plain scheduled search, forwarded to a separate operation.
    ''' </summary>
    Public Function ScheduledAppointmentSearchWithFamilyMemberDetails(SearchCriteria As ScheduledAppointmentSearchCriteria) As List(Of Appointment) Implements IAppointmentDataService.ScheduledAppointmentSearchWithFamilyMemberDetails
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ScheduledAppointmentSearchWithFamilyMemberDetails(SearchCriteria)
    End Function

    ''' <summary>
    ''' The whole ID list goes in one request; one Boolean comes back for the batch.
    ''' </summary>
    Public Function IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipants(AppointmentIDs As List(Of Integer)) As Boolean Implements IAppointmentDataService.IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipants
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsAppointmentRescheduleAttemptWithinAllowedLimitForParticipants(AppointmentIDs)
    End Function

    ''' <summary>
    ''' Unlike the reschedule check, this takes a single ID; the Boolean is returned unchanged.
    ''' </summary>
    Public Function IsAppointmentCancellationAttemptWithinAllowedLimitForParticipants(AppointmentID As Integer) As Boolean Implements IAppointmentDataService.IsAppointmentCancellationAttemptWithinAllowedLimitForParticipants
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsAppointmentCancellationAttemptWithinAllowedLimitForParticipants(AppointmentID)
    End Function

    ''' <summary>
    ''' The appointment object is serialized to the service; only the Integer result comes back.
    ''' </summary>
    Public Function GetMasterCalendarSlotIDForNewAppointment(ByVal Appointment As Appointment) As Integer Implements IAppointmentDataService.GetMasterCalendarSlotIDForNewAppointment
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetMasterCalendarSlotIDForNewAppointment(Appointment)
    End Function

    ''' <summary>
    ''' Forwards the individual ID; the Boolean is decided remotely.
    ''' </summary>
    Public Function IsIndividualNeedsNutritionEducationIndividualAppointment(IndividualID As Integer) As Boolean Implements IAppointmentDataService.IsIndividualNeedsNutritionEducationIndividualAppointment
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsIndividualNeedsNutritionEducationIndividualAppointment(IndividualID)
    End Function

    ''' <summary>
    ''' Batch lookup: all slot IDs in one request.
    ''' </summary>
    Public Function GetMasterCalendarSlots(SlotIDs As List(Of Integer)) As List(Of MasterCalendarSlot) Implements IAppointmentDataService.GetMasterCalendarSlots
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetMasterCalendarSlots(SlotIDs)
    End Function

    ''' <summary>
    ''' Slot and day objects are both sent; the service returns the conflicting slots as a new list.
    ''' </summary>
    Public Function GetConflictingMasterCalendarSlots(Slot As MasterCalendarSlot, MasterCalendarData As MasterCalendarDay) As List(Of MasterCalendarSlot) Implements IAppointmentDataService.GetConflictingMasterCalendarSlots
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetConflictingMasterCalendarSlots(Slot, MasterCalendarData)
    End Function

    'AppUsercalendarcriteria 
    Public Function SaveAppUserCalendarCriteriaInformation(ByVal AppUserCalendarCriteria As AppUserCalendarCriteria) As Integer Implements Crossroads.Model.IAppointmentDataService.SaveAppUserCalendarCriteriaInformation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The object is serialized to the service and the Integer result returned.
        Return m_Svc.SaveAppUserCalendarCriteriaInformation(AppUserCalendarCriteria)
    End Function

    ''' <summary>
    ''' Sends the whole detail list in one request; one Integer comes back.
    ''' </summary>
    Public Function SaveAppUserCalendarCriteriaDetail(ByVal AppUserCalendarCriteriaDetails As List(Of AppUserCalendarCriteriaDetail)) As Integer Implements Crossroads.Model.IAppointmentDataService.SaveAppUserCalendarCriteriaDetail
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveAppUserCalendarCriteriaDetail(AppUserCalendarCriteriaDetails)
    End Function

    ''' <summary>
    ''' Forwards the criteria object and returns the Integer from the service.
    ''' </summary>
    Public Function DeleteAppUserCalendarCriteriaDetails(ByVal AppUserCalendarCriteria As AppUserCalendarCriteria) As Integer Implements Crossroads.Model.IAppointmentDataService.DeleteAppUserCalendarCriteriaDetails
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DeleteAppUserCalendarCriteriaDetails(AppUserCalendarCriteria)
    End Function

    ''' <summary>
    ''' The user object and clinic ID are both forwarded; the criteria object is returned unchanged.
    ''' </summary>
    Public Function GetAppUserCalendarCriteria(ByVal AppUser As AppUser, ByVal ClinicID As Integer) As Model.AppUserCalendarCriteria Implements IAppointmentDataService.GetAppUserCalendarCriteria
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAppUserCalendarCriteria(AppUser, ClinicID)
    End Function

    ''' <summary>
    ''' Takes plain IDs rather than objects; the Integer result is returned.
    ''' </summary>
    Public Function DeleteAppUserCalendarCriteriaByAppUserID(ByVal AppUserID As Integer, ByVal ClinicID As Integer) As Integer Implements Crossroads.Model.IAppointmentDataService.DeleteAppUserCalendarCriteriaByAppUserID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DeleteAppUserCalendarCriteriaByAppUserID(AppUserID, ClinicID)
    End Function

    ''' <summary>
    ''' No arguments; the Boolean reports the service's outcome.
    ''' </summary>
    Public Function CleanupMasterCalendarSlots() As Boolean Implements IAppointmentDataService.CleanupMasterCalendarSlots
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CleanupMasterCalendarSlots()
    End Function

    ''' <summary>
    ''' Forwards the criteria object and returns the class list.
    ''' </summary>
    Public Function SearchNutritionEducationClassAvailability(ByVal SearchFilter As NutritionEducationClassSearchCriteria) As List(Of NutritionEducationClass) Implements Crossroads.Model.IAppointmentDataService.SearchNutritionEducationClassAvailability
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SearchNutritionEducationClassAvailability(SearchFilter)
    End Function
    ''' <summary>
    ''' Same criteria type as the search above plus a family ID, forwarded to the online variant.
    ''' </summary>
    Public Function SearchOnlineNutritionEducationClassAvailability(ByVal SearchFilter As NutritionEducationClassSearchCriteria, ByVal _FamilyID As Integer) As List(Of NutritionEducationClass) Implements IAppointmentDataService.SearchOnlineNutritionEducationClassAvailability
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SearchOnlineNutritionEducationClassAvailability(SearchFilter, _FamilyID)
    End Function
    ''' <summary>
    ''' Returns a plain Integer list from the service, unchanged.
    ''' </summary>
    Public Function GetNutritionEducationClassWICCategoryByClassID(ByVal _ClassID As Integer) As List(Of Integer) Implements IAppointmentDataService.GetNutritionEducationClassWICCategoryByClassID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetNutritionEducationClassWICCategoryByClassID(_ClassID)
    End Function

    ''' <summary>
    ''' Takes the shared criteria base type and returns the class list.
    ''' </summary>
    Public Function DefaultNutritionalEducationClassSearch(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of NutritionEducationClass) Implements IAppointmentDataService.DefaultNutritionalEducationClassSearch
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DefaultNutritionalEducationClassSearch(SearchFilter)
    End Function

    ''' <summary>
    ''' Single class by ID, forwarded unchanged.
    ''' </summary>
    Public Function GetNutritionEducationClassByClassID(ByVal _ClassID As Integer) As NutritionEducationClass Implements IAppointmentDataService.GetNutritionEducationClassByClassID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetNutritionEducationClassByClassID(_ClassID)
    End Function
    ''' <summary>
    ''' Two IDs are forwarded and the updated class object is returned by the service.
    ''' </summary>
    Public Function UpdateNutritionEducationClass(NutritionEducationClassID As Integer, ctNutritionEducationClassModeID As Integer) As NutritionEducationClass Implements IAppointmentDataService.UpdateNutritionEducationClass
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateNutritionEducationClass(NutritionEducationClassID, ctNutritionEducationClassModeID)
    End Function


    'Training and staff events
    Public Function DefaultStaffEventSearch(ByVal SearchFilter As AppointmentSearchCriteriaBase) As List(Of StaffEvent) Implements IAppointmentDataService.DefaultStaffEventSearch
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Forwards the criteria base object and returns the event list.
        Return m_Svc.DefaultStaffEventSearch(SearchFilter)
    End Function

    ''' <summary>
    ''' Forwards the vendor-specific criteria type and returns the list unchanged.
    ''' </summary>
    Public Function VendorTrainingAppointmentSearch(ByVal SearchCriteria As ScheduledVendorTrainingEventSearchCriteria) As List(Of StaffEvent) Implements IAppointmentDataService.VendorTrainingAppointmentSearch
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.VendorTrainingAppointmentSearch(SearchCriteria)
    End Function

    ''' <summary>
    ''' Forwards the staff-event criteria type; the result is the service's list.
    ''' </summary>
    Public Function StaffEventSearchByLocation(ByVal SearchFilter As ScheduledStaffEventSearchCriteria) As List(Of StaffEvent) Implements IAppointmentDataService.StaffEventSearchByLocation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.StaffEventSearchByLocation(SearchFilter)
    End Function

    ''' <summary>
    ''' Forwards the staff-training criteria type and returns the list as received.
    ''' </summary>
    Public Function StaffTrainingAppointmentSearch(ByVal SearchCriteria As ScheduledStaffTrainingEventSearchCriteria) As List(Of StaffEvent) Implements IAppointmentDataService.StaffTrainingAppointmentSearch
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.StaffTrainingAppointmentSearch(SearchCriteria)
    End Function

    'Staff Event to Scanned Document
    Public Function AddOrUpdateStaffEventScannedDocument(ByVal ScannedDocument As StaffEventToScannedDocument) As Integer Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateStaffEventScannedDocument
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' The object is serialized to the service; the Integer result comes back.
        Return m_Svc.AddOrUpdateStaffEventScannedDocument(ScannedDocument)
    End Function

    ''' <summary>
    ''' Sends the whole attendee list in one request; one Boolean reports the outcome.
    ''' </summary>
    Public Function SaveOrUpdateNutritionEducationClassAttendee(NutritionEducationClassAttendees As List(Of NutritionEducationClassAttendee)) As Boolean Implements Crossroads.Model.IAppointmentDataService.SaveOrUpdateNutritionEducationClassAttendee
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateNutritionEducationClassAttendee(NutritionEducationClassAttendees)
    End Function

    ''' <summary>
    ''' Single class by ID, forwarded unchanged.
    ''' </summary>
    Public Function GetNutritionEducationClass(ByVal NutritionEducationClassID As Integer) As NutritionEducationClass Implements Crossroads.Model.IAppointmentDataService.GetNutritionEducationClass
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetNutritionEducationClass(NutritionEducationClassID)
    End Function
    ''' <summary>
    ''' The class ID is an Integer? and is handed over as is, so Nothing is sent when the caller has
    ''' no value; the other arguments go with it in one request.
    ''' </summary>
    Public Function CancelNutritionEducationClassForFamily(ByVal FamilyID As Integer, ByVal IndividualIDs As List(Of Integer), ByVal NutritionEducationClassID As Integer?) As Boolean Implements Crossroads.Model.IAppointmentDataService.CancelNutritionEducationClassForFamily
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CancelNutritionEducationClassForFamily(FamilyID, IndividualIDs, NutritionEducationClassID)
    End Function
    ''' <summary>
    ''' Both underscore-prefixed IDs are forwarded; the Integer result is returned unchanged.
    ''' </summary>
    Public Function GetBookedNutritionEducationClassIDForAttendeeByTopicID(_TopicID As Integer, _IndividualID As Integer) As Integer Implements Crossroads.Model.IAppointmentDataService.GetBookedNutritionEducationClassIDForAttendeeByTopicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBookedNutritionEducationClassIDForAttendeeByTopicID(_TopicID, _IndividualID)
    End Function
    ''' <summary>
    ''' Forwards the family ID and returns the service's Boolean.
    ''' </summary>
    Public Function IsNutritionEducationClassScheduledForFamily(ByVal FamilyID As Integer) As Boolean Implements IAppointmentDataService.IsNutritionEducationClassScheduledForFamily
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsNutritionEducationClassScheduledForFamily(FamilyID)
    End Function

    ''' <summary>
    ''' Returns a plain Integer list for the family and clinic pair.
    ''' </summary>
    Public Function NutritionEducationClassScheduledForFamilyClinic(ByVal FamilyID As Integer, ByVal ClinicID As Integer) As List(Of Integer) Implements Crossroads.Model.IAppointmentDataService.NutritionEducationClassScheduledForFamilyClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.NutritionEducationClassScheduledForFamilyClinic(FamilyID, ClinicID)
    End Function

    ''' <summary>
    ''' Sends the family ID and the class ID list together; one Boolean comes back.
    ''' </summary>
    Public Function CancelNutritionEducationClassForFamilyClinic(ByVal FamilyID As Integer, ByVal ClassIDs As List(Of Integer)) As Boolean Implements IAppointmentDataService.CancelNutritionEducationClassForFamilyClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CancelNutritionEducationClassForFamilyClinic(FamilyID, ClassIDs)
    End Function

    ''' <summary>
    ''' Date range and clinic ID list go out in one request; the attendee list is returned.
    ''' </summary>
    Public Function NutritionEducationClassTotalAttendanceByClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of NutritionEducationClassAttendee) Implements Crossroads.Model.IAppointmentDataService.NutritionEducationClassTotalAttendanceByClinicIDList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.NutritionEducationClassTotalAttendanceByClinicIDList(StartDate, EndDate, ClinicIDs)
    End Function

    ''' <summary>
    ''' The print-field list is ByRef and handed straight to the proxy, so a list it assigns reaches
    ''' the caller; the return is a list of appointment pairs as the service builds them.
    ''' </summary>
    Public Function GetFirstAvailabilityForRescheduleAppointmentsInMass(ClinicID As Integer, SelectedDate As Date, UseSameWICStaff As Boolean, AppointmentIDs As List(Of Integer), ByRef RescheduleAppointmentPrintFields As List(Of RescheduleAppointmentPrintField)) As List(Of Tuple(Of Appointment, Appointment)) Implements Crossroads.Model.IAppointmentDataService.GetFirstAvailabilityForRescheduleAppointmentsInMass
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFirstAvailabilityForRescheduleAppointmentsInMass(ClinicID, SelectedDate, UseSameWICStaff, AppointmentIDs, RescheduleAppointmentPrintFields)
    End Function

    ''' <summary>
    ''' Single day by ID, forwarded unchanged.
    ''' </summary>
    Public Function GetMasterCalendarDayByID(ID As Integer) As MasterCalendarDay Implements IAppointmentDataService.GetMasterCalendarDayByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetMasterCalendarDayByID(ID)
    End Function

    ''' <summary>
    ''' Both IDs are forwarded and the Boolean outcome returned.
    ''' </summary>
    Public Function AddOrUpdateCommentThreadIDOnAppointment(AppointmentID As Integer, CommentThreadID As Integer) As Boolean Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateCommentThreadIDOnAppointment
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateCommentThreadIDOnAppointment(AppointmentID, CommentThreadID)
    End Function

    ''' <summary>
    ''' Forwards the clinic ID and returns the list as received.
    ''' </summary>
    Public Function GetPendingList(ClinicId As Integer) As List(Of PendingList) Implements Crossroads.Model.IAppointmentDataService.GetPendingList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPendingList(ClinicId)
    End Function
    ''' <summary>
    ''' The list of entries is serialized whole; the Boolean covers the batch.
    ''' </summary>
    Public Function DeletePendingList(PendingListToDelete As List(Of PendingList)) As Boolean Implements Crossroads.Model.IAppointmentDataService.DeletePendingList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DeletePendingList(PendingListToDelete)
    End Function
    ''' <summary>
    ''' Sends one entry object and returns the service's Boolean.
    ''' </summary>
    Public Function SavePendingListOutofOrderSelection(PendingList As PendingList) As Boolean Implements Crossroads.Model.IAppointmentDataService.SavePendingListOutofOrderSelection
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SavePendingListOutofOrderSelection(PendingList)
    End Function
    ''' <summary>
    ''' Single entry in; the Integer result comes from the service.
    ''' </summary>
    Public Function AddOrUpdateToPendingList(ByVal PendingList As PendingList) As Integer Implements IAppointmentDataService.AddOrUpdateToPendingList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateToPendingList(PendingList)
    End Function

    ''' <summary>
    ''' Batch counterpart of the single add above: the whole list goes in one request and an Integer
    ''' list comes back.
    ''' </summary>
    Public Function AddOrUpdatePendingLists(ByVal PendingLists As List(Of PendingList)) As List(Of Integer) Implements Crossroads.Model.IAppointmentDataService.AddOrUpdatePendingLists
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdatePendingLists(PendingLists)
    End Function

    ''' <summary>
    ''' Lookup by appointment ID, forwarded unchanged.
    ''' </summary>
    Public Function GetPendingListByAppointmentID(ID As Integer) As PendingList Implements Crossroads.Model.IAppointmentDataService.GetPendingListByAppointmentID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPendingListByAppointmentID(ID)
    End Function
    'Communication Template'
    Public Function GetCommunicationTemplateByAppPermissionCode(ByVal AppPermissionCode As Integer) As CommunicationTemplate Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplateByAppPermissionCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Returns a single template; the plural variant below returns a list for the same code.
        Return m_Svc.GetCommunicationTemplateByAppPermissionCode(AppPermissionCode)
    End Function
    ''' <summary>
    ''' Same argument as the single-template call, but the list is returned.
    ''' </summary>
    Public Function GetCommunicationTemplatesByAppPermissionCode(ByVal AppPermissionCode As Integer) As List(Of CommunicationTemplate) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplatesByAppPermissionCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplatesByAppPermissionCode(AppPermissionCode)
    End Function

    ''' <summary>
    ''' Forwards the clinic ID and returns the list.
    ''' </summary>
    Public Function GetCommunicationTypeByClinicID(ByVal ClinicID As Integer) As List(Of CommunicationType) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTypeByClinicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTypeByClinicID(ClinicID)
    End Function
    ''' <summary>
    ''' Same shape as the clinic variant, keyed by local agency ID.
    ''' </summary>
    Public Function GetCommunicationTypeByLocalAgencyID(ByVal LocalAgencyID As Integer) As List(Of CommunicationType) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTypeByLocalAgencyID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTypeByLocalAgencyID(LocalAgencyID)
    End Function
    ''' <summary>
    ''' Same shape again, keyed by state agency ID.
    ''' </summary>
    Public Function GetCommunicationTypeByStateAgencyID(ByVal StateAgencyID As Integer) As List(Of CommunicationType) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTypeByStateAgencyID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTypeByStateAgencyID(StateAgencyID)
    End Function
    ''' <summary>
    ''' Returns a single type object for the appointment type ID.
    ''' </summary>
    Public Function GetCommunicationTypeByAppointmentTypeID(ByVal AppointmentTypeID As Integer) As CommunicationType Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTypeByAppointmentTypeID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTypeByAppointmentTypeID(AppointmentTypeID)
    End Function

    ''' <summary>
    ''' Forwards the type ID and returns the template list.
    ''' </summary>
    Public Function GetCommunicationTemplatesByCommunicationType(CommunicationTypeID As Integer) As List(Of CommunicationTemplate) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplatesByCommunicationType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplatesByCommunicationType(CommunicationTypeID)
    End Function

    ''' <summary>
    ''' Template and content objects are both sent in one request; the Integer result is returned.
    ''' </summary>
    Public Function AddOrUpdateCommunicationTemplate(ByVal _CommunicationTemplate As CommunicationTemplate, ByVal _CommunicationTemplateContent As CommunicationTemplateContent) As Integer Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateCommunicationTemplate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateCommunicationTemplate(_CommunicationTemplate, _CommunicationTemplateContent)
    End Function

    ''' <summary>
    ''' No arguments; the list is fetched on each call.
    ''' </summary>
    Public Function GetAllCommunicationTemplateFields() As List(Of CommunicationTemplateFields) Implements Crossroads.Model.IAppointmentDataService.GetAllCommunicationTemplateFields
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllCommunicationTemplateFields()
    End Function

    ''' <summary>
    ''' No arguments; returns the full list from the service.
    ''' </summary>
    Public Function GetAllCommunicationFunctionalAreas() As List(Of CommunicationFunctionalArea) Implements Crossroads.Model.IAppointmentDataService.GetAllCommunicationFunctionalAreas
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllCommunicationFunctionalAreas()
    End Function

    ''' <summary>
    ''' Despite the plural name, a single object is returned for the ID.
    ''' </summary>
    Public Function GetAllCommunicationFunctionalAreasByFunctionalAreaID(ByVal _CommunicationFunctionalAreaID As Integer) As CommunicationFunctionalArea Implements Crossroads.Model.IAppointmentDataService.GetAllCommunicationFunctionalAreasByFunctionalAreaID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllCommunicationFunctionalAreasByFunctionalAreaID(_CommunicationFunctionalAreaID)
    End Function

    ''' <summary>
    ''' Single type by ID, forwarded unchanged.
    ''' </summary>
    Public Function GetCommunicationTypeByID(CommunicationTypeID As Integer) As CommunicationType Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTypeByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTypeByID(CommunicationTypeID)
    End Function

    ''' <summary>
    ''' The object is serialized to the service; only the Integer comes back.
    ''' </summary>
    Public Function AddOrUpdateCommunicationType(CommunicationType As CommunicationType) As Integer Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateCommunicationType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateCommunicationType(CommunicationType)
    End Function

    ''' <summary>
    ''' Forwards the area ID and returns the mapping list unchanged.
    ''' </summary>
    Public Function GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaID(ByVal _FunctionalAreaID As Integer) As List(Of CommunicationFunctionalAreaToCommunicationTemplateFields) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationFunctionalAreaToCommunicationTemplateFieldsByFunctionalAreaID(_FunctionalAreaID)
    End Function

    ''' <summary>
    ''' No arguments; the list comes back from the service as is.
    ''' </summary>
    Public Function GetAllctNavModule() As List(Of ctNavModule) Implements Crossroads.Model.IAppointmentDataService.GetAllctNavModule
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllctNavModule()
    End Function

    ''' <summary>
    ''' No arguments; the category list is returned unchanged.
    ''' </summary>
    Public Function GetAllctReportCategory() As List(Of ctReportCategory) Implements Crossroads.Model.IAppointmentDataService.GetAllctReportCategory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllctReportCategory()
    End Function

    ''' <summary>
    ''' Forwards the family ID and returns the results list.
    ''' </summary>
    Public Function GetCommunicationResultsByFamilyID(ByVal _FamilyID As Integer) As List(Of CommunicationResults) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationResultsByFamilyID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationResultsByFamilyID(_FamilyID)
    End Function

    ''' <summary>
    ''' Single result by ID, forwarded unchanged.
    ''' </summary>
    Public Function GetCommunicationResultByID(ByVal _CommunicationResultID As Integer) As CommunicationResults Implements Crossroads.Model.IAppointmentDataService.GetCommunicationResultByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationResultByID(_CommunicationResultID)
    End Function


    ''' <summary>
    ''' Queue entry and template are both serialized; the String result is returned exactly as
    ''' received, Nothing included.
    ''' </summary>
    Public Function ManageCommunicationQueueMailMerge(ByVal CommunicationQueue As CommunicationQueue, ByVal CommunicationTemplate As CommunicationTemplate) As String Implements Crossroads.Model.IAppointmentDataService.ManageCommunicationQueueMailMerge
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ManageCommunicationQueueMailMerge(CommunicationQueue, CommunicationTemplate)
    End Function

    ''' <summary>
    ''' No arguments; distinct operation from the all-fields call above, with the list passed
    ''' through.
    ''' </summary>
    Public Function GetCommunicationTemplateFields() As List(Of CommunicationTemplateFields) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplateFields
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplateFields()
    End Function

    ''' <summary>
    ''' Sends the whole object rather than an ID; the Boolean outcome is returned.
    ''' </summary>
    Public Function DeleteCommunicationType(ByVal CommunicationType As CommunicationType) As Boolean Implements Crossroads.Model.IAppointmentDataService.DeleteCommunicationType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DeleteCommunicationType(CommunicationType)
    End Function

    ''' <summary>
    ''' Single queue entry by ID, forwarded unchanged.
    ''' </summary>
    Public Function GetCommunicationQueueByID(ByVal _CommunicationQueueID As Integer) As CommunicationQueue Implements Crossroads.Model.IAppointmentDataService.GetCommunicationQueueByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationQueueByID(_CommunicationQueueID)
    End Function

    ''' <summary>
    ''' Sends the whole entry rather than an ID; the Boolean is the service's answer.
    ''' </summary>
    Public Function DeleteCommunicationQueue(ByVal CommunicationQueue As CommunicationQueue) As Boolean Implements Crossroads.Model.IAppointmentDataService.DeleteCommunicationQueue
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DeleteCommunicationQueue(CommunicationQueue)
    End Function

    ''' <summary>
    ''' Forwards the clinic ID and returns the queue list.
    ''' </summary>
    Public Function GetAllCommunicationQueue(ByVal ClinicID As Integer) As List(Of CommunicationQueue) Implements Crossroads.Model.IAppointmentDataService.GetAllCommunicationQueue
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllCommunicationQueue(ClinicID)
    End Function
     ''' <summary>
     ''' The filter object travels with the clinic ID in one request; filtering is done remotely.
     ''' </summary>
     Public Function GetAllCommunicationQueueFiltered(ByVal ClinicID As Integer,filter As CommunicationQueueFilter) As List(Of CommunicationQueue) Implements Crossroads.Model.IAppointmentDataService.GetAllCommunicationQueueFiltered
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllCommunicationQueueFiltered(ClinicID,filter)
    End Function

    ''' <summary>
    ''' Same shape as the clinic variant, keyed by local agency ID.
    ''' </summary>
    Public Function GetAllCommunicationQueueforLocalAgency(ByVal LocalAgencyID As Integer) As List(Of CommunicationQueue) Implements Crossroads.Model.IAppointmentDataService.GetAllCommunicationQueueforLocalAgency
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllCommunicationQueueforLocalAgency(LocalAgencyID)
    End Function

    ''' <summary>
    ''' Same shape, keyed by state agency ID.
    ''' </summary>
    Public Function GetAllCommunicationQueueforStateAgency(ByVal StateAgencyID As Integer) As List(Of CommunicationQueue) Implements Crossroads.Model.IAppointmentDataService.GetAllCommunicationQueueforStateAgency
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllCommunicationQueueforStateAgency(StateAgencyID)
    End Function

    ''' <summary>
    ''' No arguments; the list is returned unchanged.
    ''' </summary>
    Public Function GetctCommunicationTemplateTypes() As List(Of ctCommunicationTemplateTypes) Implements Crossroads.Model.IAppointmentDataService.GetctCommunicationTemplateTypes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetctCommunicationTemplateTypes()
    End Function

    ''' <summary>
    ''' Single template by ID, forwarded unchanged.
    ''' </summary>
    Public Function GetCommunicationTemplateByID(ByVal _CommunicationTemplateID As Integer) As CommunicationTemplate Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplateByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplateByID(_CommunicationTemplateID)
    End Function

    ''' <summary>
    ''' Both IDs are forwarded and the template list returned.
    ''' </summary>
    Public Function GetCommunicationTemplatesByTemplateEnumID(ByVal _TemplateEnumID As Integer, CommunicationTypeID As Integer) As List(Of CommunicationTemplate) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplatesByTemplateEnumID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplatesByTemplateEnumID(_TemplateEnumID, CommunicationTypeID)
    End Function

    ''' <summary>
    ''' LocalAgencyID and ClinicID are Optional with default 0, so a caller that omits them sends 0
    ''' for each; how the service treats 0 is decided remotely.
    ''' </summary>
    Public Function GetCommunicationTemplatesForStateAgencyByCommunicationType(CommunicationTypeID As Integer, StateAgencyID As Integer, Optional LocalAgencyID As Integer = 0, Optional ClinicID As Integer = 0) As List(Of CommunicationTemplate) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplatesForStateAgencyByCommunicationType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplatesForStateAgencyByCommunicationType(CommunicationTypeID, StateAgencyID, LocalAgencyID, ClinicID)
    End Function

    ''' <summary>
    ''' ClinicID is Optional with default 0, which is what the service receives when the caller
    ''' leaves it out.
    ''' </summary>
    Public Function GetCommunicationTemplatesForLocalAgencyByCommunicationType(CommunicationTypeID As Integer, LocalAgencyID As Integer, Optional ClinicID As Integer = 0) As List(Of CommunicationTemplate) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplatesForLocalAgencyByCommunicationType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplatesForLocalAgencyByCommunicationType(CommunicationTypeID, LocalAgencyID, ClinicID)
    End Function

    ''' <summary>
    ''' Both IDs are required here, unlike the agency variants above.
    ''' </summary>
    Public Function GetCommunicationTemplatesForClinicByCommunicationType(CommunicationTypeID As Integer, ClinicID As Integer) As List(Of CommunicationTemplate) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplatesForClinicByCommunicationType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplatesForClinicByCommunicationType(CommunicationTypeID, ClinicID)
    End Function

    ''' <summary>
    ''' The location context object is serialized with the type ID; the template list is returned.
    ''' </summary>
    Public Function GetCommunicationTemplatesByLocationContext(CommunicationTypeID As Integer, SelectedLocation As LocationContext) As List(Of CommunicationTemplate) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplatesByLocationContext
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplatesByLocationContext(CommunicationTypeID, SelectedLocation)
    End Function

    ''' <summary>
    ''' No arguments; the header list is returned as is.
    ''' </summary>
    Public Function GetCommunicationTemplateFieldHeaders() As List(Of CommunicationTemplateFieldHeader) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplateFieldHeaders
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplateFieldHeaders()
    End Function

    ''' <summary>
    ''' The language ID comes first, then the template ID, matching the proxy's parameter order.
    ''' </summary>
    Public Function GetCommunicationTemplateContentByLanguageID(ByVal _lkLanguageReadID As Integer, ByVal _CommunicationTemplateID As Integer) As CommunicationTemplateContent Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplateContentByLanguageID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplateContentByLanguageID(_lkLanguageReadID, _CommunicationTemplateID)
    End Function

    ''' <summary>
    ''' Forwards the template ID and returns all content entries.
    ''' </summary>
    Public Function GetCommunicationTemplateContentList(ByVal _CommunicationTemplateID As Integer) As List(Of CommunicationTemplateContent) Implements Crossroads.Model.IAppointmentDataService.GetCommunicationTemplateContentList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCommunicationTemplateContentList(_CommunicationTemplateID)
    End Function

    ''' <summary>
    ''' Forwards the appointment ID and returns the service's Boolean.
    ''' </summary>
    Public Function RescheduleCommunicationQueue(ByVal _NewAppointmentID As Integer) As Boolean Implements Crossroads.Model.IAppointmentDataService.RescheduleCommunicationQueue
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.RescheduleCommunicationQueue(_NewAppointmentID)
    End Function

    ''' <summary>
    ''' Sends the queue entry and returns the Boolean outcome.
    ''' </summary>
    Public Function AddOrUpdateToCommunicationQueue(ByVal CommunicationQueue As CommunicationQueue) As Boolean Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateToCommunicationQueue
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateToCommunicationQueue(CommunicationQueue)
    End Function
     ''' <summary>
     ''' Same as the add above plus a String argument forwarded alongside the entry.
     ''' </summary>
     Public Function AddOrUpdateToCommunicationQueueResults(ByVal CommunicationQueue As CommunicationQueue, _flowdoc As String) As Boolean Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateToCommunicationQueueResults
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateToCommunicationQueueResults(CommunicationQueue,_flowdoc)
    End Function

    ''' <summary>
    ''' Sends the attendee list in one request; one Boolean reports the outcome.
    ''' </summary>
    Public Function AddOrUpdateNutritionEducationToCommunicationQueue(ByVal _ClassAttendeesToBeScheduled As List(Of NutritionEducationClassAttendee)) As Boolean Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateNutritionEducationToCommunicationQueue
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateNutritionEducationToCommunicationQueue(_ClassAttendeesToBeScheduled)
    End Function

    ''' <summary>
    ''' Takes an appointment ID rather than a queue object; the Boolean is returned.
    ''' </summary>
    Public Function AddOrUpdateToCommunicationQueueByAppointmentID(ByVal _NewAppointmentID As Integer) As Boolean Implements Crossroads.Model.IAppointmentDataService.AddOrUpdateToCommunicationQueueByAppointmentID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateToCommunicationQueueByAppointmentID(_NewAppointmentID)
    End Function

    ''' <summary>
    ''' Forwards the clinic ID and returns the phone object unchanged.
    ''' </summary>
    Public Function GetClinicPhoneByClinicID(ClinicID As Integer) As Phone Implements Crossroads.Model.IAppointmentDataService.GetClinicPhoneByClinicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetClinicPhoneByClinicID(ClinicID)
    End Function

    ''' <summary>
    ''' The ID list, reason ID and flag go out together; one Boolean covers the batch.
    ''' </summary>
    Public Function CancelAppointment(AppointmentIDs As List(Of Integer), SelectedCancelReasonID As Integer, DeletePendingList As Boolean) As Boolean Implements IAppointmentDataService.CancelAppointment
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CancelAppointment(AppointmentIDs, SelectedCancelReasonID, DeletePendingList)
    End Function

    ''' <summary>
    ''' Ten arguments, including dictionaries, nested lists and tuples with a nullable middle part,
    ''' are forwarded in the same order.
    ''' </summary>
    Public Function ImportingClinicTemplateInformation(SourceClinicID As Integer, DestinationClinicID As Integer, SelectedTemplatedIDs As Dictionary(Of Integer, String),
                                                       SelectedAssetIDs As List(Of Integer), SelectedResourceBasedIDs As Dictionary(Of Integer, List(Of Integer)), SelectedNumberBasedIDs As List(Of Integer),
                                                       SelectedNEClassIDs As List(Of Integer), SelectedMappingAppointmentIDs As List(Of Tuple(Of Integer, Integer?, String)), SelectedSystemDefinedAppointmentTypeIDs As List(Of Integer), SelectedUserDefinedAppointmentTypes As List(Of Integer)) As Boolean Implements Crossroads.Model.IAppointmentDataService.ImportingClinicTemplateInformation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Argument order here must match the proxy's signature exactly; several parameters share
        ' types, so a swap would still compile but send the wrong data.
        Return m_Svc.ImportingClinicTemplateInformation(SourceClinicID, DestinationClinicID, SelectedTemplatedIDs, SelectedAssetIDs, SelectedResourceBasedIDs, SelectedNumberBasedIDs,
                                                        SelectedNEClassIDs, SelectedMappingAppointmentIDs, SelectedSystemDefinedAppointmentTypeIDs, SelectedUserDefinedAppointmentTypes)
    End Function

    ''' <summary>
    ''' The parameter order differs from the import call above: the mapping tuples come last here
    ''' and are forwarded in that order.
    ''' </summary>
    Public Function SaveAppointmentTemplateImport(SourceClinicID As Integer, DestinationClinicID As Integer, SelectedTemplatedIDs As List(Of Integer), SelectedAssetIDs As List(Of Integer), SelectedResourceBasedIDs As List(Of Integer), SelectedNumberBasedIDs As List(Of Integer), SelectedNEClassIDs As List(Of Integer), SelectedSystemDefinedAppointmentTypeIDs As List(Of Integer), SelectedUserDefinedAppointmentTypes As List(Of Integer), SelectedMappingAppointmentIDs As List(Of Tuple(Of Integer, Integer?, String))) As Boolean Implements Crossroads.Model.IAppointmentDataService.SaveAppointmentTemplateImport
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Several arguments share the List(Of Integer) type, so reordering them would still
        ' compile; the order shown matches this wrapper's own parameter list.
        Return m_Svc.SaveAppointmentTemplateImport(SourceClinicID, DestinationClinicID, SelectedTemplatedIDs, SelectedAssetIDs, SelectedResourceBasedIDs, SelectedNumberBasedIDs, SelectedNEClassIDs, SelectedSystemDefinedAppointmentTypeIDs, SelectedUserDefinedAppointmentTypes, SelectedMappingAppointmentIDs)
    End Function

    ''' <summary>
    ''' Both clinic IDs are forwarded; the import list is returned unchanged.
    ''' </summary>
    Public Function GetAppointmentTemplateImport(SourceClinicID As Integer, DestinationClinicID As Integer) As List(Of AppointmentTemplateImport) Implements Crossroads.Model.IAppointmentDataService.GetAppointmentTemplateImport
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAppointmentTemplateImport(SourceClinicID, DestinationClinicID)
    End Function

    ''' <summary>
    ''' Forwards one clinic ID and returns the list as received.
    ''' </summary>
    Public Function GetTemplatesImported(ClinicID As Integer) As List(Of AppointmentTemplateImport) Implements Crossroads.Model.IAppointmentDataService.GetTemplatesImported
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetTemplatesImported(ClinicID)
    End Function


    ''' <summary>
    ''' No arguments; the Boolean reports the service's outcome.
    ''' </summary>
    Public Function EndOfDayCheckoutProcess() As Boolean Implements Crossroads.Model.IAppointmentDataService.EndOfDayCheckoutProcess
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.EndOfDayCheckoutProcess()
    End Function

    ''' <summary>
    ''' Parameterless batch call; only a Boolean comes back, so details of the run stay on the
    ''' service side.
    ''' </summary>
    Public Function ProcessEmailManageCommunicationQueueBatch() As Boolean Implements Crossroads.Model.IAppointmentDataService.ProcessEmailManageCommunicationQueueBatch
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessEmailManageCommunicationQueueBatch()
    End Function

    ''' <summary>
    ''' Parameterless batch call, returning the service's Boolean.
    ''' </summary>
    Public Function ProcessSMSCommunicationBatch() As Boolean Implements Crossroads.Model.IAppointmentDataService.ProcessSMSCommunicationBatch
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessSMSCommunicationBatch()
    End Function


    ''' <summary>
    ''' Parameterless batch call, returning the service's Boolean.
    ''' </summary>
    Public Function ProcessAutoDialerManageCommunicationQueueBatch() As Boolean Implements Crossroads.Model.IAppointmentDataService.ProcessAutoDialerManageCommunicationQueueBatch
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessAutoDialerManageCommunicationQueueBatch()
    End Function

    ''' <summary>
    ''' Parameterless batch call, returning the service's Boolean.
    ''' </summary>
    Public Function ProcessMissedManageCommunicationQueueBatch() As Boolean Implements Crossroads.Model.IAppointmentDataService.ProcessMissedManageCommunicationQueueBatch
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessMissedManageCommunicationQueueBatch()
    End Function
    ''' <summary>
    ''' The parameter is named AppointmentID but holds a list; it is forwarded with the clinic,
    ''' family and time, and an Integer list comes back.
    ''' </summary>
    Public Function CheckInFamilyByAppointmentIDs(ClinicID As Integer, AppointmentID As List(Of Integer), FamilyID As Integer, CheckInTime As Date) As List(Of Integer) Implements Crossroads.Model.IAppointmentDataService.CheckInFamilyByAppointmentIDs
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CheckInFamilyByAppointmentIDs(ClinicID, AppointmentID, FamilyID, CheckInTime)
    End Function

    ''' <summary>
    ''' Sends the clinic, the ID list and the check-out time in one request.
    ''' </summary>
    Public Function CheckOutFamilyByAppointmentIDs(ClinicID As Integer, AppointmentIDs As List(Of Integer), CheckOutTime As Date) As Boolean Implements Crossroads.Model.IAppointmentDataService.CheckOutFamilyByAppointmentIDs
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CheckOutFamilyByAppointmentIDs(ClinicID, AppointmentIDs, CheckOutTime)
    End Function

    ''' <summary>
    ''' Uses a family ID instead of appointment IDs; the time passed is forwarded as given.
    ''' </summary>
    Public Function CheckOutFamilyAppointmentsForToday(ClinicID As Integer, FamilyID As Integer, CheckOutTime As Date) As Boolean Implements Crossroads.Model.IAppointmentDataService.CheckOutFamilyAppointmentsForToday
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CheckOutFamilyAppointmentsForToday(ClinicID, FamilyID, CheckOutTime)
    End Function

    ''' <summary>
    ''' Forwards the ID and returns the timing object unchanged.
    ''' </summary>
    Public Function GetAppointmentTiming(AppointmentID As Integer) As AppointmentTiming Implements IAppointmentDataService.GetAppointmentTiming
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAppointmentTiming(AppointmentID)
    End Function

    ''' <summary>
    ''' All five strings are forwarded in order without local validation; the Boolean comes from the
    ''' service.
    ''' </summary>
    Public Function SendTextCommunication(_flowdocument As String, _phonenumber As String, _fromemailaddress As String, _subject As String, _carrier As String) As Boolean Implements Crossroads.Model.IAppointmentDataService.SendTextCommunication
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SendTextCommunication(_flowdocument, _phonenumber, _fromemailaddress, _subject, _carrier)
    End Function

    ''' <summary>
    ''' The attachment list is Optional and defaults to Nothing, which is what the service receives
    ''' when the caller omits it.
    ''' </summary>
    Public Function SendEmailCommunication(_flowdocument As String, _emailaddress As String, _fromemailaddress As String, _subject As String, Optional _attachments As List(Of AttachmentsList) = Nothing) As Boolean Implements Crossroads.Model.IAppointmentDataService.SendEmailCommunication
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SendEmailCommunication(_flowdocument, _emailaddress, _fromemailaddress, _subject, _attachments)
    End Function
    ''' <summary>
    ''' QueueIDList is Optional with default Nothing, forwarded as such when omitted; the Integer
    ''' result is the service's.
    ''' </summary>
    Public Function AutodialProcess(processStateId As Integer, Optional QueueIDList As List(Of Integer) = Nothing) As Integer Implements Crossroads.Model.IAppointmentDataService.AutodialProcess
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AutodialProcess(processStateId, QueueIDList)
    End Function

    'Mark Unavailability
    Public Function MarkUnavailability(ClinicID As Integer, StartDate As Date, EndDate As Date, Time As TimespanBase, WICStaffIDs As List(Of Integer), GenericStaffIDs As List(Of Integer), NumberOfConcurrentSlots As Integer, AppointmentTypeIDs As List(Of Integer)) As Crossroads.Model.MarkUnAvailabilityResponse Implements Crossroads.Model.IAppointmentDataService.MarkUnavailability
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' Eight arguments, including date range, time span, two staff ID lists and a slot count,
        ' go out in one request; the response object is returned unchanged.
        Return m_Svc.MarkUnavailability(ClinicID, StartDate, EndDate, Time, WICStaffIDs, GenericStaffIDs, NumberOfConcurrentSlots, AppointmentTypeIDs)
    End Function

    'Export Appointments 
    Public Function GetAppointmentsForExport(appointmentExportType As Integer, clinicId As Integer, staffId As Integer?, dateStart As Date, dateEnd As Date) As List(Of AppointmentICSExport) Implements Crossroads.Model.IAppointmentDataService.GetAppointmentsForExport
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        ' staffId is an Integer? and is handed over as is, so Nothing is sent when no staff filter
        ' is given.
        Return m_Svc.GetAppointmentsForExport(appointmentExportType, clinicId, staffId, dateStart, dateEnd)
    End Function

    ''' <summary>
    ''' The user name and both lists are forwarded together; one Boolean reports the outcome.
    ''' </summary>
    Public Function SendAppointmentChangeToPhalcon(userName As String, appointmentIDs As List(Of Integer), appointments As List(Of Appointment)) As Boolean Implements Crossroads.Model.IAppointmentDataService.SendAppointmentChangeToPhalcon
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SendAppointmentChangeToPhalcon(userName, appointmentIDs, appointments)
    End Function

    ''' <summary>
    ''' Forwards the clinic ID list and returns the appointment list.
    ''' </summary>
    Public Function GetUpcomingTelehealthAppointments(ClinicIDs As List(Of Integer)) As List(Of TelehealthAppointment) Implements Crossroads.Model.IAppointmentDataService.GetUpcomingTelehealthAppointments
                        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetUpcomingTelehealthAppointments(ClinicIDs)
    End Function

    ''' <summary>
    ''' The request ID is an Integer? and is forwarded as is, Nothing included.
    ''' </summary>
    Public Function SetTelehealthAppointmentRequestComplete(NewRquestID As Integer?) As Boolean Implements Crossroads.Model.IAppointmentDataService.SetTelehealthAppointmentRequestComplete
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SetTelehealthAppointmentRequestComplete(NewRquestID)
    End Function

    ''' <summary>
    ''' Forwards the clinic IDs and returns the cancel list unchanged.
    ''' </summary>
    Public Function GetCancelTelehealthAppointmentRequestList(ClinicIDs As List(Of Integer)) As List(Of Crossroads.Model.TelehealthApptCancel) Implements Crossroads.Model.IAppointmentDataService.GetCancelTelehealthAppointmentRequestList
                If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCancelTelehealthAppointmentRequestList(ClinicIDs)
    End Function

    ''' <summary>
    ''' Same argument as the cancel list, forwarded to the reschedule operation.
    ''' </summary>
    Public Function GetRescheduleTelehealthAppointmentRequestList(ClinicIDs As List(Of Integer)) As List(Of Crossroads.Model.TelehealthApptRequest) Implements Crossroads.Model.IAppointmentDataService.GetRescheduleTelehealthAppointmentRequestList
                If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRescheduleTelehealthAppointmentRequestList(ClinicIDs)
    End Function

    ''' <summary>
    ''' Forwards the appointment ID and returns the Boolean.
    ''' </summary>
    Public Function UpdateTelehealthAppointmentUpdateStatus(AppointmentID As Integer) As Boolean Implements Crossroads.Model.IAppointmentDataService.UpdateTelehealthAppointmentUpdateStatus
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateTelehealthAppointmentUpdateStatus(AppointmentID)
    End Function

    ''' <summary>
    ''' Parameterless call; the Boolean is the service's outcome.
    ''' </summary>
    Public Function ProcessTelehealthPortalDataCleanup() As Boolean Implements Crossroads.Model.IAppointmentDataService.ProcessTelehealthPortalDataCleanup
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessTelehealthPortalDataCleanup()
    End Function
End Class
End Namespace
