' Adapts the generated WCF proxy for the security data service to the
' Crossroads.Model.ISecurityDataService interface, so callers work with model types while every
' request goes through one shared SecurityDataServiceClient. The constructor builds that proxy
' through CreateServiceClient, which sets the offline address, the per-operation object-graph
' limit and the base class's client credentials before any call opens the channel. Each interface
' member then checks whether the shared channel has faulted, rebuilds it through
' CreateServiceClient if it has, and makes one synchronous proxy call. Results either pass
' straight through or are copied with LINQ ToList to fit IList return types, and ByRef outputs
' flow back from the proxy to the caller's variables. The m_Svc field is the only state the
' members share, and each rebuild replaces it for every later call.
Option Strict On
Option Explicit On
Imports System.Collections.Generic
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Linq
Imports Crossroads.Model
Imports System.Net
Namespace Crossroads.ProxyService
''' <summary>
''' Hands each ISecurityDataService member straight to the generated SecurityDataServiceClient
''' proxy. The only logic it adds is keeping the channel usable. Every member has the same shape:
''' check for a faulted channel, rebuild if needed, then make one synchronous call. A new member has
''' to repeat that check, or it keeps throwing on a faulted channel until some other member rebuilds
''' it. The clauses spelled ISecurityDataService, Model.ISecurityDataService and
''' Crossroads.Model.ISecurityDataService all refer to the one interface this class implements.
''' </summary>
Public Class SecurityDataServiceWrapper
    Inherits DataServiceBase
    Implements ISecurityDataService
    ''' <summary>
    ''' The one proxy every member calls through. CreateServiceClient replaces it outright, so
    ''' nothing should keep an earlier instance: after a rebuild, an old reference still points at
    ''' the faulted channel.
    ''' </summary>
    Private m_Svc As SecurityDataService.SecurityDataServiceClient

    ''' <summary>
    ''' Builds a fresh proxy and sets it up before first use. It runs from the constructor and again
    ''' whenever a member finds the channel faulted, so every setting here, the offline address
    ''' included, is read again on each rebuild. A change in WrapperHelper.IsOffline after
    ''' construction only takes effect once the channel has faulted and been rebuilt.
    ''' </summary>
    Private Sub CreateServiceClient()
        ' The name has to match a client endpoint in the application's WCF configuration. Without
        ' it the ClientBase constructor throws InvalidOperationException and no proxy is created.
        ' For online use the binding, timeouts and quotas all come from that configuration entry.
        If m_Svc IsNot Nothing Then
            ' Abort tears the old proxy down at once. Close would first try a graceful shutdown,
            ' and on a faulted channel that shutdown itself throws
            ' CommunicationObjectFaultedException. When the constructor makes the first call,
            ' m_Svc is still Nothing, so this step is skipped.
            m_Svc.Abort()
        End If
        ' Every rebuild starts from this new instance, so the address, operation behaviors and
        ' credentials of the previous proxy are all dropped and set up again by the steps below.
        m_Svc = New SecurityDataService.SecurityDataServiceClient("WSHttpBinding_ISecurityDataService")
        'For query with IList we need the following UserCredential and code to fix it.
        Dim clientCredentials As ClientCredentials
        ' Everything in this block applies only when offline. Online, the address and the
        ' object-graph limit stay exactly as the endpoint configuration gives them.
        If WrapperHelper.IsOffline Then
            ' Replaces the configured address with the one WrapperHelper derives from it. The
            ' configured address string is only the input to that call, not the address used
            ' offline. This has to happen before the first call opens the channel.
            m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "Security", True))
            ' The serializer limit is held separately by each operation, so every operation in the
            ' contract has to be raised on its own. Setting it on one operation leaves the others
            ' at their default.
            For Each item As OperationDescription In m_Svc.Endpoint.Contract.Operations
                ' Find(Of T) returns the first behavior of that exact type in the operation's
                ' collection, or Nothing when there is none. The test below handles the Nothing
                ' case.
                Dim dataContractSerializerOperationBehavior = item.Behaviors.Find(Of DataContractSerializerOperationBehavior)()
                ' An operation that has no DataContractSerializerOperationBehavior, for example
                ' one set up for another serializer, is left as it is and does not get one added.
                If Not dataContractSerializerOperationBehavior Is Nothing Then
                    ' Lifts the limit on how many objects one message may serialize, so large
                    ' result graphs don't fail against the default quota. It is raised only when
                    ' offline. Online, replies larger than the limit from the configuration still
                    ' fail.
                    dataContractSerializerOperationBehavior.MaxItemsInObjectGraph = Int32.MaxValue
                End If
            Next
        End If
        ' An endpoint's Behaviors collection is a KeyedByTypeCollection, which holds at most one
        ' behavior of each type. The ClientCredentials created from configuration therefore has to
        ' be found and taken out before the base class's credentials can go in.
        clientCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of ClientCredentials)()
        ' Remove has to come before the Add below. If the order is swapped, or this line is
        ' dropped, the collection already holds a ClientCredentials and the Add throws because of
        ' the duplicate type key.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(clientCredentials)
        ' The credentials come from the base class; True is passed through as it stands. Like the
        ' address change, this has to be done before the first call, because the channel factory
        ' reads its endpoint behaviors when it opens on that call.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(MyBase.GetClientCredentials(True))
    End Sub

    ''' <summary>
    ''' The proxy is built once here, and every member depends on m_Svc being set before it is
    ''' called. MyBase.New has to run before CreateServiceClient, which asks the base class for
    ''' client credentials.
    ''' </summary>
    Public Sub New()
        ' When a VB constructor calls MyBase.New explicitly, that call must be its first
        ' statement, so nothing can be placed ahead of it.
        MyBase.New()

        ' An exception thrown while the proxy is built, for example a missing client endpoint in
        ' configuration, leaves New unhandled, and the caller gets no wrapper instance.
        Me.CreateServiceClient()
    End Sub

    ''' <summary>
    ''' Takes no filter. The proxy's List of AppRole comes back as the same instance, and a Nothing
    ''' reply is returned as Nothing, with no copy made.
    ''' </summary>
    Function GetAppRoles() As System.Collections.Generic.List(Of AppRole) Implements ISecurityDataService.GetAppRoles
        ' A faulted WCF channel rejects every later call with CommunicationObjectFaultedException,
        ' so it is replaced before use. Only the Faulted state leads to a rebuild. A failure
        ' raised by the call below is neither caught nor retried here: it reaches the caller, and
        ' the channel is rebuilt at the start of the next call.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            ' The rebuild assigns a new proxy to m_Svc. The Return below reads the field again, so
            ' the call goes to the fresh proxy and not to the faulted one.
            Me.CreateServiceClient()
        End If
    Return m_Svc.GetAppRoles()
    End Function

    ''' <summary>
    ''' ClinicID goes to the service as given. The wrapper does no range check, so 0 or a negative
    ''' ID reaches the service unchanged. The reply List is returned without a copy.
    ''' </summary>
    Function GetAppRolesByClinicID(ClinicID As Integer) As System.Collections.Generic.List(Of AppRole) Implements ISecurityDataService.GetAppRolesByClinicID
        ' Only CommunicationState.Faulted leads to a rebuild. Created, Opening, Opened, Closing
        ' and Closed all skip this branch and go straight to the proxy call.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
    Return m_Svc.GetAppRolesByClinicID(ClinicID)
    End Function

    ''' <summary>
    ''' Same shape as the clinic variant. Only the ID parameter and the proxy operation differ, and
    ''' the List result is again returned as the proxy's own instance.
    ''' </summary>
    Function GetAppRolesByLocalAgencyID(LocalAgencyID As Integer) As System.Collections.Generic.List(Of AppRole) Implements ISecurityDataService.GetAppRolesByLocalAgencyID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
    Return m_Svc.GetAppRolesByLocalAgencyID(LocalAgencyID)
    End Function

    ''' <summary>
    ''' The state-level counterpart of the clinic and local agency role lookups. StateID is sent as
    ''' given, and the List is returned without a copy.
    ''' </summary>
    Function GetAppRolesByStateID(StateID As Integer) As System.Collections.Generic.List(Of AppRole) Implements ISecurityDataService.GetAppRolesByStateID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
    Return m_Svc.GetAppRolesByStateID(StateID)
    End Function

    ''' <summary>
    ''' UserName is sent exactly as given. The wrapper does not trim it or change its case, and a
    ''' Nothing value is handed to the proxy as Nothing. The AppUser reply, Nothing included, comes
    ''' back unchanged.
    ''' </summary>
    Function GetUserByUserName(UserName As String) As AppUser Implements ISecurityDataService.GetUserByUserName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
    Return m_Svc.GetUserByUserName(UserName)
    End Function

    ''' <summary>
    ''' Looks a user up by Integer ID instead of by name. The AppUser reference from the proxy is
    ''' returned directly, so a Nothing reply reaches the caller as Nothing.
    ''' </summary>
    Function GetUser(UserID As Integer) As AppUser Implements ISecurityDataService.GetUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
    Return m_Svc.GetUser(UserID)
    End Function

    ''' <summary>
    ''' DateTime is a structure, so this result always holds a value and can never be Nothing,
    ''' unlike the reference-type results of the neighboring members.
    ''' </summary>
    Function GetAppUserTimeStamp(userId As Integer) As DateTime Implements ISecurityDataService.GetAppUserTimeStamp
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
    Return m_Svc.GetAppUserTimeStamp(userId)
    End Function
    ''' <summary>
    ''' The Boolean reply is returned as the proxy gives it. The wrapper adds no meaning of its own
    ''' to True or False.
    ''' </summary>
    Function VerifyUserByUserName(UserName As String) As Boolean Implements ISecurityDataService.VerifyUserByUserName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
    Return m_Svc.VerifyUserByUserName(UserName)
    End Function

    ''' <summary>
    ''' EmailAddress is sent as given, without any format check or normalisation here. The AppUser
    ''' reply passes through unchanged.
    ''' </summary>
    Function GetUserByEmailAddress(EmailAddress As String) As AppUser Implements ISecurityDataService.GetUserByEmailAddress
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetUserByEmailAddress(EmailAddress)
    End Function

    ''' <summary>
    ''' ResetPasswordId is a String, not a Guid, so any text is sent without being parsed, and a
    ''' malformed value reaches the service as it stands.
    ''' </summary>
    Function GetUserByResetPasswordID(ResetPasswordId As String) As Crossroads.Model.AppUser Implements ISecurityDataService.GetUserByResetPasswordID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetUserByResetPasswordID(ResetPasswordId)
    End Function

    ''' <summary>
    ''' The five ByRef arguments are passed to the proxy ByRef, so the values the service sends back
    ''' replace the caller's variables when the call returns. Pass variables or writable properties.
    ''' VB passes a literal or other expression to a ByRef parameter through a temporary, and the
    ''' returned value is then lost.
    ''' </summary>
    Function AuthenticateUser(UserName As String, Password As String, ByRef ReturnCode As AppUser.ReturnCode, ByRef ClinicStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As AppUser Implements ISecurityDataService.AuthenticateUser
        ' Nothing is written back to the five ByRef arguments unless the proxy call below actually
        ' runs, and the rebuild check comes first so that the call goes to a usable channel.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If

        ' Password is passed through unchanged. No hashing, trimming or encoding happens in this
        ' wrapper.
        Return m_Svc.AuthenticateUser(UserName, Password, ReturnCode, ClinicStatus, SecurityConfiguration, IsExternallyAutheticated, ExternalAutheticationResponseMessage)
    End Function

    ''' <summary>
    ''' Status and ExternalAutheticationResponseMessage are outputs written back through ByRef. The
    ''' Boolean result is separate from both.
    ''' </summary>
    Function AuthenticateNonExistentUserExternally(UserName As String, Password As String, AppUserType As Crossroads.Model.AppUserType, ByRef Status As AppUser.ReturnCode, ByRef ExternalAutheticationResponseMessage As String) As Boolean Implements ISecurityDataService.AuthenticateNonExistentUserExternally
        ' Same faulted-channel check as every other member. A rebuild here also refreshes the
        ' offline address and credentials before the external authentication request goes out.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Status and the message are ByRef, so the caller must pass assignable storage. A ReadOnly
        ' field or a constant compiles here, but VB passes a copy, and the values the service
        ' sends back are lost.
        Return m_Svc.AuthenticateNonExistentUserExternally(UserName, Password, AppUserType, Status, ExternalAutheticationResponseMessage)
    End Function

    ''' <summary>
    ''' Two inputs and one Boolean result, with no ByRef outputs. Both the ID and the name are sent
    ''' as given.
    ''' </summary>
    Function RecordSucessfulLogin(AppUserID As Integer, UserName As String) As Boolean Implements Crossroads.Model.ISecurityDataService.RecordSucessfulLogin
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.RecordSucessfulLogin(AppUserID, UserName)
    End Function

    ''' <summary>
    ''' Status, LocationStatus and SecurityConfiguration are written back through ByRef. Pass
    ''' variables, not expressions, to receive them.
    ''' </summary>
    Function AuthenticateUserBySecurityQuestion(UserName As String, SecurityQuestionResponce As String, ByRef Status As AppUser.ReturnCode, ByRef LocationStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As SecurityConfiguration) As AppUser Implements ISecurityDataService.AuthenticateUserBySecurityQuestion
        ' Checked before the call like every member, so the ByRef Status, LocationStatus and
        ' SecurityConfiguration are filled by a call made on a usable channel.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' SecurityQuestionResponce is sent as given. The wrapper does no case folding or trimming
        ' before the comparison input leaves the client.
        Return m_Svc.AuthenticateUserBySecurityQuestion(UserName, SecurityQuestionResponce, Status, LocationStatus, SecurityConfiguration)
    End Function

    ''' <summary>
    ''' ReturnCode, ClinicStatus and SecurityConfiguration come back through ByRef. SecurityGuid is
    ''' a value type and is sent exactly as given.
    ''' </summary>
    Function AuthenticateUserBySecurityGuid(UserName As String, SecurityGuid As Guid, Key As String, ByRef ReturnCode As AppUser.ReturnCode, ByRef ClinicStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As SecurityConfiguration) As AppUser Implements ISecurityDataService.AuthenticateUserBySecurityGuid
        ' The faulted check here is the same as in the String-valued variant below. Only the type
        ' of the security argument differs between the two.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Key goes along with SecurityGuid unchanged, and nothing here checks that either one has
        ' been set before the request is sent.
        Return m_Svc.AuthenticateUserBySecurityGuid(UserName, SecurityGuid, Key, ReturnCode, ClinicStatus, SecurityConfiguration)
    End Function

    ''' <summary>
    ''' Same outputs as the Guid variant, but the security value is sent as a String. The three
    ''' ByRef arguments are written back when the call returns.
    ''' </summary>
    Function AuthenticateUserBySecurityValue(UserName As String, SecurityValue As String, Key As String, ByRef ReturnCode As AppUser.ReturnCode, ByRef ClinicStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As SecurityConfiguration) As AppUser Implements ISecurityDataService.AuthenticateUserBySecurityValue
        ' Same check-and-rebuild step as the Guid variant, so both authentication paths recover
        ' from a faulted channel in the same way.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' SecurityValue is a String, so unlike the Guid variant no conversion happens on the
        ' client and any text is passed on unchanged.
        Return m_Svc.AuthenticateUserBySecurityValue(UserName, SecurityValue, Key, ReturnCode, ClinicStatus, SecurityConfiguration)
    End Function

    ''' <summary>
    ''' Only UserName goes in. ReturnCode, ClinicStatus and SecurityConfiguration all come back
    ''' through ByRef.
    ''' </summary>
    Function PhalconURLAuthentication(UserName As String, ByRef ReturnCode As AppUser.ReturnCode, ByRef ClinicStatus As AssociatedLocationStatus, ByRef SecurityConfiguration As SecurityConfiguration) As AppUser Implements ISecurityDataService.PhalconURLAuthentication
        ' Recovers the channel the same way as the other authentication entry points before the
        ' request is made.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The AppUser result and the three ByRef outputs all come from this single proxy call, so
        ' they describe one and the same response.
        Return m_Svc.PhalconURLAuthentication(UserName, ReturnCode, ClinicStatus, SecurityConfiguration)
    End Function

    ''' <summary>
    ''' The type ID is returned through the ByRef argument, not through the result. The Boolean is
    ''' the call's own result.
    ''' </summary>
    Function GetAppUserTypeByUserName(UserName As String, ByRef AppUserTypeID As Integer) As Boolean Implements ISecurityDataService.GetAppUserTypeByUserName
        ' A faulted channel is replaced before the lookup, so the ByRef AppUserTypeID is only
        ' written by a call made on a fresh or open channel.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' If the caller's variable already holds a type ID, that value is overwritten by whatever
        ' the service sends back once the call completes.
        Return m_Svc.GetAppUserTypeByUserName(UserName, AppUserTypeID)
    End Function

    ''' <summary>
    ''' Worked case for the copy below: an empty list from the service stays empty after ToList, and
    ''' only a Nothing reply throws.
    ''' </summary>
    Function GetPasswordChanges(UserID As Integer) As IList(Of PasswordChange) Implements ISecurityDataService.GetPasswordChanges
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' ToList copies the proxy's result into a new List to meet the IList return type. The
        ' caller can change that list without affecting the object the proxy returned, and the
        ' elements are the same instances. If the service sends back Nothing, ToList throws
        ' ArgumentNullException here instead of returning Nothing. Members that return the proxy's
        ' List directly pass Nothing through.
        Return m_Svc.GetPasswordChanges(UserID).ToList
    End Function

    ''' <summary>
    ''' SelectedSecurityQuestionID is an Integer? and is sent as given, Nothing included. ReturnCode
    ''' is written back through ByRef. The list result goes through ToList, so a Nothing reply
    ''' throws ArgumentNullException.
    ''' </summary>
    Function SavePassordChange(UserID As Integer, NewPassword As String, SelectedSecurityQuestionID As Integer?, SecurityQuestionAnswer As String, ByRef ReturnCode As AppUser.ReturnCode) As IList(Of PasswordChange) Implements ISecurityDataService.SavePassordChange
        ' The password change goes out only after this check, so a faulted channel is rebuilt
        ' before anything is saved.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' ToList runs only after the service has answered. An ArgumentNullException from it
        ' therefore means the save request was already sent and processed.
        Return m_Svc.SavePassordChange(UserID, NewPassword, SelectedSecurityQuestionID, SecurityQuestionAnswer, ReturnCode).ToList
    End Function

    ''' <summary>
    ''' A Sub: success shows only as the absence of an exception, and there is no result to check.
    ''' </summary>
    Sub SaveResetPasswordRequest(AppUser As AppUser) Implements ISecurityDataService.SaveResetPasswordRequest
        ' Same faulted check, so a reset request is not lost just because an earlier call faulted
        ' the channel.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The AppUser object is serialized as it is at this moment. Changes the caller makes to it
        ' afterwards are not sent.
        m_Svc.SaveResetPasswordRequest(AppUser)
    End Sub

    ''' <summary>
    ''' Parameterless. The List the proxy returns is handed back as the same instance, so a Nothing
    ''' reply is passed through.
    ''' </summary>
    Function GetAllSecurityQuestions() As List(Of SecurityQuestion) Implements ISecurityDataService.GetAllSecurityQuestions
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' VB allows a parameterless function to be called without parentheses. This line calls the
        ' proxy operation and does not refer to a property.
        Return m_Svc.GetAllSecurityQuestions
    End Function

    ''' <summary>
    ''' The Integer the service returns passes through unchanged. Its meaning is defined by the
    ''' service, not by this wrapper.
    ''' </summary>
    Function UpdateSecurityConfiguration(SecurityConfiguration As SecurityConfiguration) As Integer Implements ISecurityDataService.UpdateSecurityConfiguration
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateSecurityConfiguration(SecurityConfiguration)
    End Function
    ''' <summary>
    ''' SecurityQuestionIDs is passed as the caller's own List. No ToList runs on it, so a Nothing
    ''' argument reaches the proxy as Nothing instead of throwing here.
    ''' </summary>
    Function UpdateSecurityQuestions(SecurityQuestionIDs As List(Of Integer), SecurityConfigurationID As Integer) As Boolean Implements ISecurityDataService.UpdateSecurityQuestions
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateSecurityQuestions(SecurityQuestionIDs, SecurityConfigurationID)
    End Function
    ''' <summary>
    ''' Singular lookup keyed by user name. The SecurityQuestion reply is returned as is, Nothing
    ''' included.
    ''' </summary>
    Function GetSecurityQuestion(UserName As String) As SecurityQuestion Implements ISecurityDataService.GetSecurityQuestion
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetSecurityQuestion(UserName)
    End Function

    ''' <summary>
    ''' The plural counterpart of GetSecurityQuestion, keyed by user type instead of user name.
    ''' Unlike GetAllSecurityQuestions, it returns a fresh copy and not the proxy's own list.
    ''' </summary>
    Function GetSecurityQuestions(UserTypeID As Integer) As IList(Of SecurityQuestion) Implements ISecurityDataService.GetSecurityQuestions
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' A Nothing reply throws ArgumentNullException from ToList.
        Return m_Svc.GetSecurityQuestions(UserTypeID).ToList
    End Function

    ''' <summary>
    ''' Keyed by the Integer user type ID. The SecurityConfiguration reply is returned without being
    ''' copied or checked.
    ''' </summary>
    Function GetSecurityConfiguration(UserTypeID As Integer) As SecurityConfiguration Implements ISecurityDataService.GetSecurityConfiguration
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetSecurityConfiguration(UserTypeID)
    End Function

    ''' <summary>
    ''' Same result type as GetSecurityConfiguration, but the key is the user type's name as a
    ''' String, sent without normalisation.
    ''' </summary>
    Function GetSecurityConfigurationByTypeName(UserType As String) As SecurityConfiguration Implements ISecurityDataService.GetSecurityConfigurationByTypeName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetSecurityConfigurationByTypeName(UserType)
    End Function

    ''' <summary>
    ''' Result copied through ToList to meet the IList return type, so this member throws on a
    ''' Nothing reply while GetAllAppUserAppRoleClinicByAppUserID does not.
    ''' </summary>
    Function GetAppUserRolesClinic(UserID As Integer) As IList(Of AppUserAppRoleClinic) Implements ISecurityDataService.GetAppUserRolesClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserRolesClinic(UserID).ToList
    End Function

    ''' <summary>
    ''' DateTime result, so there is always a value. The wrapper neither converts it to local time
    ''' nor to UTC.
    ''' </summary>
    Function GetNavPageLatestUpdate(UserID As Integer) As DateTime Implements ISecurityDataService.GetNavPageLatestUpdate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetNavPageLatestUpdate(UserID)
    End Function

    ''' <summary>
    ''' Returns a copy through ToList, unlike GetAppRoles, which returns the proxy's List directly
    ''' and passes a Nothing reply through.
    ''' </summary>
    Function GetAppUserRoles(UserID As Integer) As IList(Of AppRole) Implements ISecurityDataService.GetAppUserRoles
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserRoles(UserID).ToList
    End Function

    ''' <summary>
    ''' The caller gets the proxy's own List. Adding or removing items changes the object the proxy
    ''' returned, and this wrapper does not use that object again.
    ''' </summary>
    Function GetAppUsersByRole(RoleID As Integer) As List(Of AppUser) Implements ISecurityDataService.GetAppUsersByRole
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' No ToList here: the proxy's List is returned as it stands, Nothing included, and the
        ' caller gets that same instance.
        Return m_Svc.GetAppUsersByRole(RoleID)
    End Function

    ''' <summary>
    ''' The single Integer argument, named AppPermissionID here, is passed as is. The List reply is
    ''' not copied.
    ''' </summary>
    Function GetAppUsersByAppPermissionCode(AppPermissionID As Integer) As List(Of AppUser) Implements ISecurityDataService.GetAppUsersByAppPermissionCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUsersByAppPermissionCode(AppPermissionID)
    End Function

    ''' <summary>
    ''' UserID is the only argument and is passed unchanged. The Person reference comes back exactly
    ''' as the proxy gives it.
    ''' </summary>
    Function GetPersonByID(UserID As Integer) As Person Implements ISecurityDataService.GetPersonByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetPersonByID(UserID)
    End Function

    ''' <summary>
    ''' ToList copies the reply into a new List, so a Nothing reply throws ArgumentNullException
    ''' instead of reaching the caller.
    ''' </summary>
    Function GetAppUsersHasAccessToClinic(ClinicID As Integer) As IList(Of AppUser) Implements ISecurityDataService.GetAppUsersHasAccessToClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUsersHasAccessToClinic(ClinicID).ToList
    End Function

    ''' <summary>
    ''' Same copy-through-ToList pattern as the clinic access lookup just above, keyed by local
    ''' agency.
    ''' </summary>
    Function GetAppUsersHasToAccessLocalAgency(LocalAgencyID As Integer) As IList(Of AppUser) Implements ISecurityDataService.GetAppUsersHasToAccessLocalAgency
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUsersHasToAccessLocalAgency(LocalAgencyID).ToList
    End Function

    ''' <summary>
    ''' The reply is copied into a new list. The elements stay the same LocalAgency instances the
    ''' proxy deserialized.
    ''' </summary>
    Function GetLocalAgenciesForUser(UserID As Integer) As IList(Of LocalAgency) Implements ISecurityDataService.GetLocalAgenciesForUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgenciesForUser(UserID).ToList
    End Function

    ''' <summary>
    ''' Looks a local agency up by name. The name is sent as given, and a Nothing reply is returned
    ''' as Nothing.
    ''' </summary>
    Function GetLocalAgencyByName(LocalAgencyName As String) As LocalAgency Implements ISecurityDataService.GetLocalAgencyByName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgencyByName(LocalAgencyName)
    End Function

    ''' <summary>
    ''' Copied through ToList. With an empty reply the caller gets an empty list, and with a Nothing
    ''' reply ArgumentNullException is thrown.
    ''' </summary>
    Function GetClinicsForUser(UserID As Integer) As IList(Of Clinic) Implements ISecurityDataService.GetClinicsForUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsForUser(UserID).ToList
    End Function

    ''' <summary>
    ''' DateTime result passed through. Like the other LatestUpdate members, it cannot be Nothing.
    ''' </summary>
    Function GetLocalAgenciesLatestUpdate(UserID As Integer) As DateTime Implements ISecurityDataService.GetLocalAgenciesLatestUpdate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgenciesLatestUpdate(UserID)
    End Function

    ''' <summary>
    ''' The clinic counterpart of GetLocalAgenciesLatestUpdate, with the same UserID input and the
    ''' same DateTime result.
    ''' </summary>
    Function GetClinicsLatestUpdate(UserID As Integer) As DateTime Implements ISecurityDataService.GetClinicsLatestUpdate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsLatestUpdate(UserID)
    End Function

    ''' <summary>
    ''' The state-level member of the ForUser family. It uses the same ToList copy as the local
    ''' agency and clinic variants.
    ''' </summary>
    Function GetStateAgenciesForUser(UserID As Integer) As IList(Of StateAgency) Implements ISecurityDataService.GetStateAgenciesForUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetStateAgenciesForUser(UserID).ToList
    End Function

    ''' <summary>
    ''' The six ByRef lists are handed to the proxy ByRef, so whatever the service sends back
    ''' replaces the caller's list variables. Read them only after the call returns.
    ''' GetLoggedInUserLocations returns the same kinds of lists as a Tuple instead.
    ''' </summary>
    Function GetWorkLocationListsForUser(ByVal UserID As Integer, ByRef Clinics As List(Of Clinic), ByRef LocalAgencies As List(Of LocalAgency), ByRef StateAgencies As List(Of StateAgency), ByVal GetSpecialAccessLocation As Boolean, ByRef SpeacialAccessClinicIDs As List(Of Integer), ByRef SpecialLocalAgencyAccessIDs As List(Of Integer), ByRef SpecialAccessStateAgencyIDs As List(Of Integer)) As Boolean Implements ISecurityDataService.GetWorkLocationListsForUser
        ' Checked before the call so that all six ByRef lists are filled by one call on a usable
        ' channel.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The three List(Of Integer) outputs share a type, so swapping their positions would still
        ' compile but fill the wrong variables. Keep them in the order the proxy declares: clinic
        ' IDs, local agency IDs, state agency IDs.
        Return m_Svc.GetWorkLocationListsForUser(UserID, Clinics, LocalAgencies, StateAgencies, GetSpecialAccessLocation, SpeacialAccessClinicIDs, SpecialLocalAgencyAccessIDs, SpecialAccessStateAgencyIDs)
    End Function
    ''' <summary>
    ''' The tuple has the same element types in the same order as the ByRef lists of
    ''' GetWorkLocationListsForUser: Item1 clinics, Item2 local agencies, Item3 state agencies, and
    ''' Item4 to Item6 the three Integer lists. Callers don't need variables for it to write into.
    ''' </summary>
    Function GetLoggedInUserLocations(ByVal UserID As Integer, ByVal GetSpecialAccessLocation As Boolean) As Tuple(Of List(Of Clinic), List(Of LocalAgency), List(Of StateAgency), List(Of Integer), List(Of Integer), List(Of Integer)) Implements ISecurityDataService.GetLoggedInUserLocations
        ' Same rebuild step, after which the six lists arrive together inside a single returned
        ' object.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Tuple is immutable, so callers cannot replace Item1 to Item6. The lists inside them can
        ' still be changed, because they are ordinary List instances.
        Return m_Svc.GetLoggedInUserLocations(UserID, GetSpecialAccessLocation)
    End Function

    ''' <summary>
    ''' For Integer?, Nothing and 0 are different values. Both reach the service exactly as passed,
    ''' and the wrapper does not turn one into the other.
    ''' </summary>
    Function AddOrUpdateUserDefaultLocation(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As Boolean Implements ISecurityDataService.AddOrUpdateUserDefaultLocation
        ' A default-location update is sent only after a faulted channel has been replaced.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' For example, StateAgencyID 5 with LocalAgencyID and ClinicID left as Nothing sends 5,
        ' Nothing, Nothing. Passing 0 for the two others would send 0, 0 instead.
        Return m_Svc.AddOrUpdateUserDefaultLocation(UserID, StateAgencyID, LocalAgencyID, ClinicID)
    End Function

    ''' <summary>
    ''' The three nullable IDs are sent as given, with Nothing kept distinct from 0. The result goes
    ''' through ToList, so a Nothing reply throws ArgumentNullException.
    ''' </summary>
    Function GetAppRoleAppPermissionAccessLevels(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As IList(Of AppRoleAppPermissionAccessLevel) Implements ISecurityDataService.GetAppRoleAppPermissionAccessLevels
        ' Same rebuild check as the after-hours variant below. Both take the same four arguments.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' UserID is a plain Integer and always carries a value, while each of the three location
        ' IDs may be Nothing independently of the others.
        Return m_Svc.GetAppRoleAppPermissionAccessLevels(UserID, StateAgencyID, LocalAgencyID, ClinicID).ToList
    End Function

    ''' <summary>
    ''' The after-hours counterpart of GetAppRoleAppPermissionAccessLevels, with the same arguments
    ''' and the same element type. It also copies through ToList, so a Nothing reply throws.
    ''' </summary>
    Function GetAppRoleAppPermissionAfterHoursAccessLevels(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As IList(Of AppRoleAppPermissionAccessLevel) Implements ISecurityDataService.GetAppRoleAppPermissionAfterHoursAccessLevels
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppRoleAppPermissionAfterHoursAccessLevels(UserID, StateAgencyID, LocalAgencyID, ClinicID).ToList
    End Function

    ''' <summary>
    ''' Both Integers are sent as given, and the reply is copied into a new list through ToList.
    ''' </summary>
    Function GetLocalAgenciesByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As IList(Of LocalAgency) Implements ISecurityDataService.GetLocalAgenciesByAppUserAppPermissionCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgenciesByAppUserAppPermissionCode(UserID, AppPermissionCode).ToList
    End Function

    ''' <summary>
    ''' The state agency counterpart of the local agency lookup above, with the same two Integer
    ''' inputs and the same ToList copy.
    ''' </summary>
    Function GetStateAgenciesByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As IList(Of StateAgency) Implements ISecurityDataService.GetStateAgenciesByAppUserAppPermissionCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetStateAgenciesByAppUserAppPermissionCode(UserID, AppPermissionCode).ToList
    End Function

    ''' <summary>
    ''' The nullable location IDs keep Nothing distinct from 0 on the way out, and the permission
    ''' list comes back copied through ToList.
    ''' </summary>
    Function GetAppPermissionsByUserLocation(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As IList(Of AppPermission) Implements ISecurityDataService.GetAppPermissionsByUserLocation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppPermissionsByUserLocation(UserID, StateAgencyID, LocalAgencyID, ClinicID).ToList
    End Function

    ''' <summary>
    ''' SampleLevel is a free String, and nothing here checks it against a set of values. The List
    ''' reply is returned without a copy.
    ''' </summary>
    Function GetSurveyDistributionList(SampleLevel As String, SampleLevelLocationID As Integer) As List(Of SurveyDistributionList) Implements ISecurityDataService.GetSurveyDistributionList
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetSurveyDistributionList(SampleLevel, SampleLevelLocationID)
    End Function

    ''' <summary>
    ''' Clinics, LocalAgencies and StateAgencies are replaced through ByRef by what the service
    ''' sends back. The Boolean result is separate.
    ''' </summary>
    Function GetWorkLocationsForUser(UserID As Integer, ByRef Clinics As List(Of Clinic), ByRef LocalAgencies As List(Of LocalAgency), ByRef StateAgencies As List(Of StateAgency)) As Boolean Implements ISecurityDataService.GetWorkLocationsForUser
        ' Checked first, like the other members that return lists through ByRef.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The four-argument form has no GetSpecialAccessLocation flag and no ID lists. Only the
        ' three location lists come back through ByRef.
        Return m_Svc.GetWorkLocationsForUser(UserID, Clinics, LocalAgencies, StateAgencies)
    End Function

    ''' <summary>
    ''' Single lookup by Integer ID. The Phone reply is returned as the proxy gives it.
    ''' </summary>
    Function GetPhone(PhoneID As Integer) As Phone Implements ISecurityDataService.GetPhone
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetPhone(PhoneID)
    End Function

    ''' <summary>
    ''' Returns the same AssociatedLocationStatus type that the authentication members hand back
    ''' through their ByRef ClinicStatus.
    ''' </summary>
    Function GetAssociatedUserLocationStatus(UserID As Integer) As Crossroads.Model.AssociatedLocationStatus Implements ISecurityDataService.GetAssociatedUserLocationStatus
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAssociatedUserLocationStatus(UserID)
    End Function

    ''' <summary>
    ''' Integer IDs copied through ToList into a new List. A Nothing reply throws
    ''' ArgumentNullException.
    ''' </summary>
    Function GetLocalAgencyIDsByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As System.Collections.Generic.IList(Of Integer) Implements ISecurityDataService.GetLocalAgencyIDsByAppUserAppPermissionCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgencyIDsByAppUserAppPermissionCode(UserID, AppPermissionCode).ToList
    End Function

    ''' <summary>
    ''' Returns the proxy's List directly, with no ToList, so a Nothing reply reaches the caller as
    ''' Nothing.
    ''' </summary>
    Function GetLocalAgenciesByStateAgencyID(StateAgencyID As Integer) As System.Collections.Generic.List(Of LocalAgency) Implements ISecurityDataService.GetLocalAgenciesByStateAgencyID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgenciesByStateAgencyID(StateAgencyID)
    End Function

    ''' <summary>
    ''' LocalAgencyIDs is passed as the caller's List without a copy or a Nothing check, and the
    ''' reply is not copied either.
    ''' </summary>
    Function GetClinicsByLocalAgencyIDs(LocalAgencyIDs As List(Of Integer)) As System.Collections.Generic.List(Of Clinic) Implements ISecurityDataService.GetClinicsByLocalAgencyIDs
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsByLocalAgencyIDs(LocalAgencyIDs)
    End Function

    ''' <summary>
    ''' The clinic counterpart of GetLocalAgencyIDsByAppUserAppPermissionCode. It also copies the
    ''' Integer IDs through ToList.
    ''' </summary>
    Function GetClinicIDsByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As System.Collections.Generic.IList(Of Integer) Implements ISecurityDataService.GetClinicIDsByAppUserAppPermissionCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicIDsByAppUserAppPermissionCode(UserID, AppPermissionCode).ToList
    End Function

    ''' <summary>
    ''' Same inputs as the ID variant above, but it returns full Clinic objects, again copied
    ''' through ToList.
    ''' </summary>
    Function GetClinicsByAppUserAppPermissionCode(UserID As Integer, AppPermissionCode As Integer) As System.Collections.Generic.IList(Of Clinic) Implements ISecurityDataService.GetClinicsByAppUserAppPermissionCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsByAppUserAppPermissionCode(UserID, AppPermissionCode).ToList
    End Function

    ''' <summary>
    ''' A Sub with no result. Failures reach the caller only as exceptions.
    ''' </summary>
    Public Sub SaveorUpdateClinicInEBT(Clinic As Clinic, LocalAgencyID As Integer, PhoneNumber As String, Person As Person, Address As Address, StateAgencyID As Integer, IsDisconnected As Boolean) Implements ISecurityDataService.SaveorUpdateClinicInEBT
        ' A faulted channel is replaced before the clinic data goes out.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' All seven arguments go out in a single request. Clinic, Person and Address are
        ' serialized as they are at this moment.
        m_Svc.SaveorUpdateClinicInEBT(Clinic, LocalAgencyID, PhoneNumber, Person, Address, StateAgencyID, IsDisconnected)
    End Sub
    ''' <summary>
    ''' Like the clinic variant, this returns nothing, so only an exception signals failure.
    ''' </summary>
    Public Sub SaveOrUpdateLAInEBT(LocalAgency As LocalAgency, PhoneNumber As String, Person As Person, Address As Address, StateAgencyID As Integer, IsDisconnected As Boolean) Implements ISecurityDataService.SaveOrUpdateLAInEBT
        ' Same faulted-channel handling as the clinic variant.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' It takes the same arguments as SaveorUpdateClinicInEBT except for the separate
        ' LocalAgencyID, because the LocalAgency object itself is the first argument here.
        m_Svc.SaveOrUpdateLAInEBT(LocalAgency, PhoneNumber, Person, Address, StateAgencyID, IsDisconnected)
    End Sub
    ''' <summary>
    ''' No ByRef outputs. Everything the service reports comes back inside the
    ''' UserAuthenticationResponse object, which is returned unchanged.
    ''' </summary>
    Function AuthenticateUserOnActiveDirectory(userName As String, password As String) As Model.UserAuthenticationResponse Implements Model.ISecurityDataService.AuthenticateUserOnActiveDirectory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AuthenticateUserOnActiveDirectory(userName, password)
    End Function

    ''' <summary>
    ''' Returns a four-item tuple of profile, Boolean, String and Boolean, passed through unchanged.
    ''' The NCID and external profile lookups below return the same shape.
    ''' </summary>
    Function GetUserProfileFromActiveDirectory(userId As String, userName As String, password As String) As Tuple(Of Model.UserProfileResponse, Boolean, String, Boolean) Implements Model.ISecurityDataService.GetUserProfileFromActiveDirectory
        ' The same rebuild check runs before the directory lookup.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' All three strings, password included, go out unchanged. The wrapper does not check any
        ' of them.
        Return m_Svc.GetUserProfileFromActiveDirectory(userId, userName, password)
    End Function

    ''' <summary>
    ''' Date is a structure, so the expiry result always holds a value. The same three strings as
    ''' the profile lookup are sent.
    ''' </summary>
    Function GetUserPasswordExpiryDateFromActiveDirectory(userId As String, userName As String, password As String) As Date Implements Model.ISecurityDataService.GetUserPasswordExpiryDateFromActiveDirectory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetUserPasswordExpiryDateFromActiveDirectory(userId, userName, password)
    End Function

    ''' <summary>
    ''' The profile object is serialized as it stands, and the Boolean reply is returned without
    ''' interpretation.
    ''' </summary>
    Public Function UpdateActiveDirectoryUserProfile(UserProfileResponse As Model.UserProfileResponse) As Boolean Implements Model.ISecurityDataService.UpdateActiveDirectoryUserProfile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateActiveDirectoryUserProfile(UserProfileResponse)
    End Function

    ''' <summary>
    ''' BypassGuidCheck is sent exactly as passed. The wrapper itself never sets or overrides it.
    ''' </summary>
    Public Function AuthenticateUserOnNcid(userId As String, password As String, BypassGuidCheck As Boolean) As Model.UserAuthenticationResponse Implements Model.ISecurityDataService.AuthenticateUserOnNcid
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AuthenticateUserOnNcid(userId, password, BypassGuidCheck)
    End Function

    ''' <summary>
    ''' A single user ID string goes in, and the four-item tuple comes back in the same shape as the
    ''' Active Directory profile lookup.
    ''' </summary>
    Public Function GetUserProfileFromNCID(userid As String) As Tuple(Of Model.UserProfileResponse, Boolean, String, Boolean) Implements Model.ISecurityDataService.GetUserProfileFromNCID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetUserProfileFromNCID(userid)
    End Function

    ''' <summary>
    ''' Inside this method the parameter named Guid, a String, hides the System.Guid type, so any
    ''' use of Guid in the body refers to the argument.
    ''' </summary>
    Public Function GetUserProfileFromNCIDByGuid(Guid As String) As Tuple(Of Model.UserProfileResponse, Boolean, String, Boolean) Implements Model.ISecurityDataService.GetUserProfileFromNCIDByGuid
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetUserProfileFromNCIDByGuid(Guid)
    End Function

    ''' <summary>
    ''' The Optional defaults declared here apply only to calls made through a
    ''' SecurityDataServiceWrapper reference. VB fills in omitted optional arguments at compile time
    ''' from the declaration the caller sees, so a call through ISecurityDataService uses the
    ''' interface's defaults instead. When they come from here, Guid is sent as Nothing and
    ''' GetByGuid as False.
    ''' </summary>
    Public Function GetExternalUserProfileInformation(userid As String, Optional Guid As String = Nothing, Optional GetByGuid As Boolean = False) As Tuple(Of Model.UserProfileResponse, Boolean, String, Boolean) Implements Model.ISecurityDataService.GetExternalUserProfileInformation
        ' The rebuild check runs here like in every member. It does not change the optional
        ' arguments.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' As in GetUserProfileFromNCIDByGuid, the String parameter named Guid hides System.Guid
        ' inside this method.
        Return m_Svc.GetExternalUserProfileInformation(userid, Guid, GetByGuid)
    End Function
    ''' <summary>
    ''' The external counterpart of UpdateActiveDirectoryUserProfile, with the same argument type
    ''' and a Boolean result.
    ''' </summary>
    Public Function UpdateExternalUserProfileInformation(UserProfileResponse As Model.UserProfileResponse) As Boolean Implements Model.ISecurityDataService.UpdateExternalUserProfileInformation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateExternalUserProfileInformation(UserProfileResponse)
    End Function

    ''' <summary>
    ''' All four strings are outputs written back through ByRef. Whatever the caller passes in is
    ''' replaced by the service's values.
    ''' </summary>
    Function GetAuthenticationConfigurationValues(ByRef PerformExternalAuthentication As String, ByRef NonStaffAuthenticateExternal As String, ByRef AllowExternalStaffProfileUpdate As String, ByRef ExternalSystemProvidesGUID As String) As Boolean Implements Model.ISecurityDataService.GetAuthenticationConfigurationValues
        ' The four configuration outputs are filled only by a call made after this check.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' All four arguments are Strings, so passing them in a different order still compiles and
        ' quietly crosses the values. Keep the order of the declaration.
        Return m_Svc.GetAuthenticationConfigurationValues(PerformExternalAuthentication, NonStaffAuthenticateExternal, AllowExternalStaffProfileUpdate, ExternalSystemProvidesGUID)
    End Function

    ''' <summary>
    ''' key is sent as given. The String reply, Nothing included, is returned unchanged.
    ''' </summary>
    Function GetConfigurationValue(key As String) As String Implements Model.ISecurityDataService.GetConfigurationValue
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetConfigurationValue(key)
    End Function

    ''' <summary>
    ''' Returns the proxy's List itself, not a copy, so the caller shares that instance.
    ''' </summary>
    Function GetAllStaffTrainingTypes() As System.Collections.Generic.List(Of StaffTrainingType) Implements Model.ISecurityDataService.GetAllStaffTrainingTypes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllStaffTrainingTypes()
    End Function

    ''' <summary>
    ''' The Integer reply is passed through as it comes. The wrapper does not read anything into it.
    ''' </summary>
    Function AddOrUpdateStaffTrainingType(StaffTrainingType As StaffTrainingType) As Integer Implements Model.ISecurityDataService.AddOrUpdateStaffTrainingType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateStaffTrainingType(StaffTrainingType)
    End Function

    ''' <summary>
    ''' The whole StaffTrainingType object is sent, not just an ID. The Boolean reply passes
    ''' through.
    ''' </summary>
    Function DeleteStaffTrainingType(StaffTrainingType As StaffTrainingType) As Boolean Implements Model.ISecurityDataService.DeleteStaffTrainingType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteStaffTrainingType(StaffTrainingType)
    End Function

    ''' <summary>
    ''' Two Integer IDs and a Boolean result. Both IDs are sent without checks.
    ''' </summary>
    Function AssignNewStaffTrainingsByAppUserIDAppRoleID(AppUserID As Integer, AppRoleID As Integer) As Boolean Implements Model.ISecurityDataService.AssignNewStaffTrainingsByAppUserIDAppRoleID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AssignNewStaffTrainingsByAppUserIDAppRoleID(AppUserID, AppRoleID)
    End Function

    ''' <summary>
    ''' Lookup by ID. The StaffTrainingType reply is returned as is, Nothing included.
    ''' </summary>
    Function GetStaffTrainingTypeByID(StaffTrainingTypeID As Integer) As StaffTrainingType Implements Model.ISecurityDataService.GetStaffTrainingTypeByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetStaffTrainingTypeByID(StaffTrainingTypeID)
    End Function

   ''' <summary>
   ''' The StaffTrainingHistory argument is serialized as it stands. The Integer result comes back
   ''' unchanged.
   ''' </summary>
   Function AddOrUpdateStaffTrainingHistory(passedStaffTrainingHistory As StaffTrainingHistory) As Integer Implements Model.ISecurityDataService.AddOrUpdateStaffTrainingHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateStaffTrainingHistory(passedStaffTrainingHistory)
    End Function

    ''' <summary>
    ''' Single history lookup by ID, passed straight through.
    ''' </summary>
    Function GetStaffTrainingHistoryByID(StaffTrainingHistoryID As Integer) As StaffTrainingHistory Implements Model.ISecurityDataService.GetStaffTrainingHistoryByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetStaffTrainingHistoryByID(StaffTrainingHistoryID)
    End Function

    ''' <summary>
    ''' AppUserIDs is passed as the caller's list, and the List reply is returned without a copy.
    ''' </summary>
    Function GetAllStaffTrainingHistorysByAppUserIDs(AppUserIDs As List(Of Integer)) As System.Collections.Generic.List(Of StaffTrainingHistory) Implements Model.ISecurityDataService.GetAllStaffTrainingHistorysByAppUserIDs
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllStaffTrainingHistorysByAppUserIDs(AppUserIDs)
    End Function

    ''' <summary>
    ''' Sends the whole history object for deletion and returns the service's Boolean.
    ''' </summary>
    Function DeleteStaffTrainingHistory(passedStaffTrainingHistory As StaffTrainingHistory) As Boolean Implements Model.ISecurityDataService.DeleteStaffTrainingHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteStaffTrainingHistory(passedStaffTrainingHistory)
    End Function

    ''' <summary>
    ''' Previous and current are the same type, so swapping them compiles without warning. The proxy
    ''' receives them in the order written here.
    ''' </summary>
    Function UpdateUserTrainingStatusAcrossAllRoles(PreviousStaffTrainingHistory As StaffTrainingHistory, CurrentStaffTrainingHistory As StaffTrainingHistory) As Boolean Implements Model.ISecurityDataService.UpdateUserTrainingStatusAcrossAllRoles
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateUserTrainingStatusAcrossAllRoles(PreviousStaffTrainingHistory, CurrentStaffTrainingHistory)
    End Function


    ''' <summary>
    ''' StaffEventID is sent as given, and the reply is converted with ToList below.
    ''' </summary>
    Function GetStaffEventToRolesByStaffEventID(StaffEventID As Integer) As System.Collections.Generic.IList(Of StaffEventToRole) Implements Model.ISecurityDataService.GetStaffEventToRolesByStaffEventID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' ToList makes a new list for the caller, and a Nothing reply throws.
        Return m_Svc.GetStaffEventToRolesByStaffEventID(StaffEventID).ToList
    End Function

    ''' <summary>
    ''' Parameterless call written without parentheses, followed by ToList, which copies the whole
    ''' reply into a new list.
    ''' </summary>
    Function GetAllStaffTrainingHistorys() As System.Collections.Generic.IList(Of StaffTrainingHistory) Implements Model.ISecurityDataService.GetAllStaffTrainingHistorys
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllStaffTrainingHistorys.ToList
    End Function

    ''' <summary>
    ''' Filters by training status ID. The reply is copied through ToList, so a Nothing reply
    ''' throws.
    ''' </summary>
    Function GetAllStaffTrainingHistorysByTrainingStatusID(TrainingStatusID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory) Implements Model.ISecurityDataService.GetAllStaffTrainingHistorysByTrainingStatusID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllStaffTrainingHistorysByTrainingStatusID(TrainingStatusID).ToList
    End Function

    ''' <summary>
    ''' Same filter-and-copy pattern, keyed by user. This differs from
    ''' GetAllStaffTrainingHistorysByAppUserIDs, which takes a list and returns the proxy's List
    ''' directly.
    ''' </summary>
    Function GetAllStaffTrainingHistorysByAppUserID(AppUserID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory) Implements Model.ISecurityDataService.GetAllStaffTrainingHistorysByAppUserID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllStaffTrainingHistorysByAppUserID(AppUserID).ToList
    End Function

    ''' <summary>
    ''' Keyed by role ID and copied through ToList like the other single-key history filters.
    ''' </summary>
    Function GetAllStaffTrainingHistorysByAppRoleID(AppRoleID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory) Implements Model.ISecurityDataService.GetAllStaffTrainingHistorysByAppRoleID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllStaffTrainingHistorysByAppRoleID(AppRoleID).ToList
    End Function

    ''' <summary>
    ''' Keyed by training type ID. The copy gives the caller a new list over the same history
    ''' instances.
    ''' </summary>
    Function GetAllStaffTrainingHistorysByStaffTrainingTypeID(StaffTrainingTypeID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory) Implements Model.ISecurityDataService.GetAllStaffTrainingHistorysByStaffTrainingTypeID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllStaffTrainingHistorysByStaffTrainingTypeID(StaffTrainingTypeID).ToList
    End Function

    ''' <summary>
    ''' Keyed by StaffEventStaffID and copied through ToList.
    ''' </summary>
    Function GetAllStaffTrainingHistorysByStaffEventStaffID(StaffEventStaffID As Integer) As System.Collections.Generic.IList(Of StaffTrainingHistory) Implements Model.ISecurityDataService.GetAllStaffTrainingHistorysByStaffEventStaffID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllStaffTrainingHistorysByStaffEventStaffID(StaffEventStaffID).ToList
    End Function

    ''' <summary>
    ''' Three items: Item1 and Item2 are lists of six-part tuples of the same shape, and Item3 is
    ''' the training histories. The tuple is returned exactly as the service built it.
    ''' </summary>
    Function GetStaffTrainingHistoriesByLocalAgency(LocalAgencyID As Integer) As Tuple(Of List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of StaffTrainingHistory)) Implements Model.ISecurityDataService.GetStaffTrainingHistoriesByLocalAgency
        ' Checked before the call like the two other tuple-returning history lookups.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Item1 and Item2 have the same element type, so only their position tells them apart, and
        ' reading code must not mix them up.
        Return m_Svc.GetStaffTrainingHistoriesByLocalAgency(LocalAgencyID)
    End Function

    ''' <summary>
    ''' Four items, one more than the local-agency variant. Item1 pairs an Integer with a list of
    ''' Integers, Item2 and Item3 are the six-part tuple lists, and Item4 is the histories.
    ''' </summary>
    Function GetStaffTrainingHistoriesByClinics(ClinicIDs As List(Of Integer)) As Tuple(Of List(Of Tuple(Of Integer, List(Of Integer))), List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of StaffTrainingHistory)) Implements Model.ISecurityDataService.GetStaffTrainingHistoriesByClinics
        ' The faulted check is the same here. ClinicIDs is not touched before the call.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' ClinicIDs is the caller's own list, sent without a copy or a Nothing check. The
        ' four-item tuple comes back as the proxy built it.
        Return m_Svc.GetStaffTrainingHistoriesByClinics(ClinicIDs)
    End Function

    ''' <summary>
    ''' Same three-item shape as GetStaffTrainingHistoriesByLocalAgency, but for one user.
    ''' </summary>
    Function GetUserStatusActiveRolesAndStaffTrainingHistories(UserID As Integer) As Tuple(Of List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of Tuple(Of Integer, String, String, String, String, List(Of Integer))), List(Of StaffTrainingHistory)) Implements Model.ISecurityDataService.GetUserStatusActiveRolesAndStaffTrainingHistories
        ' Same check before the single-user lookup.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' UserID is sent as given. The three-item tuple is returned unchanged.
        Return m_Svc.GetUserStatusActiveRolesAndStaffTrainingHistories(UserID)
    End Function

    ''' <summary>
    ''' The mapping object is serialized as it stands, and the Integer reply passes through.
    ''' </summary>
    Function AddOrUpdateAppRoletoStaffTrainingType(passedAppRoletoStaffTrainingType As AppRoletoStaffTrainingType) As Integer Implements Model.ISecurityDataService.AddOrUpdateAppRoletoStaffTrainingType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateAppRoletoStaffTrainingType(passedAppRoletoStaffTrainingType)
    End Function

    ''' <summary>
    ''' Sends the whole mapping object for deletion and returns the service's Boolean.
    ''' </summary>
    Function DeleteAppRoletoStaffTrainingType(passedAppRoletoStaffTrainingType As AppRoletoStaffTrainingType) As Boolean Implements Model.ISecurityDataService.DeleteAppRoletoStaffTrainingType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteAppRoletoStaffTrainingType(passedAppRoletoStaffTrainingType)
    End Function

    ''' <summary>
    ''' Parameterless call without parentheses. ToList copies the reply, so a Nothing reply throws
    ''' ArgumentNullException.
    ''' </summary>
    Function GetAllAppRoletoStaffTrainingTypes() As System.Collections.Generic.IList(Of AppRoletoStaffTrainingType) Implements Model.ISecurityDataService.GetAllAppRoletoStaffTrainingTypes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllAppRoletoStaffTrainingTypes.ToList
    End Function

    ''' <summary>
    ''' Filter by role ID, with the same ToList copy.
    ''' </summary>
    Function GetAllAppRoletoStaffTrainingTypesByAppRoleID(AppRoleID As Integer) As System.Collections.Generic.IList(Of AppRoletoStaffTrainingType) Implements Model.ISecurityDataService.GetAllAppRoletoStaffTrainingTypesByAppRoleID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllAppRoletoStaffTrainingTypesByAppRoleID(AppRoleID).ToList
    End Function

    ''' <summary>
    ''' Filter by training type ID, with the same ToList copy.
    ''' </summary>
    Function GetAllAppRoletoStaffTrainingTypesByStaffTrainingTypeID(StaffTrainingTypeID As Integer) As System.Collections.Generic.IList(Of AppRoletoStaffTrainingType) Implements Model.ISecurityDataService.GetAllAppRoletoStaffTrainingTypesByStaffTrainingTypeID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllAppRoletoStaffTrainingTypesByStaffTrainingTypeID(StaffTrainingTypeID).ToList
    End Function

    ''' <summary>
    ''' Returns the proxy's List directly, unlike GetAppUserRolesClinic, which copies its reply
    ''' through ToList.
    ''' </summary>
    Function GetAllAppUserAppRoleClinicByAppUserID(AppUserID As Integer) As List(Of AppUserAppRoleClinic) Implements Model.ISecurityDataService.GetAllAppUserAppRoleClinicByAppUserID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllAppUserAppRoleClinicByAppUserID(AppUserID)
    End Function

    ''' <summary>
    ''' StaffID is Integer? and may be Nothing. The other two IDs are plain Integers. The List of
    ''' IDs comes back without a copy.
    ''' </summary>
    Function GetCommonWorkLocationClinicIDsAmidLoggedInUserAndStaff(LoggedInUserID As Integer, StaffID As Integer?, StaffTrainingMasterCalendarAppPermissionID As Integer) As List(Of Integer) Implements Model.ISecurityDataService.GetCommonWorkLocationClinicIDsAmidLoggedInUserAndStaff
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetCommonWorkLocationClinicIDsAmidLoggedInUserAndStaff(LoggedInUserID, StaffID, StaffTrainingMasterCalendarAppPermissionID)
    End Function

    ''' <summary>
    ''' The List reply is returned as the proxy's own instance.
    ''' </summary>
    Function GetStaffEducationByAppUserID(AppUserID As Integer) As System.Collections.Generic.List(Of StaffEducation) Implements Model.ISecurityDataService.GetStaffEducationByAppUserID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetStaffEducationByAppUserID(AppUserID)
    End Function

    ''' <summary>
    ''' Deletes by ID only and returns the service's Boolean.
    ''' </summary>
    Function DeleteStaffEducation(StaffEducationID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteStaffEducation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteStaffEducation(StaffEducationID)
    End Function

    ''' <summary>
    ''' The returned StaffEducation is a separate object deserialized from the reply, so the
    ''' argument instance is not updated in place. Read the result for any values the service has
    ''' set.
    ''' </summary>
    Function AddOrUpdateStaffEducation(StaffEducation As StaffEducation, EducationInformationRequestComplete As Boolean) As StaffEducation Implements Model.ISecurityDataService.AddOrUpdateStaffEducation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateStaffEducation(StaffEducation, EducationInformationRequestComplete)
    End Function

    ''' <summary>
    ''' The LoginHistory object is serialized as given, and the Boolean passes through.
    ''' </summary>
    Function AddOrUpdateLoginHistory(UserLoginHistory As LoginHistory) As Boolean Implements Model.ISecurityDataService.AddOrUpdateLoginHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateLoginHistory(UserLoginHistory)
    End Function

    ''' <summary>
    ''' Three plain values go in, and a Boolean comes back.
    ''' </summary>
    Function UpdateAppUserLoginHistory(UserID As Integer, NavPageID As Integer, IsSuccessFul As Boolean) As Boolean Implements Model.ISecurityDataService.UpdateAppUserLoginHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateAppUserLoginHistory(UserID, NavPageID, IsSuccessFul)
    End Function

    ''' <summary>
    ''' IsSuccessful is sent as given alongside the ID. The LoginHistory reply, Nothing included, is
    ''' returned unchanged.
    ''' </summary>
    Function GetLoginHistory(UserID As Integer, IsSuccessful As Boolean) As LoginHistory Implements Model.ISecurityDataService.GetLoginHistory
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLoginHistory(UserID, IsSuccessful)
    End Function

    ''' <summary>
    ''' The result is a System.Net.IPAddress, which is why System.Net is imported above.
    ''' </summary>
    Function GetIPAddress() As IPAddress Implements Model.ISecurityDataService.GetIPAddress
        ' The same rebuild step runs before a call that takes no arguments.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' No argument goes in, and the IPAddress reply is returned as the proxy gives it.
        Return m_Svc.GetIPAddress()
    End Function

    ''' <summary>
    ''' The Integer reply comes straight from the service. The AppUser argument is not updated with
    ''' it.
    ''' </summary>
    Function SaveOrUpdateUserProfile(AppUser As AppUser) As Integer Implements Model.ISecurityDataService.SaveOrUpdateUserProfile
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.SaveOrUpdateUserProfile(AppUser)
    End Function

    ''' <summary>
    ''' Two IDs in and a Boolean out, with no checks in the wrapper.
    ''' </summary>
    Function AddAppUserToFamily(AppUserID As Integer, FamilyID As Integer) As Boolean Implements Model.ISecurityDataService.AddAppUserToFamily
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddAppUserToFamily(AppUserID, FamilyID)
    End Function

    ''' <summary>
    ''' Returns the service's Integer count as is.
    ''' </summary>
    Function GetAppUserToFamilyIDCounts(FamilyID As Integer) As Integer Implements Model.ISecurityDataService.GetAppUserToFamilyIDCounts
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserToFamilyIDCounts(FamilyID)
    End Function

    ''' <summary>
    ''' Integer result passed through. What a missing link would return is decided by the service.
    ''' </summary>
    Function GetAppUserToFamilyByAppUserID(AppUserID As Integer) As Integer Implements Model.ISecurityDataService.GetAppUserToFamilyByAppUserID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserToFamilyByAppUserID(AppUserID)
    End Function

    ''' <summary>
    ''' Same pattern as SaveOrUpdateUserProfile: the Person is serialized as given, and only the
    ''' Integer reply comes back.
    ''' </summary>
    Function SaveOrUpdatePerson(Person As Person) As Integer Implements Model.ISecurityDataService.SaveOrUpdatePerson
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.SaveOrUpdatePerson(Person)
    End Function

    ''' <summary>
    ''' A single Integer in and a Boolean out.
    ''' </summary>
    Function IsEBTEnabled(StateAgencyID As Integer) As Boolean Implements Model.ISecurityDataService.IsEBTEnabled
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsEBTEnabled(StateAgencyID)
    End Function

    ''' <summary>
    ''' Holidays is the caller's List, sent without a copy. Year is a plain Integer with no range
    ''' check here.
    ''' </summary>
    Function AddorUpdateStateHolidays(stateAgencyID As Integer, Holidays As System.Collections.Generic.List(Of Holiday), Year As Integer) As Boolean Implements Model.ISecurityDataService.AddorUpdateStateHolidays
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddorUpdateStateHolidays(stateAgencyID, Holidays, Year)
    End Function

    ''' <summary>
    ''' ZipCode is sent as a String and is not parsed or checked. Miles is sent as given. The List
    ''' is returned without a copy.
    ''' </summary>
    Function GetClinicsByMiles(ZipCode As String, Miles As Integer) As List(Of ClinicSearch) Implements Model.ISecurityDataService.GetClinicsByMiles
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsByMiles(ZipCode, Miles)
    End Function

    ''' <summary>
    ''' EffectiveEndDate is nullable and EffectiveStartDate is not, so an open-ended range is sent
    ''' as Nothing for the end only.
    ''' </summary>
    Function UpdateRegionalAreaBasicInfo(RegionalAreaID As Integer, StateAgencyID As Integer, AlternateId As String, RegionalAreaName As String, EmailAddress As String, EffectiveStartDate As DateTime, EffectiveEndDate As DateTime?) As Integer Implements Model.ISecurityDataService.UpdateRegionalAreaBasicInfo
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateRegionalAreaBasicInfo(RegionalAreaID, StateAgencyID, AlternateId, RegionalAreaName, EmailAddress, EffectiveStartDate, EffectiveEndDate)
    End Function

    ''' <summary>
    ''' Lookup by ID, passed straight through.
    ''' </summary>
    Function GetRegionalArea(RegionalAreaID As Integer) As RegionalArea Implements Model.ISecurityDataService.GetRegionalArea
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetRegionalArea(RegionalAreaID)
    End Function
    ''' <summary>
    ''' EffectiveDate is a plain Date, so a value is always sent. The List reply is not copied.
    ''' </summary>
    Function GetRegionalAreaAssociations(StateAgencyID As Integer, EffectiveDate As Date) As List(Of RegionalAreaTransport) Implements Model.ISecurityDataService.GetRegionalAreaAssociations
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetRegionalAreaAssociations(StateAgencyID, EffectiveDate)
    End Function

    ''' <summary>
    ''' The parameter named TimeframeDefinition holds a RegionalAreaClinic and is serialized as
    ''' given. The Integer reply passes through.
    ''' </summary>
    Function SaveRegionalAreaClinic(TimeframeDefinition As RegionalAreaClinic) As Integer Implements Model.ISecurityDataService.SaveRegionalAreaClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.SaveRegionalAreaClinic(TimeframeDefinition)
    End Function

    ''' <summary>
    ''' Deletes by the Integer passed as TimeframeDefinitionID and returns the service's Boolean.
    ''' </summary>
    Function DeleteRegionalAreaClinic(TimeframeDefinitionID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteRegionalAreaClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteRegionalAreaClinic(TimeframeDefinitionID)
    End Function

    ''' <summary>
    ''' The List reply is returned as the proxy's own instance.
    ''' </summary>
    Function GetRegionalAreaClinicsForClinic(ClinicID As Integer) As List(Of RegionalAreaClinic) Implements Model.ISecurityDataService.GetRegionalAreaClinicsForClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetRegionalAreaClinicsForClinic(ClinicID)
    End Function

    ''' <summary>
    ''' The returned RegionalAreaToAddress is a new object from the reply, not the Address argument
    ''' updated in place.
    ''' </summary>
    Function RegionalAreaUpdateAddress(LocalAgencyID As Integer, IsMailingAddress As Boolean, Address As RegionalAreaToAddress) As Crossroads.Model.RegionalAreaToAddress Implements Model.ISecurityDataService.RegionalAreaUpdateAddress
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.RegionalAreaUpdateAddress(LocalAgencyID, IsMailingAddress, Address)
    End Function

    ''' <summary>
    ''' As with the address update, the returned contact person is the deserialized reply, separate
    ''' from Obj.
    ''' </summary>
    Function RegionalAreaAddOrUpdateContactPerson(LocalAgencyID As Integer, Obj As RegionalAreaContactPerson) As RegionalAreaContactPerson Implements Model.ISecurityDataService.RegionalAreaAddOrUpdateContactPerson
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.RegionalAreaAddOrUpdateContactPerson(LocalAgencyID, Obj)
    End Function

    ''' <summary>
    ''' Both values are sent as given. The Boolean result is the service's answer.
    ''' </summary>
    Function IsRegionalAreaNameDuplicate(RegionalAreaID As Integer, RegionalAreaName As String) As Boolean Implements Model.ISecurityDataService.IsRegionalAreaNameDuplicate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsRegionalAreaNameDuplicate(RegionalAreaID, RegionalAreaName)
    End Function

    ''' <summary>
    ''' Telephones.ToList keeps the order of the IList, so PrimaryTelephoneIndex still refers to the
    ''' same phone after the copy. A Nothing Telephones throws ArgumentNullException after the
    ''' faulted-channel check but before any request goes out. TelephoneIDs is ByRef and is replaced
    ''' with whatever the service sends back.
    ''' </summary>
    Function UpdateRegionalAreaContactTelephones(RegionalAreaContactPersonID As Integer, Telephones As IList(Of Phone), PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As List(Of Integer)) As Boolean Implements Model.ISecurityDataService.UpdateRegionalAreaContactTelephones
        ' The faulted check runs before Telephones.ToList, so a Nothing Telephones argument still
        ' lets a rebuild happen first.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' For example, three phones with PrimaryTelephoneIndex 1 still mark the second phone after
        ' the copy, because ToList keeps positions 0, 1 and 2.
        Return m_Svc.UpdateRegionalAreaContactTelephones(RegionalAreaContactPersonID, Telephones.ToList, PrimaryTelephoneIndex, TelephoneIDs)
    End Function

    ''' <summary>
    ''' The returned RegionalAreaToPhone is a separate object from the Telephone argument.
    ''' </summary>
    Function AddOrUpdateRegionalAreaTelephone(RegionalAreaID As Integer, Telephone As Crossroads.Model.Phone) As Crossroads.Model.RegionalAreaToPhone Implements Model.ISecurityDataService.AddOrUpdateRegionalAreaTelephone
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateRegionalAreaTelephone(RegionalAreaID, Telephone)
    End Function

    ''' <summary>
    ''' Deletes by the link ID and returns the service's Boolean.
    ''' </summary>
    Function RegionalAreaDeleteMailingAddress(RegionalAreaToAddressID As Integer) As Boolean Implements Model.ISecurityDataService.RegionalAreaDeleteMailingAddress
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.RegionalAreaDeleteMailingAddress(RegionalAreaToAddressID)
    End Function

    ''' <summary>
    ''' Same shape as the mailing address delete, for the phone link.
    ''' </summary>
    Function DeleteRegionalAreaToPhone(RegionalAreaToPhoneID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteRegionalAreaToPhone
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteRegionalAreaToPhone(RegionalAreaToPhoneID)
    End Function

    ''' <summary>
    ''' Three Integer keys go in, and the List of holidays is returned without a copy.
    ''' </summary>
    Function GetLocalAgencyHolidaysByYear(LocalAgencyID As Integer, StateAgencyID As Integer, Year As Integer) As System.Collections.Generic.List(Of Model.Holiday) Implements Model.ISecurityDataService.GetLocalAgencyHolidaysByYear
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgencyHolidaysByYear(LocalAgencyID, StateAgencyID, Year)
    End Function

    ''' <summary>
    ''' Eleven arguments in a fixed order. Several of them are Integer? or String, so a misplaced
    ''' argument of the same type compiles without warning.
    ''' </summary>
    Function UpdateBasicInfo(LocalAgencyID As Integer, StateAgencyID As Integer, AlternateId As String, LocalAgencyName As String, EmailAddress As String, OrganizationTypeID As Integer?, RegionID As Integer?, FinanceBillingCode As String,
                             StartFiscalYearID As Integer?, EndFiscalYearID As Integer?, DefaultHoursNote As String) As Integer Implements Model.ISecurityDataService.UpdateBasicInfo
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The nullable IDs keep Nothing distinct from 0 on the way out. The Integer reply is
        ' returned as is.
        Return m_Svc.UpdateBasicInfo(LocalAgencyID, StateAgencyID, AlternateId, LocalAgencyName, EmailAddress, OrganizationTypeID, RegionID, FinanceBillingCode, StartFiscalYearID, EndFiscalYearID, DefaultHoursNote)

    End Function

    ''' <summary>
    ''' The returned LocalAgencyToAddress is a new object from the reply, not the Address argument
    ''' changed in place.
    ''' </summary>
    Function UpdateAddress(LocalAgencyID As Integer, IsMailingAddress As Boolean, Address As Crossroads.Model.LocalAgencyToAddress) As Crossroads.Model.LocalAgencyToAddress Implements Model.ISecurityDataService.UpdateAddress
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateAddress(LocalAgencyID, IsMailingAddress, Address)
    End Function

    ''' <summary>
    ''' HoursOfOperations is sent as the caller's List, and the List of Integer pairs comes back as
    ''' the proxy built it.
    ''' </summary>
    Function InsertOrUpdateLocalAgencyHoursOfOperation(LocalAgencyID As Integer, HoursOfOperations As System.Collections.Generic.List(Of Model.LocalAgencyHoursOfOperation)) As List(Of Tuple(Of Integer, Integer)) Implements Model.ISecurityDataService.InsertOrUpdateLocalAgencyHoursOfOperation
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.InsertOrUpdateLocalAgencyHoursOfOperation(LocalAgencyID, HoursOfOperations)
    End Function

    ''' <summary>
    ''' HolidayIDS is written back through ByRef. The Boolean result is separate from it.
    ''' </summary>
    Function AddOrUpdateLocalAgencyHolidays(LocalAgencyID As Integer, Holidays As System.Collections.Generic.List(Of Holiday), ByRef HolidayIDS As System.Collections.Generic.List(Of Integer)) As Boolean Implements Model.ISecurityDataService.AddOrUpdateLocalAgencyHolidays
        ' A faulted channel is replaced before the holidays are sent.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Holidays is passed ByVal, while HolidayIDS is ByRef, so only the ID list variable is
        ' replaced by the reply.
        Return m_Svc.AddOrUpdateLocalAgencyHolidays(LocalAgencyID, Holidays, HolidayIDS)
    End Function

    ''' <summary>
    ''' The returned LocalAgencyToPhone is a separate object from the Telephone argument.
    ''' </summary>
    Function AddOrUpdateLocalAgencyTelephone(LocalAgencyID As Integer, Telephone As Crossroads.Model.Phone) As Crossroads.Model.LocalAgencyToPhone Implements Model.ISecurityDataService.AddOrUpdateLocalAgencyTelephone
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateLocalAgencyTelephone(LocalAgencyID, Telephone)
    End Function

    ''' <summary>
    ''' Uses the same Phone input and LocalAgencyToPhone result as the telephone member. Only the
    ''' proxy operation differs.
    ''' </summary>
    Function AddOrUpdateLocalAgencyFaxNumber(LocalAgencyID As Integer, Telephone As Crossroads.Model.Phone) As Crossroads.Model.LocalAgencyToPhone Implements Model.ISecurityDataService.AddOrUpdateLocalAgencyFaxNumber
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateLocalAgencyFaxNumber(LocalAgencyID, Telephone)
    End Function

    ''' <summary>
    ''' Same conversion as the regional variant: the copy keeps the order, so PrimaryTelephoneIndex
    ''' still points at the same entry. A Nothing Telephones throws ArgumentNullException before the
    ''' call. TelephoneIDs comes back through the ByRef argument.
    ''' </summary>
    Function UpdateLocalAgencyContactTelephones(LocalAgencyContactPersonID As Integer, Telephones As IList(Of Crossroads.Model.Phone), PrimaryTelephoneIndex As Integer, ByRef TelephoneIDs As List(Of Integer)) As Boolean Implements Model.ISecurityDataService.UpdateLocalAgencyContactTelephones
        ' The faulted check comes before the ToList conversion, as in the regional variant.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The copy keeps positions, so an index of 0 still points at the first phone the caller
        ' passed.
        Return m_Svc.UpdateLocalAgencyContactTelephones(LocalAgencyContactPersonID, Telephones.ToList, PrimaryTelephoneIndex, TelephoneIDs)
    End Function

    ''' <summary>
    ''' The returned contact person is the deserialized reply, separate from Obj.
    ''' </summary>
    Function AddOrUpdateContactPerson(LocalAgencyID As Integer, Obj As Crossroads.Model.LocalAgencyContactPerson) As Crossroads.Model.LocalAgencyContactPerson Implements Model.ISecurityDataService.AddOrUpdateContactPerson
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateContactPerson(LocalAgencyID, Obj)
    End Function

    ''' <summary>
    ''' The name and AlternateId are Strings, and the three IDs are Integer?, all sent as given. The
    ''' List is returned without a copy.
    ''' </summary>
    Function GetLocalAgenciesByCriteria(LocalAgencyName As String, LocalAgencyID As Integer?, AlternateId As String, Region As Integer?, OrganizationID As Integer?) As List(Of Model.LocalAgency) Implements Model.ISecurityDataService.GetLocalAgenciesByCriteria
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgenciesByCriteria(LocalAgencyName, LocalAgencyID, AlternateId, Region, OrganizationID)
    End Function

    ''' <summary>
    ''' Deletes by the address link ID and returns the service's Boolean.
    ''' </summary>
    Function DeleteMailingAddress(LocalAgencyToAddressID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteMailingAddress
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteMailingAddress(LocalAgencyToAddressID)
    End Function

    ''' <summary>
    ''' Same shape as DeleteMailingAddress, for the phone link.
    ''' </summary>
    Function DeleteLocalAgencyToPhone(LocalAgencyToPhoneID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteLocalAgencyToPhone
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteLocalAgencyToPhone(LocalAgencyToPhoneID)
    End Function

    ''' <summary>
    ''' Lookup by ID, and the Clinic reply passes through unchanged.
    ''' </summary>
    Function GetClinicByID(ClinicID As Integer) As Clinic Implements Model.ISecurityDataService.GetClinicByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicByID(ClinicID)
    End Function

    ''' <summary>
    ''' Takes a single ID but returns a List, exactly as the proxy gives it.
    ''' </summary>
    Function GetStateAgencyByID(StateAgencyID As Integer) As System.Collections.Generic.List(Of StateAgency) Implements Model.ISecurityDataService.GetStateAgencyByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetStateAgencyByID(StateAgencyID)
    End Function

    ''' <summary>
    ''' The List of clinic IDs is returned without a copy.
    ''' </summary>
    Function GetClinicIDsByState(stateAgencyID As Integer) As List(Of Integer) Implements Model.ISecurityDataService.GetClinicIDsByState
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicIDsByState(stateAgencyID)
    End Function

    ''' <summary>
    ''' Integer result, so there is always a value. What is returned when nothing matches is up to
    ''' the service.
    ''' </summary>
    Function GetClinicIDByAlternateId(AlternateId As String) As Integer Implements Model.ISecurityDataService.GetClinicIDByAlternateId
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicIDByAlternateId(AlternateId)
    End Function

    ''' <summary>
    ''' The Implements clause here names ISecurityDataService without the Model prefix. It is the
    ''' same interface as the other clauses.
    ''' </summary>
    Function IsStateFoodInstrument(stateAgencyID As Integer) As Boolean Implements ISecurityDataService.IsStateFoodInstrument
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsStateFoodInstrument(stateAgencyID)
    End Function

    ''' <summary>
    ''' AsOfDate is a plain Date and is sent as given, together with the state ID.
    ''' </summary>
    Function IsStateFullyEBT(stateAgencyID As Integer, AsOfDate As Date) As Boolean Implements Model.ISecurityDataService.IsStateFullyEBT
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsStateFullyEBT(stateAgencyID, AsOfDate)
    End Function

    ''' <summary>
    ''' Lookup by ID, and the LocalAgency reply passes through.
    ''' </summary>
    Function GetLocalAgencyByID(LocalAgencyID As Integer) As LocalAgency Implements Model.ISecurityDataService.GetLocalAgencyByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgencyByID(LocalAgencyID)
    End Function

    ''' <summary>
    ''' Passes the agency ID together with the name, and returns the service's Boolean.
    ''' </summary>
    Function IsLocalAgencyNameDuplicate(LocalAgencyID As Integer, LocalAgencyName As String) As Boolean Implements Model.ISecurityDataService.IsLocalAgencyNameDuplicate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsLocalAgencyNameDuplicate(LocalAgencyID, LocalAgencyName)
    End Function

    ''' <summary>
    ''' Same two-argument shape as the name check, for the finance code.
    ''' </summary>
    Function IsLocalAgencyFinanceCodeDuplicate(LocalAgencyID As Integer, FinanceCode As String) As Boolean Implements Model.ISecurityDataService.IsLocalAgencyFinanceCodeDuplicate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsLocalAgencyFinanceCodeDuplicate(LocalAgencyID, FinanceCode)
    End Function

    ''' <summary>
    ''' Same shape again, for the alternate ID string.
    ''' </summary>
    Function IsLocalAgencyAlternateIdDuplicate(LocalAgencyID As Integer, AlternateId As String) As Boolean Implements Model.ISecurityDataService.IsLocalAgencyAlternateIdDuplicate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsLocalAgencyAlternateIdDuplicate(LocalAgencyID, AlternateId)
    End Function

    ''' <summary>
    ''' Same shape, with the physical address passed as a single String.
    ''' </summary>
    Function IsLocalAgencyPhysicalAddressDuplicate(LocalAgencyID As Integer, PhysicalAddress As String) As Boolean Implements Model.ISecurityDataService.IsLocalAgencyPhysicalAddressDuplicate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsLocalAgencyPhysicalAddressDuplicate(LocalAgencyID, PhysicalAddress)
    End Function

    ''' <summary>
    ''' ClinicID is Integer?, and the two Strings are sent as given. The List of clinics is not
    ''' copied.
    ''' </summary>
    Function GetClinicsByCriteria(ClinicName As String, ClinicID As Integer?, AlternateId As String) As List(Of Model.Clinic) Implements Model.ISecurityDataService.GetClinicsByCriteria
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsByCriteria(ClinicName, ClinicID, AlternateId)
    End Function

    ''' <summary>
    ''' Same three criteria as GetClinicsByCriteria, with the third named AltId here, but a
    ''' different result element type.
    ''' </summary>
    Function GetClinicBasicInfoByCriteria(ClinicName As String, ClinicID As Integer?, AltId As String) As List(Of Model.ClinicSearch_Result) Implements Model.ISecurityDataService.GetClinicBasicInfoByCriteria
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicBasicInfoByCriteria(ClinicName, ClinicID, AltId)
    End Function

    ''' <summary>
    ''' Lookup by clinic ID. The contact person reply, Nothing included, is returned as is.
    ''' </summary>
    Function GetClinicContactPersonByClinicID(ClinicID As Integer) As ClinicContactPerson Implements Model.ISecurityDataService.GetClinicContactPersonByClinicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicContactPersonByClinicID(ClinicID)
    End Function

    ''' <summary>
    ''' The clinic counterpart of the local agency name check.
    ''' </summary>
    Function IsClinicNameDuplicate(ClinicID As Integer, ClinicName As String) As Boolean Implements Model.ISecurityDataService.IsClinicNameDuplicate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsClinicNameDuplicate(ClinicID, ClinicName)
    End Function

    ''' <summary>
    ''' The clinic counterpart of the alternate ID check.
    ''' </summary>
    Function IsClinicAlternateIdDuplicate(ClinicID As Integer, AlternateId As String) As Boolean Implements Model.ISecurityDataService.IsClinicAlternateIdDuplicate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsClinicAlternateIdDuplicate(ClinicID, AlternateId)
    End Function

    ''' <summary>
    ''' The clinic counterpart of the physical address check.
    ''' </summary>
    Function IsClinicPhysicalAddressDuplicate(ClinicID As Integer, PhysicalAddress As String) As Boolean Implements Model.ISecurityDataService.IsClinicPhysicalAddressDuplicate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsClinicPhysicalAddressDuplicate(ClinicID, PhysicalAddress)
    End Function

    ''' <summary>
    ''' Deletes the clinic-to-phone link by ID.
    ''' </summary>
    Function DeleteClinicToPhone(ClinicToPhoneID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteClinicToPhone
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteClinicToPhone(ClinicToPhoneID)
    End Function

    ''' <summary>
    ''' Deletes the clinic-to-address link by ID.
    ''' </summary>
    Function DeleteClinicToAddress(ClinicToAddressID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteClinicToAddress
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteClinicToAddress(ClinicToAddressID)
    End Function

    ''' <summary>
    ''' The List of address links is returned as the proxy's instance.
    ''' </summary>
    Function GetClinicToAddresses(ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicToAddress) Implements Model.ISecurityDataService.GetClinicToAddresses
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicToAddresses(ClinicId)
    End Function

    ''' <summary>
    ''' The List of phone links is returned as the proxy's instance.
    ''' </summary>
    Function GetClinicToPhones(ClinicId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ClinicToPhone) Implements Model.ISecurityDataService.GetClinicToPhones
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicToPhones(ClinicId)
    End Function

    ''' <summary>
    ''' ClinicContactPersonToPhones, PrimaryTelephoneID and ClinicConfiguration are written back
    ''' through ByRef, while PrimaryTelephoneIndex only goes in. Pass variables for the three
    ''' outputs, or their returned values are lost.
    ''' </summary>
    Function AddOrUpdateClinic(Clinic As Model.Clinic, ByRef ClinicContactPersonToPhones As List(Of ClinicContactPersonToPhone), PrimaryTelephoneIndex As Integer?, ByRef PrimaryTelephoneID As Integer?, ByRef ClinicConfiguration As ClinicConfiguration) As Crossroads.Model.Clinic Implements Model.ISecurityDataService.AddOrUpdateClinic
        ' All three ByRef outputs are written only by the call that follows this check.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' PrimaryTelephoneIndex is Integer?, so Nothing and 0 stay distinct. The returned Clinic
        ' is a new object from the reply, not the Clinic argument changed in place.
        Return m_Svc.AddOrUpdateClinic(Clinic, ClinicContactPersonToPhones, PrimaryTelephoneIndex, PrimaryTelephoneID, ClinicConfiguration)
    End Function

    ''' <summary>
    ''' The search filter object is the only input. Everything the query depends on travels inside
    ''' it.
    ''' </summary>
    Function GetUsersByCriteria(filter As Model.AppUserSearchFilter) As IList(Of Model.AppUser) Implements Model.ISecurityDataService.GetUsersByCriteria
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The filter is sent as given. The result goes through ToList, so a Nothing reply throws
        ' ArgumentNullException instead of returning Nothing.
        Return m_Svc.GetUsersByCriteria(filter).ToList
    End Function

    ''' <summary>
    ''' Takes the same filter as GetUsersByCriteria but returns only an Integer count, passed
    ''' through as is.
    ''' </summary>
    Function GetUserCountByCriteria(filter As Model.AppUserSearchFilter) As Integer Implements Model.ISecurityDataService.GetUserCountByCriteria
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetUserCountByCriteria(filter)
    End Function

    ''' <summary>
    ''' Copied through ToList, so a Nothing reply throws ArgumentNullException.
    ''' </summary>
    Function GetAppUserAppRoleClinicsByClinic(ClinicID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinic) Implements Model.ISecurityDataService.GetAppUserAppRoleClinicsByClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserAppRoleClinicsByClinic(ClinicID).ToList
    End Function

    ''' <summary>
    ''' The approvals counterpart of the clinic lookup above, with the same ToList copy.
    ''' </summary>
    Function GetAppUserAppRoleClinicApprovalsByClinic(ClinicID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinicApproval) Implements Model.ISecurityDataService.GetAppUserAppRoleClinicApprovalsByClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserAppRoleClinicApprovalsByClinic(ClinicID).ToList
    End Function

    ''' <summary>
    ''' Keyed by local agency and copied through ToList.
    ''' </summary>
    Function GetAppUserAppRoleClinicsByLocalAgency(LocalAgencyID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinic) Implements Model.ISecurityDataService.GetAppUserAppRoleClinicsByLocalAgency
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserAppRoleClinicsByLocalAgency(LocalAgencyID).ToList
    End Function

    ''' <summary>
    ''' Approvals by local agency, copied through ToList.
    ''' </summary>
    Function GetAppUserAppRoleClinicApprovalsByLocalAgency(LocalAgencyID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinicApproval) Implements Model.ISecurityDataService.GetAppUserAppRoleClinicApprovalsByLocalAgency
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserAppRoleClinicApprovalsByLocalAgency(LocalAgencyID).ToList
    End Function

    ''' <summary>
    ''' Keyed by UserSystemID and copied through ToList.
    ''' </summary>
    Function GetAppUserAppRoleClinicsByUserSystemID(UserSystemID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinic) Implements Model.ISecurityDataService.GetAppUserAppRoleClinicsByUserSystemID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserAppRoleClinicsByUserSystemID(UserSystemID).ToList
    End Function

    ''' <summary>
    ''' Approvals by UserSystemID, copied through ToList.
    ''' </summary>
    Function GetAppUserAppRoleClinicApprovalsByUserSystemID(UserSystemID As Integer) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinicApproval) Implements Model.ISecurityDataService.GetAppUserAppRoleClinicApprovalsByUserSystemID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserAppRoleClinicApprovalsByUserSystemID(UserSystemID).ToList
    End Function

    ''' <summary>
    ''' Single approval by ID, returned as is.
    ''' </summary>
    Function GetAppUserRoleClinicApprovalByID(ID As Integer) As Model.AppUserAppRoleClinicApproval Implements Model.ISecurityDataService.GetAppUserRoleClinicApprovalByID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserRoleClinicApprovalByID(ID)
    End Function

    ''' <summary>
    ''' RoleIDs, Locals and Clinics each go through ToList, so if any of them is Nothing,
    ''' ArgumentNullException is thrown before the request is sent. An empty list gets past this
    ''' point. The result is also passed through ToList, so a Nothing reply throws as well.
    ''' </summary>
    Function GetAppUserAppRoleClinicApprovalsByQuery(UserID As String, ExactUserID As Boolean, FirstName As String, ExactFirstName As Boolean, LastName As String, ExactLastName As Boolean, RoleIDs As System.Collections.Generic.IList(Of Integer), Locals As System.Collections.Generic.IList(Of Integer), Clinics As System.Collections.Generic.IList(Of Integer), IncludeStates As Boolean) As System.Collections.Generic.IList(Of Model.AppUserAppRoleClinicApproval) Implements Model.ISecurityDataService.GetAppUserAppRoleClinicApprovalsByQuery
        ' The rebuild check runs before any of the four ToList conversions on this member's line.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Each Exact flag is sent next to its text field: ExactUserID with UserID, ExactFirstName
        ' with FirstName, ExactLastName with LastName. The wrapper itself does no matching.
        Return m_Svc.GetAppUserAppRoleClinicApprovalsByQuery(UserID, ExactUserID, FirstName, ExactFirstName, LastName, ExactLastName, RoleIDs.ToList, Locals.ToList, Clinics.ToList, IncludeStates).ToList
    End Function

    ''' <summary>
    ''' The caller's List is sent without a copy, and the Boolean reply passes through.
    ''' </summary>
    Function DeleteAppUserAppRoleClinics(AppUserAppRoleClinics As System.Collections.Generic.List(Of Model.AppUserAppRoleClinic)) As Boolean Implements Model.ISecurityDataService.DeleteAppUserAppRoleClinics
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteAppUserAppRoleClinics(AppUserAppRoleClinics)
    End Function

    ''' <summary>
    ''' Same argument type as DeleteAppUserAppRoleClinics. Only the proxy operation differs.
    ''' </summary>
    Function DeleteAppUserAppRoleClinicsForRoleManagement(AppUserAppRoleClinics As System.Collections.Generic.List(Of Model.AppUserAppRoleClinic)) As Boolean Implements Model.ISecurityDataService.DeleteAppUserAppRoleClinicsForRoleManagement
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteAppUserAppRoleClinicsForRoleManagement(AppUserAppRoleClinics)
    End Function

    ''' <summary>
    ''' Takes approval records instead of role-clinic records, with the same Boolean result.
    ''' </summary>
    Function DeleteAppUserAppRoleClinicApprovals(AppUserAppRoleClinics As System.Collections.Generic.List(Of Model.AppUserAppRoleClinicApproval)) As Boolean Implements Model.ISecurityDataService.DeleteAppUserAppRoleClinicApprovals
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteAppUserAppRoleClinicApprovals(AppUserAppRoleClinics)
    End Function

    ''' <summary>
    ''' The List of status messages is returned as the proxy's instance, not copied.
    ''' </summary>
    Function SaveOrUpdateAppUserAppRoleClinicApprovals(AppUserAppRoleClinicApprovals As System.Collections.Generic.List(Of Model.AppUserAppRoleClinicApproval)) As System.Collections.Generic.List(Of UpdateRecordStatusMessage) Implements Model.ISecurityDataService.SaveOrUpdateAppUserAppRoleClinicApprovals
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.SaveOrUpdateAppUserAppRoleClinicApprovals(AppUserAppRoleClinicApprovals)
    End Function

    ''' <summary>
    ''' The List of Integers in the reply is returned without a copy.
    ''' </summary>
    Function SaveOrUpdateAppUserAppRoleClinics(AppUserAppRoleClinics As System.Collections.Generic.List(Of Model.AppUserAppRoleClinic)) As System.Collections.Generic.List(Of Integer) Implements Model.ISecurityDataService.SaveOrUpdateAppUserAppRoleClinics
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.SaveOrUpdateAppUserAppRoleClinics(AppUserAppRoleClinics)
    End Function

    ''' <summary>
    ''' Both IDs are sent as given, and the reply is copied through ToList.
    ''' </summary>
    Function GetClinicCertificationFunctionOrders(ClinicID As Integer, StateAgencyID As Integer) As System.Collections.Generic.IList(Of Model.ClinicFunctionOrder) Implements Model.ISecurityDataService.GetClinicCertificationFunctionOrders
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicCertificationFunctionOrders(ClinicID, StateAgencyID).ToList
    End Function

    ''' <summary>
    ''' NavPages is the caller's List of ClinicFunctionOrder, sent without a copy.
    ''' </summary>
    Function UpdateStateCertificationFunctionOrder(NavPages As List(Of ClinicFunctionOrder)) As Boolean Implements Model.ISecurityDataService.UpdateStateCertificationFunctionOrder
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateStateCertificationFunctionOrder(NavPages)
    End Function

    ''' <summary>
    ''' UserID is a plain Integer, and the three location IDs are Integer? with Nothing kept
    ''' distinct.
    ''' </summary>
    Function GetNavPages(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As System.Collections.Generic.IList(Of Model.NavPage) Implements Model.ISecurityDataService.GetNavPages
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The nullable location IDs are sent unchanged. ToList turns a Nothing reply into
        ' ArgumentNullException.
        Return m_Svc.GetNavPages(UserID, StateAgencyID, LocalAgencyID, ClinicID).ToList
    End Function

    ''' <summary>
    ''' ViewName is sent as given, and the NavPage reply passes through.
    ''' </summary>
    Function GetNavPageByView(ViewName As String) As Model.NavPage Implements Model.ISecurityDataService.GetNavPageByView
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetNavPageByView(ViewName)
    End Function

    ''' <summary>
    ''' ViewNames is sent as the caller's List. The List of IDs is returned without a copy.
    ''' </summary>
    Function GetNavPageIDsByViews(ViewNames As List(Of String)) As List(Of Integer) Implements Model.ISecurityDataService.GetNavPageIDsByViews
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetNavPageIDsByViews(ViewNames)
    End Function

    ''' <summary>
    ''' The WorkflowTiming object is serialized as given, and the Boolean reply passes through.
    ''' </summary>
    Function AddOrUpdateFamilyWorkFlow(WorkflowTiming As Model.WorkflowTiming) As Boolean Implements Model.ISecurityDataService.AddOrUpdateFamilyWorkFlow
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateFamilyWorkFlow(WorkflowTiming)
    End Function

    ''' <summary>
    ''' The List of timings is returned as the proxy's instance.
    ''' </summary>
    Function GetFamilyWorkFlowByAppointmentID(AppointmentID As Integer) As System.Collections.Generic.List(Of Model.WorkflowTiming) Implements Model.ISecurityDataService.GetFamilyWorkFlowByAppointmentID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetFamilyWorkFlowByAppointmentID(AppointmentID)
    End Function

    ''' <summary>
    ''' Parameterless and written without parentheses. The List is returned without a copy.
    ''' </summary>
    Function GetAllAppointmentTypes() As System.Collections.Generic.List(Of Model.AppointmentType) Implements Model.ISecurityDataService.GetAllAppointmentTypes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllAppointmentTypes
    End Function

    ''' <summary>
    ''' All three dates and both IDs are nullable and are sent unchanged. The wrapper neither fills
    ''' in missing dates nor checks that StartDate comes before EndDate.
    ''' </summary>
    Function GetAggregateRecordsForAllFunctions(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, AgencyId As Integer?, Clinicid As Integer?) As System.Collections.Generic.List(Of Model.FunctionalStatistics) Implements Model.ISecurityDataService.GetAggregateRecordsForAllFunctions
        ' Checked before the call like every member. The nullable arguments are not touched here.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' With SelectedDate, StartDate and EndDate all Nothing, the request still goes out with
        ' three Nothing values.
        Return m_Svc.GetAggregateRecordsForAllFunctions(SelectedDate, StartDate, EndDate, AgencyId, Clinicid)
    End Function

    ''' <summary>
    ''' The three nullable dates keep Nothing as it is, and AgencyList is sent as the caller's List.
    ''' </summary>
    Function GetWorkFlowSummaryByLocalAgency(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, AgencyList As List(Of Integer)) As System.Collections.Generic.List(Of Model.WorkflowStatistics) Implements Model.ISecurityDataService.GetWorkFlowSummaryByLocalAgency
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetWorkFlowSummaryByLocalAgency(SelectedDate, StartDate, EndDate, AgencyList)
    End Function

    ''' <summary>
    ''' Same dates as the local agency summary, plus one Integer agency ID and a list of clinic IDs.
    ''' </summary>
    Function GetWorkFlowSummaryByClinic(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, LocalagencyID As Integer, ClinicList As List(Of Integer)) As System.Collections.Generic.List(Of Model.WorkflowStatistics) Implements Model.ISecurityDataService.GetWorkFlowSummaryByClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetWorkFlowSummaryByClinic(SelectedDate, StartDate, EndDate, LocalagencyID, ClinicList)
    End Function

    ''' <summary>
    ''' The dates are nullable, but agencyID and clinicID are plain Integers and always sent with a
    ''' value.
    ''' </summary>
    Function GetAppointmentsByClinicAgencyDate(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, agencyID As Integer, clinicID As Integer) As System.Collections.Generic.List(Of Model.WorkFlowReport) Implements Model.ISecurityDataService.GetAppointmentsByClinicAgencyDate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppointmentsByClinicAgencyDate(SelectedDate, StartDate, EndDate, agencyID, clinicID)
    End Function

    ''' <summary>
    ''' The nullable dates and one clinic ID go in. The List of statistics is returned without a
    ''' copy.
    ''' </summary>
    Function GetWorkFlowSummaryByAppointmentTypeAndClinic(SelectedDate As Date?, StartDate As Date?, EndDate As Date?, selectedclinicid As Integer) As System.Collections.Generic.List(Of Model.WorkflowStatistics) Implements Model.ISecurityDataService.GetWorkFlowSummaryByAppointmentTypeAndClinic
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetWorkFlowSummaryByAppointmentTypeAndClinic(SelectedDate, StartDate, EndDate, selectedclinicid)
    End Function

    ''' <summary>
    ''' Same four location arguments as GetNavPages, with Nothing kept distinct from 0.
    ''' </summary>
    Function GetNavDashboardGroupsForUser(UserID As Integer, StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?) As System.Collections.Generic.IList(Of Model.NavDashboardGroup) Implements Model.ISecurityDataService.GetNavDashboardGroupsForUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' ToList applies here too: a Nothing reply throws instead of being returned.
        Return m_Svc.GetNavDashboardGroupsForUser(UserID, StateAgencyID, LocalAgencyID, ClinicID).ToList
    End Function

    ''' <summary>
    ''' Parameterless, and the reply is copied through ToList.
    ''' </summary>
    Function GetAllNavDashboardGroups() As System.Collections.Generic.IList(Of Model.NavDashboardGroup) Implements Model.ISecurityDataService.GetAllNavDashboardGroups
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllNavDashboardGroups.ToList
    End Function

    ''' <summary>
    ''' Single group by ID, returned as is.
    ''' </summary>
    Function GetNavDashboardGroup(DashboardGroupID As Integer) As Model.NavDashboardGroup Implements Model.ISecurityDataService.GetNavDashboardGroup
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetNavDashboardGroup(DashboardGroupID)
    End Function

    ''' <summary>
    ''' The returned group is a new object from the reply, separate from the argument.
    ''' </summary>
    Function AddOrUpdateNavDashboardGroup(NavDashboardGroup As Model.NavDashboardGroup) As Model.NavDashboardGroup Implements Model.ISecurityDataService.AddOrUpdateNavDashboardGroup
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateNavDashboardGroup(NavDashboardGroup)
    End Function

    ''' <summary>
    ''' Deletes a group by ID and returns the service's Boolean.
    ''' </summary>
    Function DeleteNavDashboardGroup(NavDashboardGroupID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteNavDashboardGroup
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteNavDashboardGroup(NavDashboardGroupID)
    End Function

    ''' <summary>
    ''' Takes a group ID, not an item ID, and passes it through unchanged.
    ''' </summary>
    Function DeleteNavDashboardItems(NavDashboardGroupID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteNavDashboardItems
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteNavDashboardItems(NavDashboardGroupID)
    End Function

    ''' <summary>
    ''' Single item by ID, returned as is.
    ''' </summary>
    Function GetNavDashboardItem(DashboardItemID As Integer) As Model.NavDashboardItem Implements Model.ISecurityDataService.GetNavDashboardItem
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetNavDashboardItem(DashboardItemID)
    End Function

    ''' <summary>
    ''' The returned item is the deserialized reply, separate from the argument.
    ''' </summary>
    Function AddOrUpdateNavDashboardItem(NavDashboardItem As Model.NavDashboardItem) As Model.NavDashboardItem Implements Model.ISecurityDataService.AddOrUpdateNavDashboardItem
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateNavDashboardItem(NavDashboardItem)
    End Function

    ''' <summary>
    ''' Deletes a single item by its own ID.
    ''' </summary>
    Function DeleteNavDashboardItem(DashboardItemID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteNavDashboardItem
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteNavDashboardItem(DashboardItemID)
    End Function

    ''' <summary>
    ''' Returns a String, not a NavPage, passed through as the proxy gives it.
    ''' </summary>
    Function GetNavPageByAppPermissionID(AppPermissionID As Integer) As String Implements Model.ISecurityDataService.GetNavPageByAppPermissionID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetNavPageByAppPermissionID(AppPermissionID)
    End Function

    ''' <summary>
    ''' Parameterless. The reply is copied into a new list through ToList.
    ''' </summary>
    Function GetAllAppPermissions() As System.Collections.Generic.IList(Of Model.AppPermission) Implements Model.ISecurityDataService.GetAllAppPermissions
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllAppPermissions.ToList
    End Function

    ''' <summary>
    ''' The parent code is sent as a plain Integer.
    ''' </summary>
    Function GetAllAppPermissionsByParentCode(AppPermissionCode As Integer) As System.Collections.Generic.List(Of Model.AppPermission) Implements Model.ISecurityDataService.GetAllAppPermissionsByParentCode
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' ToList is used even though the return type is already List. The caller gets a new list,
        ' and a Nothing reply throws ArgumentNullException instead of being passed through.
        Return m_Svc.GetAllAppPermissionsByParentCode(AppPermissionCode).ToList
    End Function

    ''' <summary>
    ''' All seven values are sent as given, password and answer included. No hashing or trimming
    ''' happens here.
    ''' </summary>
    Function AddParticipantPortalUser(PersonID As Integer, UserName As String, Password As String, EmailAddress As String, SecurityQuestionId As Integer, SecurityQuestionAnswer As String, GUID As String) As Model.AppUser Implements Model.ISecurityDataService.AddParticipantPortalUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddParticipantPortalUser(PersonID, UserName, Password, EmailAddress, SecurityQuestionId, SecurityQuestionAnswer, GUID)
    End Function

    ''' <summary>
    ''' VendorID, VendorParentID and SecurityQuestionId are Integer? and are sent with Nothing
    ''' preserved. The VendorPortalAppUser reply is returned as given.
    ''' </summary>
    Function AddOrUpdateVendorPortalAppUser(VendorID As Integer?, VendorParentID As Integer?, PersonID As Integer, UserName As String, Password As String, SecurityQuestionId As Integer?, SecurityQuestionAnswer As String, GUID As String, NCIDGuid As String) As Model.VendorPortalAppUser Implements Model.ISecurityDataService.AddOrUpdateVendorPortalAppUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateVendorPortalAppUser(VendorID, VendorParentID, PersonID, UserName, Password, SecurityQuestionId, SecurityQuestionAnswer, GUID)
    End Function


    ''' <summary>
    ''' The two nullable vendor IDs keep Nothing distinct from 0. The Boolean reply is passed
    ''' through.
    ''' </summary>
    Function AddVendorPortalUser(VendorID As Integer?, VendorParentID As Integer?, PersonID As Integer, UserName As String, Password As String, GUID As String, NCIDGuid As String) As Boolean Implements Model.ISecurityDataService.AddVendorPortalUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddVendorPortalUser(VendorID, VendorParentID, PersonID, UserName, Password, GUID, NCIDGuid)
    End Function

    ''' <summary>
    ''' The whole AppUser object is serialized as given, alongside the two nullable IDs.
    ''' </summary>
    Public Function AddNCIDVendorPortalUser(VendorID As Integer?, VendorParentID As Integer?, AppUser As AppUser) As Boolean Implements ISecurityDataService.AddNCIDVendorPortalUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddNCIDVendorPortalUser(VendorID, VendorParentID, AppUser)
    End Function
    ''' <summary>
    ''' SecurityQuestionId is a plain Integer here, unlike the Integer? in
    ''' AddOrUpdateVendorPortalAppUser.
    ''' </summary>
    Function EditVendorPortalUserAccountInfo(AppUserID As Integer, SecurityQuestionId As Integer, SecurityQuestionAnswer As String) As Boolean Implements Model.ISecurityDataService.EditVendorPortalUserAccountInfo
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.EditVendorPortalUserAccountInfo(AppUserID, SecurityQuestionId, SecurityQuestionAnswer)
    End Function

    ''' <summary>
    ''' Old and new user names are both Strings, so their order matters even though swapping them
    ''' would compile.
    ''' </summary>
    Function UpdateVendorPortalAppUserInfo(OldUserName As String, NewUserName As String, Password As String) As Boolean Implements Model.ISecurityDataService.UpdateVendorPortalAppUserInfo
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateVendorPortalAppUserInfo(OldUserName, NewUserName, Password)
    End Function

    ''' <summary>
    ''' Same String-order rule as the vendor user update: OldUserName first, then NewUserName, then
    ''' NewGUID.
    ''' </summary>
    Function UpdateAppUserName(OldUserName As String, NewUserName As String, NewGUID As String) As Boolean Implements Model.ISecurityDataService.UpdateAppUserName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.UpdateAppUserName(OldUserName, NewUserName, NewGUID)
    End Function

    ''' <summary>
    ''' The Boolean comes first and the ID second, and both are sent as given.
    ''' </summary>
    Function SetVendorPortalUserActiveFlag(IsActive As Boolean, AppUserID As Integer) As Boolean Implements Model.ISecurityDataService.SetVendorPortalUserActiveFlag
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.SetVendorPortalUserActiveFlag(IsActive, AppUserID)
    End Function

    ''' <summary>
    ''' Same argument order as the active-flag setter: the flag first, then the ID.
    ''' </summary>
    Function SetVendorPortalUserArchiveFlag(Archive As Boolean, AppUserID As Integer) As Boolean Implements Model.ISecurityDataService.SetVendorPortalUserArchiveFlag
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.SetVendorPortalUserArchiveFlag(Archive, AppUserID)
    End Function

    ''' <summary>
    ''' The same ByRef outputs as AuthenticateUser, with the same rule: pass variables, or the
    ''' returned ReturnCode, ClinicStatus, SecurityConfiguration and external-authentication values
    ''' are lost. The result is a VendorPortalAppUser, not an AppUser.
    ''' </summary>
    Function AuthenticateVendorPortalUser(UserName As String, Password As String, ByRef ReturnCode As Model.AppUser.ReturnCode, ByRef ClinicStatus As Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As Model.VendorPortalAppUser Implements Model.ISecurityDataService.AuthenticateVendorPortalUser
        ' The faulted check runs first, so the five vendor ByRef outputs come from a call on a
        ' usable channel.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Password is sent unchanged. The VendorPortalAppUser reply, Nothing included, passes
        ' through.
        Return m_Svc.AuthenticateVendorPortalUser(UserName, Password, ReturnCode, ClinicStatus, SecurityConfiguration, IsExternallyAutheticated, ExternalAutheticationResponseMessage)
    End Function

    ''' <summary>
    ''' Lookup by AppUserID, returned as is.
    ''' </summary>
    Function GetVendorPortalAppUserByAppUserID(AppUserID As Integer) As Model.VendorPortalAppUser Implements Model.ISecurityDataService.GetVendorPortalAppUserByAppUserID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetVendorPortalAppUserByAppUserID(AppUserID)
    End Function

    ''' <summary>
    ''' Lookup by user name, sent without normalisation.
    ''' </summary>
    Function GetVendorPortalAppUserByUserName(UserName As String) As Model.VendorPortalAppUser Implements Model.ISecurityDataService.GetVendorPortalAppUserByUserName
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetVendorPortalAppUserByUserName(UserName)
    End Function


    ''' <summary>
    ''' Three Strings go in, with no check that any of them has been set.
    ''' </summary>
    Function GetVendorPortalAppUserByStore(FirstName As String, LastName As String, SNAPId As String) As Model.VendorPortalAppUser Implements Model.ISecurityDataService.GetVendorPortalAppUserByStore
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetVendorPortalAppUserByStore(FirstName, LastName, SNAPId)
    End Function

    ''' <summary>
    ''' Both IDs are Integer?, and the List reply is not copied.
    ''' </summary>
    Function GetVendorPortalAppUsers(VendorID As Integer?, VendorParentID As Integer?) As System.Collections.Generic.List(Of Model.VendorPortalAppUser) Implements Model.ISecurityDataService.GetVendorPortalAppUsers
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetVendorPortalAppUsers(VendorID, VendorParentID)
    End Function

    ''' <summary>
    ''' Returns a single LoginHistory, not a list, for the given vendor IDs.
    ''' </summary>
    Function GetVendorPortalLoginHistoryByVendor(VendorID As Integer?, VendorParentID As Integer?) As Model.LoginHistory Implements Model.ISecurityDataService.GetVendorPortalLoginHistoryByVendor
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetVendorPortalLoginHistoryByVendor(VendorID, VendorParentID)
    End Function

    ''' <summary>
    ''' Takes the five reporting arguments in the order CurrentMonthToDate, Year, Month,
    ''' ShowForAllMonths, LocalAgencyID.
    ''' </summary>
    Function GetStaffByClinicsReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As List(Of Crossroads.Model.StaffReport) Implements Model.ISecurityDataService.GetStaffByClinicsReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetStaffByClinicsReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
    End Function
    ''' <summary>
    ''' The argument order here is Year and then CurrentMonthToDate, the reverse of the
    ''' five-argument reporting calls. Positional callers must follow this declaration.
    ''' </summary>
    Function GetAppointmentsCountByClinicsReportingPeriod(Year As FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of Integer, Integer, Integer?)) Implements Model.ISecurityDataService.GetAppointmentsCountByClinicsReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppointmentsCountByClinicsReportingPeriod(Year, CurrentMonthToDate, LocalAgencyID)
    End Function
    ''' <summary>
    ''' StartDate and EndDate are plain Dates, and the wrapper does not check their order. ClinicIDs
    ''' is sent as given.
    ''' </summary>
    Function GetAppointmentsCountByCustomDateRange(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of Tuple(Of Integer, Integer, Integer?)) Implements ISecurityDataService.GetAppointmentsCountByCustomDateRange
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppointmentsCountByCustomDateRange(StartDate, EndDate, ClinicIDs)
    End Function
    ''' <summary>
    ''' Same date pair as the multi-clinic variant, but for one clinic ID. The Item3 of each tuple
    ''' is Integer? and may be Nothing.
    ''' </summary>
    Function GetClinicAppointmentsCountByCustomDateRange(StartDate As Date, EndDate As Date, ClinicIDNum As Integer) As List(Of Tuple(Of Integer, Integer, Integer?)) Implements ISecurityDataService.GetClinicAppointmentsCountByCustomDateRange
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicAppointmentsCountByCustomDateRange(StartDate, EndDate, ClinicIDNum)
    End Function
    ''' <summary>
    ''' Year comes before CurrentMonthToDate here too. Each tuple's Item1 is a String instead of an
    ''' Integer.
    ''' </summary>
    Public Function GetAppointmentsCountByFamilies(Year As Crossroads.Model.FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of String, Integer, Integer?)) Implements Model.ISecurityDataService.GetAppointmentsCountByFamilies
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppointmentsCountByFamilies(Year, CurrentMonthToDate, LocalAgencyID)
    End Function

    ''' <summary>
    ''' Same argument order and result shape as the families variant.
    ''' </summary>
    Public Function GetAppointmentsCountByIndividuals(Year As Crossroads.Model.FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of String, Integer, Integer?)) Implements Model.ISecurityDataService.GetAppointmentsCountByIndividuals
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppointmentsCountByIndividuals(Year, CurrentMonthToDate, LocalAgencyID)
    End Function
    ''' <summary>
    ''' Both items are Double?, so either one can be Nothing independently of the other.
    ''' </summary>
    Function GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As Tuple(Of Double?, Double?) Implements Model.ISecurityDataService.GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications
        ' Same rebuild check as the other reporting calls.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' A caller reading Item1 or Item2 has to test HasValue before using Value.
        Return m_Svc.GetTotalLocalAgencyCertificationsAndAverageStateAgencyCertifications(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' Same nesting as the ratio tuple: Item1 is the Integer, Item2 to Item7 are six Decimal?
    ''' values, and the eighth value, also Decimal?, is in Rest.Item1.
    ''' </summary>
    Function GetStaffToParticipantRatioByClinicsJobCategory(Year As Crossroads.Model.FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of Integer, Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Tuple(Of Decimal?))) Implements Model.ISecurityDataService.GetStaffToParticipantRatioByClinicsJobCategory
        ' The rebuild runs here before the ratio request goes out.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Year comes before CurrentMonthToDate in this member's argument list.
        Return m_Svc.GetStaffToParticipantRatioByClinicsJobCategory(Year, CurrentMonthToDate, LocalAgencyID)
    End Function
    ''' <summary>
    ''' Tuple has only seven direct items, so the eighth Decimal? is nested in Rest. Item1 to Item7
    ''' are the first seven values and Rest.Item1 is the eighth. Reading Item8 does not compile.
    ''' </summary>
    Public Function GetAverageStaffToParticipantRatioByLocalAgencyReportingPeriod(Year As Crossroads.Model.FiscalYear, CurrentMonthToDate As Boolean, LocalAgencyID As Integer) As Tuple(Of Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Decimal?, Tuple(Of Decimal?)) Implements Model.ISecurityDataService.GetAverageStaffToParticipantRatioByLocalAgencyReportingPeriod
        ' Same rebuild check. The argument order matches the job category variant.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Item1 to Item7 and Rest.Item1 are all Decimal?, so each of the eight values can be
        ' Nothing on its own.
        Return m_Svc.GetAverageStaffToParticipantRatioByLocalAgencyReportingPeriod(Year, CurrentMonthToDate, LocalAgencyID)
    End Function
    ''' <summary>
    ''' Each tuple holds two plain Integers and a plain Decimal, so no element can be Nothing.
    ''' </summary>
    Function GetNSACostForLocalAgencies(CurrentMonthToDate As Boolean, Year As FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of Integer, Integer, Decimal)) Implements Model.ISecurityDataService.GetNSACostForLocalAgencies
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetNSACostForLocalAgencies(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
    End Function
    ''' <summary>
    ''' Three non-nullable Decimals. Unlike the ratio calls, which use Decimal?, this result has no
    ''' Nothing values.
    ''' </summary>
    Function GetNSACostByLocalAgencyReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As Tuple(Of Decimal, Decimal, Decimal) Implements Model.ISecurityDataService.GetNSACostByLocalAgencyReportingPeriod
        ' The faulted check runs first, as in every member.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The five reporting arguments go in the usual order, starting with CurrentMonthToDate.
        Return m_Svc.GetNSACostByLocalAgencyReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
    End Function
    ''' <summary>
    ''' Each tuple mixes a String with nullable Integers and a nullable Decimal in Item4. Check
    ''' HasValue on each one.
    ''' </summary>
    Function GetAppointmentsCountByLocalAgencyReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelLocalAgencyID As Integer) As List(Of Tuple(Of String, Integer?, Integer?, Decimal?, Integer?, Integer?)) Implements Model.ISecurityDataService.GetAppointmentsCountByLocalAgencyReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppointmentsCountByLocalAgencyReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelLocalAgencyID)
    End Function
    ''' <summary>
    ''' Each pair holds a String and a Decimal? that may be Nothing.
    ''' </summary>
    Function GetAverageStaffByLocalAgencyReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As List(Of Tuple(Of String, Decimal?)) Implements Model.ISecurityDataService.GetAverageStaffByLocalAgencyReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAverageStaffByLocalAgencyReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
    End Function
    ''' <summary>
    ''' Parameterless and synchronous: the caller waits for the whole run. A run that takes longer
    ''' than the binding's timeout comes back from this call as an exception.
    ''' </summary>
    Function ExecuteLocalAgnecyStatisticsEndofDayProcessing() As Boolean Implements Model.ISecurityDataService.ExecuteLocalAgnecyStatisticsEndofDayProcessing
        ' Recovering a faulted channel first means a failed earlier call does not block this batch
        ' run.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' No arguments go in, and the Boolean reply is returned as is.
        Return m_Svc.ExecuteLocalAgnecyStatisticsEndofDayProcessing()
    End Function
    ''' <summary>
    ''' Synchronous like the statistics run. The Boolean result is the only sign of how it went,
    ''' apart from an exception.
    ''' </summary>
    Function ExecuteFamilyWorkFlowEndofDayProcessing() As Boolean Implements Model.ISecurityDataService.ExecuteFamilyWorkFlowEndofDayProcessing
        ' Same recovery step as the statistics run.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' No arguments. The call blocks until the service replies or the binding times out.
        Return m_Svc.ExecuteFamilyWorkFlowEndofDayProcessing()
    End Function
    ''' <summary>
    ''' Unlike the reporting-period calls, Year is a plain Integer here, not a FiscalYear, and Month
    ''' goes with it.
    ''' </summary>
    Function GetCertificationReportsByClinicIDList(Month As Integer, Year As Integer, ClinicIDs As List(Of Integer)) As List(Of CertificationReport) Implements Model.ISecurityDataService.GetCertificationReportsByClinicIDList
        ' Checked first, like the other report calls.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Month and Year are plain Integers with no range check here. ClinicIDs is sent as given.
        Return m_Svc.GetCertificationReportsByClinicIDList(Month, Year, ClinicIDs)
    End Function
    ''' <summary>
    ''' Item1 is Integer? and Item2 and Item3 are Decimal?. Item4 is a list of String and Decimal?
    ''' pairs.
    ''' </summary>
    Function GetLocalAgenyCaseloadToStaffRatioByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, LocalAgencyID As Integer) As Tuple(Of Integer?, Decimal?, Decimal?, List(Of Tuple(Of String, Decimal?))) Implements Model.ISecurityDataService.GetLocalAgenyCaseloadToStaffRatioByReportingPeriod
        ' Same faulted check as the other reporting calls.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Uses the standard five-argument reporting order, with LocalAgencyID last.
        Return m_Svc.GetLocalAgenyCaseloadToStaffRatioByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, LocalAgencyID)
    End Function
    ''' <summary>
    ''' Takes a list of clinic IDs instead of a single ID. Each result pair's Decimal? can be
    ''' Nothing.
    ''' </summary>
    Function GetCaseloadToTotalStaffRatioByReportingPeriodClinics(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ClinicIDs As List(Of Integer)) As List(Of Tuple(Of Integer, Decimal?)) Implements Model.ISecurityDataService.GetCaseloadToTotalStaffRatioByReportingPeriodClinics
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetCaseloadToTotalStaffRatioByReportingPeriodClinics(CurrentMonthToDate, Year, Month, ShowForAllMonths, ClinicIDs)
    End Function

    ''' <summary>
    ''' Result nesting: each outer tuple pairs an Integer with a list of Integer and Decimal? pairs.
    ''' </summary>
    Function GetCaseloadToStaffRatioByReportingPeriodRoleClinics(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ClinicIDs As List(Of Integer)) As List(Of Tuple(Of Integer, List(Of Tuple(Of Integer, Decimal?)))) Implements Model.ISecurityDataService.GetCaseloadToStaffRatioByReportingPeriodRoleClinics
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetCaseloadToStaffRatioByReportingPeriodRoleClinics(CurrentMonthToDate, Year, Month, ShowForAllMonths, ClinicIDs)
    End Function

    ''' <summary>
    ''' The non-nullable counterpart of the local agency caseload result: Integer, three Decimals
    ''' and a list of String and Decimal pairs.
    ''' </summary>
    Function GetCaseloadToStaffRatioByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As Tuple(Of Integer, Decimal, Decimal, Decimal, List(Of Tuple(Of String, Decimal))) Implements Model.ISecurityDataService.GetCaseloadToStaffRatioByReportingPeriod
        ' Same check before the clinic-level caseload request.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' ModelClinicID is a single Integer, unlike the list-taking caseload calls above.
        Return m_Svc.GetCaseloadToStaffRatioByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' Each tuple is an Integer, an Integer and an Integer?, and only the third can be Nothing.
    ''' </summary>
    Function GetClinicsAppointmentsCountByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of Integer, Integer, Integer?)) Implements Model.ISecurityDataService.GetClinicsAppointmentsCountByReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsAppointmentsCountByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' Each pair is two plain Integers, so neither can be Nothing.
    ''' </summary>
    Function GetClinicWalkInsCountByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of Integer, Integer)) Implements Model.ISecurityDataService.GetClinicWalkInsCountByReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicWalkInsCountByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' Same six-part tuple shape as GetAppointmentsCountByLocalAgencyReportingPeriod, but keyed by
    ''' clinic.
    ''' </summary>
    Function GetAppointmentsCountByClinicReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of String, Integer?, Integer?, Decimal?, Integer?, Integer?)) Implements Model.ISecurityDataService.GetAppointmentsCountByClinicReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppointmentsCountByClinicReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' The clinic-level version of the families count. Its argument order starts with
    ''' CurrentMonthToDate, unlike GetAppointmentsCountByFamilies.
    ''' </summary>
    Function GetClinicsAppointmentsCountByFamilies(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of String, Integer, Integer?)) Implements Model.ISecurityDataService.GetClinicsAppointmentsCountByFamilies
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsAppointmentsCountByFamilies(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' The clinic-level version of the individuals count, with the same argument order as the
    ''' families variant above.
    ''' </summary>
    Function GetClinicsAppointmentsCountByIndividuals(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of String, Integer, Integer?)) Implements Model.ISecurityDataService.GetClinicsAppointmentsCountByIndividuals
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsAppointmentsCountByIndividuals(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' Item1 is a list of Integer pairs and Item2 and Item3 are plain Doubles. Because these are
    ''' not nullable, this level has no missing values to represent.
    ''' </summary>
    Function GetClinicTotalCertificationsAverageLocalAgencyStateAgencyCertificationsByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As Tuple(Of List(Of Tuple(Of Integer, Integer)), Double, Double) Implements Model.ISecurityDataService.GetClinicTotalCertificationsAverageLocalAgencyStateAgencyCertificationsByReportingPeriod
        ' Same faulted check before the certification totals request.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The five reporting arguments go in the usual order, and the tuple comes back as the
        ' proxy built it.
        Return m_Svc.GetClinicTotalCertificationsAverageLocalAgencyStateAgencyCertificationsByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' Each tuple holds three plain Integers.
    ''' </summary>
    Function GetClinicsCertificationsByReportingPeriod(CurrentMonthToDate As Boolean, Year As Crossroads.Model.FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of Integer, Integer, Integer)) Implements Model.ISecurityDataService.GetClinicsCertificationsByReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicsCertificationsByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' Each pair's Decimal? can be Nothing independently of its Integer.
    ''' </summary>
    Function GetSpaceToCaseloadRatioByReportingPeriod(CurrentMonthToDate As Boolean, Year As FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of Tuple(Of Integer, Decimal?)) Implements Model.ISecurityDataService.GetSpaceToCaseloadRatioByReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetSpaceToCaseloadRatioByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' Returns a single FoodCostReport for one clinic, as given.
    ''' </summary>
    Function GetClinicFoodCostByReportingPeriod(CurrentMonthToDate As Boolean, Year As FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As FoodCostReport Implements Model.ISecurityDataService.GetClinicFoodCostByReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicFoodCostByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function
    ''' <summary>
    ''' Returns a List of FoodCostReport without a copy, under the same argument list as the
    ''' single-clinic variant.
    ''' </summary>
    Function GetLocalAgencyAllClinicsFoodCostByReportingPeriod(CurrentMonthToDate As Boolean, Year As FiscalYear, Month As Integer, ShowForAllMonths As Boolean, ModelClinicID As Integer) As List(Of FoodCostReport) Implements Model.ISecurityDataService.GetLocalAgencyAllClinicsFoodCostByReportingPeriod
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgencyAllClinicsFoodCostByReportingPeriod(CurrentMonthToDate, Year, Month, ShowForAllMonths, ModelClinicID)
    End Function

    ''' <summary>
    ''' Parameterless batch call: the caller blocks until the service finishes, and a timeout comes
    ''' back as an exception.
    ''' </summary>
    Function UpdateExpiredAppuserAccounts() As Boolean Implements Model.ISecurityDataService.UpdateExpiredAppuserAccounts
        ' Same recovery step before the account batch.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' No arguments. The Boolean reply is the only result.
        Return m_Svc.UpdateExpiredAppuserAccounts()
    End Function

    ''' <summary>
    ''' Also a parameterless batch call that blocks until the service replies.
    ''' </summary>
    Function UpdateStaffTrainingRecords() As Boolean Implements Model.ISecurityDataService.UpdateStaffTrainingRecords
        ' Same recovery step before the training batch.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' No arguments. The Boolean reply is returned as is.
        Return m_Svc.UpdateStaffTrainingRecords()
    End Function

    ''' <summary>
    ''' The List is returned as the proxy's instance, not copied.
    ''' </summary>
    Function GetAllAppPermissionsAccessLevelsForAppRole(RoleID As Integer) As System.Collections.Generic.List(Of Model.AppRoleAppPermissionAccessLevel) Implements Model.ISecurityDataService.GetAllAppPermissionsAccessLevelsForAppRole
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllAppPermissionsAccessLevelsForAppRole(RoleID)
    End Function

    ''' <summary>
    ''' RoleDetail and the permission list are serialized as given, and the Integer reply passes
    ''' through.
    ''' </summary>
    Function AddOrUpdateRoleDetails(RoleDetail As Model.AppRole, PermissionAndAccessLevelDetails As System.Collections.Generic.List(Of Model.AppRoleAppPermissionAccessLevel)) As Integer Implements Model.ISecurityDataService.AddOrUpdateRoleDetails
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.AddOrUpdateRoleDetails(RoleDetail, PermissionAndAccessLevelDetails)
    End Function

    ''' <summary>
    ''' Deletes by role ID and returns the service's Boolean.
    ''' </summary>
    Function DeleteAppRole(RoleID As Integer) As Boolean Implements Model.ISecurityDataService.DeleteAppRole
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.DeleteAppRole(RoleID)
    End Function

    ''' <summary>
    ''' Parameterless and written without parentheses. The List is returned without a copy.
    ''' </summary>
    Public Function GetAllAppPermissionsAndSystemTasks() As List(Of AppPermission) Implements Model.ISecurityDataService.GetAllAppPermissionsAndSystemTasks
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllAppPermissionsAndSystemTasks
    End Function

    ''' <summary>
    ''' Passes the role ID together with the name, as the other duplicate checks do.
    ''' </summary>
    Public Function IsRoleNameDuplicate(RoleID As Integer, RoleName As String) As Boolean Implements Model.ISecurityDataService.IsRoleNameDuplicate
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.IsRoleNameDuplicate(RoleID, RoleName)
    End Function

    ''' <summary>
    ''' The List of rooms is returned as the proxy's instance.
    ''' </summary>
    Function GetClinicRoomsByClinicID(clinicID As Integer) As System.Collections.Generic.List(Of Model.ClinicRoom) Implements Model.ISecurityDataService.GetClinicRoomsByClinicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicRoomsByClinicID(clinicID)
    End Function

    ''' <summary>
    ''' The two DateTime bounds are sent as given, and the wrapper does not check their order.
    ''' </summary>
    Function GetClinicRoomsByClinicIDWithDetails(clinicID As Integer, appointmentStart As DateTime, appointmentCutoff As DateTime) As System.Collections.Generic.List(Of ClinicRoom) Implements Model.ISecurityDataService.GetClinicRoomsByClinicIDWithDetails
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicRoomsByClinicIDWithDetails(clinicID, appointmentStart, appointmentCutoff)
    End Function

    ''' <summary>
    ''' Single room by ID, returned as is.
    ''' </summary>
    Function GetClinicRoombyID(clinicRoomId As Integer) As ClinicRoom Implements Model.ISecurityDataService.GetClinicRoombyID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicRoombyID(clinicRoomId)
    End Function

    ''' <summary>
    ''' appointmentDate is a plain Date, always sent with a value.
    ''' </summary>
    Function GetLocalAgencyFamilyWorkflowsByStateID(stateAgencyID As Integer, appointmentDate As Date) As List(Of LocalAgencyFamilyWorkflow) Implements ISecurityDataService.GetLocalAgencyFamilyWorkflowsByStateID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetLocalAgencyFamilyWorkflowsByStateID(stateAgencyID, appointmentDate)
    End Function

    ''' <summary>
    ''' Returns a single summary object for the clinic and date, unchanged.
    ''' </summary>
    Function GetClinicAppointmentSummaryByClinicID(clinicID As Integer, appointmentDate As Date) As ClinicAppointmentSummary Implements Model.ISecurityDataService.GetClinicAppointmentSummaryByClinicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicAppointmentSummaryByClinicID(clinicID, appointmentDate)
    End Function

    ''' <summary>
    ''' The dictionary is returned exactly as the proxy gives it, Nothing included, and is not
    ''' copied.
    ''' </summary>
    Function GetAppointmentTypeToNavPageByClinicID(clinicID As Integer) As Dictionary(Of Integer, List(Of Integer)) Implements ISecurityDataService.GetAppointmentTypeToNavPageByClinicID
        ' Same faulted check before the dictionary lookup.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' The caller receives the proxy's Dictionary itself, so changes to it affect that object
        ' directly.
        Return m_Svc.GetAppointmentTypeToNavPageByClinicID(clinicID)
    End Function

    ''' <summary>
    ''' The List of IDs is returned without a copy.
    ''' </summary>
    Function GetClinicRoomsWithNavigationLinksByClinicID(ClinicID As Integer) As List(Of Integer) Implements Model.ISecurityDataService.GetClinicRoomsWithNavigationLinksByClinicID
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetClinicRoomsWithNavigationLinksByClinicID(ClinicID)
    End Function

    ''' <summary>
    ''' The List reply is returned as the proxy's instance.
    ''' </summary>
    Function GetNavPagesByClinicRoom(clinicRoomID As Integer) As List(Of Model.NavPagesByClinicRoom) Implements Model.ISecurityDataService.GetNavPagesByClinicRoom
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetNavPagesByClinicRoom(clinicRoomID)
    End Function

    ''' <summary>
    ''' No result comes back. The pages are sent as given, and a failure shows up only as an
    ''' exception.
    ''' </summary>
    Sub SaveNavPagesByClinicRoom(clinicRoomID As Integer, pages As List(Of Model.NavPagesByClinicRoom)) Implements Model.ISecurityDataService.SaveNavPagesByClinicRoom
        ' Same rebuild check before the save.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' pages is the caller's List, sent without a copy or a Nothing check.
        m_Svc.SaveNavPagesByClinicRoom(clinicRoomID, pages)
    End Sub

    ''' <summary>
    ''' The List reply is returned as the proxy's instance.
    ''' </summary>
    Function GetNavPagesByAppointmentType(appointmentTypeID As Integer) As List(Of NavPagesByAppointmentType) Implements Model.ISecurityDataService.GetNavPagesByAppointmentType
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetNavPagesByAppointmentType(appointmentTypeID)
    End Function

    ''' <summary>
    ''' No result. Failures arrive only as exceptions.
    ''' </summary>
    Sub SaveAppointmentTypesByClinicRoom(appointmentTypeID As Integer, pages As List(Of NavPagesByAppointmentType)) Implements Model.ISecurityDataService.SaveAppointmentTypesByClinicRoom
        ' The same check runs before the save is sent.
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' pages is sent as the caller's List. Unlike the settings and color scheme members, no
        ' ToList runs on it.
        m_Svc.SaveAppointmentTypesByClinicRoom(appointmentTypeID, pages)
    End Sub

    ''' <summary>
    ''' Both lists are sent as given, and the List of IDs in the reply is returned without a copy.
    ''' </summary>
    Function SaveClinicRooms(rooms As List(Of ClinicRoom), deletedRoomIDs As List(Of Integer)) As List(Of Integer) Implements Model.ISecurityDataService.SaveClinicRooms
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.SaveClinicRooms(rooms, deletedRoomIDs)
    End Function

    ''' <summary>
    ''' Returns the proxy's List directly, unlike GetLocalAgenciesForUser, which copies.
    ''' </summary>
    Function GetAllLocalAgenciesbyState(stateAgencyid As Integer) As List(Of LocalAgency) Implements ISecurityDataService.GetAllLocalAgenciesbyState
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAllLocalAgenciesbyState(stateAgencyid)
    End Function

    ''' <summary>
    ''' Parameterless, and a single AppUserSetting comes back as the proxy gives it.
    ''' </summary>
    Function GetAppUserSettingsForLoggedInUser() As AppUserSetting Implements ISecurityDataService.GetAppUserSettingsForLoggedInUser
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetAppUserSettingsForLoggedInUser()
    End Function

    ''' <summary>
    ''' The IList argument is converted with ToList because the proxy call below needs a List.
    ''' </summary>
    Function AddOrUpdateAppUserSettings(Settings As IList(Of AppUserSetting)) As Boolean Implements ISecurityDataService.AddOrUpdateAppUserSettings
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Settings.ToList throws ArgumentNullException for a Nothing argument before any request
        ' is sent.
        Return m_Svc.AddOrUpdateAppUserSettings(Settings.ToList)
    End Function

    ''' <summary>
    ''' Same conversion as the add member, applied to the settings to remove.
    ''' </summary>
    Function RemoveAppUserSettings(Settings As IList(Of AppUserSetting)) As Boolean Implements ISecurityDataService.RemoveAppUserSettings
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Same conversion as AddOrUpdateAppUserSettings: a Nothing Settings throws before the
        ' call.
        Return m_Svc.RemoveAppUserSettings(Settings.ToList)
    End Function

    ''' <summary>
    ''' Parameterless. The reply is copied through ToList.
    ''' </summary>
    Function GetColorSchemes() As System.Collections.Generic.IList(Of Model.ctColorScheme) Implements Model.ISecurityDataService.GetColorSchemes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetColorSchemes().ToList
    End Function

    ''' <summary>
    ''' The IList of schemes is converted with ToList before the call.
    ''' </summary>
    Function AddOrUpdateColorScheme(Schemes As IList(Of ctColorScheme)) As Boolean Implements ISecurityDataService.AddOrUpdateColorScheme
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Schemes.ToList throws ArgumentNullException for Nothing before the service is called.
        Return m_Svc.AddOrUpdateColorScheme(Schemes.ToList)
    End Function

    ''' <summary>
    ''' The remove counterpart of AddOrUpdateColorScheme, with the same conversion.
    ''' </summary>
    Function RemoveColorSchemes(Schemes As IList(Of ctColorScheme)) As Boolean Implements ISecurityDataService.RemoveColorSchemes
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' A Nothing Schemes throws ArgumentNullException here, before the request.
        Return m_Svc.RemoveColorSchemes(Schemes.ToList)
    End Function

    ''' <summary>
    ''' Parameterless. The String reply is returned exactly as the proxy gives it.
    ''' </summary>
    Function GetDatabaseConnectionInfo() As String Implements Model.ISecurityDataService.GetDatabaseConnectionInfo
        If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetDatabaseConnectionInfo()
    End Function

End Class

End Namespace
