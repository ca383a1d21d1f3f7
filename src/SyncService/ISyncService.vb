' Declares the WCF service contract for a remote sync service, with each operation bound to a
' fixed SOAP action and reply action. Clinic-scoped calls take their clinic IDs as one
' comma-separated string.
Imports System.ServiceModel

Namespace SyncService

    ''' <summary>
    ''' ConfigurationName is the contract name that endpoint entries in the application's
    ''' configuration must use to bind to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")> _
    <ServiceContract(ConfigurationName:="SyncService.ISyncService")> _
    Public Interface ISyncService

        <OperationContract(Action:="http://tempuri.org/ISyncService/CanConnect", ReplyAction:="http://tempuri.org/ISyncService/CanConnectResponse")> _
        Function CanConnect() As Boolean

        <OperationContract(Action:="http://tempuri.org/ISyncService/CheckOut", ReplyAction:="http://tempuri.org/ISyncService/CheckOutResponse")> _
        Sub CheckOut(commaSeparatedListOfClinicIds As String, machineName As String, userID As String)

        <OperationContract(Action:="http://tempuri.org/ISyncService/CheckIn", ReplyAction:="http://tempuri.org/ISyncService/CheckInResponse")> _
        Sub CheckIn(commaSeparatedListOfClinicIds As String, machineName As String, userID As String)

        <OperationContract(Action:="http://tempuri.org/ISyncService/RefreshFilteredTables", ReplyAction:="http://tempuri.org/ISyncService/RefreshFilteredTablesResponse")> _
        Function RefreshFilteredTables(machineName As String, commaSeparatedListOfClinicIds As String) As Boolean

        <OperationContract(Action:="http://tempuri.org/ISyncService/DownloadFile", ReplyAction:="http://tempuri.org/ISyncService/DownloadFileResponse")> _
        Function DownloadFile(fileName As String) As Byte()

        <OperationContract(Action:="http://tempuri.org/ISyncService/UploadFile", ReplyAction:="http://tempuri.org/ISyncService/UploadFileResponse")> _
        Sub UploadFile(fileName As String, fileData As Byte())

        <OperationContract(Action:="http://tempuri.org/ISyncService/IdentifyFilesToBeUploaded", ReplyAction:="http://tempuri.org/ISyncService/IdentifyFilesToBeUploadedResponse")> _
        Function IdentifyFilesToBeUploaded(allFilesAvailable As List(Of String)) As List(Of String)

    End Interface

End Namespace
