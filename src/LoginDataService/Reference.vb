' Gives callers a client for a remote login and user-data service. LoginDataServiceClient passes
' each call to the channel that ClientBase creates for the ILoginDataService contract, and the
' service does the actual work. Operations that take arguments by reference travel as paired
' request and response message classes. A convenience overload copies the caller's variables into
' a new request, sends it through the interface, and then writes each reply member back into those
' variables. Most other operations pass plain arguments and return the channel's result directly,
' and most of these also have a Task-returning form. LookupUser and SaveNewUser have no
' Task-returning form here.
Option Strict On
Option Explicit On

Imports Crossroads.Model
Imports System.Net
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace LoginDataService
    
    ''' <summary>
    ''' Wrapper name, wrapper namespace and IsWrapped must match the service's operation, or the
    ''' body will not bind. Return code, clinic status, security configuration and both
    ''' external-authentication fields are sent as well as returned, because the operation passes
    ''' them by reference.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticateUser", WrapperNamespace:="www.fns.pelrolia.gov/WIC/Crossroads", IsWrapped:=true)>  _
    Public Class AuthenticateUserRequest
        
        ''' <summary>
        ''' Order fixes the element sequence in the message body, so renumbering, reordering or
        ''' inserting a member changes the format both sides must agree on. With no Name given, the
        ''' field name is the element name, so renaming a field also changes what goes on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=0)>  _
        Public UserName As String
        
        ''' <summary>
        ''' Order 1 puts the password right after the user name. It travels as an ordinary string
        ''' member, so any protection in transit comes from the binding's security settings and not
        ''' from this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=1)>  _
        Public Password As String
        
        ''' <summary>
        ''' Sent even though the caller expects it back. The by-reference AuthenticateUser overload
        ''' fills it from the caller's current variable, so whatever that variable holds goes to the
        ''' service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=2)>  _
        Public ReturnCode As Crossroads.Model.AppUser.ReturnCode
        
        ''' <summary>
        ''' Like ReturnCode, this goes out with the request and is replaced later from
        ''' AuthenticateUserResponse.ClinicStatus.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=3)>  _
        Public ClinicStatus As Crossroads.Model.AssociatedLocationStatus
        
        ''' <summary>
        ''' A model object serialized inside this body element. Its own contract decides the inner
        ''' elements, so changes to that type change this message too.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=4)>  _
        Public SecurityConfiguration As Crossroads.Model.SecurityConfiguration
        
        ''' <summary>
        ''' An unset value goes out as the Boolean default False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=5)>  _
        Public IsExternallyAutheticated As Boolean
        
        ''' <summary>
        ''' Order 6 is the last request member. A new member must take a higher Order and be added
        ''' on the service side too, or the two sides stop matching.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=6)>  _
        Public ExternalAutheticationResponseMessage As String
        
        ''' <summary>
        ''' Leaves every member at its default (Nothing, False or zero) so they can be set one at a
        ''' time, which is how the by-reference AuthenticateUser overload fills the request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters appear in the same order as the Order values 0 to 6. A positional call
        ''' therefore lines up with the element sequence on the wire.
        ''' </summary>
        Public Sub New(ByVal UserName As String, ByVal Password As String, ByVal ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByVal ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByVal SecurityConfiguration As Crossroads.Model.SecurityConfiguration, ByVal IsExternallyAutheticated As Boolean, ByVal ExternalAutheticationResponseMessage As String)
            MyBase.New
            Me.UserName = UserName
            Me.Password = Password
            Me.ReturnCode = ReturnCode
            Me.ClinicStatus = ClinicStatus
            Me.SecurityConfiguration = SecurityConfiguration
            Me.IsExternallyAutheticated = IsExternallyAutheticated
            Me.ExternalAutheticationResponseMessage = ExternalAutheticationResponseMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Mirrors the request's by-reference members in the same relative order, with the operation's
    ''' own result first as AuthenticateUserResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticateUserResponse", WrapperNamespace:="www.fns.pelrolia.gov/WIC/Crossroads", IsWrapped:=true)>  _
    Public Class AuthenticateUserResponse
        
        ''' <summary>
        ''' The operation's own return value. The by-reference AuthenticateUser overload returns
        ''' this member as its result, after the other outputs have been written back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=0)>  _
        Public AuthenticateUserResult As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' The reply does not echo UserName or Password, so every shared member sits one Order
        ''' lower than in the request. For example, ReturnCode is Order 2 in AuthenticateUserRequest
        ''' and Order 1 here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=1)>  _
        Public ReturnCode As Crossroads.Model.AppUser.ReturnCode
        
        ''' <summary>
        ''' Copied back into the caller's ClinicStatus variable by the by-reference overload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=2)>  _
        Public ClinicStatus As Crossroads.Model.AssociatedLocationStatus
        
        ''' <summary>
        ''' Replaces the SecurityConfiguration object the caller passed in. The caller ends up
        ''' holding the deserialized reply object, not the one it sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=3)>  _
        Public SecurityConfiguration As Crossroads.Model.SecurityConfiguration
        
        ''' <summary>
        ''' Copied back to the caller even when the service leaves it at False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=4)>  _
        Public IsExternallyAutheticated As Boolean
        
        ''' <summary>
        ''' Order 5 closes the reply, matching ExternalAutheticationResponseMessage at Order 6 in
        ''' the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=5)>  _
        Public ExternalAutheticationResponseMessage As String
        
        ''' <summary>
        ''' Starts every member at its default, so an unset ReturnCode holds the enum's zero value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all six members in their Order sequence. The by-reference overload never calls
        ''' this; it only reads the members of the reply.
        ''' </summary>
        Public Sub New(ByVal AuthenticateUserResult As Crossroads.Model.AppUser, ByVal ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByVal ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByVal SecurityConfiguration As Crossroads.Model.SecurityConfiguration, ByVal IsExternallyAutheticated As Boolean, ByVal ExternalAutheticationResponseMessage As String)
            MyBase.New
            Me.AuthenticateUserResult = AuthenticateUserResult
            Me.ReturnCode = ReturnCode
            Me.ClinicStatus = ClinicStatus
            Me.SecurityConfiguration = SecurityConfiguration
            Me.IsExternallyAutheticated = IsExternallyAutheticated
            Me.ExternalAutheticationResponseMessage = ExternalAutheticationResponseMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' The four search strings are only sent. ReturnCode and SecurityConfiguration go out and come
    ''' back in LookupUserResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LookupUser", WrapperNamespace:="www.fns.pelrolia.gov/WIC/Crossroads", IsWrapped:=true)>  _
    Public Class LookupUserRequest
        
        ''' <summary>
        ''' Declared as a String, not System.Guid, so this side does no format check; the service
        ''' receives the text as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=0)>  _
        Public GUID As String
        
        ''' <summary>
        ''' Email, first name and last name go out with GUID as four independent strings. Any of
        ''' them may be Nothing, and how the service combines them is decided remotely.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=1)>  _
        Public EmailAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=2)>  _
        Public FirstName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=3)>  _
        Public LastName As String
        
        ''' <summary>
        ''' Order 4 places the first by-reference member after the four search strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=4)>  _
        Public ReturnCode As Crossroads.Model.AppUser.ReturnCode
        
        ''' <summary>
        ''' Sent and then replaced from LookupUserResponse.SecurityConfiguration by the by-reference
        ''' LookupUser overload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=5)>  _
        Public SecurityConfiguration As Crossroads.Model.SecurityConfiguration
        
        ''' <summary>
        ''' Lets LookupUser build the request member by member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order follows the element Order 0 to 5.
        ''' </summary>
        Public Sub New(ByVal GUID As String, ByVal EmailAddress As String, ByVal FirstName As String, ByVal LastName As String, ByVal ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByVal SecurityConfiguration As Crossroads.Model.SecurityConfiguration)
            MyBase.New
            Me.GUID = GUID
            Me.EmailAddress = EmailAddress
            Me.FirstName = FirstName
            Me.LastName = LastName
            Me.ReturnCode = ReturnCode
            Me.SecurityConfiguration = SecurityConfiguration
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the looked-up AppUser first, then the two by-reference members in the same relative
    ''' order as in the request, at Order 1 and 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LookupUserResponse", WrapperNamespace:="www.fns.pelrolia.gov/WIC/Crossroads", IsWrapped:=true)>  _
    Public Class LookupUserResponse
        
        ''' <summary>
        ''' Returned by the by-reference LookupUser overload as its function result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=0)>  _
        Public LookupUserResult As Crossroads.Model.AppUser
        
        ''' <summary>
        ''' Overwrites the caller's ReturnCode variable after each LookupUser call that returns
        ''' normally.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=1)>  _
        Public ReturnCode As Crossroads.Model.AppUser.ReturnCode
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=2)>  _
        Public SecurityConfiguration As Crossroads.Model.SecurityConfiguration
        
        ''' <summary>
        ''' Default members until the reply is read into them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the three reply members in their Order sequence.
        ''' </summary>
        Public Sub New(ByVal LookupUserResult As Crossroads.Model.AppUser, ByVal ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByVal SecurityConfiguration As Crossroads.Model.SecurityConfiguration)
            MyBase.New
            Me.LookupUserResult = LookupUserResult
            Me.ReturnCode = ReturnCode
            Me.SecurityConfiguration = SecurityConfiguration
        End Sub
    End Class
    
    ''' <summary>
    ''' AppUserTypeID is sent together with the user name and is read back from the reply whatever
    ''' the Boolean result is.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAppUserTypeByUserName", WrapperNamespace:="www.fns.pelrolia.gov/WIC/Crossroads", IsWrapped:=true)>  _
    Public Class GetAppUserTypeByUserNameRequest
        
        ''' <summary>
        ''' The user name is the only search key sent for this operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=0)>  _
        Public UserName As String
        
        ''' <summary>
        ''' An Integer that defaults to zero, so a caller that never set its variable sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=1)>  _
        Public AppUserTypeID As Integer
        
        ''' <summary>
        ''' Used by the by-reference GetAppUserTypeByUserName overload, which then sets both
        ''' members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both request members in Order sequence.
        ''' </summary>
        Public Sub New(ByVal UserName As String, ByVal AppUserTypeID As Integer)
            MyBase.New
            Me.UserName = UserName
            Me.AppUserTypeID = AppUserTypeID
        End Sub
    End Class
    
    ''' <summary>
    ''' The Boolean result comes first at Order 0, followed by the returned AppUserTypeID at Order
    ''' 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAppUserTypeByUserNameResponse", WrapperNamespace:="www.fns.pelrolia.gov/WIC/Crossroads", IsWrapped:=true)>  _
    Public Class GetAppUserTypeByUserNameResponse
        
        ''' <summary>
        ''' This Boolean is the only success signal in the reply. AppUserTypeID is present whatever
        ''' this value is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=0)>  _
        Public GetAppUserTypeByUserNameResult As Boolean
        
        ''' <summary>
        ''' Read back into the caller's variable in every case by the by-reference overload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", Order:=1)>  _
        Public AppUserTypeID As Integer
        
        ''' <summary>
        ''' Leaves the result False and the ID zero until the members are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result and the ID in Order sequence.
        ''' </summary>
        Public Sub New(ByVal GetAppUserTypeByUserNameResult As Boolean, ByVal AppUserTypeID As Integer)
            MyBase.New
            Me.GetAppUserTypeByUserNameResult = GetAppUserTypeByUserNameResult
            Me.AppUserTypeID = AppUserTypeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Each synchronous call blocks on a remote round trip until the reply arrives or the binding's
    ''' send timeout expires. A communication failure or timeout faults the channel, after which
    ''' this client cannot be reused and must be aborted and replaced. The Task-returning members do
    ''' not block the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoginDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of LoginDataService.ILoginDataService)
        Implements LoginDataService.ILoginDataService
        
        ''' <summary>
        ''' Needs exactly one client endpoint for this contract in configuration; with none or
        ''' several, construction fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks the client endpoint entry by its configuration name. If no entry with that
            ' name exists for this contract, construction fails.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the one in the named endpoint entry, while that entry's
        ''' binding and behaviors still apply.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the overload above, but takes an EndpointAddress, which can carry identity
            ' and headers as well as the URI.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses no configuration at all, so the binding and address given here must match what the
        ''' service exposes.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function GetUserByUserName(ByVal UserName As String) As Crossroads.Model.AppUser Implements LoginDataService.ILoginDataService.GetUserByUserName
            ' MyBase.Channel is the single channel this client uses for the contract. The first
            ' call through it opens the client if Open was not called first.
            Return MyBase.Channel.GetUserByUserName(UserName)
        End Function
        
        Public Function GetUserByUserNameAsync(ByVal UserName As String) As System.Threading.Tasks.Task(Of Crossroads.Model.AppUser) Implements LoginDataService.ILoginDataService.GetUserByUserNameAsync
            ' The returned Task completes when the reply arrives. Faults and timeouts surface as
            ' exceptions when the Task is awaited, not at this call.
            Return MyBase.Channel.GetUserByUserNameAsync(UserName)
        End Function
        
        ''' <summary>
        ''' The request-object form is hidden from the default member listing; the by-reference
        ''' overload below wraps it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Overloads Public Function AuthenticateUser(ByVal request As LoginDataService.AuthenticateUserRequest) As LoginDataService.AuthenticateUserResponse Implements LoginDataService.ILoginDataService.AuthenticateUser
            ' Returns the whole response object, so a caller can read every output without
            ' by-reference variables.
            Return MyBase.Channel.AuthenticateUser(request)
        End Function
        
        ''' <summary>
        ''' Copies the by-reference arguments into the request, because the service receives them as
        ''' well, then copies each reply member back. Outputs are assigned only after the call
        ''' returns, so if it throws, the caller's variables keep their input values. The returned
        ''' AppUser is the AuthenticateUserResult member of the reply.
        ''' </summary>
        Overloads Public Function AuthenticateUser(ByVal UserName As String, ByVal Password As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef ClinicStatus As Crossroads.Model.AssociatedLocationStatus, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration, ByRef IsExternallyAutheticated As Boolean, ByRef ExternalAutheticationResponseMessage As String) As Crossroads.Model.AppUser
            ' A new request is built on every call, so nothing from an earlier call is carried
            ' over.
            Dim inValue As LoginDataService.AuthenticateUserRequest = New LoginDataService.AuthenticateUserRequest()
            inValue.UserName = UserName
            inValue.Password = Password
            ' The caller's current values are sent as well as overwritten later. Uninitialized
            ' variables go out as defaults, for example a ReturnCode of zero.
            inValue.ReturnCode = ReturnCode
            inValue.ClinicStatus = ClinicStatus
            inValue.SecurityConfiguration = SecurityConfiguration
            inValue.IsExternallyAutheticated = IsExternallyAutheticated
            inValue.ExternalAutheticationResponseMessage = ExternalAutheticationResponseMessage
            ' Going through the interface reaches the request-object implementation, which
            ' forwards to the channel.
            Dim retVal As LoginDataService.AuthenticateUserResponse = CType(Me,LoginDataService.ILoginDataService).AuthenticateUser(inValue)
            ' Every output is overwritten from the reply, including any the service left at
            ' default values.
            ReturnCode = retVal.ReturnCode
            ClinicStatus = retVal.ClinicStatus
            SecurityConfiguration = retVal.SecurityConfiguration
            IsExternallyAutheticated = retVal.IsExternallyAutheticated
            ExternalAutheticationResponseMessage = retVal.ExternalAutheticationResponseMessage
            Return retVal.AuthenticateUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Overloads Public Function LookupUser(ByVal request As LoginDataService.LookupUserRequest) As LoginDataService.LookupUserResponse Implements LoginDataService.ILoginDataService.LookupUser
            ' Passes the whole request object straight to the channel and returns the reply object
            ' unchanged.
            Return MyBase.Channel.LookupUser(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as AuthenticateUser: all values go out in one request, and only ReturnCode
        ''' and SecurityConfiguration are written back to the caller.
        ''' </summary>
        Overloads Public Function LookupUser(ByVal GUID As String, ByVal EmailAddress As String, ByVal FirstName As String, ByVal LastName As String, ByRef ReturnCode As Crossroads.Model.AppUser.ReturnCode, ByRef SecurityConfiguration As Crossroads.Model.SecurityConfiguration) As Crossroads.Model.AppUser
            ' A fresh request holds only the values copied in below.
            Dim inValue As LoginDataService.LookupUserRequest = New LoginDataService.LookupUserRequest()
            inValue.GUID = GUID
            inValue.EmailAddress = EmailAddress
            inValue.FirstName = FirstName
            inValue.LastName = LastName
            ' ReturnCode and SecurityConfiguration go out with their current values because the
            ' service receives them by reference.
            inValue.ReturnCode = ReturnCode
            inValue.SecurityConfiguration = SecurityConfiguration
            ' The cast selects the interface's request-object LookupUser, the single-argument
            ' implementation above, rather than this overload.
            Dim retVal As LoginDataService.LookupUserResponse = CType(Me,LoginDataService.ILoginDataService).LookupUser(inValue)
            ' Outputs are assigned only after the reply arrives. If the call throws, both caller
            ' variables keep the values they held before the call.
            ReturnCode = retVal.ReturnCode
            SecurityConfiguration = retVal.SecurityConfiguration
            Return retVal.LookupUserResult
        End Function
        
        ''' <summary>
        ''' Both objects go out in one call. The Boolean reply is the only status returned, so a
        ''' False result carries no reason.
        ''' </summary>
        Public Function SaveNewUser(ByVal NewUser As Crossroads.Model.AppUser, ByVal NewPerson As Crossroads.Model.Person) As Boolean Implements LoginDataService.ILoginDataService.SaveNewUser
            ' The AppUser and Person go together in one call, so the service receives both or the
            ' call fails as a whole.
            Return MyBase.Channel.SaveNewUser(NewUser, NewPerson)
        End Function
        
        ''' <summary>
        ''' This member has no by-reference form; the outputs are read from the response object once
        ''' the task completes.
        ''' </summary>
        Public Function AuthenticateUserAsync(ByVal request As LoginDataService.AuthenticateUserRequest) As System.Threading.Tasks.Task(Of LoginDataService.AuthenticateUserResponse) Implements LoginDataService.ILoginDataService.AuthenticateUserAsync
            Return MyBase.Channel.AuthenticateUserAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Overloads Public Function GetAppUserTypeByUserName(ByVal request As LoginDataService.GetAppUserTypeByUserNameRequest) As LoginDataService.GetAppUserTypeByUserNameResponse Implements LoginDataService.ILoginDataService.GetAppUserTypeByUserName
            ' Returns the raw reply, in which AppUserTypeID and the Boolean result are separate
            ' members.
            Return MyBase.Channel.GetAppUserTypeByUserName(request)
        End Function
        
        ''' <summary>
        ''' When the result is False, AppUserTypeID is still replaced with the value from the reply
        ''' rather than kept.
        ''' </summary>
        Overloads Public Function GetAppUserTypeByUserName(ByVal UserName As String, ByRef AppUserTypeID As Integer) As Boolean
            ' A fresh request per call, filled from the two arguments.
            Dim inValue As LoginDataService.GetAppUserTypeByUserNameRequest = New LoginDataService.GetAppUserTypeByUserNameRequest()
            inValue.UserName = UserName
            ' The caller's current ID is sent even though the call is a lookup by user name.
            inValue.AppUserTypeID = AppUserTypeID
            Dim retVal As LoginDataService.GetAppUserTypeByUserNameResponse = CType(Me,LoginDataService.ILoginDataService).GetAppUserTypeByUserName(inValue)
            ' If the interface call throws, this line never runs and the caller's variable keeps
            ' its input value.
            AppUserTypeID = retVal.AppUserTypeID
            Return retVal.GetAppUserTypeByUserNameResult
        End Function
        
        Public Function GetAppUserTypeByUserNameAsync(ByVal request As LoginDataService.GetAppUserTypeByUserNameRequest) As System.Threading.Tasks.Task(Of LoginDataService.GetAppUserTypeByUserNameResponse) Implements LoginDataService.ILoginDataService.GetAppUserTypeByUserNameAsync
            ' The Task's result is the full response object. The caller reads both the Boolean and
            ' AppUserTypeID from it after completion.
            Return MyBase.Channel.GetAppUserTypeByUserNameAsync(request)
        End Function
        
        Public Function GetSecurityConfiguration(ByVal UserTypeID As Integer) As Crossroads.Model.SecurityConfiguration Implements LoginDataService.ILoginDataService.GetSecurityConfiguration
            ' Returns whatever SecurityConfiguration the service builds for the given user type
            ' ID. No result is cached, so each call is a round trip.
            Return MyBase.Channel.GetSecurityConfiguration(UserTypeID)
        End Function
        
        Public Function GetSecurityConfigurationAsync(ByVal UserTypeID As Integer) As System.Threading.Tasks.Task(Of Crossroads.Model.SecurityConfiguration) Implements LoginDataService.ILoginDataService.GetSecurityConfigurationAsync
            ' The Task-returning form of GetSecurityConfiguration, completing with the
            ' deserialized object.
            Return MyBase.Channel.GetSecurityConfigurationAsync(UserTypeID)
        End Function
        
        Public Function GetAssociatedUserLocationStatus(ByVal UserID As Integer) As Crossroads.Model.AssociatedLocationStatus Implements LoginDataService.ILoginDataService.GetAssociatedUserLocationStatus
            ' Takes only the user ID. The status value comes entirely from the service.
            Return MyBase.Channel.GetAssociatedUserLocationStatus(UserID)
        End Function
        
        Public Function GetAssociatedUserLocationStatusAsync(ByVal UserID As Integer) As System.Threading.Tasks.Task(Of Crossroads.Model.AssociatedLocationStatus) Implements LoginDataService.ILoginDataService.GetAssociatedUserLocationStatusAsync
            ' Completes with the same status type that AuthenticateUser reports through
            ' ClinicStatus.
            Return MyBase.Channel.GetAssociatedUserLocationStatusAsync(UserID)
        End Function
        
        Public Function AddOrUpdateLoginHistory(ByVal UserLoginHistory As Crossroads.Model.LoginHistory) As Boolean Implements LoginDataService.ILoginDataService.AddOrUpdateLoginHistory
            ' The whole LoginHistory object is sent, and the single Boolean in the reply is the
            ' only outcome reported back.
            Return MyBase.Channel.AddOrUpdateLoginHistory(UserLoginHistory)
        End Function
        
        Public Function AddOrUpdateLoginHistoryAsync(ByVal UserLoginHistory As Crossroads.Model.LoginHistory) As System.Threading.Tasks.Task(Of Boolean) Implements LoginDataService.ILoginDataService.AddOrUpdateLoginHistoryAsync
            ' The Task completes with the service's Boolean result once the reply arrives.
            Return MyBase.Channel.AddOrUpdateLoginHistoryAsync(UserLoginHistory)
        End Function
        
        Public Function UpdateAppUserLoginHistory(ByVal UserID As Integer, ByVal NavPageID As Integer, ByVal IsSuccessFul As Boolean) As Boolean Implements LoginDataService.ILoginDataService.UpdateAppUserLoginHistory
            ' The three values are sent as separate parameters, not wrapped in a history object,
            ' and the reply is just a Boolean.
            Return MyBase.Channel.UpdateAppUserLoginHistory(UserID, NavPageID, IsSuccessFul)
        End Function
        
        Public Function UpdateAppUserLoginHistoryAsync(ByVal UserID As Integer, ByVal NavPageID As Integer, ByVal IsSuccessFul As Boolean) As System.Threading.Tasks.Task(Of Boolean) Implements LoginDataService.ILoginDataService.UpdateAppUserLoginHistoryAsync
            ' Sends the same three values as UpdateAppUserLoginHistory without blocking the
            ' caller.
            Return MyBase.Channel.UpdateAppUserLoginHistoryAsync(UserID, NavPageID, IsSuccessFul)
        End Function
        
        Public Function GetLoginHistory(ByVal UserID As Integer, ByVal IsSuccessful As Boolean) As Crossroads.Model.LoginHistory Implements LoginDataService.ILoginDataService.GetLoginHistory
            ' The IsSuccessful flag is sent with the user ID, and the single LoginHistory returned
            ' is whatever the service selects for that pair.
            Return MyBase.Channel.GetLoginHistory(UserID, IsSuccessful)
        End Function
        
        Public Function GetLoginHistoryAsync(ByVal UserID As Integer, ByVal IsSuccessful As Boolean) As System.Threading.Tasks.Task(Of Crossroads.Model.LoginHistory) Implements LoginDataService.ILoginDataService.GetLoginHistoryAsync
            ' Completes with the same LoginHistory the synchronous form would return.
            Return MyBase.Channel.GetLoginHistoryAsync(UserID, IsSuccessful)
        End Function
        
        ''' <summary>
        ''' The address is the one in the service's reply, not one worked out on this machine.
        ''' </summary>
        Public Function GetIPAddress() As System.Net.IPAddress Implements LoginDataService.ILoginDataService.GetIPAddress
            Return MyBase.Channel.GetIPAddress
        End Function
        
        Public Function GetIPAddressAsync() As System.Threading.Tasks.Task(Of System.Net.IPAddress) Implements LoginDataService.ILoginDataService.GetIPAddressAsync
            ' The Task-returning form of GetIPAddress; the address still comes from the service's
            ' reply.
            Return MyBase.Channel.GetIPAddressAsync
        End Function
        
        Public Function GetNavPageByView(ByVal ViewName As String) As Crossroads.Model.NavPage Implements LoginDataService.ILoginDataService.GetNavPageByView
            ' The view name goes to the service as given, and the returned NavPage is built
            ' remotely.
            Return MyBase.Channel.GetNavPageByView(ViewName)
        End Function
        
        Public Function GetNavPageByViewAsync(ByVal ViewName As String) As System.Threading.Tasks.Task(Of Crossroads.Model.NavPage) Implements LoginDataService.ILoginDataService.GetNavPageByViewAsync
            ' Completes with the NavPage for the given view name.
            Return MyBase.Channel.GetNavPageByViewAsync(ViewName)
        End Function
        
        Public Function IsDisconnectedHub() As Boolean Implements LoginDataService.ILoginDataService.IsDisconnectedHub
            ' Takes no arguments; the Boolean reflects the service side, not this machine.
            Return MyBase.Channel.IsDisconnectedHub
        End Function
        
        Public Function IsDisconnectedHubAsync() As System.Threading.Tasks.Task(Of Boolean) Implements LoginDataService.ILoginDataService.IsDisconnectedHubAsync
            ' The Task-returning form of IsDisconnectedHub.
            Return MyBase.Channel.IsDisconnectedHubAsync
        End Function
        
        ''' <summary>
        ''' Returned as a single string; this proxy does not interpret anything inside it.
        ''' </summary>
        Public Function GetSystemConfiguration() As String Implements LoginDataService.ILoginDataService.GetSystemConfiguration
            Return MyBase.Channel.GetSystemConfiguration
        End Function
        
        Public Function GetSystemConfigurationAsync() As System.Threading.Tasks.Task(Of String) Implements LoginDataService.ILoginDataService.GetSystemConfigurationAsync
            ' Completes with the same uninterpreted string as GetSystemConfiguration.
            Return MyBase.Channel.GetSystemConfigurationAsync
        End Function
        
        Public Function IsForcePaymentsMultipleChecks() As Boolean Implements LoginDataService.ILoginDataService.IsForcePaymentsMultipleChecks
            ' A parameterless flag query answered by the service on each call.
            Return MyBase.Channel.IsForcePaymentsMultipleChecks
        End Function
        
        Public Function IsForcePaymentsMultipleChecksAsync() As System.Threading.Tasks.Task(Of Boolean) Implements LoginDataService.ILoginDataService.IsForcePaymentsMultipleChecksAsync
            ' The Task-returning form of IsForcePaymentsMultipleChecks.
            Return MyBase.Channel.IsForcePaymentsMultipleChecksAsync
        End Function
        
        Public Function GetServerName() As String Implements LoginDataService.ILoginDataService.GetServerName
            ' The name comes from the service's reply, so it describes the remote side rather than
            ' the local machine.
            Return MyBase.Channel.GetServerName
        End Function
        
        Public Function GetServerNameAsync() As System.Threading.Tasks.Task(Of String) Implements LoginDataService.ILoginDataService.GetServerNameAsync
            ' Completes with the server name string from the reply.
            Return MyBase.Channel.GetServerNameAsync
        End Function
        
        Public Function GetClientType(ByVal machineName As String) As Crossroads.Model.ClientTypeEnum Implements LoginDataService.ILoginDataService.GetClientType
            ' The machine name is sent as given, and the service alone decides which
            ' ClientTypeEnum value to return for it.
            Return MyBase.Channel.GetClientType(machineName)
        End Function
        
        Public Function GetClientTypeAsync(ByVal machineName As String) As System.Threading.Tasks.Task(Of Crossroads.Model.ClientTypeEnum) Implements LoginDataService.ILoginDataService.GetClientTypeAsync
            ' The Task-returning form of GetClientType for the same machine name.
            Return MyBase.Channel.GetClientTypeAsync(machineName)
        End Function
        
        ''' <summary>
        ''' Comes from the service's clock, so it can differ from local Date.Now by the clock skew
        ''' between machines plus the call's latency.
        ''' </summary>
        Public Function GetServerTime() As Date Implements LoginDataService.ILoginDataService.GetServerTime
            Return MyBase.Channel.GetServerTime
        End Function
        
        Public Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date) Implements LoginDataService.ILoginDataService.GetServerTimeAsync
            ' Completes with the service's Date. It carries the same skew and latency as the
            ' synchronous call, plus any delay before the Task is awaited.
            Return MyBase.Channel.GetServerTimeAsync
        End Function
        
        Public Function GetServerID() As Integer Implements LoginDataService.ILoginDataService.GetServerID
            ' A parameterless query whose Integer value comes only from the service.
            Return MyBase.Channel.GetServerID
        End Function
        
        Public Function GetServerIDAsync() As System.Threading.Tasks.Task(Of Integer) Implements LoginDataService.ILoginDataService.GetServerIDAsync
            ' The Task-returning form of GetServerID, completing with the Integer from the reply.
            Return MyBase.Channel.GetServerIDAsync
        End Function
    End Class
End Namespace
