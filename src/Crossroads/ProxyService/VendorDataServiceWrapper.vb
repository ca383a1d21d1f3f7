' Wraps one generated WCF client so the program can reach the vendor service through
' IVendorDataService, plus a few public members that sit outside that interface. New calls
' CreateServiceClient, which builds the client from configuration, adjusts the address and
' serializer limits when WrapperHelper.IsOffline is set, and replaces the configured
' ClientCredentials with the result of GetClientCredentials(True). Every member then checks
' whether the channel held in the shared m_Svc field is Faulted, rebuilds the client if so, and
' forwards its arguments to the proxy operation of the same name. Members that return IList copy
' the reply into a new List. No member catches exceptions, so failures reach the caller unchanged.
Option Strict On
Option Explicit On


Namespace Crossroads.ProxyService
'NOTE: Generation of Service References must name model name 'DataServices' with the followng line: *DataService;
Partial Public Class VendorDataServiceWrapper
    Inherits Crossroads.Model.DataServiceBase
    Implements Crossroads.Model.IVendorDataService

    ''' <summary>
    ''' This is the single proxy that every member calls through. CreateServiceClient assigns a
    ''' fresh instance whenever a member finds the channel Faulted, and the previous instance is
    ''' aborted before it is dropped from this field.
    ''' </summary>
    Private m_Svc As VendorDataService.VendorDataServiceClient
    ''' <summary>
    ''' Runs once from New and again whenever a member finds the channel Faulted. It always replaces
    ''' the whole client rather than repairing the old one, so nothing carries over from its
    ''' predecessor. Address, serializer limits and credentials are all rebuilt from configuration
    ''' plus the steps below, in that order.
    ''' </summary>
    Private Sub CreateServiceClient()
        ' The name must match a client endpoint in the application configuration, or the
        ' constructor throws InvalidOperationException. Every rebuild starts again from
        ' configuration, which is why the offline rewrite and the credential swap below are redone
        ' each time, not once.
        If m_Svc IsNot Nothing Then m_Svc.Abort()
        ' Any earlier client has just been aborted, not closed: Close on a Faulted client throws,
        ' while Abort tears it down without a handshake. On the first run from New, m_Svc is still
        ' Nothing, so no Abort happens and this is the first client.
        m_Svc = New VendorDataService.VendorDataServiceClient("WSHttpBinding_IVendorDataService")
        ' Reading InnerChannel in any member creates the channel, and that opens the channel
        ' factory. Endpoint changes made after that point are not applied to the open factory. The
        ' address rewrite and the serializer limit must therefore be set here, before any member
        ' runs.
        If WrapperHelper.IsOffline Then
            'rewrite the datasource to be WCFInofrmation (not WCFInformation.svc), if there is no configuration setting for this'
            m_Svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "Vendor", True))
            ' Each operation in the contract has its own serializer behavior, so the limit has to
            ' be raised operation by operation. Setting it on one operation leaves the others at
            ' their configured value.
            For Each odOperation As System.ServiceModel.Description.OperationDescription In m_Svc.Endpoint.Contract.Operations
                ' Find returns the operation's DataContractSerializerOperationBehavior, or Nothing
                ' when that operation does not carry one; the check below handles the Nothing
                ' case.
                Dim behavior As System.ServiceModel.Description.DataContractSerializerOperationBehavior _
                    = odOperation.Behaviors.Find(Of System.ServiceModel.Description.DataContractSerializerOperationBehavior)()
                ' An operation with no DataContractSerializerOperationBehavior is left as it is
                ' and keeps whatever limit applies to it.
                If Not behavior Is Nothing Then
                    ' The limit counts every object in a deserialized graph, nested children
                    ' included, not just list entries, so a short list of richly populated records
                    ' can reach it. It is raised only when offline. Online calls keep the
                    ' configured value, so a large reply that deserializes offline can still fail
                    ' online.
                    behavior.MaxItemsInObjectGraph = Integer.MaxValue
                End If
            Next odOperation
        End If


        ' This is the ClientCredentials instance ClientBase built from configuration, including
        ' any clientCredentials settings in the endpoint's behavior configuration. It is discarded
        ' below, so credential settings written in the config file do not reach the calls; only
        ' what GetClientCredentials returns does.
        Dim existingCredentials As System.ServiceModel.Description.ClientCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of System.ServiceModel.Description.ClientCredentials)()
        ' ClientBase already puts a ClientCredentials behavior on the endpoint when the client is
        ' built. An endpoint's behavior collection holds at most one behavior of each type, so the
        ' old one has to come out before the replacement goes in. Adding the new one first raises
        ' ArgumentException.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(existingCredentials)
        ' This also runs on every rebuild after a fault, so a replacement client carries the same
        ' credentials as the first one. Skipping it on a rebuild would leave the new client with
        ' the credentials from configuration.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(GetClientCredentials(True))
    End Sub
    ''' <summary>
    ''' The client is built eagerly, so every member can use m_Svc without a Nothing check. Nothing
    ''' is opened here; the first member call opens the channel. A missing endpoint configuration
    ''' therefore surfaces as an exception from New, not from a later call.
    ''' </summary>
    Public Sub New()
        ' The base class is constructed first, and m_Svc is still Nothing while its constructor
        ' runs, so nothing in the base constructor can see a client yet.
        MyBase.New()
        ' Any exception raised while building or configuring the client propagates out of New.
        ' That includes one from the offline address rewrite or from GetClientCredentials, so the
        ' caller never receives a wrapper whose m_Svc is only half set up.
        Me.CreateServiceClient()
    End Sub

