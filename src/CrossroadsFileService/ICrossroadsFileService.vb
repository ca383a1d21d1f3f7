' Declares a WCF service contract with three request-reply operations that move file content and
' file descriptors between client and service. Each call is a synchronous SOAP exchange whose
' messages are matched by the Action and ReplyAction strings on the operation.
Option Strict On
Option Explicit On


Namespace CrossroadsFileService
    
    ''' <summary>
    ''' ConfigurationName is the contract name an endpoint in the application config must use for a
    ''' client channel to bind to this interface, so renaming it breaks that lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CrossroadsFileService.ICrossroadsFileService")>  _
    Public Interface ICrossroadsFileService
        
        ''' <summary>
        ''' Upload returns a ServerFileInfo, the same type that Download and Delete take as input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICrossroadsFileService/Upload", ReplyAction:="http://tempuri.org/ICrossroadsFileService/UploadResponse")>  _
        Function Upload(ByVal request As CrossroadsFileService.FileStreamInfo) As CrossroadsFileService.ServerFileInfo
        
        ''' <summary>
        ''' Changing an Action or ReplyAction string here without the same change on the service
        ''' side leaves the messages unmatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICrossroadsFileService/Download", ReplyAction:="http://tempuri.org/ICrossroadsFileService/DownloadResponse")>  _
        Function Download(ByVal request As CrossroadsFileService.ServerFileInfo) As CrossroadsFileService.DownloadDataInfo
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICrossroadsFileService/Delete", ReplyAction:="http://tempuri.org/ICrossroadsFileService/DeleteResponse")>  _
        Function Delete(ByVal request As CrossroadsFileService.ServerFileInfo) As CrossroadsFileService.FileOperationResult
        
    End Interface
    
End Namespace
