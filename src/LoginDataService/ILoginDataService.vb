' Declares the client-side WCF contract for a login and session data service, where each member
' maps to one remote operation identified on the wire by its Action string. Most operations appear
' twice, as a blocking form and an XAsync form returning a Task. Both forms carry the same Action
' and reply, so WCF treats them as one operation and a caller may use either. LookupUser and
' SaveNewUser have only the blocking form. AuthenticateUser, LookupUser and
' GetAppUserTypeByUserName exchange request and response objects, while the other operations pass
' bare parameters and return values directly.
Option Strict On
Option Explicit On


Namespace LoginDataService
    
    ''' <summary>
    ''' The Namespace value prefixes every Action below and qualifies the XML of each message, so it
    ''' must match the service's contract namespace. ConfigurationName is the name an endpoint in
    ''' the application configuration uses to pick this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="www.agency.example/WIC/Crossroads", ConfigurationName:="LoginDataService.ILoginDataService")>  _
    Public Interface ILoginDataService
        
        ''' <summary>
        ''' UserName travels as a message element named after the parameter, so renaming a parameter
        ''' here changes the message and breaks the match with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetUserByUserName", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetUserByUserNameResponse")>  _
        Function GetUserByUserName(ByVal UserName As String) As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' This has the same Action and reply as GetUserByUserName. The task completes with the
        ''' AppUser when the reply arrives and faults if the call fails, so awaiting it rethrows the
        ''' communication or fault exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetUserByUserName", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetUserByUserNameResponse")>  _
        Function GetUserByUserNameAsync(ByVal UserName As String) As System.Threading.Tasks.Task(Of Crossroads.Model.AppUser)
        
        ''' <summary>
        ''' Inputs and outputs travel inside AuthenticateUserRequest and AuthenticateUserResponse
        ''' rather than as bare parameters, so changing what is sent or returned means changing
        ''' those types on both ends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/AuthenticateUser", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/AuthenticateUserResponse")>  _
        Function AuthenticateUser(ByVal request As LoginDataService.AuthenticateUserRequest) As LoginDataService.AuthenticateUserResponse
        
        ''' <summary>
        ''' LookupUser has no Async counterpart in this contract, so a caller that must not block
        ''' has to move the call off its own thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/LookupUser", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/LookupUserResponse")>  _
        Function LookupUser(ByVal request As LoginDataService.LookupUserRequest) As LoginDataService.LookupUserResponse
        
        ''' <summary>
        ''' Two separate objects go out in one message, and the Boolean reply is the only result the
        ''' caller gets back; no Async form exists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/SaveNewUser", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/SaveNewUserResponse")>  _
        Function SaveNewUser(ByVal NewUser As Crossroads.Model.AppUser, ByVal NewPerson As Crossroads.Model.Person) As Boolean
        
        ''' <summary>
        ''' Although it is declared apart from its blocking partner, it pairs with AuthenticateUser
        ''' through the identical Action and reply. Both forms must therefore keep the same request
        ''' and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/AuthenticateUser", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/AuthenticateUserResponse")>  _
        Function AuthenticateUserAsync(ByVal request As LoginDataService.AuthenticateUserRequest) As System.Threading.Tasks.Task(Of LoginDataService.AuthenticateUserResponse)
        
        ''' <summary>
        ''' It uses the same request and response wrapping as AuthenticateUser, and the Async form
        ''' below shares its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetAppUserTypeByUserName", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetAppUserTypeByUserNameResponse")>  _
        Function GetAppUserTypeByUserName(ByVal request As LoginDataService.GetAppUserTypeByUserNameRequest) As LoginDataService.GetAppUserTypeByUserNameResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetAppUserTypeByUserName", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetAppUserTypeByUserNameResponse")>  _
        Function GetAppUserTypeByUserNameAsync(ByVal request As LoginDataService.GetAppUserTypeByUserNameRequest) As System.Threading.Tasks.Task(Of LoginDataService.GetAppUserTypeByUserNameResponse)
        
        ''' <summary>
        ''' UserTypeID is sent as a plain Integer key, and the contract itself sets no range on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetSecurityConfiguration", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetSecurityConfigurationResponse")>  _
        Function GetSecurityConfiguration(ByVal UserTypeID As Integer) As Crossroads.Model.SecurityConfiguration
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetSecurityConfiguration", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetSecurityConfigurationResponse")>  _
        Function GetSecurityConfigurationAsync(ByVal UserTypeID As Integer) As System.Threading.Tasks.Task(Of Crossroads.Model.SecurityConfiguration)
        
        ''' <summary>
        ''' This is keyed by the numeric user ID rather than by the user name that the lookups above
        ''' take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetAssociatedUserLocationStatus", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetAssociatedUserLocationStatusResponse")>  _
        Function GetAssociatedUserLocationStatus(ByVal UserID As Integer) As Crossroads.Model.AssociatedLocationStatus
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetAssociatedUserLocationStatus", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetAssociatedUserLocationStatusResponse")>  _
        Function GetAssociatedUserLocationStatusAsync(ByVal UserID As Integer) As System.Threading.Tasks.Task(Of Crossroads.Model.AssociatedLocationStatus)
        
        ''' <summary>
        ''' A whole LoginHistory object is sent and only a Boolean comes back, so the reply does not
        ''' tell the caller whether the record was added or updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/AddOrUpdateLoginHistory", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/AddOrUpdateLoginHistoryResponse")>  _
        Function AddOrUpdateLoginHistory(ByVal UserLoginHistory As Crossroads.Model.LoginHistory) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/AddOrUpdateLoginHistory", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/AddOrUpdateLoginHistoryResponse")>  _
        Function AddOrUpdateLoginHistoryAsync(ByVal UserLoginHistory As Crossroads.Model.LoginHistory) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' Unlike AddOrUpdateLoginHistory, this sends only two Integer keys and a flag, so no
        ''' LoginHistory object crosses the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/UpdateAppUserLoginHistory", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/UpdateAppUserLoginHistoryResponse")>  _
        Function UpdateAppUserLoginHistory(ByVal UserID As Integer, ByVal NavPageID As Integer, ByVal IsSuccessFul As Boolean) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/UpdateAppUserLoginHistory", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/UpdateAppUserLoginHistoryResponse")>  _
        Function UpdateAppUserLoginHistoryAsync(ByVal UserID As Integer, ByVal NavPageID As Integer, ByVal IsSuccessFul As Boolean) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' The flag is sent alongside UserID as a second key, and a single LoginHistory comes back,
        ''' not a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetLoginHistory", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetLoginHistoryResponse")>  _
        Function GetLoginHistory(ByVal UserID As Integer, ByVal IsSuccessful As Boolean) As Crossroads.Model.LoginHistory
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetLoginHistory", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetLoginHistoryResponse")>  _
        Function GetLoginHistoryAsync(ByVal UserID As Integer, ByVal IsSuccessful As Boolean) As System.Threading.Tasks.Task(Of Crossroads.Model.LoginHistory)
        
        ''' <summary>
        ''' The Global qualifier makes System.Net resolve from the root namespace, so a namespace
        ''' called System inside the project cannot shadow it. With no arguments, the address
        ''' returned is determined entirely on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetIPAddress", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetIPAddressResponse")>  _
        Function GetIPAddress() As Global.System.Net.IPAddress
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetIPAddress", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetIPAddressResponse")>  _
        Function GetIPAddressAsync() As System.Threading.Tasks.Task(Of Global.System.Net.IPAddress)
        
        ''' <summary>
        ''' The lookup key is a view name string, unlike the NavPageID Integer that
        ''' UpdateAppUserLoginHistory takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetNavPageByView", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetNavPageByViewResponse")>  _
        Function GetNavPageByView(ByVal ViewName As String) As Crossroads.Model.NavPage
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetNavPageByView", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetNavPageByViewResponse")>  _
        Function GetNavPageByViewAsync(ByVal ViewName As String) As System.Threading.Tasks.Task(Of Crossroads.Model.NavPage)
        
        ''' <summary>
        ''' Each call to this parameterless query is a full round trip, because the contract holds
        ''' no cached value; a caller that checks the flag often would need to keep the result
        ''' itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/IsDisconnectedHub", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/IsDisconnectedHubResponse")>  _
        Function IsDisconnectedHub() As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/IsDisconnectedHub", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/IsDisconnectedHubResponse")>  _
        Function IsDisconnectedHubAsync() As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' The configuration comes back as one String whose format this contract does not fix, so
        ''' the caller must parse it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetSystemConfiguration", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetSystemConfigurationResponse")>  _
        Function GetSystemConfiguration() As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetSystemConfiguration", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetSystemConfigurationResponse")>  _
        Function GetSystemConfigurationAsync() As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' This is another parameterless Boolean query; its Action differs from IsDisconnectedHub
        ''' only in the operation name, so a spelling change here silently targets a different
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/IsForcePaymentsMultipleChecks", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/IsForcePaymentsMultipleChecksResponse")>  _
        Function IsForcePaymentsMultipleChecks() As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/IsForcePaymentsMultipleChecks", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/IsForcePaymentsMultipleChecksResponse")>  _
        Function IsForcePaymentsMultipleChecksAsync() As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' GetServerName, GetServerTime and GetServerID each take no arguments and return one
        ''' value, so every call costs a round trip even when the value has not changed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerName", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerNameResponse")>  _
        Function GetServerName() As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerName", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerNameResponse")>  _
        Function GetServerNameAsync() As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The caller supplies machineName, so the reply reflects whatever name is sent rather than
        ''' necessarily the calling machine. The result arrives as a ClientTypeEnum member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetClientType", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetClientTypeResponse")>  _
        Function GetClientType(ByVal machineName As String) As Crossroads.Model.ClientTypeEnum
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetClientType", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetClientTypeResponse")>  _
        Function GetClientTypeAsync(ByVal machineName As String) As System.Threading.Tasks.Task(Of Crossroads.Model.ClientTypeEnum)
        
        ''' <summary>
        ''' Network delay passes between the moment the service produces this Date and the moment
        ''' the call or Task returns, so the value is slightly stale on arrival.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerTime", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerTimeResponse")>  _
        Function GetServerTime() As Date
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerTime", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerTimeResponse")>  _
        Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' The reply is a bare Integer with no wrapper type, so it is bound straight to the return
        ''' value like the other simple-typed operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerID", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerIDResponse")>  _
        Function GetServerID() As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerID", ReplyAction:="www.agency.example/WIC/Crossroads/ILoginDataService/GetServerIDResponse")>  _
        Function GetServerIDAsync() As System.Threading.Tasks.Task(Of Integer)
    End Interface
End Namespace
