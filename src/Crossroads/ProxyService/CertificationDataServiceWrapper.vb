Imports Crossroads.Model
Imports Crossroads.ProxyService.CertificationDataService
Imports Crossroads.Common.WebServices.Utility
Imports Crossroads.Framework.ExtensionMethods
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports Crossroads.Model.Lookup

Namespace Crossroads.ProxyService
''' <summary>
''' Implements ICertificationDataService by forwarding every member to the generated WCF client in
''' m_Svc. The wrapper adds no logic of its own beyond three things: choosing the endpoint (online
''' or offline), attaching the client credentials, and rebuilding the client when its channel has
''' faulted. Parameters, results and exceptions pass through unchanged. A service-side fault reaches
''' the caller as a FaultException, and transport problems reach the caller as
''' CommunicationException or TimeoutException. Reference-type arguments passed ByVal are
''' serialised, so nothing the service does to them ever shows up in the caller's objects. Only
''' return values and ByRef parameters carry data back.
''' </summary>
Public Class CertificationDataServiceWrapper
    Inherits DataServiceBase
    Implements ICertificationDataService

    ''' <summary>
    ''' The only client this wrapper uses. The constructor sets it, and CreateServiceClient replaces
    ''' it as a whole. No member checks it for Nothing, so every call depends on the constructor
    ''' having succeeded.
    ''' </summary>
    Private m_Svc As CertificationDataServiceClient

    ''' <summary>
    ''' Builds a new client and configures it. The endpoint address, serializer quota and
    ''' credentials all have to be set here, before the first call opens the channel factory. WCF
    ''' reads the endpoint description when the factory opens, and client credentials become
    ''' read-only after that, so the same changes made later would fail or be ignored.
    ''' </summary>
    Private Sub CreateServiceClient()
        If m_Svc IsNot Nothing Then m_Svc.Abort()
        ' The name must match a client endpoint in the application configuration, or the
        ' constructor throws InvalidOperationException. The binding, the configured address and
        ' any endpoint behaviours all come from that entry.
        m_Svc = New CertificationDataServiceClient("WSHttpBinding_ICertificationDataService")
        ' Offline mode is checked only here, at construction and when a faulted client is rebuilt.
        ' A mode change while this instance is healthy takes effect only after the next rebuild.
        If WrapperHelper.IsOffline() Then

            ' The offline address is derived from the configured address string. The replacement
            ' EndpointAddress is built from the URI alone, so any identity or address headers set
            ' on the configured endpoint do not carry over to the offline client.
            m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString(), "Certification", True))

            ' Runs only on the offline path. Online clients keep whatever object-graph limit the
            ' configuration gives them.
            For Each Item As System.ServiceModel.Description.OperationDescription In m_Svc.Endpoint.Contract.Operations
                ' Each operation has its own serializer behaviour, so the limit has to be raised
                ' operation by operation. An operation that uses a different serializer has no
                ' such behaviour; Find returns Nothing for it, and that operation is left alone.
                Dim DataContractBehavior As System.ServiceModel.Description.DataContractSerializerOperationBehavior = Item.Behaviors.Find(Of System.ServiceModel.Description.DataContractSerializerOperationBehavior)()
                If DataContractBehavior IsNot Nothing Then
                    ' Lifts the DataContractSerializer cap on the number of objects in one
                    ' message, which defaults to 65536 in .NET Framework 4.x. Below the cap, a
                    ' large result graph fails to deserialise and the call throws instead of
                    ' returning.
                    DataContractBehavior.MaxItemsInObjectGraph = Integer.MaxValue
                End If
            Next
        End If

        'Assing User from WICAppUser to CoreService Credentials for passing UserName along with request -----Starts---------
        Dim MyClientCredentials As System.ServiceModel.Description.ClientCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of System.ServiceModel.Description.ClientCredentials)()

        ' The existing credentials behaviour has to come out before the new one goes in. Endpoint
        ' behaviours are keyed by type, and adding a second ClientCredentials throws
        ' ArgumentException. Removing it also discards any credentials set on it through
        ' configuration.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(MyClientCredentials)
        ' Runs on both the online and the offline path. Because credentials are attached only
        ' here, they are fixed when the client is built or rebuilt, not chosen per call. The True
        ' argument is passed as it stands.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(GetClientCredentials(True))


    End Sub

    ''' <summary>
    ''' Builds the client at construction. Configuration or endpoint errors therefore surface when
    ''' the wrapper is created rather than on the first call.
    ''' </summary>
    Public Sub New()
        CreateServiceClient()
    End Sub

    ''' <summary>
    ''' Every member below follows the same two-step pattern: rebuild if the channel is faulted,
    ''' then forward. Only the parameter list and the return handling differ.
    ''' </summary>
    Function GetAllCertificationSignaturesbyfamilyId(familyID As Integer) As List(Of CertificationSignature) Implements ICertificationDataService.GetAllCertificationSignaturesbyfamilyId
        ' A faulted WCF channel accepts no further calls, and any call on it throws
        ' CommunicationObjectFaultedException. So the client is replaced first. Only the Faulted
        ' state triggers a rebuild. A call that faults the channel still throws to its own caller,
        ' is not retried, and the next call through this wrapper gets the new client.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllCertificationSignaturesbyfamilyId(familyID)
    End Function

    ''' <summary>
    ''' Model.WicCategory is qualified because Crossroads.Model.Lookup is also imported and declares
    ''' WICCategory. VB names are case-insensitive, so the unqualified name would be ambiguous.
    ''' </summary>
    Function GetCertificationsByIndividual(individualId As Integer, wicCategory As Model.WicCategory) As List(Of Certification) Implements ICertificationDataService.GetCertificationsByIndividual
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCertificationsByIndividual(individualId, wicCategory)
    End Function

    ''' <summary>
    ''' Function to Save certification
    ''' </summary>
    ''' <param name="mCertification"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function SaveCertification(mCertification As Certification, ApplicationID As Integer, ByRef CertificationID As Integer) As Application Implements ICertificationDataService.SaveCertification
        ' mCertification goes over the wire as a copy, so the service's changes to it never reach
        ' the caller's object. The identifier the service assigns comes back only through
        ' CertificationID (ByRef) and the returned Application.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' The ByRef CertificationID is passed straight to the proxy so that the value the service
        ' writes lands in the caller's variable. Copying it into a local first would lose that
        ' value.
        Return m_Svc.SaveCertification(mCertification, ApplicationID, CertificationID)
    End Function

    ''' <summary>
    ''' Function to get certification by certification id
    ''' </summary>
    ''' <param name="CertificationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetCertificationByID(CertificationID As Integer) As Certification Implements ICertificationDataService.GetCertificationByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCertificationByID(CertificationID)
    End Function

    ''' <summary>
    ''' Function to Get active certification by individual ID
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetActiveCertification(IndividualID As Integer) As Certification Implements ICertificationDataService.GetActiveCertification
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetActiveCertification(IndividualID)
    End Function

    ''' <summary>
    ''' Function to Get active certification summary details by individual ID
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetActiveCertificationDetails(IndividualID As Integer) As CertificationDetail Implements ICertificationDataService.GetActiveCertificationDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetActiveCertificationDetails(IndividualID)
    End Function

    Function GetRecentCertificationDetails(IndividualID As Integer) As CertificationDetail Implements ICertificationDataService.GetRecentCertificationDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRecentCertificationDetails(IndividualID)
    End Function

    ''' <summary>
    ''' Function to get list of certified letters done previously for individual
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetCertificationDetailsListForIndividual(IndividualID As Integer) As List(Of CertificationDetail) Implements ICertificationDataService.GetCertificationDetailsListForIndividual
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCertificationDetailsListForIndividual(IndividualID)
    End Function

    ''' <summary>
    ''' Function to Get Individual's Header Details
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetIndividualHeaderDetails(IndividualID As Integer, FamilyID As Integer) As IndividualHeaderDetails Implements ICertificationDataService.GetIndividualHeaderDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIndividualHeaderDetails(IndividualID, FamilyID)
    End Function

    ''' <summary>
    ''' Function to Get all individual header details
    ''' </summary>
    ''' <param name="IndividualIDs"></param>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAllIndividualsHeaderDetails(IndividualIDs As List(Of Tuple(Of Integer, Date?)), FamilyID As Integer) As List(Of IndividualHeaderDetails) Implements ICertificationDataService.GetAllIndividualsHeaderDetails
        ' Each tuple pairs an individual identifier with an optional date. The list crosses the
        ' service boundary as it is, with no ordering or de-duplication here.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllIndividualsHeaderDetails(IndividualIDs, FamilyID)
    End Function

    ''' <summary>
    ''' Function to Get Most Recent cert for Individual ID
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetRecentCertification(IndividualID As Integer) As Certification Implements ICertificationDataService.GetRecentCertification
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRecentCertification(IndividualID)
    End Function

    ''' <summary>
    ''' Function to Get list of all previous certs for an individual ID
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAllPreviousCertificationsForIndividual(IndividualID As Integer) As IList(Of Certification) Implements ICertificationDataService.GetAllPreviousCertificationsForIndividual
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' ToList turns the proxy's collection into a List to satisfy the IList return type
        ' declared by the interface.
        Return m_Svc.GetAllPreviousCertificationsForIndividual(IndividualID).ToList()
    End Function

    ''' <summary>
    ''' Function to Get non-expired temp certifications for Clinic
    ''' Based on clinic appointments for the day
    ''' </summary>
    ''' <param name="ClinicID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetTemporaryCertificationsByClinicID(ClinicID As Integer, ByRef _BloodworkDueDetails As List(Of BloodworkDueDetail)) As List(Of Certification) Implements ICertificationDataService.GetTemporaryCertificationsByClinicID
        ' _BloodworkDueDetails is an output of the service as well as an input. After the call,
        ' the caller's variable holds the list the service returned, which may be a different
        ' instance from the one passed in.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' The ByRef parameter is passed straight through, so the service's list reaches the caller
        ' in the same call that returns the certifications.
        Return m_Svc.GetTemporaryCertificationsByClinicID(ClinicID, _BloodworkDueDetails)
    End Function

    ''' <summary>
    ''' Function to Check if Individual is Certified today
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function IsCertifiedToday(IndividualID As Integer) As Boolean Implements ICertificationDataService.IsCertifiedToday
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsCertifiedToday(IndividualID)
    End Function

    ''' <summary>
    ''' Function to check if individual is certified
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function IsIndividualCertified(IndividualID As Integer) As Boolean Implements ICertificationDataService.IsIndividualCertified
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsIndividualCertified(IndividualID)
    End Function

    ''' <summary>
    ''' Function to check if individual is certified and not on waitlist
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function IsIndividualCertifiedAndNotOnWaitlist(IndividualID As Integer) As Boolean Implements ICertificationDataService.IsIndividualCertifiedAndNotOnWaitlist
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsIndividualCertifiedAndNotOnWaitlist(IndividualID)
    End Function

    ''' <summary>
    ''' Function to check if individual is certified on any day between starting date and end date
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function IsIndividualCertifiedAnyDayBetweenTheseDates(IndividualID As Integer, AsOfThisStartDate As Date, AsOfThisEndDate As Date) As Boolean Implements ICertificationDataService.IsIndividualCertifiedAnyDayBetweenTheseDates
        ' The start and end dates are sent as given. No check here requires the start date to be
        ' on or before the end date.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsIndividualCertifiedAnyDayBetweenTheseDates(IndividualID, AsOfThisStartDate, AsOfThisEndDate)
    End Function

    ''' <summary>
    ''' Function to Check if Individual is certified as of this date
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="AsOfThisDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function IsIndividualCertifiedAsOfThisDate(IndividualID As Integer, AsOfThisDate As Date) As Boolean Implements ICertificationDataService.IsIndividualCertifiedAsOfThisDate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsIndividualCertifiedAsOfThisDate(IndividualID, AsOfThisDate)
    End Function

    ''' <summary>
    ''' Function to check if an individual is temporarily certified
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function IsIndividualTemporarilyCertified(IndividualID As Integer) As Boolean Implements ICertificationDataService.IsIndividualTemporarilyCertified
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsIndividualTemporarilyCertified(IndividualID)
    End Function

    ''' <summary>
    ''' Function to check if an individual has been certified anytime in the past (in any clinic)
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function IsIndividualCertifiedAtleastOnce(IndividualID As Integer) As Boolean Implements ICertificationDataService.IsIndividualCertifiedAtleastOnce
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsIndividualCertifiedAtleastOnce(IndividualID)
    End Function

    ''' <summary>
    ''' Function to check whether he is eligible to check his/her cert status and print ID card
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function CheckCertificationForIDCardIssuance(FamilyID As Integer) As Boolean Implements ICertificationDataService.CheckCertificationForIDCardIssuance
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CheckCertificationForIDCardIssuance(FamilyID)
    End Function

    ''' <summary>
    ''' Function to check whether eligible to check IDcard/Certstatus for foster
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function CheckFosterCertificationForIDCardIssuance(IndividualID As Integer) As Boolean Implements ICertificationDataService.CheckFosterCertificationForIDCardIssuance
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CheckFosterCertificationForIDCardIssuance(IndividualID)
    End Function

    ''' <summary>
    ''' Function to get income contact details by family id
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetIncomeContactByFamily(FamilyID As Integer) As IncomeContact Implements ICertificationDataService.GetIncomeContactByFamily
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIncomeContactByFamily(FamilyID)
    End Function

    ''' <summary>
    ''' Function to get income contact information for an individual
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetFosterIncomeContact(IndividualID As Integer) As IncomeContact Implements ICertificationDataService.GetFosterIncomeContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFosterIncomeContact(IndividualID)
    End Function

    ''' <summary>
    ''' Function to get income contact information
    ''' </summary>
    ''' <param name="IncomeContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetIncomeContactByID(IncomeContactID As Integer) As IncomeContact Implements ICertificationDataService.GetIncomeContactByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIncomeContactByID(IncomeContactID)
    End Function

    ''' <summary>
    ''' Function to get Foster Income Contact history
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetFosterIncomeContactHistory(IndividualID As Integer) As List(Of IncomeHistoryItem) Implements ICertificationDataService.GetFosterIncomeContactHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFosterIncomeContactHistory(IndividualID)
    End Function

    ''' <summary>
    ''' Function to get IncomeContactHistory by Family id
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetIncomeContactHistoryByFamily(FamilyID As Integer) As List(Of IncomeHistoryItem) Implements ICertificationDataService.GetIncomeContactHistoryByFamily
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIncomeContactHistoryByFamily(FamilyID)
    End Function

    ''' <summary>
    ''' Function to get income detail list for individual
    ''' </summary>
    ''' <param name="IncomeContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetIncomeDetails(IncomeContactID As Integer) As IList(Of IncomeDetail) Implements ICertificationDataService.GetIncomeDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' ToList turns the proxy's collection into a List to satisfy the IList return type.
        Return m_Svc.GetIncomeDetails(IncomeContactID).ToList()
    End Function

    ''' <summary>
    ''' Function to Get Income Contact, Income Detail list and Adjunct Details list for individual
    ''' </summary>
    ''' <param name="IncomeContactID"></param>
    ''' <param name="IncomeDetails"></param>
    ''' <param name="AdjunctDetails"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetIncomeContactAllDetailsByID(IncomeContactID As Integer, ByRef IncomeDetails As List(Of IncomeDetail), ByRef AdjunctDetails As List(Of AdjunctDetail)) As Boolean Implements ICertificationDataService.GetIncomeContactAllDetailsByID
        ' The income and adjunct detail lists are outputs. The service fills them through the
        ' ByRef parameters, and the caller's variables are replaced by the deserialised lists.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' Both ByRef lists are passed straight through so the service's results land in the
        ' caller's variables. The Boolean result is whatever the service returns.
        Return m_Svc.GetIncomeContactAllDetailsByID(IncomeContactID, IncomeDetails, AdjunctDetails)
    End Function

    ''' <summary>
    ''' Function to update breastfeeding or non bf category for woman after cert
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="WicCategoryID"></param>
    ''' <param name="CurrentCertificationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AfterCertificationUpdateWomanBreastFeedingorNonBFCategory(IndividualID As Integer,
                                                                       WicCategoryID As Integer, CurrentCertificationID As Integer, CurrentCertificationStartDate As Date) As Boolean Implements ICertificationDataService.AfterCertificationUpdateWomanBreastFeedingorNonBFCategory
        ' Passes the current certification's identifier and start date together. The service
        ' receives them exactly as supplied, with no check here that they belong to the same
        ' certification.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AfterCertificationUpdateWomanBreastFeedingorNonBFCategory(IndividualID, WicCategoryID, CurrentCertificationID, CurrentCertificationStartDate)
    End Function

    ''' <summary>
    ''' Function to save income contact and income details
    ''' </summary>
    ''' <param name="IncomeContact"></param>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateIncomeContact(IncomeContact As IncomeContact, FamilyID As Integer,
                                      ByRef IncomeDetailIDs As List(Of Integer), ByRef AdjunctDetailIDs As List(Of Integer),
                                      ByRef ScannedDocumentIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateIncomeContact
        ' IncomeContact is sent as a copy, so the caller's object does not receive identifiers
        ' assigned by the service. The identifiers of the saved detail, adjunct and
        ' scanned-document rows come back only through the three ByRef lists and the Integer
        ' result.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' The three ByRef lists are forwarded directly so that their post-call contents are the
        ' ones the service produced.
        Return m_Svc.AddOrUpdateIncomeContact(IncomeContact, FamilyID, IncomeDetailIDs, AdjunctDetailIDs, ScannedDocumentIDs)
    End Function

    ''' <summary>
    ''' Function to Get Income Levels
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetCurrentIncomeEligibilities() As IList(Of IncomeEligibilityAmount) Implements ICertificationDataService.GetCurrentIncomeEligibilities
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' ToList turns the proxy's collection into a List to satisfy the IList return type. The
        ' same conversion is used for every IList-returning member below.
        Return m_Svc.GetCurrentIncomeEligibilities().ToList()
    End Function

    ''' <summary>
    ''' Function to Get Self Declared Income Ranges
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetSelfDeclaredIncomeRanges() As IList(Of SelfDeclaredIncomeRange) Implements ICertificationDataService.GetSelfDeclaredIncomeRanges
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetSelfDeclaredIncomeRanges().ToList()
    End Function

    ''' <summary>
    ''' Function to send HL7 message to Phalcon with all income contact details for Family 
    ''' </summary>
    ''' <param name="FosterIndividualID"></param>
    ''' <param name="FamilyId"></param>
    ''' <param name="username"></param>
    ''' <param name="ClinicID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function SendIncomeHL7MessageToPhalcon(FosterIndividualID As Integer?, FamilyId As Integer, username As String, ClinicID As Integer, IndividualPhalconIDAssociation As Dictionary(Of String, String), IndividualChrNumberAssociation As Dictionary(Of String, String)) As Boolean Implements ICertificationDataService.SendIncomeHL7MessageToPhalcon
        ' The username is sent as an explicit argument, separately from the credentials attached
        ' to the endpoint. The two are not compared here.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' The two dictionaries are serialised with the request as they are. Their keys and values
        ' are strings, and no check here requires both dictionaries to cover the same individuals.
        Return m_Svc.SendIncomeHL7MessageToPhalcon(FosterIndividualID, FamilyId, username, ClinicID, IndividualPhalconIDAssociation, IndividualChrNumberAssociation)
    End Function

    ''' <summary>
    ''' Function to Get Adjunct Programs
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAdjunctPrograms() As IList(Of AdjunctProgram) Implements ICertificationDataService.GetAdjunctPrograms
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAdjunctPrograms().ToList()
    End Function

    ''' <summary>
    ''' Function to Get Adjunct Contact details
    ''' </summary>
    ''' <param name="IncomeContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAdjunctDetails(IncomeContactID As Integer) As IList(Of AdjunctDetail) Implements ICertificationDataService.GetAdjunctDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAdjunctDetails(IncomeContactID).ToList()
    End Function

    ''' <summary>
    ''' Function to Get Adjunct Details for all family members
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAdjunctDetailsForAllIndividualsInFamily(FamilyID As Integer) As IList(Of AdjunctDetail) Implements ICertificationDataService.GetAdjunctDetailsForAllIndividualsInFamily
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAdjunctDetailsForAllIndividualsInFamily(FamilyID).ToList()
    End Function

    ''' <summary>
    ''' Function to Get EDD History
    ''' </summary>
    ''' <param name="PregnancyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetEDDHistory(PregnancyID As Integer) As IList(Of EDDHistory) Implements ICertificationDataService.GetEDDHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetEDDHistory(PregnancyID).ToList()
    End Function

    ''' <summary>
    ''' Function to Add EDD History
    ''' </summary>
    ''' <param name="_PregnancyID"></param>
    ''' <param name="_EDD"></param>
    ''' <param name="LatestEDD"></param>
    ''' <remarks></remarks>
    Public Sub AddEDDHistory(_PregnancyID As Integer, _EDD As Date, LatestEDD As Date) Implements ICertificationDataService.AddEDDHistory
        ' A Sub with no result. Success is known only because no exception was thrown.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.AddEDDHistory(_PregnancyID, _EDD, LatestEDD)
    End Sub

    ''' <summary>
    ''' Function to get Bloodwork contacts for individual
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="FromDate"></param>
    ''' <param name="ToDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBloodworkContacts(IndividualID As Integer, FromDate As Date?, ToDate As Date) As List(Of BloodworkContact) Implements ICertificationDataService.GetBloodworkContacts
        ' FromDate is nullable and ToDate is not, so the caller may leave the start open but must
        ' always give an end. Both are forwarded as given.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBloodworkContacts(IndividualID, FromDate, ToDate)
    End Function


    ''' <summary>
    ''' Function to get All Bloodwork contacts for individual
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAllBloodworkContacts(IndividualID As Integer) As IList(Of BloodworkContact) Implements ICertificationDataService.GetAllBloodworkContacts
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllBloodworkContacts(IndividualID).ToList()
    End Function

    ''' <summary>
    ''' Function to get all Lead Test Contacts
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAllLeadTestContacts(IndividualID As Integer) As IList(Of LeadTestContact) Implements ICertificationDataService.GetAllLeadTestContacts
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllLeadTestContacts(IndividualID).ToList()
    End Function

    ''' <summary>
    ''' Function to Get Previous Bloodwork contacts
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="BeforeDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPreviousBloodworkContacts(IndividualID As Integer, BeforeDate As Date) As IList(Of BloodworkContact) Implements ICertificationDataService.GetPreviousBloodworkContacts
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPreviousBloodworkContacts(IndividualID, BeforeDate).ToList()
    End Function

    Function GetIndividualByBioChemicalContactID(BioChemicalContactID As Integer) As Individual Implements ICertificationDataService.GetIndividualByBioChemicalContactID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIndividualByBioChemicalContactID(BioChemicalContactID)
    End Function

    ''' <summary>
    ''' Function to add/update bloodwork contact
    ''' </summary>
    ''' <param name="BloodworkContactObj"></param>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateBloodworkContact(BloodworkContactObj As BloodworkContact, IndividualID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateBloodworkContact
        ' ScannedDocumentIDs is a ByRef output. After the call, it holds the list the service
        ' returned for the scanned documents saved with this contact.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateBloodworkContact(BloodworkContactObj, IndividualID, ScannedDocumentIDs)
    End Function

    ''' <summary>
    ''' Function to add/update leadtest contact
    ''' </summary>
    ''' <param name="LeadTestContactObj"></param>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateLeadTestContact(LeadTestContactObj As LeadTestContact, IndividualID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateLeadTestContact
        ' Same ByRef contract as the bloodwork save: the caller's ScannedDocumentIDs is replaced
        ' by the service's list.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateLeadTestContact(LeadTestContactObj, IndividualID, ScannedDocumentIDs)
    End Function

    ''' <summary>
    ''' Function to get immunization contact for individual
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="ContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetImmunizationContact(IndividualID As Integer, ContactID As Integer) As ImmunizationContact Implements ICertificationDataService.GetImmunizationContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetImmunizationContact(IndividualID, ContactID)
    End Function

    ''' <summary>
    ''' Function to Add/Update Immunization contact
    ''' </summary>
    ''' <param name="ImmunizationContact"></param>
    ''' <param name="IndividualID"></param>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateImmunizationContact(ImmunizationContact As ImmunizationContact, IndividualID As Integer, ApplicationID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateImmunizationContact
        ' ScannedDocumentIDs is a ByRef output, replaced by the list the service returns.
        ' ApplicationID is input only.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateImmunizationContact(ImmunizationContact, IndividualID, ApplicationID, ScannedDocumentIDs)
    End Function

    ''' <summary>
    ''' Function to check immunization status
    ''' </summary>
    ''' <param name="Individual"></param>
    ''' <param name="LoggedInUser"></param>
    ''' <param name="ClinicID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function CheckImmunizationStatus(Individual As Individual, LoggedInUser As String, ClinicID As Integer) As Tuple(Of String, String) Implements ICertificationDataService.CheckImmunizationStatus
        ' The logged-in user is passed as a plain string argument, separately from the endpoint
        ' credentials. The result is a pair of strings returned unchanged from the service.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CheckImmunizationStatus(Individual, LoggedInUser, ClinicID)
    End Function

    ''' <summary>
    ''' Function to get immunization history
    ''' </summary>
    ''' <param name="Individual"></param>
    ''' <param name="LoggedInUser"></param>
    ''' <param name="ClinicID"></param>
    ''' <param name="Errormessage"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetImmunizationHistory(Individual As Individual, LoggedInUser As String, ClinicID As Integer, ByRef Errormessage As String) As List(Of ImmunizationHistoryItem) Implements ICertificationDataService.GetImmunizationHistory
        ' Errormessage is a ByRef output. The service can report a message through it while still
        ' returning a history list, so callers should read both.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetImmunizationHistory(Individual, LoggedInUser, ClinicID, Errormessage)
    End Function


    ''' <summary>
    ''' Function to add/update Child social contact
    ''' </summary>
    ''' <param name="ChildSocialContactObj"></param>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateSocialContact(ChildSocialContactObj As ChildSocialContact, IndividualID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateSocialContact
        ' Same ByRef contract for ScannedDocumentIDs: the caller's list variable is replaced by
        ' the service's list.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateSocialContact(ChildSocialContactObj, IndividualID, ScannedDocumentIDs)
    End Function

    ''' <summary>
    ''' Function to Add / Update Woman Social Contact
    ''' </summary>
    ''' <param name="WomanSocialContactObj"></param>
    ''' <param name="IndividualID"></param>
    ''' <param name="ScannedDocumentIDs"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateWomanSocialContact(WomanSocialContactObj As WomanSocialContact, IndividualID As Integer, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateWomanSocialContact
        ' Same ByRef contract for ScannedDocumentIDs as the child social contact save.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateWomanSocialContact(WomanSocialContactObj, IndividualID, ScannedDocumentIDs)
    End Function

    ''' <summary>
    ''' Function to get all woman social contact previous versions
    ''' </summary>
    ''' <param name="indId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWomanSocialContactHistory(indId As Integer) As List(Of WomanSocialContact) Implements ICertificationDataService.GetWomanSocialContactHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanSocialContactHistory(indId)
    End Function

    ''' <summary>
    ''' Function to get all child social contact previous versions
    ''' </summary>
    ''' <param name="indId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetChildSocialContactHistory(indId As Integer) As List(Of ChildSocialContact) Implements ICertificationDataService.GetChildSocialContactHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildSocialContactHistory(indId)
    End Function

    ''' <summary>
    ''' Function to get woman by social contact id
    ''' </summary>
    ''' <param name="WomanSocialContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWomanBySocialContact(WomanSocialContactID As Integer) As Woman Implements ICertificationDataService.GetWomanBySocialContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanBySocialContact(WomanSocialContactID)
    End Function

    ''' <summary>
    ''' Function to get child by social contact id
    ''' </summary>
    ''' <param name="ChildSocialContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetChildBySocialContact(ChildSocialContactID As Integer) As Child Implements ICertificationDataService.GetChildBySocialContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildBySocialContact(ChildSocialContactID)
    End Function

    ''' <summary>
    ''' Function to add or update assessment question
    ''' </summary>
    ''' <param name="_AssessmentQuestion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateAssessmentQuestion(_AssessmentQuestion As AssessmentQuestion) As Integer Implements ICertificationDataService.AddOrUpdateAssessmentQuestion
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateAssessmentQuestion(_AssessmentQuestion)
    End Function

    ''' <summary>
    ''' Function to add/update all assessment questions including answers
    ''' </summary>
    ''' <param name="_AssessmentQuestions"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateAllAssessmentQuestions(_AssessmentQuestions As List(Of AssessmentQuestionModel)) As Boolean Implements ICertificationDataService.AddOrUpdateAllAssessmentQuestions
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateAllAssessmentQuestions(_AssessmentQuestions)
    End Function

    ''' <summary>
    ''' Function to add/update answers for each question 
    ''' </summary>
    ''' <param name="_AssessmentQuestionAnswer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateAssessmentQuestionAnswer(_AssessmentQuestionAnswer As AssessmentQuestionAnswer) As Integer Implements ICertificationDataService.AddOrUpdateAssessmentQuestionAnswer
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateAssessmentQuestionAnswer(_AssessmentQuestionAnswer)
    End Function

    ''' <summary>
    ''' Function to add/update assessment questions and answers
    ''' </summary>
    ''' <param name="_AssessmentQuestions"></param>
    ''' <param name="_AssessmentQuestionAnswer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateAssessmentQuestions(_AssessmentQuestions As List(Of AssessmentQuestion), _AssessmentQuestionAnswer As List(Of AssessmentQuestionAnswer)) As Boolean Implements ICertificationDataService.AddOrUpdateAssessmentQuestions
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateAssessmentQuestions(_AssessmentQuestions, _AssessmentQuestionAnswer)
    End Function

    ''' <summary>
    ''' Function to add/update assessment answers
    ''' </summary>
    ''' <param name="_AssessmentAnswer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateAssessmentAnswers(_AssessmentAnswer As List(Of AssessmentAnswer)) As Boolean Implements ICertificationDataService.AddOrUpdateAssessmentAnswers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateAssessmentAnswers(_AssessmentAnswer)
    End Function

    ''' <summary>
    ''' Function to get assessment answers
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAssessmentAnswers() As List(Of AssessmentAnswer) Implements ICertificationDataService.GetAssessmentAnswers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAssessmentAnswers()
    End Function

    ''' <summary>
    ''' Function to get all assessment question answers
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAllAssessmentQuestionAnswers() As List(Of AssessmentQuestionAnswer) Implements ICertificationDataService.GetAllAssessmentQuestionAnswers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllAssessmentQuestionAnswers()
    End Function

    ''' <summary>
    ''' Function to get all assessment questions
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAllAssessmentQuestions() As List(Of AssessmentQuestion) Implements ICertificationDataService.GetAllAssessmentQuestions
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllAssessmentQuestions()
    End Function

    ''' <summary>
    ''' Function to Get Assessment questions 
    ''' </summary>
    ''' <param name="WicCategoryID"></param>
    ''' <param name="DietaryAgeCategoryId"></param>
    ''' <param name="CtAssessmentQuestionTypeId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAssessmentQuestions(WicCategoryID As Integer?, DietaryAgeCategoryId As Integer?, CtAssessmentQuestionTypeId As Integer) As List(Of AssessmentQuestion) Implements ICertificationDataService.GetAssessmentQuestions
        ' WicCategoryID and DietaryAgeCategoryId may be Nothing and are forwarded as Nothing.
        ' CtAssessmentQuestionTypeId is always required.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAssessmentQuestions(WicCategoryID, DietaryAgeCategoryId, CtAssessmentQuestionTypeId)
    End Function

    ''' <summary>
    ''' Function to Get all assessment questions including answers
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAllAssessementQuestionModule(IsVendorAssessment As Boolean) As List(Of AssessmentQuestionModel) Implements ICertificationDataService.GetAllAssessementQuestionModule
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllAssessementQuestionModule(IsVendorAssessment)
    End Function

    ''' <summary>
    ''' Function to get assessment questionanswers for question
    ''' </summary>
    ''' <param name="QuestionID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAssessmentQuestionAnswersForQuestion(QuestionID As Integer) As List(Of AssessmentQuestionAnswer) Implements ICertificationDataService.GetAssessmentQuestionAnswersForQuestion
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAssessmentQuestionAnswersForQuestion(QuestionID)
    End Function

    ''' <summary>
    ''' Function to Get all active Assessment Questions
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAllActiveAssessmentQuestions() As List(Of AssessmentQuestion) Implements ICertificationDataService.GetAllActiveAssessmentQuestions
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllActiveAssessmentQuestions()
    End Function

    ''' <summary>
    ''' Function to get assessment answers
    ''' </summary>
    ''' <param name="DietaryContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetDietaryAssessmentAnswers(DietaryContactID As Integer) As List(Of AssessmentAnswer) Implements ICertificationDataService.GetDietaryAssessmentAnswers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDietaryAssessmentAnswers(DietaryContactID)
    End Function

    ''' <summary>
    ''' Function to add/update dietary contact information before ver 1.9
    ''' </summary>
    ''' <param name="DietaryContact"></param>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateDietaryContact(DietaryContact As DietaryContact, ApplicationID As Integer, ByRef ScannedDocumentIDs As List(Of Integer), ByRef INPIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateDietaryContact
        ' ScannedDocumentIDs and INPIDs are both ByRef outputs. After the call, the caller's
        ' variables hold the lists the service returned.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateDietaryContact(DietaryContact, ApplicationID, ScannedDocumentIDs, INPIDs)
    End Function

    ''' <summary>
    ''' Function to add/update dietary contact information after ver 1.9
    ''' </summary>
    ''' <param name="DietaryContact"></param>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateDietaryContactWithAssessmentAnswers(DietaryContact As DietaryContact, ByRef AssessmentAnswers As List(Of AssessmentAnswer), RemovedAssessmentAnswerIDs As List(Of Integer), ApplicationID As Integer, ByRef ScannedDocumentIDs As List(Of Integer), ByRef INPIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateDietaryContactWithAssessmentAnswers
        ' AssessmentAnswers is ByRef, so the caller's list is replaced by the service's copy after
        ' saving. RemovedAssessmentAnswerIDs is input only. ScannedDocumentIDs and INPIDs are
        ' ByRef outputs, as in the older overload.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' Every ByRef argument is forwarded directly so that each of them reflects the service's
        ' results when the call returns.
        Return m_Svc.AddOrUpdateDietaryContactWithAssessmentAnswers(DietaryContact, AssessmentAnswers, RemovedAssessmentAnswerIDs, ApplicationID, ScannedDocumentIDs, INPIDs)
    End Function

    ''' <summary>
    ''' Function to add/update family assessment contact with assessment answers
    ''' </summary>
    ''' <param name="FamilyAssessmentContact"></param>
    ''' <param name="AssessmentAnswers"></param>
    ''' <param name="RemovedAssessmentAnswerIDs"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddorUpdateFamilyAssessmentContactWithAssessmentAnswers(FamilyAssessmentContact As FamilyAssessmentContact, ByRef AssessmentAnswers As List(Of AssessmentAnswer), RemovedAssessmentAnswerIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddorUpdateFamilyAssessmentContactWithAssessmentAnswers
        ' AssessmentAnswers is ByRef and comes back as the service's list.
        ' RemovedAssessmentAnswerIDs is input only.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddorUpdateFamilyAssessmentContactWithAssessmentAnswers(FamilyAssessmentContact, AssessmentAnswers, RemovedAssessmentAnswerIDs)
    End Function

    ''' <summary>
    ''' Function to add/update assessment answer
    ''' </summary>
    ''' <param name="AssessmentAnswer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateAssessmentAnswer(AssessmentAnswer As AssessmentAnswer) As Integer Implements ICertificationDataService.AddOrUpdateAssessmentAnswer
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateAssessmentAnswer(AssessmentAnswer)
    End Function

    ''' <summary>
    ''' Function to Delete assessment answers
    ''' </summary>
    ''' <param name="AssessmentAnswerIDs"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function DeleteAssessmentAnswers(AssessmentAnswerIDs As IList(Of Integer)) As Boolean Implements ICertificationDataService.DeleteAssessmentAnswers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' The IList argument is converted to a List because that is the collection type the proxy
        ' operation takes. The same applies to the question-answer delete below.
        Return m_Svc.DeleteAssessmentAnswers(AssessmentAnswerIDs.ToList())
    End Function

    ''' <summary>
    ''' Function to delete assessment questions and answers
    ''' </summary>
    ''' <param name="AssessmentQuestionAnswerIDs"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function DeleteAssessmentQuestionAnswers(AssessmentQuestionAnswerIDs As IList(Of Integer)) As Boolean Implements ICertificationDataService.DeleteAssessmentQuestionAnswers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DeleteAssessmentQuestionAnswers(AssessmentQuestionAnswerIDs.ToList())
    End Function

    ''' <summary>
    ''' Function to get dietary contact by individual ID
    ''' </summary>
    ''' <param name="indId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetDietaryContactByIndividualID(indId As Integer) As DietaryContact Implements ICertificationDataService.GetDietaryContactByIndividualID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDietaryContactByIndividualID(indId)
    End Function

    ''' <summary>
    ''' Function to get dietary contact history
    ''' </summary>
    ''' <param name="indId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetDietaryContactHistory(indId As Integer) As List(Of Model.DietaryContact) Implements ICertificationDataService.GetDietaryContactHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDietaryContactHistory(indId)
    End Function

    ''' <summary>
    '''     Gets the Dietary Age Category for a Date of Birth
    ''' </summary>
    ''' <param name="DateOfBirth"></param>
    ''' <returns>Dietary Age Category</returns>
    Function GetDietaryAgeCategory(DateOfBirth As Date) As DietaryAgeCategory Implements ICertificationDataService.GetDietaryAgeCategory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDietaryAgeCategory(DateOfBirth)
    End Function

    ''' <summary>
    ''' Function to get assessment question
    ''' </summary>
    ''' <param name="AssessmentQuestionID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAssessmentQuestion(AssessmentQuestionID As Integer) As AssessmentQuestion Implements ICertificationDataService.GetAssessmentQuestion
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAssessmentQuestion(AssessmentQuestionID)
    End Function

    ''' <summary>
    ''' Function to Get assessment  question answer
    ''' </summary>
    ''' <param name="QuestionAnswerID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAssessmentQuestionAnswer(QuestionAnswerID As Integer) As AssessmentQuestionAnswer Implements ICertificationDataService.GetAssessmentQuestionAnswer
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAssessmentQuestionAnswer(QuestionAnswerID)
    End Function

    ''' <summary>
    ''' Function to delete BloodWork contact
    ''' </summary>
    ''' <param name="ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Sub DeleteBloodworkContact(ID As Integer) Implements ICertificationDataService.DeleteBloodworkContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.DeleteBloodworkContact(ID)
    End Sub

    ''' <summary>
    ''' Function to delete Lead Test contact
    ''' </summary>
    ''' <param name="ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Sub DeleteLeadTestContact(ID As Integer) Implements ICertificationDataService.DeleteLeadTestContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.DeleteLeadTestContact(ID)
    End Sub

    ''' <summary>
    ''' Function to delete income contact details
    ''' </summary>
    ''' <param name="IncomeContactID"></param>
    ''' <param name="IncDetailIds"></param>
    ''' <param name="AdjDetailIds"></param>
    ''' <param name="ScanDocIds"></param>
    ''' <remarks></remarks>
    Sub DeleteIncomeContactByID(IncomeContactID As Integer, IncDetailIds As List(Of Integer), AdjDetailIds As List(Of Integer), ScanDocIds As List(Of Integer)) Implements ICertificationDataService.DeleteIncomeContactByID
        ' All three identifier lists are input only and are not written back to the caller.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.DeleteIncomeContactByID(IncomeContactID, IncDetailIds, AdjDetailIds, ScanDocIds)
    End Sub

    ''' <summary>
    ''' Function to end certification
    ''' </summary>
    ''' <param name="CertificationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function EndCurrentCertification(CertificationID As Integer) As Boolean Implements ICertificationDataService.EndCurrentCertification
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.EndCurrentCertification(CertificationID)
    End Function

    ''' <summary>
    ''' Function to get certification history
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetCertificationHistory(IndividualID As Integer) As List(Of CertificationHistoryItem) Implements ICertificationDataService.GetCertificationHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCertificationHistory(IndividualID)
    End Function
    ''' <summary>
    ''' Function to get certification history item summary details
    ''' </summary>
    ''' <param name="CertificationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetCertificationHistoryItemSummaryDetails(CertificationID As Integer) As CertificationHistoryItem Implements ICertificationDataService.GetCertificationHistoryItemSummaryDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCertificationHistoryItemSummaryDetails(CertificationID)
    End Function
    ''' <summary>
    ''' Get Adjunct Program details by ID
    ''' </summary>
    ''' <param name="programID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAdjunctProgramByID(programID As Integer) As AdjunctProgram Implements ICertificationDataService.GetAdjunctProgramByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAdjunctProgramByID(programID)
    End Function

    ''' <summary>
    ''' Retrieve a List of Family Assessment Contacts for a given date range (across all families)
    ''' </summary>
    ''' <param name="StartDate"></param>
    ''' <param name="EndDate"></param>
    ''' <param name="ClinicIDs"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetFamilyAssessmentContactsByDateRangeAndClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of FamilyAssessmentContact) Implements ICertificationDataService.GetFamilyAssessmentContactsByDateRangeAndClinicIDList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFamilyAssessmentContactsByDateRangeAndClinicIDList(StartDate, EndDate, ClinicIDs)
    End Function

    ''' <summary>
    ''' Retrieve a List of Certifications + Associated Individuals for a given date range
    ''' </summary>
    ''' <param name="StartDate"></param>
    ''' <param name="EndDate"></param>
    ''' <param name="ClinicIDs"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetCertificationsAndIndividualsByDateRangeAndClinicIDList(StartDate As Date, EndDate As Date, ClinicIDs As List(Of Integer)) As List(Of CertificationReport) Implements ICertificationDataService.GetCertificationsAndIndividualsByDateRangeAndClinicIDList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCertificationsAndIndividualsByDateRangeAndClinicIDList(StartDate, EndDate, ClinicIDs)
    End Function

    ''' <summary>
    ''' Verify whether given individual participates program or not
    ''' </summary>
    ''' <param name="ProgramVerificationCriteria"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function VerifyExternalAdjunctProgramParticipation(ProgramVerificationCriteria As AdjunctProgramVerificationCriteria) As AdjunctProgramVerificationResponse Implements ICertificationDataService.VerifyExternalAdjunctProgramParticipation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.VerifyExternalAdjunctProgramParticipation(ProgramVerificationCriteria)
    End Function

    ''' <summary>
    ''' Extend the Certification
    ''' </summary>
    ''' <param name="CertificationID"></param>
    ''' <param name="CertifyWithoutAppointment"></param>
    ''' <param name="UpdatedEndDate"></param>
    ''' <param name="CertificationExtension"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function ExtendCertification(CertificationID As Integer, CertifyWithoutAppointment As Boolean, ByRef UpdatedEndDate As Date, ByRef CertificationExtension As CertificationExtension) As CertificationExtensionStatus Implements ICertificationDataService.ExtendCertification
        ' UpdatedEndDate and CertificationExtension are ByRef outputs set by the service. The
        ' returned status describes the outcome of the extension, and callers should read it
        ' before trusting the outputs.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ExtendCertification(CertificationID, CertifyWithoutAppointment, UpdatedEndDate, CertificationExtension)
    End Function

    ''' <summary>
    ''' Function to get individual header details for Certification Header Display
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetIndividualDetail(IndividualID As Integer) As IndividualDetail Implements ICertificationDataService.GetIndividualDetail
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIndividualDetail(IndividualID)
    End Function

    ''' <summary>
    ''' Complete Presumptive Assessment for the woman and mark the certification as completed
    ''' </summary>
    ''' <param name="mCertification"></param>
    ''' <remarks></remarks>
    Sub CompletePresumptiveAssessment(mCertification As Certification) Implements ICertificationDataService.CompletePresumptiveAssessment
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.CompletePresumptiveAssessment(mCertification)
    End Sub

    ''' <summary>
    ''' Check whether the individual had a previous presumptive cert
    ''' </summary>
    ''' <param name="WomanID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function WasEverPresumptivelyCertified(WomanID As Integer) As Boolean Implements ICertificationDataService.WasEverPresumptivelyCertified
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.WasEverPresumptivelyCertified(WomanID)
    End Function

    ''' <summary>
    ''' Function to save family assessment contact
    ''' </summary>
    ''' <param name="FamilyAssessmentContact"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateFamilyAssessmentContact(FamilyAssessmentContact As FamilyAssessmentContact) As Integer Implements ICertificationDataService.AddOrUpdateFamilyAssessmentContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateFamilyAssessmentContact(FamilyAssessmentContact)
    End Function

    ''' <summary>
    ''' Function to get family assessment answers
    ''' </summary>
    ''' <param name="FamilyAssessmentContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetFamilyAssessmentAnswers(FamilyAssessmentContactID As Integer) As List(Of AssessmentAnswer) Implements ICertificationDataService.GetFamilyAssessmentAnswers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFamilyAssessmentAnswers(FamilyAssessmentContactID)
    End Function

    ''' <summary>
    ''' Function to add or update family assessment answer
    ''' </summary>
    ''' <param name="FamilyAssessmentContactID"></param>
    ''' <param name="AssessmentAnswer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateFamilyAssessmentAnswer(FamilyAssessmentContactID As Integer, AssessmentAnswer As AssessmentAnswer) As Integer Implements ICertificationDataService.AddOrUpdateFamilyAssessmentAnswer
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateFamilyAssessmentAnswer(FamilyAssessmentContactID, AssessmentAnswer)
    End Function

    ''' <summary>
    ''' Function to get Family assessment contact by family id
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetFamilyAssessmentContactByFamilyID(FamilyID As Integer) As FamilyAssessmentContact Implements ICertificationDataService.GetFamilyAssessmentContactByFamilyID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFamilyAssessmentContactByFamilyID(FamilyID)
    End Function

    ''' <summary>
    ''' Function to get Family assessment Contact history
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetFamilyAssessmentContactHistory(FamilyID As Integer) As List(Of FamilyAssessmentContact) Implements ICertificationDataService.GetFamilyAssessmentContactHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFamilyAssessmentContactHistory(FamilyID)
    End Function
    ''' <summary>
    ''' Function to Get Latest Height For Woman from Her Childbearing History
    ''' </summary>
    ''' <param name="PregnancyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWomanLatestHeight(PregnancyID As Integer) As Length Implements ICertificationDataService.GetWomanLatestHeight
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanLatestHeight(PregnancyID)
    End Function
    ''' <summary>
    ''' Function to Add or Update Child  Anthropometric Contact
    ''' </summary>
    ''' <param name="ChildID"></param>
    ''' <param name="Contact"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateAnthropometricContact(ChildID As Integer, Contact As ChildAnthropometricContact, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateAnthropometricContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateAnthropometricContact(ChildID, Contact, ScannedDocumentIDs)
    End Function
    ''' <summary>
    ''' Function to Get Child Anthropometric History
    ''' </summary>
    ''' <param name="ChildID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAnthropometricContactHistoryForChild(ChildID As Integer) As List(Of ChildAnthropometricContactHistoryItem) Implements ICertificationDataService.GetAnthropometricContactHistoryForChild
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAnthropometricContactHistoryForChild(ChildID)
    End Function
    ''' <summary>
    ''' Function to Get Woman Anthropometric History
    ''' </summary>
    ''' <param name="WomanID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetAnthropometricContactHistoryForWoman(WomanID As Integer) As List(Of WomanAnthropometricContactHistoryItem) Implements ICertificationDataService.GetAnthropometricContactHistoryForWoman
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAnthropometricContactHistoryForWoman(WomanID)
    End Function
    ''' <summary>
    ''' Function to Remove an Anthropometric Contact History Item based on ID
    ''' </summary>
    ''' <param name="ID"></param>
    ''' <remarks></remarks>
    Sub RemoveAnthropometricContact(ID As Integer) Implements ICertificationDataService.RemoveAnthropometricContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.RemoveAnthropometricContact(ID)
    End Sub
    ''' <summary>
    ''' Function to Save/Update Woman Anthropometric Contact
    ''' </summary>
    ''' <param name="WomanAnthroprometricContact"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateWomanAnthropometricContact(ByRef WomanAnthroprometricContact As WomanAnthropometricContact, ByRef ScannedDocumentIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateWomanAnthropometricContact
        ' The contact itself is ByRef. After the call, the caller's variable refers to the
        ' instance the service sent back, not the original object, so other references to the
        ' original do not see its changes. ScannedDocumentIDs is replaced in the same way.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateWomanAnthropometricContact(WomanAnthroprometricContact, ScannedDocumentIDs)
    End Function
    ''' <summary>
    ''' Method to update the weight of a woman anthropometric contact
    ''' </summary>
    ''' <param name="AnthropometricContactID"></param>
    ''' <param name="TotalWeightInGrams"></param>
    ''' <remarks></remarks>
    Sub UpdateWomanAnthropometricContactWeight(AnthropometricContactID As Integer, TotalWeightInGrams As Decimal) Implements ICertificationDataService.UpdateWomanAnthropometricContactWeight
        ' The weight is sent in grams as a Decimal. No unit conversion happens here.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.UpdateWomanAnthropometricContactWeight(AnthropometricContactID, TotalWeightInGrams)
    End Sub
    ''' <summary>
    ''' Method to delete an anthropometric contact history item
    ''' </summary>
    ''' <param name="ID"></param>
    ''' <remarks></remarks>
    Sub DeleteAnthropometricContactHistoryItem(ID As Integer) Implements ICertificationDataService.DeleteAnthropometricContactHistoryItem
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.DeleteAnthropometricContactHistoryItem(ID)
    End Sub
    ''' <summary>
    ''' Function to Get Pregnancy By WomanId and MeasurementDate
    ''' </summary>
    ''' <param name="WomanID"></param>
    ''' <param name="MeasurementDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPregnancyByWomanIdAndMeasurementDate(WomanID As Integer, MeasurementDate As Date) As Pregnancy Implements ICertificationDataService.GetPregnancyByWomanIdAndMeasurementDate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancyByWomanIdAndMeasurementDate(WomanID, MeasurementDate)
    End Function
    ''' <summary>
    ''' Function to Get Weight to Age Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWeightToAgeStatistics() As IList(Of WeightToAge) Implements ICertificationDataService.GetWeightToAgeStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' ToList turns the proxy result into a List for the IList return type. The same applies to
        ' each statistics table below.
        Return m_Svc.GetWeightToAgeStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get Weight to Age Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWHOWeightToAgeStatistics() As IList(Of WHOWeightToAge) Implements ICertificationDataService.GetWHOWeightToAgeStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWHOWeightToAgeStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get Weight to Gestation Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWeightToGestationStatistics() As IList(Of WeightToGestation) Implements ICertificationDataService.GetWeightToGestationStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWeightToGestationStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get Length to Age Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetLengthToAgeStatistics() As IList(Of LengthToAge) Implements ICertificationDataService.GetLengthToAgeStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLengthToAgeStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get Length to Age Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWHOLengthToAgeStatistics() As IList(Of WHOLengthToAge) Implements ICertificationDataService.GetWHOLengthToAgeStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWHOLengthToAgeStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get Stature to Age Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetStatureToAgeStatistics() As IList(Of StatureToAge) Implements ICertificationDataService.GetStatureToAgeStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStatureToAgeStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get Weight to Stature Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWeightToStatureStatistics() As IList(Of WeightToStature) Implements ICertificationDataService.GetWeightToStatureStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWeightToStatureStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get Weight to Length Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWeightToLengthStatistics() As IList(Of WeightToLength) Implements ICertificationDataService.GetWeightToLengthStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWeightToLengthStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get Weight to Length Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWHOWeightToLengthStatistics() As IList(Of WHOWeightToLength) Implements ICertificationDataService.GetWHOWeightToLengthStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWHOWeightToLengthStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get HC to Age Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetHCToAgeStatistics() As IList(Of HCToAge) Implements ICertificationDataService.GetHCToAgeStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetHCToAgeStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to Get WHO HC to Age Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWHOHCToAgeStatistics() As IList(Of WHOHCToAge) Implements ICertificationDataService.GetWHOHCToAgeStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWHOHCToAgeStatistics().ToList
    End Function
    ''' <summary>
    '''   Function to Get BMI to Age Statistics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBMIToAgeStatistics() As IList(Of BMIToAge) Implements ICertificationDataService.GetBMIToAgeStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBMIToAgeStatistics().ToList
    End Function
    ''' <summary>
    ''' Function to get child by pregnancy outcome id
    ''' </summary>
    ''' <param name="PregnancyOutcomeID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetChild(PregnancyOutcomeID As Integer) As Child Implements ICertificationDataService.GetChild
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChild(PregnancyOutcomeID)
    End Function
    ''' <summary>
    ''' Retrieves a PregnancyOutcome entity based on a given PregnancyOutcomeID
    ''' </summary>
    ''' <param name="PregnancyOutcomeID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPregnancyOutcomeByID(PregnancyOutcomeID As Integer) As PregnancyOutcome Implements ICertificationDataService.GetPregnancyOutcomeByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancyOutcomeByID(PregnancyOutcomeID)
    End Function
    ''' <summary>
    ''' Retrieves a List of all PregnancyOutcomes associated with a given PregnancyID
    ''' ordered by LastModifiedDate
    ''' </summary>
    ''' <param name="PregnancyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPregnancyOutcomesByPregnancyID(PregnancyID As Integer) As List(Of PregnancyOutcome) Implements ICertificationDataService.GetPregnancyOutcomesByPregnancyID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancyOutcomesByPregnancyID(PregnancyID)
    End Function
    ''' <summary>
    ''' Retrieves a Pregnancy entity related to a PregnancyOutcome via PregnancyBirthResult
    ''' </summary>
    ''' <param name="PregnancyOutcomeID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPregnancy(PregnancyOutcomeID As Integer) As Pregnancy Implements ICertificationDataService.GetPregnancy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancy(PregnancyOutcomeID)
    End Function
    ''' <summary>
    ''' Deletes  a Pregnancy entity + its related PregnancyBirthResult-PregnancyOutcome entities
    ''' based on a given PregnancyID
    ''' </summary>
    ''' <param name="PregnancyID"></param>
    ''' <remarks></remarks>
    Sub DeletePregnancyFromHistory(PregnancyID As Integer) Implements ICertificationDataService.DeletePregnancyFromHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.DeletePregnancyFromHistory(PregnancyID)
    End Sub

    ''' <summary>
    ''' Removes a given PregnancyOutcome OR
    ''' Retrieves or creates a PregnancyOutcome instance populated with PregnancyBirthResultID
    ''' </summary>
    ''' <param name="PregnancyBirthResultID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function CreatePregnancyOutcome(PregnancyBirthResultID As Integer, ChildID As Integer) As PregnancyOutcome Implements ICertificationDataService.CreatePregnancyOutcome
        ' Takes both a birth-result identifier and a child identifier. Whether an existing outcome
        ' is returned or a new one is created is decided by the service; this wrapper only
        ' forwards.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CreatePregnancyOutcome(PregnancyBirthResultID, ChildID)
    End Function
    ''' <summary>
    ''' Updates a given existing PregnancyOutcome
    ''' </summary>
    ''' <param name="PregnancyOutcome"></param>
    ''' <remarks></remarks>
    Sub UpdatePregnancyOutcome(PregnancyOutcome As PregnancyOutcome) Implements ICertificationDataService.UpdatePregnancyOutcome
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.UpdatePregnancyOutcome(PregnancyOutcome)
    End Sub
    ''' <summary>
    ''' Inserts / Updates a given  PregnancyOutcome instance
    ''' </summary>
    ''' <param name="PregnancyOutcome"></param>
    ''' <remarks></remarks>
    Function SavePregnancyOutcome(PregnancyOutcome As PregnancyOutcome) As Integer Implements ICertificationDataService.SavePregnancyOutcome
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SavePregnancyOutcome(PregnancyOutcome)
    End Function

    ''' <summary>
    ''' Function to DELETE PREGNANCY ON HISTORY TAB
    ''' </summary>
    ''' <param name="PregnancyOutcomeID"></param>
    ''' <remarks></remarks>
    Sub DeletePregnancyOutcome(PregnancyOutcomeID As Integer) Implements ICertificationDataService.DeletePregnancyOutcome
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.DeletePregnancyOutcome(PregnancyOutcomeID)
    End Sub
    ''' <summary>
    ''' Function to check individual participation in WIC during pregnancy
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="PregnancyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function FindWicParticipationDuringPregnancy(IndividualID As Integer, PregnancyID As Integer) As Boolean Implements ICertificationDataService.FindWicParticipationDuringPregnancy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.FindWicParticipationDuringPregnancy(IndividualID, PregnancyID)
    End Function
    ''' <summary>
    ''' Function to find the participation of Mother during Child's Pregnancy
    ''' </summary>
    ''' <param name="WomanID"></param>
    ''' <param name="PregnancyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function FindWhetherMotherWasWicParticipantDuringPregnancy(WomanID As Integer, PregnancyID As Integer) As Boolean Implements ICertificationDataService.FindWhetherMotherWasWicParticipantDuringPregnancy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.FindWhetherMotherWasWicParticipantDuringPregnancy(WomanID, PregnancyID)
    End Function
    ''' <summary>
    ''' Function to Get Linked Children By Family Id
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetLinkedChildrenByFamilyID(FamilyID As Integer) As List(Of Individual) Implements ICertificationDataService.GetLinkedChildrenByFamilyID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLinkedChildrenByFamilyID(FamilyID)
    End Function
    ''' <summary>
    ''' Function to Get Pregnancy Outcome Linked To Linked Children Ids which are in WBR table by Family Id
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPregnancyOutcomeForLinkedChildrenIDsLessThanOneYearOld(FamilyID As Integer) As List(Of PregnancyOutcome) Implements ICertificationDataService.GetPregnancyOutcomeForLinkedChildrenIDsLessThanOneYearOld
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancyOutcomeForLinkedChildrenIDsLessThanOneYearOld(FamilyID)
    End Function
    ''' <summary>
    ''' Function to Get Linked Child IDs less than One year
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetLinkedChildrenIDsLessThanOneYearOld(FamilyID As Integer) As List(Of Integer) Implements ICertificationDataService.GetLinkedChildrenIDsLessThanOneYearOld
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLinkedChildrenIDsLessThanOneYearOld(FamilyID)
    End Function
    ''' <summary>
    ''' Function to Add Or Update Breast Feeding Contact
    ''' </summary>
    ''' <param name="BreastFeedingContact"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateBreastfeedingContact(BreastFeedingContact As BreastFeedingContact) As Integer Implements ICertificationDataService.AddOrUpdateBreastfeedingContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateBreastfeedingContact(BreastFeedingContact)
    End Function
    ''' <summary>
    ''' Function to Delete Breast Feeding Contact
    ''' </summary>
    ''' <param name="BreastFeedingContactID"></param>
    ''' <remarks></remarks>
    Sub DeleteBreastfeedingContact(BreastFeedingContactID As Integer) Implements ICertificationDataService.DeleteBreastfeedingContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.DeleteBreastfeedingContact(BreastFeedingContactID)
    End Sub
    ''' <summary>
    ''' Function to Get Breast Feeding Contact for Child
    ''' </summary>
    ''' <param name="ChildID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBreastfeedingContactForChild(ChildID As Integer) As BreastFeedingContact Implements ICertificationDataService.GetBreastfeedingContactForChild
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBreastfeedingContactForChild(ChildID)
    End Function
    ''' <summary>
    ''' Function to Get Breast feeding Contact for Woman
    ''' </summary>
    ''' <param name="WomanID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBreastfeedingContactForWoman(WomanID As Integer) As BreastFeedingContact Implements ICertificationDataService.GetBreastfeedingContactForWoman
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBreastfeedingContactForWoman(WomanID)
    End Function
    ''' <summary>
    ''' Function to Save Or Update Breastfeeding Contact Complication (Note: This function being used)
    ''' </summary>
    ''' <param name="BreastfeedingContactID"></param>
    ''' <param name="BreastfeedingComplicationID"></param>
    ''' <remarks></remarks>
    Function AddBreastfeedingContactComplication(BreastfeedingContactID As Integer, BreastfeedingComplicationID As Integer) As BreastFeedingContactComplication Implements ICertificationDataService.AddBreastfeedingContactComplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddBreastfeedingContactComplication(BreastfeedingContactID, BreastfeedingComplicationID)
    End Function
    ''' <summary>
    ''' Function to Delete All BreastFeeding Contact Complications
    ''' </summary>
    ''' <param name="BreastfeedingContactID"></param>
    ''' <remarks></remarks>
    Sub DeleteAllBreastfeedingContactComplications(BreastfeedingContactID As Integer) Implements ICertificationDataService.DeleteAllBreastfeedingContactComplications
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.DeleteAllBreastfeedingContactComplications(BreastfeedingContactID)
    End Sub
    ''' <summary>
    ''' Function to Delete Selected BreastFeeding Contact Complications
    ''' </summary>
    ''' <param name="BreastfeedingContactID"></param>
    ''' <param name="ComplicationIds"></param>
    ''' <remarks></remarks>
    Sub DeleteBreastfeedingContactComplications(BreastfeedingContactID As Integer, ComplicationIds As List(Of Integer)) Implements ICertificationDataService.DeleteBreastfeedingContactComplications
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.DeleteBreastfeedingContactComplications(BreastfeedingContactID, ComplicationIds)
    End Sub
    ''' <summary>
    ''' Function to Get Breast Feeding Contact Complications
    ''' </summary>
    ''' <param name="BreastFeedingContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBreastfeedingContactComplications(BreastFeedingContactID As Integer) As List(Of BreastFeedingContactComplication) Implements ICertificationDataService.GetBreastfeedingContactComplications
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBreastfeedingContactComplications(BreastFeedingContactID)
    End Function
    ''' <summary>
    ''' Retrieves a BreastfeedingContact entity based on a given BreastfeedingContactID
    ''' </summary>
    ''' <param name="BreastFeedingContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBreastfeedingContact(BreastFeedingContactID As Integer) As BreastFeedingContact Implements ICertificationDataService.GetBreastfeedingContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBreastfeedingContact(BreastFeedingContactID)
    End Function
    ''' <summary>
    ''' Retrieves a List of BreastfeedingContact entities associated with a given IndividualId of either
    ''' a Woman or a Child ordered by ContactDate
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="IsWoman"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBreastfeedingContactsByIndividual(IndividualID As Integer, IsWoman As Boolean) As List(Of BreastFeedingContact) Implements ICertificationDataService.GetBreastfeedingContactsByIndividual
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBreastfeedingContactsByIndividual(IndividualID, IsWoman)
    End Function
    ''' <summary>
    ''' Function to Get the last BreastFeeding Contact
    ''' </summary>
    ''' <param name="BreastFeedingContactID"></param>
    ''' <param name="ContactDate"></param>
    ''' <param name="LinkedChildID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBreastfeedingContactByIndividualAndDate(BreastFeedingContactID As Integer, ContactDate As Date, LinkedChildID As Integer) As BreastFeedingContact Implements ICertificationDataService.GetBreastfeedingContactByIndividualAndDate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBreastfeedingContactByIndividualAndDate(BreastFeedingContactID, ContactDate, LinkedChildID)
    End Function
    ''' <summary>
    ''' Function to Get latest BrestFeedingContactByIndividual
    ''' </summary>
    ''' <param name="BreastFeedingContactID"></param>
    ''' <param name="LinkedChildID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetLatestBreastfeedingContactByIndividual(BreastFeedingContactID As Integer, LinkedChildID As Integer) As BreastFeedingContact Implements ICertificationDataService.GetLatestBreastfeedingContactByIndividual
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLatestBreastfeedingContactByIndividual(BreastFeedingContactID, LinkedChildID)
    End Function
    ''' <summary>
    ''' Function to Get Child Scanned Documents
    ''' </summary>
    ''' <param name="ChildID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetChildScannedDocuments(ChildID As Integer) As List(Of ChildScannedDocument) Implements ICertificationDataService.GetChildScannedDocuments
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildScannedDocuments(ChildID)
    End Function
    ''' <summary>
    ''' Function to get Children Ids of Multiples
    ''' </summary>
    ''' <param name="WomanID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetChildIDsOfMultiples(WomanID As Integer) As List(Of Integer) Implements ICertificationDataService.GetChildIDsOfMultiples
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildIDsOfMultiples(WomanID)
    End Function

    ''' <summary>
    ''' Method to save application
    ''' </summary>
    ''' <param name="mApplication"></param>
    ''' <remarks></remarks>
    Function SaveApplication(mApplication As Application) As Integer Implements ICertificationDataService.SaveApplication
        ' mApplication is sent as a copy and is not updated in place. Any identifier the service
        ' assigns reaches the caller only through the Integer result.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveApplication(mApplication)
    End Function

    ''' <summary>
    ''' Method to update woman interim category (if changed) to application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="WomanID"></param>
    ''' <param name="WICCategoryID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function UpdateApplicationAndWomanWICCategory(ApplicationID As Integer, WomanID As Integer, WICCategoryID As Integer) As Boolean Implements ICertificationDataService.UpdateApplicationAndWomanWICCategory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateApplicationAndWomanWICCategory(ApplicationID, WomanID, WICCategoryID)
    End Function
    ''' <summary>
    ''' Function to Get Application
    ''' </summary>
    ''' <param name="indID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetApplication(indID As Integer) As Application Implements ICertificationDataService.GetApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetApplication(indID)
    End Function

    ''' <summary>
    ''' Function to Retrieves a List of Application entities associated with a given IndividiualID
    ''' </summary>
    ''' <param name="individualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetApplications(individualID As Integer) As List(Of Application) Implements ICertificationDataService.GetApplications
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetApplications(individualID).ToList
    End Function
    ''' <summary>
    '''  Function to Get Pregnancy By Application ID
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPregnancyByApplicationID(ApplicationID As Integer) As Pregnancy Implements ICertificationDataService.GetPregnancyByApplicationID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancyByApplicationID(ApplicationID)
    End Function
    ''' <summary>
    ''' Function to Get Pregnancy By Pregnancy ID
    ''' </summary>
    ''' <param name="PregnancyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPregnancyByPregnancyID(PregnancyID As Integer) As Pregnancy Implements ICertificationDataService.GetPregnancyByPregnancyID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancyByPregnancyID(PregnancyID)
    End Function
    ''' <summary>
    ''' Function to Get Immunization contact for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetImmunizationContactForApplication(ApplicationID As Integer) As ImmunizationContact Implements ICertificationDataService.GetImmunizationContactForApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetImmunizationContactForApplication(ApplicationID)
    End Function
    ''' <summary>
    ''' Function to Get Bloodwork contact by ID (for INP)
    ''' </summary>
    ''' <param name="BloodworkContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBloodworkContactByID(BloodworkContactID As Integer) As BloodworkContact Implements ICertificationDataService.GetBloodworkContactByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBloodworkContactByID(BloodworkContactID)
    End Function

    ''' <summary>
    ''' Function to Get Lead Test contact by ID (for INP)
    ''' </summary>
    ''' <param name="LeadTestContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetLeadTestContactByID(LeadTestContactID As Integer) As LeadTestContact Implements ICertificationDataService.GetLeadTestContactByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLeadTestContactByID(LeadTestContactID)
    End Function

    ''' <summary>
    ''' Function to Get risk contact for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetRiskContactByApplication(ApplicationID As Integer) As RiskContact Implements ICertificationDataService.GetRiskContactByApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskContactByApplication(ApplicationID)
    End Function
    ''' <summary>
    ''' Function to Get Pregnancy Outcome By Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetPregnancyOutcomeByApplication(ApplicationID As Integer) As PregnancyOutcome Implements ICertificationDataService.GetPregnancyOutcomeByApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancyOutcomeByApplication(ApplicationID)
    End Function
    ''' <summary>
    ''' Function to Get Social Contact by Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetSocialContactByApplication(ApplicationID As Integer) As SocialContact Implements ICertificationDataService.GetSocialContactByApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetSocialContactByApplication(ApplicationID)
    End Function
    ''' <summary>
    ''' Function to Get Dietary Contact by Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetDietaryContactByApplication(ApplicationID As Integer) As DietaryContact Implements ICertificationDataService.GetDietaryContactByApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDietaryContactByApplication(ApplicationID)
    End Function
    ''' <summary>
    ''' Function to Get Referral Contact By Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetReferralContactByApplication(ApplicationID As Integer) As ReferralContact Implements ICertificationDataService.GetReferralContactByApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetReferralContactByApplication(ApplicationID)
    End Function
    ''' <summary>
    ''' Function to Get Anthropometric Contact for Child
    ''' </summary>
    ''' <param name="AnthropometricContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetChildAnthropometricContact(AnthropometricContactID As Integer) As ChildAnthropometricContact Implements ICertificationDataService.GetChildAnthropometricContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildAnthropometricContact(AnthropometricContactID)
    End Function
    ''' <summary>
    ''' Function to Get Anthropometric Contact for Woman
    ''' </summary>
    ''' <param name="AnthropometricContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWomanAnthropometricContact(AnthropometricContactID As Integer) As WomanAnthropometricContact Implements ICertificationDataService.GetWomanAnthropometricContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanAnthropometricContact(AnthropometricContactID)
    End Function
    ''' <summary>
    ''' Function to Get Social Contact by ID
    ''' </summary>
    ''' <param name="SocialContactID"></param>
    ''' <param name="IsChild"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetSocialContact(SocialContactID As Integer, IsChild As Boolean) As SocialContact Implements ICertificationDataService.GetSocialContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetSocialContact(SocialContactID, IsChild)
    End Function
    ''' <summary>
    ''' Function to Get Woman Social contact by ID
    ''' </summary>
    ''' <param name="SocialContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWomanSocialContact(SocialContactID As Integer) As WomanSocialContact Implements ICertificationDataService.GetWomanSocialContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanSocialContact(SocialContactID)
    End Function
    ''' <summary>
    ''' Function to Get Child Social contact by ID
    ''' </summary>
    ''' <param name="SocialContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetChildSocialContact(SocialContactID As Integer) As ChildSocialContact Implements ICertificationDataService.GetChildSocialContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildSocialContact(SocialContactID)
    End Function
    ''' <summary>
    ''' Function to Get DietaryContact by Id
    ''' </summary>
    ''' <param name="DietaryContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetDietaryContact(DietaryContactID As Integer) As DietaryContact Implements ICertificationDataService.GetDietaryContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDietaryContact(DietaryContactID)
    End Function
    ''' <summary>
    ''' Function to Get Family Assessment Contact by Id
    ''' </summary>
    ''' <param name="FamilyAssessmentContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetFamilyAssessmentContact(FamilyAssessmentContactID As Integer) As FamilyAssessmentContact Implements ICertificationDataService.GetFamilyAssessmentContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFamilyAssessmentContact(FamilyAssessmentContactID)
    End Function

    ''' <summary>
    ''' Function to Get Immunization Contact by ID
    ''' </summary>
    ''' <param name="ImmunizationContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetImmunizationContactByID(ImmunizationContactID As Integer) As ImmunizationContact Implements ICertificationDataService.GetImmunizationContactByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetImmunizationContactByID(ImmunizationContactID)
    End Function
    ''' <summary>
    ''' Function to Get Referral Contact
    ''' </summary>
    ''' <param name="ReferralContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetReferralContact(ReferralContactID As Integer) As ReferralContact Implements ICertificationDataService.GetReferralContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetReferralContact(ReferralContactID)
    End Function
    ''' <summary>
    ''' Function to Add or Update Immunization Contact for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="ImmunizationContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateImmunizationContactForApplication(ApplicationID As Integer, ImmunizationContactID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdateImmunizationContactForApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateImmunizationContactForApplication(ApplicationID, ImmunizationContactID)
    End Function
    ''' <summary>
    ''' Function to add/update pregnancy to Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="PregnancyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdatePregnancy(ApplicationID As Integer, PregnancyID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdatePregnancy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdatePregnancy(ApplicationID, PregnancyID)
    End Function
    ''' <summary>
    ''' Function to Add or Update BloodworkContact for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="BloodworkContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateBloodworkContactForApplication(ApplicationID As Integer, BloodworkContactID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdateBloodworkContactForApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateBloodworkContactForApplication(ApplicationID, BloodworkContactID)
    End Function

    ''' <summary>
    ''' Function to Add or Update LeadTestContact for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="LeadTestContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateLeadTestContactForApplication(ApplicationID As Integer, LeadTestContactID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdateLeadTestContactForApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateLeadTestContactForApplication(ApplicationID, LeadTestContactID)
    End Function
    ''' <summary>
    ''' Function to Add or Update AnthropometricContact for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="AnthropometricContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateAnthropometricContactForApplication(ApplicationID As Integer, AnthropometricContactID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdateAnthropometricContactForApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateAnthropometricContactForApplication(ApplicationID, AnthropometricContactID)
    End Function

    ''' <summary>
    ''' Function to Add or Update PregnancyOutcome for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="PregnancyOutcomeID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdatePregnancyOutcome(ApplicationID As Integer, PregnancyOutcomeID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdatePregnancyOutcome
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdatePregnancyOutcome(ApplicationID, PregnancyOutcomeID)
    End Function

    ''' <summary>
    ''' Function to Add or Update SocialContact for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="SocialContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateSocialContactForApplication(ApplicationID As Integer, SocialContactID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdateSocialContactForApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateSocialContactForApplication(ApplicationID, SocialContactID)
    End Function

    ''' <summary>
    ''' Function to Add or Update DietaryContact for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="DietaryContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateDietaryContactForApplication(ApplicationID As Integer, DietaryContactID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdateDietaryContactForApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateDietaryContactForApplication(ApplicationID, DietaryContactID)
    End Function

    ''' <summary>
    ''' Function to Add or Update RiskContact for Application (assign Risk Contact ID to Application's Risk Contact property!)
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="RiskContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateRiskContactForApplication(ApplicationID As Integer, RiskContactID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdateRiskContactForApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateRiskContactForApplication(ApplicationID, RiskContactID)
    End Function

    ''' <summary>
    ''' Function to Add or Update Referral Contact By Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="ReferralContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function AddOrUpdateReferralContact(ApplicationID As Integer, ReferralContactID As Integer) As Boolean Implements ICertificationDataService.AddOrUpdateReferralContact
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateReferralContact(ApplicationID, ReferralContactID)
    End Function

    ''' <summary>
    ''' Function to create new record for application table for child
    ''' </summary>
    ''' <param name="NewApplication"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function StartNewApplicationForChild(NewApplication As Application, Individual As Individual, FamilyObj As Family) As Application Implements ICertificationDataService.StartNewApplicationForChild
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.StartNewApplicationForChild(NewApplication, Individual, FamilyObj)
    End Function

    ''' <summary>
    ''' Function to create new record for application for woman
    ''' </summary>
    ''' <param name="NewApplication"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function StartNewApplicationForWoman(NewApplication As Application, Woman As Woman, WicCategoryID As Integer, FamilyObj As Family) As Application Implements ICertificationDataService.StartNewApplicationForWoman
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.StartNewApplicationForWoman(NewApplication, Woman, WicCategoryID, FamilyObj)
    End Function


    ''' <summary>
    ''' Function to Get Child Anthropmetric Summary for Application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetChildAnthroContactSummary(ApplicationID As Integer) As AnthroContactSummary Implements ICertificationDataService.GetChildAnthroContactSummary
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildAnthroContactSummary(ApplicationID)
    End Function
    ''' <summary>
    ''' Updates Application as Expired / Ineligible / Complete depending on BioChemicalStatus
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="InEligibilityReasonID"></param>
    ''' <param name="InEligibilityDeterminedByAppUserID"></param>
    ''' <remarks></remarks>
    Function UpdateApplicationAsInEligible(ApplicationID As Integer, InEligibilityReasonID As Integer, InEligibilityDeterminedByAppUserID As Integer) As Boolean Implements ICertificationDataService.UpdateApplicationAsInEligible
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateApplicationAsInEligible(ApplicationID, InEligibilityReasonID, InEligibilityDeterminedByAppUserID)
    End Function
    ''' <summary>
    ''' Updates Application as Expired
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <remarks></remarks>
    Function UpdateApplicationAsExpired(ApplicationID As Integer) As Boolean Implements ICertificationDataService.UpdateApplicationAsExpired
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateApplicationAsExpired(ApplicationID)
    End Function
    ''' <summary>
    ''' Function to Get Woman Anthropometric Contact
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWomanAnthroContactSummary(ApplicationID As Integer) As AnthroContactSummary Implements ICertificationDataService.GetWomanAnthroContactSummary
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanAnthroContactSummary(ApplicationID)
    End Function

    ''' <summary>
    ''' Function to Get Biochemical Contact Summary
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetBioChemicalContactSummary(ApplicationID As Integer) As BioChemicalContactSummary Implements ICertificationDataService.GetBioChemicalContactSummary
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBioChemicalContactSummary(ApplicationID)
    End Function

    ''' <summary>
    ''' Function to Get Woman Health summary
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetWomanHealthSummary(ApplicationID As Integer) As WomanHealthSummary Implements ICertificationDataService.GetWomanHealthSummary
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanHealthSummary(ApplicationID)
    End Function

    ''' <summary>
    ''' Function to Get Child Health Summary
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetChildHealthSummary(ApplicationID As Integer) As ChildHealthSummary Implements ICertificationDataService.GetChildHealthSummary
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildHealthSummary(ApplicationID)
    End Function


    ''' <summary>
    ''' Function to update proof of identity for application
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <param name="IdentificationProofID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function UpdateIdentityDocumentforApplication(ApplicationID As Integer, IdentificationProofID As Integer?) As Boolean Implements ICertificationDataService.UpdateIdentityDocumentforApplication
        ' IdentificationProofID may be Nothing and is forwarded as Nothing. The residence-proof
        ' update below takes a nullable identifier in the same way.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateIdentityDocumentforApplication(ApplicationID, IdentificationProofID)
    End Function

    ''' <summary>
    ''' Function to update proof of residence for family
    ''' </summary>
    ''' <param name="FamilyID"></param>
    ''' <param name="ResidenceProofID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function UpdateResidenceProofforFamily(FamilyID As Integer, ResidenceProofID As Integer?) As Boolean Implements ICertificationDataService.UpdateResidenceProofforFamily
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateResidenceProofforFamily(FamilyID, ResidenceProofID)
    End Function

    ''' <summary>
    ''' Function to update application if the woman's WIC category is changed through Category Decision process
    ''' </summary>
    ''' <param name="Application"></param>
    ''' <returns></returns>
    Function UpdateApplicationWithWICCategoryChangeProcess(Application As Application) As Boolean Implements ICertificationDataService.UpdateApplicationWithWICCategoryChangeProcess
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateApplicationWithWICCategoryChangeProcess(Application)
    End Function

    ''' <summary>
    ''' Function to Get Individual WIC Status
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetIndividualWICStatus(IndividualID As Integer) As WicStatus Implements ICertificationDataService.GetIndividualWICStatus
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIndividualWICStatus(IndividualID)
    End Function
    ''' <summary>
    ''' Function to Update Pregnany Proof for a Individual
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="ProofOfPregnancyID"></param>
    ''' <remarks></remarks>
    Sub UpdatePregnanyProofVerification(IndividualID As Integer, ProofOfPregnancyID As Integer?) Implements ICertificationDataService.UpdatePregnanyProofVerification
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.UpdatePregnanyProofVerification(IndividualID, ProofOfPregnancyID)
    End Sub

    ''' <summary>
    ''' Function to  Check and Mark Certification as Full for Presumptive RF
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function CheckAndMarkCertificationAsFullForPresumptiveRF(IndividualID As Integer) As Boolean Implements ICertificationDataService.CheckAndMarkCertificationAsFullForPresumptiveRF
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CheckAndMarkCertificationAsFullForPresumptiveRF(IndividualID)
    End Function

    ''' <summary>
    ''' Function to Get Application's Contact Status
    ''' </summary>
    ''' <param name="ApplicationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetApplicationContactStatus(ApplicationID As Integer) As Dictionary(Of String, Integer) Implements ICertificationDataService.GetApplicationContactStatus
        ' The dictionary is deserialised from the service response and returned as is. Its keys
        ' and values are whatever the service produces.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetApplicationContactStatus(ApplicationID)
    End Function


    ''' <summary>
    '''  Function to Get all risk contacts for an individual 
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAllRiskContacts(IndividualID As Integer) As System.Collections.Generic.IList(Of RiskContact) Implements ICertificationDataService.GetAllRiskContacts
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllRiskContacts(IndividualID).ToList
    End Function

    ''' <summary>
    ''' Function to Get Risk Contact History for Individual
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetRiskContactHistory(IndividualID As Integer) As List(Of Tuple(Of RiskContact, Date, Date, Integer)) Implements ICertificationDataService.GetRiskContactHistory
        ' Each history entry is a tuple of a risk contact, two dates and an integer, passed
        ' through unchanged. The meaning of each tuple position is defined by the service.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskContactHistory(IndividualID)
    End Function

    ''' <summary>
    ''' Get a risk contact object with details
    ''' </summary>
    ''' <param name="RiskContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetRiskContactByID(RiskContactID As Integer) As RiskContact Implements ICertificationDataService.GetRiskContactByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskContactByID(RiskContactID)
    End Function

    ''' <summary>
    ''' Function to Save RiskContact
    ''' </summary>
    ''' <param name="RiskContact"></param>
    ''' <param name="IndividualID"></param>
    ''' <param name="RiskContactDetailIDs"></param>
    ''' <param name="ScannedDocumentIDs"></param>
    ''' <returns>RiskContactID</returns>
    ''' <remarks></remarks>
    Public Function AddOrUpdateRiskContact(ByRef RiskContact As RiskContact, IndividualID As Integer, ByRef RiskContactDetailIDs As List(Of Integer), ByRef ScannedDocumentIDs As List(Of Integer)) As Integer Implements ICertificationDataService.AddOrUpdateRiskContact
        ' RiskContact is ByRef, so the caller's variable is replaced by the instance the service
        ' sent back. RiskContactDetailIDs and ScannedDocumentIDs are ByRef outputs, and the
        ' Integer result is the saved contact's identifier, as the summary states.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateRiskContact(RiskContact, IndividualID, RiskContactDetailIDs, ScannedDocumentIDs)
    End Function

    ''' <summary>
    ''' Function to Get assigned risk contact detail list for an individual 
    ''' </summary>
    ''' <param name="IndividualId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAssignedRiskContactDetails(IndividualId As Integer) As System.Collections.Generic.IList(Of RiskContactDetail) Implements ICertificationDataService.GetAssignedRiskContactDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAssignedRiskContactDetails(IndividualId).ToList
    End Function

    ''' <summary>
    ''' Function to Get an individual through - risk contact 
    ''' </summary>
    ''' <param name="RiskContactID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetIndividual(RiskContactID As Integer) As Individual Implements ICertificationDataService.GetIndividual
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIndividual(RiskContactID)
    End Function

    ''' <summary>
    ''' Returns a list of  Operator objects (i.e. CT-0027 configuration data)
    ''' </summary>
    ''' <returns>A list of Operator objects (i.e. CT-0027 configuration data)</returns>
    ''' <remarks></remarks>
    Public Function GetOperators() As List(Of [Operator]) Implements ICertificationDataService.GetOperators
        ' Operator is in square brackets because it is a reserved word in VB. The brackets let the
        ' model type keep that name.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetOperators()
    End Function


    ''' <summary>
    ''' Returns a list of  AltitudeBloodWorkAdjustment objects (i.e. CT-0028 configuration data)
    ''' </summary>
    ''' <returns>A list of Altitude BloodWork Adjustments)</returns>
    Public Function GetAltitudeBloodWorkAdjustments() As List(Of AltitudeBloodWorkAdjustment) Implements ICertificationDataService.GetAltitudeBloodWorkAdjustments
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAltitudeBloodWorkAdjustments()
    End Function

    ''' <summary>
    '''     Gets a list of Risk Age Categories as configured in "Element Thresholds" list (CT-0028 configuration data) 
    ''' </summary>
    ''' <returns>List of RiskAgeCategory Objects</returns>
    Public Function GetRiskAgeCategories() As List(Of RiskAgeCategory) Implements ICertificationDataService.GetRiskAgeCategories
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskAgeCategories()
    End Function

    ''' <summary>
    '''     Gets a list of Food Age Categories as configured in "Element Thresholds" list (CT-0028 configuration data) 
    ''' </summary>
    ''' <returns>List of FoodAgeCategory Objects</returns>
    ''' <remarks></remarks>
    Public Function GetFoodAgeCategories() As List(Of FoodAgeCategory) Implements ICertificationDataService.GetFoodAgeCategories
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFoodAgeCategories()
    End Function


    ''' <summary>
    '''    Gets a list of Risk Thresholds as configured in "Element Thresholds" list (CT-0028 configuration data) 
    ''' </summary>
    ''' <returns>List of Risk Thresholds</returns>
    Public Function GetRiskThresholds() As List(Of RiskThreshold) Implements ICertificationDataService.GetRiskThresholds
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskThresholds()
    End Function

    ''' <summary>
    '''    Get a list of risk codes with a RiskFactorID
    ''' </summary>
    ''' <returns>List of RiskCodes</returns>
    Public Function GetRiskCodes() As List(Of RiskCode) Implements ICertificationDataService.GetRiskCodes
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskCodes()
    End Function

    ''' <summary>
    '''  Update Risk Code of type Health Form
    ''' </summary>
    ''' <param name="RiskCodeID"></param>
    ''' <param name="IsHighRisk"></param>
    ''' <param name="IsActive"></param>
    ''' <param name="TypeID"></param>
    ''' <returns>Boolean</returns>
    Public Function UpdateRiskCodeAndRiskAssignmentType(RiskCodeID As Integer, IsHighRisk As Boolean, IsActive As Boolean, TypeID As Integer) As Boolean Implements ICertificationDataService.UpdateRiskCodeAndRiskAssignmentType
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateRiskCodeAndRiskAssignmentType(RiskCodeID, IsHighRisk, IsActive, TypeID)
    End Function

    ''' <summary>
    '''   Function to Get Risk Factors
    ''' </summary>
    ''' <returns>List of Risk Factors</returns>
    ''' <remarks></remarks>
    Public Function GetRiskFactors() As List(Of RiskFactor) Implements ICertificationDataService.GetRiskFactors
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskFactors()
    End Function

    ''' <summary>
    '''     Function to Get Risk Factor Assignment Types
    ''' </summary>
    ''' <returns>Returns a list of risk factor assignment types</returns>
    Public Function GetRiskFactorAssignmentTypes() As List(Of RiskFactorAssignmentType) Implements ICertificationDataService.GetRiskFactorAssignmentTypes
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskFactorAssignmentTypes()
    End Function

    ''' <summary>
    ''' Function to Get Anemia Cut Offs
    ''' </summary>
    ''' <returns>Returns a list of Anemia Cut Offs </returns>
    ''' <remarks></remarks>
    Public Function GetAnemiaCutOffs() As List(Of AnemiaCutOff) Implements ICertificationDataService.GetAnemiaCutOffs
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAnemiaCutOffs()
    End Function
    ''' <summary>
    ''' Function to Get Risk Factor Default Answers
    ''' </summary>
    ''' <returns>Returns a list of Risk Factor Default Answers</returns>
    Public Function GetRiskFactorDefaults() As List(Of RiskFactorDefault) Implements ICertificationDataService.GetRiskFactorDefaults
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskFactorDefaults()
    End Function

    ''' <summary>
    ''' Function to Get All Element Thresholds within Current Agency
    ''' </summary>
    ''' <returns>Returns a list of all WIC Element Thresholds</returns>
    Public Function GetWICElementThresholds() As List(Of WICElementThreshold) Implements ICertificationDataService.GetWICElementThresholds
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWICElementThresholds()
    End Function

    ''' <summary>
    ''' Function to Get All WIC Element Range Validations within Current Agency
    ''' </summary>
    ''' <returns>Returns a list of all WIC Element Range Validations</returns>
    Public Function GetWICElementRangeValidations() As List(Of WICElementRangeValidation) Implements ICertificationDataService.GetWICElementRangeValidations
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWICElementRangeValidations()
    End Function

    ''' <summary>
    '''     Function to Get Latest Updated To Date of Element Thresholds within Current Agency
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetWICElementThresholdsLatestUpdate() As Date Implements ICertificationDataService.GetWICElementThresholdsLatestUpdate
        ' Returns a single Date from the service. This wrapper does not cache it, so every call is
        ' a round trip. The same holds for each LatestUpdate member below.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWICElementThresholdsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of Element Range Validations within Current Agency
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetWICElementRangeValidationsLatestUpdate() As Date Implements ICertificationDataService.GetWICElementRangeValidationsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWICElementRangeValidationsLatestUpdate()
    End Function


    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of Risk Factors
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetRiskFactorsLatestUpdate() As Date Implements ICertificationDataService.GetRiskFactorsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskFactorsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of Risk Codes
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetRiskCodesLatestUpdate() As Date Implements ICertificationDataService.GetRiskCodesLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskCodesLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of Anemia Cut Offs
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetAnemiaCutOffsLatestUpdate() As Date Implements ICertificationDataService.GetAnemiaCutOffsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAnemiaCutOffsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of Income Eligibilities
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetIncomeEligibilitiesLatestUpdate() As Date Implements ICertificationDataService.GetIncomeEligibilitiesLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIncomeEligibilitiesLatestUpdate()
    End Function


    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of Self Declared Income Ranges
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetSelfDeclaredIncomeRangesLatestUpdate() As Date Implements ICertificationDataService.GetSelfDeclaredIncomeRangesLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetSelfDeclaredIncomeRangesLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of Adjunct Programs
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetAdjunctProgramsLatestUpdate() As Date Implements ICertificationDataService.GetAdjunctProgramsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAdjunctProgramsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to add or update certification termination
    ''' </summary>
    ''' <param name="CertificationTermination"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AddOrUpdateCertificationTermination(CertificationTermination As CertificationTermination) As Integer Implements ICertificationDataService.AddOrUpdateCertificationTermination
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AddOrUpdateCertificationTermination(CertificationTermination)
    End Function

    ''' <summary>
    ''' Function to get certification termination based on given certification
    ''' </summary>
    ''' <param name="CertificationID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetCertificationTermination(CertificationID As Integer) As CertificationTermination Implements ICertificationDataService.GetCertificationTermination
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCertificationTermination(CertificationID)
    End Function

    ''' <summary>
    ''' Function to update the deceased status for Child/Woman
    ''' </summary>
    ''' <param name="IndividualID"></param>
    ''' <param name="DeceasedDate"></param>
    ''' <param name="WicCategoryID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function UpdateIndividualDeceasedDate(IndividualID As Integer, DeceasedDate As Nullable(Of Date), WicCategoryID As Integer) As Boolean Implements ICertificationDataService.UpdateIndividualDeceasedDate
        ' DeceasedDate may be Nothing and is forwarded as Nothing, together with the category
        ' identifier.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateIndividualDeceasedDate(IndividualID, DeceasedDate, WicCategoryID)
    End Function

    ''' <summary>
    ''' Function to call Certification Batch process which runs daily
    ''' </summary>
    ''' <returns></returns>
    Public Function ProcessCertificationBatch() As Boolean Implements ICertificationDataService.ProcessCertificationBatch
        ' A single request-reply call. It is bounded by the send timeout configured on the
        ' binding, and a run longer than that reaches the caller as a TimeoutException even if the
        ' service keeps working. The same applies to the other batch and extract members.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessCertificationBatch()
    End Function

    ''' <summary>
    ''' Batch entry point with no parameters. The Boolean result is the service's own success flag,
    ''' and exceptions still propagate separately.
    ''' </summary>
    Function ProcessClinicNutritionEducation() As Boolean Implements ICertificationDataService.ProcessClinicNutritionEducation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessClinicNutritionEducation()
    End Function

    ''' <summary>
    ''' Batch entry point with no parameters. Its Boolean result and the way errors reach the caller
    ''' are the same as for the other batch calls.
    ''' </summary>
    Function ProcessClinicAutoDialer() As Boolean Implements ICertificationDataService.ProcessClinicAutoDialer
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessClinicAutoDialer()
    End Function

    ''' <summary>
    ''' Batch entry point with no parameters. Its Boolean result and the way errors reach the caller
    ''' are the same as for the other batch calls.
    ''' </summary>
    Function ProcessAutoEmailer() As Boolean Implements ICertificationDataService.ProcessAutoEmailer
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessAutoEmailer()
    End Function

    ''' <summary>
    ''' Batch entry point with no parameters. Its Boolean result and the way errors reach the caller
    ''' are the same as for the other batch calls.
    ''' </summary>
    Function ProcessAutoSMS() As Boolean Implements ICertificationDataService.ProcessAutoSMS
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessAutoSMS()
    End Function

    ''' <summary>
    ''' Batch entry point with no parameters. Its Boolean result and the way errors reach the caller
    ''' are the same as for the other batch calls.
    ''' </summary>
    Function ProcessClinicCheckOut() As Boolean Implements ICertificationDataService.ProcessClinicCheckOut
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessClinicCheckOut()
    End Function

    ''' <summary>
    ''' Batch entry point with no parameters. The file step and the FTP step below are separate
    ''' calls, so this wrapper does not enforce any order between them.
    ''' </summary>
    Function ProcessParticipantAndProgramCharacteristicsStudyFile() As Boolean Implements ICertificationDataService.ProcessParticipantAndProgramCharacteristicsStudyFile
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessParticipantAndProgramCharacteristicsStudyFile()
    End Function

    ''' <summary>
    ''' Batch entry point with no parameters. It runs independently of the file step above.
    ''' </summary>
    Function ProcessParticipantAndProgramCharacteristicsStudyFTP() As Boolean Implements ICertificationDataService.ProcessParticipantAndProgramCharacteristicsStudyFTP
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessParticipantAndProgramCharacteristicsStudyFTP()
    End Function

    ''' <summary>
    ''' The signature argument is sent as a copy. The returned Signature is the service's version
    ''' and should replace the caller's object, because the argument is not updated.
    ''' </summary>
    Function SaveorUpdateSignature(signature As Signature) As Signature Implements ICertificationDataService.SaveorUpdateSignature
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveorUpdateSignature(signature)
    End Function

    Function GetAllSignaturesForCertification(CertificationID As Integer) As List(Of Signature) Implements ICertificationDataService.GetAllSignaturesForCertification
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllSignaturesForCertification(CertificationID)
    End Function

    Function GetSignaturebyId(signatureId As Integer) As Signature Implements ICertificationDataService.GetSignaturebyId
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetSignaturebyId(signatureId)
    End Function

    ''' <summary>
    ''' Returns a date and a string as one tuple, unchanged from the service. The three audit
    ''' members below return the same shape.
    ''' </summary>
    Function GetBloodWorkAuditDetails(IndividualID As Integer) As Tuple(Of Date, String) Implements ICertificationDataService.GetBloodWorkAuditDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBloodWorkAuditDetails(IndividualID)
    End Function

    Function GetLeadTestAuditDetails(IndividualID As Integer) As Tuple(Of Date, String) Implements ICertificationDataService.GetLeadTestAuditDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLeadTestAuditDetails(IndividualID)
    End Function
    Function GetWomanAnthropometricAuditDetails(IndividualID As Integer) As Tuple(Of Date, String) Implements ICertificationDataService.GetWomanAnthropometricAuditDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanAnthropometricAuditDetails(IndividualID)
    End Function
    Function GetChildAnthopometricAuditDetails(IndividualID As Integer) As Tuple(Of Date, String) Implements ICertificationDataService.GetChildAnthopometricAuditDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildAnthopometricAuditDetails(IndividualID)
    End Function


    ''' <summary>
    ''' Returns a Date per record for comparison by the caller. This wrapper keeps no earlier value,
    ''' so every timestamp member is a fresh round trip.
    ''' </summary>
    Function GetIndividualApplicationTimeStamp(IndividualID As Integer) As Date Implements ICertificationDataService.GetIndividualApplicationTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIndividualApplicationTimeStamp(IndividualID)
    End Function
    Function GetIndividualActiveCertificationTimeStamp(IndividualID As Integer) As Date Implements ICertificationDataService.GetIndividualActiveCertificationTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIndividualActiveCertificationTimeStamp(IndividualID)
    End Function
    Function GetDietaryContactTimeStamp(DietaryContactID As Integer) As Date Implements ICertificationDataService.GetDietaryContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetDietaryContactTimeStamp(DietaryContactID)
    End Function
    Function GetChildSocialContactTimeStamp(SocialContactID As Integer) As Date Implements ICertificationDataService.GetChildSocialContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildSocialContactTimeStamp(SocialContactID)
    End Function
    Function GetWomanSocialContactTimeStamp(SocialContactID As Integer) As Date Implements ICertificationDataService.GetWomanSocialContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanSocialContactTimeStamp(SocialContactID)
    End Function
    Function GetIncomeContactTimeStamp(IncomeContactID As Integer) As Date Implements ICertificationDataService.GetIncomeContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIncomeContactTimeStamp(IncomeContactID)
    End Function
    Function GetFamilyAssessmentContactTimeStamp(FamilyAssessmentContactID As Integer) As Date Implements ICertificationDataService.GetFamilyAssessmentContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFamilyAssessmentContactTimeStamp(FamilyAssessmentContactID)
    End Function
    Function GetRiskContactTimeStamp(RiskContactID As Integer) As Date Implements ICertificationDataService.GetRiskContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetRiskContactTimeStamp(RiskContactID)
    End Function
    Function GetBloodworkContactTimeStamp(BloodworkContactID As Integer) As Date Implements ICertificationDataService.GetBloodworkContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBloodworkContactTimeStamp(BloodworkContactID)
    End Function
    Function GetLeadTestContactTimeStamp(LeadTestContactID As Integer) As Date Implements ICertificationDataService.GetLeadTestContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLeadTestContactTimeStamp(LeadTestContactID)
    End Function
    Function GetChildAnthroContactTimeStamp(AnthroContactID As Integer) As Date Implements ICertificationDataService.GetChildAnthroContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetChildAnthroContactTimeStamp(AnthroContactID)
    End Function
    Function GetWomanAnthroContactTimeStamp(AnthroContactID As Integer) As Date Implements ICertificationDataService.GetWomanAnthroContactTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWomanAnthroContactTimeStamp(AnthroContactID)
    End Function
    Function GetPregnancyTimeStamp(PregnancyID As Integer) As Date Implements ICertificationDataService.GetPregnancyTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancyTimeStamp(PregnancyID)
    End Function
    Function GetPregnancyOutcomeTimeStamp(PregnancyOutcomeID As Integer) As Date Implements ICertificationDataService.GetPregnancyOutcomeTimeStamp
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPregnancyOutcomeTimeStamp(PregnancyOutcomeID)
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of HCToAgeStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetHCToAgeStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetHCToAgeStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetHCToAgeStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of BMIToAgeStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetBMIToAgeStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetBMIToAgeStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBMIToAgeStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of LengthToAgeStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetLengthToAgeStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetLengthToAgeStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLengthToAgeStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of StatureToAgeStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetStatureToAgeStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetStatureToAgeStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStatureToAgeStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of WeightToAgeStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetWeightToAgeStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetWeightToAgeStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWeightToAgeStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of WeightToGestationStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetWeightToGestationStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetWeightToGestationStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWeightToGestationStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of WeightToLengthStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetWeightToLengthStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetWeightToLengthStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWeightToLengthStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of WeightToStatureStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    Public Function GetWeightToStatureStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetWeightToStatureStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWeightToStatureStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of WHOWeightToAgeStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    ''' <remarks></remarks>
    Public Function GetWHOWeightToAgeStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetWHOWeightToAgeStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWHOWeightToAgeStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of WHOLengthToAgeStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    ''' <remarks></remarks>
    Public Function GetWHOLengthToAgeStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetWHOLengthToAgeStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWHOLengthToAgeStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of WHOHCToAgeStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    ''' <remarks></remarks>
    Public Function GetWHOHCToAgeStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetWHOHCToAgeStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWHOHCToAgeStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' Function to Get Latest Updated (Modified Or Created) Date of WHOWeightToLengthStatistics
    ''' </summary>
    ''' <returns>Returns Date</returns>
    ''' <remarks></remarks>
    Public Function GetWHOWeightToLengthStatisticsLatestUpdate() As Date Implements ICertificationDataService.GetWHOWeightToLengthStatisticsLatestUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWHOWeightToLengthStatisticsLatestUpdate()
    End Function

    ''' <summary>
    ''' The argument is sent as a copy. The returned CertificationSignature is the saved version and
    ''' should be used in place of the argument.
    ''' </summary>
    Function SaveorUpdateCertificationSignature(certificationSignature As CertificationSignature) As CertificationSignature Implements ICertificationDataService.SaveorUpdateCertificationSignature
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveorUpdateCertificationSignature(certificationSignature)
    End Function

    Function GetCertificationSignaturebyId(id As Integer) As CertificationSignature Implements ICertificationDataService.GetCertificationSignaturebyId
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCertificationSignaturebyId(id)
    End Function

    Function GetCertificationSignaturebyfamilyId(familyId As Integer) As CertificationSignature Implements ICertificationDataService.GetCertificationSignaturebyfamilyId
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCertificationSignaturebyfamilyId(familyId)
    End Function

#Region " CT-1022 - Waitlist "
    Public Function GetWaitListByID(waitListID As Integer) As WaitList Implements ICertificationDataService.GetWaitListByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWaitListByID(waitListID)
    End Function
    Function IsIndividualOnWaitList(individualID As Integer) As Boolean Implements ICertificationDataService.IsIndividualOnWaitList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsIndividualOnWaitList(individualID)
    End Function
    ''' <summary>
    ''' waitListStatus is nullable and is forwarded as Nothing when no status is given. The enum is
    ''' the one nested in WaitList.
    ''' </summary>
    Public Function GetWaitListWithExtendedProperties(clinicID As Integer, firstName As String, lastName As String, waitListStatus As WaitList.WaitListStatus?) As List(Of WaitList) Implements ICertificationDataService.GetWaitListWithExtendedProperties
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWaitListWithExtendedProperties(clinicID, firstName, lastName, waitListStatus)
    End Function
    Public Function SaveWaitList(waitList As WaitList) As Integer Implements ICertificationDataService.SaveWaitList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveWaitList(waitList)
    End Function
    Public Sub WaitListNotifyForAppointment(waitListID As Integer) Implements ICertificationDataService.WaitListNotifyForAppointment
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.WaitListNotifyForAppointment(waitListID)
    End Sub
    Public Function GetCurrentWaitListCriteriaSetting() As WaitListCriteriaSetting Implements ICertificationDataService.GetCurrentWaitListCriteriaSetting
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCurrentWaitListCriteriaSetting()
    End Function

    Public Function SaveOrUpdateWaitListCriteriaSetting(WaitListCriteriaSetting As WaitListCriteriaSetting) As Integer Implements ICertificationDataService.SaveOrUpdateWaitListCriteriaSetting
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateWaitListCriteriaSetting(WaitListCriteriaSetting)
    End Function
    Public Function IsWaitListActive(clinicID As Integer) As Boolean Implements ICertificationDataService.IsWaitListActive
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsWaitListActive(clinicID)
    End Function
    Public Function GetWaitListCriterias(includeActive As Boolean) As List(Of WaitListCriteria) Implements ICertificationDataService.GetWaitListCriterias
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWaitListCriterias(includeActive)
    End Function
    ''' <summary>
    ''' The middle tuple item is typed Object. The data contract serializer can send it only if its
    ''' runtime type is a known type of the contract; otherwise serialisation fails before the
    ''' request leaves the client.
    ''' </summary>
    Public Function GetParticipationCountByWaitListCriterias(StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?, TreeNodeValues As List(Of Tuple(Of Integer, Object, Integer))) As Integer Implements ICertificationDataService.GetParticipationCountByWaitListCriterias
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetParticipationCountByWaitListCriterias(StateAgencyID, LocalAgencyID, ClinicID, TreeNodeValues)
    End Function
    ''' <summary>
    ''' Model.Lookup.WICCategory is fully qualified because Crossroads.Model also declares
    ''' WicCategory, and VB would treat the two names as ambiguous.
    ''' </summary>
    Function GetOrderedWICCategory() As List(Of Model.Lookup.WICCategory) Implements ICertificationDataService.GetOrderedWICCategory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetOrderedWICCategory()
    End Function
    Function MeetsWaitListCriteria(clinicID As Integer, applicationID As Integer) As Boolean Implements ICertificationDataService.MeetsWaitListCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.MeetsWaitListCriteria(clinicID, applicationID)
    End Function
    ''' <summary>
    ''' Every criterion after clinicID is nullable and forwarded as given, so callers can leave any
    ''' of them as Nothing.
    ''' </summary>
    Function MeetsWaitListCriteriaByCriteria(clinicID As Integer, priorityLevelID As Integer?, wicCategoryID As Integer?, highRisk As Boolean?, riskScore As Integer?, dateOfBirth As Date?) As Boolean Implements ICertificationDataService.MeetsWaitListCriteriaByCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.MeetsWaitListCriteriaByCriteria(clinicID, priorityLevelID, wicCategoryID, highRisk, riskScore, dateOfBirth)
    End Function
    Public Function SaveOrUpdateWaitListCriteria(WaitListCriteria As WaitListCriteria) As Integer Implements ICertificationDataService.SaveOrUpdateWaitListCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateWaitListCriteria(WaitListCriteria)
    End Function
    Public Function DeleteWaitListCriteria(WaitListCriteriaID As Integer) As Boolean Implements ICertificationDataService.DeleteWaitListCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DeleteWaitListCriteria(WaitListCriteriaID)
    End Function
    Public Function GetWaitListCriteriaByID(waitlistCriteriaId As Integer) As WaitListCriteria Implements ICertificationDataService.GetWaitListCriteriaByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWaitListCriteriaByID(waitlistCriteriaId)
    End Function
    Public Function GetWaitListCriteriaSettingByID(WaitListCriteriaSettingID As Integer) As WaitListCriteriaSetting Implements ICertificationDataService.GetWaitListCriteriaSettingByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetWaitListCriteriaSettingByID(WaitListCriteriaSettingID)
    End Function
    Public Sub WaitListActivate(waitListID As Integer) Implements ICertificationDataService.WaitListActivate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.WaitListActivate(waitListID)
    End Sub
#End Region

#Region " CT-1023 - Call List "
    Public Function GetCallListByID(callListID As Integer) As CallList Implements ICertificationDataService.GetCallListByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCallListByID(callListID)
    End Function
    ''' <summary>
    ''' The last parameter is typed as the enum nested in CallList, even though its name says
    ''' waitListStatus. It may be Nothing and is forwarded as is.
    ''' </summary>
    Public Function GetCallListWithExtendedProperties(clinicID As Integer, firstName As String, lastName As String, waitListStatus As CallList.CallListStatus?) As List(Of CallList) Implements ICertificationDataService.GetCallListWithExtendedProperties
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCallListWithExtendedProperties(clinicID, firstName, lastName, waitListStatus)
    End Function
    Public Function IsIndividualOnCallList(individualID As Integer) As Boolean Implements ICertificationDataService.IsIndividualOnCallList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsIndividualOnCallList(individualID)
    End Function
    Public Sub CallListNotifyForAppointment(callListID As Integer) Implements ICertificationDataService.CallListNotifyForAppointment
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.CallListNotifyForAppointment(callListID)
    End Sub
    Public Sub CallListRemove(callListID As Integer, appUserID As Integer, removalReasonID As Integer) Implements ICertificationDataService.CallListRemove
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.CallListRemove(callListID, appUserID, removalReasonID)
    End Sub
    Public Function MeetsCallListCriteria(clinicID As Integer, wicCategoryID As Integer, dateOfBirth As Date) As Boolean Implements ICertificationDataService.MeetsCallListCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.MeetsCallListCriteria(clinicID, wicCategoryID, dateOfBirth)
    End Function
    Public Function CallListSave(callList As CallList) As Integer Implements ICertificationDataService.CallListSave
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CallListSave(callList)
    End Function
    ''' <summary>
    ''' All six arguments are forwarded unchanged. The three agency and clinic identifiers may be
    ''' Nothing, and EffectiveDate is always required.
    ''' </summary>
    Public Function WaitListCriteriaRepeated(StateAgencyID As Integer?, LocalAgencyID As Integer?, ClinicID As Integer?, EffectiveDate As Date, isForecastModel As Boolean, isWaitlist As Boolean) As Boolean Implements ICertificationDataService.WaitListCriteriaRepeated
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.WaitListCriteriaRepeated(StateAgencyID, LocalAgencyID, ClinicID, EffectiveDate, isForecastModel, isWaitlist)
    End Function
    Public Function GetCallListCriterias(includeActive As Boolean) As List(Of CallListCriteria) Implements ICertificationDataService.GetCallListCriterias
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCallListCriterias(includeActive)
    End Function

    Public Function DeleteCallListCriteria(CallListCriteriaID As Integer) As Boolean Implements ICertificationDataService.DeleteCallListCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.DeleteCallListCriteria(CallListCriteriaID)
    End Function
    Public Function SaveOrUpdateCallListCriteria(CallListCriteria As CallListCriteria) As Integer Implements ICertificationDataService.SaveOrUpdateCallListCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateCallListCriteria(CallListCriteria)
    End Function
    Public Function IsCallListActive(clinicID As Integer) As Boolean Implements ICertificationDataService.IsCallListActive
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsCallListActive(clinicID)
    End Function
#End Region

    ''' <summary>
    ''' Method to produce WIC participant list segmentazion based on categpory code and WIC Categories 
    ''' </summary>
    ''' <remarks></remarks>
    Public Function CreateWicParticipantList() As Boolean Implements ICertificationDataService.CreateWicParticipantList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CreateWicParticipantList()
    End Function

    ''' <summary>
    ''' Function to Get Enviromental health data extract
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetEnvironmentalHealthExtract() As Boolean Implements ICertificationDataService.GetEnvironmentalHealthExtract
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetEnvironmentalHealthExtract()
    End Function

    ''' <summary>
    '''     Gets the complete summary of the care plan in HTML format for Summary Report
    ''' </summary>
    ''' <param name="_Individual"></param>
    ''' <returns>Summary HTML Text</returns>
    Function GetIndividualDetailedCarePlan(_Individual As Individual) As String Implements ICertificationDataService.GetIndividualDetailedCarePlan
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' _Individual is sent as a copy. The result is an HTML string, and this wrapper neither
        ' encodes nor inspects it.
        Return m_Svc.GetIndividualDetailedCarePlan(_Individual)
    End Function

    Function GetIndividualScannedDocuments(FamilyID As Integer, IndividualID As Integer, IsWoman As Boolean) As List(Of IndividualScannedDocument) Implements ICertificationDataService.GetIndividualScannedDocuments
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetIndividualScannedDocuments(FamilyID, IndividualID, IsWoman)
    End Function

    ''' <summary>
    ''' Function to call the MAROModule to apply and update all MARO Participants
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ProcessMAROParticipantsList() As Boolean Implements ICertificationDataService.ProcessMAROParticipantsList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessMAROParticipantsList()
    End Function

    ''' <summary>
    ''' Function to Update EDD
    ''' </summary>
    ''' <param name="ParticipantId"></param>
    ''' <param name="LatestEDD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function UpdatePregnancyEDD(ParticipantId As Integer, LatestEDD As Date) As Date Implements ICertificationDataService.UpdatePregnancyEDD
        ' Returns a Date from the service alongside the update. The caller should use that
        ' returned value rather than assume it equals LatestEDD.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdatePregnancyEDD(ParticipantId, LatestEDD)
    End Function

    Public Function GetUpdateDataItemAuditByID(ID As Integer) As UpdateDataItemAudit Implements ICertificationDataService.GetUpdateDataItemAuditByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetUpdateDataItemAuditByID(ID)
    End Function

    Public Function GetUpdateDataItemAuditsByIndividualID(IndividualID As Integer) As List(Of UpdateDataItemAudit) Implements ICertificationDataService.GetUpdateDataItemAuditsByIndividualID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetUpdateDataItemAuditsByIndividualID(IndividualID)
    End Function

    ''' <summary>
    ''' Function to Update UpdateDataItemService Service. Also mark the End_Date in Update_Data_Item_Log table
    ''' </summary>
    ''' <param name="Request"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function UpdateDataItem(Request As UpdateDataItemRequest) As UpdateDataItemResponse Implements ICertificationDataService.UpdateDataItem
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' The request and response objects pass through unchanged. Any logging the service does on
        ' its side is not visible here.
        Return m_Svc.UpdateDataItem(Request)
    End Function

End Class
End Namespace
