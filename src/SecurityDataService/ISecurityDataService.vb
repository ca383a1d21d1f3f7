' Declares the WCF service contract through which client code calls the security data service for
' locations, users, roles, navigation, reports, authentication and staff training. Each member is
' a request-reply SOAP operation. Its Action header tells the server which implementation method
' to run, and its ReplyAction labels the response. Arguments and results are serialized as data
' contracts, mostly Crossroads.Model types, integers, strings, dates, lists and tuples. ByVal
' arguments therefore reach the service as copies, and the caller only sees changes through the
' return value or through ByRef parameters, which travel out in the request and come back in the
' reply. The interface holds no state and imposes no call order of its own.
Option Strict On
Option Explicit On


Namespace SecurityDataService
    
    ''' <summary>
    ''' The Namespace setting becomes the XML namespace of every message in this contract, and
    ''' ConfigurationName is the name a client endpoint's contract setting must use to find this
    ''' interface. Changing either value on one side only makes the client and the configuration or
    ''' service stop matching.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", ConfigurationName:="SecurityDataService.ISecurityDataService")>  _
    Public Interface ISecurityDataService
        
        ''' <summary>
        ''' Sends one clinic ID and gets back a dictionary that maps integer keys to lists of
        ''' integers. Because the reply is rebuilt into a Dictionary, each key appears at most once.
        ''' An empty dictionary is a valid reply, so callers should check for a missing key rather
        ''' than index into it directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentTypeToNavPageByClinicID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentTypeToNavPageByClinicIDResponse")>  _
        Function GetAppointmentTypeToNavPageByClinicID(ByVal clinicID As Integer) As System.Collections.Generic.Dictionary(Of Integer, System.Collections.Generic.List(Of Integer))
        
        ''' <summary>
        ''' Takes a clinic ID and returns plain integer IDs rather than model objects. An empty list
        ''' is a normal reply and needs no special handling, unlike a Nothing result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicRoomsWithNavigationLinksByClinicID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicRoomsWithNavigationLinksByClinicIDResponse")>  _
        Function GetClinicRoomsWithNavigationLinksByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Returns NavPagesByClinicRoom rows for one clinic room. The same element type is what
        ''' SaveNavPagesByClinicRoom accepts, so a caller can read, edit and send the list back
        ''' within one room.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPagesByClinicRoom", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPagesByClinicRoomResponse")>  _
        Function GetNavPagesByClinicRoom(ByVal clinicRoomID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NavPagesByClinicRoom)
        
        ''' <summary>
        ''' Declared as a Sub without IsOneWay, so it is still request-reply. The caller blocks
        ''' until an empty reply arrives, and a fault raised by the service surfaces on the client
        ''' as an exception. The clinic room ID travels separately from the list of pages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveNavPagesByClinicRoom", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveNavPagesByClinicRoomResponse")>  _
        Sub SaveNavPagesByClinicRoom(ByVal clinicRoomID As Integer, ByVal pages As System.Collections.Generic.List(Of Crossroads.Model.NavPagesByClinicRoom))
        
        ''' <summary>
        ''' Returns NavPagesByAppointmentType rows for one appointment type ID, which is the element
        ''' type SaveAppointmentTypesByClinicRoom takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPagesByAppointmentType", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPagesByAppointmentTypeResponse")>  _
        Function GetNavPagesByAppointmentType(ByVal appointmentTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.NavPagesByAppointmentType)
        
        ''' <summary>
        ''' Takes an appointment type ID together with a list of NavPagesByAppointmentType. As a Sub
        ''' that is not one-way, it returns nothing, but the caller still waits for the reply and
        ''' receives any fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveAppointmentTypesByClinicRoom", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveAppointmentTypesByClinicRoomResponse")>  _
        Sub SaveAppointmentTypesByClinicRoom(ByVal appointmentTypeID As Integer, ByVal pages As System.Collections.Generic.List(Of Crossroads.Model.NavPagesByAppointmentType))
        
        ''' <summary>
        ''' Carries both the rooms to save and a separate list of room IDs to delete in one message,
        ''' and returns a list of integers. Callers must pass the deleted IDs in the second
        ''' argument; they cannot be marked inside the rooms list through this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveClinicRooms", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveClinicRoomsResponse")>  _
        Function SaveClinicRooms(ByVal rooms As System.Collections.Generic.List(Of Crossroads.Model.ClinicRoom), ByVal deletedRoomIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Lists LocalAgency objects for one state agency ID. It is a distinct operation with its
        ''' own Action from GetLocalAgenciesByStateAgencyID, even though both signatures take one
        ''' Integer and return the same list type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllLocalAgenciesbyState", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllLocalAgenciesbyStateResponse")>  _
        Function GetAllLocalAgenciesbyState(ByVal stateAgencyid As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency)
        
        ''' <summary>
        ''' Takes no user identifier, so the request names no user. Whatever user the service
        ''' resolves must come from outside the message body. The reply is a single AppUserSetting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserSettingsForLoggedInUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserSettingsForLoggedInUserResponse")>  _
        Function GetAppUserSettingsForLoggedInUser() As Crossroads.Model.AppUserSetting
        
        ''' <summary>
        ''' The Action and ReplyAction literals are split with &amp; _ only for line length. The
        ''' pieces join into one constant string, which must equal the service's action character
        ''' for character. This call sends a list of AppUserSetting objects and gets a Boolean back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateAppUserSettings", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateAppUserSettingsRespon"& _
            "se")>  _
        Function AddOrUpdateAppUserSettings(ByVal Settings As System.Collections.Generic.List(Of Crossroads.Model.AppUserSetting)) As Boolean
        
        ''' <summary>
        ''' Mirrors AddOrUpdateAppUserSettings in signature, so only the Action string tells the two
        ''' apart. Mixing up the two Action values would route a removal to the save method or the
        ''' other way round.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RemoveAppUserSettings", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RemoveAppUserSettingsResponse")>  _
        Function RemoveAppUserSettings(ByVal Settings As System.Collections.Generic.List(Of Crossroads.Model.AppUserSetting)) As Boolean
        
        ''' <summary>
        ''' Parameterless read of ctColorScheme rows. The same element type is accepted by
        ''' AddOrUpdateColorScheme and RemoveColorSchemes, so a fetched list can be edited and
        ''' returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetColorSchemes", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetColorSchemesResponse")>  _
        Function GetColorSchemes() As System.Collections.Generic.List(Of Crossroads.Model.ctColorScheme)
        
        ''' <summary>
        ''' Sends a whole list of ctColorScheme objects and returns a Boolean. Any values the
        ''' service assigns to them do not flow back, because the list is sent ByVal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateColorScheme", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateColorSchemeResponse")>  _
        Function AddOrUpdateColorScheme(ByVal Schemes As System.Collections.Generic.List(Of Crossroads.Model.ctColorScheme)) As Boolean
        
        ''' <summary>
        ''' Same signature as AddOrUpdateColorScheme; the routing difference lies entirely in the
        ''' Action and ReplyAction strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RemoveColorSchemes", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RemoveColorSchemesResponse")>  _
        Function RemoveColorSchemes(ByVal Schemes As System.Collections.Generic.List(Of Crossroads.Model.ctColorScheme)) As Boolean
        
        ''' <summary>
        ''' Parameterless call returning one String. The contract puts no structure on the text, so
        ''' callers must parse it themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetDatabaseConnectionInfo", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetDatabaseConnectionInfoRespons"& _
            "e")>  _
        Function GetDatabaseConnectionInfo() As String
        
        ''' <summary>
        ''' Returns an object of the same type it was sent. Because Address is ByVal, the caller's
        ''' instance is not updated by the call, and any service-side changes are seen only in the
        ''' returned LocalAgencyToAddress. IsMailingAddress travels as its own flag next to the
        ''' address.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateAddressResponse")>  _
        Function UpdateAddress(ByVal LocalAgencyID As Integer, ByVal IsMailingAddress As Boolean, ByVal Address As Crossroads.Model.LocalAgencyToAddress) As Crossroads.Model.LocalAgencyToAddress
        
        ''' <summary>
        ''' Returns a list of integer pairs read as Item1 and Item2. With three hours entries sent,
        ''' for example, the caller receives whatever pairs the service builds; nothing in the
        ''' contract ties their count or order to the input list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/InsertOrUpdateLocalAgencyHoursOfOperation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/InsertOrUpdateLocalAgencyH"& _
            "oursOfOperationResponse")>  _
        Function InsertOrUpdateLocalAgencyHoursOfOperation(ByVal LocalAgencyID As Integer, ByVal HoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyHoursOfOperation)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer))
        
        ''' <summary>
        ''' HolidayIDS is ByRef, so the caller's current list is serialized into the request and the
        ''' variable is replaced with the list from the reply. Callers should reread it after the
        ''' call instead of holding the old reference.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateLocalAgencyHolidays", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateLocalAgencyHolidaysRes"& _
            "ponse")>  _
        Function AddOrUpdateLocalAgencyHolidays(ByVal LocalAgencyID As Integer, ByVal Holidays As System.Collections.Generic.List(Of Crossroads.Model.Holiday), ByRef HolidayIDS As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Sends a LocalAgency ID and one Phone, and receives a LocalAgencyToPhone, a different
        ''' type from the one sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateLocalAgencyTelephone", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateLocalAgencyTelephoneR"& _
            "esponse")>  _
        Function AddOrUpdateLocalAgencyTelephone(ByVal LocalAgencyID As Integer, ByVal Telephone As Crossroads.Model.Phone) As Crossroads.Model.LocalAgencyToPhone
        
        ''' <summary>
        ''' Has exactly the signature of AddOrUpdateLocalAgencyTelephone, so the two calls differ
        ''' only by Action. A caller that picks the wrong method gets no compile-time warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateLocalAgencyFaxNumber", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateLocalAgencyFaxNumberRe"& _
            "sponse")>  _
        Function AddOrUpdateLocalAgencyFaxNumber(ByVal LocalAgencyID As Integer, ByVal Telephone As Crossroads.Model.Phone) As Crossroads.Model.LocalAgencyToPhone
        
        ''' <summary>
        ''' PrimaryTelephoneIndex is a plain Integer here, so it cannot be left unset, unlike the
        ''' Nullable index in AddOrUpdateClinic. TelephoneIDs is ByRef and comes back replaced from
        ''' the reply, while the Boolean return travels separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateLocalAgencyContactTelephones", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateLocalAgencyContactTeleph"& _
            "onesResponse")>  _
        Function UpdateLocalAgencyContactTelephones(ByVal LocalAgencyContactPersonID As Integer, ByVal Telephones As System.Collections.Generic.List(Of Crossroads.Model.Phone), ByVal PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Sends the contact person ByVal and returns a LocalAgencyContactPerson. Values set by the
        ''' service reach the caller only through that returned object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateContactPerson", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateContactPersonResponse")>  _
        Function AddOrUpdateContactPerson(ByVal LocalAgencyID As Integer, ByVal Obj As Crossroads.Model.LocalAgencyContactPerson) As Crossroads.Model.LocalAgencyContactPerson
        
        ''' <summary>
        ''' Each Nullable(Of Integer) criterion can be sent as Nothing, and the strings can also be
        ''' Nothing, so any mix of the five criteria is expressible. The contract does not state how
        ''' unset criteria are treated when matching.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesByCriteria", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesByCriteriaRespons"& _
            "e")>  _
        Function GetLocalAgenciesByCriteria(ByVal LocalAgencyName As String, ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal AlternateId As String, ByVal Region As System.Nullable(Of Integer), ByVal OrganizationID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency)
        
        ''' <summary>
        ''' Takes a LocalAgencyToAddress ID, not a LocalAgency ID, and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteMailingAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteMailingAddressResponse")>  _
        Function DeleteMailingAddress(ByVal LocalAgencyToAddressID As Integer) As Boolean
        
        ''' <summary>
        ''' Takes a LocalAgencyToPhone link ID and returns a Boolean, in the same pattern as
        ''' DeleteMailingAddress.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteLocalAgencyToPhone", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteLocalAgencyToPhoneRespons"& _
            "e")>  _
        Function DeleteLocalAgencyToPhone(ByVal LocalAgencyToPhoneID As Integer) As Boolean
        
        ''' <summary>
        ''' Single-object lookup by clinic ID. Callers should allow for a Nothing Clinic in the
        ''' reply, since the return type is a reference type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicByID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicByIDResponse")>  _
        Function GetClinicByID(ByVal ClinicID As Integer) As Crossroads.Model.Clinic
        
        ''' <summary>
        ''' Although it looks up by one ID, the reply is a List of StateAgency, so callers must
        ''' handle zero or several elements rather than expect exactly one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStateAgencyByID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStateAgencyByIDResponse")>  _
        Function GetStateAgencyByID(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAgency)
        
        ''' <summary>
        ''' Returns bare clinic IDs for a state agency; fetching the full clinics needs further
        ''' calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicIDsByState", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicIDsByStateResponse")>  _
        Function GetClinicIDsByState(ByVal stateAgencyID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' The return type is a non-nullable Integer, so this contract has no Nothing reply for an
        ''' alternate ID that matches no clinic. Such a case must arrive as some Integer value or as
        ''' a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicIDByAlternateId", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicIDByAlternateIdRespo"& _
            "nse")>  _
        Function GetClinicIDByAlternateId(ByVal AlternateId As String) As Integer
        
        ''' <summary>
        ''' Takes only a state agency ID and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsStateFoodInstrument", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsStateFoodInstrumentResponse")>  _
        Function IsStateFoodInstrument(ByVal stateAgencyID As Integer) As Boolean
        
        ''' <summary>
        ''' Unlike IsStateFoodInstrument, this takes a Date as well as the state agency ID. The date
        ''' is serialized with the request, so a caller passing a different AsOfDate is sending a
        ''' different question.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsStateFullyEBT", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsStateFullyEBTResponse")>  _
        Function IsStateFullyEBT(ByVal stateAgencyID As Integer, ByVal AsOfDate As Date) As Boolean
        
        ''' <summary>
        ''' Single LocalAgency by ID; the result is a reference type and can come back as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyByID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyByIDResponse")>  _
        Function GetLocalAgencyByID(ByVal LocalAgencyID As Integer) As Crossroads.Model.LocalAgency
        
        ''' <summary>
        ''' Each local agency duplicate check takes the agency's own ID alongside the value under
        ''' test and returns a Boolean. This one tests a name string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsLocalAgencyNameDuplicate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsLocalAgencyNameDuplicateRespon"& _
            "se")>  _
        Function IsLocalAgencyNameDuplicate(ByVal LocalAgencyID As Integer, ByVal LocalAgencyName As String) As Boolean
        
        ''' <summary>
        ''' Same two-argument pattern as IsLocalAgencyNameDuplicate, testing a finance code string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsLocalAgencyFinanceCodeDuplicate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsLocalAgencyFinanceCodeDuplicate"& _
            "Response")>  _
        Function IsLocalAgencyFinanceCodeDuplicate(ByVal LocalAgencyID As Integer, ByVal FinanceCode As String) As Boolean
        
        ''' <summary>
        ''' Same pattern again for an alternate ID string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsLocalAgencyAlternateIdDuplicate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsLocalAgencyAlternateIdDuplicateR"& _
            "esponse")>  _
        Function IsLocalAgencyAlternateIdDuplicate(ByVal LocalAgencyID As Integer, ByVal AlternateId As String) As Boolean
        
        ''' <summary>
        ''' Same pattern, with the physical address sent as one String rather than as an Address
        ''' object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsLocalAgencyPhysicalAddressDuplicate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsLocalAgencyPhysicalAddressDu"& _
            "plicateResponse")>  _
        Function IsLocalAgencyPhysicalAddressDuplicate(ByVal LocalAgencyID As Integer, ByVal PhysicalAddress As String) As Boolean
        
        ''' <summary>
        ''' ClinicID is Nullable, so it can be left unset while searching by name or alternate ID.
        ''' The two String criteria can be Nothing as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsByCriteria", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsByCriteriaResponse")>  _
        Function GetClinicsByCriteria(ByVal ClinicName As String, ByVal ClinicID As System.Nullable(Of Integer), ByVal AlternateId As String) As System.Collections.Generic.List(Of Crossroads.Model.Clinic)
        
        ''' <summary>
        ''' Takes the same three criteria as GetClinicsByCriteria, with AltId in place of
        ''' AlternateId, but returns ClinicSearch_Result elements instead of Clinic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicBasicInfoByCriteria", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicBasicInfoByCriteriaRespo"& _
            "nse")>  _
        Function GetClinicBasicInfoByCriteria(ByVal ClinicName As String, ByVal ClinicID As System.Nullable(Of Integer), ByVal AltId As String) As System.Collections.Generic.List(Of Crossroads.Model.ClinicSearch_Result)
        
        ''' <summary>
        ''' Returns one ClinicContactPerson, not a list, for a clinic ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicContactPersonByClinicID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicContactPersonByClinicID"& _
            "Response")>  _
        Function GetClinicContactPersonByClinicID(ByVal ClinicID As Integer) As Crossroads.Model.ClinicContactPerson
        
        ''' <summary>
        ''' Clinic counterpart of IsLocalAgencyNameDuplicate, taking the clinic's own ID and a
        ''' candidate name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsClinicNameDuplicate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsClinicNameDuplicateResponse")>  _
        Function IsClinicNameDuplicate(ByVal ClinicID As Integer, ByVal ClinicName As String) As Boolean
        
        ''' <summary>
        ''' Clinic counterpart of IsLocalAgencyAlternateIdDuplicate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsClinicAlternateIdDuplicate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsClinicAlternateIdDuplicateRe"& _
            "sponse")>  _
        Function IsClinicAlternateIdDuplicate(ByVal ClinicID As Integer, ByVal AlternateId As String) As Boolean
        
        ''' <summary>
        ''' Clinic counterpart of IsLocalAgencyPhysicalAddressDuplicate, again with the address sent
        ''' as one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsClinicPhysicalAddressDuplicate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsClinicPhysicalAddressDuplicat"& _
            "eResponse")>  _
        Function IsClinicPhysicalAddressDuplicate(ByVal ClinicID As Integer, ByVal PhysicalAddress As String) As Boolean
        
        ''' <summary>
        ''' Deletes by ClinicToPhone link ID, the ID type carried by the ClinicToPhone elements that
        ''' GetClinicToPhones returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteClinicToPhone", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteClinicToPhoneResponse")>  _
        Function DeleteClinicToPhone(ByVal ClinicToPhoneID As Integer) As Boolean
        
        ''' <summary>
        ''' Deletes by ClinicToAddress link ID, matching the elements GetClinicToAddresses returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteClinicToAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteClinicToAddressResponse")>  _
        Function DeleteClinicToAddress(ByVal ClinicToAddressID As Integer) As Boolean
        
        ''' <summary>
        ''' Lists ClinicToAddress link objects for one clinic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicToAddresses", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicToAddressesResponse")>  _
        Function GetClinicToAddresses(ByVal ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicToAddress)
        
        ''' <summary>
        ''' Lists ClinicToPhone link objects for one clinic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicToPhones", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicToPhonesResponse")>  _
        Function GetClinicToPhones(ByVal ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicToPhone)
        
        ''' <summary>
        ''' Three of the parameters are ByRef: ClinicContactPersonToPhones, PrimaryTelephoneID and
        ''' ClinicConfiguration. Each is sent with its current value and overwritten from the reply,
        ''' so after the call PrimaryTelephoneID may hold a value or Nothing. PrimaryTelephoneIndex
        ''' is ByVal and Nullable, so it can be omitted. The saved Clinic comes back as the return
        ''' value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateClinicResponse")>  _
        Function AddOrUpdateClinic(ByVal Clinic As Crossroads.Model.Clinic, ByRef ClinicContactPersonToPhones As System.Collections.Generic.List(Of Crossroads.Model.ClinicContactPersonToPhone), ByVal PrimaryTelephoneIndex As System.Nullable(Of Integer), ByRef PrimaryTelephoneID As System.Nullable(Of Integer), ByRef ClinicConfiguration As Crossroads.Model.ClinicConfiguration) As Crossroads.Model.Clinic
        
        ''' <summary>
        ''' Takes an AppUserSearchFilter object rather than separate criteria and returns AppUser
        ''' objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUsersByCriteria", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUsersByCriteriaResponse")>  _
        Function GetUsersByCriteria(ByVal filter As Crossroads.Model.AppUserSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.AppUser)
        
        ''' <summary>
        ''' Takes the same AppUserSearchFilter type as GetUsersByCriteria, so one filter can be sent
        ''' to both calls to get a count and a list for the same criteria.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserCountByCriteria", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserCountByCriteriaResponse")>  _
        Function GetUserCountByCriteria(ByVal filter As Crossroads.Model.AppUserSearchFilter) As Integer
        
        ''' <summary>
        ''' Returns AppUserAppRoleClinic rows for a clinic. The sibling call below returns the
        ''' Approval type for the same key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicsByClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicsByCli"& _
            "nicResponse")>  _
        Function GetAppUserAppRoleClinicsByClinic(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)
        
        ''' <summary>
        ''' Returns AppUserAppRoleClinicApproval rows for a clinic, a different element type from
        ''' GetAppUserAppRoleClinicsByClinic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicApprovalsByClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicApprova"& _
            "lsByClinicResponse")>  _
        Function GetAppUserAppRoleClinicApprovalsByClinic(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval)
        
        ''' <summary>
        ''' Same pair pattern keyed by local agency, returning AppUserAppRoleClinic rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicsByLocalAgency", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicsByLoca"& _
            "lAgencyResponse")>  _
        Function GetAppUserAppRoleClinicsByLocalAgency(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)
        
        ''' <summary>
        ''' Approval rows keyed by local agency.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicApprovalsByLocalAgency", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicApprova"& _
            "lsByLocalAgencyResponse")>  _
        Function GetAppUserAppRoleClinicApprovalsByLocalAgency(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval)
        
        ''' <summary>
        ''' Same pair pattern keyed by a user system ID, returning AppUserAppRoleClinic rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicsByUserSystemID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicsByUser"& _
            "SystemIDResponse")>  _
        Function GetAppUserAppRoleClinicsByUserSystemID(ByVal UserSystemID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)
        
        ''' <summary>
        ''' Approval rows keyed by a user system ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicApprovalsByUserSystemID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicApprova"& _
            "lsByUserSystemIDResponse")>  _
        Function GetAppUserAppRoleClinicApprovalsByUserSystemID(ByVal UserSystemID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval)
        
        ''' <summary>
        ''' Single AppUserAppRoleClinicApproval by its own ID, not by user or location.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserRoleClinicApprovalByID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserRoleClinicApprovalByIDRes"& _
            "ponse")>  _
        Function GetAppUserRoleClinicApprovalByID(ByVal ID As Integer) As Crossroads.Model.AppUserAppRoleClinicApproval
        
        ''' <summary>
        ''' Each text criterion is followed directly by its Exact flag: UserID with ExactUserID,
        ''' FirstName with ExactFirstName, LastName with ExactLastName. The three ID lists follow,
        ''' and IncludeStates comes last. Because the flags are all Boolean and the lists all
        ''' List(Of Integer), reordering positional arguments still compiles, so named arguments are
        ''' the safer way to call it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicApprovalsByQuery", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserAppRoleClinicApprova"& _
            "lsByQueryResponse")>  _
        Function GetAppUserAppRoleClinicApprovalsByQuery(ByVal UserID As String, ByVal ExactUserID As Boolean, ByVal FirstName As String, ByVal ExactFirstName As Boolean, ByVal LastName As String, ByVal ExactLastName As Boolean, ByVal RoleIDs As System.Collections.Generic.List(Of Integer), ByVal Locals As System.Collections.Generic.List(Of Integer), ByVal Clinics As System.Collections.Generic.List(Of Integer), ByVal IncludeStates As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval)
        
        ''' <summary>
        ''' Sends whole AppUserAppRoleClinic objects rather than IDs and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppUserAppRoleClinics", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppUserAppRoleClinicsRespons"& _
            "e")>  _
        Function DeleteAppUserAppRoleClinics(ByVal AppUserAppRoleClinics As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)) As Boolean
        
        ''' <summary>
        ''' Identical signature to DeleteAppUserAppRoleClinics; only the Action string separates the
        ''' two behaviors.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppUserAppRoleClinicsForRoleManagement", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppUserAppRoleClinic"& _
            "sForRoleManagementResponse")>  _
        Function DeleteAppUserAppRoleClinicsForRoleManagement(ByVal AppUserAppRoleClinics As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)) As Boolean
        
        ''' <summary>
        ''' The parameter keeps the name AppUserAppRoleClinics, but its element type is
        ''' AppUserAppRoleClinicApproval.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppUserAppRoleClinicApprovals", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppUserAppRoleClinicApprov"& _
            "alsResponse")>  _
        Function DeleteAppUserAppRoleClinicApprovals(ByVal AppUserAppRoleClinics As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval)) As Boolean
        
        ''' <summary>
        ''' Returns a list of UpdateRecordStatusMessage objects rather than a Boolean. Callers need
        ''' to inspect the list to learn the outcome for the records they sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdateAppUserAppRoleClinicApprovals", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdateAppUserAppRoleCli"& _
            "nicApprovalsResponse")>  _
        Function SaveOrUpdateAppUserAppRoleClinicApprovals(ByVal AppUserAppRoleClinicApprovals As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinicApproval)) As System.Collections.Generic.List(Of Crossroads.Model.UpdateRecordStatusMessage)
        
        ''' <summary>
        ''' Saves AppUserAppRoleClinic objects and returns a List(Of Integer). The contract itself
        ''' does not tie positions in that list to positions in the input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdateAppUserAppRoleClinics", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdateAppUserAppRoleClinic"& _
            "sResponse")>  _
        Function SaveOrUpdateAppUserAppRoleClinics(ByVal AppUserAppRoleClinics As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Takes both a clinic ID and a state agency ID, in that order. Both are Integer, so
        ''' swapping them compiles without warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicCertificationFunctionOrders", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicCertificationFunctionOr"& _
            "dersResponse")>  _
        Function GetClinicCertificationFunctionOrders(ByVal ClinicID As Integer, ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicFunctionOrder)
        
        ''' <summary>
        ''' Takes the same ClinicFunctionOrder element type that
        ''' GetClinicCertificationFunctionOrders returns, under the parameter name NavPages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateStateCertificationFunctionOrder", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateStateCertificationFuncti"& _
            "onOrderResponse")>  _
        Function UpdateStateCertificationFunctionOrder(ByVal NavPages As System.Collections.Generic.List(Of Crossroads.Model.ClinicFunctionOrder)) As Boolean
        
        ''' <summary>
        ''' A user ID plus three Nullable location levels (state agency, local agency, clinic), any
        ''' of which may be Nothing. The same four-parameter shape recurs in
        ''' GetNavDashboardGroupsForUser, GetAppRoleAppPermissionAccessLevels and
        ''' GetAppPermissionsByUserLocation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPages", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPagesResponse")>  _
        Function GetNavPages(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NavPage)
        
        ''' <summary>
        ''' Lookup by a view name string, returning one NavPage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPageByView", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPageByViewResponse")>  _
        Function GetNavPageByView(ByVal ViewName As String) As Crossroads.Model.NavPage
        
        ''' <summary>
        ''' Batch form of GetNavPageByView that returns IDs only. The contract does not promise one
        ''' output entry per input name, so callers should not assume the two lists line up.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPageIDsByViews", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPageIDsByViewsResponse")>  _
        Function GetNavPageIDsByViews(ByVal ViewNames As System.Collections.Generic.List(Of String)) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Sends one WorkflowTiming and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateFamilyWorkFlow", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateFamilyWorkFlowResponse")>  _
        Function AddOrUpdateFamilyWorkFlow(ByVal WorkflowTiming As Crossroads.Model.WorkflowTiming) As Boolean
        
        ''' <summary>
        ''' Returns the WorkflowTiming list for one appointment ID, the element type
        ''' AddOrUpdateFamilyWorkFlow accepts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetFamilyWorkFlowByAppointmentID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetFamilyWorkFlowByAppointmentID"& _
            "Response")>  _
        Function GetFamilyWorkFlowByAppointmentID(ByVal AppointmentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WorkflowTiming)
        
        ''' <summary>
        ''' Parameterless list of AppointmentType objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppointmentTypes", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppointmentTypesResponse")>  _
        Function GetAllAppointmentTypes() As System.Collections.Generic.List(Of Crossroads.Model.AppointmentType)
        
        ''' <summary>
        ''' Three Nullable dates (a selected date plus a start and end) and two Nullable IDs. Each
        ''' can be sent as Nothing, so a caller can leave out the single date or the range as
        ''' needed. The report operations just below share the date triple.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAggregateRecordsForAllFunctions", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAggregateRecordsForAllFunctio"& _
            "nsResponse")>  _
        Function GetAggregateRecordsForAllFunctions(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal AgencyId As System.Nullable(Of Integer), ByVal Clinicid As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.FunctionalStatistics)
        
        ''' <summary>
        ''' Same date triple as GetAggregateRecordsForAllFunctions, with a list of agency IDs in
        ''' place of single Nullable IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkFlowSummaryByLocalAgency", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkFlowSummaryByLocalAgencyRespo"& _
            "nse")>  _
        Function GetWorkFlowSummaryByLocalAgency(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal AgencyList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.WorkflowStatistics)
        
        ''' <summary>
        ''' Same date triple, then a required local agency ID and a list of clinic IDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkFlowSummaryByClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkFlowSummaryByClinicResponse")>  _
        Function GetWorkFlowSummaryByClinic(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal LocalagencyID As Integer, ByVal ClinicList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.WorkflowStatistics)
        
        ''' <summary>
        ''' Same date triple, but agencyID and clinicID are plain Integer, so neither can be
        ''' omitted. The element type returned is WorkFlowReport.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsByClinicAgencyDate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsByClinicAgencyDateRes"& _
            "ponse")>  _
        Function GetAppointmentsByClinicAgencyDate(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal agencyID As Integer, ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WorkFlowReport)
        
        ''' <summary>
        ''' Same date triple and one required clinic ID, returning WorkflowStatistics like the other
        ''' summary operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkFlowSummaryByAppointmentTypeAndClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkFlowSummaryByAppointmentT"& _
            "ypeAndClinicResponse")>  _
        Function GetWorkFlowSummaryByAppointmentTypeAndClinic(ByVal SelectedDate As System.Nullable(Of Date), ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date), ByVal selectedclinicid As Integer) As System.Collections.Generic.List(Of Crossroads.Model.WorkflowStatistics)
        
        ''' <summary>
        ''' Uses the user-plus-three-optional-locations shape of GetNavPages and returns
        ''' NavDashboardGroup objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavDashboardGroupsForUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavDashboardGroupsForUserRespon"& _
            "se")>  _
        Function GetNavDashboardGroupsForUser(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.NavDashboardGroup)
        
        ''' <summary>
        ''' Parameterless list of every NavDashboardGroup the service returns, with no user or
        ''' location filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllNavDashboardGroups", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllNavDashboardGroupsResponse")>  _
        Function GetAllNavDashboardGroups() As System.Collections.Generic.List(Of Crossroads.Model.NavDashboardGroup)
        
        ''' <summary>
        ''' Single NavDashboardGroup by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavDashboardGroup", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavDashboardGroupResponse")>  _
        Function GetNavDashboardGroup(ByVal DashboardGroupID As Integer) As Crossroads.Model.NavDashboardGroup
        
        ''' <summary>
        ''' Returns a NavDashboardGroup. Since the argument is sent ByVal, values the service sets
        ''' show up only on the returned object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateNavDashboardGroup", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateNavDashboardGroupRespon"& _
            "se")>  _
        Function AddOrUpdateNavDashboardGroup(ByVal NavDashboardGroup As Crossroads.Model.NavDashboardGroup) As Crossroads.Model.NavDashboardGroup
        
        ''' <summary>
        ''' Deletes a group by its ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteNavDashboardGroup", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteNavDashboardGroupResponse")>  _
        Function DeleteNavDashboardGroup(ByVal NavDashboardGroupID As Integer) As Boolean
        
        ''' <summary>
        ''' Takes a group ID, not an item ID, and returns a Boolean. This differs from
        ''' DeleteNavDashboardItem, which takes an item ID, though both parameters are Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteNavDashboardItems", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteNavDashboardItemsResponse")>  _
        Function DeleteNavDashboardItems(ByVal NavDashboardGroupID As Integer) As Boolean
        
        ''' <summary>
        ''' Single NavDashboardItem by its own ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavDashboardItem", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavDashboardItemResponse")>  _
        Function GetNavDashboardItem(ByVal DashboardItemID As Integer) As Crossroads.Model.NavDashboardItem
        
        ''' <summary>
        ''' Returns a NavDashboardItem; as with groups, service-set values come back only in the
        ''' returned object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateNavDashboardItem", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateNavDashboardItemRespon"& _
            "se")>  _
        Function AddOrUpdateNavDashboardItem(ByVal NavDashboardItem As Crossroads.Model.NavDashboardItem) As Crossroads.Model.NavDashboardItem
        
        ''' <summary>
        ''' Deletes one item by item ID. Passing a group ID here would still compile, because the
        ''' type is the same Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteNavDashboardItem", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteNavDashboardItemResponse")>  _
        Function DeleteNavDashboardItem(ByVal DashboardItemID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns a String, not a NavPage object, for one permission ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPageByAppPermissionID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPageByAppPermissionIDRespo"& _
            "nse")>  _
        Function GetNavPageByAppPermissionID(ByVal AppPermissionID As Integer) As String
        
        ''' <summary>
        ''' Parameterless list of AppPermission objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppPermissions", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppPermissionsResponse")>  _
        Function GetAllAppPermissions() As System.Collections.Generic.List(Of Crossroads.Model.AppPermission)
        
        ''' <summary>
        ''' Filters AppPermission objects by an integer code sent as AppPermissionCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppPermissionsByParentCode", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppPermissionsByParentCodeRes"& _
            "ponse")>  _
        Function GetAllAppPermissionsByParentCode(ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppPermission)
        
        ''' <summary>
        ''' The GUID is passed as a String here, unlike AuthenticateUserBySecurityGuid, which sends
        ''' a System.Guid. Its text form is serialized exactly as the caller supplies it.
        ''' SecurityQuestionId is a required Integer in this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddParticipantPortalUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddParticipantPortalUserResponse")>  _
        Function AddParticipantPortalUser(ByVal PersonID As Integer, ByVal UserName As String, ByVal Password As String, ByVal EmailAddress As String, ByVal SecurityQuestionId As Integer, ByVal SecurityQuestionAnswer As String, ByVal GUID As String) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' VendorID and VendorParentID are both Nullable, so either may be left unset. The same
        ''' pair recurs in AddVendorPortalUser, AddNCIDVendorPortalUser, GetVendorPortalAppUsers and
        ''' GetVendorPortalLoginHistoryByVendor. SecurityQuestionId is Nullable here, unlike in
        ''' AddParticipantPortalUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateVendorPortalAppUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateVendorPortalAppUserRes"& _
            "ponse")>  _
        Function AddOrUpdateVendorPortalAppUser(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer), ByVal PersonID As Integer, ByVal UserName As String, ByVal Password As String, ByVal SecurityQuestionId As System.Nullable(Of Integer), ByVal SecurityQuestionAnswer As String, ByVal GUID As String) As Crossroads.Model.VendorPortalAppUser
        
        ''' <summary>
        ''' Ends with two String parameters, GUID and NCIDGuid. Since both are strings and adjacent,
        ''' swapping them compiles without warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddVendorPortalUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddVendorPortalUserResponse")>  _
        Function AddVendorPortalUser(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer), ByVal PersonID As Integer, ByVal UserName As String, ByVal Password As String, ByVal GUID As String, ByVal NCIDGuid As String) As Boolean
        
        ''' <summary>
        ''' Takes a whole AppUser object after the vendor ID pair, instead of the separate user
        ''' fields used by AddVendorPortalUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddNCIDVendorPortalUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddNCIDVendorPortalUserResponse")>  _
        Function AddNCIDVendorPortalUser(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer), ByVal AppUser As Crossroads.Model.AppUser) As Boolean
        
        ''' <summary>
        ''' SecurityQuestionId is a required Integer in this call, unlike the Nullable form in
        ''' AddOrUpdateVendorPortalAppUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/EditVendorPortalUserAccountInfo", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/EditVendorPortalUserAccountInfoRe"& _
            "sponse")>  _
        Function EditVendorPortalUserAccountInfo(ByVal AppUserID As Integer, ByVal SecurityQuestionId As Integer, ByVal SecurityQuestionAnswer As String) As Boolean
        
        ''' <summary>
        ''' OldUserName and NewUserName are adjacent Strings, so positional order is the only guard
        ''' against swapping them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateVendorPortalAppUserInfo", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateVendorPortalAppUserInfoResp"& _
            "onse")>  _
        Function UpdateVendorPortalAppUserInfo(ByVal OldUserName As String, ByVal NewUserName As String, ByVal Password As String) As Boolean
        
        ''' <summary>
        ''' Renames by old and new user name and also carries a new GUID string. All three
        ''' parameters are String, so named arguments avoid silent mix-ups.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateAppUserName", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateAppUserNameResponse")>  _
        Function UpdateAppUserName(ByVal OldUserName As String, ByVal NewUserName As String, ByVal NewGUID As String) As Boolean
        
        ''' <summary>
        ''' The flag comes before the user ID. A call written as (AppUserID, flag) fails under
        ''' Option Strict, because an Integer does not convert implicitly to Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SetVendorPortalUserActiveFlag", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SetVendorPortalUserActiveFlagRespo"& _
            "nse")>  _
        Function SetVendorPortalUserActiveFlag(ByVal IsActive As Boolean, ByVal AppUserID As Integer) As Boolean
        
        ''' <summary>
        ''' Same flag-then-ID order as SetVendorPortalUserActiveFlag, for the archive flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SetVendorPortalUserArchiveFlag", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SetVendorPortalUserArchiveFlagRes"& _
            "ponse")>  _
        Function SetVendorPortalUserArchiveFlag(ByVal Archive As Boolean, ByVal AppUserID As Integer) As Boolean
        
        ''' <summary>
        ''' Five ByRef outputs: a ReturnCode nested in AppUser, ClinicStatus, SecurityConfiguration,
        ''' IsExternallyAutheticated and ExternalAutheticationResponseMessage. Each is sent with the
        ''' caller's value and overwritten from the reply. The parameter list matches
        ''' AuthenticateUser, but this returns a VendorPortalAppUser instead of an AppUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateVendorPortalUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateVendorPortalUserRespo"& _
            "nse")>  _
        Function AuthenticateVendorPortalUser(ByVal UserName As String, ByVal Password As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As Crossroads.Model.VendorPortalAppUser
        
        ''' <summary>
        ''' Single VendorPortalAppUser by app user ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalAppUserByAppUserID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalAppUserByAppUserIDRe"& _
            "sponse")>  _
        Function GetVendorPortalAppUserByAppUserID(ByVal AppUserID As Integer) As Crossroads.Model.VendorPortalAppUser
        
        ''' <summary>
        ''' Single VendorPortalAppUser by user name string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalAppUserByUserName", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalAppUserByUserNameR"& _
            "esponse")>  _
        Function GetVendorPortalAppUserByUserName(ByVal UserName As String) As Crossroads.Model.VendorPortalAppUser
        
        ''' <summary>
        ''' Looks up by first name, last name and an ID string named SNAPId, and returns a single
        ''' user rather than a list. The three String parameters are adjacent, so order matters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalAppUserByStore", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalAppUserByStoreResp"& _
            "onse")>  _
        Function GetVendorPortalAppUserByStore(ByVal FirstName As String, ByVal LastName As String, ByVal SNAPId As String) As Crossroads.Model.VendorPortalAppUser
        
        ''' <summary>
        ''' List form for the Nullable vendor and parent vendor pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalAppUsers", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalAppUsersResponse")>  _
        Function GetVendorPortalAppUsers(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.VendorPortalAppUser)
        
        ''' <summary>
        ''' Uses the same vendor pair but returns one LoginHistory object rather than a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalLoginHistoryByVendor", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetVendorPortalLoginHistoryByVend"& _
            "orResponse")>  _
        Function GetVendorPortalLoginHistoryByVendor(ByVal VendorID As System.Nullable(Of Integer), ByVal VendorParentID As System.Nullable(Of Integer)) As Crossroads.Model.LoginHistory
        
        ''' <summary>
        ''' Uses the reporting-period group of parameters: CurrentMonthToDate, a FiscalYear, a Month
        ''' integer, a ShowForAllMonths flag, then a location ID. The following report operations
        ''' vary this order, so each call must follow its own signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffByClinicsReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffByClinicsReportingPeriodRe"& _
            "sponse")>  _
        Function GetStaffByClinicsReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffReport)
        
        ''' <summary>
        ''' Here the FiscalYear comes before CurrentMonthToDate, and there are no Month or
        ''' ShowForAllMonths parameters. Each result tuple is (Integer, Integer, Nullable Integer),
        ''' so Item3 can be Nothing while Item1 and Item2 always hold values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByClinicsReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByClinicsR"& _
            "eportingPeriodResponse")>  _
        Function GetAppointmentsCountByClinicsReportingPeriod(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Takes required Dates, not the reporting-period group, and a list of clinic IDs. It
        ''' returns the same tuple shape as GetAppointmentsCountByClinicsReportingPeriod.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByCustomDateRange", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByCustomDateRa"& _
            "ngeResponse")>  _
        Function GetAppointmentsCountByCustomDateRange(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Single-clinic form of GetAppointmentsCountByCustomDateRange, with the clinic passed as
        ''' ClinicIDNum and the same tuple shape returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicAppointmentsCountByCustomDateRange", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicAppointmentsCountByCu"& _
            "stomDateRangeResponse")>  _
        Function GetClinicAppointmentsCountByCustomDateRange(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ClinicIDNum As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Like GetAppointmentsCountByClinicsReportingPeriod, but Item1 of each tuple is a String
        ''' rather than an Integer, while Item3 stays Nullable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByFamilies", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByFamiliesResp"& _
            "onse")>  _
        Function GetAppointmentsCountByFamilies(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Integer, System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Same parameters and same (String, Integer, Nullable Integer) tuple shape as
        ''' GetAppointmentsCountByFamilies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByIndividuals", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByIndividualsR"& _
            "esponse")>  _
        Function GetAppointmentsCountByIndividuals(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Integer, System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Returns a pair of Nullable Doubles, so either Item1 or Item2 may be Nothing
        ''' independently and callers must test each. The location argument here is named
        ''' ModelClinicID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetTotalLocalAgencyCertificationsAndAve"& _
            "rageStateAgencyCertificationsResponse")>  _
        Function GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Tuple(Of System.Nullable(Of Double), System.Nullable(Of Double))
        
        ''' <summary>
        ''' Each element is an eight-value tuple. Since Tuple(Of ...) holds at most seven items
        ''' directly, the eighth Nullable Decimal sits in Rest.Item1. For example, a caller reads
        ''' the first ratio from Item2 and the last from Rest.Item1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffToParticipantRatioByClinicsJobCategory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffToParticipantRatioByClini"& _
            "csJobCategoryResponse")>  _
        Function GetStaffToParticipantRatioByClinicsJobCategory(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Tuple(Of System.Nullable(Of Decimal))))
        
        ''' <summary>
        ''' Single tuple with the same nested layout as
        ''' GetStaffToParticipantRatioByClinicsJobCategory minus the leading Integer: seven Nullable
        ''' Decimals in Item1 to Item7 and an eighth in Rest.Item1, each of which may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAverageStaffToParticipantRatioByLocalAgencyReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAverageStaffToParticipantRatio"& _
            "ByLocalAgencyReportingPeriodResponse")>  _
        Function GetAverageStaffToParticipantRatioByLocalAgencyReportingPeriod(ByVal Year As Crossroads.Model.FiscalYear, ByVal CurrentMonthToDate As Boolean, ByVal LocalAgencyID As Integer) As System.Tuple(Of System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Tuple(Of System.Nullable(Of Decimal)))
        
        ''' <summary>
        ''' Back to the CurrentMonthToDate-first order. Month and LocalAgencyID are both Integer, so
        ''' a call such as (True, year, 3, False, 42) with the 3 and 42 swapped still compiles. The
        ''' tuple values here are non-nullable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNSACostForLocalAgencies", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNSACostForLocalAgenciesResponse")>  _
        Function GetNSACostForLocalAgencies(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, Decimal))
        
        ''' <summary>
        ''' Returns one tuple of three non-nullable Decimals rather than a list, so a missing figure
        ''' cannot be expressed as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNSACostByLocalAgencyReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNSACostByLocalAgencyReportingPeriodR"& _
            "esponse")>  _
        Function GetNSACostByLocalAgencyReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Tuple(Of Decimal, Decimal, Decimal)
        
        ''' <summary>
        ''' Each element is a six-value tuple: a String followed by Nullable Integer, Nullable
        ''' Integer, Nullable Decimal, Nullable Integer and Nullable Integer. Item4 is the only
        ''' Decimal. The last parameter is named ModelLocalAgencyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByLocalAgencyReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByLocalAgencyRepo"& _
            "rtingPeriodResponse")>  _
        Function GetAppointmentsCountByLocalAgencyReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelLocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, System.Nullable(Of Integer), System.Nullable(Of Integer), System.Nullable(Of Decimal), System.Nullable(Of Integer), System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Each element pairs a String with a Nullable Decimal that may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAverageStaffByLocalAgencyReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAverageStaffByLocalAgencyReportingPer"& _
            "iodResponse")>  _
        Function GetAverageStaffByLocalAgencyReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, System.Nullable(Of Decimal)))
        
        ''' <summary>
        ''' Takes no arguments and returns only a Boolean. Being request-reply, the caller waits for
        ''' the whole run, and a run that outlasts the client binding's send timeout fails on the
        ''' client side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/ExecuteLocalAgnecyStatisticsEndofDayProcessing", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/ExecuteLocalAgnecyStatistic"& _
            "sEndofDayProcessingResponse")>  _
        Function ExecuteLocalAgnecyStatisticsEndofDayProcessing() As Boolean
        
        ''' <summary>
        ''' Same no-argument, Boolean-returning pattern as
        ''' ExecuteLocalAgnecyStatisticsEndofDayProcessing, with the same waiting behavior.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/ExecuteFamilyWorkFlowEndofDayProcessing", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/ExecuteFamilyWorkFlowEndofDay"& _
            "ProcessingResponse")>  _
        Function ExecuteFamilyWorkFlowEndofDayProcessing() As Boolean
        
        ''' <summary>
        ''' Month and Year are plain Integers here, not a FiscalYear, and Month comes first. Both
        ''' are Integer, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCertificationReportsByClinicIDList", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCertificationReportsByClinicID"& _
            "ListResponse")>  _
        Function GetCertificationReportsByClinicIDList(ByVal Month As Integer, ByVal Year As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CertificationReport)
        
        ''' <summary>
        ''' Returns one tuple: a Nullable Integer, two Nullable Decimals, and a list of (String,
        ''' Nullable Decimal) pairs in Item4. Each scalar may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenyCaseloadToStaffRatioByReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenyCaseloadToStaffRa"& _
            "tioByReportingPeriodResponse")>  _
        Function GetLocalAgenyCaseloadToStaffRatioByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal LocalAgencyID As Integer) As System.Tuple(Of System.Nullable(Of Integer), System.Nullable(Of Decimal), System.Nullable(Of Decimal), System.Collections.Generic.List(Of System.Tuple(Of String, System.Nullable(Of Decimal))))
        
        ''' <summary>
        ''' Takes a list of clinic IDs and returns (Integer, Nullable Decimal) pairs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCaseloadToTotalStaffRatioByReportingPeriodClinics", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCaseloadToTotalStaffRatioByReportingPeriodClinicsResponse")>  _
        Function GetCaseloadToTotalStaffRatioByReportingPeriodClinics(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Decimal)))
        
        ''' <summary>
        ''' Two levels of nesting: each outer tuple holds an Integer in Item1 and, in Item2, a list
        ''' of (Integer, Nullable Decimal) pairs. Reading one value means looping over the outer
        ''' list and then the inner list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCaseloadToStaffRatioByReportingPeriodRoleClinics", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCaseloadToStaffRatioByReportingPeriodRoleClinicsResponse")>  _
        Function GetCaseloadToStaffRatioByReportingPeriodRoleClinics(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Decimal)))))
        
        ''' <summary>
        ''' Clinic form of GetLocalAgenyCaseloadToStaffRatioByReportingPeriod. It uses non-nullable
        ''' Integer and three Decimals in Item1 to Item4, then a list of (String, Decimal) in Item5.
        ''' Compared with the agency form, it has one more Decimal and no Nullable values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCaseloadToStaffRatioByReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCaseloadToStaffRatioByReportingPe"& _
            "riodResponse")>  _
        Function GetCaseloadToStaffRatioByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Tuple(Of Integer, Decimal, Decimal, Decimal, System.Collections.Generic.List(Of System.Tuple(Of String, Decimal)))
        
        ''' <summary>
        ''' Same (Integer, Integer, Nullable Integer) tuple shape as the clinic-list count calls,
        ''' but keyed by ModelClinicID and the full reporting-period group.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsAppointmentsCountByReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsAppointmentsCountByRepor"& _
            "tingPeriodResponse")>  _
        Function GetClinicsAppointmentsCountByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Returns plain (Integer, Integer) pairs, with no Nullable values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicWalkInsCountByReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicWalkInsCountByReportingPe"& _
            "riodResponse")>  _
        Function GetClinicWalkInsCountByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer))
        
        ''' <summary>
        ''' Clinic counterpart of GetAppointmentsCountByLocalAgencyReportingPeriod, returning the
        ''' same six-value tuple layout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByClinicReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppointmentsCountByClinicRepor"& _
            "tingPeriodResponse")>  _
        Function GetAppointmentsCountByClinicReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, System.Nullable(Of Integer), System.Nullable(Of Integer), System.Nullable(Of Decimal), System.Nullable(Of Integer), System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Clinic-level form of GetAppointmentsCountByFamilies with the full reporting-period
        ''' group. The tuple shape is (String, Integer, Nullable Integer).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsAppointmentsCountByFamilies", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsAppointmentsCountByFamil"& _
            "iesResponse")>  _
        Function GetClinicsAppointmentsCountByFamilies(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Integer, System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Same shape as GetClinicsAppointmentsCountByFamilies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsAppointmentsCountByIndividuals", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsAppointmentsCountByIndivi"& _
            "dualsResponse")>  _
        Function GetClinicsAppointmentsCountByIndividuals(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of String, Integer, System.Nullable(Of Integer)))
        
        ''' <summary>
        ''' Returns one tuple: a list of (Integer, Integer) pairs in Item1, then two non-nullable
        ''' Doubles. Unlike GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications,
        ''' those Doubles cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicTotalCertificationsAverageLocalAgencyStateAgencyCertificationsByReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicTotalCertificationsAver"& _
            "ageLocalAgencyStateAgencyCertificationsByReportingPeriodResponse")>  _
        Function GetClinicTotalCertificationsAverageLocalAgencyStateAgencyCertificationsByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Tuple(Of System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer)), Double, Double)
        
        ''' <summary>
        ''' Each element is three non-nullable Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsCertificationsByReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsCertificationsByReporti"& _
            "ngPeriodResponse")>  _
        Function GetClinicsCertificationsByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, Integer))
        
        ''' <summary>
        ''' Each element pairs an Integer with a Nullable Decimal that may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSpaceToCaseloadRatioByReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSpaceToCaseloadRatioByReporting"& _
            "PeriodResponse")>  _
        Function GetSpaceToCaseloadRatioByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Nullable(Of Decimal)))
        
        ''' <summary>
        ''' Returns a single FoodCostReport for the clinic and period.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicFoodCostByReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicFoodCostByReportingPeriodRe"& _
            "sponse")>  _
        Function GetClinicFoodCostByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As Crossroads.Model.FoodCostReport
        
        ''' <summary>
        ''' Takes the same ModelClinicID parameter as GetClinicFoodCostByReportingPeriod but returns
        ''' a list of FoodCostReport objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyAllClinicsFoodCostByReportingPeriod", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyAllClinicsFoodCostB"& _
            "yReportingPeriodResponse")>  _
        Function GetLocalAgencyAllClinicsFoodCostByReportingPeriod(ByVal CurrentMonthToDate As Boolean, ByVal Year As Crossroads.Model.FiscalYear, ByVal Month As Integer, ByVal ShowForAllMonths As Boolean, ByVal ModelClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodCostReport)
        
        ''' <summary>
        ''' Parameterless and Boolean-returning, in the same pattern as the end-of-day calls, so the
        ''' caller blocks until the service replies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateExpiredAppuserAccounts", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateExpiredAppuserAccountsResponse")>  _
        Function UpdateExpiredAppuserAccounts() As Boolean
        
        ''' <summary>
        ''' Same parameterless, Boolean-returning pattern as UpdateExpiredAppuserAccounts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateStaffTrainingRecords", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateStaffTrainingRecordsRespons"& _
            "e")>  _
        Function UpdateStaffTrainingRecords() As Boolean
        
        ''' <summary>
        ''' Returns AppRoleAppPermissionAccessLevel rows for one role ID, the element type
        ''' AddOrUpdateRoleDetails accepts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppPermissionsAccessLevelsForAppRole", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppPermissionsAccessLevels"& _
            "ForAppRoleResponse")>  _
        Function GetAllAppPermissionsAccessLevelsForAppRole(ByVal RoleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)
        
        ''' <summary>
        ''' Sends the role and its permission and access level rows together in one message and
        ''' returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateRoleDetails", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateRoleDetailsResponse")>  _
        Function AddOrUpdateRoleDetails(ByVal RoleDetail As Crossroads.Model.AppRole, ByVal PermissionAndAccessLevelDetails As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)) As Integer
        
        ''' <summary>
        ''' Deletes a role by ID and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppRole", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppRoleResponse")>  _
        Function DeleteAppRole(ByVal RoleID As Integer) As Boolean
        
        ''' <summary>
        ''' Parameterless list of AppPermission, the same element type as GetAllAppPermissions but
        ''' under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppPermissionsAndSystemTasks", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppPermissionsAndSystemTasksR"& _
            "esponse")>  _
        Function GetAllAppPermissionsAndSystemTasks() As System.Collections.Generic.List(Of Crossroads.Model.AppPermission)
        
        ''' <summary>
        ''' Takes the role's own ID with the candidate name, matching the other duplicate checks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsRoleNameDuplicate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsRoleNameDuplicateResponse")>  _
        Function IsRoleNameDuplicate(ByVal RoleID As Integer, ByVal RoleName As String) As Boolean
        
        ''' <summary>
        ''' Lists ClinicRoom objects for a clinic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicRoomsByClinicID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicRoomsByClinicIDResponse")>  _
        Function GetClinicRoomsByClinicID(ByVal clinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicRoom)
        
        ''' <summary>
        ''' Adds an appointmentStart and an appointmentCutoff to the clinic ID. Both are Date and
        ''' adjacent, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicRoomsByClinicIDWithDetails", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicRoomsByClinicIDWithDeta"& _
            "ilsResponse")>  _
        Function GetClinicRoomsByClinicIDWithDetails(ByVal clinicID As Integer, ByVal appointmentStart As Date, ByVal appointmentCutoff As Date) As System.Collections.Generic.List(Of Crossroads.Model.ClinicRoom)
        
        ''' <summary>
        ''' Single ClinicRoom by its own ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicRoombyID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicRoombyIDResponse")>  _
        Function GetClinicRoombyID(ByVal clinicRoomId As Integer) As Crossroads.Model.ClinicRoom
        
        ''' <summary>
        ''' Takes a state agency ID and a single appointment date, and returns a list of
        ''' LocalAgencyFamilyWorkflow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyFamilyWorkflowsByStateID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyFamilyWorkflowsByStat"& _
            "eIDResponse")>  _
        Function GetLocalAgencyFamilyWorkflowsByStateID(ByVal stateAgencyID As Integer, ByVal appointmentDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgencyFamilyWorkflow)
        
        ''' <summary>
        ''' Takes a clinic ID and a date, and returns one ClinicAppointmentSummary object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicAppointmentSummaryByClinicID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicAppointmentSummaryByClinicI"& _
            "DResponse")>  _
        Function GetClinicAppointmentSummaryByClinicID(ByVal clinicID As Integer, ByVal appointmentDate As Date) As Crossroads.Model.ClinicAppointmentSummary
        
        ''' <summary>
        ''' Parameterless list of AppRole objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRoles", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRolesResponse")>  _
        Function GetAppRoles() As System.Collections.Generic.List(Of Crossroads.Model.AppRole)
        
        ''' <summary>
        ''' AppRole list for a clinic ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRolesByClinicID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRolesByClinicIDResponse")>  _
        Function GetAppRolesByClinicID(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRole)
        
        ''' <summary>
        ''' AppRole list for a local agency ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRolesByLocalAgencyID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRolesByLocalAgencyIDResponse")>  _
        Function GetAppRolesByLocalAgencyID(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRole)
        
        ''' <summary>
        ''' AppRole list for a state ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRolesByStateID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRolesByStateIDResponse")>  _
        Function GetAppRolesByStateID(ByVal StateID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRole)
        
        ''' <summary>
        ''' Single AppUser by user name; the reply can be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserByUserName", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserByUserNameResponse")>  _
        Function GetUserByUserName(ByVal UserName As String) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' Single AppUser by integer user ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserResponse")>  _
        Function GetUser(ByVal UserID As Integer) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' Returns a non-nullable Date, so the contract has no Nothing value for a user without a
        ''' timestamp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserTimeStamp", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserTimeStampResponse")>  _
        Function GetAppUserTimeStamp(ByVal userId As Integer) As Date
        
        ''' <summary>
        ''' Returns only a Boolean for a user name, without any AppUser data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/VerifyUserByUserName", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/VerifyUserByUserNameResponse")>  _
        Function VerifyUserByUserName(ByVal UserName As String) As Boolean
        
        ''' <summary>
        ''' Single AppUser by email address string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserByEmailAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserByEmailAddressResponse")>  _
        Function GetUserByEmailAddress(ByVal EmailAddress As String) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' Looks up by a reset-password ID passed as a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserByResetPasswordID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserByResetPasswordIDResponse")>  _
        Function GetUserByResetPasswordID(ByVal ResetPasswordId As String) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' Same five ByRef outputs as AuthenticateVendorPortalUser, returning an AppUser. Callers
        ''' should read ReturnCode, ClinicStatus and the other ByRef variables after the call, since
        ''' they hold reply values, not the ones sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserResponse")>  _
        Function AuthenticateUser(ByVal UserName As String, ByVal Password As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' Returns a Boolean, with a ReturnCode and a message string as ByRef outputs. It also
        ''' takes an AppUserType, which the other authentication calls do not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateNonExistentUserExternally", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateNonExistentUserExter"& _
            "nallyResponse")>  _
        Function AuthenticateNonExistentUserExternally(ByVal UserName As String, ByVal Password As String, ByVal AppUserType As Crossroads.Model.AppUserType, ByRef Status As Crossroads.Model.AppUser.ReturnCode, ByRef ExternalAutheticationResponseMessage As String) As Boolean
        
        ''' <summary>
        ''' Has three ByRef outputs: Status, LocationStatus and SecurityConfiguration. It takes no
        ''' password and no external-authentication outputs, unlike AuthenticateUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserBySecurityQuestion", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserBySecurityQuestionRe"& _
            "sponse")>  _
        Function AuthenticateUserBySecurityQuestion(ByVal UserName As String, ByVal SecurityQuestionResponce As String, ByRef Status As Crossroads.Model.AppUser.ReturnCode, ByRef LocationStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' Takes both the user ID and the user name and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RecordSucessfulLogin", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RecordSucessfulLoginResponse")>  _
        Function RecordSucessfulLogin(ByVal AppUserID As Integer, ByVal UserName As String) As Boolean
        
        ''' <summary>
        ''' SecurityGuid is a System.Guid here, so the caller must supply a parsed Guid rather than
        ''' a string. Key is a separate String. The three ByRef outputs match
        ''' AuthenticateUserBySecurityQuestion's output types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserBySecurityGuid", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserBySecurityGuidRes"& _
            "ponse")>  _
        Function AuthenticateUserBySecurityGuid(ByVal UserName As String, ByVal SecurityGuid As System.Guid, ByVal Key As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' Same as AuthenticateUserBySecurityGuid except that the security value is a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserBySecurityValue", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserBySecurityValueRe"& _
            "sponse")>  _
        Function AuthenticateUserBySecurityValue(ByVal UserName As String, ByVal SecurityValue As String, ByVal Key As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' Takes only a user name as input and returns the same three ByRef outputs as
        ''' AuthenticateUserBySecurityGuid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/PhalconURLAuthentication", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/PhalconURLAuthenticationResponse")>  _
        Function PhalconURLAuthentication(ByVal UserName As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' The type ID comes back through the ByRef AppUserTypeID, and the Boolean return is
        ''' separate. Callers should read the Integer only together with the Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserTypeByUserName", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserTypeByUserNameResponse")>  _
        Function GetAppUserTypeByUserName(ByVal UserName As String, ByRef AppUserTypeID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns PasswordChange rows for a user.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetPasswordChanges", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetPasswordChangesResponse")>  _
        Function GetPasswordChanges(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PasswordChange)
        
        ''' <summary>
        ''' Returns the same PasswordChange list type as GetPasswordChanges, plus a ByRef
        ''' ReturnCode. SelectedSecurityQuestionID is Nullable, so a password change can be sent
        ''' without a question.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SavePassordChange", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SavePassordChangeResponse")>  _
        Function SavePassordChange(ByVal UserID As Integer, ByVal NewPassword As String, ByVal SelectedSecurityQuestionID As System.Nullable(Of Integer), ByVal SecurityQuestionAnswer As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode) As System.Collections.Generic.List(Of Crossroads.Model.PasswordChange)
        
        ''' <summary>
        ''' A Sub that takes a whole AppUser. It is not one-way, so the caller waits for the reply
        ''' and receives faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveResetPasswordRequest", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveResetPasswordRequestResponse")>  _
        Sub SaveResetPasswordRequest(ByVal AppUser As Crossroads.Model.AppUser)
        
        ''' <summary>
        ''' Parameterless list of SecurityQuestion objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllSecurityQuestions", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllSecurityQuestionsResponse")>  _
        Function GetAllSecurityQuestions() As System.Collections.Generic.List(Of Crossroads.Model.SecurityQuestion)
        
        ''' <summary>
        ''' Sends one SecurityConfiguration and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateSecurityConfiguration", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateSecurityConfigurationRespon"& _
            "se")>  _
        Function UpdateSecurityConfiguration(ByVal SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Integer
        
        ''' <summary>
        ''' Sends a list of question IDs and a configuration ID, and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateSecurityQuestions", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateSecurityQuestionsResponse")>  _
        Function UpdateSecurityQuestions(ByVal SecurityQuestionIDs As System.Collections.Generic.List(Of Integer), ByVal SecurityConfigurationID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns one SecurityQuestion for a user name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSecurityQuestion", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSecurityQuestionResponse")>  _
        Function GetSecurityQuestion(ByVal UserName As String) As Crossroads.Model.SecurityQuestion
        
        ''' <summary>
        ''' Returns SecurityQuestion objects for a user type ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSecurityQuestions", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSecurityQuestionsResponse")>  _
        Function GetSecurityQuestions(ByVal UserTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SecurityQuestion)
        
        ''' <summary>
        ''' SecurityConfiguration by integer user type ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSecurityConfiguration", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSecurityConfigurationResponse")>  _
        Function GetSecurityConfiguration(ByVal UserTypeID As Integer) As Crossroads.Model.SecurityConfiguration
        
        ''' <summary>
        ''' Same result type as GetSecurityConfiguration, but keyed by a type-name String instead of
        ''' an ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSecurityConfigurationByTypeName", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSecurityConfigurationByTypeNa"& _
            "meResponse")>  _
        Function GetSecurityConfigurationByTypeName(ByVal UserType As String) As Crossroads.Model.SecurityConfiguration
        
        ''' <summary>
        ''' Returns AppUserAppRoleClinic rows for a user ID, the element type also returned by
        ''' GetAppUserAppRoleClinicsByUserSystemID and GetAllAppUserAppRoleClinicByAppUserID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserRolesClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserRolesClinicResponse")>  _
        Function GetAppUserRolesClinic(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)
        
        ''' <summary>
        ''' Returns a non-nullable Date for a user, the same shape as GetLocalAgenciesLatestUpdate
        ''' and GetClinicsLatestUpdate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPageLatestUpdate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetNavPageLatestUpdateResponse")>  _
        Function GetNavPageLatestUpdate(ByVal UserID As Integer) As Date
        
        ''' <summary>
        ''' Returns AppRole objects for a user, not the role-clinic link rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserRoles", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserRolesResponse")>  _
        Function GetAppUserRoles(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRole)
        
        ''' <summary>
        ''' Returns AppUser objects for one role ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUsersByRole", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUsersByRoleResponse")>  _
        Function GetAppUsersByRole(ByVal RoleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUser)
        
        ''' <summary>
        ''' The parameter is named AppPermissionID although the method name says code. It is a plain
        ''' Integer either way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUsersByAppPermissionCode", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUsersByAppPermissionCodeR"& _
            "esponse")>  _
        Function GetAppUsersByAppPermissionCode(ByVal AppPermissionID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUser)
        
        ''' <summary>
        ''' Takes an argument named UserID but returns a Person, not an AppUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetPersonByID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetPersonByIDResponse")>  _
        Function GetPersonByID(ByVal UserID As Integer) As Crossroads.Model.Person
        
        ''' <summary>
        ''' AppUser list for a clinic ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUsersHasAccessToClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUsersHasAccessToClinicRespo"& _
            "nse")>  _
        Function GetAppUsersHasAccessToClinic(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUser)
        
        ''' <summary>
        ''' AppUser list for a local agency ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUsersHasToAccessLocalAgency", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUsersHasToAccessLocalAgencyR"& _
            "esponse")>  _
        Function GetAppUsersHasToAccessLocalAgency(ByVal LocalAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUser)
        
        ''' <summary>
        ''' LocalAgency list for a user ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesForUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesForUserResponse")>  _
        Function GetLocalAgenciesForUser(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency)
        
        ''' <summary>
        ''' Single LocalAgency by name string; the reply can be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyByName", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyByNameResponse")>  _
        Function GetLocalAgencyByName(ByVal LocalAgencyName As String) As Crossroads.Model.LocalAgency
        
        ''' <summary>
        ''' Clinic list for a user ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsForUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsForUserResponse")>  _
        Function GetClinicsForUser(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Clinic)
        
        ''' <summary>
        ''' Non-nullable Date per user, like GetNavPageLatestUpdate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesLatestUpdate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesLatestUpdateRespon"& _
            "se")>  _
        Function GetLocalAgenciesLatestUpdate(ByVal UserID As Integer) As Date
        
        ''' <summary>
        ''' Non-nullable Date per user for clinics.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsLatestUpdate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsLatestUpdateResponse")>  _
        Function GetClinicsLatestUpdate(ByVal UserID As Integer) As Date
        
        ''' <summary>
        ''' StateAgency list for a user ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStateAgenciesForUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStateAgenciesForUserResponse")>  _
        Function GetStateAgenciesForUser(ByVal UserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAgency)
        
        ''' <summary>
        ''' Returns three location lists and three ID lists through ByRef parameters, plus a
        ''' Boolean. Each ByRef list is sent and replaced from the reply. GetSpecialAccessLocation
        ''' is the only ByVal input besides UserID. GetLoggedInUserLocations returns the same six
        ''' types in the same order as a tuple.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkLocationListsForUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkLocationListsForUserRespons"& _
            "e")>  _
        Function GetWorkLocationListsForUser(ByVal UserID As Integer, ByRef Clinics As System.Collections.Generic.List(Of Crossroads.Model.Clinic), ByRef LocalAgencies As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency), ByRef StateAgencies As System.Collections.Generic.List(Of Crossroads.Model.StateAgency), ByVal GetSpecialAccessLocation As Boolean, ByRef SpeacialAccessClinicIDs As System.Collections.Generic.List(Of Integer), ByRef SpecialLocalAgencyAccessIDs As System.Collections.Generic.List(Of Integer), ByRef SpecialAccessStateAgencyIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Six-item tuple whose types follow GetWorkLocationListsForUser's ByRef order: Clinic
        ''' list, LocalAgency list and StateAgency list in Item1 to Item3, then three integer lists
        ''' in Item4 to Item6. It returns values instead of overwriting the caller's variables.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLoggedInUserLocations", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLoggedInUserLocationsResponse")>  _
        Function GetLoggedInUserLocations(ByVal UserID As Integer, ByVal GetSpecialAccessLocation As Boolean) As System.Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.Clinic), System.Collections.Generic.List(Of Crossroads.Model.LocalAgency), System.Collections.Generic.List(Of Crossroads.Model.StateAgency), System.Collections.Generic.List(Of Integer), System.Collections.Generic.List(Of Integer), System.Collections.Generic.List(Of Integer))
        
        ''' <summary>
        ''' Three Nullable location IDs, so a default can be sent at any level with the others left
        ''' as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateUserDefaultLocation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateUserDefaultLocationResp"& _
            "onse")>  _
        Function AddOrUpdateUserDefaultLocation(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As Boolean
        
        ''' <summary>
        ''' User-plus-three-optional-locations shape, returning AppRoleAppPermissionAccessLevel
        ''' rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRoleAppPermissionAccessLevels", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRoleAppPermissionAccessLeve"& _
            "lsResponse")>  _
        Function GetAppRoleAppPermissionAccessLevels(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)
        
        ''' <summary>
        ''' Same signature and element type as GetAppRoleAppPermissionAccessLevels; only the Action
        ''' differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRoleAppPermissionAfterHoursAccessLevels", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppRoleAppPermissionAfterH"& _
            "oursAccessLevelsResponse")>  _
        Function GetAppRoleAppPermissionAfterHoursAccessLevels(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.AppRoleAppPermissionAccessLevel)
        
        ''' <summary>
        ''' Takes a user ID then a permission code. Both are Integer, so swapping them compiles.
        ''' GetStateAgenciesByAppUserAppPermissionCode, GetLocalAgencyIDsByAppUserAppPermissionCode,
        ''' GetClinicIDsByAppUserAppPermissionCode and GetClinicsByAppUserAppPermissionCode share
        ''' this input pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesByAppUserAppPermissionCode", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesByAppUserAppP"& _
            "ermissionCodeResponse")>  _
        Function GetLocalAgenciesByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency)
        
        ''' <summary>
        ''' Here even the Action string is split across lines. The joined literal must still match
        ''' the server exactly. It returns StateAgency objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStateAgenciesByAppUserAppPermissionCo"& _
            "de", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStateAgenciesByAppUserAppPermissionCo"& _
            "deResponse")>  _
        Function GetStateAgenciesByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StateAgency)
        
        ''' <summary>
        ''' User-plus-three-optional-locations shape, returning AppPermission objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppPermissionsByUserLocation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppPermissionsByUserLocationRe"& _
            "sponse")>  _
        Function GetAppPermissionsByUserLocation(ByVal UserID As Integer, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.AppPermission)
        
        ''' <summary>
        ''' Takes a sample level as a String and a location ID as an Integer, and returns
        ''' SurveyDistributionList objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSurveyDistributionList", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetSurveyDistributionListResponse")>  _
        Function GetSurveyDistributionList(ByVal SampleLevel As String, ByVal SampleLevelLocationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SurveyDistributionList)
        
        ''' <summary>
        ''' Like GetWorkLocationListsForUser but with only the three location lists as ByRef outputs
        ''' and no special-access inputs or outputs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkLocationsForUser", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetWorkLocationsForUserResponse")>  _
        Function GetWorkLocationsForUser(ByVal UserID As Integer, ByRef Clinics As System.Collections.Generic.List(Of Crossroads.Model.Clinic), ByRef LocalAgencies As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency), ByRef StateAgencies As System.Collections.Generic.List(Of Crossroads.Model.StateAgency)) As Boolean
        
        ''' <summary>
        ''' Single Phone by its ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetPhone", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetPhoneResponse")>  _
        Function GetPhone(ByVal PhoneID As Integer) As Crossroads.Model.Phone
        
        ''' <summary>
        ''' Returns the same AssociatedLocationStatus type that the authentication calls hand back
        ''' through their ByRef ClinicStatus parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAssociatedUserLocationStatus", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAssociatedUserLocationStatusR"& _
            "esponse")>  _
        Function GetAssociatedUserLocationStatus(ByVal UserID As Integer) As Crossroads.Model.AssociatedLocationStatus
        
        ''' <summary>
        ''' Returns IDs only, unlike GetLocalAgenciesByAppUserAppPermissionCode, and uses the same
        ''' user-then-code argument order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyIDsByAppUserAppPermissionCod"& _
            "e", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyIDsByAppUserAppPermissionCod"& _
            "eResponse")>  _
        Function GetLocalAgencyIDsByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Same signature shape as GetAllLocalAgenciesbyState but a separate operation routed by
        ''' its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesByStateAgencyID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgenciesByStateAgencyIDRes"& _
            "ponse")>  _
        Function GetLocalAgenciesByStateAgencyID(ByVal StateAgencyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.LocalAgency)
        
        ''' <summary>
        ''' Takes a list of local agency IDs and returns Clinic objects from across them in one
        ''' list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsByLocalAgencyIDs", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsByLocalAgencyIDsRespons"& _
            "e")>  _
        Function GetClinicsByLocalAgencyIDs(ByVal LocalAgencyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Clinic)
        
        ''' <summary>
        ''' IDs-only clinic form of the user and permission-code lookups.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicIDsByAppUserAppPermissionCode", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicIDsByAppUserAppPermission"& _
            "CodeResponse")>  _
        Function GetClinicIDsByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' Object form of GetClinicIDsByAppUserAppPermissionCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsByAppUserAppPermissionCode", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsByAppUserAppPermission"& _
            "CodeResponse")>  _
        Function GetClinicsByAppUserAppPermissionCode(ByVal UserID As Integer, ByVal AppPermissionCode As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Clinic)
        
        ''' <summary>
        ''' A Sub taking the clinic, its local agency ID, a phone number as a String rather than a
        ''' Phone object, a Person, an Address, the state agency ID and an IsDisconnected flag. The
        ''' two Integer IDs are not adjacent, but both are Integer, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveorUpdateClinicInEBT", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveorUpdateClinicInEBTResponse")>  _
        Sub SaveorUpdateClinicInEBT(ByVal Clinic As Crossroads.Model.Clinic, ByVal LocalAgencyID As Integer, ByVal PhoneNumber As String, ByVal Person As Crossroads.Model.Person, ByVal Address As Crossroads.Model.Address, ByVal StateAgencyID As Integer, ByVal IsDisconnected As Boolean)
        
        ''' <summary>
        ''' Local agency form of SaveorUpdateClinicInEBT. It has no separate local agency ID,
        ''' because the LocalAgency object itself is sent. As a request-reply Sub, the caller waits
        ''' and receives faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdateLAInEBT", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdateLAInEBTResponse")>  _
        Sub SaveOrUpdateLAInEBT(ByVal LocalAgency As Crossroads.Model.LocalAgency, ByVal PhoneNumber As String, ByVal Person As Crossroads.Model.Person, ByVal Address As Crossroads.Model.Address, ByVal StateAgencyID As Integer, ByVal IsDisconnected As Boolean)
        
        ''' <summary>
        ''' Takes a user name and password and returns a UserAuthenticationResponse, the same type
        ''' AuthenticateUserOnNcid returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserOnActiveDirectory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserOnActiveDirectory"& _
            "Response")>  _
        Function AuthenticateUserOnActiveDirectory(ByVal userName As String, ByVal password As String) As Crossroads.Model.UserAuthenticationResponse
        
        ''' <summary>
        ''' Returns a four-item tuple: a UserProfileResponse in Item1, then a Boolean, a String and
        ''' a Boolean. GetUserProfileFromNCID, GetUserProfileFromNCIDByGuid and
        ''' GetExternalUserProfileInformation use the same layout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserProfileFromActiveDirectory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserProfileFromActiveDirectoryR"& _
            "esponse")>  _
        Function GetUserProfileFromActiveDirectory(ByVal userId As String, ByVal userName As String, ByVal password As String) As System.Tuple(Of Crossroads.Model.UserProfileResponse, Boolean, String, Boolean)
        
        ''' <summary>
        ''' Takes the same three strings as GetUserProfileFromActiveDirectory and returns a
        ''' non-nullable Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserPasswordExpiryDateFromActiveDirec"& _
            "tory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserPasswordExpiryDateFromActiveDirec"& _
            "toryResponse")>  _
        Function GetUserPasswordExpiryDateFromActiveDirectory(ByVal userId As String, ByVal userName As String, ByVal password As String) As Date
        
        ''' <summary>
        ''' Takes the UserProfileResponse type found in Item1 of the profile tuples and returns a
        ''' Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateActiveDirectoryUserProfile", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateActiveDirectoryUserProfileR"& _
            "esponse")>  _
        Function UpdateActiveDirectoryUserProfile(ByVal UserProfileResponse As Crossroads.Model.UserProfileResponse) As Boolean
        
        ''' <summary>
        ''' Adds a BypassGuidCheck flag to the user ID and password and returns a
        ''' UserAuthenticationResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserOnNcid", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AuthenticateUserOnNcidResponse")>  _
        Function AuthenticateUserOnNcid(ByVal userId As String, ByVal password As String, ByVal BypassGuidCheck As Boolean) As Crossroads.Model.UserAuthenticationResponse
        
        ''' <summary>
        ''' One user ID string in; the same four-item profile tuple out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserProfileFromNCID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserProfileFromNCIDResponse")>  _
        Function GetUserProfileFromNCID(ByVal userid As String) As System.Tuple(Of Crossroads.Model.UserProfileResponse, Boolean, String, Boolean)
        
        ''' <summary>
        ''' Keyed by a Guid passed as a String, returning the profile tuple.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserProfileFromNCIDByGuid", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserProfileFromNCIDByGuidRespon"& _
            "se")>  _
        Function GetUserProfileFromNCIDByGuid(ByVal Guid As String) As System.Tuple(Of Crossroads.Model.UserProfileResponse, Boolean, String, Boolean)
        
        ''' <summary>
        ''' Carries both a user ID and a Guid string plus a GetByGuid flag that picks between them.
        ''' Callers can fill only the key the flag selects, but both strings are still sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetExternalUserProfileInformation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetExternalUserProfileInformation"& _
            "Response")>  _
        Function GetExternalUserProfileInformation(ByVal userid As String, ByVal Guid As String, ByVal GetByGuid As Boolean) As System.Tuple(Of Crossroads.Model.UserProfileResponse, Boolean, String, Boolean)
        
        ''' <summary>
        ''' Same input and output types as UpdateActiveDirectoryUserProfile, under its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateExternalUserProfileInformation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateExternalUserProfileInformat"& _
            "ionResponse")>  _
        Function UpdateExternalUserProfileInformation(ByVal UserProfileResponse As Crossroads.Model.UserProfileResponse) As Boolean
        
        ''' <summary>
        ''' Four ByRef Strings are the real results; each is sent with its current value and
        ''' replaced from the reply. They come back as text, not Booleans, so callers must parse
        ''' them. The Boolean return is separate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAuthenticationConfigurationValues", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAuthenticationConfiguration"& _
            "ValuesResponse")>  _
        Function GetAuthenticationConfigurationValues(ByRef PerformExternalAuthentication As String, ByRef NonStaffAuthenticateExternal As String, ByRef AllowExternalStaffProfileUpdate As String, ByRef ExternalSystemProvidesGUID As String) As Boolean
        
        ''' <summary>
        ''' Looks up one String by a String key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetConfigurationValue", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetConfigurationValueResponse")>  _
        Function GetConfigurationValue(ByVal key As String) As String
        
        ''' <summary>
        ''' Parameterless list of StaffTrainingType objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingTypes", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingTypesResponse")>  _
        Function GetAllStaffTrainingTypes() As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingType)
        
        ''' <summary>
        ''' Sends one StaffTrainingType and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateStaffTrainingType", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateStaffTrainingTypeResponse")>  _
        Function AddOrUpdateStaffTrainingType(ByVal StaffTrainingType As Crossroads.Model.StaffTrainingType) As Integer
        
        ''' <summary>
        ''' Takes the whole StaffTrainingType object rather than its ID, unlike
        ''' DeleteStaffEducation, which takes an ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteStaffTrainingType", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteStaffTrainingTypeResponse")>  _
        Function DeleteStaffTrainingType(ByVal StaffTrainingType As Crossroads.Model.StaffTrainingType) As Boolean
        
        ''' <summary>
        ''' Here too the Action literal is split across lines. AppUserID precedes AppRoleID, and
        ''' both are Integer, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AssignNewStaffTrainingsByAppUserIDAppRole"& _
            "ID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AssignNewStaffTrainingsByAppUserIDAppRole"& _
            "IDResponse")>  _
        Function AssignNewStaffTrainingsByAppUserIDAppRoleID(ByVal AppUserID As Integer, ByVal AppRoleID As Integer) As Boolean
        
        ''' <summary>
        ''' Single StaffTrainingType by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffTrainingTypeByID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffTrainingTypeByIDResponse")>  _
        Function GetStaffTrainingTypeByID(ByVal StaffTrainingTypeID As Integer) As Crossroads.Model.StaffTrainingType
        
        ''' <summary>
        ''' Sends one StaffTrainingHistory and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateStaffTrainingHistory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateStaffTrainingHistoryResp"& _
            "onse")>  _
        Function AddOrUpdateStaffTrainingHistory(ByVal passedStaffTrainingHistory As Crossroads.Model.StaffTrainingHistory) As Integer
        
        ''' <summary>
        ''' Single StaffTrainingHistory by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffTrainingHistoryByID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffTrainingHistoryByIDResponse")>  _
        Function GetStaffTrainingHistoryByID(ByVal StaffTrainingHistoryID As Integer) As Crossroads.Model.StaffTrainingHistory
        
        ''' <summary>
        ''' Batch lookup by a list of app user IDs, returning one flat list of StaffTrainingHistory.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByAppUserIDs", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByAppUs"& _
            "erIDsResponse")>  _
        Function GetAllStaffTrainingHistorysByAppUserIDs(ByVal AppUserIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)
        
        ''' <summary>
        ''' Deletes by sending the whole StaffTrainingHistory object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteStaffTrainingHistory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteStaffTrainingHistoryResponse")>  _
        Function DeleteStaffTrainingHistory(ByVal passedStaffTrainingHistory As Crossroads.Model.StaffTrainingHistory) As Boolean
        
        ''' <summary>
        ''' Takes two StaffTrainingHistory objects, previous then current. They share a type, so
        ''' passing them in the wrong order compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateUserTrainingStatusAcrossAllRole"& _
            "s", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateUserTrainingStatusAcrossAllRole"& _
            "sResponse")>  _
        Function UpdateUserTrainingStatusAcrossAllRoles(ByVal PreviousStaffTrainingHistory As Crossroads.Model.StaffTrainingHistory, ByVal CurrentStaffTrainingHistory As Crossroads.Model.StaffTrainingHistory) As Boolean
        
        ''' <summary>
        ''' Returns StaffEventToRole rows for one staff event ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffEventToRolesByStaffEventID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffEventToRolesByStaffEventIDR"& _
            "esponse")>  _
        Function GetStaffEventToRolesByStaffEventID(ByVal StaffEventID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEventToRole)
        
        ''' <summary>
        ''' Parameterless list of StaffTrainingHistory with no filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorys", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysResponse")>  _
        Function GetAllStaffTrainingHistorys() As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)
        
        ''' <summary>
        ''' StaffTrainingHistory list filtered by a training status ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByTrainingStat"& _
            "usID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByTrainingStat"& _
            "usIDResponse")>  _
        Function GetAllStaffTrainingHistorysByTrainingStatusID(ByVal TrainingStatusID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)
        
        ''' <summary>
        ''' StaffTrainingHistory list for one app user ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByAppUserID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByAppUs"& _
            "erIDResponse")>  _
        Function GetAllStaffTrainingHistorysByAppUserID(ByVal AppUserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)
        
        ''' <summary>
        ''' StaffTrainingHistory list for one app role ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByAppRoleID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByAppRol"& _
            "eIDResponse")>  _
        Function GetAllStaffTrainingHistorysByAppRoleID(ByVal AppRoleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)
        
        ''' <summary>
        ''' StaffTrainingHistory list for one staff training type ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByStaffTraini"& _
            "ngTypeID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByStaffTraini"& _
            "ngTypeIDResponse")>  _
        Function GetAllStaffTrainingHistorysByStaffTrainingTypeID(ByVal StaffTrainingTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)
        
        ''' <summary>
        ''' StaffTrainingHistory list for one staff event staff ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByStaffEventSta"& _
            "ffID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllStaffTrainingHistorysByStaffEventSta"& _
            "ffIDResponse")>  _
        Function GetAllStaffTrainingHistorysByStaffEventStaffID(ByVal StaffEventStaffID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory)
        
        ''' <summary>
        ''' Returns a three-item tuple. Item1 and Item2 are lists of six-value tuples (Integer, four
        ''' Strings, and a List(Of Integer)), and Item3 is a StaffTrainingHistory list.
        ''' GetUserStatusActiveRolesAndStaffTrainingHistories returns this exact shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffTrainingHistoriesByLocalAgency", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffTrainingHistoriesByLocalAg"& _
            "encyResponse")>  _
        Function GetStaffTrainingHistoriesByLocalAgency(ByVal LocalAgencyID As Integer) As System.Tuple(Of System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory))
        
        ''' <summary>
        ''' Four-item tuple: Item1 is a list of (Integer, List(Of Integer)) pairs, and Item2 to
        ''' Item4 follow the by-local-agency layout. Callers ported from
        ''' GetStaffTrainingHistoriesByLocalAgency must shift every index by one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffTrainingHistoriesByClinics", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffTrainingHistoriesByClinic"& _
            "sResponse")>  _
        Function GetStaffTrainingHistoriesByClinics(ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) As System.Tuple(Of System.Collections.Generic.List(Of System.Tuple(Of Integer, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory))
        
        ''' <summary>
        ''' Same tuple shape as GetStaffTrainingHistoriesByLocalAgency, keyed by a single user ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserStatusActiveRolesAndStaffTraining"& _
            "Histories", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetUserStatusActiveRolesAndStaffTraining"& _
            "HistoriesResponse")>  _
        Function GetUserStatusActiveRolesAndStaffTrainingHistories(ByVal UserID As Integer) As System.Tuple(Of System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of System.Tuple(Of Integer, String, String, String, String, System.Collections.Generic.List(Of Integer))), System.Collections.Generic.List(Of Crossroads.Model.StaffTrainingHistory))
        
        ''' <summary>
        ''' Sends one AppRoletoStaffTrainingType and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateAppRoletoStaffTrainingType", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateAppRoletoStaffTrainingType"& _
            "Response")>  _
        Function AddOrUpdateAppRoletoStaffTrainingType(ByVal passedAppRoletoStaffTrainingType As Crossroads.Model.AppRoletoStaffTrainingType) As Integer
        
        ''' <summary>
        ''' Deletes by sending the whole AppRoletoStaffTrainingType object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppRoletoStaffTrainingType", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteAppRoletoStaffTrainingTypeRe"& _
            "sponse")>  _
        Function DeleteAppRoletoStaffTrainingType(ByVal passedAppRoletoStaffTrainingType As Crossroads.Model.AppRoletoStaffTrainingType) As Boolean
        
        ''' <summary>
        ''' Parameterless list of AppRoletoStaffTrainingType objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppRoletoStaffTrainingTypes", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppRoletoStaffTrainingTypesRes"& _
            "ponse")>  _
        Function GetAllAppRoletoStaffTrainingTypes() As System.Collections.Generic.List(Of Crossroads.Model.AppRoletoStaffTrainingType)
        
        ''' <summary>
        ''' AppRoletoStaffTrainingType list for one role ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppRoletoStaffTrainingTypesByAppR"& _
            "oleID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppRoletoStaffTrainingTypesByAppR"& _
            "oleIDResponse")>  _
        Function GetAllAppRoletoStaffTrainingTypesByAppRoleID(ByVal AppRoleID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRoletoStaffTrainingType)
        
        ''' <summary>
        ''' AppRoletoStaffTrainingType list for one staff training type ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppRoletoStaffTrainingTypesByStaff"& _
            "TrainingTypeID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppRoletoStaffTrainingTypesByStaff"& _
            "TrainingTypeIDResponse")>  _
        Function GetAllAppRoletoStaffTrainingTypesByStaffTrainingTypeID(ByVal StaffTrainingTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppRoletoStaffTrainingType)
        
        ''' <summary>
        ''' AppUserAppRoleClinic rows for one app user ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppUserAppRoleClinicByAppUserID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAllAppUserAppRoleClinicByAppUser"& _
            "IDResponse")>  _
        Function GetAllAppUserAppRoleClinicByAppUserID(ByVal AppUserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.AppUserAppRoleClinic)
        
        ''' <summary>
        ''' StaffID is Nullable and sits between two required Integers, so it can be sent as
        ''' Nothing. The last argument is a permission ID that the caller must always supply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCommonWorkLocationClinicIDsAmidLogged"& _
            "InUserAndStaff", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetCommonWorkLocationClinicIDsAmidLogged"& _
            "InUserAndStaffResponse")>  _
        Function GetCommonWorkLocationClinicIDsAmidLoggedInUserAndStaff(ByVal LoggedInUserID As Integer, ByVal StaffID As System.Nullable(Of Integer), ByVal StaffTrainingMasterCalendarAppPermissionID As Integer) As System.Collections.Generic.List(Of Integer)
        
        ''' <summary>
        ''' StaffEducation list for one app user ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffEducationByAppUserID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetStaffEducationByAppUserIDResponse")>  _
        Function GetStaffEducationByAppUserID(ByVal AppUserID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.StaffEducation)
        
        ''' <summary>
        ''' Deletes by StaffEducation ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteStaffEducation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteStaffEducationResponse")>  _
        Function DeleteStaffEducation(ByVal StaffEducationID As Integer) As Boolean
        
        ''' <summary>
        ''' Sends the StaffEducation ByVal plus a completion flag, and gets a StaffEducation back.
        ''' Service-side values appear only on the returned object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateStaffEducation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateStaffEducationResponse")>  _
        Function AddOrUpdateStaffEducation(ByVal StaffEducation As Crossroads.Model.StaffEducation, ByVal EducationInformationRequestComplete As Boolean) As Crossroads.Model.StaffEducation
        
        ''' <summary>
        ''' Sends a whole LoginHistory object and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateLoginHistory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateLoginHistoryResponse")>  _
        Function AddOrUpdateLoginHistory(ByVal UserLoginHistory As Crossroads.Model.LoginHistory) As Boolean
        
        ''' <summary>
        ''' Takes a user ID, a nav page ID and a success flag. The two Integers are adjacent, so
        ''' their order is not checked at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateAppUserLoginHistory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateAppUserLoginHistoryResponse")>  _
        Function UpdateAppUserLoginHistory(ByVal UserID As Integer, ByVal NavPageID As Integer, ByVal IsSuccessFul As Boolean) As Boolean
        
        ''' <summary>
        ''' Returns one LoginHistory, not a list, for a user and a success flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLoginHistory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLoginHistoryResponse")>  _
        Function GetLoginHistory(ByVal UserID As Integer, ByVal IsSuccessful As Boolean) As Crossroads.Model.LoginHistory
        
        ''' <summary>
        ''' Parameterless and returns a System.Net.IPAddress object rather than a string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetIPAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetIPAddressResponse")>  _
        Function GetIPAddress() As System.Net.IPAddress
        
        ''' <summary>
        ''' Saves an AppUser profile and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdateUserProfile", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdateUserProfileResponse")>  _
        Function SaveOrUpdateUserProfile(ByVal AppUser As Crossroads.Model.AppUser) As Integer
        
        ''' <summary>
        ''' Takes AppUserID then FamilyID, both Integer, and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddAppUserToFamily", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddAppUserToFamilyResponse")>  _
        Function AddAppUserToFamily(ByVal AppUserID As Integer, ByVal FamilyID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns a single Integer for a family ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserToFamilyIDCounts", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserToFamilyIDCountsResponse")>  _
        Function GetAppUserToFamilyIDCounts(ByVal FamilyID As Integer) As Integer
        
        ''' <summary>
        ''' Returns a single Integer for an app user ID; the contract does not name what that
        ''' Integer identifies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserToFamilyByAppUserID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetAppUserToFamilyByAppUserIDRespo"& _
            "nse")>  _
        Function GetAppUserToFamilyByAppUserID(ByVal AppUserID As Integer) As Integer
        
        ''' <summary>
        ''' Saves a Person and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdatePerson", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveOrUpdatePersonResponse")>  _
        Function SaveOrUpdatePerson(ByVal Person As Crossroads.Model.Person) As Integer
        
        ''' <summary>
        ''' Boolean per state agency ID, in the same pattern as IsStateFoodInstrument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsEBTEnabled", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsEBTEnabledResponse")>  _
        Function IsEBTEnabled(ByVal StateAgencyID As Integer) As Boolean
        
        ''' <summary>
        ''' Unlike AddOrUpdateLocalAgencyHolidays, this takes a Year and has no ByRef ID list, so
        ''' the caller gets back only a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddorUpdateStateHolidays", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddorUpdateStateHolidaysResponse")>  _
        Function AddorUpdateStateHolidays(ByVal stateAgencyID As Integer, ByVal Holidays As System.Collections.Generic.List(Of Crossroads.Model.Holiday), ByVal Year As Integer) As Boolean
        
        ''' <summary>
        ''' ZipCode is a String, so leading zeros survive. For example, "01234" stays five
        ''' characters, where an Integer would have made it 1234. Miles is a whole-number Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsByMiles", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetClinicsByMilesResponse")>  _
        Function GetClinicsByMiles(ByVal ZipCode As String, ByVal Miles As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicSearch)
        
        ''' <summary>
        ''' EffectiveStartDate is a required Date, while EffectiveEndDate is Nullable and may be
        ''' Nothing. The three Strings (AlternateId, RegionalAreaName, EmailAddress) are adjacent,
        ''' so their order is not checked at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateRegionalAreaBasicInfo", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateRegionalAreaBasicInfoRespon"& _
            "se")>  _
        Function UpdateRegionalAreaBasicInfo(ByVal RegionalAreaID As Integer, ByVal StateAgencyID As Integer, ByVal AlternateId As String, ByVal RegionalAreaName As String, ByVal EmailAddress As String, ByVal EffectiveStartDate As Date, ByVal EffectiveEndDate As System.Nullable(Of Date)) As Integer
        
        ''' <summary>
        ''' Single RegionalArea by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetRegionalArea", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetRegionalAreaResponse")>  _
        Function GetRegionalArea(ByVal RegionalAreaID As Integer) As Crossroads.Model.RegionalArea
        
        ''' <summary>
        ''' Takes a state agency ID and one effective Date, and returns RegionalAreaTransport
        ''' objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetRegionalAreaAssociations", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetRegionalAreaAssociationsResponse")>  _
        Function GetRegionalAreaAssociations(ByVal StateAgencyID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.RegionalAreaTransport)
        
        ''' <summary>
        ''' The parameter is named TimeframeDefinition but its type is RegionalAreaClinic. It
        ''' returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveRegionalAreaClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/SaveRegionalAreaClinicResponse")>  _
        Function SaveRegionalAreaClinic(ByVal TimeframeDefinition As Crossroads.Model.RegionalAreaClinic) As Integer
        
        ''' <summary>
        ''' Deletes by an ID named TimeframeDefinitionID, and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteRegionalAreaClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteRegionalAreaClinicResponse")>  _
        Function DeleteRegionalAreaClinic(ByVal TimeframeDefinitionID As Integer) As Boolean
        
        ''' <summary>
        ''' RegionalAreaClinic list for one clinic ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetRegionalAreaClinicsForClinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetRegionalAreaClinicsForClinicResponse")>  _
        Function GetRegionalAreaClinicsForClinic(ByVal ClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.RegionalAreaClinic)
        
        ''' <summary>
        ''' Same parameter list as UpdateAddress, including the parameter named LocalAgencyID, but
        ''' it takes and returns RegionalAreaToAddress.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RegionalAreaUpdateAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RegionalAreaUpdateAddressResponse")>  _
        Function RegionalAreaUpdateAddress(ByVal LocalAgencyID As Integer, ByVal IsMailingAddress As Boolean, ByVal Address As Crossroads.Model.RegionalAreaToAddress) As Crossroads.Model.RegionalAreaToAddress
        
        ''' <summary>
        ''' Regional-area counterpart of AddOrUpdateContactPerson, again with a first parameter
        ''' named LocalAgencyID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RegionalAreaAddOrUpdateContactPerson", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RegionalAreaAddOrUpdateContactPer"& _
            "sonResponse")>  _
        Function RegionalAreaAddOrUpdateContactPerson(ByVal LocalAgencyID As Integer, ByVal Obj As Crossroads.Model.RegionalAreaContactPerson) As Crossroads.Model.RegionalAreaContactPerson
        
        ''' <summary>
        ''' Takes the regional area's own ID and a candidate name, like the other duplicate checks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsRegionalAreaNameDuplicate", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/IsRegionalAreaNameDuplicateResponse")>  _
        Function IsRegionalAreaNameDuplicate(ByVal RegionalAreaID As Integer, ByVal RegionalAreaName As String) As Boolean
        
        ''' <summary>
        ''' Counterpart of UpdateLocalAgencyContactTelephones: a plain Integer primary index and a
        ''' ByRef TelephoneIDs list that is replaced from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateRegionalAreaContactTelephones", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateRegionalAreaContactTeleph"& _
            "onesResponse")>  _
        Function UpdateRegionalAreaContactTelephones(ByVal RegionalAreaContactPersonID As Integer, ByVal Telephones As System.Collections.Generic.List(Of Crossroads.Model.Phone), ByVal PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Counterpart of AddOrUpdateLocalAgencyTelephone, returning RegionalAreaToPhone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateRegionalAreaTelephone", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/AddOrUpdateRegionalAreaTelephoneR"& _
            "esponse")>  _
        Function AddOrUpdateRegionalAreaTelephone(ByVal RegionalAreaID As Integer, ByVal Telephone As Crossroads.Model.Phone) As Crossroads.Model.RegionalAreaToPhone
        
        ''' <summary>
        ''' Deletes by RegionalAreaToAddress ID, in the pattern of DeleteMailingAddress.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RegionalAreaDeleteMailingAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/RegionalAreaDeleteMailingAddres"& _
            "sResponse")>  _
        Function RegionalAreaDeleteMailingAddress(ByVal RegionalAreaToAddressID As Integer) As Boolean
        
        ''' <summary>
        ''' Deletes by RegionalAreaToPhone ID, in the pattern of DeleteLocalAgencyToPhone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteRegionalAreaToPhone", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/DeleteRegionalAreaToPhoneResponse"& _
            "")>  _
        Function DeleteRegionalAreaToPhone(ByVal RegionalAreaToPhoneID As Integer) As Boolean
        
        ''' <summary>
        ''' Returns Holiday objects, the element type AddOrUpdateLocalAgencyHolidays and
        ''' AddorUpdateStateHolidays accept. It takes three adjacent Integers, so argument order
        ''' matters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyHolidaysByYear", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/GetLocalAgencyHolidaysByYearResponse")>  _
        Function GetLocalAgencyHolidaysByYear(ByVal LocalAgencyID As Integer, ByVal StateAgencyID As Integer, ByVal Year As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Holiday)
        
        ''' <summary>
        ''' Eleven parameters in a fixed order. The Strings AlternateId, LocalAgencyName and
        ''' EmailAddress sit together, and StartFiscalYearID and EndFiscalYearID are adjacent
        ''' Nullable Integers, so swaps in either group compile. Nullable values may be sent as
        ''' Nothing. It returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateBasicInfo", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/ISecurityDataService/UpdateBasicInfoResponse")>  _
        Function UpdateBasicInfo(ByVal LocalAgencyID As Integer, ByVal StateAgencyID As Integer, ByVal AlternateId As String, ByVal LocalAgencyName As String, ByVal EmailAddress As String, ByVal OrganizationTypeID As System.Nullable(Of Integer), ByVal RegionID As System.Nullable(Of Integer), ByVal FinanceBillingCode As String, ByVal StartFiscalYearID As System.Nullable(Of Integer), ByVal EndFiscalYearID As System.Nullable(Of Integer), ByVal DefaultHoursNote As String) As Integer
    End Interface
    
End Namespace
