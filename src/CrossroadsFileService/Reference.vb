' Client-side WCF proxies for two remote services: a file service that uploads a stream and
' returns a server-side file descriptor, downloads a file as bytes, and deletes it, and a
' data-sync service that checks clinics out to a machine and back in. Each proxy method passes its
' arguments unchanged to the matching call on ClientBase's Channel, so every fault or service
' error reaches the caller as an exception thrown by that channel. The message contract classes
' decide which values travel as SOAP headers and which form the body. A constructor picks the
' endpoint first, and calls go through the channel after that.
Option Strict On
Option Explicit On


Namespace CrossroadsFileService

    ''' <summary>
    ''' Upload request. Its metadata travels in headers so that the stream is the only body member,
    ''' which WCF requires for a streamed body. IsWrapped encloses the body in a FileStreamInfo
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FileStreamInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class FileStreamInfo

        ''' <summary>
        ''' Sent as a SOAP header, so it stays outside the streamed body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")> _
        Public FileExtension As String

        ''' <summary>
        ''' Also a header, for the same reason as FileExtension.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")> _
        Public RootDirectoryName As String

        ''' <summary>
        ''' The sole body member. The caller supplies this stream and remains its owner.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public Stream As System.IO.Stream

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the three references only. Nothing is read from the stream here.
        ''' </summary>
        Public Sub New(ByVal FileExtension As String, ByVal RootDirectoryName As String, ByVal Stream As System.IO.Stream)
            MyBase.New
            Me.FileExtension = FileExtension
            Me.RootDirectoryName = RootDirectoryName
            Me.Stream = Stream
        End Sub
    End Class

    ''' <summary>
    ''' Download reply. Unlike the upload, the file arrives as a byte array in the body, so its
    ''' whole content is held in memory at once.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadDataInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class DownloadDataInfo

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")> _
        Public FileExtension As String

        ''' <summary>
        ''' The full file content. A large file means an equally large message and array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
        Public Data() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal FileExtension As String, ByVal Data() As Byte)
            MyBase.New
            Me.FileExtension = FileExtension
            Me.Data = Data
        End Sub
    End Class

    ''' <summary>
    ''' ClientBase opens the underlying channel on first use. After a fault the instance cannot be
    ''' reused and should be aborted, not closed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class CrossroadsFileServiceClient
        Inherits System.ServiceModel.ClientBase(Of ICrossroadsFileService)
        Implements ICrossroadsFileService

        ''' <summary>
        ''' Takes the endpoint for this contract from application configuration. It throws if the
        ''' configuration holds no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configuration but replaces its address with this one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely in code, with no configuration entry.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Returns a ServerFileInfo, the same type that Download and Delete take as their request,
        ''' so an upload's result can be passed straight to either.
        ''' </summary>
        Public Function Upload(ByVal request As CrossroadsFileService.FileStreamInfo) As ServerFileInfo Implements ICrossroadsFileService.Upload
            Return MyBase.Channel.Upload(request)
        End Function

        Public Function Download(ByVal request As ServerFileInfo) As CrossroadsFileService.DownloadDataInfo Implements ICrossroadsFileService.Download
            Return MyBase.Channel.Download(request)
        End Function

        ''' <summary>
        ''' The outcome comes back as a FileOperationResult rather than a Boolean.
        ''' </summary>
        Public Function Delete(ByVal request As ServerFileInfo) As FileOperationResult Implements ICrossroadsFileService.Delete
            Return MyBase.Channel.Delete(request)
        End Function
    End Class
End Namespace

Namespace DataSyncDataService

    ''' <summary>
    ''' Same construction and lifetime rules as the file client, but bound to the data-sync
    ''' contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class DataSyncDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of IDataSyncDataService)
        Implements IDataSyncDataService

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Plain parameters rather than message contracts, so WCF wraps them in its default request
        ''' element.
        ''' </summary>
        Public Function GetCheckOutInfo(ByVal ClinicID As Integer) As DataSyncCheckOutInfo Implements IDataSyncDataService.GetCheckOutInfo
            Return MyBase.Channel.GetCheckOutInfo(ClinicID)
        End Function

        ''' <summary>
        ''' Sends the machine, the user and the clinic IDs in one call. As a Sub it returns nothing,
        ''' so failure shows only as an exception.
        ''' </summary>
        Public Sub CheckOutClinics(ByVal MachineName As String, ByVal AppUserID As Integer, ByVal ClinicIDs As System.Collections.Generic.List(Of Integer)) Implements IDataSyncDataService.CheckOutClinics
            MyBase.Channel.CheckOutClinics(MachineName, AppUserID, ClinicIDs)
        End Sub

        ''' <summary>
        ''' Same argument shape as CheckOutClinics, under n_-prefixed names.
        ''' </summary>
        Public Sub CheckInClinic(ByVal n_MachineName As String, ByVal n_AppUserID As Integer, ByVal n_ClinicIDs As System.Collections.Generic.List(Of Integer)) Implements IDataSyncDataService.CheckInClinic
            MyBase.Channel.CheckInClinic(n_MachineName, n_AppUserID, n_ClinicIDs)
        End Sub

        ''' <summary>
        ''' Takes no input, so a call exercises the connection and the service's own reply and
        ''' nothing else.
        ''' </summary>
        Public Function CanConnect() As String Implements IDataSyncDataService.CanConnect
            Return MyBase.Channel.CanConnect
        End Function

        Public Function GetLocalAgencyIDOfClinic(ByVal ClinicID As Integer) As Integer Implements IDataSyncDataService.GetLocalAgencyIDOfClinic
            Return MyBase.Channel.GetLocalAgencyIDOfClinic(ClinicID)
        End Function

        Public Function GetAllCheckOuts(ByVal machineName As String) As System.Collections.Generic.List(Of Crossroads.Model.Checkout) Implements IDataSyncDataService.GetAllCheckOuts
            Return MyBase.Channel.GetAllCheckOuts(machineName)
        End Function

        ''' <summary>
        ''' Sends a list of Checkout records and reports the outcome as a Boolean.
        ''' </summary>
        Public Function ForceCheckIn(ByVal checouts As System.Collections.Generic.List(Of Crossroads.Model.Checkout)) As Boolean Implements IDataSyncDataService.ForceCheckIn
            Return MyBase.Channel.ForceCheckIn(checouts)
        End Function

        Public Function CheckIfMachineWasForceCheckedIn(ByVal machineName As String) As Boolean Implements IDataSyncDataService.CheckIfMachineWasForceCheckedIn
            Return MyBase.Channel.CheckIfMachineWasForceCheckedIn(machineName)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns a dictionary of integers keyed by string.
        ''' </summary>
        Public Function GetAllTableMaxRowSize() As System.Collections.Generic.Dictionary(Of String, Integer) Implements IDataSyncDataService.GetAllTableMaxRowSize
            Return MyBase.Channel.GetAllTableMaxRowSize
        End Function

        Public Function GetCheckoutableClinics(ByVal userID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Clinic) Implements IDataSyncDataService.GetCheckoutableClinics
            Return MyBase.Channel.GetCheckoutableClinics(userID)
        End Function
    End Class
End Namespace
