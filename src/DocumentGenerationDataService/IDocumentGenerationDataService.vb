' Declares a WCF service contract for Word templates addressed by name. Two operations fill a
' named template from a string-to-string dictionary and return either PDF bytes or text. Two
' others move raw template bytes to and from the service. Every call blocks for a SOAP reply
' matched by its Action and ReplyAction strings.
Option Strict On
Option Explicit On


Namespace DocumentGenerationDataService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.usda.gov/WIC/Crossroads", ConfigurationName:="DocumentGenerationDataService.IDocumentGenerationDataService")>  _
    Public Interface IDocumentGenerationDataService
        
        ''' <summary>
        ''' The Byte() result is base64-encoded in the SOAP body under the default text encoding, so
        ''' large PDFs enlarge the message and are bounded by the binding's size quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDocumentGenerationDataService/GeneratePDFFromWo"& _ 
            "rd", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDocumentGenerationDataService/GeneratePDFFromWo"& _ 
            "rdResponse")>  _
        Function GeneratePDFFromWord(ByVal TemplateName As String, ByVal DataDictionary As System.Collections.Generic.Dictionary(Of String, String)) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDocumentGenerationDataService/GenerateTextFromWo"& _ 
            "rd", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDocumentGenerationDataService/GenerateTextFromWo"& _ 
            "rdResponse")>  _
        Function GenerateTextFromWord(ByVal TemplateName As String, ByVal DataDictionary As System.Collections.Generic.Dictionary(Of String, String)) As String
        
        ''' <summary>
        ''' Uses the same TemplateName key as UploadWordTemplate, so a template can be read, edited
        ''' and written back by name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDocumentGenerationDataService/DownloadWordTempl"& _ 
            "ate", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDocumentGenerationDataService/DownloadWordTempl"& _ 
            "ateResponse")>  _
        Function DownloadWordTemplate(ByVal TemplateName As String) As Byte()
        
        ''' <summary>
        ''' Data comes before TemplateName here, unlike the other operations where the name is
        ''' first, and callers must keep that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.usda.gov/WIC/Crossroads/IDocumentGenerationDataService/UploadWordTemplat"& _ 
            "e", ReplyAction:="www.fns.usda.gov/WIC/Crossroads/IDocumentGenerationDataService/UploadWordTemplat"& _ 
            "eResponse")>  _
        Function UploadWordTemplate(ByVal Data() As Byte, ByVal TemplateName As String) As Boolean
        
    End Interface
    
End Namespace
