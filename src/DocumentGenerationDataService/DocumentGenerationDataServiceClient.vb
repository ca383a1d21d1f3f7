' Client proxy for a document-generation service. It fills a named Word template from a
' string-to-string dictionary and returns the result as PDF bytes or as text, and it also
' downloads and uploads templates as raw bytes. Each method forwards its arguments unchanged
' through ClientBase's Channel after a constructor has chosen the endpoint.
Option Strict On
Option Explicit On


Namespace DocumentGenerationDataService

    ''' <summary>
    ''' The underlying channel opens on first use. A faulted instance cannot be reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class DocumentGenerationDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of IDocumentGenerationDataService)
        Implements IDocumentGenerationDataService

        ''' <summary>
        ''' Reads the single configured endpoint for this contract and throws if none or several are
        ''' configured.
        ''' </summary>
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
        ''' The whole PDF comes back as one byte array held in memory.
        ''' </summary>
        Public Function GeneratePDFFromWord(ByVal TemplateName As String, ByVal DataDictionary As System.Collections.Generic.Dictionary(Of String, String)) As Byte() Implements IDocumentGenerationDataService.GeneratePDFFromWord
            Return MyBase.Channel.GeneratePDFFromWord(TemplateName, DataDictionary)
        End Function

        ''' <summary>
        ''' Same inputs as GeneratePDFFromWord, but the result is returned as a string.
        ''' </summary>
        Public Function GenerateTextFromWord(ByVal TemplateName As String, ByVal DataDictionary As System.Collections.Generic.Dictionary(Of String, String)) As String Implements IDocumentGenerationDataService.GenerateTextFromWord
            Return MyBase.Channel.GenerateTextFromWord(TemplateName, DataDictionary)
        End Function

        Public Function DownloadWordTemplate(ByVal TemplateName As String) As Byte() Implements IDocumentGenerationDataService.DownloadWordTemplate
            Return MyBase.Channel.DownloadWordTemplate(TemplateName)
        End Function

        ''' <summary>
        ''' The template bytes come first, then the name they are stored under. The Boolean reports
        ''' the service's answer.
        ''' </summary>
        Public Function UploadWordTemplate(ByVal Data() As Byte, ByVal TemplateName As String) As Boolean Implements IDocumentGenerationDataService.UploadWordTemplate
            Return MyBase.Channel.UploadWordTemplate(Data, TemplateName)
        End Function
    End Class
End Namespace
