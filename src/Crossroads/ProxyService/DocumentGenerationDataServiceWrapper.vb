' Wraps the generated WCF client for the document generation service behind
' Model.IDocumentGenerationDataService, forwarding template upload, template download and
' generation calls. The client is built as in the data sync wrapper: from a named endpoint
' configuration, redirected through WrapperHelper with the name "DocumentGeneration" when offline,
' and given credentials from the base class, here requested with True. Each method rebuilds the
' client first if its channel has faulted.
Imports System.ServiceModel
Imports Crossroads.Model

Namespace Crossroads.ProxyService
Public Class DocumentGenerationDataServiceWrapper
    Inherits Model.DataServiceBase
    Implements Model.IDocumentGenerationDataService


    Private m_Svc As DocumentGenerationDataService.DocumentGenerationDataServiceClient

    Private Sub CreateServiceClient()
        ' Abort discards any previous client immediately, since a faulted channel cannot be closed
        ' gracefully.
        If m_Svc IsNot Nothing Then m_Svc.Abort()
        m_Svc = New DocumentGenerationDataService.DocumentGenerationDataServiceClient("WSHttpBinding_IDocumentGenerationDataService")
        If WrapperHelper.IsOffline() Then
            m_Svc.Endpoint.Address = New Global.System.ServiceModel.EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "DocumentGeneration", True))
            For Each op As System.ServiceModel.Description.OperationDescription In m_Svc.Endpoint.Contract.Operations
                Dim dataContractSerializerOperationBehavior As System.ServiceModel.Description.DataContractSerializerOperationBehavior = op.Behaviors.Find(Of System.ServiceModel.Description.DataContractSerializerOperationBehavior)()
                ' Offline only: raises each operation's serializer item limit to Integer.MaxValue.
                If dataContractSerializerOperationBehavior IsNot Nothing Then dataContractSerializerOperationBehavior.MaxItemsInObjectGraph = Integer.MaxValue
            Next
        End If
        Dim existingCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of Global.System.ServiceModel.Description.ClientCredentials)()
        ' Removed first because the behavior collection allows only one ClientCredentials entry
        ' per type.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(existingCredentials)
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(MyBase.GetClientCredentials(True))
    End Sub

    Public Sub New()
        MyBase.New()
        CreateServiceClient()
    End Sub

#Region " IDocumentGenerationDataService Impl "

    Function GeneratePDFFromWord(TemplateName As String, DataDictionary As Dictionary(Of String, String)) As Byte() Implements IDocumentGenerationDataService.GeneratePDFFromWord
        ' A faulted client is rebuilt before forwarding; the call is not retried if it then fails.
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        ' The template name and dictionary are forwarded unchanged, and the service's byte array
        ' is returned as received.
        Return m_Svc.GeneratePDFFromWord(TemplateName, DataDictionary)
    End Function

    Function GenerateTextFromWord(TemplateName As String, DataDictionary As Dictionary(Of String, String)) As String Implements IDocumentGenerationDataService.GenerateTextFromWord
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.GenerateTextFromWord(TemplateName, DataDictionary)
    End Function

    Function DownloadWordTemplate(TemplateName As String) As Byte() Implements IDocumentGenerationDataService.DownloadWordTemplate
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.DownloadWordTemplate(TemplateName)
    End Function

    ''' <summary>
    ''' Arguments are passed data first, then name, matching the proxy method's order.
    ''' </summary>
    Function UploadWordTemplate(Data() As Byte, TemplateName As String) As Boolean Implements IDocumentGenerationDataService.UploadWordTemplate
        If (m_Svc.InnerChannel.State = CommunicationState.Faulted) Then
            CreateServiceClient()
        End If
        Return m_Svc.UploadWordTemplate(Data, TemplateName)
    End Function

#End Region


End Class

End Namespace
