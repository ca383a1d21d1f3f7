Namespace Crossroads.Model

''' <summary>
''' What the application calls on the DocumentGenerationDataService; DocumentGenerationDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IDocumentGenerationDataService
    Function GeneratePDFFromWord(TemplateName As String, DataDictionary As Dictionary(Of String, String)) As Byte()
    Function GenerateTextFromWord(TemplateName As String, DataDictionary As Dictionary(Of String, String)) As String
    Function DownloadWordTemplate(TemplateName As String) As Byte()
    Function UploadWordTemplate(Data() As Byte, TemplateName As String) As Boolean
End Interface

End Namespace
