' Declares the calls the application makes around sign-in: looking up users and user types,
' authenticating, reading and writing login history, reading security configuration and location
' status, and asking for server facts such as name, time and ID. The interface holds no fields or
' shared state, so any order between these calls is set by callers and the implementing class.
' Several methods return one result and hand further results back through ByRef parameters, which
' callers must pass as variables.
Namespace Crossroads.Model

''' <summary>
''' What the application calls on the LoginDataService; LoginDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface ILoginDataService
    ''' <summary>
    ''' The Boolean is the call's result, and the user type comes back only through the ByRef
    ''' AppUserTypeID, so the caller reads it from its own variable after the call.
    ''' </summary>
    Function GetAppUserTypeByUserName(ByVal UserName As String, ByRef AppUserTypeID As Integer) As Boolean
    Function GetUserByUserName(ByVal UserName As String) As Model.AppUser
    Function GetNavPageByView(ByVal ViewName As String) As Model.NavPage
    Function GetIPAddress() As System.Net.IPAddress
    Function AddOrUpdateLoginHistory(ByVal UserLoginHistory As Model.LoginHistory) As Boolean
    Function GetLoginHistory(ByVal UserID As Integer, ByVal IsSuccessful As Boolean) As Model.LoginHistory
    Function UpdateAppUserLoginHistory(ByVal UserID As Integer, ByVal NavPageID As Integer, ByVal IsSuccessFul As Boolean) As Boolean
    ''' <summary>
    ''' Besides the returned AppUser, five results come back by reference: a ReturnCode, the
    ''' location status, the SecurityConfiguration, an external-authentication flag and its response
    ''' message.
    ''' </summary>
    Function AuthenticateUser(ByVal UserName As String, ByVal Password As String, ByRef ReturnCode As Model.AppUser.ReturnCode, ByRef ClinicStatus As Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As Model.AppUser
    Function LookupUser(ByVal GUID As String, ByVal EmailAddress As String, ByVal FirstName As String, ByVal LastName As String, ByRef ReturnCode As Model.AppUser.ReturnCode, ByRef SecurityConfiguration As Model.SecurityConfiguration) As Model.AppUser
    Function SaveNewUser(ByVal NewUser As Model.AppUser, ByVal NewPerson As Model.Person) As Boolean
    Function GetSecurityConfiguration(ByVal UserTypeID As Integer) As Model.SecurityConfiguration
    Function GetAssociatedUserLocationStatus(ByVal UserID As Integer) As Model.AssociatedLocationStatus
    Function IsDisconnectedHub() As Boolean
    Function GetSystemConfiguration() As String
    Function IsForcePaymentsMultipleChecks() As Boolean
    Function GetServerName() As String
    Function GetClientType(ByVal machineName As String) As Model.ClientTypeEnum
    Function GetServerTime() As Date
    Function GetServerID() As Integer
End Interface

End Namespace