#Region "Farmers Market ID"
    ''' <summary>
    ''' Takes no arguments, so each call asks the service for the full set again; nothing is cached
    ''' in this wrapper between calls.
    ''' </summary>
    Public Function GetFormulaSupplierToAutomatedProcess() As System.Collections.Generic.IList(Of Crossroads.Model.FormulaSupplierToAutomatedProcess) Implements Crossroads.Model.IVendorDataService.GetFormulaSupplierToAutomatedProcess
        ' A faulted WCF channel rejects every further call, so the client is replaced before use.
        ' This only helps the next call. The call that faulted the channel has already thrown to
        ' its caller, and nothing here retries it. Only the Faulted state triggers a rebuild; a
        ' client in any other state, Closed included, is used as it is.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The proxy result is copied into a new List to fit the IList return type, so the caller
        ' gets its own list. If the service returns Nothing, ToList throws ArgumentNullException
        ' here rather than passing Nothing on.
        Return m_Svc.GetFormulaSupplierToAutomatedProcess.AsEnumerable.ToList
    End Function
    ''' <summary>
    ''' StartDate and EndDate are the same type, so their order must match the proxy's. When unset
    ''' they go out as Nothing; this wrapper applies no default range.
    ''' </summary>
    Public Function GetVendorFoodInstrumentOverpayment(ByVal StartDate As System.Nullable(Of Date), ByVal EndDate As System.Nullable(Of Date)) As System.Collections.Generic.List(Of Crossroads.Model.VendorPriceSurveyOverpayment) Implements Crossroads.Model.IVendorDataService.GetVendorFoodInstrumentOverpayment
        ' InnerChannel is read before every forward. On the first member call this read also
        ' creates the channel, so problems in building the channel surface from that first call
        ' rather than from New.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The proxy's List is returned as it is, with no copy, unlike the IList members. Under
        ' Option Strict On this line compiles only while the proxy's return type converts by
        ' widening to List(Of VendorPriceSurveyOverpayment); a proxy that returned an array would
        ' stop the build here.
        Return m_Svc.GetVendorFoodInstrumentOverpayment(StartDate, EndDate)
    End Function

    ''' <summary>
    ''' UserID and StateAgencyID are both Integer?, and SentList and EmailList are both List(Of
    ''' Integer), so swapped arguments still compile; keep the proxy's order. The whole dictionary
    ''' is serialized with each call, entries with Nothing amounts included.
    ''' </summary>
    Public Function SaveFoodInstrumentsCommunication(ByVal UserID As Nullable(Of Integer), ByVal StateAgencyID As Nullable(Of Integer), ByVal SentList As System.Collections.Generic.List(Of Integer), ByVal EmailList As List(Of Integer), ByVal OverpaymentAmounts As Dictionary(Of Integer, Decimal?)) As Boolean Implements Crossroads.Model.IVendorDataService.SaveFoodInstrumentsCommunication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Five arguments go out in one request. Whatever Boolean the service sends comes back
        ' untouched, and a failed call reaches the caller as an exception, never as False.
        Return m_Svc.SaveFoodInstrumentsCommunication(UserID, StateAgencyID, SentList, EmailList, OverpaymentAmounts)
    End Function
    ''' <summary>
    ''' This member has no Implements clause, so it is not part of IVendorDataService. Code that
    ''' holds the interface cannot reach it and has to use VendorDataServiceWrapper directly.
    ''' </summary>
    Public Function GetVendorsWithOutstandingMandatoryTrainingByTrainingEvent(ByVal StaffEventID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MandatoryTrainingVendor)
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' StaffEventID is a plain Integer, so the service always receives a number. An empty list
        ' or Nothing from the service is passed on exactly as sent.
        Return m_Svc.GetVendorsWithOutstandingMandatoryTrainingByTrainingEvent(StaffEventID)
    End Function
    ''' <summary>
    ''' Not part of IVendorDataService because there is no Implements clause; it is callable only on
    ''' the concrete wrapper type.
    ''' </summary>
    Public Function GetVendorTermination(ByVal VendorTerminationID As Integer) As Crossroads.Model.VendorTermination
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Whatever the service returns for an unknown VendorTerminationID reaches the caller
        ' unchecked, Nothing included. AddOrUpdateVendorTermination saves through a separate
        ' operation.
        Return m_Svc.GetVendorTermination(VendorTerminationID)
    End Function
    ''' <summary>
    ''' A String WIC ID selects the record. It is sent exactly as given, with no trimming or null
    ''' check, so Nothing or padded text reaches the service unchanged.
    ''' </summary>
    Public Function GetFarmersMarketVendorWICIdHistorybyWICId(ByVal farmersMarketVendorWICId As System.String) As Crossroads.Model.FarmersMarketVendorWICIdHistory Implements Crossroads.Model.IVendorDataService.GetFarmersMarketVendorWICIdHistorybyWICId
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetFarmersMarketVendorWICIdHistorybyWICId(farmersMarketVendorWICId)
    End Function

#End Region
    ''' <summary>
    ''' Only a serialized copy of obj reaches the service, so values the service assigns are not
    ''' written back into obj. The returned Integer is the caller's only result.
    ''' </summary>
    Public Function SaveFormulaSupplierToAutomatedProcess(ByVal obj As Crossroads.Model.FormulaSupplierToAutomatedProcess) As Integer Implements Crossroads.Model.IVendorDataService.SaveFormulaSupplierToAutomatedProcess
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.SaveFormulaSupplierToAutomatedProcess(obj)
    End Function
    ''' <summary>
    ''' Both objects are serialized in full for the request, and the merged text comes back as a
    ''' String. No merging or template parsing happens in this wrapper.
    ''' </summary>
    Public Function VendorCommunicationMailMerge(ByVal CommunicationQueue As Model.CommunicationQueue, ByVal CommunicationTemplate As Model.CommunicationTemplate) As String Implements Crossroads.Model.IVendorDataService.VendorCommunicationMailMerge
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.VendorCommunicationMailMerge(CommunicationQueue, CommunicationTemplate)
    End Function

    ''' <summary>
    ''' Four Integer arguments sit in a row, so a swap compiles and sends the wrong values; keep
    ''' this order in step with the proxy. Which of the two lists is Item1 and which is Item2 is set
    ''' by the service.
    ''' </summary>
    Public Function GetPriceSurveyFoodBasketAnalysisStatistics(ByVal VendorId As Integer, ByVal FoodBasketID As Integer, ByVal MinimumDaysRequired As Integer, ByVal MaximumDaysToAnalyze As Integer) As Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem), System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem)) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyFoodBasketAnalysisStatistics
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The Tuple is handed back exactly as the proxy built it. Neither list is copied or
        ' checked, so an Item that the service leaves as Nothing reaches the caller as Nothing.
        Return m_Svc.GetPriceSurveyFoodBasketAnalysisStatistics(VendorId, FoodBasketID, MinimumDaysRequired, MaximumDaysToAnalyze)
    End Function
    ''' <summary>
    ''' The signature is identical to GetPriceSurveyFoodBasketAnalysisStatistics but the service
    ''' operation differs. The same rule about the order of the four Integer arguments applies.
    ''' </summary>
    Public Function GetPeerFoodBasketAnalysisStatistics(ByVal VendorId As Integer, ByVal FoodBasketID As Integer, ByVal MinimumDaysRequired As Integer, ByVal MaximumDaysToAnalyze As Integer) As Tuple(Of System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem), System.Collections.Generic.List(Of Crossroads.Model.FoodAnalysisSummaryItem)) Implements Crossroads.Model.IVendorDataService.GetPeerFoodBasketAnalysisStatistics
        ' If an earlier call on this wrapper left the channel Faulted, the replacement client is
        ' built here, before any of the four arguments is sent.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetPeerFoodBasketAnalysisStatistics(VendorId, FoodBasketID, MinimumDaysRequired, MaximumDaysToAnalyze)
    End Function

    ''' <summary>
    ''' Only VendorID is sent. This member supplies no date, so which operation counts as current is
    ''' decided by the service.
    ''' </summary>
    Public Function GetCurrentVendorOperation(ByVal VendorID As Integer) As Crossroads.Model.VendorOperation Implements Crossroads.Model.IVendorDataService.GetCurrentVendorOperation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetCurrentVendorOperation(VendorID)
    End Function
    ''' <summary>
    ''' Returns a single VendorAuthorization for VendorID. GetCurrentVendorAuthorization takes the
    ''' same Integer but calls a separate operation, so choosing the right one is the caller's job.
    ''' </summary>
    Public Function GetReAuthorization(ByVal VendorID As Integer) As Crossroads.Model.VendorAuthorization Implements Crossroads.Model.IVendorDataService.GetReAuthorization
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetReAuthorization(VendorID)
    End Function
    ''' <summary>
    ''' A Filter of Nothing and unset dates are forwarded as Nothing; what they select is decided by
    ''' the service.
    ''' </summary>
    Public Function GetVendorEventHistory(ByVal VendorID As Integer, ByVal Filter As Nullable(Of Crossroads.Model.VendorEventType), ByVal FromDate As Date?, ByVal ToDate As Date?) As Collections.Generic.List(Of Crossroads.Model.VendorEvent) Implements Crossroads.Model.IVendorDataService.GetVendorEventHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' FromDate and ToDate share the type Date?, so sending them in reverse order compiles.
        ' Each may be Nothing independently of the other.
        Return m_Svc.GetVendorEventHistory(VendorID, Filter, FromDate, ToDate)
    End Function


    ''' <summary>
    ''' The result is a plain Integer, so a missing vendor cannot be reported as Nothing. The
    ''' service either returns some number or raises a fault, which surfaces here as an exception.
    ''' </summary>
    Public Function GetUniqueParticipanctsServed(ByVal VendorID As Integer) As Integer Implements Crossroads.Model.IVendorDataService.GetUniqueParticipanctsServed
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetUniqueParticipanctsServed(VendorID)
    End Function
    ''' <summary>
    ''' VendorID is Integer? and can be Nothing, and Address and Name are references that may also
    ''' be Nothing. All three are sent as given, and the service decides how they combine into a
    ''' duplicate match.
    ''' </summary>
    Public Function FindDuplicateVendors(ByVal VendorID As Integer?, ByVal Address As Model.Address, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements Crossroads.Model.IVendorDataService.FindDuplicateVendors
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.FindDuplicateVendors(VendorID, Address, Name)
    End Function
    ''' <summary>
    ''' Returns one VendorWICIdHistory for a String WIC ID. GetVendorWicIdHistory further down
    ''' returns a list selected by VendorID and a date range instead.
    ''' </summary>
    Public Function GetVendorWicIdHistoryByWicID(ByVal VendorWicId As System.String) As Crossroads.Model.VendorWICIdHistory Implements Crossroads.Model.IVendorDataService.GetVendorWicIdHistoryByWicID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendorWicIdHistoryByWicID(VendorWicId)
    End Function

    Public Function DuplicateSNAPIDCheck(ByVal SNAPID As String, ByVal VendorID As Integer) As Crossroads.Model.Vendor Implements Crossroads.Model.IVendorDataService.DuplicateSNAPIDCheck
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same two arguments as SNAPIDCheck below but calls a different operation, which
        ' returns a Vendor rather than a Boolean. Calling both costs two round trips, and data can
        ' change between them.
        Return m_Svc.DuplicateSNAPIDCheck(SNAPID, VendorID)
    End Function

    Public Function SNAPIDCheck(ByVal SNAPID As String, ByVal VendorID As Integer) As Boolean Implements Crossroads.Model.IVendorDataService.SNAPIDCheck
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' SNAPID comes first and VendorID second. Their types differ, so the compiler catches a
        ' reversed call here, unlike the String pairs elsewhere in this file.
        Return m_Svc.SNAPIDCheck(SNAPID, VendorID)
    End Function

    ''' <summary>
    ''' FirstName and LastName are both String, so calling with them reversed compiles and searches
    ''' by the wrong values.
    ''' </summary>
    Public Function DuplicateVendorOwnerSearch(ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Model.DuplicateOwner) Implements Model.IVendorDataService.DuplicateVendorOwnerSearch
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The proxy's list is passed through with no copy, so an empty list and Nothing both reach
        ' the caller exactly as the service sent them.
        Return m_Svc.DuplicateVendorOwnerSearch(FirstName, LastName)
    End Function

    ''' <summary>
    ''' Takes the same FirstName and LastName pair as DuplicateVendorOwnerSearch, in the same order,
    ''' but calls DuplicateVendorParentOwnerSearch on the proxy. Swapping the two Strings compiles
    ''' here too.
    ''' </summary>
    Public Function DuplicateVendorParentOwnerSearch(ByVal FirstName As String, ByVal LastName As String) As System.Collections.Generic.List(Of Model.DuplicateOwner) Implements Model.IVendorDataService.DuplicateVendorParentOwnerSearch
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.DuplicateVendorParentOwnerSearch(FirstName, LastName)
    End Function

    ''' <summary>
    ''' Also outside IVendorDataService, since it has no Implements clause. CommentThreadID Nothing
    ''' is forwarded as Nothing; this wrapper gives it no meaning of its own.
    ''' </summary>
    Public Function UpdateVendorCommentThreadID(ByVal VendorId As Integer, ByVal CommentThreadID As System.Nullable(Of Integer)) As Integer
        ' This is written as a block If, but it behaves exactly like the one-line checks
        ' elsewhere: only a Faulted channel causes a rebuild.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' VendorId is Integer and CommentThreadID is Integer?. Integer widens to Integer?, so a
        ' reversed call still compiles when the caller holds both values as plain Integers.
        Return m_Svc.UpdateVendorCommentThreadID(VendorId, CommentThreadID)
    End Function

    ''' <summary>
    ''' The Vendor, the VendorOwner and the link between them travel together in one request. This
    ''' wrapper does not check that VendortoVendorOwner actually refers to the other two.
    ''' </summary>
    Public Function InsertOrUpdateVendorPortalVendorOwner(ByVal Vendor As Model.Vendor, ByVal VendorOwner As Model.VendorOwner, ByVal VendortoVendorOwner As Model.VendorToVendorOwner) As Model.VendorOwner Implements Model.IVendorDataService.InsertOrUpdateVendorPortalVendorOwner
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.InsertOrUpdateVendorPortalVendorOwner(Vendor, VendorOwner, VendortoVendorOwner)
    End Function


    ''' <summary>
    ''' This has the same parameter list as InsertOrUpdateVendor but calls a different service
    ''' operation, so a match in signature says nothing about which one a caller needs.
    ''' SlotOverrideRequired and SlotOverrideAuthorized are adjacent Booleans, so passing them
    ''' swapped still compiles. AssessmentAnswers is passed on ByRef. If the proxy parameter is
    ''' ByRef too, the caller's reference can come back pointing at the list the service returned.
    ''' </summary>
    Public Function InsertOrUpdateVendorPortalVendor(ByVal VendorStatus As Integer, ByVal Vendor As Crossroads.Model.Vendor, ByVal Address As Crossroads.Model.Address, ByVal VendorOperations As Crossroads.Model.VendorOperation, ByVal VendorHoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation), ByVal VendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner), ByVal VendortoVendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner), ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState), ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByRef AssessmentAnswers As List(Of Model.AssessmentAnswer)) As Crossroads.Model.Vendor Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorPortalVendor
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' Apart from the two Booleans, each neighbouring pair of arguments differs in type,
        ' including the four lists. Option Strict therefore rejects most other misorderings at
        ' compile time.
        Return m_Svc.InsertOrUpdateVendorPortalVendor(VendorStatus, Vendor, Address, VendorOperations, VendorHoursOfOperations, VendorOwners, VendortoVendorOwners, VendorOperationToStates, SlotOverrideRequired, SlotOverrideAuthorized, AssessmentAnswers)
    End Function
    ''' <summary>
    ''' VendorID and VendorOperationID are both Integer, so a reversed call compiles and sends each
    ''' ID in the other's place. The list of states is sent whole.
    ''' </summary>
    Public Function InsertOrUpdateVendorPortalVendorOperationStates(ByVal VendorID As Integer, ByVal VendorOperationID As Integer, ByVal VendorOperationToStates As Collections.Generic.List(Of Model.VendorOperationToState)) As Boolean Implements Model.IVendorDataService.InsertOrUpdateVendorPortalVendorOperationStates
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.InsertOrUpdateVendorPortalVendorOperationStates(VendorID, VendorOperationID, VendorOperationToStates)
    End Function

    ''' <summary>
    ''' Argument order must stay exactly as the proxy declares it. The two slot override Booleans
    ''' sit side by side, and a swap compiles silently. AssessmentAnswers is forwarded ByRef, as in
    ''' InsertOrUpdateVendorPortalVendor.
    ''' </summary>
    Public Function InsertOrUpdateVendor(ByVal VendorStatus As Integer, ByVal Vendor As Crossroads.Model.Vendor, ByVal Address As Crossroads.Model.Address, ByVal VendorOperations As Crossroads.Model.VendorOperation, ByVal VendorHoursOfOperations As System.Collections.Generic.List(Of Crossroads.Model.HoursOfOperation), ByVal VendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner), ByVal VendortoVendorOwners As System.Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner), ByVal VendorOperationToStates As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState), ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByRef AssessmentAnswers As List(Of Model.AssessmentAnswer)) As Crossroads.Model.Vendor Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendor
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' AssessmentAnswers is a ByRef parameter of this method, and it is passed straight to the
        ' proxy. That ties the proxy's parameter to the caller's own variable, with no local copy
        ' in between.
        Return m_Svc.InsertOrUpdateVendor(VendorStatus, Vendor, Address, VendorOperations, VendorHoursOfOperations, VendorOwners, VendortoVendorOwners, VendorOperationToStates, SlotOverrideRequired, SlotOverrideAuthorized, AssessmentAnswers)
    End Function
    ''' <summary>
    ''' This returns nothing. A failure on the service side reaches the caller only as an exception
    ''' thrown from this call.
    ''' </summary>
    Public Sub AddNewVendorWicID(ByVal VendorID As Integer, ByVal WicId As String) Implements Model.IVendorDataService.AddNewVendorWicID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        ' VendorID and WicId differ in type, so the compiler checks their order. WicId gets no
        ' validation here before it is sent.
        m_Svc.AddNewVendorWicID(VendorID, WicId)
    End Sub

    ''' <summary>
    ''' The proxy's Dictionary(Of String, Integer) is returned without copying. What its keys and
    ''' values stand for is set by the service.
    ''' </summary>
    Public Function GetVendorDictionary() As System.Collections.Generic.Dictionary(Of String, Integer) Implements Crossroads.Model.IVendorDataService.GetVendorDictionary
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendorDictionary
    End Function
    ''' <summary>
    ''' StartDate and EndDate are both Date? and may each be Nothing. They share a type, so
    ''' reversing them compiles.
    ''' </summary>
    Public Function GetVendorWicIdHistory(ByVal VendorID As Integer, ByVal StartDate As Date?, ByVal EndDate As Date?) As Collections.Generic.List(Of Crossroads.Model.VendorWICIdHistory) Implements Crossroads.Model.IVendorDataService.GetVendorWicIdHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendorWicIdHistory(VendorID, StartDate, EndDate)
    End Function
    ''' <summary>
    ''' GetVendorOnlyByWicID further down takes the same String and calls a separate operation. This
    ''' wrapper handles the two identically, so any difference between them lies in the service.
    ''' </summary>
    Public Function GetVendorByWicID(ByVal _WicID As String) As Crossroads.Model.Vendor Implements Crossroads.Model.IVendorDataService.GetVendorByWicID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendorByWicID(_WicID)
    End Function
    ''' <summary>
    ''' The SNAPID String is sent exactly as given; no trimming or case change is applied here.
    ''' </summary>
    Public Function GetVendorBySNAPID(ByVal _SNAPID As String) As Crossroads.Model.Vendor Implements Crossroads.Model.IVendorDataService.GetVendorBySNAPID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then
            Me.CreateServiceClient()
        End If
        Return m_Svc.GetVendorBySNAPID(_SNAPID)
    End Function
    ''' <summary>
    ''' Makes one round trip per call. The Vendor returned is built from this call's reply, so
    ''' repeated calls give separate objects rather than a shared cached one.
    ''' </summary>
    Public Function GetVendor(ByVal _VendorID As Integer) As Crossroads.Model.Vendor Implements Crossroads.Model.IVendorDataService.GetVendor
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendor(_VendorID)
    End Function
    ''' <summary>
    ''' Takes no filter argument. GetAllVendorsByStateAgency and GetAllAuthorizedVendors are
    ''' separate operations that the caller can use instead.
    ''' </summary>
    Public Function GetAllVendors() As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements Crossroads.Model.IVendorDataService.GetAllVendors
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Every vendor comes back in one reply. Online, that reply is bounded by the binding's
        ' message quotas and the configured MaxItemsInObjectGraph; only the offline path in
        ' CreateServiceClient raises the latter.
        Return m_Svc.GetAllVendors
    End Function
    Public Function GetAllVendorsByStateAgency(ByVal StateID As Integer) As Collections.Generic.List(Of Crossroads.Model.Vendor) Implements Crossroads.Model.IVendorDataService.GetAllVendorsByStateAgency
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' StateID is a plain Integer and is forwarded unchanged. The list comes back uncopied, so
        ' Nothing from the service stays Nothing.
        Return m_Svc.GetAllVendorsByStateAgency(StateID)
    End Function
    Public Function GetVendorToVendorOwners(ByVal _VendorID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorToVendorOwner) Implements Crossroads.Model.IVendorDataService.GetVendorToVendorOwners
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' GetVendorOwners takes the same Integer and calls a separate operation, so fetching both
        ' the links and the owners costs two round trips.
        Return m_Svc.GetVendorToVendorOwners(_VendorID)
    End Function
    Public Function GetVendorContactPersons(ByVal _VendorID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorContactPerson) Implements Crossroads.Model.IVendorDataService.GetVendorContactPersons
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' GetVendorParentContactPersons takes a parent ID and GetAllVendorContactPersons takes
        ' none. All three go to separate service operations.
        Return m_Svc.GetVendorContactPersons(_VendorID)
    End Function
    Public Function GetVendorOwners(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorOwner) Implements Crossroads.Model.IVendorDataService.GetVendorOwners
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The returned list is the proxy's own object. Nothing from the service is not replaced by
        ' an empty list.
        Return m_Svc.GetVendorOwners(_VendorID)
    End Function
    ''' <summary>
    ''' WCF sends a serialized copy of VendorParent, so the caller's object is not updated in place
    ''' by anything the service does. Values the service sets arrive in the returned VendorParent,
    ''' and through the ByRef argument only if the proxy parameter is ByRef as well. This method
    ''' itself never reassigns VendorParent.
    ''' </summary>
    Public Function InsertOrUpdateVendorParent(ByRef VendorParent As Crossroads.Model.VendorParent) As Crossroads.Model.VendorParent Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorParent
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.InsertOrUpdateVendorParent(VendorParent)
    End Function
    Public Function GetVendorParentAll() As System.Collections.Generic.List(Of Crossroads.Model.VendorParent) Implements Crossroads.Model.IVendorDataService.GetVendorParentAll
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The whole parent list comes back in one reply, with no argument to limit it, so the same
        ' binding quotas noted at GetAllVendors apply.
        Return m_Svc.GetVendorParentAll()
    End Function
    Public Function GetVendorParentExistingMatches(ByVal VendorParentID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorParent) Implements Crossroads.Model.IVendorDataService.GetVendorParentExistingMatches
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Only the Integer ID is sent. The service works out which parents count as existing
        ' matches.
        Return m_Svc.GetVendorParentExistingMatches(VendorParentID)
    End Function
    Public Sub DeleteUnapprovedAndUnassociatedVendorParents() Implements Crossroads.Model.IVendorDataService.DeleteUnapprovedAndUnassociatedVendorParents
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes no argument and returns no result, so the caller learns neither which parents were
        ' removed nor how many. Only an exception signals failure.
        m_Svc.DeleteUnapprovedAndUnassociatedVendorParents()
    End Sub
    Public Function UpdateVendorPhysicalAddress(ByVal VendorID As Integer, ByVal Address As Model.Address) As Integer Implements Model.IVendorDataService.UpdateVendorPhysicalAddress
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorID and Address differ in type, so the compiler checks their order. The Integer
        ' result is forwarded without being read here.
        Return m_Svc.UpdateVendorPhysicalAddress(VendorID, Address)
    End Function

    Public Function GetCurrentVendorPhysicalAddress(ByVal VendorID As Integer) As Model.Address Implements Model.IVendorDataService.GetCurrentVendorPhysicalAddress
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one Address as the proxy gives it. GetVendorPhysicalAddressHistory below returns
        ' the list and copies it.
        Return m_Svc.GetCurrentVendorPhysicalAddress(VendorID)
    End Function
    Public Function GetCurrentClinicPhysicalAddress(ByVal ClinicID As Integer) As Model.Address Implements Model.IVendorDataService.GetCurrentClinicPhysicalAddress
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The argument is a ClinicID, not a vendor ID. Both are Integer, so passing a vendor's ID
        ' here compiles and asks for a different record.
        Return m_Svc.GetCurrentClinicPhysicalAddress(ClinicID)
    End Function

    ''' <summary>
    ''' The reply is copied into a new List. A Nothing reply from the service raises
    ''' ArgumentNullException here.
    ''' </summary>
    Public Function GetVendorPhysicalAddressHistory(ByVal VendorID As Integer) As System.Collections.Generic.IList(Of Model.Address) Implements Model.IVendorDataService.GetVendorPhysicalAddressHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendorPhysicalAddressHistory(VendorID).AsEnumerable.ToList
    End Function
    Public Function InsertOrUpdateAddress(ByVal Address As Crossroads.Model.Address) As Integer Implements Crossroads.Model.IVendorDataService.InsertOrUpdateAddress
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Only a serialized copy of Address is sent, so the caller's object is not updated in
        ' place. The returned Integer is the only value that comes back.
        Return m_Svc.InsertOrUpdateAddress(Address)
    End Function
    Public Function InsertOrUpdatePhone(ByVal Phone As Crossroads.Model.Phone) As Integer Implements Crossroads.Model.IVendorDataService.InsertOrUpdatePhone
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same shape as InsertOrUpdateAddress: one object goes out and only an Integer comes back,
        ' so the caller's Phone is left as it was.
        Return m_Svc.InsertOrUpdatePhone(Phone)
    End Function
    Public Function InsertOrUpdatePerson(ByVal Person As Crossroads.Model.Person) As Integer Implements Crossroads.Model.IVendorDataService.InsertOrUpdatePerson
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Person follows the same pattern. Read the returned Integer rather than expecting the
        ' Person passed in to change.
        Return m_Svc.InsertOrUpdatePerson(Person)
    End Function

    ''' <summary>
    ''' This is a Sub, unlike the Address, Phone and Person saves above. No value comes back from
    ''' the service, so the caller cannot read back what was stored.
    ''' </summary>
    Public Sub InsertOrUpdateHoursOfOperation(ByVal _HoursOfOperation As Crossroads.Model.HoursOfOperation) Implements Crossroads.Model.IVendorDataService.InsertOrUpdateHoursOfOperation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        m_Svc.InsertOrUpdateHoursOfOperation(_HoursOfOperation)
    End Sub
    Public Function GetVendorOperation(ByVal VendorOperationID As Integer) As Crossroads.Model.VendorOperation Implements Crossroads.Model.IVendorDataService.GetVendorOperation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Selected by VendorOperationID. GetCurrentVendorOperation takes a VendorID instead, and
        ' since both are Integer, calling the wrong one still compiles.
        Return m_Svc.GetVendorOperation(VendorOperationID)
    End Function

    Public Function GetHoursOfOperation(ByVal _VendorOperationID As Integer) As Collections.Generic.List(Of Crossroads.Model.HoursOfOperation) Implements Crossroads.Model.IVendorDataService.GetHoursOfOperation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' _VendorOperationID identifies an operation, not a vendor. The list is returned uncopied.
        Return m_Svc.GetHoursOfOperation(_VendorOperationID)
    End Function

    Public Function GetVendorParentVendorSortFields(ByVal VendorParentID As Integer) As Collections.Generic.List(Of String) Implements Crossroads.Model.IVendorDataService.GetVendorParentVendorSortFields
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a list of plain Strings whose content and order are whatever the service sends.
        Return m_Svc.GetVendorParentVendorSortFields(VendorParentID)
    End Function

    Public Function GetWICTask(ByVal VendorRelatedID As Integer, ByVal TaskType As Integer) As Crossroads.Model.WICTask Implements Crossroads.Model.IVendorDataService.GetWICTask
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorRelatedID and TaskType are both Integer, so a reversed call compiles and sends
        ' each value in the other's place.
        Return m_Svc.GetWICTask(VendorRelatedID, TaskType)
    End Function


    ' InsertOrUpdate(ByRef VendorContactPerson) VendorContactPerson
    Public Function InsertOrUpdateVendorContactPerson(ByRef VendorContactPerson As Crossroads.Model.VendorContactPerson) As Crossroads.Model.VendorContactPerson Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorContactPerson
        ' As with InsertOrUpdateVendorParent, read service-assigned values from the return value.
        ' The ByRef argument is only handed on to the proxy and is not reassigned here.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.InsertOrUpdateVendorContactPerson(VendorContactPerson)
    End Function

    ' Delete(ByVal VendorContactPersonID) Void
    Public Sub DeleteVendorContactPerson(ByVal VendorContactPersonID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteVendorContactPerson
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Only the ID is sent, and this is a Sub, so success is silent and failure arrives only as
        ' an exception.
        m_Svc.DeleteVendorContactPerson(VendorContactPersonID)
    End Sub

    ' Get(ByVal VendorContactPersonID) VendorContactPerson
    Public Function GetVendorContactPerson(ByVal VendorContactPersonID As Integer) As Crossroads.Model.VendorContactPerson Implements Crossroads.Model.IVendorDataService.GetVendorContactPerson
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Looked up by VendorContactPersonID. GetVendorContactPersonByPerson below takes a
        ' PersonID, and since both are Integer, passing the wrong kind of ID compiles in either
        ' method.
        Return m_Svc.GetVendorContactPerson(VendorContactPersonID)
    End Function

    ' GetVendorContactPersonByPerson(ByVal PersonID) VendorContactPerson
    Public Function GetVendorContactPersonByPerson(ByVal PersonID As Integer) As Crossroads.Model.VendorContactPerson Implements Crossroads.Model.IVendorDataService.GetVendorContactPersonByPerson
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same return type as GetVendorContactPerson, but keyed by PersonID. Nothing from the
        ' service passes through unchanged.
        Return m_Svc.GetVendorContactPersonByPerson(PersonID)
    End Function


    ' InsertOrUpdate(ByVal VendorToVendorOwner) VendorToVendorOwner
    Public Function InsertOrUpdateVendorToVendorOwner(ByVal VendorToVendorOwner As Crossroads.Model.VendorToVendorOwner) As Crossroads.Model.VendorToVendorOwner Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorToVendorOwner
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The argument is ByVal here, unlike the ByRef contact-person and parent saves. The only
        ' way to see what the service stored is the returned VendorToVendorOwner.
        Return m_Svc.InsertOrUpdateVendorToVendorOwner(VendorToVendorOwner)
    End Function

    ' InsertOrUpdate(ByVal VendorOwner) Integer
    Public Function InsertOrUpdateVendorOwner(ByVal VendorOwner As Crossroads.Model.VendorOwner) As Integer Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorOwner
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns an Integer, not the saved VendorOwner. InsertOrUpdateVendorPortalVendorOwner is
        ' the member that returns the owner object.
        Return m_Svc.InsertOrUpdateVendorOwner(VendorOwner)
    End Function

    ' Delete(ByVal VendorOwnerID) Void
    Public Sub DeleteVendorOwner(ByVal VendorToVendorOwnerID As Integer, ByVal VendorOwnerID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteVendorOwner
        ' Both IDs are Integer, with VendorToVendorOwnerID first. Passing them the other way round
        ' compiles and sends each ID in the other's place.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        m_Svc.DeleteVendorOwner(VendorToVendorOwnerID, VendorOwnerID)
    End Sub

    ' Get(ByVal VendorOwnerID) VendorOwner
    Public Function GetVendorOwner(ByVal VendorOwnerID As Integer) As Crossroads.Model.VendorOwner Implements Crossroads.Model.IVendorDataService.GetVendorOwner
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Fetches a single owner by VendorOwnerID. Whatever the service sends for an unknown ID,
        ' Nothing included, is returned unchecked.
        Return m_Svc.GetVendorOwner(VendorOwnerID)
    End Function

    ' InsertOrUpdate(ByRef VendorParentOwner) VendorParentOwner
    Public Function InsertOrUpdateVendorParentOwner(ByRef VendorParentOwner As Crossroads.Model.VendorParentOwner) As Crossroads.Model.VendorParentOwner Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorParentOwner
        ' The object reaching the service is a serialized copy; use the returned VendorParentOwner
        ' for values the service sets.
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.InsertOrUpdateVendorParentOwner(VendorParentOwner)
    End Function

    ' Delete(ByVal VendorParentOwnerID) Void
    Public Sub DeleteVendorParentOwner(ByVal VendorParentOwnerID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteVendorParentOwner
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes one ID, where DeleteVendorOwner takes two; no link ID travels with this call.
        m_Svc.DeleteVendorParentOwner(VendorParentOwnerID)
    End Sub

    ' GetVendorParent(ByVal VendorParentID) VendorParent
    Public Function GetVendorParent(ByVal VendorParentID As Integer) As Crossroads.Model.VendorParent Implements Crossroads.Model.IVendorDataService.GetVendorParent
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Fetches one VendorParent by ID. InsertOrUpdateVendorParent is the matching save, and it
        ' returns the saved parent from the service.
        Return m_Svc.GetVendorParent(VendorParentID)
    End Function

    ' GetVendorParentVendors(ByVal VendorParentID) List(Of Vendor)
    Public Function GetVendorParentVendors(ByVal VendorParentID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements Crossroads.Model.IVendorDataService.GetVendorParentVendors
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the vendors under one parent as a List, uncopied from the proxy.
        Return m_Svc.GetVendorParentVendors(VendorParentID)
    End Function

    Public Function GetVendorParentContactPersons(ByVal _VendorParentID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorContactPerson) Implements Crossroads.Model.IVendorDataService.GetVendorParentContactPersons
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same parent ID as GetVendorParentVendors, but calls a separate operation that
        ' returns contact persons. Each is its own round trip.
        Return m_Svc.GetVendorParentContactPersons(_VendorParentID)
    End Function

    ' GetVendorAuthorizationHistory(ByVal VendorID) List(Of VendorAuthorization)
    Public Function GetVendorAuthorizationHistory(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorization) Implements Crossroads.Model.IVendorDataService.GetVendorAuthorizationHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The full history for one vendor comes back in one reply. GetCurrentVendorAuthorization
        ' below asks for a single record instead.
        Return m_Svc.GetVendorAuthorizationHistory(VendorID)
    End Function

    ' GetCurrentVendorAuthorization(ByVal VendorID) VendorAuthorization
    Public Function GetCurrentVendorAuthorization(ByVal VendorID As Integer) As Crossroads.Model.VendorAuthorization Implements Crossroads.Model.IVendorDataService.GetCurrentVendorAuthorization
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The service decides which authorization counts as current; this member sends only
        ' VendorID.
        Return m_Svc.GetCurrentVendorAuthorization(VendorID)
    End Function

    Public Function BeginReauthorization(ByVal VendorID As Integer, ByVal CurrentExpirationDate As Date, ByVal address As Crossroads.Model.Address) As Crossroads.Model.VendorAuthorization Implements Crossroads.Model.IVendorDataService.BeginReauthorization
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' CurrentExpirationDate is a non-nullable Date, so a caller must always provide one. The
        ' Address is serialized and sent with it, and the VendorAuthorization the service returns
        ' is passed back as is.
        Return m_Svc.BeginReauthorization(VendorID, CurrentExpirationDate, address)
    End Function

    ' GetVendorAuthorizationSteps(ByVal VendorAuthorizationID) List(Of VendorAuthorizationStep)
    Public Function GetVendorAuthorizationSteps(ByVal VendorAuthorizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorizationStep) Implements Crossroads.Model.IVendorDataService.GetVendorAuthorizationSteps
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns all steps for one authorization in a single reply. GetVendorAuthorizationStep
        ' below fetches one step by its own ID.
        Return m_Svc.GetVendorAuthorizationSteps(VendorAuthorizationID)
    End Function

    ' GetVendorAuthorizationStep(ByVal VendorAuthorizationStepID) VendorAuthorizationStep
    Public Function GetVendorAuthorizationStep(ByVal VendorAuthorizationStepID As Integer) As Crossroads.Model.VendorAuthorizationStep Implements Crossroads.Model.IVendorDataService.GetVendorAuthorizationStep
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorAuthorizationStepID is a step ID, not an authorization ID. Both are Integer, so
        ' mixing them up compiles.
        Return m_Svc.GetVendorAuthorizationStep(VendorAuthorizationStepID)
    End Function

    ''' <summary>
    ''' IsReauthorizing, SlotOverrideRequired and SlotOverrideAuthorized are three adjacent
    ''' Booleans. Any reordering compiles, so the order here must match the proxy's.
    ''' </summary>
    Public Function CreateNewVendorAuthorization(ByVal VendorID As Integer, ByVal VendorOperationID As Integer, ByVal AssessmentAnswers As List(Of Model.AssessmentAnswer), ByVal IsReauthorizing As Boolean, ByVal SlotOverrideRequired As Boolean, ByVal SlotOverrideAuthorized As Boolean, ByVal Address As Model.Address) As Crossroads.Model.VendorAuthorization Implements Crossroads.Model.IVendorDataService.CreateNewVendorAuthorization
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' AssessmentAnswers is ByVal here, unlike the ByRef list in InsertOrUpdateVendor, so
        ' nothing the proxy does can replace the caller's list variable.
        Return m_Svc.CreateNewVendorAuthorization(VendorID, VendorOperationID, AssessmentAnswers, IsReauthorizing, SlotOverrideRequired, SlotOverrideAuthorized, Address)
    End Function

    Public Function SaveScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.VendorAuthorizationToScannedDocument) As Integer Implements Crossroads.Model.IVendorDataService.SaveScannedFileInformation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The scanned-document record is sent as a serialized copy, and the Integer result is
        ' forwarded unread.
        Return m_Svc.SaveScannedFileInformation(ScannedDocument)
    End Function
    Public Function InsertOrUpdateVendorOperation(ByVal VendorOperation As Crossroads.Model.VendorOperation) As Integer Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorOperation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorOperation goes out as a copy and only an Integer comes back, as with the other
        ' Integer-returning saves.
        Return m_Svc.InsertOrUpdateVendorOperation(VendorOperation)
    End Function
    ' UpdateVendorAuthorizationStep(ByVal VendorAuthorizationStep) VendorAuthorizationStep
    Public Function UpdateVendorAuthorizationStep(ByVal VendorAuthorizationStep As Crossroads.Model.VendorAuthorizationStep) As Crossroads.Model.VendorAuthorizationStep Implements Crossroads.Model.IVendorDataService.UpdateVendorAuthorizationStep
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The step is sent as a copy, and the service's version comes back as the return value.
        ' The caller's object is not changed in place.
        Return m_Svc.UpdateVendorAuthorizationStep(VendorAuthorizationStep)
    End Function

    ' GetVendorAuthorization(ByVal VendorAuthorizationID) VendorAuthorization
    Public Function GetVendorAuthorization(ByVal VendorAuthorizationID As Integer) As Crossroads.Model.VendorAuthorization Implements Crossroads.Model.IVendorDataService.GetVendorAuthorization
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Looks up by VendorAuthorizationID. GetCurrentVendorAuthorization is keyed by VendorID
        ' instead.
        Return m_Svc.GetVendorAuthorization(VendorAuthorizationID)
    End Function
    ' UpdateVendorAuthorization(ByVal VendorAuthorization) VendorAuthorization
    Public Function UpdateVendorAuthorization(ByVal VendorAuthorization As Crossroads.Model.VendorAuthorization) As Crossroads.Model.VendorAuthorization Implements Crossroads.Model.IVendorDataService.UpdateVendorAuthorization
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The whole VendorAuthorization is serialized and sent. Use the returned object for any
        ' values the service changed.
        Return m_Svc.UpdateVendorAuthorization(VendorAuthorization)
    End Function
    ' GetAllVendorAuthorizations AuthorizationList
    Public Function GetAllVendorAuthorizations() As System.Collections.Generic.List(Of Crossroads.Model.VendorAuthorization) Implements Crossroads.Model.IVendorDataService.GetAllVendorAuthorizations
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every authorization in one reply, with no filter argument. Like the other GetAll
        ' calls, it is bounded by the binding's message and item quotas.
        Return m_Svc.GetAllVendorAuthorizations
    End Function
    ' Get all peer group assignments int, int, datetime, vendorid
    Public Function GetAllPeerGroupAssignments() As System.Collections.Generic.List(Of Crossroads.Model.PeerGroupAssignment) Implements Crossroads.Model.IVendorDataService.GetAllPeerGroupAssignments
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Nothing limits the result, so every assignment the service holds arrives in one message.
        Return m_Svc.GetAllPeerGroupAssignments
    End Function

    Public Function GetAllVendorOperations() As List(Of Model.VendorOperation) Implements Model.IVendorDataService.GetAllVendorOperations
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every VendorOperation in one reply, uncopied from the proxy.
        Return m_Svc.GetAllVendorOperations
    End Function

    Public Function AddOrUpdateVendorTermination(ByVal VendorTermination As Model.VendorTermination) As Integer Implements Model.IVendorDataService.AddOrUpdateVendorTermination
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The termination is sent as a serialized copy. The returned Integer is the only value
        ' that comes back from the save.
        Return m_Svc.AddOrUpdateVendorTermination(VendorTermination)
    End Function

    Public Function AddOrUpdateVendorCommunicationTemplate(ByVal VendorCommunicationTemplate As Model.VendorCommunicationTemplate) As Integer Implements Model.IVendorDataService.AddOrUpdateVendorCommunicationTemplate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same shape as AddOrUpdateVendorTermination: one object goes out and one Integer comes
        ' back, and the caller's template object is not changed.
        Return m_Svc.AddOrUpdateVendorCommunicationTemplate(VendorCommunicationTemplate)
    End Function

    Public Function UpdateVendor(ByVal Vendor As Model.Vendor) As Model.Vendor Implements Model.IVendorDataService.UpdateVendor
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the service's Vendor. InsertOrUpdateVendor, by contrast, sends the vendor
        ' together with its owners, operations and lists in a single call.
        Return m_Svc.UpdateVendor(Vendor)
    End Function

    ''' <summary>
    ''' This is a separate round trip from VendorSearch. A count taken here and a search run
    ''' afterwards with the same filter can disagree if data changes between the two calls.
    ''' </summary>
    Public Function GetVendorSearchCount(ByVal filter As Crossroads.Model.VendorSearchFilter) As Integer Implements Crossroads.Model.IVendorDataService.GetVendorSearchCount
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendorSearchCount(filter)
    End Function
    Public Function VendorSearch(ByVal filter As Crossroads.Model.VendorSearchFilter) As System.Collections.Generic.List(Of Crossroads.Model.VendorSearchResult) Implements Crossroads.Model.IVendorDataService.VendorSearch
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The filter is serialized as it stands at call time. If one filter object is reused for
        ' GetVendorSearchCount and this call, both receive identical values.
        Return m_Svc.VendorSearch(filter)
    End Function
    Public Function SearchVendorByID(ByVal _VendorID As String, ByVal _UseLike As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements Crossroads.Model.IVendorDataService.SearchVendorByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' _VendorID is a String here, not the Integer used elsewhere. _UseLike is passed through
        ' unchanged, and the service decides how it affects matching.
        Return m_Svc.SearchVendorByID(_VendorID, _UseLike)
    End Function

    Public Function UPCExistsInMinimumInventoryDefinition(ByVal UPCId As Integer) As Boolean Implements Model.IVendorDataService.UPCExistsInMinimumInventoryDefinition
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' UPCId is an Integer key, and the Boolean answer is only as current as this round trip.
        Return m_Svc.UPCExistsInMinimumInventoryDefinition(UPCId)
    End Function

    Public Function UPCExistsInPriceSurvey(ByVal UPCId As Integer) As Boolean Implements Crossroads.Model.IVendorDataService.UPCExistsInPriceSurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same argument as UPCExistsInMinimumInventoryDefinition but calls a separate
        ' operation, so checking both takes two calls.
        Return m_Svc.UPCExistsInPriceSurvey(UPCId)
    End Function

    Public Function GetPriceSurvey(ByVal priceSurveyId As Integer) As Crossroads.Model.PriceSurvey Implements Crossroads.Model.IVendorDataService.GetPriceSurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Fetches one PriceSurvey by its own ID. The next three members select a survey by
        ' vendorId instead.
        Return m_Svc.GetPriceSurvey(priceSurveyId)
    End Function

    Public Function GetCurrentPriceSurvey(ByVal vendorId As Integer) As Crossroads.Model.PriceSurvey Implements Crossroads.Model.IVendorDataService.GetCurrentPriceSurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The service decides which survey is current from vendorId alone; no date is sent.
        Return m_Svc.GetCurrentPriceSurvey(vendorId)
    End Function

    Public Function GetUnsubmittedPriceSurvey(ByVal vendorId As Integer) As Crossroads.Model.PriceSurvey Implements Crossroads.Model.IVendorDataService.GetUnsubmittedPriceSurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same vendorId argument as GetCurrentPriceSurvey. The wrapper treats both
        ' alike, so any difference in what they return comes from the service.
        Return m_Svc.GetUnsubmittedPriceSurvey(vendorId)
    End Function

    Public Function GetPriceSurveysByVendor(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult) Implements Crossroads.Model.IVendorDataService.GetPriceSurveysByVendor
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns search-result rows rather than full PriceSurvey objects.
        ' GetSubmittedPriceSurveysByVendor below returns the same row type from another operation.
        Return m_Svc.GetPriceSurveysByVendor(vendorId)
    End Function

    Public Function GetSubmittedPriceSurveysByVendor(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult) Implements Crossroads.Model.IVendorDataService.GetSubmittedPriceSurveysByVendor
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same vendorId and row type as GetPriceSurveysByVendor; only the service operation
        ' differs.
        Return m_Svc.GetSubmittedPriceSurveysByVendor(vendorId)
    End Function

    Public Function SearchPriceSurveys(ByVal PriceSurveySearch As Crossroads.Model.PriceSurveySearch) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveySearchResult) Implements Crossroads.Model.IVendorDataService.SearchPriceSurveys
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The search object is serialized at call time and sent whole. Any paging or limits are up
        ' to the service.
        Return m_Svc.SearchPriceSurveys(PriceSurveySearch)
    End Function


    Public Function GetPriceSurveyUpcsByPriceSurveyId(ByVal priceSurveyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyUpcsByPriceSurveyId
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the UPC rows for one survey, uncopied. The two variants below add a peer group
        ' and category filters.
        Return m_Svc.GetPriceSurveyUpcsByPriceSurveyId(priceSurveyId)
    End Function

    Public Function GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcs(ByVal priceSurveyId As Integer, ByVal PeerGroupID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcs
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' priceSurveyId and PeerGroupID are both Integer, so a reversed call compiles and sends
        ' the wrong values.
        Return m_Svc.GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcs(priceSurveyId, PeerGroupID)
    End Function

    ''' <summary>
    ''' Four Integer IDs sit in a row here. Keep the order in step with the proxy, because the
    ''' compiler cannot tell them apart.
    ''' </summary>
    Public Function GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcsByFoodCategoryId(ByVal PriceSurveyId As Integer, ByVal PeerGroupID As Integer, ByVal FoodCategoryId As Integer, ByVal FoodSubcategoryId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcsByFoodCategoryId
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetPriceSurveyUpcsByPriceSurveyIdAndAllUpcsByFoodCategoryId(PriceSurveyId, PeerGroupID, FoodCategoryId, FoodSubcategoryId)
    End Function

    Public Function GetRequiredFoodCategories(ByVal PeerGroupId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory) Implements Crossroads.Model.IVendorDataService.GetRequiredFoodCategories
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns FoodCategory objects for one PeerGroupId. GetRequiredFoodSubcategories below
        ' takes the same Integer and returns subcategories.
        Return m_Svc.GetRequiredFoodCategories(PeerGroupId)
    End Function

    Public Function GetRequiredFoodSubcategories(ByVal PeerGroupId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory) Implements Crossroads.Model.IVendorDataService.GetRequiredFoodSubcategories
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same PeerGroupId as GetRequiredFoodCategories but calls a separate operation
        ' in its own round trip.
        Return m_Svc.GetRequiredFoodSubcategories(PeerGroupId)
    End Function

    ''' <summary>
    ''' CascadeToSelectedVendors and ExcludeMainPriceSurveySave are both Boolean, with an Integer
    ''' between them. Reordering the Booleans compiles silently. A Nothing PriceSurveyUpcIDsToDelete
    ''' is forwarded as Nothing.
    ''' </summary>
    Public Function InsertOrUpdatePriceSurveyAndTrimUpcs(ByVal PriceSurvey As Crossroads.Model.PriceSurvey, ByVal PriceSurveyUpcIDsToDelete As System.Collections.Generic.List(Of Integer), ByVal CascadeToSelectedVendors As Boolean, ByVal SystemNewApplicantPriceAcceptanceMethodsId As Integer, ByVal ExcludeMainPriceSurveySave As Boolean) As Integer Implements Crossroads.Model.IVendorDataService.InsertOrUpdatePriceSurveyAndTrimUpcs
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.InsertOrUpdatePriceSurveyAndTrimUpcs(PriceSurvey, PriceSurveyUpcIDsToDelete,
                    CascadeToSelectedVendors, SystemNewApplicantPriceAcceptanceMethodsId, ExcludeMainPriceSurveySave)
    End Function

    Public Function InsertOrUpdatePriceSurveyUploadLog(ByVal PriceSurveyUploadLog As Crossroads.Model.PriceSurveyUploadLog) As Integer Implements Crossroads.Model.IVendorDataService.InsertOrUpdatePriceSurveyUploadLog
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The log entry goes out as a copy, and the Integer result is forwarded without being read
        ' here.
        Return m_Svc.InsertOrUpdatePriceSurveyUploadLog(PriceSurveyUploadLog)
    End Function

    ''' <summary>
    ''' The answer holds only for the moment of this call. The save that follows is a separate call,
    ''' so a change made by someone else in between is not caught by this check.
    ''' </summary>
    Public Function ValidatePriceSurveyEffectiveDateUnique(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal PriceSurveyId As Integer, ByVal EffectiveDate As System.Nullable(Of Date)) As Boolean Implements Crossroads.Model.IVendorDataService.ValidatePriceSurveyEffectiveDateUnique
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The VendorIDs list and the nullable EffectiveDate are sent as given. An empty list or
        ' Nothing is for the service to handle.
        Return m_Svc.ValidatePriceSurveyEffectiveDateUnique(VendorIDs, PriceSurveyId, EffectiveDate)
    End Function

    Public Sub SoftDeletePriceSurvey(ByVal priceSurveyID As Integer) Implements Crossroads.Model.IVendorDataService.SoftDeletePriceSurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' SoftDeletePriceSurvey and DeletePriceSurvey below take the same Integer and differ only
        ' in which service operation this wrapper calls. Neither returns anything.
        m_Svc.SoftDeletePriceSurvey(priceSurveyID)
    End Sub

    Public Sub DeletePriceSurvey(ByVal priceSurveyID As Integer) Implements Crossroads.Model.IVendorDataService.DeletePriceSurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' A Sub like SoftDeletePriceSurvey, so failure shows up only as an exception and success
        ' leaves no result to inspect.
        m_Svc.DeletePriceSurvey(priceSurveyID)
    End Sub

    Public Function GetPriceSurveyValidationResults(ByVal Filter As Crossroads.Model.PriceSurveyValidationFilter) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyValidationSearchResult) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyValidationResults
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The filter object is serialized as it stands and sent whole. The list of results is
        ' returned uncopied.
        Return m_Svc.GetPriceSurveyValidationResults(Filter)
    End Function

    Public Function GetAllCompletedInventorySurveys(ByVal vendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurvey) Implements Crossroads.Model.IVendorDataService.GetAllCompletedInventorySurveys
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the completed inventory surveys for one vendor in a single reply.
        ' GetCurrentInventorySurvey further down returns only one.
        Return m_Svc.GetAllCompletedInventorySurveys(vendorId)
    End Function

    Public Function IsCategoryMinimum(ByVal PeerGroupID As Integer, ByVal FoodSubCategoryID As Integer) As Boolean Implements Crossroads.Model.IVendorDataService.IsCategoryMinimum
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' PeerGroupID and FoodSubCategoryID are both Integer, so passing them reversed compiles
        ' and asks a different question.
        Return m_Svc.IsCategoryMinimum(PeerGroupID, FoodSubCategoryID)
    End Function
    Public Function GetCurrentInventorySurvey(ByVal vendorId As Integer) As Crossroads.Model.InventorySurvey Implements Crossroads.Model.IVendorDataService.GetCurrentInventorySurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one InventorySurvey chosen by the service from vendorId. GetInventorySurvey
        ' below is keyed by the survey's own ID.
        Return m_Svc.GetCurrentInventorySurvey(vendorId)
    End Function

    Public Function GetInventorySurvey(ByVal InventorySurveyId As Integer) As Crossroads.Model.InventorySurvey Implements Crossroads.Model.IVendorDataService.GetInventorySurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' InventorySurveyId and vendorId are both Integer, so calling this with a vendor ID
        ' compiles and looks up the wrong record.
        Return m_Svc.GetInventorySurvey(InventorySurveyId)
    End Function

    Public Function InsertOrUpdateInventorySurvey(ByVal InventorySurvey As Crossroads.Model.InventorySurvey) As Crossroads.Model.InventorySurvey Implements Crossroads.Model.IVendorDataService.InsertOrUpdateInventorySurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the service's copy of the saved survey. The InventorySurvey passed in is not
        ' updated in place.
        Return m_Svc.InsertOrUpdateInventorySurvey(InventorySurvey)
    End Function

    Public Function SaveInventorySurveyScannedFileInformation(ByVal ScannedDocument As Crossroads.Model.InventorySurveyToScannedDocument) As Crossroads.Model.InventorySurveyToScannedDocument Implements Crossroads.Model.IVendorDataService.SaveInventorySurveyScannedFileInformation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Unlike SaveScannedFileInformation, this returns the saved record itself rather than an
        ' Integer.
        Return m_Svc.SaveInventorySurveyScannedFileInformation(ScannedDocument)
    End Function

    Public Function DeleteInventorySurvey(ByVal InventorySurveyID As Integer) As Boolean Implements Crossroads.Model.IVendorDataService.DeleteInventorySurvey
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a Boolean, whereas most delete members in this wrapper are Subs. False from the
        ' service and an exception are separate outcomes for the caller.
        Return m_Svc.DeleteInventorySurvey(InventorySurveyID)
    End Function

    Public Function InsertOrUpdateGeographicArea(ByVal GeographicArea As Crossroads.Model.GeographicArea) As Crossroads.Model.GeographicArea Implements Crossroads.Model.IVendorDataService.InsertOrUpdateGeographicArea
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the service's GeographicArea. The caller's object is sent as a serialized copy
        ' and left unchanged.
        Return m_Svc.InsertOrUpdateGeographicArea(GeographicArea)
    End Function
    Public Sub DeleteGeographicArea(ByVal GeographicAreaID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteGeographicArea
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' This is a Sub, so no result comes back and only an exception signals failure.
        m_Svc.DeleteGeographicArea(GeographicAreaID)
    End Sub
    Public Function InsertOrUpdateGeographicAreaDefinition(ByVal GeographicAreaDefinition As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition)) As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition) Implements Crossroads.Model.IVendorDataService.InsertOrUpdateGeographicAreaDefinition
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' A whole list goes out and a list comes back in one call, so every definition in it is
        ' saved in a single round trip. A Nothing list is sent as Nothing.
        Return m_Svc.InsertOrUpdateGeographicAreaDefinition(GeographicAreaDefinition)
    End Function
    Public Sub DeleteGeographicAreaDefinition(ByVal GeographicAreaDefinitionID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteGeographicAreaDefinition
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Deletes one definition by ID, while DeleteGeographicArea above works on the area itself.
        ' Both IDs are Integer.
        m_Svc.DeleteGeographicAreaDefinition(GeographicAreaDefinitionID)
    End Sub
    Public Function GetAllGeographicAreaDefinition() As System.Collections.Generic.List(Of Crossroads.Model.GeographicAreaDefinition) Implements Crossroads.Model.IVendorDataService.GetAllGeographicAreaDefinition
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every definition in one reply. The call has no parentheses, which VB allows for
        ' a parameterless method.
        Return m_Svc.GetAllGeographicAreaDefinition
    End Function
    Public Function GetAllGeographicArea() As System.Collections.Generic.List(Of Crossroads.Model.GeographicArea) Implements Crossroads.Model.IVendorDataService.GetAllGeographicArea
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns all areas in one reply, with no filter, uncopied.
        Return m_Svc.GetAllGeographicArea
    End Function
    Public Function DetermineGeographicArea(ByVal CountyID As Integer, ByVal ZipCode As String) As Model.GeographicArea Implements Model.IVendorDataService.DetermineGeographicArea
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' CountyID and ZipCode differ in type, so the compiler checks their order. ZipCode is sent
        ' as given, without trimming or formatting.
        Return m_Svc.DetermineGeographicArea(CountyID, ZipCode)
    End Function
    Public Function GetNumberOfVendorsInGeographicArea(ByVal GeographicAreaID As Integer) As Integer Implements Model.IVendorDataService.GetNumberOfVendorsInGeographicArea
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a plain Integer count. GetNumberOfParticipantsInGeographicArea below takes the
        ' same ID and counts through a separate operation.
        Return m_Svc.GetNumberOfVendorsInGeographicArea(GeographicAreaID)
    End Function
    Public Function GetNumberOfParticipantsInGeographicArea(ByVal GeographicAreaID As Integer) As Integer Implements Model.IVendorDataService.GetNumberOfParticipantsInGeographicArea
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same GeographicAreaID as the vendor count above. The two counts come from
        ' separate round trips, so data can change between them.
        Return m_Svc.GetNumberOfParticipantsInGeographicArea(GeographicAreaID)
    End Function
    Public Sub UpdateFoodBasketActiveStatus() Implements Model.IVendorDataService.UpdateFoodBasketActiveStatus
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes no arguments and returns no result. It triggers the service operation and returns
        ' when the call completes, with failure reported only as an exception.
        m_Svc.UpdateFoodBasketActiveStatus()
    End Sub
    Public Sub UpdateGeographicAreaParticipantsToVendors() Implements Model.IVendorDataService.UpdateGeographicAreaParticipantsToVendors
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same shape as UpdateFoodBasketActiveStatus: no input and no output, so the caller cannot
        ' see what the service changed.
        m_Svc.UpdateGeographicAreaParticipantsToVendors()
    End Sub
    Public Function CheckGeographicAreaForPeerGroup(ByVal GeographicAreaID As Integer) As String Implements Model.IVendorDataService.CheckGeographicAreaForPeerGroup
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a String from the service, which this wrapper does not interpret.
        Return m_Svc.CheckGeographicAreaForPeerGroup(GeographicAreaID)
    End Function

    Public Function GetAllPeerGroups() As System.Collections.Generic.List(Of Model.PeerGroup) Implements Model.IVendorDataService.GetAllPeerGroups
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' GetAllPeerGroupsIncludingInactive below is a separate operation. The service decides
        ' which groups this one leaves out.
        Return m_Svc.GetAllPeerGroups()
    End Function

    Public Function GetAllPeerGroupsIncludingInactive() As List(Of Model.PeerGroup) Implements Model.IVendorDataService.GetAllPeerGroupsIncludingInactive
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same return type as GetAllPeerGroups, but a separate operation and round trip.
        Return m_Svc.GetAllPeerGroupsIncludingInactive()
    End Function

    Public Function GetPeerGroup(ByVal PeerGroupID As Integer) As Model.PeerGroup Implements Model.IVendorDataService.GetPeerGroup
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Fetches one PeerGroup by ID. Nothing for an unknown ID is passed on unchecked.
        Return m_Svc.GetPeerGroup(PeerGroupID)
    End Function
    Public Function GetActivePeerGroupCriteriaSettings() As Model.PeerGroupCriteriaSetting Implements Model.IVendorDataService.GetActivePeerGroupCriteriaSettings
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes no argument; the service picks which settings are active.
        Return m_Svc.GetActivePeerGroupCriteriaSettings()
    End Function

    Public Function GetAssignedPeerGroupCriteriaSettings(ByVal _ID As Integer) As Model.PeerGroupCriteriaSetting Implements Model.IVendorDataService.GetAssignedPeerGroupCriteriaSettings
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' _ID is passed unchanged. GetPeerGroupCriteriaSetting below also takes one Integer and
        ' calls another operation.
        Return m_Svc.GetAssignedPeerGroupCriteriaSettings(_ID)
    End Function

    Public Function GetPeerGroupCriteriaSetting(ByVal ID As Integer) As Model.PeerGroupCriteriaSetting Implements Model.IVendorDataService.GetPeerGroupCriteriaSetting
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same argument type and return type as GetAssignedPeerGroupCriteriaSettings; only the
        ' service operation differs.
        Return m_Svc.GetPeerGroupCriteriaSetting(ID)
    End Function

    Public Function InsertPeerGroupCriteriaSetting(ByVal Settings As Model.PeerGroupCriteriaSetting) As Model.PeerGroupCriteriaSetting Implements Model.IVendorDataService.InsertPeerGroupCriteriaSetting
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the service's stored settings. The Settings object passed in is a serialized
        ' copy and stays as it was.
        Return m_Svc.InsertPeerGroupCriteriaSetting(Settings)
    End Function

    ''' <summary>
    ''' This is its own round trip, separate from the save that follows. A duplicate created between
    ''' the two calls is not caught by this result.
    ''' </summary>
    Public Function DuplicatePeerGroupCheck(ByVal _Name As String) As Boolean Implements Model.IVendorDataService.DuplicatePeerGroupCheck
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' _Name is sent exactly as given; no trimming or case folding happens here.
        Return m_Svc.DuplicatePeerGroupCheck(_Name)
    End Function

    Public Function InsertOrUpdatePeerGroup(ByVal _Group As Model.PeerGroup, ByVal _GroupCriteria As Model.PeerGroupCriteria) As Integer Implements Model.IVendorDataService.InsertOrUpdatePeerGroup
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' _Group and _GroupCriteria differ in type, so the compiler checks their order. Both are
        ' sent in one request, and an Integer comes back.
        Return m_Svc.InsertOrUpdatePeerGroup(_Group, _GroupCriteria)
    End Function

    Public Function GetCriteria(ByVal _ID As Integer) As Model.PeerGroupCriteria Implements Model.IVendorDataService.GetCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' GetCriteria returns one PeerGroupCriteria for _ID, while GetCriterias further down
        ' returns a list for the same kind of argument.
        Return m_Svc.GetCriteria(_ID)
    End Function

    Public Function GetCriteriaForAllPeerGroups() As System.Collections.Generic.List(Of Model.PeerGroupCriteria) Implements Model.IVendorDataService.GetCriteriaForAllPeerGroups
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every PeerGroupCriteria in one message, exactly as the proxy built it.
        Return m_Svc.GetCriteriaForAllPeerGroups
    End Function

    Public Function GetPeerGroupCount() As Integer Implements Model.IVendorDataService.GetPeerGroupCount
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a plain Integer count that reflects only the moment of this call.
        Return m_Svc.GetPeerGroupCount()
    End Function

    Public Function GetCriterias(ByVal _ID As Integer) As System.Collections.Generic.List(Of Model.PeerGroupCriteria) Implements Model.IVendorDataService.GetCriterias
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The list form of GetCriteria above; the proxy's list is returned uncopied.
        Return m_Svc.GetCriterias(_ID)
    End Function

    Public Function DeletePeerGroup(ByVal _PeerGroup As Model.PeerGroup) As Boolean Implements Model.IVendorDataService.DeletePeerGroup
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The whole PeerGroup object is sent, not just its ID. The Boolean the service returns is
        ' passed back unchanged.
        Return m_Svc.DeletePeerGroup(_PeerGroup)
    End Function

    Public Function AssignPeerGroup(ByVal _PeerGroupAssignment As Model.PeerGroupAssignment) As Integer Implements Model.IVendorDataService.AssignPeerGroup
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The assignment is serialized and sent. The Integer result is returned without being read
        ' here.
        Return m_Svc.AssignPeerGroup(_PeerGroupAssignment)
    End Function
    Public Function GetCurrentPeerGroupAssignment(ByVal VendorId As Integer) As Crossroads.Model.PeerGroupAssignment Implements Model.IVendorDataService.GetCurrentPeerGroupAssignment
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The service decides which assignment is current. GetVendorPeerGroupAssignment further
        ' down takes an explicit EffectiveDate.
        Return m_Svc.GetCurrentPeerGroupAssignment(VendorId)
    End Function

    ''' <summary>
    ''' The result pairs one MassPeerGroupEvalItem with an Integer-to-Integer dictionary. The
    ''' meaning of its keys and values is set by the service.
    ''' </summary>
    Public Function GetPeerGroupEvalList(ByVal VendorID As Integer) As System.Tuple(Of Model.MassPeerGroupEvalItem, System.Collections.Generic.Dictionary(Of Integer, Integer)) Implements Model.IVendorDataService.GetPeerGroupEvalList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetPeerGroupEvalList(VendorID)
    End Function

    Public Function GetMassPeerGroupEvalList(ByVal Filter As Model.MassPeerGroupEvalFilter) As System.Collections.Generic.List(Of Model.MassPeerGroupEvalItem) Implements Model.IVendorDataService.GetMassPeerGroupEvalList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The filter is sent whole. The returned list has the same element type that
        ' MassPeerGroupUpdate takes.
        Return m_Svc.GetMassPeerGroupEvalList(Filter)
    End Function

    Public Function MassPeerGroupUpdate(ByVal _List As System.Collections.Generic.List(Of Model.MassPeerGroupEvalItem)) As Boolean Implements Model.IVendorDataService.MassPeerGroupUpdate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The entire list is serialized into one request, so its size is bounded by the message
        ' limits the service accepts. The service's Boolean is returned unchanged.
        Return m_Svc.MassPeerGroupUpdate(_List)
    End Function

    Public Function GetVendorCountByPeerGroup(ByVal PeerGroupID As Integer) As Integer Implements Model.IVendorDataService.GetVendorCountByPeerGroup
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the count for one PeerGroupID as of this call.
        Return m_Svc.GetVendorCountByPeerGroup(PeerGroupID)
    End Function

    Public Function GetAuthorizedStates(ByVal _VendorOperationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorOperationToState) Implements Crossroads.Model.IVendorDataService.GetAuthorizedStates
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' _VendorOperationID selects the operation. The list of VendorOperationToState links comes
        ' back uncopied.
        Return m_Svc.GetAuthorizedStates(_VendorOperationID)
    End Function

    Public Function GetVendorBankInfo(ByVal VendorID As Integer) As Crossroads.Model.VendorBankInfo Implements Model.IVendorDataService.GetVendorBankInfo
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the VendorBankInfo for one VendorID. GetCorporateBankInfo below is keyed by a
        ' VendorParentID instead, and both are Integer.
        Return m_Svc.GetVendorBankInfo(VendorID)
    End Function

    Public Function GetCorporateBankInfo(ByVal VendorParentID As Integer) As Crossroads.Model.CorporateBankInfo Implements Model.IVendorDataService.GetCorporateBankInfo
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Keyed by VendorParentID. Passing a VendorID compiles, because both are Integer.
        Return m_Svc.GetCorporateBankInfo(VendorParentID)
    End Function

    Public Function InsertOrUpdateVendorBankInfo(ByVal VendorBankInfo As Model.VendorBankInfo) As Integer Implements Model.IVendorDataService.InsertOrUpdateVendorBankInfo
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The bank record goes out as a serialized copy, and only an Integer comes back.
        Return m_Svc.InsertOrUpdateVendorBankInfo(VendorBankInfo)
    End Function

    ''' <summary>
    ''' The whole set comes back in a single message, so the same size limits as GetAllVendors
    ''' apply.
    ''' </summary>
    Public Function GetAllVendorBankInfo() As System.Collections.Generic.List(Of Model.VendorBankInfo) Implements Model.IVendorDataService.GetAllVendorBankInfo
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetAllVendorBankInfo()
    End Function

    Public Function GetAllVendorContactPersons() As System.Collections.Generic.List(Of Model.VendorContactPerson) Implements Model.IVendorDataService.GetAllVendorContactPersons
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every contact person in one message, so the size limits noted at GetAllVendors
        ' apply here too.
        Return m_Svc.GetAllVendorContactPersons()
    End Function

    Public Function GetFoodBasket(ByVal FoodBasketId As Integer) As Model.FoodBasket Implements Model.IVendorDataService.GetFoodBasket
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Fetches one FoodBasket by ID. GetAllFoodBasketDetailsByFoodBasket further down returns
        ' its details through a separate call.
        Return m_Svc.GetFoodBasket(FoodBasketId)
    End Function

    Public Function GetAllFoodBaskets() As System.Collections.Generic.List(Of Model.FoodBasket) Implements Model.IVendorDataService.GetAllFoodBaskets
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' GetActiveFoodBaskets below is a separate operation. The service decides which baskets
        ' this one includes.
        Return m_Svc.GetAllFoodBaskets()
    End Function
    Public Function GetActiveFoodBaskets() As System.Collections.Generic.List(Of Model.FoodBasket) Implements Model.IVendorDataService.GetActiveFoodBaskets
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same return type as GetAllFoodBaskets; which baskets count as active is up to the
        ' service.
        Return m_Svc.GetActiveFoodBaskets()
    End Function

    Public Function InsertOrUpdateFoodBasket(ByVal FoodBasket As Model.FoodBasket) As Model.FoodBasket Implements Model.IVendorDataService.InsertOrUpdateFoodBasket
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the service's FoodBasket. The caller's object is not changed by the save.
        Return m_Svc.InsertOrUpdateFoodBasket(FoodBasket)
    End Function

    Public Function InsertOrUpdateFoodBasketDetail(ByVal FoodBasketDetail As Model.FoodBasketDetail) As Model.FoodBasketDetail Implements Model.IVendorDataService.InsertOrUpdateFoodBasketDetail
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same shape as InsertOrUpdateFoodBasket, for a single detail row.
        Return m_Svc.InsertOrUpdateFoodBasketDetail(FoodBasketDetail)
    End Function


    Public Sub DeleteFoodBasketDetail(ByVal FoodBasketDetailID As Integer) Implements Model.IVendorDataService.DeleteFoodBasketDetail
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' A Sub keyed by the detail's ID. DeleteFoodBasket below takes a basket ID, and both are
        ' Integer.
        m_Svc.DeleteFoodBasketDetail(FoodBasketDetailID)
    End Sub
    Public Sub DeleteFoodBasket(ByVal FoodBasketID As Integer) Implements Model.IVendorDataService.DeleteFoodBasket
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Deletes by FoodBasketID. This wrapper neither deletes the details first nor calls
        ' GetIsFoodBasketUsed.
        m_Svc.DeleteFoodBasket(FoodBasketID)
    End Sub

    Public Function GetAllFoodBasketDetailsByFoodBasket(ByVal FoodBasketID As Integer) As System.Collections.Generic.List(Of Model.FoodBasketDetail) Implements Model.IVendorDataService.GetAllFoodBasketDetailsByFoodBasket
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the details for one basket as the proxy gives them. GetAllFoodBasketDetails
        ' below takes no filter.
        Return m_Svc.GetAllFoodBasketDetailsByFoodBasket(FoodBasketID)
    End Function

    ''' <summary>
    ''' This returns all basket details in one reply and is subject to the configured item and
    ''' message size limits when online.
    ''' </summary>
    Public Function GetAllFoodBasketDetails() As System.Collections.Generic.List(Of Model.FoodBasketDetail) Implements Model.IVendorDataService.GetAllFoodBasketDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetAllFoodBasketDetails()
    End Function

    Public Function GetIsFoodBasketUsed(ByVal FoodBasketId As Integer) As Boolean Implements Model.IVendorDataService.GetIsFoodBasketUsed
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The answer holds as of this call only; a later delete is a separate request.
        Return m_Svc.GetIsFoodBasketUsed(FoodBasketId)
    End Function
    Public Function GetAllGrocerySuppliers() As System.Collections.Generic.IList(Of Model.GrocerySupplier) Implements Model.IVendorDataService.GetAllGrocerySuppliers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The reply is copied into a fresh List to fit IList; a Nothing reply throws
        ' ArgumentNullException.
        Return m_Svc.GetAllGrocerySuppliers.AsEnumerable.ToList
    End Function

    Public Function InsertOrUpdateGrocerySupplier(ByVal _GrocerySupplier As Model.GrocerySupplier) As Model.GrocerySupplier Implements Model.IVendorDataService.InsertOrUpdateGrocerySupplier
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the service's copy of the saved supplier. The argument is sent as a serialized
        ' copy.
        Return m_Svc.InsertOrUpdateGrocerySupplier(_GrocerySupplier)
    End Function

    Public Function GetGrocerySupplierByID(ByVal GrocerySupplierID As Integer) As Model.GrocerySupplier Implements Model.IVendorDataService.GetGrocerySupplierByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a single supplier by ID, unlike GetAllGrocerySuppliers, which copies its list
        ' into a new one.
        Return m_Svc.GetGrocerySupplierByID(GrocerySupplierID)
    End Function

    Public Function GetAllFormulaSuppliers() As System.Collections.Generic.IList(Of Model.FormulaSupplier) Implements Model.IVendorDataService.GetAllFormulaSuppliers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' This is a new List built from the proxy result, and a Nothing reply throws.
        Return m_Svc.GetAllFormulaSuppliers.AsEnumerable.ToList
    End Function
    Public Function GetAllRebateFormulaSuppliers() As System.Collections.Generic.IList(Of Crossroads.Model.FormulaSupplier) Implements Crossroads.Model.IVendorDataService.GetAllRebateFormulaSuppliers
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The result is copied the same way as GetAllFormulaSuppliers; a Nothing reply from the
        ' service raises ArgumentNullException.
        Return m_Svc.GetAllRebateFormulaSuppliers.AsEnumerable.ToList
    End Function
    Public Function InsertOrUpdateFormulaSupplier(ByVal _FormulaSupplier As Model.FormulaSupplier) As Model.FormulaSupplier Implements Model.IVendorDataService.InsertOrUpdateFormulaSupplier
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same pattern as InsertOrUpdateGrocerySupplier: the saved FormulaSupplier comes back from
        ' the service.
        Return m_Svc.InsertOrUpdateFormulaSupplier(_FormulaSupplier)
    End Function
    Public Function GetFormulaSupplierByID(ByVal FormulaSupplierID As Integer) As Model.FormulaSupplier Implements Model.IVendorDataService.GetFormulaSupplierByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one FormulaSupplier exactly as the proxy gives it, with no copy.
        Return m_Svc.GetFormulaSupplierByID(FormulaSupplierID)
    End Function

    Public Function GetMonitoringVisit(ByVal MonitoringVisitID As Integer) As Crossroads.Model.MonitoringVisit Implements Crossroads.Model.IVendorDataService.GetMonitoringVisit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Fetches one visit by MonitoringVisitID. GetMonitoringVisits below is keyed by VendorID,
        ' and both are Integer.
        Return m_Svc.GetMonitoringVisit(MonitoringVisitID)
    End Function

    Public Function GetMonitoringVisits(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisit) Implements Crossroads.Model.IVendorDataService.GetMonitoringVisits
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns all visits for a vendor, uncopied.
        Return m_Svc.GetMonitoringVisits(VendorID)
    End Function

    Public Function InsertOrUpdateVendorMonitoringVisit(ByVal MonitoringVisit As Crossroads.Model.MonitoringVisit) As Crossroads.Model.MonitoringVisit Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorMonitoringVisit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the visit as the service saved it. The caller's MonitoringVisit is left
        ' unchanged.
        Return m_Svc.InsertOrUpdateVendorMonitoringVisit(MonitoringVisit)
    End Function

    Public Function GetMonitoringVisitObservationsByMonitoringVisit(ByVal MonitoringVisitId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.MonitoringVisitObservation) Implements Crossroads.Model.IVendorDataService.GetMonitoringVisitObservationsByMonitoringVisit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the observations for one visit ID. An empty list and Nothing pass through as the
        ' service sent them.
        Return m_Svc.GetMonitoringVisitObservationsByMonitoringVisit(MonitoringVisitId)
    End Function

    Public Function InsertOrUpdateMontoringVisitObservation(ByVal MonitoringVisitObservation As Crossroads.Model.MonitoringVisitObservation) As Crossroads.Model.MonitoringVisitObservation Implements Crossroads.Model.IVendorDataService.InsertOrUpdateMontoringVisitObservation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the saved observation from the service, in the same pattern as the visit save
        ' above.
        Return m_Svc.InsertOrUpdateMontoringVisitObservation(MonitoringVisitObservation)
    End Function

    Public Sub DeleteVendorMonitoringVisit(ByVal VendorMonitoringVisitID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteVendorMonitoringVisit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' A Sub keyed by VendorMonitoringVisitID. DeleteUnassessedVendorViolationsForMonitorVisit
        ' is a separate operation, and nothing here calls it.
        m_Svc.DeleteVendorMonitoringVisit(VendorMonitoringVisitID)
    End Sub

    ''' <summary>
    ''' ScannedDocument has no ByVal keyword, but VB passes parameters by value by default, so it
    ''' behaves like the other ByVal parameters.
    ''' </summary>
    Public Sub SaveMonitoringVisitScannedFileInformation(ScannedDocument As Model.MonitoringVisitToScannedDocument) Implements Model.IVendorDataService.SaveMonitoringVisitScannedFileInformation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        m_Svc.SaveMonitoringVisitScannedFileInformation(ScannedDocument)
    End Sub
    ''' <summary>
    ''' The call blocks until the service replies or the binding's SendTimeout expires. A timeout
    ''' throws TimeoutException to the caller and can leave the channel Faulted, which the next call
    ''' then rebuilds.
    ''' </summary>
    Public Function VendorBatch_MonitoringVisitRoutineNotification() As Integer Implements Model.IVendorDataService.VendorBatch_MonitoringVisitRoutineNotification
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes no arguments, and the Integer the service returns is passed back unread.
        Return m_Svc.VendorBatch_MonitoringVisitRoutineNotification
    End Function
    Public Function GetVendorCompliants(ByVal VendorID As Integer, ByVal InvestigationID As Integer) As System.Collections.Generic.List(Of Model.CustomerServiceIssue) Implements Model.IVendorDataService.GetVendorCompliants
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorID and InvestigationID are both Integer, so a reversed call compiles and asks for
        ' the wrong complaints.
        Return m_Svc.GetVendorCompliants(VendorID, InvestigationID)
    End Function
    Public Sub AssociateVendorComplaintsWithInvestigation(ByVal VendorComplaints As System.Collections.Generic.List(Of Model.CustomerServiceIssue)) Implements Model.IVendorDataService.AssociateVendorComplaintsWithInvestigation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The whole list of issues is sent in one request. This is a Sub, so the caller gets no
        ' result for individual items.
        m_Svc.AssociateVendorComplaintsWithInvestigation(VendorComplaints)
    End Sub

    Public Function SearchVendorTrainingHistory(ByVal SearchCriteria As Model.VendorTrainingHistorySearchCriteria) As System.Collections.Generic.List(Of Model.VendorTrainingHistorySearchResult) Implements Model.IVendorDataService.SearchVendorTrainingHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The criteria object is serialized at call time and sent whole. Results come back
        ' uncopied.
        Return m_Svc.SearchVendorTrainingHistory(SearchCriteria)
    End Function
    ''' <summary>
    ''' AnnualTrainingDueDays and MandatoryTrainingDueDays are adjacent Integers, so the compiler
    ''' cannot catch them being swapped. LocalAgencyIDs is forwarded whether it is Nothing or empty.
    ''' </summary>
    Public Function VendorTrainingComplianceSearch(ByVal AnnualTrainingDueDays As Integer, ByVal MandatoryTrainingDueDays As Integer, ByVal LocalAgencyIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Model.VendorTrainingComplianceSearchResult) Implements Model.IVendorDataService.VendorTrainingComplianceSearch
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.VendorTrainingComplianceSearch(AnnualTrainingDueDays, MandatoryTrainingDueDays, LocalAgencyIDs)
    End Function
    ''' <summary>
    ''' Each call is its own round trip. This wrapper neither caches nor reserves the number the
    ''' service returns.
    ''' </summary>
    Public Function GetTheNextAvailableIssueIdentifier() As Integer Implements Model.IVendorDataService.GetTheNextAvailableIssueIdentifier
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetTheNextAvailableIssueIdentifier
    End Function

    Public Function GetCustomerServiceIssueParties(ByVal _VendorID As Integer) As System.Collections.Generic.List(Of Model.CustomerServiceIssueParty) Implements Model.IVendorDataService.GetCustomerServiceIssueParties
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the parties for one vendor; the list passes through without a copy.
        Return m_Svc.GetCustomerServiceIssueParties(_VendorID)
    End Function

    Public Function GetCustomerServiceIssueComplaintee(ByVal IsComplaintee As Boolean) As System.Collections.Generic.List(Of Model.CustomerServiceIssue) Implements Model.IVendorDataService.GetCustomerServiceIssueComplaintee
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The Boolean selects which issues the service returns; this wrapper only forwards it.
        Return m_Svc.GetCustomerServiceIssueComplaintee(IsComplaintee)
    End Function

    Public Function GetCustomerServiceIssueAssignmentByID(ByVal AssignmentID As Integer) As Model.CustomerServiceIssueAssignment Implements Model.IVendorDataService.GetCustomerServiceIssueAssignmentByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Fetches one assignment by AssignmentID. Nothing for an unknown ID is returned unchecked.
        Return m_Svc.GetCustomerServiceIssueAssignmentByID(AssignmentID)
    End Function

    Public Function GetCustomerServiceIssues(ByVal _IssuePartyID As Integer, ByVal IsComplaintee As Boolean) As System.Collections.Generic.List(Of Model.CustomerServiceIssue) Implements Model.IVendorDataService.GetCustomerServiceIssues
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' _IssuePartyID and IsComplaintee differ in type, so the compiler checks their order.
        ' IsComplaintee is forwarded as given.
        Return m_Svc.GetCustomerServiceIssues(_IssuePartyID, IsComplaintee)
    End Function
    Public Function GetVendorOnlyByWicID(ByVal _WicID As String) As Crossroads.Model.Vendor Implements Model.IVendorDataService.GetVendorOnlyByWicID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same String as GetVendorByWicID but calls a separate operation; this wrapper
        ' handles the two identically.
        Return m_Svc.GetVendorOnlyByWicID(_WicID)
    End Function
    Public Function GetCustomerServiceIssue(ByVal IssueID As Integer) As Model.CustomerServiceIssue Implements Model.IVendorDataService.GetCustomerServiceIssue
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one issue by IssueID, as the proxy gives it.
        Return m_Svc.GetCustomerServiceIssue(IssueID)
    End Function
    Public Function InsertOrUpdateCustomerServiceIssue(ByVal _Issue As Model.CustomerServiceIssue) As Model.CustomerServiceIssue Implements Model.IVendorDataService.InsertOrUpdateCustomerServiceIssue
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the issue as saved by the service. The _Issue passed in is not updated in place.
        Return m_Svc.InsertOrUpdateCustomerServiceIssue(_Issue)
    End Function
    Public Function InsertOrUpdateCustomerServiceIssueAssignment(ByVal _CustomerServiceIssueAssignment As Model.CustomerServiceIssueAssignment) As Model.CustomerServiceIssueAssignment Implements Model.IVendorDataService.InsertOrUpdateCustomerServiceIssueAssignment
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same pattern for an assignment: a serialized copy goes out and the saved object comes
        ' back.
        Return m_Svc.InsertOrUpdateCustomerServiceIssueAssignment(_CustomerServiceIssueAssignment)
    End Function

    Public Function InsertOrUpdateCustomerServiceIssueParty(ByVal _Comment As Model.CustomerServiceIssueParty) As Model.CustomerServiceIssueParty Implements Model.IVendorDataService.InsertOrUpdateCustomerServiceIssueParty
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' _Comment holds a CustomerServiceIssueParty and is sent whole. The saved party comes back
        ' as the result.
        Return m_Svc.InsertOrUpdateCustomerServiceIssueParty(_Comment)
    End Function
    Public Function GetCustomerServiceIssuePartyByID(ByVal CustomerServicePartyID As Integer) As Model.CustomerServiceIssueParty Implements Model.IVendorDataService.GetCustomerServiceIssuePartyByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Fetches one party by ID. GetCustomerServiceIssueParties, by contrast, takes a vendor ID
        ' and returns a list.
        Return m_Svc.GetCustomerServiceIssuePartyByID(CustomerServicePartyID)
    End Function

    Public Function GetCustomerServiceIssueTypes() As System.Collections.Generic.List(Of Model.Lookup.CustomerServiceIssueType) Implements Model.IVendorDataService.GetCustomerServiceIssueTypes
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a lookup list in one reply, uncopied.
        Return m_Svc.GetCustomerServiceIssueTypes()
    End Function

    Public Function GetCustomerServiceIssueStatuses() As Collections.Generic.List(Of Model.Lookup.CustomerServiceIssueStatus) Implements Model.IVendorDataService.GetCustomerServiceIssueStatuses
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same lookup pattern as GetCustomerServiceIssueTypes. The call has no parentheses, which
        ' VB allows for a parameterless method.
        Return m_Svc.GetCustomerServiceIssueStatuses
    End Function

    Public Function SearchCustomerServiceIssue(ByVal SearchCriteria As Model.CustomerServiceIssueSearchCriteria) As System.Collections.Generic.List(Of Model.CustomerServiceIssue) Implements Model.IVendorDataService.SearchCustomerServiceIssue
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The criteria go out whole. GetCustomerServiceIssueCount below takes the same criteria
        ' type in a separate call.
        Return m_Svc.SearchCustomerServiceIssue(SearchCriteria)
    End Function

    ''' <summary>
    ''' This count and SearchCustomerServiceIssue are separate calls, so a count taken here can
    ''' differ from the list a later search returns for the same criteria.
    ''' </summary>
    Public Function GetCustomerServiceIssueCount(ByVal SearchCriteria As Model.CustomerServiceIssueSearchCriteria) As Integer Implements Model.IVendorDataService.GetCustomerServiceIssueCount
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetCustomerServiceIssueCount(SearchCriteria)
    End Function

    ''' <summary>
    ''' This takes thirteen positional arguments, and the ReportedBy and ReportedAbout groups repeat
    ''' the same Integer? and String types. A shift of one position still compiles, so keep the
    ''' order matched one for one with the proxy.
    ''' </summary>
    Public Function GetCustomerServiceIssueToBeAssociated(ByVal ReportedByFamilyID As Integer?, ByVal ReportedByVendorID As Integer?, ByVal ReportedByWICStaffID As Integer?, ByVal ReportedByOther As String, ByVal ReportedByAnonymouse As Boolean, ByVal ReportedAboutFamilyID As Integer?, ByVal ReportedAboutVendorID As Integer?, ByVal ReportedAboutWICStaffID As Integer?, ByVal ReportedAboutOther As String, ByVal ReportedAboutPolicyAndProcedure As String, ByVal ReportedAboutStateID As Integer?, ByVal ReportedAboutLocalAgencyID As Integer?, ByVal ReportedAboutClinicID As Integer?) As System.Collections.Generic.List(Of Crossroads.Model.CustomerServiceIssue) Implements Crossroads.Model.IVendorDataService.GetCustomerServiceIssueToBeAssociated
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' ReportedByAnonymouse is the only Boolean among the Integer? and String values. Boolean
        ' to Integer is a narrowing conversion, so Option Strict stops it from sliding into an
        ' Integer? slot.
        Return m_Svc.GetCustomerServiceIssueToBeAssociated(ReportedByFamilyID, ReportedByVendorID, ReportedByWICStaffID, ReportedByOther, ReportedByAnonymouse, ReportedAboutFamilyID, ReportedAboutVendorID, ReportedAboutWICStaffID, ReportedAboutOther, ReportedAboutPolicyAndProcedure, ReportedAboutStateID, ReportedAboutLocalAgencyID, ReportedAboutClinicID)
    End Function
    Public Function GetInvestigationByVendorViolation(ByVal VendorViolationId As Integer) As Crossroads.Model.Investigation Implements Model.IVendorDataService.GetInvestigationByVendorViolation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one Investigation for a VendorViolationId. Nothing for no match passes through
        ' unchecked.
        Return m_Svc.GetInvestigationByVendorViolation(VendorViolationId)
    End Function
    Public Function GetInvestigation(ByVal InvestigationID As Integer) As Model.Investigation Implements Model.IVendorDataService.GetInvestigation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one Investigation by its own ID.
        Return m_Svc.GetInvestigation(InvestigationID)
    End Function

    Public Function GetInvestigations(ByVal VendorID As Integer) As Collections.Generic.List(Of Model.Investigation) Implements Model.IVendorDataService.GetInvestigations
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns all investigations for one vendor. GetOpenInvestigations below is a separate
        ' operation with the same argument.
        Return m_Svc.GetInvestigations(VendorID)
    End Function
    Public Function GetOpenInvestigations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Model.Investigation) Implements Model.IVendorDataService.GetOpenInvestigations
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same VendorID argument as GetInvestigations. The service decides which
        ' investigations count as open.
        Return m_Svc.GetOpenInvestigations(VendorID)
    End Function
    Public Function IsInvestigationClosed(ByVal InvestigationID As Integer) As Boolean Implements Model.IVendorDataService.IsInvestigationClosed
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The Boolean reflects this moment only; a later update is a separate request.
        Return m_Svc.IsInvestigationClosed(InvestigationID)
    End Function

    Public Function InsertOrUpdateVendorInvestigation(ByVal VendorInvestigation As Model.Investigation) As Model.Investigation Implements Model.IVendorDataService.InsertOrUpdateVendorInvestigation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the investigation as saved. The caller's object is a serialized copy and stays
        ' unchanged.
        Return m_Svc.InsertOrUpdateVendorInvestigation(VendorInvestigation)
    End Function

    Public Sub DeleteVendorInvestigation(ByVal VendorInvestigationID As Integer) Implements Model.IVendorDataService.DeleteVendorInvestigation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' A Sub that sends only the ID, so failure arrives as an exception.
        m_Svc.DeleteVendorInvestigation(VendorInvestigationID)
    End Sub

    ''' <summary>
    ''' The whole InvestigationAction object is serialized and sent, not just an ID, so its contents
    ''' at call time are what the service receives.
    ''' </summary>
    Public Sub DeleteVendorInvestigationAction(ByVal InvestigationID As Integer, ByVal InvestigationAction As Model.InvestigationAction) Implements Model.IVendorDataService.DeleteVendorInvestigationAction
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' InvestigationID is sent alongside, so the service receives both the parent ID and the
        ' full action in one request.
        m_Svc.DeleteVendorInvestigationAction(InvestigationID, InvestigationAction)
    End Sub
    Public Function GetInvestigators() As System.Collections.Generic.List(Of Model.InvestigationPerson) Implements Model.IVendorDataService.GetInvestigators
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes no argument; the investigator list comes back in one reply.
        Return m_Svc.GetInvestigators()
    End Function

    ''' <summary>
    ''' ScannedDocument is passed by value by default and sent whole. This Sub returns no ID for the
    ''' saved record.
    ''' </summary>
    Public Sub SaveInvestigationScannedFileInformation(ScannedDocument As Model.InvestigationToScannedDocument) Implements Model.IVendorDataService.SaveInvestigationScannedFileInformation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        m_Svc.SaveInvestigationScannedFileInformation(ScannedDocument)
    End Sub
    Public Function GetNewInvestigationCaseNumber(ByVal VendorID As Integer) As String Implements Model.IVendorDataService.GetNewInvestigationCaseNumber
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' GetNewInvestigationCaseNumber and GetLatestInvestigationCaseNumber take the same
        ' VendorID but are separate operations. Each returns a String produced by the service.
        Return m_Svc.GetNewInvestigationCaseNumber(VendorID)
    End Function
    Public Function GetLatestInvestigationCaseNumber(ByVal VendorID As Integer) As String Implements Model.IVendorDataService.GetLatestInvestigationCaseNumber
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Each call is its own round trip, so this value and one from
        ' GetNewInvestigationCaseNumber are not taken at the same moment.
        Return m_Svc.GetLatestInvestigationCaseNumber(VendorID)
    End Function
    Public Function GetInvestigationByComplianceBuy(ByVal ComplianceBuyID As Integer) As Crossroads.Model.Investigation Implements Model.IVendorDataService.GetInvestigationByComplianceBuy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one Investigation for a ComplianceBuyID. The sibling lookups take a
        ' VendorViolationId or an InventoryAuditID instead.
        Return m_Svc.GetInvestigationByComplianceBuy(ComplianceBuyID)
    End Function
    ''' <summary>
    ''' The VendorIDs list is forwarded as given, whether it is empty or Nothing.
    ''' </summary>
    Public Sub CreateNewInvestigationsFromRiskAnalysis(ByVal VendorIDs As System.Collections.Generic.List(Of Integer), ByVal VendorRiskAnalysisID As Integer) Implements Model.IVendorDataService.CreateNewInvestigationsFromRiskAnalysis
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        m_Svc.CreateNewInvestigationsFromRiskAnalysis(VendorIDs, VendorRiskAnalysisID)
    End Sub
    Public Function GetInvestigationByInventoryAudit(ByVal InventoryAuditID As Integer) As Crossroads.Model.Investigation Implements Crossroads.Model.IVendorDataService.GetInvestigationByInventoryAudit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same pattern as GetInvestigationByComplianceBuy, keyed by InventoryAuditID.
        Return m_Svc.GetInvestigationByInventoryAudit(InventoryAuditID)
    End Function
    Public Function GetExistingOpenInvestigation(ByVal VendorID As Integer) As Crossroads.Model.Investigation Implements Model.IVendorDataService.GetExistingOpenInvestigation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns an Investigation for VendorID, where GetOpenInvestigationIDByVendorID returns
        ' only an Integer. Each is its own call.
        Return m_Svc.GetExistingOpenInvestigation(VendorID)
    End Function

    Public Function GetViolations(ByVal ActiveOnly As Nullable(Of Boolean)) As System.Collections.Generic.List(Of Crossroads.Model.Violation) Implements Crossroads.Model.IVendorDataService.GetViolations
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' ActiveOnly is Boolean? and can be Nothing, so the service receives one of three states.
        ' The service decides what Nothing selects.
        Return m_Svc.GetViolations(ActiveOnly)
    End Function

    Public Function GetViolation(ByVal ViolationID As Integer) As Crossroads.Model.Violation Implements Crossroads.Model.IVendorDataService.GetViolation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one Violation by ID, as the proxy gives it.
        Return m_Svc.GetViolation(ViolationID)
    End Function

    Public Function GetVendorViolation(ByVal VendorViolationId As Integer) As Crossroads.Model.VendorViolation Implements Crossroads.Model.IVendorDataService.GetVendorViolation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one VendorViolation. Violation and VendorViolation are different types, and
        ' GetViolation above returns the other one.
        Return m_Svc.GetVendorViolation(VendorViolationId)
    End Function

    ''' <summary>
    ''' The two SystemConfig values are supplied by the caller on each call; this wrapper reads no
    ''' configuration of its own. Four Integer IDs sit in a row here, so their order must track the
    ''' proxy exactly.
    ''' </summary>
    Public Function GetVendorViolationToAssessForNewVendorViolation(ByVal ViolationId As Integer, ByVal VendorId As Integer, ByVal TriggeringEventTypeId As Integer, ByVal TriggeringEventId As Integer, ByVal TriggeringEventDate As Date, ByVal SystemConfigReviewPeriodDefinitionId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean) As Crossroads.Model.VendorViolation Implements Crossroads.Model.IVendorDataService.GetVendorViolationToAssessForNewVendorViolation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The five Integer arguments can be misordered among themselves without a compile error.
        ' TriggeringEventDate and the final Boolean are the only values of their types.
        Return m_Svc.GetVendorViolationToAssessForNewVendorViolation(ViolationId, VendorId, TriggeringEventTypeId, TriggeringEventId, TriggeringEventDate, SystemConfigReviewPeriodDefinitionId, SystemConfigContractExpiresViolations)
    End Function

    ''' <summary>
    ''' These SystemConfig values should match the ones passed to the other violation and sanction
    ''' point calls for the same vendor. Each call receives them separately, and nothing here keeps
    ''' them consistent.
    ''' </summary>
    Public Function GetVendorViolationToAssess(ByVal VendorViolationId As Integer, ByVal SystemConfigReviewPeriodDefinitionId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean) As Crossroads.Model.VendorViolation Implements Crossroads.Model.IVendorDataService.GetVendorViolationToAssess
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorViolationId and SystemConfigReviewPeriodDefinitionId are both Integer, so swapping
        ' them compiles.
        Return m_Svc.GetVendorViolationToAssess(VendorViolationId, SystemConfigReviewPeriodDefinitionId, SystemConfigContractExpiresViolations)
    End Function

    Public Function GetVendorViolations(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetVendorViolations
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns all VendorViolation records for one vendor in a single reply.
        Return m_Svc.GetVendorViolations(VendorID)
    End Function

    Public Function GetVendorContractPeriod(ByVal VendorID As Integer) As String Implements Crossroads.Model.IVendorDataService.GetVendorContractPeriod
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a String built by the service; this wrapper does not parse it.
        Return m_Svc.GetVendorContractPeriod(VendorID)
    End Function

    ''' <summary>
    ''' EffectiveDate is not nullable here, unlike the Date? parameters elsewhere, so a caller must
    ''' always supply one.
    ''' </summary>
    Public Function GetVendorViolationsForCMP(ByVal VendorID As Integer, ByVal EffectiveDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetVendorViolationsForCMP
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorID and EffectiveDate differ in type, so the compiler checks their order.
        Return m_Svc.GetVendorViolationsForCMP(VendorID, EffectiveDate)
    End Function

    Public Function GetVendorViolationsNotAssessedNotoverturnedNotCMP(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetVendorViolationsNotAssessedNotoverturnedNotCMP
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Only VendorID is sent. The filtering happens on the service side; this member adds none.
        Return m_Svc.GetVendorViolationsNotAssessedNotoverturnedNotCMP(VendorID)
    End Function

    Public Function GetVendorViolationsByInvestigation(ByVal InvestigationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetVendorViolationsByInvestigation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' GetVendorViolationsForInvestigation further down takes the same Integer and calls a
        ' separate operation.
        Return m_Svc.GetVendorViolationsByInvestigation(InvestigationId)
    End Function

    ''' <summary>
    ''' The result is a plain Integer, so "no open investigation" cannot come back as Nothing; it
    ''' arrives as whatever value the service uses for that case.
    ''' </summary>
    Public Function GetOpenInvestigationIDByVendorID(ByVal VendorID As Integer) As Integer Implements Crossroads.Model.IVendorDataService.GetOpenInvestigationIDByVendorID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetOpenInvestigationIDByVendorID(VendorID)
    End Function

    Public Function GetPriorVendorViolationsAssessed(ByVal VendorViolationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetPriorVendorViolationsAssessed
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' One VendorViolationId goes in and a list of VendorViolation comes out, uncopied.
        Return m_Svc.GetPriorVendorViolationsAssessed(VendorViolationId)
    End Function

    ''' <summary>
    ''' CurrentViolationId comes before VendorId. Both are Integer, so a reversed call compiles.
    ''' </summary>
    Public Function GetPriorVendorViolationsAssessedByViolation(ByVal CurrentViolationId As Integer, ByVal VendorId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetPriorVendorViolationsAssessedByViolation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetPriorVendorViolationsAssessedByViolation(CurrentViolationId, VendorId)
    End Function

    Public Function GetViolationPenalties(ByVal ViolationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ViolationPenalty) Implements Crossroads.Model.IVendorDataService.GetViolationPenalties
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the penalties for one ViolationID. GetViolationPenalty below fetches a single
        ' penalty by its own ID.
        Return m_Svc.GetViolationPenalties(ViolationID)
    End Function

    Public Function GetViolationPenalty(ByVal ViolationPenaltyID As Integer) As Crossroads.Model.ViolationPenalty Implements Crossroads.Model.IVendorDataService.GetViolationPenalty
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' ViolationPenaltyID and ViolationID are both Integer, so calling this with the wrong one
        ' compiles.
        Return m_Svc.GetViolationPenalty(ViolationPenaltyID)
    End Function

    Public Function GetAssessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetAssessedVendorViolationsForMonitorVisit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the assessed violations for one visit.
        ' GetUnassessedVendorViolationsForMonitorVisit is a separate operation with the same
        ' argument.
        Return m_Svc.GetAssessedVendorViolationsForMonitorVisit(MonitoringVisitID)
    End Function

    Public Sub DeleteUnassessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteUnassessedVendorViolationsForMonitorVisit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' This is a Sub with no count returned, so the caller cannot tell how many records the
        ' service touched.
        m_Svc.DeleteUnassessedVendorViolationsForMonitorVisit(MonitoringVisitID)
    End Sub

    ''' <summary>
    ''' MonitoringVisitID and VendorViolationID share a type, and a swap compiles.
    ''' </summary>
    Public Sub DeleteVendorViolationForMonitorVisit(ByVal MonitoringVisitID As Integer, ByVal VendorViolationID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteVendorViolationForMonitorVisit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        m_Svc.DeleteVendorViolationForMonitorVisit(MonitoringVisitID, VendorViolationID)
    End Sub

    Public Sub DeleteUnassessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteUnassessedVendorViolationsForComplianceBuy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same pattern as the monitoring-visit version, keyed by ComplianceBuyID.
        m_Svc.DeleteUnassessedVendorViolationsForComplianceBuy(ComplianceBuyID)
    End Sub
    Public Sub DeleteUnassessedVendorViolationsForInventoryAudit(ByVal InventoryAuditID As Integer) Implements Crossroads.Model.IVendorDataService.DeleteUnassessedVendorViolationsForInventoryAudit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same pattern again, keyed by InventoryAuditID. All three IDs are Integer, so calling the
        ' wrong sibling compiles.
        m_Svc.DeleteUnassessedVendorViolationsForInventoryAudit(InventoryAuditID)
    End Sub

    Public Function GetUnassessedVendorViolationsForMonitorVisit(ByVal MonitoringVisitID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetUnassessedVendorViolationsForMonitorVisit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Counterpart of GetAssessedVendorViolationsForMonitorVisit: same argument, separate
        ' operation.
        Return m_Svc.GetUnassessedVendorViolationsForMonitorVisit(MonitoringVisitID)
    End Function
    Public Function GetAssessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetAssessedVendorViolationsForComplianceBuy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the assessed violations for a compliance buy, uncopied.
        Return m_Svc.GetAssessedVendorViolationsForComplianceBuy(ComplianceBuyId)
    End Function

    Public Function GetUnassessedVendorViolationsForComplianceBuy(ByVal ComplianceBuyId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetUnassessedVendorViolationsForComplianceBuy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same ComplianceBuyId as the assessed variant above, so getting both takes two
        ' separate calls.
        Return m_Svc.GetUnassessedVendorViolationsForComplianceBuy(ComplianceBuyId)
    End Function
    Public Function GetAssessedVendorViolationsForInventoryAudit(ByVal InventoryAuditId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetAssessedVendorViolationsForInventoryAudit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The inventory-audit counterpart of the compliance-buy lookups above.
        Return m_Svc.GetAssessedVendorViolationsForInventoryAudit(InventoryAuditId)
    End Function

    Public Function GetUnassessedVendorViolationsForInventoryAudit(ByVal InventoryAuditId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetUnassessedVendorViolationsForInventoryAudit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The unassessed counterpart of GetAssessedVendorViolationsForInventoryAudit, with the
        ' same argument.
        Return m_Svc.GetUnassessedVendorViolationsForInventoryAudit(InventoryAuditId)
    End Function

    Public Function InsertOrUpdateVendorViolation(ByVal VendorViolation As Crossroads.Model.VendorViolation) As Crossroads.Model.VendorViolation Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorViolation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the VendorViolation as the service saved it. The argument is a serialized copy
        ' and stays unchanged.
        Return m_Svc.InsertOrUpdateVendorViolation(VendorViolation)
    End Function

    Public Function InsertOrUpdateViolationPenalty(ByVal ViolationPenalty As Crossroads.Model.ViolationPenalty) As Crossroads.Model.ViolationPenalty Implements Crossroads.Model.IVendorDataService.InsertOrUpdateViolationPenalty
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same save pattern, for a ViolationPenalty.
        Return m_Svc.InsertOrUpdateViolationPenalty(ViolationPenalty)
    End Function

    Public Function InsertOrUpdateViolation(ByVal Violation As Crossroads.Model.Violation) As Crossroads.Model.Violation Implements Crossroads.Model.IVendorDataService.InsertOrUpdateViolation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same save pattern, for a Violation. InsertOrUpdateVendorViolation above takes a
        ' VendorViolation instead.
        Return m_Svc.InsertOrUpdateViolation(Violation)
    End Function

    Public Function GetIsViolationUsed(ByVal ViolationId As Integer) As Boolean Implements Crossroads.Model.IVendorDataService.GetIsViolationUsed
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The Boolean holds as of this call. SoftDeleteViolation below is a separate request, so a
        ' use added in between is not seen here.
        Return m_Svc.GetIsViolationUsed(ViolationId)
    End Function

    Public Sub SoftDeleteViolation(ByVal ViolationId As Integer) Implements Crossroads.Model.IVendorDataService.SoftDeleteViolation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' This is a Sub, so the caller gets no result back from the service.
        m_Svc.SoftDeleteViolation(ViolationId)
    End Sub

    Public Function GetVendorViolationsForVendorHistory(ByVal VendorId As Integer, ByVal SearchStartDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetVendorViolationsForVendorHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' SearchStartDate is a non-nullable Date, so a start must always be supplied.
        Return m_Svc.GetVendorViolationsForVendorHistory(VendorId, SearchStartDate)
    End Function
    Public Function GetVendorViolationsForInvestigation(ByVal InvestigationId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorViolation) Implements Crossroads.Model.IVendorDataService.GetVendorViolationsForInvestigation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same InvestigationId as GetVendorViolationsByInvestigation above, but calls a
        ' separate operation.
        Return m_Svc.GetVendorViolationsForInvestigation(InvestigationId)

    End Function

    ''' <summary>
    ''' SystemConfigSanctionPointLifetimeDays is a caller-supplied setting, not something this
    ''' wrapper looks up, so two callers passing different values get different totals for the same
    ''' vendor.
    ''' </summary>
    Public Function GetTotalCurrentSantionPoints(ByVal VendorId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean, ByVal SystemConfigSanctionPointLifetimeDays As Integer) As Integer Implements Crossroads.Model.IVendorDataService.GetTotalCurrentSantionPoints
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorId and SystemConfigSanctionPointLifetimeDays are both Integer, with the Boolean
        ' between them; swapping the two Integers still compiles.
        Return m_Svc.GetTotalCurrentSantionPoints(VendorId, SystemConfigContractExpiresViolations, SystemConfigSanctionPointLifetimeDays)
    End Function

    ''' <summary>
    ''' VendorId, SystemConfigSanctionPointLifetimeDays and
    ''' SystemConfigSanctionPointDisqualificationThreshold are all Integer. A swap between them
    ''' compiles and sends the wrong number to the service.
    ''' </summary>
    Public Function GetTotalSuggestedSanctionPointDisqualificationDays(ByVal VendorId As Integer, ByVal SystemConfigContractExpiresViolations As Boolean, ByVal SystemConfigSanctionPointLifetimeDays As Integer, ByVal SystemConfigSanctionPointDisqualificationThreshold As Integer) As Integer Implements Crossroads.Model.IVendorDataService.GetTotalSuggestedSanctionPointDisqualificationDays
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetTotalSuggestedSanctionPointDisqualificationDays(VendorId, SystemConfigContractExpiresViolations, SystemConfigSanctionPointLifetimeDays, SystemConfigSanctionPointDisqualificationThreshold)
    End Function

    Public Function GetNextViolationID() As Integer Implements Crossroads.Model.IVendorDataService.GetNextViolationID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns whatever Integer the service hands out on this call. Two callers asking at once
        ' each make their own request.
        Return m_Svc.GetNextViolationID()
    End Function
    Public Function GetVendorAppeals(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorAppeal) Implements Crossroads.Model.IVendorDataService.GetVendorAppeals
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns all appeals for one vendor, uncopied.
        Return m_Svc.GetVendorAppeals(VendorID)
    End Function
    Public Function GetVendorAppeal(ByVal VendorAppealID As Integer) As Crossroads.Model.VendorAppeal Implements Crossroads.Model.IVendorDataService.GetVendorAppeal
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one VendorAppeal by its own ID.
        Return m_Svc.GetVendorAppeal(VendorAppealID)
    End Function

    Public Function GetVendorAppealByInvestigation(ByVal InvestigationID As Integer) As Model.VendorAppeal Implements Model.IVendorDataService.GetVendorAppealByInvestigation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one VendorAppeal for an InvestigationID. Nothing for no match passes through
        ' unchecked.
        Return m_Svc.GetVendorAppealByInvestigation(InvestigationID)
    End Function

    Public Function GetVendorAppealHearings(ByVal VendorAppealID As Integer) As Collections.Generic.List(Of Crossroads.Model.VendorAppealHearing) Implements Crossroads.Model.IVendorDataService.GetVendorAppealHearings
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the hearings for one appeal in a single reply.
        Return m_Svc.GetVendorAppealHearings(VendorAppealID)
    End Function

    Public Function GetVendorAppealHearing(ByVal VendorAppealHearingID As Integer) As Model.VendorAppealHearing Implements Model.IVendorDataService.GetVendorAppealHearing
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Fetches one hearing by VendorAppealHearingID. This ID and VendorAppealID are both
        ' Integer.
        Return m_Svc.GetVendorAppealHearing(VendorAppealHearingID)
    End Function

    Public Function GetVendorAppealRepresentatives(ByVal VendorAppealID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative) Implements Crossroads.Model.IVendorDataService.GetVendorAppealRepresentatives
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the representatives for one appeal. GetAllRepresentatives below takes no filter.
        Return m_Svc.GetVendorAppealRepresentatives(VendorAppealID)
    End Function
    Public Function GetAllRepresentatives() As System.Collections.Generic.List(Of Crossroads.Model.VendorRepresentative) Implements Crossroads.Model.IVendorDataService.GetAllRepresentatives
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every representative in one reply.
        Return m_Svc.GetAllRepresentatives()
    End Function

    Public Function GetVendorAppealRepresentative(ByVal VendorAppealRepresentativeID As Integer) As Crossroads.Model.VendorRepresentative Implements Crossroads.Model.IVendorDataService.GetVendorAppealRepresentative
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one representative by ID, as the proxy gives it.
        Return m_Svc.GetVendorAppealRepresentative(VendorAppealRepresentativeID)
    End Function

    Public Function GetVendorAppealViolationsReverseds(ByVal VendorAppealID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.VendorAppealViolationsReversed) Implements Crossroads.Model.IVendorDataService.GetVendorAppealViolationsReverseds
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The result is a copy of the proxy result, so a Nothing reply throws
        ' ArgumentNullException rather than returning Nothing.
        Return m_Svc.GetVendorAppealViolationsReverseds(VendorAppealID).AsEnumerable.ToList
    End Function

    Public Function InsertOrUpdateVendorAppeal(ByVal VendorAppeal As Crossroads.Model.VendorAppeal) As Crossroads.Model.VendorAppeal Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorAppeal
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the appeal as the service saved it; the argument is not updated in place.
        Return m_Svc.InsertOrUpdateVendorAppeal(VendorAppeal)
    End Function

    Public Function InsertOrUpdateVendorAppealViolationsReversed(ByVal VendorAppeal As Crossroads.Model.VendorAppealViolationsReversed) As Crossroads.Model.VendorAppealViolationsReversed Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorAppealViolationsReversed
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The argument's type is VendorAppealViolationsReversed. It is sent whole, and the saved
        ' record comes back.
        Return m_Svc.InsertOrUpdateVendorAppealViolationsReversed(VendorAppeal)
    End Function

    Public Function RemoveVendorAppealRepresentative(ByVal VendorAppealID As Integer, ByVal AppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorAppeal Implements Crossroads.Model.IVendorDataService.RemoveVendorAppealRepresentative
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Both the appeal ID and the whole representative object are sent, and a VendorAppeal
        ' comes back as the result.
        Return m_Svc.RemoveVendorAppealRepresentative(VendorAppealID, AppealRepresentative)
    End Function

    Public Function AddVendorAppealRepresentative(ByVal VendorAppealID As Integer, ByVal AppealRepresentative As Crossroads.Model.VendorRepresentative) As Crossroads.Model.VendorAppeal Implements Crossroads.Model.IVendorDataService.AddVendorAppealRepresentative
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same argument types as RemoveVendorAppealRepresentative, so calling one in place of the
        ' other compiles.
        Return m_Svc.AddVendorAppealRepresentative(VendorAppealID, AppealRepresentative)
    End Function

    Public Function InsertOrUpdateAppealHearing(ByVal VendorAppealHearing As Model.VendorAppealHearing) As Model.VendorAppealHearing Implements Model.IVendorDataService.InsertOrUpdateAppealHearing
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the hearing as saved by the service.
        Return m_Svc.InsertOrUpdateAppealHearing(VendorAppealHearing)
    End Function

    Public Function InsertOrUpdateAppealRepresentative(ByVal VendorAppealRepresentative As Model.VendorRepresentative) As Model.VendorRepresentative Implements Model.IVendorDataService.InsertOrUpdateAppealRepresentative
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the VendorRepresentative the service sends back after the save.
        Return m_Svc.InsertOrUpdateAppealRepresentative(VendorAppealRepresentative)
    End Function

    Public Function InsertOrUpdateVendorAppealScannedDocument(ByVal ScannedDocument As Crossroads.Model.VendorAppealToScannedDocument) As Integer Implements Crossroads.Model.IVendorDataService.InsertOrUpdateVendorAppealScannedDocument
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns an Integer, not the saved record.
        Return m_Svc.InsertOrUpdateVendorAppealScannedDocument(ScannedDocument)
    End Function
    Public Function InsertOrUpdateVendorDisqualification(ByVal VendorViolation As Model.VendorDisqualification) As Model.VendorDisqualification Implements Model.IVendorDataService.InsertOrUpdateVendorDisqualification
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The argument's type is VendorDisqualification. It is sent whole, and the saved
        ' disqualification comes back.
        Return m_Svc.InsertOrUpdateVendorDisqualification(VendorViolation)
    End Function
    Public Function GetLastestDisqualification(ByVal VendorID As Integer) As Model.VendorDisqualification Implements Model.IVendorDataService.GetLastestDisqualification

        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one VendorDisqualification for VendorID; the service decides which one is the
        ' latest.
        Return m_Svc.GetLastestDisqualification(VendorID)
    End Function

    Public Function GetDisqualification(ByVal DisqualificationID As Integer) As Model.VendorDisqualification Implements Model.IVendorDataService.GetDisqualification

        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one disqualification by its own ID.
        Return m_Svc.GetDisqualification(DisqualificationID)
    End Function

    Public Function GetDisqualificationByInvestigation(ByVal InvestigationID As Integer) As Model.VendorDisqualification Implements Model.IVendorDataService.GetDisqualificationByInvestigation

        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Keyed by InvestigationID. Nothing for no match passes through unchecked.
        Return m_Svc.GetDisqualificationByInvestigation(InvestigationID)
    End Function
#Region "Mock Participant"
    Public Function GetEducationalBuyParticipants() As System.Collections.Generic.List(Of Model.MockParticipant) Implements Model.IVendorDataService.GetEducationalBuyParticipants
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes no argument; the mock participants come back in one reply.
        Return m_Svc.GetEducationalBuyParticipants()
    End Function
    Public Function GetComplianceBuyParticipants() As System.Collections.Generic.List(Of Model.MockParticipant) Implements Model.IVendorDataService.GetComplianceBuyParticipants
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Sibling of GetEducationalBuyParticipants, called without parentheses.
        Return m_Svc.GetComplianceBuyParticipants
    End Function
    Public Function InsertOrUpdateMockParticipant(ByVal MockParticipant As Model.MockParticipant) As Model.MockParticipant Implements Model.IVendorDataService.InsertOrUpdateMockParticipant
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the saved MockParticipant from the service.
        Return m_Svc.InsertOrUpdateMockParticipant(MockParticipant)
    End Function

    Public Function InsertOrUpdateEducationalBuy(ByVal educationalBuy As Model.EducationalBuy) As Model.EducationalBuy Implements Model.IVendorDataService.InsertOrUpdateEducationalBuy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the EducationalBuy as saved. InsertOrUpdateEducationalBuyByServerID below adds a
        ' ServerID argument.
        Return m_Svc.InsertOrUpdateEducationalBuy(educationalBuy)
    End Function

    Public Function InsertOrUpdateEducationalBuyByServerID(ByVal ServerID As Integer, ByVal educationalBuy As Model.EducationalBuy) As Model.EducationalBuy Implements Model.IVendorDataService.InsertOrUpdateEducationalBuyByServerID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' ServerID and the buy differ in type, so the compiler checks their order. ServerID is
        ' forwarded as given.
        Return m_Svc.InsertOrUpdateEducationalBuyByServerID(ServerID, educationalBuy)
    End Function

    Public Function GetMockParticipantbyId(ByVal id As Integer) As Model.MockParticipant Implements Model.IVendorDataService.GetMockParticipantbyId
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one MockParticipant by its Integer id.
        Return m_Svc.GetMockParticipantbyId(id)
    End Function

    Public Function GetMockParticipantIDByWicID(ByVal wicID As String) As Integer Implements Model.IVendorDataService.GetMockParticipantIDByWicID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns an Integer ID, not the participant. GetMockParticipantbyId fetches the full
        ' record in a second round trip.
        Return m_Svc.GetMockParticipantIDByWicID(wicID)
    End Function
#End Region
#Region "Compliance Buy"
    Public Function GetVendorOpenedComplianceBuy(ByVal vendorID As Integer) As Crossroads.Model.ComplianceBuy Implements Model.IVendorDataService.GetVendorOpenedComplianceBuy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one ComplianceBuy for vendorID; the service decides which one counts as opened.
        Return m_Svc.GetVendorOpenedComplianceBuy(vendorID)
    End Function
    ''' <summary>
    ''' The three Tuple items come back in the order the service fills them. An Integer? and two
    ''' Booleans cannot be told apart by name, so read them by position as the service defines.
    ''' </summary>
    Public Function InsertOrUpdateComplianceBuy(ByVal InvestigationID As Nullable(Of Integer), ByVal complianceBuy As Model.ComplianceBuy) As System.Tuple(Of Integer?, Boolean, Boolean) Implements Model.IVendorDataService.InsertOrUpdateComplianceBuy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' InvestigationID may be Nothing and is forwarded as is. The Tuple is returned exactly as
        ' the proxy built it.
        Return m_Svc.InsertOrUpdateComplianceBuy(InvestigationID, complianceBuy)
    End Function

    Public Function GetComplianceBuy(ByVal ComlianceBuyID As Integer) As Crossroads.Model.ComplianceBuy Implements Model.IVendorDataService.GetComplianceBuy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one ComplianceBuy by its own ID.
        Return m_Svc.GetComplianceBuy(ComlianceBuyID)
    End Function

    ''' <summary>
    ''' ScannedDocument is ByVal by default. This Sub returns nothing for the saved record.
    ''' </summary>
    Public Sub SaveComplianceBuyScannedFileInformation(ScannedDocument As Model.ComplianceBuyToScannedDocument) Implements Model.IVendorDataService.SaveComplianceBuyScannedFileInformation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        m_Svc.SaveComplianceBuyScannedFileInformation(ScannedDocument)
    End Sub
#End Region
#Region "Customer Service Issue"
    Public Sub SaveCustomerServiceIssueScannedFileInformation(ScannedDocument As Model.CustomerServiceIssueToScannedDocument) Implements Model.IVendorDataService.SaveCustomerServiceIssueScannedFileInformation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same pattern as the other scanned-file saves: the record is sent whole and no result is
        ' returned.
        m_Svc.SaveCustomerServiceIssueScannedFileInformation(ScannedDocument)
    End Sub
#End Region

#Region "Inventory Audit"

    ''' <summary>
    ''' Unlike InsertOrUpdateComplianceBuy, InvestigationID here is a plain Integer, so a caller
    ''' cannot send Nothing for it.
    ''' </summary>
    Public Function InsertOrUpdateInventoryAudit(ByVal InvestigationID As Integer, ByVal InventoryAudit As Model.InventoryAudit) As Model.InventoryAudit Implements Model.IVendorDataService.InsertOrUpdateInventoryAudit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.InsertOrUpdateInventoryAudit(InvestigationID, InventoryAudit)
    End Function

    Public Function GetOpenedInventoryAudit(ByVal VendorID As Integer) As Model.InventoryAuditAndSummaryData Implements Model.IVendorDataService.GetOpenedInventoryAudit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns InventoryAuditAndSummaryData for one vendor. Nothing from the service is passed
        ' through.
        Return m_Svc.GetOpenedInventoryAudit(VendorID)
    End Function

    Public Function GetInventoryAuditValidationSummaryData(ByVal filter As Model.InventoryAuditRedemptionFilter) As Model.InventoryAuditAndSummaryData Implements Model.IVendorDataService.GetInventoryAuditValidationSummaryData
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Uses the same InventoryAuditRedemptionFilter type as the two report lookups further
        ' down.
        Return m_Svc.GetInventoryAuditValidationSummaryData(filter)
    End Function

    Public Function GetInventoryAudit(ByVal InventoryAuditID As Integer) As Model.InventoryAuditAndSummaryData Implements Model.IVendorDataService.GetInventoryAudit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same return type as GetOpenedInventoryAudit, but keyed by the audit's own ID.
        Return m_Svc.GetInventoryAudit(InventoryAuditID)
    End Function

#End Region
#Region "Minimum Inventory"

    Public Function SearchVendorPriceSurveyAndMinimumInventoryDefintion(ByVal FoodSubcategoryID As Integer) As Integer Implements Model.IVendorDataService.SearchVendorPriceSurveyAndMinimumInventoryDefintion
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns an Integer from the service for one FoodSubcategoryID; this wrapper does not
        ' interpret it.
        Return m_Svc.SearchVendorPriceSurveyAndMinimumInventoryDefintion(FoodSubcategoryID)
    End Function

    Public Function GetCurrentVendorMinimumInventory(ByVal PeerGroupId As Integer) As Model.VendorMinimumInventory Implements Model.IVendorDataService.GetCurrentVendorMinimumInventory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes a PeerGroupId, not a vendor ID. Both are Integer, so passing the wrong one
        ' compiles.
        Return m_Svc.GetCurrentVendorMinimumInventory(PeerGroupId)
    End Function

    Public Function InsertVendorMinimumInventory(ByVal VendorMinimumInventory As Model.VendorMinimumInventory) As Integer Implements Model.IVendorDataService.InsertVendorMinimumInventory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The inventory record goes out as a copy, and only an Integer comes back.
        Return m_Svc.InsertVendorMinimumInventory(VendorMinimumInventory)
    End Function

#End Region
#Region "Inventory Audit Reports"
    ''' <summary>
    ''' The whole file arrives in one reply, so its size is capped by the binding's received-message
    ''' and reader quotas from configuration; this code does not raise them.
    ''' </summary>
    Public Function GetInventoryAuditReportContentById(ByVal InventoryAuditReportID As Integer) As Byte() Implements Model.IVendorDataService.GetInventoryAuditReportContentById
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the proxy's byte array itself, with no copy.
        Return m_Svc.GetInventoryAuditReportContentById(InventoryAuditReportID)
    End Function

    Public Function GetInventoryAuditRedemptionData(ByVal filter As Model.InventoryAuditRedemptionFilter) As System.Collections.Generic.List(Of Model.InventoryAuditRedemptionRow) Implements Model.IVendorDataService.GetInventoryAuditRedemptionData
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the rows for one filter in one reply. The filter object is serialized as it
        ' stands at call time.
        Return m_Svc.GetInventoryAuditRedemptionData(filter)
    End Function

    Public Function GetInventoryAuditUPCList(ByVal filter As Model.InventoryAuditRedemptionFilter) As System.Collections.Generic.List(Of Model.UPC) Implements Model.IVendorDataService.GetInventoryAuditUPCList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same filter type but calls a separate operation that returns UPC objects.
        Return m_Svc.GetInventoryAuditUPCList(filter)
    End Function

#End Region
#Region "Food Basket Analysis"
    Public Function GetFoodBasketAnalyses(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Model.FoodBasketAnalyses) Implements Model.IVendorDataService.GetFoodBasketAnalyses
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the analyses for one vendor, uncopied.
        Return m_Svc.GetFoodBasketAnalyses(VendorID)
    End Function
    Public Function GetFoodBasketAnalysis(ByVal FoodBasketAnalysisId As Integer) As Model.FoodBasketAnalysis Implements Model.IVendorDataService.GetFoodBasketAnalysis
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one FoodBasketAnalysis by its own ID.
        Return m_Svc.GetFoodBasketAnalysis(FoodBasketAnalysisId)
    End Function


    ' Get by Price Survey
    Public Function GetLatestFoodBasketAnalysisByPriceSurveyId(ByVal PriceSurveyId As Integer) As Model.FoodBasketAnalysis Implements Model.IVendorDataService.GetLatestFoodBasketAnalysisByPriceSurveyId
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The service decides which analysis is the latest for the survey.
        Return m_Svc.GetLatestFoodBasketAnalysisByPriceSurveyId(PriceSurveyId)
    End Function

    ' Insert Or Update
    Public Function InsertOrUpdateFoodBasketAnalysis(ByVal FoodBasketAnalysis As Model.FoodBasketAnalysis) As Integer Implements Model.IVendorDataService.InsertOrUpdateFoodBasketAnalysis
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The analysis goes out as a copy, and only an Integer comes back.
        Return m_Svc.InsertOrUpdateFoodBasketAnalysis(FoodBasketAnalysis)
    End Function

#End Region
#Region "Vendor Communication"
    Public Function GetCommunicationTemplatesByType(ByVal TypeID As Integer) As System.Collections.Generic.List(Of Model.VendorCommunicationTemplate) Implements Model.IVendorDataService.GetCommunicationTemplatesByType
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the templates of one TypeID, uncopied.
        Return m_Svc.GetCommunicationTemplatesByType(TypeID)
    End Function
    Public Function GetCommunicationTemplateByID(ByVal ID As Integer) As Model.VendorCommunicationTemplate Implements Model.IVendorDataService.GetCommunicationTemplateByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one template by Integer ID. GetCommunicationTemplateByName below looks one up by
        ' String.
        Return m_Svc.GetCommunicationTemplateByID(ID)
    End Function

    Public Function GetCommunicationTemplateByName(ByVal Name As String) As Model.VendorCommunicationTemplate Implements Model.IVendorDataService.GetCommunicationTemplateByName
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Name is sent exactly as given, with no trimming or case change here.
        Return m_Svc.GetCommunicationTemplateByName(Name)
    End Function
    Public Sub WriteToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication) Implements Model.IVendorDataService.WriteToCommunicationLog
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' This is a Sub: the log entry is sent whole and no ID comes back.
        m_Svc.WriteToCommunicationLog(VendorCommunication)
    End Sub
    Public Sub WriteEmailToCommunicationLog(ByVal VendorCommunication As Model.VendorCommunication, ByVal Message As String) Implements Model.IVendorDataService.WriteEmailToCommunicationLog
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorCommunication and Message differ in type, so the compiler checks their order.
        ' Message is sent whole in the same request.
        m_Svc.WriteEmailToCommunicationLog(VendorCommunication, Message)
    End Sub
    ''' <summary>
    ''' The whole print payload travels in this one request, so its size is bounded by the limits
    ''' the receiving service allows.
    ''' </summary>
    Public Sub WritePrintToCommunicationLog(ByVal VendorCommunication As Crossroads.Model.VendorCommunication, ByVal Message As List(Of Byte)) Implements Crossroads.Model.IVendorDataService.WritePrintToCommunicationLog
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Message is a List(Of Byte) rather than a Byte array and is sent as given.
        m_Svc.WritePrintToCommunicationLog(VendorCommunication, Message)
    End Sub
    Public Function GetVendorCommunication(ByVal ID As Integer) As Model.VendorCommunication Implements Model.IVendorDataService.GetVendorCommunication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one VendorCommunication by ID.
        Return m_Svc.GetVendorCommunication(ID)
    End Function
    Public Function GetArchiveTextFile(ByVal ID As Integer) As String Implements Model.IVendorDataService.GetArchiveTextFile
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the archived text as one String in a single reply.
        Return m_Svc.GetArchiveTextFile(ID)
    End Function
    ''' <summary>
    ''' The full archive file is buffered in a single reply and is bounded by the configured message
    ''' size limits.
    ''' </summary>
    Public Function GetArchivePDFFile(ByVal ID As Integer) As Byte() Implements Model.IVendorDataService.GetArchivePDFFile
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The Byte() is passed back without copying, so Nothing from the service stays Nothing.
        Return m_Svc.GetArchivePDFFile(ID)
    End Function

    Public Function GetVendorEmailAddressByID(ByVal ID As Integer) As String Implements Model.IVendorDataService.GetVendorEmailAddressByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a String. For an ID with no address, whatever the service sends, Nothing
        ' included, is returned unchecked.
        Return m_Svc.GetVendorEmailAddressByID(ID)

    End Function
    Public Function GetCountOfAllVendors() As Integer Implements Model.IVendorDataService.GetCountOfAllVendors
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a count as of this call, with no filter.
        Return m_Svc.GetCountOfAllVendors()
    End Function

    Public Function GetCountOfAllAuthorizedVendors(ByVal StateID As Integer) As Integer Implements Model.IVendorDataService.GetCountOfAllAuthorizedVendors
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes a StateID, while GetCountOfAllVendors above takes none.
        Return m_Svc.GetCountOfAllAuthorizedVendors(StateID)
    End Function

#End Region
#Region "Vendor Risk Analysis"

    Public Function GetCurrentRiskAnalysisSetting() As Model.VendorRiskAnalysisSetting Implements Model.IVendorDataService.GetCurrentRiskAnalysisSetting
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes no argument, and the service picks the current setting. The call has no
        ' parentheses.
        Return m_Svc.GetCurrentRiskAnalysisSetting
    End Function

    Public Function GetRiskAnalysisSettingByID(ByVal ID As Integer) As Model.VendorRiskAnalysisSetting Implements Model.IVendorDataService.GetRiskAnalysisSettingByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one setting by ID, whereas GetCurrentRiskAnalysisSetting takes none.
        Return m_Svc.GetRiskAnalysisSettingByID(ID)
    End Function

    Public Function GetVendorRiskAnalysisByID(ByVal RiskAnalysisID As Integer) As Model.VendorRiskAnalysis Implements Model.IVendorDataService.GetVendorRiskAnalysisByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one analysis by RiskAnalysisID.
        Return m_Svc.GetVendorRiskAnalysisByID(RiskAnalysisID)
    End Function

    ''' <summary>
    ''' RiskAnalysisID and VendorID are both Integer; their order is not checked by the compiler.
    ''' </summary>
    Public Function GetVendorToVendorRiskAnalysisByRiskAnalysisID(ByVal RiskAnalysisID As Integer, ByVal VendorID As Integer) As Model.VendorToVendorRiskAnalysis Implements Model.IVendorDataService.GetVendorToVendorRiskAnalysisByRiskAnalysisID

        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendorToVendorRiskAnalysisByRiskAnalysisID(RiskAnalysisID, VendorID)
    End Function
    Public Function InsertRiskAnalysisSetting(ByVal Settings As Model.VendorRiskAnalysisSetting) As Model.VendorRiskAnalysisSetting Implements Model.IVendorDataService.InsertRiskAnalysisSetting
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the setting as stored by the service; the argument is not changed.
        Return m_Svc.InsertRiskAnalysisSetting(Settings)
    End Function

    ''' <summary>
    ''' StartDate and EndDate are both DateTime and not nullable, so both must be given, and
    ''' swapping them compiles.
    ''' </summary>
    Public Function GetFIs(ByVal StartDate As DateTime, ByVal EndDate As DateTime) As System.Collections.Generic.List(Of Model.FoodInstrument) Implements Model.IVendorDataService.GetFIs
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetFIs(StartDate, EndDate)
    End Function

    ''' <summary>
    ''' VendorID comes first, then the two DateTime bounds. The bounds share a type, so their order
    ''' is not checked by the compiler.
    ''' </summary>
    Public Function GetVendorFIs(ByVal VendorID As Integer, ByVal StartDate As DateTime, ByVal EndDate As DateTime) As System.Collections.Generic.List(Of Model.FoodInstrument) Implements Model.IVendorDataService.GetVendorFIs
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendorFIs(VendorID, StartDate, EndDate)
    End Function

    Public Function GetCurrentHighRisksByVendor(ByVal VendorID As Integer) As System.Collections.Generic.List(Of Model.VendorHighRisk) Implements Model.IVendorDataService.GetCurrentHighRisksByVendor
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the high-risk records for one vendor; the service decides which ones are
        ' current.
        Return m_Svc.GetCurrentHighRisksByVendor(VendorID)
    End Function

    Public Function InsertOrUpdateHighRisk(ByVal HighRisk As Model.VendorHighRisk) As Model.VendorHighRisk Implements Model.IVendorDataService.InsertOrUpdateHighRisk
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the saved VendorHighRisk. The argument is sent as a copy.
        Return m_Svc.InsertOrUpdateHighRisk(HighRisk)
    End Function

    Public Function GetHighRiskReasonsByHighRiskID(ByVal HighRiskID As Integer) As System.Collections.Generic.List(Of Model.VendorHighRiskReason) Implements Model.IVendorDataService.GetHighRiskReasonsByHighRiskID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the reasons for one HighRiskID, uncopied.
        Return m_Svc.GetHighRiskReasonsByHighRiskID(HighRiskID)
    End Function

    Public Function InsertOrUpdateHighRiskReasons(ByVal HighRiskReasons As System.Collections.Generic.IList(Of Model.VendorHighRiskReason)) As System.Collections.Generic.IList(Of Model.VendorHighRiskReason) Implements Model.IVendorDataService.InsertOrUpdateHighRiskReasons
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' A Nothing HighRiskReasons throws ArgumentNullException from ToList, after the fault
        ' check but before any call goes out. The reply is copied again into a new List for the
        ' IList return type, and a Nothing reply throws the same way.
        Return m_Svc.InsertOrUpdateHighRiskReasons(HighRiskReasons.ToList).AsEnumerable.ToList
    End Function

    ''' <summary>
    ''' VendorID Nothing is forwarded as Nothing; any meaning it has is defined by the service. A
    ''' Sub returns no result, so a failure shows up only as an exception from this call.
    ''' </summary>
    Public Sub VendorBatch_UpdateHighRisk(ByVal VendorID As System.Nullable(Of Integer)) Implements Model.IVendorDataService.VendorBatch_UpdateHighRisk
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        m_Svc.VendorBatch_UpdateHighRisk(VendorID)
    End Sub

    Public Function GetCurrentFITypeSettings() As Model.VendorRiskAnalysisFISetting Implements Model.IVendorDataService.GetCurrentFITypeSettings
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes no argument; the service chooses the current FI type settings.
        Return m_Svc.GetCurrentFITypeSettings()
    End Function

    Public Function GetFITypesForRiskAnalysisSettings(ByVal FISettings As Model.VendorRiskAnalysisFISetting) As System.Collections.Generic.List(Of Model.VendorRiskAnalysisFIType) Implements Model.IVendorDataService.GetFITypesForRiskAnalysisSettings
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The whole settings object is sent, and the list of FI types comes back uncopied.
        Return m_Svc.GetFITypesForRiskAnalysisSettings(FISettings)
    End Function

    Public Function InsertRiskAnalysisFISetting(ByVal Settings As Model.VendorRiskAnalysisFISetting) As Model.VendorRiskAnalysisFISetting Implements Model.IVendorDataService.InsertRiskAnalysisFISetting
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the stored settings from the service.
        Return m_Svc.InsertRiskAnalysisFISetting(Settings)
    End Function

    Public Function RunAnalysis(ByVal Filter As Model.VendorHighRiskAnalysisFilter) As System.Collections.Generic.List(Of Model.VendorToVendorRiskAnalysis) Implements Model.IVendorDataService.RunAnalysis
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The filter goes out whole and nothing is computed or saved in this wrapper.
        ' SaveRiskAnalysis below is a separate call.
        Return m_Svc.RunAnalysis(Filter)
    End Function
    Public Function SaveRiskAnalysis(ByVal Analysis As Model.VendorRiskAnalysis) As Integer Implements Model.IVendorDataService.SaveRiskAnalysis
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The whole analysis is serialized into one request, and the Integer result is returned
        ' unread.
        Return m_Svc.SaveRiskAnalysis(Analysis)
    End Function
#End Region
#Region "TIP Reports"
    Public Function GetTipReports(ByVal FiscalYear As Integer) As Collections.Generic.IList(Of Model.TIPReport) Implements Model.IVendorDataService.GetTipReports
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The result is copied into a new List. FiscalYear is an Integer here but a String in
        ' CreateTIPReportDetails, so callers convert between the two.
        Return m_Svc.GetTipReports(FiscalYear).AsEnumerable.ToList
    End Function

    Public Function InsertOrUpdateTipReport(ByVal TIpReport As Model.TIPReport) As Model.TIPReport Implements Model.IVendorDataService.InsertOrUpdateTipReport
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the TIPReport as saved; the argument is not updated in place.
        Return m_Svc.InsertOrUpdateTipReport(TIpReport)
    End Function

    Public Function GetTIPReport(ByVal ReportID As Integer) As Model.TIPReport Implements Model.IVendorDataService.GetTIPReport
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one report by ReportID.
        Return m_Svc.GetTIPReport(ReportID)
    End Function

    Public Function GetNewTipReportFileName(ByVal FiscalYear As Integer) As String Implements Model.IVendorDataService.GetNewTipReportFileName
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a String file name from the service for FiscalYear. Nothing in this wrapper
        ' checks the file system.
        Return m_Svc.GetNewTipReportFileName(FiscalYear)
    End Function

    ''' <summary>
    ''' FiscalYear and AgencyCode are both Strings, so passing them swapped compiles. FiscalYear is
    ''' a String here but an Integer in GetTipReports and GetNewTipReportFileName.
    ''' </summary>
    Public Function CreateTIPReportDetails(ByVal FiscalYear As String, ByVal TIPReportID As Integer, ByVal AgencyCode As String) As Boolean Implements Model.IVendorDataService.CreateTIPReportDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' TIPReportID sits between the two Strings and is the only Integer, so the compiler
        ' catches it if it is moved.
        Return m_Svc.CreateTIPReportDetails(FiscalYear, TIPReportID, AgencyCode)
    End Function
    Public Function GetTIPReportDetails(ByVal TIPReportID As Integer) As Collections.Generic.List(Of Model.TIPReportDetail) Implements Model.IVendorDataService.GetTIPReportDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the details for one report in a single reply.
        Return m_Svc.GetTIPReportDetails(TIPReportID)
    End Function

    Public Function DeleteTIPReportDetails(ByVal TIPReportID As Integer) As Boolean Implements Model.IVendorDataService.DeleteTIPReportDetails
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the service's Boolean. CreateTIPReportDetails and this member are separate
        ' calls, and nothing here groups them into one unit.
        Return m_Svc.DeleteTIPReportDetails(TIPReportID)
    End Function

    Public Function SaveTipReportDetail(ByVal Detail As Model.TIPReportDetail) As Boolean Implements Model.IVendorDataService.SaveTipReportDetail
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Saves one detail per call, so saving many details means one round trip each.
        Return m_Svc.SaveTipReportDetail(Detail)
    End Function


#End Region
#Region "VendorSort Related"
    ''' <summary>
    ''' Each HasExistingOpen check is a separate call. Checking several of them for one vendor means
    ''' several round trips, and each answer reflects a slightly different moment.
    ''' </summary>
    Public Function HasExistingOpenComplianceBuy(ByVal VendorID As Integer) As Boolean Implements Model.IVendorDataService.HasExistingOpenComplianceBuy
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.HasExistingOpenComplianceBuy(VendorID)
    End Function

    Public Function HasExistingOpenMonitoringVisit(ByVal VendorID As Integer) As Boolean Implements Model.IVendorDataService.HasExistingOpenMonitoringVisit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The monitoring-visit counterpart of HasExistingOpenComplianceBuy, with the same
        ' argument.
        Return m_Svc.HasExistingOpenMonitoringVisit(VendorID)
    End Function

    Public Function HasExistingOpenInventoryAudit(ByVal VendorID As Integer) As Boolean Implements Model.IVendorDataService.HasExistingOpenInventoryAudit
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The inventory-audit counterpart, taking the same VendorID.
        Return m_Svc.HasExistingOpenInventoryAudit(VendorID)
    End Function

    Public Function HasExistingOpenInvestigation(ByVal VendorID As Integer) As Boolean Implements Model.IVendorDataService.HasExistingOpenInvestigation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The investigation counterpart. GetExistingOpenInvestigation returns the record itself
        ' through a separate call.
        Return m_Svc.HasExistingOpenInvestigation(VendorID)
    End Function

#End Region
    Public Function GetFarmersMarketVendorbyId(ByVal id As Integer) As Crossroads.Model.FarmersMarketVendor Implements Crossroads.Model.IVendorDataService.GetFarmersMarketVendorbyId
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one FarmersMarketVendor by id.
        Return m_Svc.GetFarmersMarketVendorbyId(id)
    End Function
    Public Function GetFarmersMarketById(ByVal FarmersMarketId As Integer) As Crossroads.Model.FarmersMarket Implements Crossroads.Model.IVendorDataService.GetFarmersMarketById
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one FarmersMarket by its own ID; the market and vendor lookups are separate
        ' operations.
        Return m_Svc.GetFarmersMarketById(FarmersMarketId)
    End Function

    Public Function GetAllFarmersMarkets() As System.Collections.Generic.List(Of Model.FarmersMarket) Implements Model.IVendorDataService.GetAllFarmersMarkets
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every market in one reply, called without parentheses.
        Return m_Svc.GetAllFarmersMarkets
    End Function

    ''' <summary>
    ''' The entire import text is sent in one request and is bounded by the service's configured
    ''' receive limits. The returned String is produced by the service.
    ''' </summary>
    Public Function ImportFarmersAndMarkets(ByVal text As String) As String Implements Model.IVendorDataService.ImportFarmersAndMarkets
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.ImportFarmersAndMarkets(text)
    End Function

    Public Function GetAllFarmersMarketVendors() As Collections.Generic.List(Of Model.FarmersMarketVendor) Implements Model.IVendorDataService.GetAllFarmersMarketVendors
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every farmers market vendor in a single reply.
        Return m_Svc.GetAllFarmersMarketVendors()
    End Function
    Public Function GetAllFarmersMarketVendorWICIdHistory() As Collections.Generic.List(Of Model.FarmersMarketVendorWICIdHistory) Implements Model.IVendorDataService.GetAllFarmersMarketVendorWICIdHistory
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every WIC ID history record in one reply.
        ' GetFarmersMarketVendorWICIdHistorybyWICId near the top fetches one by String.
        Return m_Svc.GetAllFarmersMarketVendorWICIdHistory()
    End Function

    Public Function GetFMNPVendorBatchFile() As System.Collections.Generic.List(Of Model.FMNPVendorForBatchFile) Implements Model.IVendorDataService.GetFMNPVendorBatchFile
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Called without parentheses. The rows arrive as a list, and no file is written by this
        ' wrapper.
        Return m_Svc.GetFMNPVendorBatchFile
    End Function

    Public Sub DeleteManageVendorForms(ByVal ManageVendorFormsID As Integer) Implements Model.IVendorDataService.DeleteManageVendorForms
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' A Sub keyed by ManageVendorFormsID, so no result comes back.
        m_Svc.DeleteManageVendorForms(ManageVendorFormsID)
    End Sub

    Public Function GetAllVendorFormSelection(ByVal StatusSelection As Boolean) As System.Collections.Generic.List(Of Model.VendorForms) Implements Model.IVendorDataService.GetAllVendorFormSelection
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' StatusSelection is forwarded as given; the service decides which forms it selects.
        Return m_Svc.GetAllVendorFormSelection(StatusSelection)
    End Function

    Public Function GetManageVendorForms(ByVal StatusSelection As Boolean) As System.Collections.Generic.List(Of Model.ManageVendorFormStatus) Implements Model.IVendorDataService.GetManageVendorForms
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same Boolean argument as GetAllVendorFormSelection but calls a separate
        ' operation that returns ManageVendorFormStatus rows.
        Return m_Svc.GetManageVendorForms(StatusSelection)
    End Function

    Public Function GetVendorFormByID(ByVal ID As Integer) As System.Collections.Generic.List(Of Model.VendorPDFForms) Implements Model.IVendorDataService.GetVendorFormByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a list of VendorPDFForms, even though it takes a single ID.
        Return m_Svc.GetVendorFormByID(ID)
    End Function

    Public Function GetVendorDocsByID(ByVal ID As Integer, ByVal VenFrm As Integer) As System.Collections.Generic.List(Of Model.VendorPrintableDocsSharedInfo) Implements Model.IVendorDataService.GetVendorDocsByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' ID and VenFrm are both Integer, so a reversed call compiles.
        Return m_Svc.GetVendorDocsByID(ID, VenFrm)
    End Function

    ''' <summary>
    ''' The printout comes back as one byte array in one reply and is subject to the same configured
    ''' size limits.
    ''' </summary>
    Public Function GetVendorMonitorVisitDocsPrintout(ByVal VendorID As Integer, ByVal VenFrm As Integer) As Byte() Implements Model.IVendorDataService.GetVendorMonitorVisitDocsPrintout
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorID and VenFrm are both Integer, so swapping them compiles.
        Return m_Svc.GetVendorMonitorVisitDocsPrintout(VendorID, VenFrm)
    End Function

    Public Function GetVendorMonitorVisitDocsPrintoutByModel(ByVal model As Model.VendorMonitoringVisitInformation, ByVal VenFrm As Integer) As Byte() Implements Model.IVendorDataService.GetVendorMonitorVisitDocsPrintoutByModel
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The whole model object is serialized and sent, and the printout comes back as one byte
        ' array.
        Return m_Svc.GetVendorMonitorVisitDocsPrintoutByModel(model, VenFrm)
    End Function

    Public Function GetVendorMonitorVisitObservationByID(ByVal ID As Integer) As System.Collections.Generic.List(Of Model.VendorMonitoringVisitObservation) Implements Model.IVendorDataService.GetVendorMonitorVisitObservationByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a list for one ID, uncopied.
        Return m_Svc.GetVendorMonitorVisitObservationByID(ID)
    End Function
    Public Function GetVendorPortalFormByID(ByVal ID As Integer, ByVal VenFrm As Integer) As System.Collections.Generic.List(Of Model.VendorManagementFormSelection) Implements Model.IVendorDataService.GetVendorPortalFormByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' ID and VenFrm are both Integer, so the compiler does not check their order.
        Return m_Svc.GetVendorPortalFormByID(ID, VenFrm)
    End Function
    Public Function InsertVendorPortalUploadInformation(ByVal Info As Model.VendorAuthorizationToScannedDocument) As Integer Implements Model.IVendorDataService.InsertVendorPortalUploadInformation
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same VendorAuthorizationToScannedDocument type as SaveScannedFileInformation
        ' but calls a separate operation.
        Return m_Svc.InsertVendorPortalUploadInformation(Info)
    End Function

    Public Function InsertOrUpdateManageVendorForms(ByVal ManageVendorForms As Model.VendorManageForm) As Model.VendorManageForm Implements Model.IVendorDataService.InsertOrUpdateManageVendorForms
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the VendorManageForm as saved by the service.
        Return m_Svc.InsertOrUpdateManageVendorForms(ManageVendorForms)
    End Function

    Public Function InsertOrUpdateManageVendorFormsDetail(ByVal ManageVendorFormsDetail As Model.VendorManageFormDetail) As Model.VendorManageFormDetail Implements Model.IVendorDataService.InsertOrUpdateManageVendorFormsDetail
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same save pattern, for a form detail.
        Return m_Svc.InsertOrUpdateManageVendorFormsDetail(ManageVendorFormsDetail)
    End Function

    ''' <summary>
    ''' VendorAuthID, FileType and UserId are all Integer, and FileName and Title are both String.
    ''' Any swap within either group compiles, so keep the proxy's order.
    ''' </summary>
    Public Function SaveAttestationForm(ByVal VendorAuthID As Integer, ByVal FileName As String, ByVal Title As String, ByVal FileType As Integer, ByVal UserId As Integer) As Boolean Implements Model.IVendorDataService.SaveAttestationForm
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.SaveAttestationForm(VendorAuthID, FileName, Title, FileType, UserId)
    End Function
    ''' <summary>
    ''' This is a batch operation bounded by the binding's SendTimeout like any other call. A False
    ''' result and a thrown exception are two different outcomes for the caller to handle.
    ''' </summary>
    Public Function VendorBatch_UpdateVendorStatus(ByVal VendorID As System.Nullable(Of Integer)) As Boolean Implements Model.IVendorDataService.VendorBatch_UpdateVendorStatus
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.VendorBatch_UpdateVendorStatus(VendorID)
    End Function
    ''' <summary>
    ''' VendorID Nothing is forwarded unchanged. The Boolean is whatever the service returns; no
    ''' exception is turned into False here.
    ''' </summary>
    Public Function VendorBatch_SystemAlert(ByVal VendorID As System.Nullable(Of Integer)) As Boolean Implements Model.IVendorDataService.VendorBatch_SystemAlert
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.VendorBatch_SystemAlert(VendorID)
    End Function

    Public Function PrirerelCustomerServiceSystemFTPFileTransfer() As Boolean Implements Model.IVendorDataService.PrirerelCustomerServiceSystemFTPFileTransfer
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes no arguments and returns the service's Boolean. No file is read or sent by this
        ' wrapper itself.
        Return m_Svc.PrirerelCustomerServiceSystemFTPFileTransfer()
    End Function

    Public Function GetSurveyDistributionList(ByVal SampleLevel As String, ByVal SampleLevelLocationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.SurveyDistributionList) Implements Crossroads.Model.IVendorDataService.GetSurveyDistributionList
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' SampleLevel is a String and SampleLevelLocationID an Integer, so the compiler checks
        ' their order.
        Return m_Svc.GetSurveyDistributionList(SampleLevel, SampleLevelLocationID)
    End Function

    Public Function GetVendorParentOwners() As System.Collections.Generic.List(Of Crossroads.Model.VendorParentOwner) Implements Crossroads.Model.IVendorDataService.GetVendorParentOwners
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every VendorParentOwner in one reply, called without parentheses.
        Return m_Svc.GetVendorParentOwners
    End Function

    Public Function GetAllAuthorizedVendors() As System.Collections.Generic.List(Of Crossroads.Model.Vendor) Implements Crossroads.Model.IVendorDataService.GetAllAuthorizedVendors
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same return type as GetAllVendors, but a separate operation.
        Return m_Svc.GetAllAuthorizedVendors
    End Function

    Public Function GetVendorNameByID(ByVal vendorID As Integer) As String Implements Crossroads.Model.IVendorDataService.GetVendorNameByID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns only the name String. GetVendor returns the whole record through a separate
        ' call.
        Return m_Svc.GetVendorNameByID(vendorID)
    End Function

    Public Function CreateOrUpdateVendorInEBT(ByVal request As Crossroads.Model.EBTUpdateVendorRequest) As Crossroads.Model.EBTResponseMessage Implements Crossroads.Model.IVendorDataService.CreateOrUpdateVendorInEBT
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The request object is sent whole, and the service's EBTResponseMessage is returned
        ' unread. No retry happens here whatever that message reports.
        Return m_Svc.CreateOrUpdateVendorInEBT(request)
    End Function

    Public Function GetUnExpiredIssuedFoodInstrumentUseDates(ByVal MockParticipantID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Date, Date)) Implements Crossroads.Model.IVendorDataService.GetUnExpiredIssuedFoodInstrumentUseDates
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Each list entry is a Tuple(Of Date, Date); the service sets which Item is which bound.
        Return m_Svc.GetUnExpiredIssuedFoodInstrumentUseDates(MockParticipantID)
    End Function
    Public Function GetStoreTypesForPeerGroupCriteria(ByVal PeerGroupCriteriaID As Integer) As System.Collections.Generic.List(Of System.Nullable(Of Integer)) Implements Crossroads.Model.IVendorDataService.GetStoreTypesForPeerGroupCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The list holds Integer? values, so individual entries can be Nothing.
        Return m_Svc.GetStoreTypesForPeerGroupCriteria(PeerGroupCriteriaID)
    End Function

    Public Function GetAllAlternateUnitOfMeasures() As System.Collections.Generic.List(Of Crossroads.Model.AlternateUnitOfMeasure) Implements Crossroads.Model.IVendorDataService.GetAllAlternateUnitOfMeasures
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' GetActiveAlternateUnitOfMeasures below is a separate operation. The service decides
        ' which entries this one includes.
        Return m_Svc.GetAllAlternateUnitOfMeasures
    End Function
    Public Function GetActiveAlternateUnitOfMeasures() As System.Collections.Generic.List(Of Crossroads.Model.AlternateUnitOfMeasure) Implements Crossroads.Model.IVendorDataService.GetActiveAlternateUnitOfMeasures
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same return type as GetAllAlternateUnitOfMeasures.
        Return m_Svc.GetActiveAlternateUnitOfMeasures
    End Function
    Public Function SaveAlternateUnitOfMeasure(ByVal AlternateUOM As Crossroads.Model.AlternateUnitOfMeasure) As Integer Implements Crossroads.Model.IVendorDataService.SaveAlternateUnitOfMeasure
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The unit of measure goes out as a copy, and only an Integer comes back.
        Return m_Svc.SaveAlternateUnitOfMeasure(AlternateUOM)
    End Function

    Public Function GetDisqualifications(ByVal VendorID As Integer?) As System.Collections.Generic.IList(Of Crossroads.Model.VendorDisqualification) Implements Crossroads.Model.IVendorDataService.GetDisqualifications
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorID Nothing is forwarded to the service. A Nothing reply makes ToList throw
        ' ArgumentNullException.
        Return m_Svc.GetDisqualifications(VendorID).AsEnumerable.ToList
    End Function
    ''' <summary>
    ''' The reply is a nullable Date, so a vendor with no authorization can come back as Nothing
    ''' rather than a default date.
    ''' </summary>
    Public Function GetFirstAuthorizationEffectiveDate(ByVal VendorID As Integer?) As System.Nullable(Of Date) Implements Crossroads.Model.IVendorDataService.GetFirstAuthorizationEffectiveDate
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetFirstAuthorizationEffectiveDate(VendorID)
    End Function

    Public Function GetVendorPeerGroupAssignment(ByVal VendorID As Integer, ByVal EffectiveDate As System.Nullable(Of Date)) As Crossroads.Model.PeerGroupAssignment Implements Crossroads.Model.IVendorDataService.GetVendorPeerGroupAssignment
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' EffectiveDate is Date? and may be Nothing; the service decides which date applies then.
        Return m_Svc.GetVendorPeerGroupAssignment(VendorID, EffectiveDate)
    End Function

    Public Function GetVendorPeerGroupAssignmentByWicID(ByVal WicID As String, ByVal EffectiveDate As System.Nullable(Of Date)) As Crossroads.Model.PeerGroupAssignment Implements Crossroads.Model.IVendorDataService.GetVendorPeerGroupAssignmentByWicID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same as GetVendorPeerGroupAssignment, but keyed by a String WicID.
        Return m_Svc.GetVendorPeerGroupAssignmentByWicID(WicID, EffectiveDate)
    End Function

    Public Function GetFarmersMarketInfoByCriteria(ByVal FarmerName As String, ByVal MarketName As String, ByVal SeasonID As Integer) As System.Collections.Generic.List(Of FarmersMarketSearch_Result) Implements Crossroads.Model.IVendorDataService.GetFarmersMarketInfoByCriteria
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' FarmerName and MarketName are both String, so swapping them compiles, while SeasonID is
        ' an Integer and is checked. The result type FarmersMarketSearch_Result is named without a
        ' namespace, unlike the Crossroads.Model types around it.
        Return m_Svc.GetFarmersMarketInfoByCriteria(FarmerName, MarketName, SeasonID)
    End Function

    Public Function GetPriceSurveyFoodCategories(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date?) As System.Collections.Generic.List(Of Crossroads.Model.FoodCategory) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyFoodCategories
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' EffectiveDate is Date? and can be Nothing. PeerGroupID is sent as given.
        Return m_Svc.GetPriceSurveyFoodCategories(PeerGroupID, EffectiveDate)
    End Function

    ''' <summary>
    ''' Integer widens to Integer? implicitly even under Option Strict, so swapping PeerGroupID and
    ''' FoodCategoryID compiles without warning. FoodCategoryID Nothing is forwarded as Nothing.
    ''' </summary>
    Public Function GetPriceSurveyFoodSubcategories(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date?, ByVal FoodCategoryID As Integer?) As System.Collections.Generic.List(Of Crossroads.Model.FoodSubcategory) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyFoodSubcategories
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetPriceSurveyFoodSubcategories(PeerGroupID, EffectiveDate, FoodCategoryID)
    End Function

    ''' <summary>
    ''' PeerGroupID and FoodSubcategoryID can be swapped without a compile error, because Integer
    ''' converts to Integer? implicitly.
    ''' </summary>
    Public Function GetPriceSurveyUPCs(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date?, ByVal FoodSubcategoryID As Integer?) As System.Collections.Generic.List(Of Crossroads.Model.PriceSurveyUpc) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyUPCs
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetPriceSurveyUPCs(PeerGroupID, EffectiveDate, FoodSubcategoryID)
    End Function

    Public Function GetVendorOwnershipType(ByVal VendorID As Integer) As Crossroads.Model.Lookup.VendorOwnershipType Implements Crossroads.Model.IVendorDataService.GetVendorOwnershipType
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns a lookup value for one vendor, as the proxy gives it.
        Return m_Svc.GetVendorOwnershipType(VendorID)
    End Function

    Public Function GetPriceSurveyID(ByVal VendorID As Integer, ByVal EffectiveDate As Date?) As System.Nullable(Of Integer) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The result is Integer?, so the service can send Nothing, which reaches the caller
        ' unchanged.
        Return m_Svc.GetPriceSurveyID(VendorID, EffectiveDate)
    End Function
    Public Function GetPriceSurveyStatusID(ByVal VendorID As Integer, ByVal EffectiveDate As Date?) As System.Nullable(Of Integer) Implements Crossroads.Model.IVendorDataService.GetPriceSurveyStatusID
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same arguments as GetPriceSurveyID but calls a separate operation, so the ID
        ' and the status are not read at the same instant.
        Return m_Svc.GetPriceSurveyStatusID(VendorID, EffectiveDate)
    End Function

    ''' <summary>
    ''' The same ordering risk applies as in GetPriceSurveyUPCs. An Integer in the Integer? slot is
    ''' accepted without complaint.
    ''' </summary>
    Public Function GetNewInventorySurveyItems(ByVal PeerGroupID As Integer, ByVal EffectiveDate As Date?, ByVal FoodSubCategoryID As Integer?) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurveyDetail) Implements Crossroads.Model.IVendorDataService.GetNewInventorySurveyItems
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetNewInventorySurveyItems(PeerGroupID, EffectiveDate, FoodSubCategoryID)
    End Function
    Public Function GetInventorySurveyItems(ByVal InventorySurveyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventorySurveyDetail) Implements Crossroads.Model.IVendorDataService.GetInventorySurveyItems
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns the items for one existing survey. GetNewInventorySurveyItems above takes a peer
        ' group and a date instead.
        Return m_Svc.GetInventorySurveyItems(InventorySurveyID)
    End Function

    Public Function GetMockParticipants(ByVal Filter As Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Model.MockParticipant) Implements Model.IVendorDataService.GetMockParticipants
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The ComplianceBuySearchFilter is sent whole; the next three members take the same filter
        ' type.
        Return m_Svc.GetMockParticipants(Filter)
    End Function

    Public Function GetAvailableComplianceBuyFoodInstruments(ByVal Filter As Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Model.ComplianceBuyDetail) Implements Model.IVendorDataService.GetAvailableComplianceBuyFoodInstruments
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Takes the same filter type as GetMockParticipants but calls a separate operation that
        ' returns ComplianceBuyDetail rows.
        Return m_Svc.GetAvailableComplianceBuyFoodInstruments(Filter)
    End Function

    Public Function GetAvailableComplianceBuyEBTRedemptionTransactions(ByVal Filter As Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Model.ComplianceBuyEBTRedemptionTransaction) Implements Model.IVendorDataService.GetAvailableComplianceBuyEBTRedemptionTransactions
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same filter type again, returning ComplianceBuyEBTRedemptionTransaction rows.
        Return m_Svc.GetAvailableComplianceBuyEBTRedemptionTransactions(Filter)
    End Function

    Public Function SearchForComplianceBuySearchItems(ByVal Filter As Model.ComplianceBuySearchFilter) As System.Collections.Generic.List(Of Model.ComplianceBuySearchResult) Implements Model.IVendorDataService.SearchForComplianceBuySearchItems
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Same filter type, returning ComplianceBuySearchResult rows.
        Return m_Svc.SearchForComplianceBuySearchItems(Filter)
    End Function

    ''' <summary>
    ''' The whole printout is held in memory and carried in one message, limited by the binding's
    ''' configured quotas.
    ''' </summary>
    Public Function GetVendorAuthorizationPrintout(ByVal VendorAuthorizationID As Integer) As Byte() Implements Model.IVendorDataService.GetVendorAuthorizationPrintout
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.GetVendorAuthorizationPrintout(VendorAuthorizationID)
    End Function

    Public Function GetVendorAuthorizationPrintoutByModel(ByVal model As Model.VendorInformation) As Byte() Implements Model.IVendorDataService.GetVendorAuthorizationPrintoutByModel
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The whole VendorInformation model is serialized into the request, and the printout comes
        ' back as one byte array.
        Return m_Svc.GetVendorAuthorizationPrintoutByModel(model)
    End Function

    Public Function HasSubmittedOneApplication(ByVal VendorID As System.Nullable(Of Integer)) As Boolean Implements Model.IVendorDataService.HasSubmittedOneApplication
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' VendorID is Integer? and may be Nothing. The Boolean is the service's answer.
        Return m_Svc.HasSubmittedOneApplication(VendorID)
    End Function

    Public Function DeleteCorporateBankInfo(ByVal CorporateBankInfoID As Integer) As Boolean Implements Crossroads.Model.IVendorDataService.DeleteCorporateBankInfo
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Unlike most deletes here, this returns a Boolean from the service.
        Return m_Svc.DeleteCorporateBankInfo(CorporateBankInfoID)
    End Function

    Public Function InsertOrUpdateCorporateBankInfo(ByVal CorporateBankInfo As Crossroads.Model.CorporateBankInfo) As Integer Implements Crossroads.Model.IVendorDataService.InsertOrUpdateCorporateBankInfo
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The record goes out as a copy, and only an Integer comes back.
        Return m_Svc.InsertOrUpdateCorporateBankInfo(CorporateBankInfo)
    End Function

    Public Function GetAllCorporateBankInfo() As System.Collections.Generic.List(Of Crossroads.Model.CorporateBankInfo) Implements Crossroads.Model.IVendorDataService.GetAllCorporateBankInfo
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns every CorporateBankInfo in one reply, called without parentheses.
        Return m_Svc.GetAllCorporateBankInfo
    End Function

    ''' <summary>
    ''' Only a Boolean comes back. Any values the service assigns can reach the caller only through
    ''' the ByRef SignatureModel, and only if the proxy parameter is ByRef too.
    ''' </summary>
    Public Function SaveVendorSignature(ByRef SignatureModel As Crossroads.Model.VendorSignature) As Boolean Implements Crossroads.Model.IVendorDataService.SaveVendorSignature
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        Return m_Svc.SaveVendorSignature(SignatureModel)
    End Function

    Public Function GetVendorSignature(ByVal vendorauthorizationid As Integer) As Crossroads.Model.VendorSignature Implements Crossroads.Model.IVendorDataService.GetVendorSignature
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' Returns one VendorSignature for an authorization ID, as the proxy gives it.
        Return m_Svc.GetVendorSignature(vendorauthorizationid)
    End Function

    Public Function IsVendorApplicationUpdated(ByVal model As Model.VendorInformation) As Boolean Implements Crossroads.Model.IVendorDataService.IsVendorApplicationUpdated
        If m_Svc.InnerChannel.State = System.ServiceModel.CommunicationState.Faulted Then Me.CreateServiceClient()
        ' The whole model is sent, and any check happens in the service; this wrapper only
        ' forwards the Boolean.
        Return m_Svc.IsVendorApplicationUpdated(model)
    End Function

End Class

End Namespace
