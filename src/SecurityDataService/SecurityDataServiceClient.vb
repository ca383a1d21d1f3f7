' Relays each operation of the ISecurityDataService contract to a remote WCF service, so callers
' can invoke those operations as ordinary methods. The one class derives from ClientBase, which
' builds and opens the channel on the first use of its Channel property. Each operation method
' then passes its arguments, in their declared order and unchanged, to the same-named operation on
' that channel and returns the deserialized reply. No state is kept here beyond what ClientBase
' holds, so any required order of calls is decided by the service. Arguments travel as serialized
' copies, and data comes back only through return values and ByRef parameters.
Imports System.ServiceModel

Namespace SecurityDataService
    
    ''' <summary>
    ''' The debugger steps over these one-line relays instead of stopping inside them, so stepping
    ''' into a call here lands back at the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SecurityDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of SecurityDataService.ISecurityDataService)
        Implements SecurityDataService.ISecurityDataService
        
        ''' <summary>
        ''' Reads the client endpoint for this contract from the application configuration.
        ''' ClientBase throws InvalidOperationException when the configuration declares no endpoint
        ''' for the contract, or more than one, because it cannot choose between them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one named client endpoint from configuration, which is how a caller chooses among
        ''' several endpoints declared for the same contract. A name with no matching entry makes
        ''' construction throw InvalidOperationException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named configuration entry but replaces its
        ''' address with this string. The string must parse as an absolute URI, because it becomes
        ''' an EndpointAddress before the channel is built.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but an EndpointAddress can also carry an endpoint
        ''' identity and address headers, which a plain string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely from code. No client endpoint entry is read, so endpoint
        ''' behaviors declared only in configuration do not apply to an instance made this way.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The reply is rebuilt into a new Dictionary keyed by Integer, with a List(Of Integer) as
        ''' each value. Keys are therefore unique by construction, and the caller owns the resulting
        ''' objects outright.
        ''' </summary>
        Public Function GetAppointmentTypeToNavPageByClinicID(ByVal clinicID As Integer) As System.Collections.Generic.Dictionary(Of Integer, System.Collections.Generic.List(Of Integer)) Implements SecurityDataService.ISecurityDataService.GetAppointmentTypeToNavPageByClinicID
            Return MyBase.Channel.GetAppointmentTypeToNavPageByClinicID(clinicID)
        End Function
        
        ''' <summary>
        ''' Returns plain Integers rather than ClinicRoom objects, unlike GetClinicRoomsByClinicID,
        ''' which takes the same kind of argument. Turning these numbers into full records takes
        ''' further round trips.
        ''' </summary>
        Public Function GetClinicRoomsWithNavigationLinksByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer) Implements SecurityDataService.ISecurityDataService.GetClinicRoomsWithNavigationLinksByClinicID
            Return MyBase.Channel.GetClinicRoomsWithNavigationLinksByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Reads NavPagesByClinicRoom items keyed by one room ID. SaveNavPagesByClinicRoom takes
        ''' the same key and the same element type, so a list read here can be edited and sent back.
        ''' </summary>
        Public Function GetNavPagesByClinicRoom(ByVal clinicRoomID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NavPagesByClinicRoom) Implements SecurityDataService.ISecurityDataService.GetNavPagesByClinicRoom
            Return MyBase.Channel.GetNavPagesByClinicRoom(clinicRoomID)
        End Function
        
        ''' <summary>
        ''' Declared as a Sub, so the service returns no data and the caller learns of failure only
        ''' through an exception. The list goes out serialized, so nothing the service does to it
        ''' appears in the caller's copy.
        ''' </summary>
        Public Sub SaveNavPagesByClinicRoom(ByVal clinicRoomID As Integer, ByVal pages As System.Collections.Generic.List(Of Crossroads.Model.NavPagesByClinicRoom)) Implements SecurityDataService.ISecurityDataService.SaveNavPagesByClinicRoom
            MyBase.Channel.SaveNavPagesByClinicRoom(clinicRoomID, pages)
        End Sub
        
        ''' <summary>
        ''' Returns NavPagesByAppointmentType items. The member that accepts this element type back
        ''' is SaveAppointmentTypesByClinicRoom, just below.
        ''' </summary>
        Public Function GetNavPagesByAppointmentType(ByVal appointmentTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NavPagesByAppointmentType) Implements SecurityDataService.ISecurityDataService.GetNavPagesByAppointmentType
            Return MyBase.Channel.GetNavPagesByAppointmentType(appointmentTypeID)
        End Function
        
        ''' <summary>
        ''' Takes an appointmentTypeID and a List(Of NavPagesByAppointmentType), the same key and
        ''' element type GetNavPagesByAppointmentType works with. No reply data comes back.
        ''' </summary>
        Public Sub SaveAppointmentTypesByClinicRoom(ByVal appointmentTypeID As Integer, ByVal pages As System.Collections.Generic.List(Of Crossroads.Model.NavPagesByAppointmentType)) Implements SecurityDataService.ISecurityDataService.SaveAppointmentTypesByClinicRoom
            MyBase.Channel.SaveAppointmentTypesByClinicRoom(appointmentTypeID, pages)
        End Sub
        
        ''' <summary>
        ''' Sends the changed rooms and a separate list of IDs to delete in one request. The Integer
        ''' list that comes back is a new list built from the reply, not an update of either
        ''' argument, so any IDs the service reports must be read from the result.
        ''' </summary>
        Public Function SaveClinicRooms(ByVal rooms As System.Collections.Generic.List(Of Crossroads.Model.ClinicRoom), ByVal deletedRoomIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements SecurityDataService.ISecurityDataService.SaveClinicRooms
            Return MyBase.Channel.SaveClinicRooms(rooms, deletedRoomIDs)
        End Function
        
        ''' <summary>
        ''' Passes one Integer and gets back LocalAgency objects. An empty list and a failed call
        ''' are distinct outcomes, since a failure arrives as an exception and never as an empty
        ''' result.
        ''' </summary>
        Public Function GetAllLocalAgenciesbyState(ByVal stateAgencyid As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency) Implements SecurityDataService.ISecurityDataService.GetAllLocalAgenciesbyState
            Return MyBase.Channel.GetAllLocalAgenciesbyState(stateAgencyid)
        End Function
        
        ''' <summary>
        ''' Takes no argument, so the caller has no say over which AppUserSetting is returned; the
        ''' service alone decides.
        ''' </summary>
        Public Function GetAppUserSettingsForLoggedInUser() As Crossroads.Model.AppUserSetting Implements SecurityDataService.ISecurityDataService.GetAppUserSettingsForLoggedInUser
            ' VB allows an empty argument list to be omitted, so this line still invokes the
            ' operation and makes a fresh round trip on every call.
            Return MyBase.Channel.GetAppUserSettingsForLoggedInUser
        End Function
        
        ''' <summary>
        ''' The whole list goes in one message, and one Boolean answers for the batch. A False
        ''' result therefore gives no detail about which setting it concerns.
        ''' </summary>
        Public Function AddOrUpdateAppUserSettings(ByVal Settings As System.Collections.Generic.List(Of Crossroads.Model.AppUserSetting)) As Boolean Implements SecurityDataService.ISecurityDataService.AddOrUpdateAppUserSettings
            Return MyBase.Channel.AddOrUpdateAppUserSettings(Settings)
        End Function
        
        ''' <summary>
        ''' Same shape as AddOrUpdateAppUserSettings: a full list out, one Boolean back, with no
        ''' per-item outcome.
        ''' </summary>
        Public Function RemoveAppUserSettings(ByVal Settings As System.Collections.Generic.List(Of Crossroads.Model.AppUserSetting)) As Boolean Implements SecurityDataService.ISecurityDataService.RemoveAppUserSettings
            Return MyBase.Channel.RemoveAppUserSettings(Settings)
        End Function
        
        ''' <summary>
        ''' Each call fetches a new list of ctColorScheme objects from the service. Nothing is
        ''' cached on this side, so repeated calls repeat the request.
        ''' </summary>
        Public Function GetColorSchemes() As System.Collections.Generic.List(Of Crossroads.Model.ctColorScheme) Implements SecurityDataService.ISecurityDataService.GetColorSchemes
            Return MyBase.Channel.GetColorSchemes
        End Function
        
        ''' <summary>
        ''' One Boolean covers the whole list of schemes sent, so a partial outcome cannot be told
        ''' apart here.
        ''' </summary>
        Public Function AddOrUpdateColorScheme(ByVal Schemes As System.Collections.Generic.List(Of Crossroads.Model.ctColorScheme)) As Boolean Implements SecurityDataService.ISecurityDataService.AddOrUpdateColorScheme
            Return MyBase.Channel.AddOrUpdateColorScheme(Schemes)
        End Function
        
        ''' <summary>
        ''' Mirrors AddOrUpdateColorScheme: list in, single Boolean out.
        ''' </summary>
        Public Function RemoveColorSchemes(ByVal Schemes As System.Collections.Generic.List(Of Crossroads.Model.ctColorScheme)) As Boolean Implements SecurityDataService.ISecurityDataService.RemoveColorSchemes
            Return MyBase.Channel.RemoveColorSchemes(Schemes)
        End Function
        
        ''' <summary>
        ''' Returns a String with no parsing or checking on this side, so whatever text the service
        ''' sends reaches the caller as is.
        ''' </summary>
        Public Function GetDatabaseConnectionInfo() As String Implements SecurityDataService.ISecurityDataService.GetDatabaseConnectionInfo
            Return MyBase.Channel.GetDatabaseConnectionInfo
        End Function
        
        ''' <summary>
        ''' IsMailingAddress travels as a plain flag next to the address object. The returned
        ''' LocalAgencyToAddress is a new object from the reply, so any values the service set are
        ''' visible only there, never in the Address argument.
        ''' </summary>
        Public Function UpdateAddress(ByVal LocalAgencyID As Integer, ByVal IsMailingAddress As Boolean, ByVal Address As Crossroads.Model.LocalAgencyToAddress) As Crossroads.Model.LocalAgencyToAddress Implements SecurityDataService.ISecurityDataService.UpdateAddress
            Return MyBase.Channel.UpdateAddress(LocalAgencyID, IsMailingAddress, Address)
        End Function
        
        ''' <summary>
        ''' Returns a list of Integer pairs rather than updated records. Each entry is read through
        ''' Item1 and Item2, and the order of entries relative to HoursOfOperations is set by the
        ''' service, not by this method.
        ''' </summary>
        Public Function InsertOrUpdateLocalAgencyHoursOfOperation(ByVal LocalAgencyID As Integer, ByVal HoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyHoursOfOperation)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer)) Implements SecurityDataService.ISecurityDataService.InsertOrUpdateLocalAgencyHoursOfOperation
            Return MyBase.Channel.InsertOrUpdateLocalAgencyHoursOfOperation(LocalAgencyID, HoursOfOperations)
        End Function
        
        ''' <summary>
        ''' HolidayIDS is ByRef, which WCF treats as in-and-out. The caller's list is sent, and on a
        ''' normal reply the caller's variable is replaced by the list the service returns, so even
        ''' a caller that passed Nothing can end up holding a list. The Boolean is a separate
        ''' result.
        ''' </summary>
        Public Function AddOrUpdateLocalAgencyHolidays(ByVal LocalAgencyID As Integer, ByVal Holidays As System.Collections.Generic.List(Of Crossroads.Model.Holiday), ByRef HolidayIDS As System.Collections.Generic.List(Of Integer)) As Boolean Implements SecurityDataService.ISecurityDataService.AddOrUpdateLocalAgencyHolidays
            Return MyBase.Channel.AddOrUpdateLocalAgencyHolidays(LocalAgencyID, Holidays, HolidayIDS)
        End Function
        
        ''' <summary>
        ''' Shares its exact signature with AddOrUpdateLocalAgencyFaxNumber below: an Integer and a
        ''' Phone in, a LocalAgencyToPhone out. Calling one in place of the other still compiles.
        ''' </summary>
        Public Function AddOrUpdateLocalAgencyTelephone(ByVal LocalAgencyID As Integer, ByVal Telephone As Crossroads.Model.Phone) As Crossroads.Model.LocalAgencyToPhone Implements SecurityDataService.ISecurityDataService.AddOrUpdateLocalAgencyTelephone
            Return MyBase.Channel.AddOrUpdateLocalAgencyTelephone(LocalAgencyID, Telephone)
        End Function
        
        ''' <summary>
        ''' The same argument and return types as AddOrUpdateLocalAgencyTelephone; only the
        ''' operation invoked differs.
        ''' </summary>
        Public Function AddOrUpdateLocalAgencyFaxNumber(ByVal LocalAgencyID As Integer, ByVal Telephone As Crossroads.Model.Phone) As Crossroads.Model.LocalAgencyToPhone Implements SecurityDataService.ISecurityDataService.AddOrUpdateLocalAgencyFaxNumber
            Return MyBase.Channel.AddOrUpdateLocalAgencyFaxNumber(LocalAgencyID, Telephone)
        End Function
        
        ''' <summary>
        ''' TelephoneIDs comes back replaced by the service's list after a normal reply.
        ''' PrimaryTelephoneIndex is sent as a bare Integer, and nothing here checks it against
        ''' Telephones.Count.
        ''' </summary>
        Public Function UpdateLocalAgencyContactTelephones(ByVal LocalAgencyContactPersonID As Integer, ByVal Telephones As System.Collections.Generic.List(Of Crossroads.Model.Phone), ByVal PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateLocalAgencyContactTelephones
            Return MyBase.Channel.UpdateLocalAgencyContactTelephones(LocalAgencyContactPersonID, Telephones, PrimaryTelephoneIndex, TelephoneIDs)
        End Function
        
        ''' <summary>
        ''' The returned LocalAgencyContactPerson is a separate object deserialized from the reply.
        ''' Values the service assigns appear in it, not in Obj.
        ''' </summary>
        Public Function AddOrUpdateContactPerson(ByVal LocalAgencyID As Integer, ByVal Obj As Crossroads.Model.LocalAgencyContactPerson) As Crossroads.Model.LocalAgencyContactPerson Implements SecurityDataService.ISecurityDataService.AddOrUpdateContactPerson
            Return MyBase.Channel.AddOrUpdateContactPerson(LocalAgencyID, Obj)
        End Function
        
        ''' <summary>
        ''' LocalAgencyID, Region and OrganizationID are Nullable(Of Integer). Nothing is serialized
        ''' as a null value, which the service can tell apart from 0. The two String filters can
        ''' likewise be Nothing.
        ''' </summary>
        Public Function GetLocalAgenciesByCriteria(ByVal LocalAgencyName As String, ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal AlternateId As String, ByVal Region As System.Nullable(Of Integer), ByVal OrganizationID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency) Implements SecurityDataService.ISecurityDataService.GetLocalAgenciesByCriteria
            Return MyBase.Channel.GetLocalAgenciesByCriteria(LocalAgencyName, LocalAgencyID, AlternateId, Region, OrganizationID)
        End Function
        
        ''' <summary>
        ''' Takes the ID of a single address link and returns the service's Boolean; no local record
        ''' is touched.
        ''' </summary>
        Public Function DeleteMailingAddress(ByVal LocalAgencyToAddressID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteMailingAddress
            Return MyBase.Channel.DeleteMailingAddress(LocalAgencyToAddressID)
        End Function
        
        ''' <summary>
        ''' Takes the ID of one LocalAgencyToPhone link. The result is the service's Boolean, and
        ''' transport failures surface as exceptions instead.
        ''' </summary>
        Public Function DeleteLocalAgencyToPhone(ByVal LocalAgencyToPhoneID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteLocalAgencyToPhone
            Return MyBase.Channel.DeleteLocalAgencyToPhone(LocalAgencyToPhoneID)
        End Function
        
        ''' <summary>
        ''' Returns one Clinic object for one Integer, whereas GetClinicsByCriteria is the
        ''' list-returning search.
        ''' </summary>
        Public Function GetClinicByID(ByVal ClinicID As Integer) As Crossroads.Model.Clinic Implements SecurityDataService.ISecurityDataService.GetClinicByID
            Return MyBase.Channel.GetClinicByID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Declared to return a List(Of StateAgency) for a single Integer. A caller that wants one
        ''' agency must pick from the list and handle the list being empty.
        ''' </summary>
        Public Function GetStateAgencyByID(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAgency) Implements SecurityDataService.ISecurityDataService.GetStateAgencyByID
            Return MyBase.Channel.GetStateAgencyByID(StateAgencyID)
        End Function
        
        ''' <summary>
        ''' Returns only Integers. Full Clinic objects need a further call such as
        ''' GetClinicsByLocalAgencyIDs or GetClinicByID.
        ''' </summary>
        Public Function GetClinicIDsByState(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Integer) Implements SecurityDataService.ISecurityDataService.GetClinicIDsByState
            Return MyBase.Channel.GetClinicIDsByState(stateAgencyID)
        End Function
        
        ''' <summary>
        ''' The result is a plain Integer, not Nullable, so there is no null to signal a missing
        ''' match. Whatever value the service uses for that case arrives as an ordinary number.
        ''' </summary>
        Public Function GetClinicIDByAlternateId(ByVal AlternateId As String) As Integer Implements SecurityDataService.ISecurityDataService.GetClinicIDByAlternateId
            Return MyBase.Channel.GetClinicIDByAlternateId(AlternateId)
        End Function
        
        ''' <summary>
        ''' A single Integer in and a Boolean out. Because faults throw, a False here always comes
        ''' from a completed call.
        ''' </summary>
        Public Function IsStateFoodInstrument(ByVal stateAgencyID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.IsStateFoodInstrument
            Return MyBase.Channel.IsStateFoodInstrument(stateAgencyID)
        End Function
        
        ''' <summary>
        ''' AsOfDate is a Date, a value type, so it cannot be null. In VB, passing Nothing yields
        ''' Date.MinValue, which is midnight on 1 January of year 1, and that value is what gets
        ''' sent.
        ''' </summary>
        Public Function IsStateFullyEBT(ByVal stateAgencyID As Integer, ByVal AsOfDate As Date) As Boolean Implements SecurityDataService.ISecurityDataService.IsStateFullyEBT
            Return MyBase.Channel.IsStateFullyEBT(stateAgencyID, AsOfDate)
        End Function
        
        ''' <summary>
        ''' Returns one LocalAgency object. GetLocalAgencyByName below fetches the same type by a
        ''' String key instead.
        ''' </summary>
        Public Function GetLocalAgencyByID(ByVal LocalAgencyID As Integer) As Crossroads.Model.LocalAgency Implements SecurityDataService.ISecurityDataService.GetLocalAgencyByID
            Return MyBase.Channel.GetLocalAgencyByID(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Sends the agency ID together with the candidate name. The pairing lets the service
        ''' compare the name against other records, and the Boolean reply is returned untouched.
        ''' </summary>
        Public Function IsLocalAgencyNameDuplicate(ByVal LocalAgencyID As Integer, ByVal LocalAgencyName As String) As Boolean Implements SecurityDataService.ISecurityDataService.IsLocalAgencyNameDuplicate
            Return MyBase.Channel.IsLocalAgencyNameDuplicate(LocalAgencyID, LocalAgencyName)
        End Function
        
        ''' <summary>
        ''' Same ID-plus-value pattern as IsLocalAgencyNameDuplicate, here with a FinanceCode
        ''' String.
        ''' </summary>
        Public Function IsLocalAgencyFinanceCodeDuplicate(ByVal LocalAgencyID As Integer, ByVal FinanceCode As String) As Boolean Implements SecurityDataService.ISecurityDataService.IsLocalAgencyFinanceCodeDuplicate
            Return MyBase.Channel.IsLocalAgencyFinanceCodeDuplicate(LocalAgencyID, FinanceCode)
        End Function
        
        ''' <summary>
        ''' Same ID-plus-value pattern, with AlternateId as the String checked.
        ''' </summary>
        Public Function IsLocalAgencyAlternateIdDuplicate(ByVal LocalAgencyID As Integer, ByVal AlternateId As String) As Boolean Implements SecurityDataService.ISecurityDataService.IsLocalAgencyAlternateIdDuplicate
            Return MyBase.Channel.IsLocalAgencyAlternateIdDuplicate(LocalAgencyID, AlternateId)
        End Function
        
        ''' <summary>
        ''' PhysicalAddress is sent as a single String rather than an address object, so any
        ''' formatting of the address must be done by the caller before the call.
        ''' </summary>
        Public Function IsLocalAgencyPhysicalAddressDuplicate(ByVal LocalAgencyID As Integer, ByVal PhysicalAddress As String) As Boolean Implements SecurityDataService.ISecurityDataService.IsLocalAgencyPhysicalAddressDuplicate
            Return MyBase.Channel.IsLocalAgencyPhysicalAddressDuplicate(LocalAgencyID, PhysicalAddress)
        End Function
        
        ''' <summary>
        ''' ClinicID is Nullable(Of Integer) while the two name filters are Strings. Any of the
        ''' three can be sent empty, and the service decides how the filters combine.
        ''' </summary>
        Public Function GetClinicsByCriteria(ByVal ClinicName As String, ByVal ClinicID As System.Nullable(Of Integer), ByVal AlternateId As String) As System.Collections.Generic.List(Of Crossroads.Model.Clinic) Implements SecurityDataService.ISecurityDataService.GetClinicsByCriteria
            Return MyBase.Channel.GetClinicsByCriteria(ClinicName, ClinicID, AlternateId)
        End Function
        
        ''' <summary>
        ''' Uses the same three filter types as GetClinicsByCriteria but returns ClinicSearch_Result
        ''' rows instead of Clinic objects. Here the third filter is named AltId.
        ''' </summary>
        Public Function GetClinicBasicInfoByCriteria(ByVal ClinicName As String, ByVal ClinicID As System.Nullable(Of Integer), ByVal AltId As String) As System.Collections.Generic.List(Of Crossroads.Model.ClinicSearch_Result) Implements SecurityDataService.ISecurityDataService.GetClinicBasicInfoByCriteria
            Return MyBase.Channel.GetClinicBasicInfoByCriteria(ClinicName, ClinicID, AltId)
        End Function
        
        ''' <summary>
        ''' Returns a single ClinicContactPerson. Phone numbers tied to it travel separately,
        ''' through AddOrUpdateClinic's ClinicContactPersonToPhones list.
        ''' </summary>
        Public Function GetClinicContactPersonByClinicID(ByVal ClinicID As Integer) As Crossroads.Model.ClinicContactPerson Implements SecurityDataService.ISecurityDataService.GetClinicContactPersonByClinicID
            Return MyBase.Channel.GetClinicContactPersonByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Clinic counterpart of the local agency duplicate checks: ID plus name in, Boolean out.
        ''' </summary>
        Public Function IsClinicNameDuplicate(ByVal ClinicID As Integer, ByVal ClinicName As String) As Boolean Implements SecurityDataService.ISecurityDataService.IsClinicNameDuplicate
            Return MyBase.Channel.IsClinicNameDuplicate(ClinicID, ClinicName)
        End Function
        
        ''' <summary>
        ''' ID plus AlternateId in, with the service's Boolean returned as is.
        ''' </summary>
        Public Function IsClinicAlternateIdDuplicate(ByVal ClinicID As Integer, ByVal AlternateId As String) As Boolean Implements SecurityDataService.ISecurityDataService.IsClinicAlternateIdDuplicate
            Return MyBase.Channel.IsClinicAlternateIdDuplicate(ClinicID, AlternateId)
        End Function
        
        ''' <summary>
        ''' ID plus a one-String physical address in, Boolean out.
        ''' </summary>
        Public Function IsClinicPhysicalAddressDuplicate(ByVal ClinicID As Integer, ByVal PhysicalAddress As String) As Boolean Implements SecurityDataService.ISecurityDataService.IsClinicPhysicalAddressDuplicate
            Return MyBase.Channel.IsClinicPhysicalAddressDuplicate(ClinicID, PhysicalAddress)
        End Function
        
        ''' <summary>
        ''' Takes the ID of one ClinicToPhone link, which GetClinicToPhones below returns as
        ''' objects.
        ''' </summary>
        Public Function DeleteClinicToPhone(ByVal ClinicToPhoneID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteClinicToPhone
            Return MyBase.Channel.DeleteClinicToPhone(ClinicToPhoneID)
        End Function
        
        ''' <summary>
        ''' Takes the ID of one ClinicToAddress link, of the kind returned by GetClinicToAddresses.
        ''' </summary>
        Public Function DeleteClinicToAddress(ByVal ClinicToAddressID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteClinicToAddress
            Return MyBase.Channel.DeleteClinicToAddress(ClinicToAddressID)
        End Function
        
        ''' <summary>
        ''' Lists the ClinicToAddress objects for one clinic; their IDs are what
        ''' DeleteClinicToAddress expects.
        ''' </summary>
        Public Function GetClinicToAddresses(ByVal ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicToAddress) Implements SecurityDataService.ISecurityDataService.GetClinicToAddresses
            Return MyBase.Channel.GetClinicToAddresses(ClinicId)
        End Function
        
        ''' <summary>
        ''' Lists the ClinicToPhone objects for one clinic; their IDs feed DeleteClinicToPhone.
        ''' </summary>
        Public Function GetClinicToPhones(ByVal ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicToPhone) Implements SecurityDataService.ISecurityDataService.GetClinicToPhones
            Return MyBase.Channel.GetClinicToPhones(ClinicId)
        End Function
        
        ''' <summary>
        ''' ClinicContactPersonToPhones, PrimaryTelephoneID and ClinicConfiguration are ByRef. Each
        ''' is sent, and after a normal reply each is replaced by the service's value, while the
        ''' ByVal PrimaryTelephoneIndex stays as passed. PrimaryTelephoneID is Nullable, so it can
        ''' come back as Nothing. The returned Clinic is a different object from the Clinic
        ''' argument. If the call throws, the ByRef variables keep the values the caller set.
        ''' </summary>
        Public Function AddOrUpdateClinic(ByVal Clinic As Crossroads.Model.Clinic, ByRef ClinicContactPersonToPhones As System.Collections.Generic.List(Of Crossroads.Model.ClinicContactPersonToPhone), ByVal PrimaryTelephoneIndex As System.Nullable(Of Integer), ByRef PrimaryTelephoneID As System.Nullable(Of Integer), ByRef ClinicConfiguration As Crossroads.Model.ClinicConfiguration) As Crossroads.Model.Clinic Implements SecurityDataService.ISecurityDataService.AddOrUpdateClinic
            Return MyBase.Channel.AddOrUpdateClinic(Clinic, ClinicContactPersonToPhones, PrimaryTelephoneIndex, PrimaryTelephoneID, ClinicConfiguration)
        End Function
        
        ''' <summary>
        ''' Returns the matching AppUser objects for an AppUserSearchFilter. The filter object is
        ''' serialized and is not changed by the call.
        ''' </summary>
        Public Function GetUsersByCriteria(ByVal filter As Crossroads.Model.AppUserSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.AppUser) Implements SecurityDataService.ISecurityDataService.GetUsersByCriteria
            Return MyBase.Channel.GetUsersByCriteria(filter)
        End Function
        
        ''' <summary>
        ''' Takes the same filter type as GetUsersByCriteria, but the two are separate requests.
        ''' Data that changes between them can make the count differ from the length of the list.
        ''' </summary>
        Public Function GetUserCountByCriteria(ByVal filter As Crossroads.Model.AppUserSearchFilter) As Integer Implements SecurityDataService.ISecurityDataService.GetUserCountByCriteria
            Return MyBase.Channel.GetUserCountByCriteria(filter)
        End Function
        
        ''' <summary>
        ''' Returns AppUserAppRoleClinic records for one clinic. The approval records for that
        ''' clinic come from the next member, a separate round trip.
        ''' </summary>
        Public Function GetAppUserAppRoleClinicsByClinic(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic) Implements SecurityDataService.ISecurityDataService.GetAppUserAppRoleClinicsByClinic
            Return MyBase.Channel.GetAppUserAppRoleClinicsByClinic(ClinicID)
        End Function
        
        ''' <summary>
        ''' Approval counterpart of GetAppUserAppRoleClinicsByClinic, returning
        ''' AppUserAppRoleClinicApproval records for the same kind of Integer.
        ''' </summary>
        Public Function GetAppUserAppRoleClinicApprovalsByClinic(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval) Implements SecurityDataService.ISecurityDataService.GetAppUserAppRoleClinicApprovalsByClinic
            Return MyBase.Channel.GetAppUserAppRoleClinicApprovalsByClinic(ClinicID)
        End Function
        
        ''' <summary>
        ''' Same element type as GetAppUserAppRoleClinicsByClinic, keyed by a local agency ID
        ''' instead.
        ''' </summary>
        Public Function GetAppUserAppRoleClinicsByLocalAgency(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic) Implements SecurityDataService.ISecurityDataService.GetAppUserAppRoleClinicsByLocalAgency
            Return MyBase.Channel.GetAppUserAppRoleClinicsByLocalAgency(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Approval records keyed by a local agency ID.
        ''' </summary>
        Public Function GetAppUserAppRoleClinicApprovalsByLocalAgency(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval) Implements SecurityDataService.ISecurityDataService.GetAppUserAppRoleClinicApprovalsByLocalAgency
            Return MyBase.Channel.GetAppUserAppRoleClinicApprovalsByLocalAgency(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' AppUserAppRoleClinic records keyed by a user system ID.
        ''' </summary>
        Public Function GetAppUserAppRoleClinicsByUserSystemID(ByVal UserSystemID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic) Implements SecurityDataService.ISecurityDataService.GetAppUserAppRoleClinicsByUserSystemID
            Return MyBase.Channel.GetAppUserAppRoleClinicsByUserSystemID(UserSystemID)
        End Function
        
        ''' <summary>
        ''' Approval records keyed by a user system ID.
        ''' </summary>
        Public Function GetAppUserAppRoleClinicApprovalsByUserSystemID(ByVal UserSystemID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval) Implements SecurityDataService.ISecurityDataService.GetAppUserAppRoleClinicApprovalsByUserSystemID
            Return MyBase.Channel.GetAppUserAppRoleClinicApprovalsByUserSystemID(UserSystemID)
        End Function
        
        ''' <summary>
        ''' Returns a single AppUserAppRoleClinicApproval for one ID, not a list.
        ''' </summary>
        Public Function GetAppUserRoleClinicApprovalByID(ByVal ID As Integer) As Crossroads.Model.AppUserAppRoleClinicApproval Implements SecurityDataService.ISecurityDataService.GetAppUserRoleClinicApprovalByID
            Return MyBase.Channel.GetAppUserRoleClinicApprovalByID(ID)
        End Function
        
        ''' <summary>
        ''' Each of the three String filters has a Boolean partner (ExactUserID, ExactFirstName,
        ''' ExactLastName), and each flag travels exactly as given. The three Integer lists and
        ''' IncludeStates are passed unchanged. A list sent as Nothing and an empty list serialize
        ''' differently, so the service can tell them apart.
        ''' </summary>
        Public Function GetAppUserAppRoleClinicApprovalsByQuery(ByVal UserID As String, ByVal ExactUserID As Boolean, ByVal FirstName As String, ByVal ExactFirstName As Boolean, ByVal LastName As String, ByVal ExactLastName As Boolean, ByVal RoleIDs As System.Collections.Generic.List(Of Integer), ByVal Locals As System.Collections.Generic.List(Of Integer), ByVal Clinics As System.Collections.Generic.List(Of Integer), ByVal IncludeStates As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval) Implements SecurityDataService.ISecurityDataService.GetAppUserAppRoleClinicApprovalsByQuery
            Return MyBase.Channel.GetAppUserAppRoleClinicApprovalsByQuery(UserID, ExactUserID, FirstName, ExactFirstName, LastName, ExactLastName, RoleIDs, Locals, Clinics, IncludeStates)
        End Function
        
        ''' <summary>
        ''' The whole list goes in one message, and a single Boolean covers every record in it.
        ''' </summary>
        Public Function DeleteAppUserAppRoleClinics(ByVal AppUserAppRoleClinics As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteAppUserAppRoleClinics
            Return MyBase.Channel.DeleteAppUserAppRoleClinics(AppUserAppRoleClinics)
        End Function
        
        ''' <summary>
        ''' Takes the same List(Of AppUserAppRoleClinic) as DeleteAppUserAppRoleClinics but invokes
        ''' a different operation. Both return one Boolean.
        ''' </summary>
        Public Function DeleteAppUserAppRoleClinicsForRoleManagement(ByVal AppUserAppRoleClinics As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteAppUserAppRoleClinicsForRoleManagement
            Return MyBase.Channel.DeleteAppUserAppRoleClinicsForRoleManagement(AppUserAppRoleClinics)
        End Function
        
        ''' <summary>
        ''' The parameter is named AppUserAppRoleClinics but typed as approvals, so a list of
        ''' AppUserAppRoleClinic records will not compile here.
        ''' </summary>
        Public Function DeleteAppUserAppRoleClinicApprovals(ByVal AppUserAppRoleClinics As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval)) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteAppUserAppRoleClinicApprovals
            Return MyBase.Channel.DeleteAppUserAppRoleClinicApprovals(AppUserAppRoleClinics)
        End Function
        
        ''' <summary>
        ''' Returns UpdateRecordStatusMessage items rather than a Boolean, so outcomes come back as
        ''' separate entries in the reply. The argument list itself is not updated.
        ''' </summary>
        Public Function SaveOrUpdateAppUserAppRoleClinicApprovals(ByVal AppUserAppRoleClinicApprovals As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval)) As System.Collections.Generic.List(Of Crossroads.Model.UpdateRecordStatusMessage) Implements SecurityDataService.ISecurityDataService.SaveOrUpdateAppUserAppRoleClinicApprovals
            Return MyBase.Channel.SaveOrUpdateAppUserAppRoleClinicApprovals(AppUserAppRoleClinicApprovals)
        End Function
        
        ''' <summary>
        ''' The Integer list returned is new data from the reply. The AppUserAppRoleClinic objects
        ''' passed in are not updated with any IDs.
        ''' </summary>
        Public Function SaveOrUpdateAppUserAppRoleClinics(ByVal AppUserAppRoleClinics As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)) As System.Collections.Generic.List(Of Integer) Implements SecurityDataService.ISecurityDataService.SaveOrUpdateAppUserAppRoleClinics
            Return MyBase.Channel.SaveOrUpdateAppUserAppRoleClinics(AppUserAppRoleClinics)
        End Function
        
        ''' <summary>
        ''' Needs both a clinic ID and a state agency ID; both are required Integers with no null
        ''' option.
        ''' </summary>
        Public Function GetClinicCertificationFunctionOrders(ByVal ClinicID As Integer, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicFunctionOrder) Implements SecurityDataService.ISecurityDataService.GetClinicCertificationFunctionOrders
            Return MyBase.Channel.GetClinicCertificationFunctionOrders(ClinicID, StateAgencyID)
        End Function
        
        ''' <summary>
        ''' The parameter is named NavPages but typed List(Of ClinicFunctionOrder), the same element
        ''' type GetClinicCertificationFunctionOrders returns.
        ''' </summary>
        Public Function UpdateStateCertificationFunctionOrder(ByVal NavPages As System.Collections.Generic.List(Of Crossroads.Model.ClinicFunctionOrder)) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateStateCertificationFunctionOrder
            Return MyBase.Channel.UpdateStateCertificationFunctionOrder(NavPages)
        End Function
        
        ''' <summary>
        ''' UserID is required, while the three location levels are Nullable. A level passed as
        ''' Nothing is sent as null rather than 0.
        ''' </summary>
        Public Function GetNavPages(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NavPage) Implements SecurityDataService.ISecurityDataService.GetNavPages
            Return MyBase.Channel.GetNavPages(UserID, StateAgencyID, LocalAgencyID, ClinicID)
        End Function
        
        ''' <summary>
        ''' Takes one view name as a String and returns one NavPage object.
        ''' </summary>
        Public Function GetNavPageByView(ByVal ViewName As String) As Crossroads.Model.NavPage Implements SecurityDataService.ISecurityDataService.GetNavPageByView
            Return MyBase.Channel.GetNavPageByView(ViewName)
        End Function
        
        ''' <summary>
        ''' Sends many view names in one request and gets back a flat Integer list with no names
        ''' attached, so matching results to inputs depends on the order the service chooses.
        ''' </summary>
        Public Function GetNavPageIDsByViews(ByVal ViewNames As System.Collections.Generic.List(Of String)) As System.Collections.Generic.List(Of Integer) Implements SecurityDataService.ISecurityDataService.GetNavPageIDsByViews
            Return MyBase.Channel.GetNavPageIDsByViews(ViewNames)
        End Function
        
        ''' <summary>
        ''' Sends one WorkflowTiming object and gets back a Boolean. Changes the service makes to
        ''' the object are not copied back.
        ''' </summary>
        Public Function AddOrUpdateFamilyWorkFlow(ByVal WorkflowTiming As Crossroads.Model.WorkflowTiming) As Boolean Implements SecurityDataService.ISecurityDataService.AddOrUpdateFamilyWorkFlow
            Return MyBase.Channel.AddOrUpdateFamilyWorkFlow(WorkflowTiming)
        End Function
        
        ''' <summary>
        ''' Returns a list of WorkflowTiming objects for one appointment ID, the same type
        ''' AddOrUpdateFamilyWorkFlow accepts.
        ''' </summary>
        Public Function GetFamilyWorkFlowByAppointmentID(ByVal AppointmentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WorkflowTiming) Implements SecurityDataService.ISecurityDataService.GetFamilyWorkFlowByAppointmentID
            Return MyBase.Channel.GetFamilyWorkFlowByAppointmentID(AppointmentID)
        End Function
        
        ''' <summary>
        ''' No arguments, so each call fetches the full AppointmentType list again.
        ''' </summary>
        Public Function GetAllAppointmentTypes() As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType) Implements SecurityDataService.ISecurityDataService.GetAllAppointmentTypes
            ' The missing parentheses still mean a call and a round trip, not a cached property
            ' read.
            Return MyBase.Channel.GetAllAppointmentTypes
        End Function
        
        ''' <summary>
        ''' All five filters are Nullable, so any of SelectedDate, StartDate, EndDate, AgencyId and
        ''' Clinicid can be sent as null. How a single date combines with a range is left to the
        ''' service.
        ''' </summary>
        Public Function GetAggregateRecordsForAllFunctions(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal AgencyId As System.Nullable(Of Integer), ByVal Clinicid As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FunctionalStatistics) Implements SecurityDataService.ISecurityDataService.GetAggregateRecordsForAllFunctions
            Return MyBase.Channel.GetAggregateRecordsForAllFunctions(SelectedDate, StartDate, EndDate, AgencyId, Clinicid)
        End Function
        
        ''' <summary>
        ''' Takes the same three Nullable dates as GetAggregateRecordsForAllFunctions plus a list of
        ''' agency IDs. The list is required by type but may be empty.
        ''' </summary>
        Public Function GetWorkFlowSummaryByLocalAgency(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal AgencyList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.WorkflowStatistics) Implements SecurityDataService.ISecurityDataService.GetWorkFlowSummaryByLocalAgency
            Return MyBase.Channel.GetWorkFlowSummaryByLocalAgency(SelectedDate, StartDate, EndDate, AgencyList)
        End Function
        
        ''' <summary>
        ''' The dates are Nullable, but LocalagencyID is a plain Integer and so is always sent as a
        ''' number.
        ''' </summary>
        Public Function GetWorkFlowSummaryByClinic(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal LocalagencyID As Integer, ByVal ClinicList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.WorkflowStatistics) Implements SecurityDataService.ISecurityDataService.GetWorkFlowSummaryByClinic
            Return MyBase.Channel.GetWorkFlowSummaryByClinic(SelectedDate, StartDate, EndDate, LocalagencyID, ClinicList)
        End Function
        
        ''' <summary>
        ''' Returns WorkFlowReport rows. agencyID and clinicID are non-nullable Integers, unlike the
        ''' Nullable IDs in GetAggregateRecordsForAllFunctions.
        ''' </summary>
        Public Function GetAppointmentsByClinicAgencyDate(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal agencyID As Integer, ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WorkFlowReport) Implements SecurityDataService.ISecurityDataService.GetAppointmentsByClinicAgencyDate
            Return MyBase.Channel.GetAppointmentsByClinicAgencyDate(SelectedDate, StartDate, EndDate, agencyID, clinicID)
        End Function
        
        ''' <summary>
        ''' Takes the three Nullable dates plus one required clinic ID, and returns
        ''' WorkflowStatistics rows.
        ''' </summary>
        Public Function GetWorkFlowSummaryByAppointmentTypeAndClinic(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal selectedclinicid As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WorkflowStatistics) Implements SecurityDataService.ISecurityDataService.GetWorkFlowSummaryByAppointmentTypeAndClinic
            Return MyBase.Channel.GetWorkFlowSummaryByAppointmentTypeAndClinic(SelectedDate, StartDate, EndDate, selectedclinicid)
        End Function
        
        ''' <summary>
        ''' Same four location arguments as GetNavPages, with only UserID required, returning
        ''' NavDashboardGroup objects instead.
        ''' </summary>
        Public Function GetNavDashboardGroupsForUser(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NavDashboardGroup) Implements SecurityDataService.ISecurityDataService.GetNavDashboardGroupsForUser
            Return MyBase.Channel.GetNavDashboardGroupsForUser(UserID, StateAgencyID, LocalAgencyID, ClinicID)
        End Function
        
        ''' <summary>
        ''' No filter argument, so the whole NavDashboardGroup list comes back on each call.
        ''' </summary>
        Public Function GetAllNavDashboardGroups() As System.Collections.Generic.List(Of Crossroads.Model.NavDashboardGroup) Implements SecurityDataService.ISecurityDataService.GetAllNavDashboardGroups
            Return MyBase.Channel.GetAllNavDashboardGroups
        End Function
        
        ''' <summary>
        ''' Returns one NavDashboardGroup for one ID.
        ''' </summary>
        Public Function GetNavDashboardGroup(ByVal DashboardGroupID As Integer) As Crossroads.Model.NavDashboardGroup Implements SecurityDataService.ISecurityDataService.GetNavDashboardGroup
            Return MyBase.Channel.GetNavDashboardGroup(DashboardGroupID)
        End Function
        
        ''' <summary>
        ''' The returned NavDashboardGroup is a separate object from the one sent. Values assigned
        ''' by the service are seen only in the result.
        ''' </summary>
        Public Function AddOrUpdateNavDashboardGroup(ByVal NavDashboardGroup As Crossroads.Model.NavDashboardGroup) As Crossroads.Model.NavDashboardGroup Implements SecurityDataService.ISecurityDataService.AddOrUpdateNavDashboardGroup
            Return MyBase.Channel.AddOrUpdateNavDashboardGroup(NavDashboardGroup)
        End Function
        
        ''' <summary>
        ''' Deletes by group ID and returns the service's Boolean.
        ''' </summary>
        Public Function DeleteNavDashboardGroup(ByVal NavDashboardGroupID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteNavDashboardGroup
            Return MyBase.Channel.DeleteNavDashboardGroup(NavDashboardGroupID)
        End Function
        
        ''' <summary>
        ''' Takes a group ID, while DeleteNavDashboardItem below takes an item ID. Both are
        ''' Integers, so passing the wrong kind of ID compiles.
        ''' </summary>
        Public Function DeleteNavDashboardItems(ByVal NavDashboardGroupID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteNavDashboardItems
            Return MyBase.Channel.DeleteNavDashboardItems(NavDashboardGroupID)
        End Function
        
        ''' <summary>
        ''' Returns one NavDashboardItem for an item ID.
        ''' </summary>
        Public Function GetNavDashboardItem(ByVal DashboardItemID As Integer) As Crossroads.Model.NavDashboardItem Implements SecurityDataService.ISecurityDataService.GetNavDashboardItem
            Return MyBase.Channel.GetNavDashboardItem(DashboardItemID)
        End Function
        
        ''' <summary>
        ''' As with groups, read the returned NavDashboardItem rather than the argument to see
        ''' values the service set.
        ''' </summary>
        Public Function AddOrUpdateNavDashboardItem(ByVal NavDashboardItem As Crossroads.Model.NavDashboardItem) As Crossroads.Model.NavDashboardItem Implements SecurityDataService.ISecurityDataService.AddOrUpdateNavDashboardItem
            Return MyBase.Channel.AddOrUpdateNavDashboardItem(NavDashboardItem)
        End Function
        
        ''' <summary>
        ''' Takes a single item ID; compare DeleteNavDashboardItems, which takes a group ID.
        ''' </summary>
        Public Function DeleteNavDashboardItem(ByVal DashboardItemID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteNavDashboardItem
            Return MyBase.Channel.DeleteNavDashboardItem(DashboardItemID)
        End Function
        
        ''' <summary>
        ''' Returns a String, not a NavPage object, for an AppPermission ID.
        ''' </summary>
        Public Function GetNavPageByAppPermissionID(ByVal AppPermissionID As Integer) As String Implements SecurityDataService.ISecurityDataService.GetNavPageByAppPermissionID
            Return MyBase.Channel.GetNavPageByAppPermissionID(AppPermissionID)
        End Function
        
        ''' <summary>
        ''' No arguments, so each call returns a fresh full list of AppPermission objects.
        ''' </summary>
        Public Function GetAllAppPermissions() As System.Collections.Generic.List(Of Crossroads.Model.AppPermission) Implements SecurityDataService.ISecurityDataService.GetAllAppPermissions
            Return MyBase.Channel.GetAllAppPermissions
        End Function
        
        ''' <summary>
        ''' Filters by an Integer code and returns the same AppPermission type as
        ''' GetAllAppPermissions.
        ''' </summary>
        Public Function GetAllAppPermissionsByParentCode(ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppPermission) Implements SecurityDataService.ISecurityDataService.GetAllAppPermissionsByParentCode
            Return MyBase.Channel.GetAllAppPermissionsByParentCode(AppPermissionCode)
        End Function
        
        ''' <summary>
        ''' Sends seven values, including the password and security answer, as plain Strings in the
        ''' message. Their protection in transit depends entirely on the binding chosen in the
        ''' constructor. GUID is a String, so no Guid format check happens on this side.
        ''' </summary>
        Public Function AddParticipantPortalUser(ByVal PersonID As Integer, ByVal UserName As String, ByVal Password As String, ByVal EmailAddress As String, ByVal SecurityQuestionId As Integer, ByVal SecurityQuestionAnswer As String, ByVal GUID As String) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.AddParticipantPortalUser
            Return MyBase.Channel.AddParticipantPortalUser(PersonID, UserName, Password, EmailAddress, SecurityQuestionId, SecurityQuestionAnswer, GUID)
        End Function
        
        ''' <summary>
        ''' VendorID, VendorParentID and SecurityQuestionId are Nullable and go as null when
        ''' Nothing. The saved user comes back as a new VendorPortalAppUser object.
        ''' </summary>
        Public Function AddOrUpdateVendorPortalAppUser(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer), ByVal PersonID As Integer, ByVal UserName As String, ByVal Password As String, ByVal SecurityQuestionId As System.Nullable(Of Integer), ByVal SecurityQuestionAnswer As String, ByVal GUID As String) As Crossroads.Model.VendorPortalAppUser Implements SecurityDataService.ISecurityDataService.AddOrUpdateVendorPortalAppUser
            Return MyBase.Channel.AddOrUpdateVendorPortalAppUser(VendorID, VendorParentID, PersonID, UserName, Password, SecurityQuestionId, SecurityQuestionAnswer, GUID)
        End Function
        
        ''' <summary>
        ''' Returns only a Boolean, unlike AddOrUpdateVendorPortalAppUser, which returns the
        ''' VendorPortalAppUser. GUID and NCIDGuid are plain Strings with no format check here.
        ''' </summary>
        Public Function AddVendorPortalUser(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer), ByVal PersonID As Integer, ByVal UserName As String, ByVal Password As String, ByVal GUID As String, ByVal NCIDGuid As String) As Boolean Implements SecurityDataService.ISecurityDataService.AddVendorPortalUser
            Return MyBase.Channel.AddVendorPortalUser(VendorID, VendorParentID, PersonID, UserName, Password, GUID, NCIDGuid)
        End Function
        
        ''' <summary>
        ''' Sends a whole AppUser object along with two Nullable vendor IDs, and returns one
        ''' Boolean.
        ''' </summary>
        Public Function AddNCIDVendorPortalUser(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer), ByVal AppUser As Crossroads.Model.AppUser) As Boolean Implements SecurityDataService.ISecurityDataService.AddNCIDVendorPortalUser
            Return MyBase.Channel.AddNCIDVendorPortalUser(VendorID, VendorParentID, AppUser)
        End Function
        
        ''' <summary>
        ''' SecurityQuestionId is a required Integer here, whereas AddOrUpdateVendorPortalAppUser
        ''' takes it as Nullable.
        ''' </summary>
        Public Function EditVendorPortalUserAccountInfo(ByVal AppUserID As Integer, ByVal SecurityQuestionId As Integer, ByVal SecurityQuestionAnswer As String) As Boolean Implements SecurityDataService.ISecurityDataService.EditVendorPortalUserAccountInfo
            Return MyBase.Channel.EditVendorPortalUserAccountInfo(AppUserID, SecurityQuestionId, SecurityQuestionAnswer)
        End Function
        
        ''' <summary>
        ''' Both the old and new user names go in the same request, so the service receives the
        ''' rename and the password together.
        ''' </summary>
        Public Function UpdateVendorPortalAppUserInfo(ByVal OldUserName As String, ByVal NewUserName As String, ByVal Password As String) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateVendorPortalAppUserInfo
            Return MyBase.Channel.UpdateVendorPortalAppUserInfo(OldUserName, NewUserName, Password)
        End Function
        
        ''' <summary>
        ''' Sends old name, new name and a new GUID String together in one request.
        ''' </summary>
        Public Function UpdateAppUserName(ByVal OldUserName As String, ByVal NewUserName As String, ByVal NewGUID As String) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateAppUserName
            Return MyBase.Channel.UpdateAppUserName(OldUserName, NewUserName, NewGUID)
        End Function
        
        ''' <summary>
        ''' The flag comes before the user ID, the reverse of most members here. With Option Strict
        ''' Off, VB would silently convert a swapped pair: True passed as the Integer becomes -1,
        ''' and any non-zero ID passed as the Boolean becomes True.
        ''' </summary>
        Public Function SetVendorPortalUserActiveFlag(ByVal IsActive As Boolean, ByVal AppUserID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.SetVendorPortalUserActiveFlag
            Return MyBase.Channel.SetVendorPortalUserActiveFlag(IsActive, AppUserID)
        End Function
        
        ''' <summary>
        ''' Same argument order as SetVendorPortalUserActiveFlag, Boolean first, so the same swap
        ''' hazard applies.
        ''' </summary>
        Public Function SetVendorPortalUserArchiveFlag(ByVal Archive As Boolean, ByVal AppUserID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.SetVendorPortalUserArchiveFlag
            Return MyBase.Channel.SetVendorPortalUserArchiveFlag(Archive, AppUserID)
        End Function
        
        ''' <summary>
        ''' ReturnCode, ClinicStatus, SecurityConfiguration, IsExternallyAutheticated and
        ''' ExternalAutheticationResponseMessage are ByRef. Their current values are sent, and after
        ''' a normal reply they hold the service's values, so the caller reads the outcome from them
        ''' as well as from the returned VendorPortalAppUser. If the call throws, they keep what the
        ''' caller set.
        ''' </summary>
        Public Function AuthenticateVendorPortalUser(ByVal UserName As String, ByVal Password As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As Crossroads.Model.VendorPortalAppUser Implements SecurityDataService.ISecurityDataService.AuthenticateVendorPortalUser
            Return MyBase.Channel.AuthenticateVendorPortalUser(UserName, Password, ReturnCode, ClinicStatus, SecurityConfiguration, IsExternallyAutheticated, ExternalAutheticationResponseMessage)
        End Function
        
        ''' <summary>
        ''' Looks up one VendorPortalAppUser by an Integer ID.
        ''' </summary>
        Public Function GetVendorPortalAppUserByAppUserID(ByVal AppUserID As Integer) As Crossroads.Model.VendorPortalAppUser Implements SecurityDataService.ISecurityDataService.GetVendorPortalAppUserByAppUserID
            Return MyBase.Channel.GetVendorPortalAppUserByAppUserID(AppUserID)
        End Function
        
        ''' <summary>
        ''' Looks up one VendorPortalAppUser by a String user name.
        ''' </summary>
        Public Function GetVendorPortalAppUserByUserName(ByVal UserName As String) As Crossroads.Model.VendorPortalAppUser Implements SecurityDataService.ISecurityDataService.GetVendorPortalAppUserByUserName
            Return MyBase.Channel.GetVendorPortalAppUserByUserName(UserName)
        End Function
        
        ''' <summary>
        ''' All three lookup values are Strings, so no type check on SNAPId happens before sending.
        ''' </summary>
        Public Function GetVendorPortalAppUserByStore(ByVal FirstName As String, ByVal LastName As String, ByVal SNAPId As String) As Crossroads.Model.VendorPortalAppUser Implements SecurityDataService.ISecurityDataService.GetVendorPortalAppUserByStore
            Return MyBase.Channel.GetVendorPortalAppUserByStore(FirstName, LastName, SNAPId)
        End Function
        
        ''' <summary>
        ''' Both vendor IDs are Nullable; either can be sent as null.
        ''' </summary>
        Public Function GetVendorPortalAppUsers(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.VendorPortalAppUser) Implements SecurityDataService.ISecurityDataService.GetVendorPortalAppUsers
            Return MyBase.Channel.GetVendorPortalAppUsers(VendorID, VendorParentID)
        End Function
        
        ''' <summary>
        ''' Returns a single LoginHistory object, not a list, for the given vendor IDs.
        ''' </summary>
        Public Function GetVendorPortalLoginHistoryByVendor(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer)) As Crossroads.Model.LoginHistory Implements SecurityDataService.ISecurityDataService.GetVendorPortalLoginHistoryByVendor
            Return MyBase.Channel.GetVendorPortalLoginHistoryByVendor(VendorID, VendorParentID)
        End Function
        
        ''' <summary>
        ''' Year is a FiscalYear object rather than a number, and Month is an Integer.
        ''' CurrentMonthToDate and ShowForAllMonths are independent flags, so a caller can set both,
        ''' and the service decides which one governs.
        ''' </summary>
        Public Function GetStaffByClinicsReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffReport) Implements SecurityDataService.ISecurityDataService.GetStaffByClinicsReportingPeriod
            Return MyBase.Channel.GetStaffByClinicsReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Each row is a Tuple(Of Integer, Integer, Nullable(Of Integer)). Item3 can be Nothing, so
        ''' read it through HasValue or GetValueOrDefault, where 0 would stand in for null.
        ''' </summary>
        Public Function GetAppointmentsCountByClinicsReportingPeriod(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetAppointmentsCountByClinicsReportingPeriod
            Return MyBase.Channel.GetAppointmentsCountByClinicsReportingPeriod(Year, CurrentMonthToDate, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' StartDate and EndDate are plain Dates, and nothing on this side checks that StartDate
        ''' comes first.
        ''' </summary>
        Public Function GetAppointmentsCountByCustomDateRange(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetAppointmentsCountByCustomDateRange
            Return MyBase.Channel.GetAppointmentsCountByCustomDateRange(StartDate, EndDate, ClinicIDs)
        End Function
        
        ''' <summary>
        ''' Same tuple shape as GetAppointmentsCountByCustomDateRange but for one Integer clinic
        ''' instead of a list.
        ''' </summary>
        Public Function GetClinicAppointmentsCountByCustomDateRange(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDNum As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetClinicAppointmentsCountByCustomDateRange
            Return MyBase.Channel.GetClinicAppointmentsCountByCustomDateRange(StartDate, EndDate, ClinicIDNum)
        End Function
        
        ''' <summary>
        ''' Rows are Tuple(Of String, Integer, Nullable(Of Integer)): a String key first, and a
        ''' third item that may be Nothing.
        ''' </summary>
        Public Function GetAppointmentsCountByFamilies(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Integer, System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetAppointmentsCountByFamilies
            Return MyBase.Channel.GetAppointmentsCountByFamilies(Year, CurrentMonthToDate, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Same tuple shape and arguments as GetAppointmentsCountByFamilies.
        ''' </summary>
        Public Function GetAppointmentsCountByIndividuals(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Integer, System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetAppointmentsCountByIndividuals
            Return MyBase.Channel.GetAppointmentsCountByIndividuals(Year, CurrentMonthToDate, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Returns one Tuple of two Nullable(Of Double) values, either of which may be Nothing.
        ''' Here the last argument is a clinic ID named ModelClinicID.
        ''' </summary>
        Public Function GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Tuple(Of System.Nullable(Of Double), System.Nullable(Of Double)) Implements SecurityDataService.ISecurityDataService.GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications
            Return MyBase.Channel.GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' A Tuple with eight type arguments keeps its last value in Rest. After Item1 (Integer)
        ''' and Item2 to Item7 (Nullable Decimals), the eighth value is reached as Rest.Item1, so a
        ''' row t holds seven Nullable Decimals in t.Item2 through t.Item7 plus t.Rest.Item1.
        ''' </summary>
        Public Function GetStaffToParticipantRatioByClinicsJobCategory(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Tuple(Of System.Nullable(Of Decimal)))) Implements SecurityDataService.ISecurityDataService.GetStaffToParticipantRatioByClinicsJobCategory
            Return MyBase.Channel.GetStaffToParticipantRatioByClinicsJobCategory(Year, CurrentMonthToDate, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' One Tuple holding eight Nullable(Of Decimal) values: seven in Item1 to Item7 and the
        ''' eighth in Rest.Item1. This is the same Rest layout as the per-clinic rows above, minus
        ''' the leading Integer.
        ''' </summary>
        Public Function GetAverageStaffToParticipantRatioByLocalAgencyReportingPeriod(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Tuple(Of System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Tuple(Of System.Nullable(Of Decimal))) Implements SecurityDataService.ISecurityDataService.GetAverageStaffToParticipantRatioByLocalAgencyReportingPeriod
            Return MyBase.Channel.GetAverageStaffToParticipantRatioByLocalAgencyReportingPeriod(Year, CurrentMonthToDate, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Rows are Tuple(Of Integer, Integer, Decimal) with no Nullable parts, so there is no null
        ''' to mark missing data.
        ''' </summary>
        Public Function GetNSACostForLocalAgencies(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, Decimal)) Implements SecurityDataService.ISecurityDataService.GetNSACostForLocalAgencies
            Return MyBase.Channel.GetNSACostForLocalAgencies(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' A single Tuple of three Decimals, none Nullable, so a missing figure can arrive only as
        ''' an ordinary number such as 0.
        ''' </summary>
        Public Function GetNSACostByLocalAgencyReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Tuple(Of Decimal, Decimal, Decimal) Implements SecurityDataService.ISecurityDataService.GetNSACostByLocalAgencyReportingPeriod
            Return MyBase.Channel.GetNSACostByLocalAgencyReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Rows have six items: a String, two Nullable Integers, a Nullable Decimal, and two more
        ''' Nullable Integers. Each of the last five can be Nothing independently.
        ''' </summary>
        Public Function GetAppointmentsCountByLocalAgencyReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelLocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, System.Nullable(Of Integer), System.Nullable(Of Integer), System.Nullable(Of Decimal), System.Nullable(Of Integer), System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetAppointmentsCountByLocalAgencyReportingPeriod
            Return MyBase.Channel.GetAppointmentsCountByLocalAgencyReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelLocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Rows pair a String with a Nullable(Of Decimal). Callers should handle the Decimal being
        ''' Nothing.
        ''' </summary>
        Public Function GetAverageStaffByLocalAgencyReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, System.Nullable(Of Decimal))) Implements SecurityDataService.ISecurityDataService.GetAverageStaffByLocalAgencyReportingPeriod
            Return MyBase.Channel.GetAverageStaffByLocalAgencyReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so the caller cannot narrow its scope. A long run on the service can
        ''' exceed the binding's send timeout, in which case a TimeoutException is thrown here even
        ''' if the service goes on to finish.
        ''' </summary>
        Public Function ExecuteLocalAgnecyStatisticsEndofDayProcessing() As Boolean Implements SecurityDataService.ISecurityDataService.ExecuteLocalAgnecyStatisticsEndofDayProcessing
            Return MyBase.Channel.ExecuteLocalAgnecyStatisticsEndofDayProcessing
        End Function
        
        ''' <summary>
        ''' Same no-argument Boolean shape and timeout consideration as
        ''' ExecuteLocalAgnecyStatisticsEndofDayProcessing.
        ''' </summary>
        Public Function ExecuteFamilyWorkFlowEndofDayProcessing() As Boolean Implements SecurityDataService.ISecurityDataService.ExecuteFamilyWorkFlowEndofDayProcessing
            Return MyBase.Channel.ExecuteFamilyWorkFlowEndofDayProcessing
        End Function
        
        ''' <summary>
        ''' Month and Year are plain Integers here, unlike the FiscalYear objects other reporting
        ''' members take.
        ''' </summary>
        Public Function GetCertificationReportsByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CertificationReport) Implements SecurityDataService.ISecurityDataService.GetCertificationReportsByClinicIDList
            Return MyBase.Channel.GetCertificationReportsByClinicIDList(Month, Year, ClinicIDs)
        End Function
        
        ''' <summary>
        ''' Returns one Tuple: Item1 a Nullable Integer, Item2 and Item3 Nullable Decimals, and
        ''' Item4 a list of String and Nullable Decimal pairs. The list itself may be empty.
        ''' </summary>
        Public Function GetLocalAgenyCaseloadToStaffRatioByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Tuple(Of System.Nullable(Of Integer), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Collections.Generic.List(Of System.Tuple(Of String, System.Nullable(Of Decimal)))) Implements SecurityDataService.ISecurityDataService.GetLocalAgenyCaseloadToStaffRatioByReportingPeriod
            Return MyBase.Channel.GetLocalAgenyCaseloadToStaffRatioByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' One row per clinic as a pair of Integer and Nullable(Of Decimal). The clinic list goes
        ''' out whole in one request.
        ''' </summary>
        Public Function GetCaseloadToTotalStaffRatioByReportingPeriodClinics(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Decimal))) Implements SecurityDataService.ISecurityDataService.GetCaseloadToTotalStaffRatioByReportingPeriodClinics
            Return MyBase.Channel.GetCaseloadToTotalStaffRatioByReportingPeriodClinics(CurrentMonthToDate, Year, Month, ShowForAllMonths, ClinicIDs)
        End Function
        
        ''' <summary>
        ''' Nested result: each outer Tuple holds an Integer and an inner list of Integer and
        ''' Nullable Decimal pairs, so reading a value means t.Item2(i).Item2.
        ''' </summary>
        Public Function GetCaseloadToStaffRatioByReportingPeriodRoleClinics(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Decimal))))) Implements SecurityDataService.ISecurityDataService.GetCaseloadToStaffRatioByReportingPeriodRoleClinics
            Return MyBase.Channel.GetCaseloadToStaffRatioByReportingPeriodRoleClinics(CurrentMonthToDate, Year, Month, ShowForAllMonths, ClinicIDs)
        End Function
        
        ''' <summary>
        ''' Returns one Tuple of an Integer, three non-nullable Decimals and a list of String and
        ''' Decimal pairs. Unlike GetLocalAgenyCaseloadToStaffRatioByReportingPeriod, nothing in it
        ''' can be Nothing except the list reference.
        ''' </summary>
        Public Function GetCaseloadToStaffRatioByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Tuple(Of Integer, Decimal, Decimal, Decimal, System.Collections.Generic.List(Of System.Tuple(Of String, Decimal))) Implements SecurityDataService.ISecurityDataService.GetCaseloadToStaffRatioByReportingPeriod
            Return MyBase.Channel.GetCaseloadToStaffRatioByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' Rows are Integer, Integer, Nullable(Of Integer), the same shape as the custom-range
        ''' appointment counts.
        ''' </summary>
        Public Function GetClinicsAppointmentsCountByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetClinicsAppointmentsCountByReportingPeriod
            Return MyBase.Channel.GetClinicsAppointmentsCountByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' Rows are plain Integer pairs with no nullable part.
        ''' </summary>
        Public Function GetClinicWalkInsCountByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer)) Implements SecurityDataService.ISecurityDataService.GetClinicWalkInsCountByReportingPeriod
            Return MyBase.Channel.GetClinicWalkInsCountByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' The same six-item row shape as GetAppointmentsCountByLocalAgencyReportingPeriod, keyed
        ''' by a clinic instead.
        ''' </summary>
        Public Function GetAppointmentsCountByClinicReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, System.Nullable(Of Integer), System.Nullable(Of Integer), System.Nullable(Of Decimal), System.Nullable(Of Integer), System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetAppointmentsCountByClinicReportingPeriod
            Return MyBase.Channel.GetAppointmentsCountByClinicReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' Rows are String, Integer, Nullable(Of Integer), like GetAppointmentsCountByFamilies, but
        ''' this one takes Month and ShowForAllMonths as well.
        ''' </summary>
        Public Function GetClinicsAppointmentsCountByFamilies(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Integer, System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetClinicsAppointmentsCountByFamilies
            Return MyBase.Channel.GetClinicsAppointmentsCountByFamilies(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' Same row shape and arguments as GetClinicsAppointmentsCountByFamilies.
        ''' </summary>
        Public Function GetClinicsAppointmentsCountByIndividuals(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Integer, System.Nullable(Of Integer))) Implements SecurityDataService.ISecurityDataService.GetClinicsAppointmentsCountByIndividuals
            Return MyBase.Channel.GetClinicsAppointmentsCountByIndividuals(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' Returns one Tuple: a list of Integer pairs in Item1 and two plain Doubles in Item2 and
        ''' Item3. The Doubles cannot be Nothing.
        ''' </summary>
        Public Function GetClinicTotalCertificationsAverageLocalAgencyStateAgencyCertificationsByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Tuple(Of System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer)), Double, Double) Implements SecurityDataService.ISecurityDataService.GetClinicTotalCertificationsAverageLocalAgencyStateAgencyCertificationsByReportingPeriod
            Return MyBase.Channel.GetClinicTotalCertificationsAverageLocalAgencyStateAgencyCertificationsByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' Rows are three plain Integers each.
        ''' </summary>
        Public Function GetClinicsCertificationsByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, Integer)) Implements SecurityDataService.ISecurityDataService.GetClinicsCertificationsByReportingPeriod
            Return MyBase.Channel.GetClinicsCertificationsByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' Rows pair an Integer with a Nullable(Of Decimal) that may be Nothing.
        ''' </summary>
        Public Function GetSpaceToCaseloadRatioByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Decimal))) Implements SecurityDataService.ISecurityDataService.GetSpaceToCaseloadRatioByReportingPeriod
            Return MyBase.Channel.GetSpaceToCaseloadRatioByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' Returns a single FoodCostReport for the given clinic.
        ''' </summary>
        Public Function GetClinicFoodCostByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As Crossroads.Model.FoodCostReport Implements SecurityDataService.ISecurityDataService.GetClinicFoodCostByReportingPeriod
            Return MyBase.Channel.GetClinicFoodCostByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' Returns a list of FoodCostReport for the same arguments that give a single report in
        ''' GetClinicFoodCostByReportingPeriod.
        ''' </summary>
        Public Function GetLocalAgencyAllClinicsFoodCostByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodCostReport) Implements SecurityDataService.ISecurityDataService.GetLocalAgencyAllClinicsFoodCostByReportingPeriod
            Return MyBase.Channel.GetLocalAgencyAllClinicsFoodCostByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
        End Function
        
        ''' <summary>
        ''' No arguments; one Boolean reports the service's outcome for the whole run.
        ''' </summary>
        Public Function UpdateExpiredAppuserAccounts() As Boolean Implements SecurityDataService.ISecurityDataService.UpdateExpiredAppuserAccounts
            Return MyBase.Channel.UpdateExpiredAppuserAccounts
        End Function
        
        ''' <summary>
        ''' No arguments and a single Boolean result, like UpdateExpiredAppuserAccounts.
        ''' </summary>
        Public Function UpdateStaffTrainingRecords() As Boolean Implements SecurityDataService.ISecurityDataService.UpdateStaffTrainingRecords
            Return MyBase.Channel.UpdateStaffTrainingRecords
        End Function
        
        ''' <summary>
        ''' Returns AppRoleAppPermissionAccessLevel rows for one role ID, the same type
        ''' AddOrUpdateRoleDetails accepts.
        ''' </summary>
        Public Function GetAllAppPermissionsAccessLevelsForAppRole(ByVal RoleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel) Implements SecurityDataService.ISecurityDataService.GetAllAppPermissionsAccessLevelsForAppRole
            Return MyBase.Channel.GetAllAppPermissionsAccessLevelsForAppRole(RoleID)
        End Function
        
        ''' <summary>
        ''' Sends the role and its permission and access-level rows together. The Integer returned
        ''' comes from the service; RoleDetail is not updated.
        ''' </summary>
        Public Function AddOrUpdateRoleDetails(ByVal RoleDetail As Crossroads.Model.AppRole, ByVal PermissionAndAccessLevelDetails As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As Integer Implements SecurityDataService.ISecurityDataService.AddOrUpdateRoleDetails
            Return MyBase.Channel.AddOrUpdateRoleDetails(RoleDetail, PermissionAndAccessLevelDetails)
        End Function
        
        ''' <summary>
        ''' Deletes by role ID and returns a Boolean.
        ''' </summary>
        Public Function DeleteAppRole(ByVal RoleID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteAppRole
            Return MyBase.Channel.DeleteAppRole(RoleID)
        End Function
        
        ''' <summary>
        ''' No arguments; returns AppPermission objects, the same type as GetAllAppPermissions.
        ''' </summary>
        Public Function GetAllAppPermissionsAndSystemTasks() As System.Collections.Generic.List(Of Crossroads.Model.AppPermission) Implements SecurityDataService.ISecurityDataService.GetAllAppPermissionsAndSystemTasks
            Return MyBase.Channel.GetAllAppPermissionsAndSystemTasks
        End Function
        
        ''' <summary>
        ''' Sends the role ID with the candidate name, following the same ID-plus-value pattern as
        ''' the other duplicate checks.
        ''' </summary>
        Public Function IsRoleNameDuplicate(ByVal RoleID As Integer, ByVal RoleName As String) As Boolean Implements SecurityDataService.ISecurityDataService.IsRoleNameDuplicate
            Return MyBase.Channel.IsRoleNameDuplicate(RoleID, RoleName)
        End Function
        
        ''' <summary>
        ''' Returns full ClinicRoom objects for one clinic.
        ''' </summary>
        Public Function GetClinicRoomsByClinicID(ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicRoom) Implements SecurityDataService.ISecurityDataService.GetClinicRoomsByClinicID
            Return MyBase.Channel.GetClinicRoomsByClinicID(clinicID)
        End Function
        
        ''' <summary>
        ''' appointmentStart and appointmentCutoff are both required Dates, and nothing here checks
        ''' that the first precedes the second.
        ''' </summary>
        Public Function GetClinicRoomsByClinicIDWithDetails(ByVal clinicID As Integer, ByVal appointmentStart As Date, ByVal appointmentCutoff As Date) As System.Collections.Generic.List(Of Crossroads.Model.ClinicRoom) Implements SecurityDataService.ISecurityDataService.GetClinicRoomsByClinicIDWithDetails
            Return MyBase.Channel.GetClinicRoomsByClinicIDWithDetails(clinicID, appointmentStart, appointmentCutoff)
        End Function
        
        ''' <summary>
        ''' Returns one ClinicRoom for one room ID.
        ''' </summary>
        Public Function GetClinicRoombyID(ByVal clinicRoomId As Integer) As Crossroads.Model.ClinicRoom Implements SecurityDataService.ISecurityDataService.GetClinicRoombyID
            Return MyBase.Channel.GetClinicRoombyID(clinicRoomId)
        End Function
        
        ''' <summary>
        ''' Takes a state agency ID and one Date, and returns LocalAgencyFamilyWorkflow rows.
        ''' </summary>
        Public Function GetLocalAgencyFamilyWorkflowsByStateID(ByVal stateAgencyID As Integer, ByVal appointmentDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyFamilyWorkflow) Implements SecurityDataService.ISecurityDataService.GetLocalAgencyFamilyWorkflowsByStateID
            Return MyBase.Channel.GetLocalAgencyFamilyWorkflowsByStateID(stateAgencyID, appointmentDate)
        End Function
        
        ''' <summary>
        ''' Returns one ClinicAppointmentSummary for a clinic and a Date.
        ''' </summary>
        Public Function GetClinicAppointmentSummaryByClinicID(ByVal clinicID As Integer, ByVal appointmentDate As Date) As Crossroads.Model.ClinicAppointmentSummary Implements SecurityDataService.ISecurityDataService.GetClinicAppointmentSummaryByClinicID
            Return MyBase.Channel.GetClinicAppointmentSummaryByClinicID(clinicID, appointmentDate)
        End Function
        
        ''' <summary>
        ''' No arguments; the full AppRole list comes back on each call.
        ''' </summary>
        Public Function GetAppRoles() As System.Collections.Generic.List(Of Crossroads.Model.AppRole) Implements SecurityDataService.ISecurityDataService.GetAppRoles
            Return MyBase.Channel.GetAppRoles
        End Function
        
        ''' <summary>
        ''' AppRole list filtered by a clinic ID.
        ''' </summary>
        Public Function GetAppRolesByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRole) Implements SecurityDataService.ISecurityDataService.GetAppRolesByClinicID
            Return MyBase.Channel.GetAppRolesByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' AppRole list filtered by a local agency ID.
        ''' </summary>
        Public Function GetAppRolesByLocalAgencyID(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRole) Implements SecurityDataService.ISecurityDataService.GetAppRolesByLocalAgencyID
            Return MyBase.Channel.GetAppRolesByLocalAgencyID(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' AppRole list filtered by a state ID.
        ''' </summary>
        Public Function GetAppRolesByStateID(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRole) Implements SecurityDataService.ISecurityDataService.GetAppRolesByStateID
            Return MyBase.Channel.GetAppRolesByStateID(StateID)
        End Function
        
        ''' <summary>
        ''' Looks up an AppUser by String name. GetUser below does the same by Integer ID.
        ''' </summary>
        Public Function GetUserByUserName(ByVal UserName As String) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.GetUserByUserName
            Return MyBase.Channel.GetUserByUserName(UserName)
        End Function
        
        ''' <summary>
        ''' Looks up an AppUser by Integer ID.
        ''' </summary>
        Public Function GetUser(ByVal UserID As Integer) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.GetUser
            Return MyBase.Channel.GetUser(UserID)
        End Function
        
        ''' <summary>
        ''' Returns a Date, a value type, so absence cannot be shown as Nothing here.
        ''' </summary>
        Public Function GetAppUserTimeStamp(ByVal userId As Integer) As Date Implements SecurityDataService.ISecurityDataService.GetAppUserTimeStamp
            Return MyBase.Channel.GetAppUserTimeStamp(userId)
        End Function
        
        ''' <summary>
        ''' Returns just a Boolean for a user name, without transferring an AppUser object.
        ''' </summary>
        Public Function VerifyUserByUserName(ByVal UserName As String) As Boolean Implements SecurityDataService.ISecurityDataService.VerifyUserByUserName
            Return MyBase.Channel.VerifyUserByUserName(UserName)
        End Function
        
        ''' <summary>
        ''' Looks up an AppUser by e-mail String.
        ''' </summary>
        Public Function GetUserByEmailAddress(ByVal EmailAddress As String) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.GetUserByEmailAddress
            Return MyBase.Channel.GetUserByEmailAddress(EmailAddress)
        End Function
        
        ''' <summary>
        ''' ResetPasswordId is a String, not a Guid, so its format is not checked before sending.
        ''' </summary>
        Public Function GetUserByResetPasswordID(ByVal ResetPasswordId As String) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.GetUserByResetPasswordID
            Return MyBase.Channel.GetUserByResetPasswordID(ResetPasswordId)
        End Function
        
        ''' <summary>
        ''' Has the same five ByRef outputs as AuthenticateVendorPortalUser but returns an AppUser.
        ''' After a normal reply, ReturnCode, ClinicStatus, SecurityConfiguration,
        ''' IsExternallyAutheticated and ExternalAutheticationResponseMessage hold the service's
        ''' values; if the call throws, they are left as the caller set them.
        ''' </summary>
        Public Function AuthenticateUser(ByVal UserName As String, ByVal Password As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.AuthenticateUser
            Return MyBase.Channel.AuthenticateUser(UserName, Password, ReturnCode, ClinicStatus, SecurityConfiguration, IsExternallyAutheticated, ExternalAutheticationResponseMessage)
        End Function
        
        ''' <summary>
        ''' Status and ExternalAutheticationResponseMessage are ByRef and come back from the service
        ''' alongside the Boolean result. AppUserType is sent by value.
        ''' </summary>
        Public Function AuthenticateNonExistentUserExternally(ByVal UserName As String, ByVal Password As String, ByVal AppUserType As Crossroads.Model.AppUserType, ByRef Status As Crossroads.Model.AppUser.ReturnCode, ByRef ExternalAutheticationResponseMessage As String) As Boolean Implements SecurityDataService.ISecurityDataService.AuthenticateNonExistentUserExternally
            Return MyBase.Channel.AuthenticateNonExistentUserExternally(UserName, Password, AppUserType, Status, ExternalAutheticationResponseMessage)
        End Function
        
        ''' <summary>
        ''' Sends the user ID and name together and returns a Boolean.
        ''' </summary>
        Public Function RecordSucessfulLogin(ByVal AppUserID As Integer, ByVal UserName As String) As Boolean Implements SecurityDataService.ISecurityDataService.RecordSucessfulLogin
            Return MyBase.Channel.RecordSucessfulLogin(AppUserID, UserName)
        End Function
        
        ''' <summary>
        ''' Its three ByRef outputs have the same types as in AuthenticateUser, though two carry
        ''' different names here (Status, LocationStatus). They are overwritten after a normal
        ''' reply.
        ''' </summary>
        Public Function AuthenticateUserBySecurityQuestion(ByVal UserName As String, ByVal SecurityQuestionResponce As String, ByRef Status As Crossroads.Model.AppUser.ReturnCode, ByRef LocationStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.AuthenticateUserBySecurityQuestion
            Return MyBase.Channel.AuthenticateUserBySecurityQuestion(UserName, SecurityQuestionResponce, Status, LocationStatus, SecurityConfiguration)
        End Function
        
        ''' <summary>
        ''' SecurityGuid is a System.Guid, so it must already be a valid Guid before the call,
        ''' unlike the String GUID parameters elsewhere. ReturnCode, ClinicStatus and
        ''' SecurityConfiguration come back ByRef.
        ''' </summary>
        Public Function AuthenticateUserBySecurityGuid(ByVal UserName As String, ByVal SecurityGuid As System.Guid, ByVal Key As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.AuthenticateUserBySecurityGuid
            Return MyBase.Channel.AuthenticateUserBySecurityGuid(UserName, SecurityGuid, Key, ReturnCode, ClinicStatus, SecurityConfiguration)
        End Function
        
        ''' <summary>
        ''' Same as AuthenticateUserBySecurityGuid except SecurityValue is a String, so no format
        ''' check happens on this side.
        ''' </summary>
        Public Function AuthenticateUserBySecurityValue(ByVal UserName As String, ByVal SecurityValue As String, ByVal Key As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.AuthenticateUserBySecurityValue
            Return MyBase.Channel.AuthenticateUserBySecurityValue(UserName, SecurityValue, Key, ReturnCode, ClinicStatus, SecurityConfiguration)
        End Function
        
        ''' <summary>
        ''' Sends only a user name. The outcome arrives through the three ByRef outputs and the
        ''' returned AppUser.
        ''' </summary>
        Public Function PhalconURLAuthentication(ByVal UserName As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Crossroads.Model.AppUser Implements SecurityDataService.ISecurityDataService.PhalconURLAuthentication
            Return MyBase.Channel.PhalconURLAuthentication(UserName, ReturnCode, ClinicStatus, SecurityConfiguration)
        End Function
        
        ''' <summary>
        ''' AppUserTypeID is ByRef. WCF copies ByRef values back on every normal reply, so the
        ''' caller's Integer takes the service's value even when the Boolean result is False.
        ''' </summary>
        Public Function GetAppUserTypeByUserName(ByVal UserName As String, ByRef AppUserTypeID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.GetAppUserTypeByUserName
            Return MyBase.Channel.GetAppUserTypeByUserName(UserName, AppUserTypeID)
        End Function
        
        ''' <summary>
        ''' Returns PasswordChange records for one user ID.
        ''' </summary>
        Public Function GetPasswordChanges(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PasswordChange) Implements SecurityDataService.ISecurityDataService.GetPasswordChanges
            Return MyBase.Channel.GetPasswordChanges(UserID)
        End Function
        
        ''' <summary>
        ''' SelectedSecurityQuestionID is Nullable and goes as null when Nothing. ReturnCode is
        ''' ByRef and is set from the reply, alongside the returned PasswordChange list.
        ''' </summary>
        Public Function SavePassordChange(ByVal UserID As Integer, ByVal NewPassword As String, ByVal SelectedSecurityQuestionID As System.Nullable(Of Integer), ByVal SecurityQuestionAnswer As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode) As System.Collections.Generic.List(Of Crossroads.Model.PasswordChange) Implements SecurityDataService.ISecurityDataService.SavePassordChange
            Return MyBase.Channel.SavePassordChange(UserID, NewPassword, SelectedSecurityQuestionID, SecurityQuestionAnswer, ReturnCode)
        End Function
        
        ''' <summary>
        ''' Declared as a Sub, so no data comes back, and the AppUser sent is not updated by the
        ''' call.
        ''' </summary>
        Public Sub SaveResetPasswordRequest(ByVal AppUser As Crossroads.Model.AppUser) Implements SecurityDataService.ISecurityDataService.SaveResetPasswordRequest
            MyBase.Channel.SaveResetPasswordRequest(AppUser)
        End Sub
        
        ''' <summary>
        ''' No arguments; each call returns the full SecurityQuestion list.
        ''' </summary>
        Public Function GetAllSecurityQuestions() As System.Collections.Generic.List(Of Crossroads.Model.SecurityQuestion) Implements SecurityDataService.ISecurityDataService.GetAllSecurityQuestions
            Return MyBase.Channel.GetAllSecurityQuestions
        End Function
        
        ''' <summary>
        ''' Sends one SecurityConfiguration and returns an Integer from the service.
        ''' </summary>
        Public Function UpdateSecurityConfiguration(ByVal SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Integer Implements SecurityDataService.ISecurityDataService.UpdateSecurityConfiguration
            Return MyBase.Channel.UpdateSecurityConfiguration(SecurityConfiguration)
        End Function
        
        ''' <summary>
        ''' The question ID list is sent whole together with one configuration ID, and a single
        ''' Boolean is returned.
        ''' </summary>
        Public Function UpdateSecurityQuestions(ByVal SecurityQuestionIDs As System.Collections.Generic.List(Of Integer), ByVal SecurityConfigurationID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateSecurityQuestions
            Return MyBase.Channel.UpdateSecurityQuestions(SecurityQuestionIDs, SecurityConfigurationID)
        End Function
        
        ''' <summary>
        ''' Returns one SecurityQuestion for a user name.
        ''' </summary>
        Public Function GetSecurityQuestion(ByVal UserName As String) As Crossroads.Model.SecurityQuestion Implements SecurityDataService.ISecurityDataService.GetSecurityQuestion
            Return MyBase.Channel.GetSecurityQuestion(UserName)
        End Function
        
        ''' <summary>
        ''' Returns SecurityQuestion objects for an Integer user type ID.
        ''' </summary>
        Public Function GetSecurityQuestions(ByVal UserTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SecurityQuestion) Implements SecurityDataService.ISecurityDataService.GetSecurityQuestions
            Return MyBase.Channel.GetSecurityQuestions(UserTypeID)
        End Function
        
        ''' <summary>
        ''' Returns a SecurityConfiguration for an Integer user type ID.
        ''' GetSecurityConfigurationByTypeName below takes a String instead.
        ''' </summary>
        Public Function GetSecurityConfiguration(ByVal UserTypeID As Integer) As Crossroads.Model.SecurityConfiguration Implements SecurityDataService.ISecurityDataService.GetSecurityConfiguration
            Return MyBase.Channel.GetSecurityConfiguration(UserTypeID)
        End Function
        
        ''' <summary>
        ''' String-keyed counterpart of GetSecurityConfiguration.
        ''' </summary>
        Public Function GetSecurityConfigurationByTypeName(ByVal UserType As String) As Crossroads.Model.SecurityConfiguration Implements SecurityDataService.ISecurityDataService.GetSecurityConfigurationByTypeName
            Return MyBase.Channel.GetSecurityConfigurationByTypeName(UserType)
        End Function
        
        ''' <summary>
        ''' Returns AppUserAppRoleClinic records for one user ID.
        ''' </summary>
        Public Function GetAppUserRolesClinic(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic) Implements SecurityDataService.ISecurityDataService.GetAppUserRolesClinic
            Return MyBase.Channel.GetAppUserRolesClinic(UserID)
        End Function
        
        ''' <summary>
        ''' Returns a Date, which cannot be Nothing.
        ''' </summary>
        Public Function GetNavPageLatestUpdate(ByVal UserID As Integer) As Date Implements SecurityDataService.ISecurityDataService.GetNavPageLatestUpdate
            Return MyBase.Channel.GetNavPageLatestUpdate(UserID)
        End Function
        
        ''' <summary>
        ''' Returns AppRole objects for one user ID.
        ''' </summary>
        Public Function GetAppUserRoles(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRole) Implements SecurityDataService.ISecurityDataService.GetAppUserRoles
            Return MyBase.Channel.GetAppUserRoles(UserID)
        End Function
        
        ''' <summary>
        ''' Returns AppUser objects for one role ID.
        ''' </summary>
        Public Function GetAppUsersByRole(ByVal RoleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUser) Implements SecurityDataService.ISecurityDataService.GetAppUsersByRole
            Return MyBase.Channel.GetAppUsersByRole(RoleID)
        End Function
        
        ''' <summary>
        ''' The parameter is named AppPermissionID, although the member name speaks of a code; it is
        ''' sent as the Integer given.
        ''' </summary>
        Public Function GetAppUsersByAppPermissionCode(ByVal AppPermissionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUser) Implements SecurityDataService.ISecurityDataService.GetAppUsersByAppPermissionCode
            Return MyBase.Channel.GetAppUsersByAppPermissionCode(AppPermissionID)
        End Function
        
        ''' <summary>
        ''' The parameter is named UserID and returns a Person; it is sent unchanged.
        ''' </summary>
        Public Function GetPersonByID(ByVal UserID As Integer) As Crossroads.Model.Person Implements SecurityDataService.ISecurityDataService.GetPersonByID
            Return MyBase.Channel.GetPersonByID(UserID)
        End Function
        
        ''' <summary>
        ''' AppUser list for one clinic ID.
        ''' </summary>
        Public Function GetAppUsersHasAccessToClinic(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUser) Implements SecurityDataService.ISecurityDataService.GetAppUsersHasAccessToClinic
            Return MyBase.Channel.GetAppUsersHasAccessToClinic(ClinicID)
        End Function
        
        ''' <summary>
        ''' AppUser list for one local agency ID.
        ''' </summary>
        Public Function GetAppUsersHasToAccessLocalAgency(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUser) Implements SecurityDataService.ISecurityDataService.GetAppUsersHasToAccessLocalAgency
            Return MyBase.Channel.GetAppUsersHasToAccessLocalAgency(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' LocalAgency list for one user ID.
        ''' </summary>
        Public Function GetLocalAgenciesForUser(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency) Implements SecurityDataService.ISecurityDataService.GetLocalAgenciesForUser
            Return MyBase.Channel.GetLocalAgenciesForUser(UserID)
        End Function
        
        ''' <summary>
        ''' Single LocalAgency looked up by a String name.
        ''' </summary>
        Public Function GetLocalAgencyByName(ByVal LocalAgencyName As String) As Crossroads.Model.LocalAgency Implements SecurityDataService.ISecurityDataService.GetLocalAgencyByName
            Return MyBase.Channel.GetLocalAgencyByName(LocalAgencyName)
        End Function
        
        ''' <summary>
        ''' Clinic list for one user ID.
        ''' </summary>
        Public Function GetClinicsForUser(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Clinic) Implements SecurityDataService.ISecurityDataService.GetClinicsForUser
            Return MyBase.Channel.GetClinicsForUser(UserID)
        End Function
        
        ''' <summary>
        ''' Returns a Date, so there is no null value to mark that nothing was found.
        ''' </summary>
        Public Function GetLocalAgenciesLatestUpdate(ByVal UserID As Integer) As Date Implements SecurityDataService.ISecurityDataService.GetLocalAgenciesLatestUpdate
            Return MyBase.Channel.GetLocalAgenciesLatestUpdate(UserID)
        End Function
        
        ''' <summary>
        ''' Returns a non-nullable Date, like GetLocalAgenciesLatestUpdate.
        ''' </summary>
        Public Function GetClinicsLatestUpdate(ByVal UserID As Integer) As Date Implements SecurityDataService.ISecurityDataService.GetClinicsLatestUpdate
            Return MyBase.Channel.GetClinicsLatestUpdate(UserID)
        End Function
        
        ''' <summary>
        ''' StateAgency list for one user ID.
        ''' </summary>
        Public Function GetStateAgenciesForUser(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAgency) Implements SecurityDataService.ISecurityDataService.GetStateAgenciesForUser
            Return MyBase.Channel.GetStateAgenciesForUser(UserID)
        End Function
        
        ''' <summary>
        ''' Six ByRef lists (Clinics, LocalAgencies, StateAgencies and three Integer ID lists) are
        ''' sent and then replaced by the service's lists after a normal reply. The caller may pass
        ''' them as Nothing. GetSpecialAccessLocation is sent by value as a plain flag.
        ''' </summary>
        Public Function GetWorkLocationListsForUser(ByVal UserID As Integer, ByRef Clinics As System.Collections.Generic.List(Of Crossroads.Model.Clinic), ByRef LocalAgencies As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency), ByRef StateAgencies As System.Collections.Generic.List(Of Crossroads.Model.StateAgency), ByVal GetSpecialAccessLocation As Boolean, ByRef SpeacialAccessClinicIDs As System.Collections.Generic.List(Of Integer), ByRef SpecialLocalAgencyAccessIDs As System.Collections.Generic.List(Of Integer), ByRef SpecialAccessStateAgencyIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements SecurityDataService.ISecurityDataService.GetWorkLocationListsForUser
            Return MyBase.Channel.GetWorkLocationListsForUser(UserID, Clinics, LocalAgencies, StateAgencies, GetSpecialAccessLocation, SpeacialAccessClinicIDs, SpecialLocalAgencyAccessIDs, SpecialAccessStateAgencyIDs)
        End Function
        
        ''' <summary>
        ''' Returns in one Tuple the same six types, in the same order, that
        ''' GetWorkLocationListsForUser hands back through ByRef parameters: Item1 Clinics, Item2
        ''' LocalAgencies, Item3 StateAgencies, and Item4 to Item6 the Integer lists.
        ''' </summary>
        Public Function GetLoggedInUserLocations(ByVal UserID As Integer, ByVal GetSpecialAccessLocation As Boolean) As System.Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.Clinic), System.Collections.Generic.List(Of Crossroads.Model.LocalAgency), System.Collections.Generic.List(Of Crossroads.Model.StateAgency), System.Collections.Generic.List(Of Integer), System.Collections.Generic.List(Of Integer), System.Collections.Generic.List(Of Integer)) Implements SecurityDataService.ISecurityDataService.GetLoggedInUserLocations
            Return MyBase.Channel.GetLoggedInUserLocations(UserID, GetSpecialAccessLocation)
        End Function
        
        ''' <summary>
        ''' StateAgencyID, LocalAgencyID and ClinicID are Nullable, so a level can be sent as null.
        ''' UserID is required.
        ''' </summary>
        Public Function AddOrUpdateUserDefaultLocation(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As Boolean Implements SecurityDataService.ISecurityDataService.AddOrUpdateUserDefaultLocation
            Return MyBase.Channel.AddOrUpdateUserDefaultLocation(UserID, StateAgencyID, LocalAgencyID, ClinicID)
        End Function
        
        ''' <summary>
        ''' Takes the same four location arguments as GetNavPages and returns
        ''' AppRoleAppPermissionAccessLevel rows.
        ''' </summary>
        Public Function GetAppRoleAppPermissionAccessLevels(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel) Implements SecurityDataService.ISecurityDataService.GetAppRoleAppPermissionAccessLevels
            Return MyBase.Channel.GetAppRoleAppPermissionAccessLevels(UserID, StateAgencyID, LocalAgencyID, ClinicID)
        End Function
        
        ''' <summary>
        ''' Same arguments and row type as GetAppRoleAppPermissionAccessLevels, but it invokes a
        ''' separate operation.
        ''' </summary>
        Public Function GetAppRoleAppPermissionAfterHoursAccessLevels(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel) Implements SecurityDataService.ISecurityDataService.GetAppRoleAppPermissionAfterHoursAccessLevels
            Return MyBase.Channel.GetAppRoleAppPermissionAfterHoursAccessLevels(UserID, StateAgencyID, LocalAgencyID, ClinicID)
        End Function
        
        ''' <summary>
        ''' Takes a user ID and a permission code, and returns LocalAgency objects.
        ''' </summary>
        Public Function GetLocalAgenciesByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency) Implements SecurityDataService.ISecurityDataService.GetLocalAgenciesByAppUserAppPermissionCode
            Return MyBase.Channel.GetLocalAgenciesByAppUserAppPermissionCode(UserID, AppPermissionCode)
        End Function
        
        ''' <summary>
        ''' Same two Integers as GetLocalAgenciesByAppUserAppPermissionCode, returning StateAgency
        ''' objects.
        ''' </summary>
        Public Function GetStateAgenciesByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAgency) Implements SecurityDataService.ISecurityDataService.GetStateAgenciesByAppUserAppPermissionCode
            Return MyBase.Channel.GetStateAgenciesByAppUserAppPermissionCode(UserID, AppPermissionCode)
        End Function
        
        ''' <summary>
        ''' Same four location arguments as GetNavPages, returning AppPermission objects.
        ''' </summary>
        Public Function GetAppPermissionsByUserLocation(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.AppPermission) Implements SecurityDataService.ISecurityDataService.GetAppPermissionsByUserLocation
            Return MyBase.Channel.GetAppPermissionsByUserLocation(UserID, StateAgencyID, LocalAgencyID, ClinicID)
        End Function
        
        ''' <summary>
        ''' SampleLevel is a String and SampleLevelLocationID an Integer, both sent as given.
        ''' </summary>
        Public Function GetSurveyDistributionList(ByVal SampleLevel As String, ByVal SampleLevelLocationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SurveyDistributionList) Implements SecurityDataService.ISecurityDataService.GetSurveyDistributionList
            Return MyBase.Channel.GetSurveyDistributionList(SampleLevel, SampleLevelLocationID)
        End Function
        
        ''' <summary>
        ''' Clinics, LocalAgencies and StateAgencies are ByRef and are replaced by the service's
        ''' lists after a normal reply. This is the three-list form of GetWorkLocationListsForUser,
        ''' without the special-access lists.
        ''' </summary>
        Public Function GetWorkLocationsForUser(ByVal UserID As Integer, ByRef Clinics As System.Collections.Generic.List(Of Crossroads.Model.Clinic), ByRef LocalAgencies As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency), ByRef StateAgencies As System.Collections.Generic.List(Of Crossroads.Model.StateAgency)) As Boolean Implements SecurityDataService.ISecurityDataService.GetWorkLocationsForUser
            Return MyBase.Channel.GetWorkLocationsForUser(UserID, Clinics, LocalAgencies, StateAgencies)
        End Function
        
        ''' <summary>
        ''' Returns one Phone for one ID.
        ''' </summary>
        Public Function GetPhone(ByVal PhoneID As Integer) As Crossroads.Model.Phone Implements SecurityDataService.ISecurityDataService.GetPhone
            Return MyBase.Channel.GetPhone(PhoneID)
        End Function
        
        ''' <summary>
        ''' Returns an AssociatedLocationStatus, the same type the authentication members hand back
        ''' through ByRef parameters.
        ''' </summary>
        Public Function GetAssociatedUserLocationStatus(ByVal UserID As Integer) As Crossroads.Model.AssociatedLocationStatus Implements SecurityDataService.ISecurityDataService.GetAssociatedUserLocationStatus
            Return MyBase.Channel.GetAssociatedUserLocationStatus(UserID)
        End Function
        
        ''' <summary>
        ''' Integer IDs only; GetLocalAgenciesByAppUserAppPermissionCode returns the full objects
        ''' for the same arguments.
        ''' </summary>
        Public Function GetLocalAgencyIDsByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Integer) Implements SecurityDataService.ISecurityDataService.GetLocalAgencyIDsByAppUserAppPermissionCode
            Return MyBase.Channel.GetLocalAgencyIDsByAppUserAppPermissionCode(UserID, AppPermissionCode)
        End Function
        
        ''' <summary>
        ''' LocalAgency list for one state agency ID.
        ''' </summary>
        Public Function GetLocalAgenciesByStateAgencyID(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency) Implements SecurityDataService.ISecurityDataService.GetLocalAgenciesByStateAgencyID
            Return MyBase.Channel.GetLocalAgenciesByStateAgencyID(StateAgencyID)
        End Function
        
        ''' <summary>
        ''' The whole ID list goes in one request, and the Clinic objects come back in one list.
        ''' </summary>
        Public Function GetClinicsByLocalAgencyIDs(ByVal LocalAgencyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Clinic) Implements SecurityDataService.ISecurityDataService.GetClinicsByLocalAgencyIDs
            Return MyBase.Channel.GetClinicsByLocalAgencyIDs(LocalAgencyIDs)
        End Function
        
        ''' <summary>
        ''' Integer IDs only; compare GetClinicsByAppUserAppPermissionCode just below.
        ''' </summary>
        Public Function GetClinicIDsByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Integer) Implements SecurityDataService.ISecurityDataService.GetClinicIDsByAppUserAppPermissionCode
            Return MyBase.Channel.GetClinicIDsByAppUserAppPermissionCode(UserID, AppPermissionCode)
        End Function
        
        ''' <summary>
        ''' Full Clinic objects for the same two Integers that
        ''' GetClinicIDsByAppUserAppPermissionCode takes.
        ''' </summary>
        Public Function GetClinicsByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Clinic) Implements SecurityDataService.ISecurityDataService.GetClinicsByAppUserAppPermissionCode
            Return MyBase.Channel.GetClinicsByAppUserAppPermissionCode(UserID, AppPermissionCode)
        End Function
        
        ''' <summary>
        ''' Declared as a Sub taking seven arguments. PhoneNumber is a plain String, and neither the
        ''' Clinic, Person nor Address objects are updated by the call.
        ''' </summary>
        Public Sub SaveorUpdateClinicInEBT(ByVal Clinic As Crossroads.Model.Clinic, ByVal LocalAgencyID As Integer, ByVal PhoneNumber As String, ByVal Person As Crossroads.Model.Person, ByVal Address As Crossroads.Model.Address, ByVal StateAgencyID As Integer, ByVal IsDisconnected As Boolean) Implements SecurityDataService.ISecurityDataService.SaveorUpdateClinicInEBT
            MyBase.Channel.SaveorUpdateClinicInEBT(Clinic, LocalAgencyID, PhoneNumber, Person, Address, StateAgencyID, IsDisconnected)
        End Sub
        
        ''' <summary>
        ''' Declared as a Sub with the same shape as SaveorUpdateClinicInEBT, minus a separate
        ''' LocalAgencyID, since the LocalAgency object is passed instead.
        ''' </summary>
        Public Sub SaveOrUpdateLAInEBT(ByVal LocalAgency As Crossroads.Model.LocalAgency, ByVal PhoneNumber As String, ByVal Person As Crossroads.Model.Person, ByVal Address As Crossroads.Model.Address, ByVal StateAgencyID As Integer, ByVal IsDisconnected As Boolean) Implements SecurityDataService.ISecurityDataService.SaveOrUpdateLAInEBT
            MyBase.Channel.SaveOrUpdateLAInEBT(LocalAgency, PhoneNumber, Person, Address, StateAgencyID, IsDisconnected)
        End Sub
        
        ''' <summary>
        ''' Sends the user name and password and returns a UserAuthenticationResponse object.
        ''' Protection of the password in transit rests on the configured binding.
        ''' </summary>
        Public Function AuthenticateUserOnActiveDirectory(ByVal userName As String, ByVal password As String) As Crossroads.Model.UserAuthenticationResponse Implements SecurityDataService.ISecurityDataService.AuthenticateUserOnActiveDirectory
            Return MyBase.Channel.AuthenticateUserOnActiveDirectory(userName, password)
        End Function
        
        ''' <summary>
        ''' Returns a Tuple of UserProfileResponse, Boolean, String and Boolean in that order.
        ''' GetUserProfileFromNCID, GetUserProfileFromNCIDByGuid and
        ''' GetExternalUserProfileInformation return the same shape.
        ''' </summary>
        Public Function GetUserProfileFromActiveDirectory(ByVal userId As String, ByVal userName As String, ByVal password As String) As System.Tuple(Of Crossroads.Model.UserProfileResponse, Boolean, String, Boolean) Implements SecurityDataService.ISecurityDataService.GetUserProfileFromActiveDirectory
            Return MyBase.Channel.GetUserProfileFromActiveDirectory(userId, userName, password)
        End Function
        
        ''' <summary>
        ''' Returns a Date, which cannot be Nothing, so there is no null for a missing value.
        ''' </summary>
        Public Function GetUserPasswordExpiryDateFromActiveDirectory(ByVal userId As String, ByVal userName As String, ByVal password As String) As Date Implements SecurityDataService.ISecurityDataService.GetUserPasswordExpiryDateFromActiveDirectory
            Return MyBase.Channel.GetUserPasswordExpiryDateFromActiveDirectory(userId, userName, password)
        End Function
        
        ''' <summary>
        ''' Sends a UserProfileResponse, the type found in Item1 of the profile tuples, and returns
        ''' a Boolean.
        ''' </summary>
        Public Function UpdateActiveDirectoryUserProfile(ByVal UserProfileResponse As Crossroads.Model.UserProfileResponse) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateActiveDirectoryUserProfile
            Return MyBase.Channel.UpdateActiveDirectoryUserProfile(UserProfileResponse)
        End Function
        
        ''' <summary>
        ''' BypassGuidCheck travels as a plain flag with the credentials.
        ''' </summary>
        Public Function AuthenticateUserOnNcid(ByVal userId As String, ByVal password As String, ByVal BypassGuidCheck As Boolean) As Crossroads.Model.UserAuthenticationResponse Implements SecurityDataService.ISecurityDataService.AuthenticateUserOnNcid
            Return MyBase.Channel.AuthenticateUserOnNcid(userId, password, BypassGuidCheck)
        End Function
        
        ''' <summary>
        ''' Same four-item tuple as GetUserProfileFromActiveDirectory, keyed by a single String.
        ''' </summary>
        Public Function GetUserProfileFromNCID(ByVal userid As String) As System.Tuple(Of Crossroads.Model.UserProfileResponse, Boolean, String, Boolean) Implements SecurityDataService.ISecurityDataService.GetUserProfileFromNCID
            Return MyBase.Channel.GetUserProfileFromNCID(userid)
        End Function
        
        ''' <summary>
        ''' Same tuple shape; the key here is a String named Guid, not a System.Guid, so its format
        ''' is not checked.
        ''' </summary>
        Public Function GetUserProfileFromNCIDByGuid(ByVal Guid As String) As System.Tuple(Of Crossroads.Model.UserProfileResponse, Boolean, String, Boolean) Implements SecurityDataService.ISecurityDataService.GetUserProfileFromNCIDByGuid
            Return MyBase.Channel.GetUserProfileFromNCIDByGuid(Guid)
        End Function
        
        ''' <summary>
        ''' Both userid and Guid are always sent, whatever GetByGuid holds. The result has the same
        ''' four-item tuple shape.
        ''' </summary>
        Public Function GetExternalUserProfileInformation(ByVal userid As String, ByVal Guid As String, ByVal GetByGuid As Boolean) As System.Tuple(Of Crossroads.Model.UserProfileResponse, Boolean, String, Boolean) Implements SecurityDataService.ISecurityDataService.GetExternalUserProfileInformation
            Return MyBase.Channel.GetExternalUserProfileInformation(userid, Guid, GetByGuid)
        End Function
        
        ''' <summary>
        ''' Takes a UserProfileResponse and returns a Boolean.
        ''' </summary>
        Public Function UpdateExternalUserProfileInformation(ByVal UserProfileResponse As Crossroads.Model.UserProfileResponse) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateExternalUserProfileInformation
            Return MyBase.Channel.UpdateExternalUserProfileInformation(UserProfileResponse)
        End Function
        
        ''' <summary>
        ''' All four parameters are ByRef Strings. Their current values are sent, so Nothing is
        ''' allowed, and after a normal reply each holds the service's String. They are Strings, not
        ''' Booleans, so any parsing into flags is the caller's job.
        ''' </summary>
        Public Function GetAuthenticationConfigurationValues(ByRef PerformExternalAuthentication As String, ByRef NonStaffAuthenticateExternal As String, ByRef AllowExternalStaffProfileUpdate As String, ByRef ExternalSystemProvidesGUID As String) As Boolean Implements SecurityDataService.ISecurityDataService.GetAuthenticationConfigurationValues
            Return MyBase.Channel.GetAuthenticationConfigurationValues(PerformExternalAuthentication, NonStaffAuthenticateExternal, AllowExternalStaffProfileUpdate, ExternalSystemProvidesGUID)
        End Function
        
        ''' <summary>
        ''' Looks up a configuration value by a String key and returns the String as received.
        ''' </summary>
        Public Function GetConfigurationValue(ByVal key As String) As String Implements SecurityDataService.ISecurityDataService.GetConfigurationValue
            Return MyBase.Channel.GetConfigurationValue(key)
        End Function
        
        ''' <summary>
        ''' No arguments; returns the full StaffTrainingType list.
        ''' </summary>
        Public Function GetAllStaffTrainingTypes() As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingType) Implements SecurityDataService.ISecurityDataService.GetAllStaffTrainingTypes
            Return MyBase.Channel.GetAllStaffTrainingTypes
        End Function
        
        ''' <summary>
        ''' Returns an Integer from the service; the StaffTrainingType object sent is not updated.
        ''' </summary>
        Public Function AddOrUpdateStaffTrainingType(ByVal StaffTrainingType As Crossroads.Model.StaffTrainingType) As Integer Implements SecurityDataService.ISecurityDataService.AddOrUpdateStaffTrainingType
            Return MyBase.Channel.AddOrUpdateStaffTrainingType(StaffTrainingType)
        End Function
        
        ''' <summary>
        ''' Takes the whole StaffTrainingType object rather than an ID.
        ''' </summary>
        Public Function DeleteStaffTrainingType(ByVal StaffTrainingType As Crossroads.Model.StaffTrainingType) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteStaffTrainingType
            Return MyBase.Channel.DeleteStaffTrainingType(StaffTrainingType)
        End Function
        
        ''' <summary>
        ''' Takes a user ID and a role ID and returns a Boolean.
        ''' </summary>
        Public Function AssignNewStaffTrainingsByAppUserIDAppRoleID(ByVal AppUserID As Integer, ByVal AppRoleID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.AssignNewStaffTrainingsByAppUserIDAppRoleID
            Return MyBase.Channel.AssignNewStaffTrainingsByAppUserIDAppRoleID(AppUserID, AppRoleID)
        End Function
        
        ''' <summary>
        ''' Returns one StaffTrainingType for an ID.
        ''' </summary>
        Public Function GetStaffTrainingTypeByID(ByVal StaffTrainingTypeID As Integer) As Crossroads.Model.StaffTrainingType Implements SecurityDataService.ISecurityDataService.GetStaffTrainingTypeByID
            Return MyBase.Channel.GetStaffTrainingTypeByID(StaffTrainingTypeID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer from the service; the passed history object keeps its original
        ''' values.
        ''' </summary>
        Public Function AddOrUpdateStaffTrainingHistory(ByVal passedStaffTrainingHistory As Crossroads.Model.StaffTrainingHistory) As Integer Implements SecurityDataService.ISecurityDataService.AddOrUpdateStaffTrainingHistory
            Return MyBase.Channel.AddOrUpdateStaffTrainingHistory(passedStaffTrainingHistory)
        End Function
        
        ''' <summary>
        ''' Returns one StaffTrainingHistory for an ID.
        ''' </summary>
        Public Function GetStaffTrainingHistoryByID(ByVal StaffTrainingHistoryID As Integer) As Crossroads.Model.StaffTrainingHistory Implements SecurityDataService.ISecurityDataService.GetStaffTrainingHistoryByID
            Return MyBase.Channel.GetStaffTrainingHistoryByID(StaffTrainingHistoryID)
        End Function
        
        ''' <summary>
        ''' Sends a list of user IDs in one request and returns StaffTrainingHistory objects.
        ''' </summary>
        Public Function GetAllStaffTrainingHistorysByAppUserIDs(ByVal AppUserIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory) Implements SecurityDataService.ISecurityDataService.GetAllStaffTrainingHistorysByAppUserIDs
            Return MyBase.Channel.GetAllStaffTrainingHistorysByAppUserIDs(AppUserIDs)
        End Function
        
        ''' <summary>
        ''' Takes the whole StaffTrainingHistory object, not its ID.
        ''' </summary>
        Public Function DeleteStaffTrainingHistory(ByVal passedStaffTrainingHistory As Crossroads.Model.StaffTrainingHistory) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteStaffTrainingHistory
            Return MyBase.Channel.DeleteStaffTrainingHistory(passedStaffTrainingHistory)
        End Function
        
        ''' <summary>
        ''' Sends two StaffTrainingHistory objects together, the previous and the current, in one
        ''' request.
        ''' </summary>
        Public Function UpdateUserTrainingStatusAcrossAllRoles(ByVal PreviousStaffTrainingHistory As Crossroads.Model.StaffTrainingHistory, ByVal CurrentStaffTrainingHistory As Crossroads.Model.StaffTrainingHistory) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateUserTrainingStatusAcrossAllRoles
            Return MyBase.Channel.UpdateUserTrainingStatusAcrossAllRoles(PreviousStaffTrainingHistory, CurrentStaffTrainingHistory)
        End Function
        
        ''' <summary>
        ''' Returns StaffEventToRole rows for one event ID.
        ''' </summary>
        Public Function GetStaffEventToRolesByStaffEventID(ByVal StaffEventID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToRole) Implements SecurityDataService.ISecurityDataService.GetStaffEventToRolesByStaffEventID
            Return MyBase.Channel.GetStaffEventToRolesByStaffEventID(StaffEventID)
        End Function
        
        ''' <summary>
        ''' No arguments; returns every StaffTrainingHistory the service sends.
        ''' </summary>
        Public Function GetAllStaffTrainingHistorys() As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory) Implements SecurityDataService.ISecurityDataService.GetAllStaffTrainingHistorys
            Return MyBase.Channel.GetAllStaffTrainingHistorys
        End Function
        
        ''' <summary>
        ''' Filtered by a training status ID.
        ''' </summary>
        Public Function GetAllStaffTrainingHistorysByTrainingStatusID(ByVal TrainingStatusID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory) Implements SecurityDataService.ISecurityDataService.GetAllStaffTrainingHistorysByTrainingStatusID
            Return MyBase.Channel.GetAllStaffTrainingHistorysByTrainingStatusID(TrainingStatusID)
        End Function
        
        ''' <summary>
        ''' Filtered by one user ID; GetAllStaffTrainingHistorysByAppUserIDs above takes a list.
        ''' </summary>
        Public Function GetAllStaffTrainingHistorysByAppUserID(ByVal AppUserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory) Implements SecurityDataService.ISecurityDataService.GetAllStaffTrainingHistorysByAppUserID
            Return MyBase.Channel.GetAllStaffTrainingHistorysByAppUserID(AppUserID)
        End Function
        
        ''' <summary>
        ''' Filtered by a role ID.
        ''' </summary>
        Public Function GetAllStaffTrainingHistorysByAppRoleID(ByVal AppRoleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory) Implements SecurityDataService.ISecurityDataService.GetAllStaffTrainingHistorysByAppRoleID
            Return MyBase.Channel.GetAllStaffTrainingHistorysByAppRoleID(AppRoleID)
        End Function
        
        ''' <summary>
        ''' Filtered by a training type ID.
        ''' </summary>
        Public Function GetAllStaffTrainingHistorysByStaffTrainingTypeID(ByVal StaffTrainingTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory) Implements SecurityDataService.ISecurityDataService.GetAllStaffTrainingHistorysByStaffTrainingTypeID
            Return MyBase.Channel.GetAllStaffTrainingHistorysByStaffTrainingTypeID(StaffTrainingTypeID)
        End Function
        
        ''' <summary>
        ''' Filtered by a staff event staff ID.
        ''' </summary>
        Public Function GetAllStaffTrainingHistorysByStaffEventStaffID(ByVal StaffEventStaffID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory) Implements SecurityDataService.ISecurityDataService.GetAllStaffTrainingHistorysByStaffEventStaffID
            Return MyBase.Channel.GetAllStaffTrainingHistorysByStaffEventStaffID(StaffEventStaffID)
        End Function
        
        ''' <summary>
        ''' Returns a three-item Tuple: two lists of six-item rows (Integer, four Strings, then a
        ''' List(Of Integer)) and a list of StaffTrainingHistory. The two row lists share one type,
        ''' so only their position tells them apart.
        ''' </summary>
        Public Function GetStaffTrainingHistoriesByLocalAgency(ByVal LocalAgencyID As Integer) As System.Tuple(Of System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)) Implements SecurityDataService.ISecurityDataService.GetStaffTrainingHistoriesByLocalAgency
            Return MyBase.Channel.GetStaffTrainingHistoriesByLocalAgency(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Returns a four-item Tuple. Item1 is a list of Integer and List(Of Integer) pairs, Item2
        ''' and Item3 are lists of the same six-item rows as GetStaffTrainingHistoriesByLocalAgency,
        ''' and Item4 holds the StaffTrainingHistory list.
        ''' </summary>
        Public Function GetStaffTrainingHistoriesByClinics(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Tuple(Of System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)) Implements SecurityDataService.ISecurityDataService.GetStaffTrainingHistoriesByClinics
            Return MyBase.Channel.GetStaffTrainingHistoriesByClinics(ClinicIDs)
        End Function
        
        ''' <summary>
        ''' Has the same three-item Tuple shape as GetStaffTrainingHistoriesByLocalAgency, keyed by
        ''' one user ID.
        ''' </summary>
        Public Function GetUserStatusActiveRolesAndStaffTrainingHistories(ByVal UserID As Integer) As System.Tuple(Of System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)) Implements SecurityDataService.ISecurityDataService.GetUserStatusActiveRolesAndStaffTrainingHistories
            Return MyBase.Channel.GetUserStatusActiveRolesAndStaffTrainingHistories(UserID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer from the service; the passed object is not updated.
        ''' </summary>
        Public Function AddOrUpdateAppRoletoStaffTrainingType(ByVal passedAppRoletoStaffTrainingType As Crossroads.Model.AppRoletoStaffTrainingType) As Integer Implements SecurityDataService.ISecurityDataService.AddOrUpdateAppRoletoStaffTrainingType
            Return MyBase.Channel.AddOrUpdateAppRoletoStaffTrainingType(passedAppRoletoStaffTrainingType)
        End Function
        
        ''' <summary>
        ''' Takes the whole AppRoletoStaffTrainingType object rather than an ID.
        ''' </summary>
        Public Function DeleteAppRoletoStaffTrainingType(ByVal passedAppRoletoStaffTrainingType As Crossroads.Model.AppRoletoStaffTrainingType) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteAppRoletoStaffTrainingType
            Return MyBase.Channel.DeleteAppRoletoStaffTrainingType(passedAppRoletoStaffTrainingType)
        End Function
        
        ''' <summary>
        ''' No arguments; returns the full list of AppRoletoStaffTrainingType.
        ''' </summary>
        Public Function GetAllAppRoletoStaffTrainingTypes() As System.Collections.Generic.List(Of Crossroads.Model.AppRoletoStaffTrainingType) Implements SecurityDataService.ISecurityDataService.GetAllAppRoletoStaffTrainingTypes
            Return MyBase.Channel.GetAllAppRoletoStaffTrainingTypes
        End Function
        
        ''' <summary>
        ''' Filtered by a role ID.
        ''' </summary>
        Public Function GetAllAppRoletoStaffTrainingTypesByAppRoleID(ByVal AppRoleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRoletoStaffTrainingType) Implements SecurityDataService.ISecurityDataService.GetAllAppRoletoStaffTrainingTypesByAppRoleID
            Return MyBase.Channel.GetAllAppRoletoStaffTrainingTypesByAppRoleID(AppRoleID)
        End Function
        
        ''' <summary>
        ''' Filtered by a staff training type ID.
        ''' </summary>
        Public Function GetAllAppRoletoStaffTrainingTypesByStaffTrainingTypeID(ByVal StaffTrainingTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRoletoStaffTrainingType) Implements SecurityDataService.ISecurityDataService.GetAllAppRoletoStaffTrainingTypesByStaffTrainingTypeID
            Return MyBase.Channel.GetAllAppRoletoStaffTrainingTypesByStaffTrainingTypeID(StaffTrainingTypeID)
        End Function
        
        ''' <summary>
        ''' Returns AppUserAppRoleClinic records for one user ID, like GetAppUserRolesClinic.
        ''' </summary>
        Public Function GetAllAppUserAppRoleClinicByAppUserID(ByVal AppUserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic) Implements SecurityDataService.ISecurityDataService.GetAllAppUserAppRoleClinicByAppUserID
            Return MyBase.Channel.GetAllAppUserAppRoleClinicByAppUserID(AppUserID)
        End Function
        
        ''' <summary>
        ''' StaffID is Nullable and goes as null when Nothing, while the logged-in user ID and the
        ''' permission ID are required.
        ''' </summary>
        Public Function GetCommonWorkLocationClinicIDsAmidLoggedInUserAndStaff(ByVal LoggedInUserID As Integer, ByVal StaffID As System.Nullable(Of Integer), ByVal StaffTrainingMasterCalendarAppPermissionID As Integer) As System.Collections.Generic.List(Of Integer) Implements SecurityDataService.ISecurityDataService.GetCommonWorkLocationClinicIDsAmidLoggedInUserAndStaff
            Return MyBase.Channel.GetCommonWorkLocationClinicIDsAmidLoggedInUserAndStaff(LoggedInUserID, StaffID, StaffTrainingMasterCalendarAppPermissionID)
        End Function
        
        ''' <summary>
        ''' Returns StaffEducation records for one user ID.
        ''' </summary>
        Public Function GetStaffEducationByAppUserID(ByVal AppUserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEducation) Implements SecurityDataService.ISecurityDataService.GetStaffEducationByAppUserID
            Return MyBase.Channel.GetStaffEducationByAppUserID(AppUserID)
        End Function
        
        ''' <summary>
        ''' Deletes by education ID and returns a Boolean.
        ''' </summary>
        Public Function DeleteStaffEducation(ByVal StaffEducationID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteStaffEducation
            Return MyBase.Channel.DeleteStaffEducation(StaffEducationID)
        End Function
        
        ''' <summary>
        ''' The returned StaffEducation is a new object from the reply.
        ''' EducationInformationRequestComplete travels as a separate flag.
        ''' </summary>
        Public Function AddOrUpdateStaffEducation(ByVal StaffEducation As Crossroads.Model.StaffEducation, ByVal EducationInformationRequestComplete As Boolean) As Crossroads.Model.StaffEducation Implements SecurityDataService.ISecurityDataService.AddOrUpdateStaffEducation
            Return MyBase.Channel.AddOrUpdateStaffEducation(StaffEducation, EducationInformationRequestComplete)
        End Function
        
        ''' <summary>
        ''' Sends one LoginHistory object and returns a Boolean.
        ''' </summary>
        Public Function AddOrUpdateLoginHistory(ByVal UserLoginHistory As Crossroads.Model.LoginHistory) As Boolean Implements SecurityDataService.ISecurityDataService.AddOrUpdateLoginHistory
            Return MyBase.Channel.AddOrUpdateLoginHistory(UserLoginHistory)
        End Function
        
        ''' <summary>
        ''' Sends user ID, page ID and a success flag together.
        ''' </summary>
        Public Function UpdateAppUserLoginHistory(ByVal UserID As Integer, ByVal NavPageID As Integer, ByVal IsSuccessFul As Boolean) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateAppUserLoginHistory
            Return MyBase.Channel.UpdateAppUserLoginHistory(UserID, NavPageID, IsSuccessFul)
        End Function
        
        ''' <summary>
        ''' Returns a single LoginHistory chosen by user ID and the IsSuccessful flag.
        ''' </summary>
        Public Function GetLoginHistory(ByVal UserID As Integer, ByVal IsSuccessful As Boolean) As Crossroads.Model.LoginHistory Implements SecurityDataService.ISecurityDataService.GetLoginHistory
            Return MyBase.Channel.GetLoginHistory(UserID, IsSuccessful)
        End Function
        
        ''' <summary>
        ''' The address comes from the remote operation, not from the local machine, and arrives
        ''' deserialized as an IPAddress.
        ''' </summary>
        Public Function GetIPAddress() As System.Net.IPAddress Implements SecurityDataService.ISecurityDataService.GetIPAddress
            ' A no-argument call written without parentheses; each use is still a round trip.
            Return MyBase.Channel.GetIPAddress
        End Function
        
        ''' <summary>
        ''' Returns an Integer from the service; the AppUser sent is not updated.
        ''' </summary>
        Public Function SaveOrUpdateUserProfile(ByVal AppUser As Crossroads.Model.AppUser) As Integer Implements SecurityDataService.ISecurityDataService.SaveOrUpdateUserProfile
            Return MyBase.Channel.SaveOrUpdateUserProfile(AppUser)
        End Function
        
        ''' <summary>
        ''' Sends a user ID and a family ID and returns a Boolean.
        ''' </summary>
        Public Function AddAppUserToFamily(ByVal AppUserID As Integer, ByVal FamilyID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.AddAppUserToFamily
            Return MyBase.Channel.AddAppUserToFamily(AppUserID, FamilyID)
        End Function
        
        ''' <summary>
        ''' Returns a plain Integer for one family ID.
        ''' </summary>
        Public Function GetAppUserToFamilyIDCounts(ByVal FamilyID As Integer) As Integer Implements SecurityDataService.ISecurityDataService.GetAppUserToFamilyIDCounts
            Return MyBase.Channel.GetAppUserToFamilyIDCounts(FamilyID)
        End Function
        
        ''' <summary>
        ''' Returns a plain Integer, not Nullable, so there is no null to mark absence.
        ''' </summary>
        Public Function GetAppUserToFamilyByAppUserID(ByVal AppUserID As Integer) As Integer Implements SecurityDataService.ISecurityDataService.GetAppUserToFamilyByAppUserID
            Return MyBase.Channel.GetAppUserToFamilyByAppUserID(AppUserID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer; the Person object sent keeps its original values.
        ''' </summary>
        Public Function SaveOrUpdatePerson(ByVal Person As Crossroads.Model.Person) As Integer Implements SecurityDataService.ISecurityDataService.SaveOrUpdatePerson
            Return MyBase.Channel.SaveOrUpdatePerson(Person)
        End Function
        
        ''' <summary>
        ''' Takes one state agency ID and returns a Boolean.
        ''' </summary>
        Public Function IsEBTEnabled(ByVal StateAgencyID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.IsEBTEnabled
            Return MyBase.Channel.IsEBTEnabled(StateAgencyID)
        End Function
        
        ''' <summary>
        ''' Sends the whole holiday list with a state agency ID and an Integer Year, and returns a
        ''' single Boolean.
        ''' </summary>
        Public Function AddorUpdateStateHolidays(ByVal stateAgencyID As Integer, ByVal Holidays As System.Collections.Generic.List(Of Crossroads.Model.Holiday), ByVal Year As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.AddorUpdateStateHolidays
            Return MyBase.Channel.AddorUpdateStateHolidays(stateAgencyID, Holidays, Year)
        End Function
        
        ''' <summary>
        ''' ZipCode is a String and Miles an Integer, both sent without checks on this side.
        ''' </summary>
        Public Function GetClinicsByMiles(ByVal ZipCode As String, ByVal Miles As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicSearch) Implements SecurityDataService.ISecurityDataService.GetClinicsByMiles
            Return MyBase.Channel.GetClinicsByMiles(ZipCode, Miles)
        End Function
        
        ''' <summary>
        ''' EffectiveStartDate is a required Date, while EffectiveEndDate is Nullable and goes as
        ''' null when Nothing. The Integer result comes from the service.
        ''' </summary>
        Public Function UpdateRegionalAreaBasicInfo(ByVal RegionalAreaID As Integer, ByVal StateAgencyID As Integer, ByVal AlternateId As String, ByVal RegionalAreaName As String, ByVal EmailAddress As String, ByVal EffectiveStartDate As Date, ByVal EffectiveEndDate As System.Nullable(Of Date)) As Integer Implements SecurityDataService.ISecurityDataService.UpdateRegionalAreaBasicInfo
            Return MyBase.Channel.UpdateRegionalAreaBasicInfo(RegionalAreaID, StateAgencyID, AlternateId, RegionalAreaName, EmailAddress, EffectiveStartDate, EffectiveEndDate)
        End Function
        
        ''' <summary>
        ''' Returns one RegionalArea for an ID.
        ''' </summary>
        Public Function GetRegionalArea(ByVal RegionalAreaID As Integer) As Crossroads.Model.RegionalArea Implements SecurityDataService.ISecurityDataService.GetRegionalArea
            Return MyBase.Channel.GetRegionalArea(RegionalAreaID)
        End Function
        
        ''' <summary>
        ''' Returns RegionalAreaTransport rows for a state agency and one effective Date.
        ''' </summary>
        Public Function GetRegionalAreaAssociations(ByVal StateAgencyID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.RegionalAreaTransport) Implements SecurityDataService.ISecurityDataService.GetRegionalAreaAssociations
            Return MyBase.Channel.GetRegionalAreaAssociations(StateAgencyID, EffectiveDate)
        End Function
        
        ''' <summary>
        ''' The parameter is named TimeframeDefinition but typed RegionalAreaClinic; the Integer
        ''' result comes from the service.
        ''' </summary>
        Public Function SaveRegionalAreaClinic(ByVal TimeframeDefinition As Crossroads.Model.RegionalAreaClinic) As Integer Implements SecurityDataService.ISecurityDataService.SaveRegionalAreaClinic
            Return MyBase.Channel.SaveRegionalAreaClinic(TimeframeDefinition)
        End Function
        
        ''' <summary>
        ''' The parameter is named TimeframeDefinitionID and is sent as the Integer given.
        ''' </summary>
        Public Function DeleteRegionalAreaClinic(ByVal TimeframeDefinitionID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteRegionalAreaClinic
            Return MyBase.Channel.DeleteRegionalAreaClinic(TimeframeDefinitionID)
        End Function
        
        ''' <summary>
        ''' Returns RegionalAreaClinic rows for one clinic ID.
        ''' </summary>
        Public Function GetRegionalAreaClinicsForClinic(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RegionalAreaClinic) Implements SecurityDataService.ISecurityDataService.GetRegionalAreaClinicsForClinic
            Return MyBase.Channel.GetRegionalAreaClinicsForClinic(ClinicID)
        End Function
        
        ''' <summary>
        ''' The Integer parameter is named LocalAgencyID and travels with a RegionalAreaToAddress.
        ''' The returned address is a new object from the reply.
        ''' </summary>
        Public Function RegionalAreaUpdateAddress(ByVal LocalAgencyID As Integer, ByVal IsMailingAddress As Boolean, ByVal Address As Crossroads.Model.RegionalAreaToAddress) As Crossroads.Model.RegionalAreaToAddress Implements SecurityDataService.ISecurityDataService.RegionalAreaUpdateAddress
            Return MyBase.Channel.RegionalAreaUpdateAddress(LocalAgencyID, IsMailingAddress, Address)
        End Function
        
        ''' <summary>
        ''' The Integer parameter is named LocalAgencyID. The returned RegionalAreaContactPerson is
        ''' a new object, not Obj.
        ''' </summary>
        Public Function RegionalAreaAddOrUpdateContactPerson(ByVal LocalAgencyID As Integer, ByVal Obj As Crossroads.Model.RegionalAreaContactPerson) As Crossroads.Model.RegionalAreaContactPerson Implements SecurityDataService.ISecurityDataService.RegionalAreaAddOrUpdateContactPerson
            Return MyBase.Channel.RegionalAreaAddOrUpdateContactPerson(LocalAgencyID, Obj)
        End Function
        
        ''' <summary>
        ''' Sends the ID together with the candidate name, like the other duplicate checks.
        ''' </summary>
        Public Function IsRegionalAreaNameDuplicate(ByVal RegionalAreaID As Integer, ByVal RegionalAreaName As String) As Boolean Implements SecurityDataService.ISecurityDataService.IsRegionalAreaNameDuplicate
            Return MyBase.Channel.IsRegionalAreaNameDuplicate(RegionalAreaID, RegionalAreaName)
        End Function
        
        ''' <summary>
        ''' TelephoneIDs is ByRef and is replaced by the service's list after a normal reply.
        ''' PrimaryTelephoneIndex is not checked against Telephones.Count here.
        ''' </summary>
        Public Function UpdateRegionalAreaContactTelephones(ByVal RegionalAreaContactPersonID As Integer, ByVal Telephones As System.Collections.Generic.List(Of Crossroads.Model.Phone), ByVal PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements SecurityDataService.ISecurityDataService.UpdateRegionalAreaContactTelephones
            Return MyBase.Channel.UpdateRegionalAreaContactTelephones(RegionalAreaContactPersonID, Telephones, PrimaryTelephoneIndex, TelephoneIDs)
        End Function
        
        ''' <summary>
        ''' Takes a Phone and returns a RegionalAreaToPhone object from the reply.
        ''' </summary>
        Public Function AddOrUpdateRegionalAreaTelephone(ByVal RegionalAreaID As Integer, ByVal Telephone As Crossroads.Model.Phone) As Crossroads.Model.RegionalAreaToPhone Implements SecurityDataService.ISecurityDataService.AddOrUpdateRegionalAreaTelephone
            Return MyBase.Channel.AddOrUpdateRegionalAreaTelephone(RegionalAreaID, Telephone)
        End Function
        
        ''' <summary>
        ''' Deletes one address link by ID and returns a Boolean.
        ''' </summary>
        Public Function RegionalAreaDeleteMailingAddress(ByVal RegionalAreaToAddressID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.RegionalAreaDeleteMailingAddress
            Return MyBase.Channel.RegionalAreaDeleteMailingAddress(RegionalAreaToAddressID)
        End Function
        
        ''' <summary>
        ''' Deletes one phone link by ID and returns a Boolean.
        ''' </summary>
        Public Function DeleteRegionalAreaToPhone(ByVal RegionalAreaToPhoneID As Integer) As Boolean Implements SecurityDataService.ISecurityDataService.DeleteRegionalAreaToPhone
            Return MyBase.Channel.DeleteRegionalAreaToPhone(RegionalAreaToPhoneID)
        End Function
        
        ''' <summary>
        ''' Takes both a local agency ID and a state agency ID along with an Integer Year.
        ''' </summary>
        Public Function GetLocalAgencyHolidaysByYear(ByVal LocalAgencyID As Integer, ByVal StateAgencyID As Integer, ByVal Year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday) Implements SecurityDataService.ISecurityDataService.GetLocalAgencyHolidaysByYear
            Return MyBase.Channel.GetLocalAgencyHolidaysByYear(LocalAgencyID, StateAgencyID, Year)
        End Function
        
        ''' <summary>
        ''' Of the eleven arguments, OrganizationTypeID, RegionID, StartFiscalYearID and
        ''' EndFiscalYearID are Nullable and go as null when Nothing. The rest are sent as given,
        ''' and the Integer result comes from the service.
        ''' </summary>
        Public Function UpdateBasicInfo(ByVal LocalAgencyID As Integer, ByVal StateAgencyID As Integer, ByVal AlternateId As String, ByVal LocalAgencyName As String, ByVal EmailAddress As String, ByVal OrganizationTypeID As System.Nullable(Of Integer), ByVal RegionID As System.Nullable(Of Integer), ByVal FinanceBillingCode As String, ByVal StartFiscalYearID As System.Nullable(Of Integer), ByVal EndFiscalYearID As System.Nullable(Of Integer), ByVal DefaultHoursNote As String) As Integer Implements SecurityDataService.ISecurityDataService.UpdateBasicInfo
            Return MyBase.Channel.UpdateBasicInfo(LocalAgencyID, StateAgencyID, AlternateId, LocalAgencyName, EmailAddress, OrganizationTypeID, RegionID, FinanceBillingCode, StartFiscalYearID, EndFiscalYearID, DefaultHoursNote)
        End Function
    End Class
End Namespace
