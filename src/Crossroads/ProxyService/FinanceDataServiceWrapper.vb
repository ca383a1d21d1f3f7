' Adapts the finance WCF service to the IFinanceDataService interface, so callers can use it like
' a local object. One generated client, held in m_Svc and set up by CreateServiceClient, carries
' every call. New builds that client once. Each public member first checks whether the client's
' channel is Faulted, rebuilds the client if it is, and then makes one synchronous call with its
' arguments as given. Some members convert between IList and List around the call, and ByRef
' parameters receive values from the proxy. No member retries, caches or catches, so results and
' exceptions travel straight back to the caller.
Imports Crossroads.Model
Imports Crossroads.Common.WebServices
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace Crossroads.ProxyService
''' <summary>
''' Client-side implementation of IFinanceDataService. Every member passes its arguments straight to
''' the generated WCF client and returns what comes back; the only added behavior is rebuilding the
''' client when its channel has faulted and turning some collections into lists.
''' </summary>
Public Class FinanceDataServiceWrapper
    Inherits DataServiceBase
    Implements IFinanceDataService

    ''' <summary>
    ''' The generated client all calls go through. CreateServiceClient replaces this reference;
    ''' nothing else assigns it, and each method reads it only after the faulted check.
    ''' </summary>
    Dim m_Svc As FinanceDataService.FinanceDataServiceClient
    ''' <summary>
    ''' Builds a new generated client and prepares it for use. It runs once from New and again every
    ''' time a method finds the channel faulted, so every setting made here (offline address,
    ''' object-graph limit, credentials) must be applied to each rebuilt client, not just the first.
    ''' </summary>
    Private Sub CreateServiceClient()
        ' The string names an endpoint element in the client configuration. If no such element
        ' exists the generated client's constructor throws InvalidOperationException, and because
        ' New calls this method, creating a wrapper fails the same way.
        If m_Svc IsNot Nothing Then m_Svc.Abort()
        ' The Abort just above discards the previous client without the graceful close, because
        ' Close on a faulted communication object throws. On the first build m_Svc is still
        ' Nothing, so that step is skipped and only this construction runs.
        m_Svc = New FinanceDataService.FinanceDataServiceClient("WSHttpBinding_IFinanceDataService")
        ' Declared outside the offline branch because the credentials swap below runs for online
        ' and offline clients alike.
        Dim oldCredentials As ServiceModel.Description.ClientCredentials
        ' IsOffline is read on every build, not only in New. A client rebuilt after a fault
        ' therefore follows the offline setting as it is at that moment, not as it was when the
        ' wrapper was created.
        If WrapperHelper.IsOffline Then
            ' The offline address is computed from the address read out of configuration, so the
            ' configured endpoint must exist even when running offline. The address only takes
            ' effect because it is replaced before the first call opens the channel.
            m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString(), "Finance", True))
            ' This runs offline only. Each operation's DataContractSerializer limit is raised to
            ' Integer.MaxValue (2,147,483,647 items), so large object graphs are not rejected for
            ' their item count. Online clients keep whatever limit the configuration sets.
            For Each operation As OperationDescription In m_Svc.Endpoint.Contract.Operations
                ' Find returns Nothing for an operation that has no
                ' DataContractSerializerOperationBehavior, for example one serialized another way;
                ' the next line skips those instead of failing.
                Dim myDataContractBehavior As DataContractSerializerOperationBehavior = operation.Behaviors.Find(Of DataContractSerializerOperationBehavior)()
                If myDataContractBehavior IsNot Nothing Then myDataContractBehavior.MaxItemsInObjectGraph = Integer.MaxValue
            Next
        End If
        ' The endpoint's behavior collection is keyed by type and accepts only one
        ' ClientCredentials, so the one already attached is looked up here and removed on the next
        ' line before the replacement is added.
        oldCredentials = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of ServiceModel.Description.ClientCredentials)()
        ' This swap runs whether or not the client is offline. Every build, first or rebuilt, ends
        ' up with the credentials that GetClientCredentials(True) hands back at that moment,
        ' rather than the ClientCredentials the endpoint carried when it was constructed.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(oldCredentials)
        ' Behaviors are applied when the channel factory opens on the first call, so this swap and
        ' the offline changes above only take effect because they all run before any operation is
        ' invoked on the new client.
        m_Svc.ChannelFactory.Endpoint.Behaviors.Add(MyBase.GetClientCredentials(True))
    End Sub
    ''' <summary>
    ''' The client is built here but no network traffic happens yet; the generated client opens its
    ''' channel on the first operation call.
    ''' </summary>
    Public Sub New()
        ' Once this call returns, m_Svc refers to a built client. From then on it is only ever
        ' replaced, never cleared, so the members below read m_Svc.InnerChannel without a Nothing
        ' test.
        CreateServiceClient()
    End Sub

    ''' <summary>
    ''' Sends one Algorithm and returns the service's Integer unchanged. The wrapper gives no
    ''' special meaning to zero or negative replies.
    ''' </summary>
    Public Function AddOrUpdateAlgorithm(algorithm As Algorithm) As Integer Implements IFinanceDataService.AddOrUpdateAlgorithm
        ' VB reads this as (State = Faulted) = True, the same test as the plain comparison some
        ' methods use. Only a Faulted channel triggers a rebuild, and the call then goes to the
        ' new client. An exception raised by the call itself goes to the caller unretried, and the
        ' next call through any method rebuilds the client.
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' The Algorithm is serialized into the request, so anything the service does to its copy
        ' never shows up in the caller's object. Only the returned Integer carries information
        ' back.
        Return m_Svc.AddOrUpdateAlgorithm(algorithm)
    End Function

    ''' <summary>
    ''' Five Integers go out in the declared order. month and year travel beside
    ''' ParticipationMonthID, and the wrapper never checks that they describe the same month.
    ''' </summary>
    Public Function SaveOrUpdateMonthEndCloseClinicForClinics(ParticipationMonthID As Integer, StateAgencyID As Integer, month As Integer, year As Integer, AppUserID As Integer) As Boolean Implements IFinanceDataService.SaveOrUpdateMonthEndCloseClinicForClinics
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' The service's Boolean is returned unchanged. The wrapper attaches no meaning to False.
        Return m_Svc.SaveOrUpdateMonthEndCloseClinicForClinics(ParticipationMonthID, StateAgencyID, month, year, AppUserID)
    End Function

    ''' <summary>
    ''' Returns a single pre-transaction for the ID. The result is not checked, so a Nothing reply
    ''' from the service reaches the caller as Nothing.
    ''' </summary>
    Public Function GetTransactionsByID(ID As Integer) As StateAccountingPreTransaction Implements IFinanceDataService.GetTransactionsByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetTransactionsByID(ID)
    End Function

    ''' <summary>
    ''' GrantTypeID and FederalFiscalYear are forwarded as given. The IList the interface promises
    ''' is met by the List that ToList builds below.
    ''' </summary>
    Public Function GetAllGrants(GrantTypeID As Integer, FederalFiscalYear As Integer) As System.Collections.Generic.IList(Of Grant) Implements IFinanceDataService.GetAllGrants
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' Enumerable.ToList throws ArgumentNullException on Nothing, so the service must return an
        ' empty collection rather than Nothing when no grants match. Callers receive a new List
        ' built from the returned items.
        Return m_Svc.GetAllGrants(GrantTypeID, FederalFiscalYear).ToList()
    End Function
    ''' <summary>
    ''' Returns the one document the service picks for the grant. The reference is passed through
    ''' without a Nothing test.
    ''' </summary>
    Public Function GetCurrentGrantAwardDocument(GrantID As Integer) As GrantAwardDocument Implements IFinanceDataService.GetCurrentGrantAwardDocument
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCurrentGrantAwardDocument(GrantID)
    End Function
    ''' <summary>
    ''' A batch operation performed in one synchronous call: the caller blocks until the service
    ''' replies or the binding's send timeout elapses, whichever comes first.
    ''' </summary>
    Public Function ExecuteFinancialEndOfMonth() As Boolean Implements IFinanceDataService.ExecuteFinancialEndOfMonth
        ' The check runs before the batch is sent, so a channel that faulted on an earlier call is
        ' replaced and the batch still goes out. A fault during the batch itself reaches the
        ' caller as an exception.
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' VB calls a parameterless method without parentheses; this is a service call, not a
        ' property read, and it runs every time the line executes.
        Return m_Svc.ExecuteFinancialEndOfMonth
    End Function
    ''' <summary>
    ''' Only an Integer comes back. Both arguments go out unchanged, and this member returns no
    ''' report content to the caller.
    ''' </summary>
    Public Function GetRebateReportForSupplier(SupplierID As Integer, IsEBT As Boolean) As Integer Implements IFinanceDataService.GetRebateReportForSupplier
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetRebateReportForSupplier(SupplierID, IsEBT)
    End Function

    ''' <summary>
    ''' Each LatestUpdate call is a separate round trip; nothing is cached on the client.
    ''' </summary>
    Public Function GetAllLevel1LatestUpdate() As Date Implements IFinanceDataService.GetAllLevel1LatestUpdate
        ' Date is a value type, so this result can never be Nothing. Callers cannot use a Nothing
        ' test to tell that no update exists.
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' Parameterless service call written without parentheses; it still goes over the wire
        ' every time.
        Return m_Svc.GetAllLevel1LatestUpdate
    End Function

    ''' <summary>
    ''' Written with parentheses here and without them for levels 1 and 4; VB compiles both forms to
    ''' the same service call.
    ''' </summary>
    Public Function GetAllLevel2LatestUpdate() As Date Implements IFinanceDataService.GetAllLevel2LatestUpdate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllLevel2LatestUpdate()
    End Function

    ''' <summary>
    ''' Each level has its own operation, so reading all four timestamps costs four separate round
    ''' trips.
    ''' </summary>
    Public Function GetAllLevel3LatestUpdate() As Date Implements IFinanceDataService.GetAllLevel3LatestUpdate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllLevel3LatestUpdate()
    End Function

    ''' <summary>
    ''' Same Date contract as the other LatestUpdate members: a value type, fetched fresh on every
    ''' call.
    ''' </summary>
    Public Function GetAllLevel4LatestUpdate() As Date Implements IFinanceDataService.GetAllLevel4LatestUpdate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllLevel4LatestUpdate
    End Function

    ''' <summary>
    ''' Returns the service's list directly, with no ToList copy, unlike the IList-returning
    ''' methods.
    ''' </summary>
    Public Function GetAllLevel1() As System.Collections.Generic.List(Of Level1) Implements IFinanceDataService.GetAllLevel1
        ' Whatever the proxy deserializes, Nothing included, is handed back, because no ToList
        ' call stands in the way.
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllLevel1
    End Function

    ''' <summary>
    ''' The caller receives the proxy's own list instance. This wrapper keeps no reference to it, so
    ''' the caller may change it without affecting later calls.
    ''' </summary>
    Public Function GetAllLevel2() As System.Collections.Generic.List(Of Level2) Implements IFinanceDataService.GetAllLevel2
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllLevel2
    End Function

    ''' <summary>
    ''' Same pass-through as the other level lists, with no conversion or copy.
    ''' </summary>
    Public Function GetAllLevel3() As System.Collections.Generic.List(Of Level3) Implements IFinanceDataService.GetAllLevel3
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllLevel3
    End Function

    ''' <summary>
    ''' Level 4 list, returned without a copy and called without parentheses.
    ''' </summary>
    Public Function GetAllLevel4() As System.Collections.Generic.List(Of Level4) Implements IFinanceDataService.GetAllLevel4
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllLevel4
    End Function

    ''' <summary>
    ''' Returns a Level1, not an ID, and it is a new object built from the reply. The caller must
    ''' use the returned object to see saved values; the one it passed in is left as it was.
    ''' </summary>
    Public Function AddorUpdateLevel1(level1 As Level1) As Level1 Implements IFinanceDataService.AddorUpdateLevel1
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AddorUpdateLevel1(level1)
    End Function

    ''' <summary>
    ''' Same contract as AddorUpdateLevel1: edits the service makes show up only in the returned
    ''' Level2.
    ''' </summary>
    Public Function AddorUpdateLevel2(level2 As Level2) As Level2 Implements IFinanceDataService.AddorUpdateLevel2
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AddorUpdateLevel2(level2)
    End Function

    ''' <summary>
    ''' The passed Level3 is unchanged after the call; the returned one carries the saved state.
    ''' </summary>
    Public Function AddorUpdateLevel3(level3 As Level3) As Level3 Implements IFinanceDataService.AddorUpdateLevel3
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AddorUpdateLevel3(level3)
    End Function

    ''' <summary>
    ''' Level 4 counterpart of the three members above, with the same copy-in, copy-out behaviour.
    ''' </summary>
    Public Function AddorUpdateLevel4(level4 As Level4) As Level4 Implements IFinanceDataService.AddorUpdateLevel4
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AddorUpdateLevel4(level4)
    End Function
    ''' <summary>
    ''' Lists the allocations of one grant. The IList handed back is a new List that the caller
    ''' owns.
    ''' </summary>
    Public Function GetGrantAllocationsByGrantID(GrantID As Integer) As System.Collections.Generic.IList(Of GrantAllocation) Implements IFinanceDataService.GetGrantAllocationsByGrantID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList throws on Nothing, so the service must return an empty collection when the grant
        ' has no allocations; callers get a new List.
        Return m_Svc.GetGrantAllocationsByGrantID(GrantID).ToList()
    End Function
    ''' <summary>
    ''' Unlike CreateGrant and UpdateGrant, this member takes no ByRef ID lists, so only the Integer
    ''' result comes back.
    ''' </summary>
    Public Function AddOrUpdateGrant(Grant As Grant) As Integer Implements IFinanceDataService.AddOrUpdateGrant
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AddOrUpdateGrant(Grant)
    End Function
    ''' <summary>
    ''' GrantAllocationIDs, GADIDs and LOCIDs are passed ByRef, so any list the proxy call assigns
    ''' to them replaces the caller's variables once the call returns.
    ''' </summary>
    Public Function CreateGrant(Grant As Grant, ByRef GrantAllocationIDs As List(Of Integer), ByRef GADIDs As List(Of Integer), ByRef LOCIDs As List(Of Integer)) As Integer Implements IFinanceDataService.CreateGrant
        ' If the proxy sets any of the three lists to Nothing, the caller's variables become
        ' Nothing too. Callers should test them before use.
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' The Grant is serialized into the request. The Integer and the ByRef lists, not the
        ' Grant, carry results back.
        Return m_Svc.CreateGrant(Grant, GrantAllocationIDs, GADIDs, LOCIDs)
    End Function
    ''' <summary>
    ''' Same ByRef contract as CreateGrant: the three ID lists the caller passes in can be replaced
    ''' by the proxy call's values.
    ''' </summary>
    Public Function UpdateGrant(Grant As Grant, ByRef GrantAllocationIDs As List(Of Integer), ByRef GADIDs As List(Of Integer), ByRef LOCIDs As List(Of Integer)) As Integer Implements IFinanceDataService.UpdateGrant
        ' The Grant object is sent as a serialized copy. Any IDs the service assigns reach the
        ' caller only through the returned Integer and the three lists.
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.UpdateGrant(Grant, GrantAllocationIDs, GADIDs, LOCIDs)
    End Function
    ''' <summary>
    ''' Sends every allocation for the grant in one request. Returns a new List of IDs in whatever
    ''' order the service sends them.
    ''' </summary>
    Public Function AddOrUpdateGrantAllocations(GrantID As Integer, GrantAllocations As System.Collections.Generic.IList(Of GrantAllocation)) As System.Collections.Generic.IList(Of Integer) Implements IFinanceDataService.AddOrUpdateGrantAllocations
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList is applied to the caller's GrantAllocations before sending, so passing Nothing
        ' throws ArgumentNullException before any request goes out. The returned IDs also go
        ' through ToList and must not come back as Nothing.
        Return m_Svc.AddOrUpdateGrantAllocations(GrantID, GrantAllocations.ToList()).ToList()
    End Function
    ''' <summary>
    ''' Takes no filter, so every call fetches the whole fund set and copies it into a new List.
    ''' </summary>
    Public Function GetAllFunds() As System.Collections.Generic.IList(Of Fund) Implements IFinanceDataService.GetAllFunds
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList requires a non-Nothing result; an empty fund set must come back as an empty
        ' collection.
        Return m_Svc.GetAllFunds().ToList()
    End Function
    ''' <summary>
    ''' Returns a single Fund for the ID. Neither the ID nor the returned reference is checked.
    ''' </summary>
    Public Function GetFundByID(FundID As Integer) As Fund Implements IFinanceDataService.GetFundByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundByID(FundID)
    End Function
    ''' <summary>
    ''' Returns the proxy's List directly; the operation takes no arguments.
    ''' </summary>
    Public Function GetFundsExclude() As System.Collections.Generic.List(Of Fund) Implements IFinanceDataService.GetFundsExclude
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundsExclude
    End Function

    ''' <summary>
    ''' The returned LevelDescription is a fresh object built from the reply; the argument is not
    ''' updated in place.
    ''' </summary>
    Public Function AddorUpdateLevelDescription(levelDescription As LevelDescription) As LevelDescription Implements IFinanceDataService.AddorUpdateLevelDescription
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AddorUpdateLevelDescription(levelDescription)
    End Function


    ''' <summary>
    ''' IsExpense is the only filter and goes out unchanged. One LevelDescription reference comes
    ''' back unchecked.
    ''' </summary>
    Public Function GetFirstLevelDescription(IsExpense As Boolean) As LevelDescription Implements IFinanceDataService.GetFirstLevelDescription
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFirstLevelDescription(IsExpense)
    End Function

    ''' <summary>
    ''' Looks up one Level1 by ID and returns the reference without a Nothing test.
    ''' </summary>
    Public Function GetLevel1byID(id As Integer) As Level1 Implements IFinanceDataService.GetLevel1byID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevel1byID(id)
    End Function

    ''' <summary>
    ''' Level 2 lookup, same shape as GetLevel1byID.
    ''' </summary>
    Public Function GetLevel2byID(id As Integer) As Level2 Implements IFinanceDataService.GetLevel2byID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevel2byID(id)
    End Function

    ''' <summary>
    ''' Level 3 lookup, same shape as the other byID members.
    ''' </summary>
    Public Function GetLevel3byID(id As Integer) As Level3 Implements IFinanceDataService.GetLevel3byID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevel3byID(id)
    End Function

    ''' <summary>
    ''' Level 4 lookup; one round trip per call, nothing cached.
    ''' </summary>
    Public Function GetLevel4byID(id As Integer) As Level4 Implements IFinanceDataService.GetLevel4byID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevel4byID(id)
    End Function

    ''' <summary>
    ''' Returns the saved LevelInfo as a new object. Callers holding the argument should replace it
    ''' with the result to see changes made by the service.
    ''' </summary>
    Public Function AddorUpdateLevelInfo(levelInfo As LevelInfo) As LevelInfo Implements IFinanceDataService.AddorUpdateLevelInfo
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AddorUpdateLevelInfo(levelInfo)
    End Function

    ''' <summary>
    ''' The category ID, the ChartofAccountsCategory value and the fiscal year ID are forwarded in
    ''' that order, with no check of the enum value.
    ''' </summary>
    Public Function GetLevelInfobyExpenseRevenueCategoryId(expenseRevenueCategoryId As Integer, category As ChartofAccountsCategory, fiscalYearID As Integer) As LevelInfo Implements IFinanceDataService.GetLevelInfobyExpenseRevenueCategoryId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevelInfobyExpenseRevenueCategoryId(expenseRevenueCategoryId, category, fiscalYearID)
    End Function

    ''' <summary>
    ''' The LevelInfoLevels value, the level ID and the fiscal year ID are forwarded unchanged. The
    ''' List comes back as the proxy returns it, without a copy.
    ''' </summary>
    Public Function GetLevelInfosbyLevelID(level As LevelInfoLevels, levelid As Integer, fiscalYearID As Integer) As List(Of LevelInfo) Implements IFinanceDataService.GetLevelInfosbyLevelID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevelInfosbyLevelID(level, levelid, fiscalYearID)
    End Function

    ''' <summary>
    ''' startDate and endDate are plain Date values, so both ends of the range are always sent. The
    ''' wrapper does not check that startDate comes first.
    ''' </summary>
    Public Function GetTransactionsByDate(TransactionCategory As Integer, AgencyType As Integer, AgencyID As Integer, startDate As Date, endDate As Date) As List(Of StateAccountingPreTransaction) Implements IFinanceDataService.GetTransactionsByDate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetTransactionsByDate(TransactionCategory, AgencyType, AgencyID, startDate, endDate)
    End Function

    ''' <summary>
    ''' Filters by fund and fiscal year ID and returns the proxy's List without a copy.
    ''' </summary>
    Public Function GetStateAccountingTransactionsByFundAndFiscalYear(fundID As Integer, fiscalYearID As Integer) As List(Of Model.StateAccountingTransaction) Implements IFinanceDataService.GetStateAccountingTransactionsByFundAndFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingTransactionsByFundAndFiscalYear(fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' One call copies between two fiscal year IDs. The wrapper does not check that they differ,
    ''' and the Boolean is returned unchanged.
    ''' </summary>
    Public Function CopyChartofAccountCodestoPhysicalYear(fromFiscalYearID As Integer, toFiscalYearID As Integer) As Boolean Implements IFinanceDataService.CopyChartofAccountCodestoPhysicalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CopyChartofAccountCodestoPhysicalYear(fromFiscalYearID, toFiscalYearID)
    End Function

    ''' <summary>
    ''' Returns every LevelInfo for the fiscal year as the proxy's List.
    ''' </summary>
    Public Function GetLevelInfosbyFiscalYearId(fiscalyearID As Integer) As List(Of LevelInfo) Implements IFinanceDataService.GetLevelInfosbyFiscalYearId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevelInfosbyFiscalYearId(fiscalyearID)
    End Function

    ''' <summary>
    ''' Takes no arguments. The fiscal years returned are whichever ones the service classes as
    ''' previous.
    ''' </summary>
    Public Function GetPreviousStateFiscalYears() As List(Of FiscalYear) Implements IFinanceDataService.GetPreviousStateFiscalYears
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetPreviousStateFiscalYears()
    End Function

    ''' <summary>
    ''' Each level ID is nullable and Nothing is forwarded as Nothing; the wrapper applies no
    ''' defaults and does not check that any level is given.
    ''' </summary>
    Public Function GetLevelInfoByAllLevelsID(Level1ID As Integer?, Level2ID As Integer?, Level3ID As Integer?, Level4ID As Integer?) As Integer Implements IFinanceDataService.GetLevelInfoByAllLevelsID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' Nothing is distinct from zero here: a Nothing level ID and a level ID of 0 reach the
        ' service as different values.
        Return m_Svc.GetLevelInfoByAllLevelsID(Level1ID, Level2ID, Level3ID, Level4ID)
    End Function

    ''' <summary>
    ''' Returns an Integer from the save. The passed pre-transaction is serialized and not updated
    ''' in place.
    ''' </summary>
    Public Function SaveOrUpdateStateAccountingPreTransaction(StateAccountingPreTransaction As StateAccountingPreTransaction) As Integer Implements IFinanceDataService.SaveOrUpdateStateAccountingPreTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateStateAccountingPreTransaction(StateAccountingPreTransaction)
    End Function

    ''' <summary>
    ''' Deletes by ID and returns the service's Boolean; the wrapper does not interpret False.
    ''' </summary>
    Public Function DeleteStateAccountingPreTransaction(ID As Integer) As Boolean Implements IFinanceDataService.DeleteStateAccountingPreTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteStateAccountingPreTransaction(ID)
    End Function
    ''' <summary>
    ''' Award documents for one grant, copied into a new List by ToList below.
    ''' </summary>
    Public Function GetGrantAwardDocumentsByGrantID(GrantID As Integer) As System.Collections.Generic.IList(Of GrantAwardDocument) Implements IFinanceDataService.GetGrantAwardDocumentsByGrantID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList requires a non-Nothing result; a grant with no award documents must come back as
        ' an empty collection.
        Return m_Svc.GetGrantAwardDocumentsByGrantID(GrantID).ToList()
    End Function
    ''' <summary>
    ''' Letters of credit for one grant, copied into a new List by ToList below.
    ''' </summary>
    Public Function GetLetterOfCreditsByGrantID(GrantID As Integer) As System.Collections.Generic.IList(Of LetterOfCredit) Implements IFinanceDataService.GetLetterOfCreditsByGrantID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList requires a non-Nothing result; a grant with no letters of credit must come back
        ' as an empty collection.
        Return m_Svc.GetLetterOfCreditsByGrantID(GrantID).ToList()
    End Function
    ''' <summary>
    ''' Sends all of the grant's documents in one request; the IDs come back as a new List.
    ''' </summary>
    Public Function AddOrUpdateGrantAwardDocuments(GrantID As Integer, GADS As System.Collections.Generic.IList(Of GrantAwardDocument)) As System.Collections.Generic.IList(Of Integer) Implements IFinanceDataService.AddOrUpdateGrantAwardDocuments
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' GADS must not be Nothing: ToList throws before the request is sent. The returned ID
        ' collection must also be non-Nothing for the second ToList.
        Return m_Svc.AddOrUpdateGrantAwardDocuments(GrantID, GADS.ToList()).ToList()
    End Function
    ''' <summary>
    ''' Sends all of the grant's letters of credit in one request; the IDs come back as a new List.
    ''' </summary>
    Public Function AddOrUpdateLetterOfCredits(GrantID As Integer, LOCS As System.Collections.Generic.IList(Of LetterOfCredit)) As System.Collections.Generic.IList(Of Integer) Implements IFinanceDataService.AddOrUpdateLetterOfCredits
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' LOCS must not be Nothing: ToList throws before the request is sent. The returned ID
        ' collection must also be non-Nothing for the second ToList.
        Return m_Svc.AddOrUpdateLetterOfCredits(GrantID, LOCS.ToList()).ToList()
    End Function


    ''' <summary>
    ''' Takes no arguments and returns the proxy's List of federal fiscal years without a copy.
    ''' </summary>
    Public Function GetFederalFiscalYears() As List(Of FiscalYear) Implements IFinanceDataService.GetFederalFiscalYears
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFederalFiscalYears()
    End Function

    ''' <summary>
    ''' State counterpart of GetFederalFiscalYears, called without parentheses.
    ''' </summary>
    Public Function GetStateFiscalYears() As List(Of FiscalYear) Implements IFinanceDataService.GetStateFiscalYears
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateFiscalYears
    End Function

    ''' <summary>
    ''' year is an Integer and YearType a YearTypeEnum. Both are forwarded unchanged, and one
    ''' FiscalYear reference comes back unchecked.
    ''' </summary>
    Public Function GetFiscalYear(year As Integer, YearType As YearTypeEnum) As FiscalYear Implements IFinanceDataService.GetFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFiscalYear(year, YearType)
    End Function

    ''' <summary>
    ''' Which year counts as current is decided by the service; the wrapper passes only the year
    ''' type.
    ''' </summary>
    Public Function GetCurrentFiscalYear(YearType As YearTypeEnum) As FiscalYear Implements IFinanceDataService.GetCurrentFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCurrentFiscalYear(YearType)
    End Function

    ''' <summary>
    ''' Expense LevelInfos for one fiscal year, returned as the proxy's List.
    ''' </summary>
    Public Function GetExpenseLevelInfobyFiscalYear(fiscalYearId As Integer) As List(Of LevelInfo) Implements IFinanceDataService.GetExpenseLevelInfobyFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetExpenseLevelInfobyFiscalYear(fiscalYearId)
    End Function

    ''' <summary>
    ''' Revenue counterpart of GetExpenseLevelInfobyFiscalYear, with the same argument and result
    ''' shape.
    ''' </summary>
    Public Function GetRevenueLevelInfobyFiscalYear(fiscalyearId As Integer) As List(Of LevelInfo) Implements IFinanceDataService.GetRevenueLevelInfobyFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetRevenueLevelInfobyFiscalYear(fiscalyearId)
    End Function
    ''' <summary>
    ''' Every fiscal year is fetched and copied into a new List on each call.
    ''' </summary>
    Public Function GetAllFiscalYears() As System.Collections.Generic.IList(Of FiscalYear) Implements IFinanceDataService.GetAllFiscalYears
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' Parameterless call written without parentheses, followed by ToList, which throws if the
        ' service returns Nothing.
        Return m_Svc.GetAllFiscalYears.ToList()
    End Function

    ''' <summary>
    ''' Returns one FiscalYear by ID, without a Nothing test.
    ''' </summary>
    Public Function GetFiscalYearByID(ID As Integer) As FiscalYear Implements IFinanceDataService.GetFiscalYearByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFiscalYearByID(ID)
    End Function

    ''' <summary>
    ''' Returns a Decimal, which cannot be Nothing, so an absent amount has to come back from the
    ''' service as a number.
    ''' </summary>
    Public Function GetStateAgencyFundAmountByFiscalYear(stateAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As Decimal Implements IFinanceDataService.GetStateAgencyFundAmountByFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAgencyFundAmountByFiscalYear(stateAgencyID, fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Both dates are required Date values, and the wrapper does not check their order. The
    ''' FundingByDate list returns without a copy.
    ''' </summary>
    Public Function GetStateAgencyFundAmountByDateRange(stateAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As List(Of Model.FundingByDate) Implements IFinanceDataService.GetStateAgencyFundAmountByDateRange
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAgencyFundAmountByDateRange(stateAgencyID, fundID, startDate, endDate)
    End Function

    ''' <summary>
    ''' Decimal result straight from the service; the three IDs are forwarded in order.
    ''' </summary>
    Public Function GetBreastFeedingSpendingTarget(stateAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As Decimal Implements IFinanceDataService.GetBreastFeedingSpendingTarget
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetBreastFeedingSpendingTarget(stateAgencyID, fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Local-agency counterpart of GetStateAgencyFundAmountByFiscalYear, with the same Decimal
    ''' contract.
    ''' </summary>
    Public Function GetLocalAgencyFundAmountByFiscalYear(localAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As Decimal Implements IFinanceDataService.GetLocalAgencyFundAmountByFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLocalAgencyFundAmountByFiscalYear(localAgencyID, fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Local-agency counterpart of GetStateAgencyFundAmountByDateRange.
    ''' </summary>
    Public Function GetLocalAgencyFundAmountByDateRange(localAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As List(Of Model.FundingByDate) Implements IFinanceDataService.GetLocalAgencyFundAmountByDateRange
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLocalAgencyFundAmountByDateRange(localAgencyID, fundID, startDate, endDate)
    End Function

    ''' <summary>
    ''' Each Tuple pairs a String with a Decimal amount, exactly as the service built it. The
    ''' argument order here is fund, fiscal year, then state agency.
    ''' </summary>
    Public Function GetFundBreakdownByFiscalYear(fundID As Integer, fiscalYearID As Integer, stateAgencyID As Integer) As List(Of Tuple(Of String, Decimal)) Implements IFinanceDataService.GetFundBreakdownByFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundBreakdownByFiscalYear(fundID, fiscalYearID, stateAgencyID)
    End Function

    ''' <summary>
    ''' Same Tuple shape as GetFundBreakdownByFiscalYear, with the local agency ID last.
    ''' </summary>
    Public Function GetLocalAgencyFundBreakdownByFiscalYear(fundID As Integer, fiscalYearID As Integer, localAgencyID As Integer) As List(Of Tuple(Of String, Decimal)) Implements IFinanceDataService.GetLocalAgencyFundBreakdownByFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLocalAgencyFundBreakdownByFiscalYear(fundID, fiscalYearID, localAgencyID)
    End Function

    ''' <summary>
    ''' Decimal total for a state agency over the date range. The dates are not checked for order.
    ''' </summary>
    Public Function GetStateAccountingTransactionAmountByStateAgency(stateAgencyID As Integer, startDate As Date, endDate As Date) As Decimal Implements IFinanceDataService.GetStateAccountingTransactionAmountByStateAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingTransactionAmountByStateAgency(stateAgencyID, startDate, endDate)
    End Function

    ''' <summary>
    ''' Local-agency counterpart of GetStateAccountingTransactionAmountByStateAgency, with the same
    ''' Decimal result.
    ''' </summary>
    Public Function GetStateAccountingTransactionAmountByLocalAgency(localAgencyID As Integer, startDate As Date, endDate As Date) As Decimal Implements IFinanceDataService.GetStateAccountingTransactionAmountByLocalAgency
        ' Same test as the "= True" form used elsewhere: True only when the channel is in the
        ' Faulted state.
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStateAccountingTransactionAmountByLocalAgency(localAgencyID, startDate, endDate)
    End Function

    ''' <summary>
    ''' Adds a fund filter to the state-agency total. All four values go out unchanged.
    ''' </summary>
    Public Function GetStateAccountingTransactionAmountByStateAgencyAndFund(stateAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As Decimal Implements IFinanceDataService.GetStateAccountingTransactionAmountByStateAgencyAndFund
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingTransactionAmountByStateAgencyAndFund(stateAgencyID, fundID, startDate, endDate)
    End Function

    ''' <summary>
    ''' Local-agency counterpart of the fund-filtered total above.
    ''' </summary>
    Public Function GetStateAccountingTransactionAmountByLocalAgencyAndFund(localAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As Decimal Implements IFinanceDataService.GetStateAccountingTransactionAmountByLocalAgencyAndFund
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingTransactionAmountByLocalAgencyAndFund(localAgencyID, fundID, startDate, endDate)
    End Function

    ''' <summary>
    ''' categories is sent as given; an empty or Nothing list reaches the service unchanged.
    ''' </summary>
    Public Function GetStateAccountingTransactionAmountByStateAgencyAndCategories(stateAgencyID As Integer, categories As List(Of Integer), startDate As Date, endDate As Date) As Decimal Implements IFinanceDataService.GetStateAccountingTransactionAmountByStateAgencyAndCategories
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' The list is serialized into the request, so the service works on a copy and this call
        ' never changes the caller's list.
        Return m_Svc.GetStateAccountingTransactionAmountByStateAgencyAndCategories(stateAgencyID, categories, startDate, endDate)
    End Function

    ''' <summary>
    ''' Local-agency counterpart; categories is forwarded the same way, empty or Nothing included.
    ''' </summary>
    Public Function GetStateAccountingTransactionAmountByLocalAgencyAndCategories(localAgencyID As Integer, categories As List(Of Integer), startDate As Date, endDate As Date) As Decimal Implements IFinanceDataService.GetStateAccountingTransactionAmountByLocalAgencyAndCategories
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingTransactionAmountByLocalAgencyAndCategories(localAgencyID, categories, startDate, endDate)
    End Function

    ''' <summary>
    ''' Five filters go out unchanged and one Decimal comes back. categoryID is a single Integer,
    ''' unlike the list taken by the Categories members.
    ''' </summary>
    Public Function GetStateAccountingPretransactionAmountByFundAndCategory(stateAgencyID As Integer, fundID As Integer, categoryID As Integer, startDate As Date, endDate As Date) As Decimal Implements IFinanceDataService.GetStateAccountingPretransactionAmountByFundAndCategory
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingPretransactionAmountByFundAndCategory(stateAgencyID, fundID, categoryID, startDate, endDate)
    End Function

    ''' <summary>
    ''' Local-agency counterpart of GetStateAccountingPretransactionAmountByFundAndCategory.
    ''' </summary>
    Public Function GetLocalAccountingPretransactionAmountByFundAndCategory(localAgencyID As Integer, fundID As Integer, categoryID As Integer, startDate As Date, endDate As Date) As Decimal Implements IFinanceDataService.GetLocalAccountingPretransactionAmountByFundAndCategory
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLocalAccountingPretransactionAmountByFundAndCategory(localAgencyID, fundID, categoryID, startDate, endDate)
    End Function

    ''' <summary>
    ''' expenseRevenueCategoryIDs is sent as given, including empty or Nothing.
    ''' </summary>
    Public Function GetEncumbrancesByExpenseCategory(stateAgencyID As Integer, fiscalYearID As Integer, expenseRevenueCategoryIDs As List(Of Integer)) As Decimal Implements IFinanceDataService.GetEncumbrancesByExpenseCategory
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' The ID list travels as a serialized copy; the Decimal result comes back as the service
        ' computed it.
        Return m_Svc.GetEncumbrancesByExpenseCategory(stateAgencyID, fiscalYearID, expenseRevenueCategoryIDs)
    End Function

    ''' <summary>
    ''' Takes an end date instead of a fiscal year ID. The ByVal keywords change nothing, because VB
    ''' parameters are ByVal by default.
    ''' </summary>
    Public Function GetEncumbrancesByExpenseCategoryAndDate(ByVal stateAgencyID As Integer, ByVal endDate As Date, ByVal expenseRevenueCategoryIDs As List(Of Integer)) As Decimal Implements IFinanceDataService.GetEncumbrancesByExpenseCategoryAndDate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetEncumbrancesByExpenseCategoryAndDate(stateAgencyID, endDate, expenseRevenueCategoryIDs)
    End Function

    ''' <summary>
    ''' Both the fund ID and the as-of date go out unchanged; the Decimal reply is returned as is.
    ''' </summary>
    Public Function GetFederalCostPerParticipantByFund(fundID As Integer, AsOfThisDate As Date) As Decimal Implements IFinanceDataService.GetFederalCostPerParticipantByFund
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFederalCostPerParticipantByFund(fundID, AsOfThisDate)
    End Function

    ''' <summary>
    ''' AccountingString is forwarded without trimming or validation.
    ''' </summary>
    Public Function GetStateAccountingTransactionByAccountingString(AccountingString As String) As List(Of StateAccountingTransaction) Implements IFinanceDataService.GetStateAccountingTransactionByAccountingString
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingTransactionByAccountingString(AccountingString)
    End Function

    ''' <summary>
    ''' Percentages for one calculation date, returned as the proxy's List.
    ''' </summary>
    Public Function GetObligationRedemptionPercentagesbyCalculationDate(calculationDate As Date) As List(Of Model.ObligationRedemptionPercentage) Implements IFinanceDataService.GetObligationRedemptionPercentagesbyCalculationDate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetObligationRedemptionPercentagesbyCalculationDate(calculationDate)
    End Function

    ''' <summary>
    ''' Same input and result type as GetObligationRedemptionPercentagesbyCalculationDate; which
    ''' entries count as latest is decided by the service.
    ''' </summary>
    Public Function GetLatestObligationRedemptionPercentageByDate(calculationDate As Date) As List(Of Model.ObligationRedemptionPercentage) Implements IFinanceDataService.GetLatestObligationRedemptionPercentageByDate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLatestObligationRedemptionPercentageByDate(calculationDate)
    End Function

    ''' <summary>
    ''' Returns a List(Of DateTime), the same type VB calls Date, straight from the proxy.
    ''' </summary>
    Public Function GetObligationRedemptionPercentageCalCulationDates() As List(Of DateTime) Implements IFinanceDataService.GetObligationRedemptionPercentageCalCulationDates
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetObligationRedemptionPercentageCalCulationDates()
    End Function

    ''' <summary>
    ''' Returns an Integer; the percentage object is sent as a serialized copy.
    ''' </summary>
    Public Function AddorUpdateObligationRedemptionPercentage(obligationRedemptionPercentage As Model.ObligationRedemptionPercentage) As Integer Implements IFinanceDataService.AddorUpdateObligationRedemptionPercentage
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AddorUpdateObligationRedemptionPercentage(obligationRedemptionPercentage)
    End Function

    ''' <summary>
    ''' EBT counterpart of GetLatestObligationRedemptionPercentageByDate, with its own result
    ''' element type.
    ''' </summary>
    Public Function GetLatestObligationEbtRedemptionPercentageByDate(calculationDate As Date) As List(Of Model.ObligationEbtRedemptionPercentage) Implements IFinanceDataService.GetLatestObligationEbtRedemptionPercentageByDate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLatestObligationEbtRedemptionPercentageByDate(calculationDate)
    End Function

    ''' <summary>
    ''' The service decides the three-year span from the fiscal year ID. The wrapper only copies the
    ''' result into a new List.
    ''' </summary>
    Public Function GetLastThreeYearsFundAllocations(FundID As Integer, FiscalYearID As Integer) As System.Collections.Generic.IList(Of FundAllocation) Implements IFinanceDataService.GetLastThreeYearsFundAllocations
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList throws on Nothing, so an empty history must come back as an empty collection.
        Return m_Svc.GetLastThreeYearsFundAllocations(FundID, FiscalYearID).ToList()
    End Function

    ''' <summary>
    ''' One FundAllocation reference for the fund and year, returned without a Nothing test.
    ''' </summary>
    Public Function GetFundAllocationLatestVersion(fundID As Integer, fiscalYearID As Integer) As FundAllocation Implements IFinanceDataService.GetFundAllocationLatestVersion
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundAllocationLatestVersion(fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Same inputs and result type as GetFundAllocationLatestVersion; a separate operation on the
    ''' service.
    ''' </summary>
    Public Function GetFundAllocationLastestVersionAllAgencies(fundID As Integer, fiscalYearID As Integer) As FundAllocation Implements IFinanceDataService.GetFundAllocationLastestVersionAllAgencies
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundAllocationLastestVersionAllAgencies(fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Adds a local agency ID in front of the fund and fiscal year IDs.
    ''' </summary>
    Public Function GetFundAllocationLatestVersionAllClinics(localAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As FundAllocation Implements IFinanceDataService.GetFundAllocationLatestVersionAllClinics
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFundAllocationLatestVersionAllClinics(localAgencyID, fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' State-wide variant that takes only the fund and fiscal year IDs.
    ''' </summary>
    Public Function GetFundAllocationLatestVersionAllClinicsByState(fundID As Integer, fiscalYearID As Integer) As FundAllocation Implements IFinanceDataService.GetFundAllocationLatestVersionAllClinicsByState
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundAllocationLatestVersionAllClinicsByState(fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Returns a Decimal amount rather than a FundAllocation object.
    ''' </summary>
    Public Function GetLocalAgencyLatestFundAllocation(localAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As Decimal Implements IFinanceDataService.GetLocalAgencyLatestFundAllocation
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLocalAgencyLatestFundAllocation(localAgencyID, fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' FundAllocationDetailIDs is ByRef, so a list assigned by the proxy call reaches the caller
    ''' alongside the Integer result.
    ''' </summary>
    Public Function AddOrUpdateFundAllocation(FundAllocation As FundAllocation, ByRef FundAllocationDetailIDs As List(Of Integer)) As Integer Implements IFinanceDataService.AddOrUpdateFundAllocation
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' FundAllocation is sent as a copy. The Integer and the ByRef list are the only outputs.
        Return m_Svc.AddOrUpdateFundAllocation(FundAllocation, FundAllocationDetailIDs)
    End Function

    ''' <summary>
    ''' detailIDs is ByRef, so whatever the proxy call assigns to it comes back to the caller.
    ''' </summary>
    Public Function FundAllocationSaveClinics(allocation As FundAllocation, ByRef detailIDs As List(Of Integer)) As Integer Implements IFinanceDataService.FundAllocationSaveClinics
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' allocation is sent as a copy; results come back only through the Integer and detailIDs.
        Return m_Svc.FundAllocationSaveClinics(allocation, detailIDs)
    End Function

    ''' <summary>
    ''' LastInvoiceDate may be Nothing and is passed through unchanged; the wrapper does not replace
    ''' it with a default date.
    ''' </summary>
    Public Function SaveOrUpdateRebateInvoice(RebateInvoice As RebateInvoice, LastInvoiceDate As Date?, IsEBT As Boolean) As RebateInvoice Implements IFinanceDataService.SaveOrUpdateRebateInvoice
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' RebateInvoice is sent as a copy and a new RebateInvoice comes back. Callers should use
        ' the returned object.
        Return m_Svc.SaveOrUpdateRebateInvoice(RebateInvoice, LastInvoiceDate, IsEBT)
    End Function

    ''' <summary>
    ''' The service builds the next number from the date and returns it as a String, not an Integer.
    ''' </summary>
    Public Function GetNextRebateContractInvoiceNumber(RebateContractDate As Date) As String Implements IFinanceDataService.GetNextRebateContractInvoiceNumber
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetNextRebateContractInvoiceNumber(RebateContractDate)
    End Function

    ''' <summary>
    ''' Four filters are forwarded unchanged: ContractId is a String, and MidMonthInvoice and IsEBT
    ''' are Booleans.
    ''' </summary>
    Public Function GetLatestRebateInvoiceByFormulaSupplierID(formulaSupplierID As Integer, ContractId As String, MidMonthInvoice As Boolean, IsEBT As Boolean) As RebateInvoice Implements IFinanceDataService.GetLatestRebateInvoiceByFormulaSupplierID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLatestRebateInvoiceByFormulaSupplierID(formulaSupplierID, ContractId, MidMonthInvoice, IsEBT)
    End Function

    ''' <summary>
    ''' The result is Date?, so callers must handle Nothing; the wrapper passes the service's value
    ''' through untouched.
    ''' </summary>
    Public Function GetLastRebateInvoiceDateByLastRedemptiondate(formulaSupplierID As Integer, LastRedemptiondate As Date, IsEBT As Boolean) As Date? Implements IFinanceDataService.GetLastRebateInvoiceDateByLastRedemptiondate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLastRebateInvoiceDateByLastRedemptiondate(formulaSupplierID, LastRedemptiondate, IsEBT)
    End Function

    ''' <summary>
    ''' Decimal total for one state agency and participation month.
    ''' </summary>
    Public Function CalculateTotalRebateInvoiceAmount(stateAgencyID As Integer, participationMonthID As Integer) As Decimal Implements IFinanceDataService.CalculateTotalRebateInvoiceAmount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateTotalRebateInvoiceAmount(stateAgencyID, participationMonthID)
    End Function

    ''' <summary>
    ''' Collected counterpart of CalculateTotalRebateInvoiceAmount, with the same arguments and a
    ''' Decimal result.
    ''' </summary>
    Public Function CalculateTotalRebateCollectedAmount(stateAgencyID As Integer, participationMonthID As Integer) As Decimal Implements IFinanceDataService.CalculateTotalRebateCollectedAmount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateTotalRebateCollectedAmount(stateAgencyID, participationMonthID)
    End Function

    ''' <summary>
    ''' Both filters are nullable and forwarded as given, including Nothing; what Nothing selects is
    ''' decided by the service.
    ''' </summary>
    Public Function GetAllRebateInvoices(FormulaSupplierID As Integer?, IsEBT As Boolean?) As List(Of RebateInvoice) Implements IFinanceDataService.GetAllRebateInvoices
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllRebateInvoices(FormulaSupplierID, IsEBT)
    End Function

    ''' <summary>
    ''' Returns a new FiscalYear object built from the reply; the argument stays as it was sent.
    ''' </summary>
    Public Function SaveOrUpdateFiscalYear(fiscalyear As FiscalYear) As FiscalYear Implements IFinanceDataService.SaveOrUpdateFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateFiscalYear(fiscalyear)
    End Function

    ''' <summary>
    ''' Same copy-in, copy-out pattern as SaveOrUpdateFiscalYear, for a Fund.
    ''' </summary>
    Public Function SaveorUpdateFund(fund As Fund) As Fund Implements IFinanceDataService.SaveorUpdateFund
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateFund(fund)
    End Function

    ''' <summary>
    ''' Parameterless batch call; only the Boolean result comes back to the caller.
    ''' </summary>
    Public Function CalculateFoodInstrumentRedemptionProbabilities() As Boolean Implements IFinanceDataService.CalculateFoodInstrumentRedemptionProbabilities
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateFoodInstrumentRedemptionProbabilities()
    End Function

    ''' <summary>
    ''' includeRedemption is a plain Boolean, forwarded with the state agency and participation
    ''' month IDs. One Decimal comes back.
    ''' </summary>
    Public Function CalculateFoodInstrumentEstimatedObligation(stateAgencyID As Integer, participationMonthID As Integer, includeRedemption As Boolean) As Decimal Implements IFinanceDataService.CalculateFoodInstrumentEstimatedObligation
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateFoodInstrumentEstimatedObligation(stateAgencyID, participationMonthID, includeRedemption)
    End Function

    ''' <summary>
    ''' Looks up the fund linked to one LevelInfo ID; the reference is not checked.
    ''' </summary>
    Public Function GetFundByLevelInfoID(LevelInfoID As Integer) As Fund Implements IFinanceDataService.GetFundByLevelInfoID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundByLevelInfoID(LevelInfoID)
    End Function
    ''' <summary>
    ''' version is forwarded as given. The wrapper does not look up a version or fall back to the
    ''' latest one.
    ''' </summary>
    Public Function GetFundAllocationDetailsByStateAgencyID(FundID As Integer, FiscalYearID As Integer, StateAgencyID As Integer, version As Integer) As List(Of FundAllocationDetailSearchResult) Implements IFinanceDataService.GetFundAllocationDetailsByStateAgencyID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundAllocationDetailsByStateAgencyID(FundID, FiscalYearID, StateAgencyID, version)
    End Function
    ''' <summary>
    ''' Local-agency counterpart of GetFundAllocationDetailsByStateAgencyID, with the same version
    ''' handling.
    ''' </summary>
    Public Function GetFundAllocationDetailsByLocalAgencyID(FundID As Integer, FiscalYearID As Integer, LocalAgencyID As Integer, version As Integer) As List(Of FundAllocationDetailSearchResult) Implements IFinanceDataService.GetFundAllocationDetailsByLocalAgencyID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundAllocationDetailsByLocalAgencyID(FundID, FiscalYearID, LocalAgencyID, version)
    End Function
    ''' <summary>
    ''' A Dictionary keyed by Integer, so each key appears once, each paired with one Date.
    ''' </summary>
    Public Function GetFundAllocationVersions(fundID As Integer, fiscalYearID As Integer) As Dictionary(Of Integer, Date) Implements IFinanceDataService.GetFundAllocationVersions
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundAllocationVersions(fundID, fiscalYearID)
    End Function
    ''' <summary>
    ''' Dictionary keyed by Integer with String values; each key appears at most once.
    ''' </summary>
    Public Function GetAlgorithmNamesByDomainID(domainID As Integer) As Dictionary(Of Integer, String) Implements IFinanceDataService.GetAlgorithmNamesByDomainID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAlgorithmNamesByDomainID(domainID)
    End Function

    ''' <summary>
    ''' name is forwarded without trimming or case changes, so how duplicates are matched is up to
    ''' the service.
    ''' </summary>
    Public Function IsDuplicateAlgorithmName(name As String, domainID As Integer) As Boolean Implements IFinanceDataService.IsDuplicateAlgorithmName
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.IsDuplicateAlgorithmName(name, domainID)
    End Function

    ''' <summary>
    ''' Returns an Integer, not a Boolean, despite the name; the value is the service's, passed
    ''' through unchanged.
    ''' </summary>
    Public Function IsDuplicateCaseloadTrialAllocationName(StateAgencyID As Integer, TrialAllocationname As String, IsStateAllocation As Boolean, AgencyID As Integer) As Integer Implements IFinanceDataService.IsDuplicateCaseloadTrialAllocationName
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.IsDuplicateCaseloadTrialAllocationName(StateAgencyID, TrialAllocationname, IsStateAllocation, AgencyID)
    End Function

    ''' <summary>
    ''' The formula comes back as a String that the wrapper does not touch.
    ''' </summary>
    Public Function GetAlgorithmFormula(algorithmID As Integer) As String Implements IFinanceDataService.GetAlgorithmFormula
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAlgorithmFormula(algorithmID)
    End Function

    ''' <summary>
    ''' A Sub: no result comes back, so a failed delete shows up only as an exception from the call.
    ''' </summary>
    Public Sub DeleteAlgorithmByID(algorithmID As Integer) Implements IFinanceDataService.DeleteAlgorithmByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.DeleteAlgorithmByID(algorithmID)
    End Sub

    ''' <summary>
    ''' Returns one Algorithm by ID, as a new object built from the reply.
    ''' </summary>
    Public Function GetAlgorithmByID(algorithmID As Integer) As Algorithm Implements IFinanceDataService.GetAlgorithmByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAlgorithmByID(algorithmID)
    End Function
    ''' <summary>
    ''' Returns the stack entries for one algorithm as the proxy's List.
    ''' </summary>
    Public Function GetAlgorithmStackByID(algorithmID As Integer) As List(Of AlgorithmStack) Implements IFinanceDataService.GetAlgorithmStackByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAlgorithmStackByID(algorithmID)
    End Function
    ''' <summary>
    ''' Runs on the service and returns one Decimal; the three IDs are all required Integers.
    ''' </summary>
    Public Function AlgorithmBudgetExecute(algorithmID As Integer, fiscalYearID As Integer, localAgencyID As Integer) As Decimal Implements IFinanceDataService.AlgorithmBudgetExecute
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AlgorithmBudgetExecute(algorithmID, fiscalYearID, localAgencyID)
    End Function

    ''' <summary>
    ''' localAgencyID and clinicID may each be Nothing; they are forwarded unchanged, with no check
    ''' that one of them is set.
    ''' </summary>
    Public Function AlgorithmCaseloadExecute(algorithmID As Integer, fiscalYearID As Integer, localAgencyID As Integer?, clinicID As Integer?) As Decimal Implements IFinanceDataService.AlgorithmCaseloadExecute
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AlgorithmCaseloadExecute(algorithmID, fiscalYearID, localAgencyID, clinicID)
    End Function

    ''' <summary>
    ''' The ByVal keyword changes nothing here; VB parameters are ByVal by default.
    ''' </summary>
    Public Function GetRebateInvoiceAdjustmentByRebateInvoiceID(ByVal ID As Integer) As RebateInvoiceAdjustment Implements IFinanceDataService.GetRebateInvoiceAdjustmentByRebateInvoiceID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetRebateInvoiceAdjustmentByRebateInvoiceID(ID)
    End Function

    ''' <summary>
    ''' A Sub: success is signalled only by the absence of an exception.
    ''' </summary>
    Public Sub SaveRebateInvoiceAdjustment(ByVal rebateInvoiceAdjustment As RebateInvoiceAdjustment) Implements IFinanceDataService.SaveRebateInvoiceAdjustment
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.SaveRebateInvoiceAdjustment(rebateInvoiceAdjustment)
    End Sub

    ''' <summary>
    ''' Takes no arguments; one ParticipationMonth reference comes back unchecked.
    ''' </summary>
    Public Function GetClosedMonth() As ParticipationMonth Implements IFinanceDataService.GetClosedMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetClosedMonth()
    End Function

    ''' <summary>
    ''' Decimal amount for a state agency and fiscal year.
    ''' </summary>
    Public Function GetFMFoodAllocationAmountByStateAgencyAndFiscalYear(StateAgencyID As Integer, FiscalYearID As Integer) As Decimal Implements IFinanceDataService.GetFMFoodAllocationAmountByStateAgencyAndFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFMFoodAllocationAmountByStateAgencyAndFiscalYear(StateAgencyID, FiscalYearID)
    End Function

    ''' <summary>
    ''' Local-agency counterpart with the same Decimal contract.
    ''' </summary>
    Public Function GetFMFoodAllocationAmountByLocalAgencyAndFiscalYear(LocalAgencyID As Integer, FiscalYearID As Integer) As Decimal Implements IFinanceDataService.GetFMFoodAllocationAmountByLocalAgencyAndFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFMFoodAllocationAmountByLocalAgencyAndFiscalYear(LocalAgencyID, FiscalYearID)
    End Function

    ''' <summary>
    ''' Takes no arguments; the proxy's List is returned as is.
    ''' </summary>
    Public Function GetdetailsforRebateInvoiceNotGenerated() As List(Of RebateInvoiceDetail) Implements IFinanceDataService.GetdetailsforRebateInvoiceNotGenerated
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetdetailsforRebateInvoiceNotGenerated
    End Function
    ''' <summary>
    ''' Four filters are forwarded unchanged; the RebateInvoice list comes back without a copy.
    ''' </summary>
    Public Function MidMonthRISForFormulaSupplier(stateagencyid As Integer, LastRedemptionDate As Date, FormulaSupplierID As Integer, ContractId As String) As List(Of RebateInvoice) Implements IFinanceDataService.MidMonthRISForFormulaSupplier
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.MidMonthRISForFormulaSupplier(stateagencyid, LastRedemptionDate, FormulaSupplierID, ContractId)
    End Function

    ''' <summary>
    ''' Parameterless batch call; it blocks until the service replies or the binding's send timeout
    ''' elapses.
    ''' </summary>
    Public Function GenerateAndUpdateRebateInvoiceDetail() As Boolean Implements IFinanceDataService.GenerateAndUpdateRebateInvoiceDetail
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GenerateAndUpdateRebateInvoiceDetail
    End Function

    ''' <summary>
    ''' Either date may be Nothing; the range is forwarded as given and the wrapper does not check
    ''' that StartingDate precedes EndingDate.
    ''' </summary>
    Public Function GetAllBankTransfersBasedOnDates(StartingDate As Date?, EndingDate As Date?) As List(Of BankTransfer) Implements IFinanceDataService.GetAllBankTransfersBasedOnDates
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' Nothing and a real Date reach the service as different values. What an open end of the
        ' range means is up to the service.
        Return m_Svc.GetAllBankTransfersBasedOnDates(StartingDate, EndingDate)
    End Function

    ''' <summary>
    ''' Either date may be Nothing; the range is forwarded unchanged with no ordering check.
    ''' </summary>
    Public Function GetAllFMBankTransfersBasedOnDates(StartingDate As Date?, EndingDate As Date?) As List(Of FarmersMarketBankTransfer) Implements IFinanceDataService.GetAllFMBankTransfersBasedOnDates
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' Returns FarmersMarketBankTransfer entries, a different type from the list
        ' GetAllBankTransfersBasedOnDates returns.
        Return m_Svc.GetAllFMBankTransfersBasedOnDates(StartingDate, EndingDate)
    End Function

    ''' <summary>
    ''' The whole list is sent in one request; a Sub, so failures arrive only as exceptions.
    ''' </summary>
    Public Sub SaveBankTransfer(bankTransfers As List(Of BankTransfer)) Implements IFinanceDataService.SaveBankTransfer
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' The list is serialized as a copy, so items the service adds or changes do not reach the
        ' caller's list.
        m_Svc.SaveBankTransfer(bankTransfers)
    End Sub

    ''' <summary>
    ''' The whole list is sent in one request; failures arrive only as exceptions.
    ''' </summary>
    Public Sub SaveFMBankTransfer(bankTransfers As List(Of FarmersMarketBankTransfer)) Implements IFinanceDataService.SaveFMBankTransfer
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' Same copy behaviour as SaveBankTransfer, for the FarmersMarketBankTransfer type.
        m_Svc.SaveFMBankTransfer(bankTransfers)
    End Sub

    ''' <summary>
    ''' Returns the percentages the service computes for the state agency and month; the wrapper
    ''' stores nothing.
    ''' </summary>
    Public Function CalculateThirdPartyReimbursementCategoryPercentages(StateAgencyID As Integer, ParticipationMonthID As Integer) As List(Of ThirdPartyReimbursementPercentage) Implements IFinanceDataService.CalculateThirdPartyReimbursementCategoryPercentages
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateThirdPartyReimbursementCategoryPercentages(StateAgencyID, ParticipationMonthID)
    End Function

    ''' <summary>
    ''' Returns a List(Of Integer) rather than a single number; the list is the proxy's own.
    ''' </summary>
    Public Function GetCaseloadAssignmentStateAgencyByMonth(stateAgencyID As Integer, fiscalYearID As Integer) As List(Of Integer) Implements IFinanceDataService.GetCaseloadAssignmentStateAgencyByMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseloadAssignmentStateAgencyByMonth(stateAgencyID, fiscalYearID)
    End Function

    ''' <summary>
    ''' One Integer for the local agency and fiscal year.
    ''' </summary>
    Public Function GetCaseloadAssignmentLocalAgency(localAgencyID As Integer, fiscalYearID As Integer) As Integer Implements IFinanceDataService.GetCaseloadAssignmentLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseloadAssignmentLocalAgency(localAgencyID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Like GetCaseloadAssignmentLocalAgency, but for a named trial allocation; the name is
    ''' forwarded unchanged.
    ''' </summary>
    Public Function GetCaseloadAssignmentTrialLocalAgency(localAgencyID As Integer, fiscalYearID As Integer, TrialAllocationName As String) As Integer Implements IFinanceDataService.GetCaseloadAssignmentTrialLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseloadAssignmentTrialLocalAgency(localAgencyID, fiscalYearID, TrialAllocationName)
    End Function

    ''' <summary>
    ''' Same inputs and Integer result as GetCaseloadAssignmentLocalAgency, but a separate service
    ''' operation.
    ''' </summary>
    Public Function GetUnpublishedCaseloadAssignmentLocalAgency(localAgencyID As Integer, fiscalYearID As Integer) As Integer Implements IFinanceDataService.GetUnpublishedCaseloadAssignmentLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetUnpublishedCaseloadAssignmentLocalAgency(localAgencyID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Same arguments, in the same order, as GetCaseloadAssignmentTrialLocalAgency; the two are
    ''' separate operations on the service.
    ''' </summary>
    Public Function GetCaseloadTrialAssignmentLocalAgency(localAgencyID As Integer, fiscalYearID As Integer, TrialAllocationname As String) As Integer Implements IFinanceDataService.GetCaseloadTrialAssignmentLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseloadTrialAssignmentLocalAgency(localAgencyID, fiscalYearID, TrialAllocationname)
    End Function

    ''' <summary>
    ''' Clinic-level counterpart; one Integer for the clinic and fiscal year.
    ''' </summary>
    Public Function GetCaseloadAssignmentClinic(clinicID As Integer, fiscalYearId As Integer) As Integer Implements IFinanceDataService.GetCaseloadAssignmentClinic
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseloadAssignmentClinic(clinicID, fiscalYearId)
    End Function

    ''' <summary>
    ''' Components for one type ID, returned as the proxy's List.
    ''' </summary>
    Public Function GetForeCastComponentsbytypeId(forecastComponentypeId As Integer) As List(Of ForecastComponent) Implements IFinanceDataService.GetForeCastComponentsbytypeId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForeCastComponentsbytypeId(forecastComponentypeId)
    End Function

    ''' <summary>
    ''' Category inflations for one food cost inflation ID.
    ''' </summary>
    Public Function GetForecastComponentFoodCategoryInflationsByFoodCostInflationID(foodCostInflationId As Integer) As List(Of ForecastComponentFoodCategoryInflation) Implements IFinanceDataService.GetForecastComponentFoodCategoryInflationsByFoodCostInflationID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentFoodCategoryInflationsByFoodCostInflationID(foodCostInflationId)
    End Function

    ''' <summary>
    ''' Takes no arguments; every invoice transaction the service returns comes back in one List.
    ''' </summary>
    Public Function GetStateAgencyInvoiceTransactions() As List(Of StateAgencyInvoice) Implements IFinanceDataService.GetStateAgencyInvoiceTransactions
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAgencyInvoiceTransactions()
    End Function

    ''' <summary>
    ''' IsEBT is the only filter; one StateAgencyInvoice reference comes back unchecked.
    ''' </summary>
    Public Function GetLastStateAgencyInvoiceTransaction(IsEBT As Boolean) As StateAgencyInvoice Implements IFinanceDataService.GetLastStateAgencyInvoiceTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLastStateAgencyInvoiceTransaction(IsEBT)
    End Function

    ''' <summary>
    ''' AccountingPreTransactionCategory is an Integer, and both dates are required.
    ''' </summary>
    Public Function GetPreTransactionsByStartDate(AccountingPreTransactionCategory As Integer, PreviousInvoiceDate As Date, InvoiceDate As Date) As List(Of Model.StateAccountingPreTransaction) Implements IFinanceDataService.GetPreTransactionsByStartDate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetPreTransactionsByStartDate(AccountingPreTransactionCategory, PreviousInvoiceDate, InvoiceDate)
    End Function

    ''' <summary>
    ''' Returns one ForecastModel by ID, as a new object built from the reply.
    ''' </summary>
    Public Function GetForecastModelByID(forecastModelID As Integer) As ForecastModel Implements IFinanceDataService.GetForecastModelByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastModelByID(forecastModelID)
    End Function

    ''' <summary>
    ''' Returns every forecast model for the state agency, without a copy.
    ''' </summary>
    Public Function GetAllForecastModels(stateAgencyID As Integer) As List(Of ForecastModel) Implements IFinanceDataService.GetAllForecastModels
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllForecastModels(stateAgencyID)
    End Function

    ''' <summary>
    ''' Returns one ForecastModel for the state agency.
    ''' </summary>
    Public Function Get798ForecastModel(stateAgencyID As Integer) As ForecastModel Implements IFinanceDataService.Get798ForecastModel
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.Get798ForecastModel(stateAgencyID)
    End Function

    ''' <summary>
    ''' Deletes by ID and returns the service's Boolean.
    ''' </summary>
    Public Function DeleteForecastModelByID(ForecastModelID As Integer) As Boolean Implements IFinanceDataService.DeleteForecastModelByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteForecastModelByID(ForecastModelID)
    End Function

    ''' <summary>
    ''' ExternalFactorIDCollection, CreatedBy and LastModifiedBy are all ByRef. Values the proxy
    ''' call assigns to them replace the caller's variables, so a caller that keeps the AppUser
    ''' objects it passed in may see them swapped after the call.
    ''' </summary>
    Public Function AddOrUpdateForecastModel(Model As ForecastModel, ByRef ExternalFactorIDCollection As List(Of Integer), ByRef CreatedBy As AppUser, ByRef LastModifiedBy As AppUser) As Integer Implements IFinanceDataService.AddOrUpdateForecastModel
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' The forecast model is sent as a copy. The caller sees service results only through the
        ' Integer and the three ByRef values.
        Return m_Svc.AddOrUpdateForecastModel(Model, ExternalFactorIDCollection, CreatedBy, LastModifiedBy)
    End Function

    ''' <summary>
    ''' Returns an Integer; the invoice object is sent as a serialized copy.
    ''' </summary>
    Public Function SaveOrUpdateStateAgencyInvoice(StateAgencyInvoice As StateAgencyInvoice) As Integer Implements IFinanceDataService.SaveOrUpdateStateAgencyInvoice
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateStateAgencyInvoice(StateAgencyInvoice)
    End Function

    ''' <summary>
    ''' Dictionary keyed by Integer, so each key maps to exactly one name.
    ''' </summary>
    Public Function GetExternalFactorNames() As Dictionary(Of Integer, String) Implements IFinanceDataService.GetExternalFactorNames
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetExternalFactorNames()
    End Function

    ''' <summary>
    ''' Returns one ExternalFactor by ID, without a Nothing test.
    ''' </summary>
    Public Function GetExternalFactorByID(ID As Integer) As ExternalFactor Implements IFinanceDataService.GetExternalFactorByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetExternalFactorByID(ID)
    End Function

    ''' <summary>
    ''' Returns an Integer for the saved factor; the argument is sent as a copy.
    ''' </summary>
    Public Function SaveExternalFactor(factor As ExternalFactor) As Integer Implements IFinanceDataService.SaveExternalFactor
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveExternalFactor(factor)
    End Function

    ''' <summary>
    ''' Returns one ExternalFactorCorrelation by ID.
    ''' </summary>
    Public Function GetExternalFactorCorrelationByID(ID As Integer) As ExternalFactorCorrelation Implements IFinanceDataService.GetExternalFactorCorrelationByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetExternalFactorCorrelationByID(ID)
    End Function

    ''' <summary>
    ''' Returns an Integer for the saved correlation; the argument is sent as a copy.
    ''' </summary>
    Public Function SaveExternalFactorCorrelation(correlation As ExternalFactorCorrelation) As Integer Implements IFinanceDataService.SaveExternalFactorCorrelation
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveExternalFactorCorrelation(correlation)
    End Function

    ''' <summary>
    ''' Every forecast component is fetched on each call, and ToList below copies the result.
    ''' </summary>
    Public Function GetAllForecastComponents() As System.Collections.Generic.IList(Of ForecastComponent) Implements IFinanceDataService.GetAllForecastComponents
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList throws on Nothing; callers get a new List built from the returned components.
        Return m_Svc.GetAllForecastComponents().ToList()
    End Function

    ''' <summary>
    ''' One MonthEndClose for the state agency; the reference is not checked.
    ''' </summary>
    Public Function GetLastClosedMonth(StateAgencyID As Integer) As MonthEndClose Implements IFinanceDataService.GetLastClosedMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLastClosedMonth(StateAgencyID)
    End Function

    ''' <summary>
    ''' Same result type as GetLastClosedMonth, with participationMonthID added as a second filter.
    ''' </summary>
    Public Function GetLastClosedMonthBeforeGivenMonth(stateAgencyID As Integer, participationMonthID As Integer) As MonthEndClose Implements IFinanceDataService.GetLastClosedMonthBeforeGivenMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLastClosedMonthBeforeGivenMonth(stateAgencyID, participationMonthID)
    End Function

    ''' <summary>
    ''' Returns IDs only, as the proxy's List(Of Integer).
    ''' </summary>
    Public Function GetClosedParticipationMonthIDs(stateAgencyID As Integer) As List(Of Integer) Implements IFinanceDataService.GetClosedParticipationMonthIDs
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetClosedParticipationMonthIDs(stateAgencyID)
    End Function

    ''' <summary>
    ''' Dictionary(Of Integer, Integer): each key appears once, paired with one count.
    ''' </summary>
    Public Function GetEbtFoodCategoryCounts(stateAgencyID As Integer, participationMonthID As Integer) As Dictionary(Of Integer, Integer) Implements IFinanceDataService.GetEbtFoodCategoryCounts
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetEbtFoodCategoryCounts(stateAgencyID, participationMonthID)
    End Function

    ''' <summary>
    ''' One fund ID for the category and fiscal year. It is an Integer, so it cannot be Nothing.
    ''' </summary>
    Public Function GetFundIDByExpenseRevenueCategory(ExpenseRevenueCategoryID As Integer, FiscalYearID As Integer) As Integer Implements IFinanceDataService.GetFundIDByExpenseRevenueCategory
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundIDByExpenseRevenueCategory(ExpenseRevenueCategoryID, FiscalYearID)
    End Function

    ''' <summary>
    ''' Date-based variant of GetFundIDByExpenseRevenueCategory.
    ''' </summary>
    Public Function GetFundIDByExpenseRevenueCategoryAndDate(ExpenseRevenueCategoryID As Integer, currentDate As Date) As Integer Implements IFinanceDataService.GetFundIDByExpenseRevenueCategoryAndDate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundIDByExpenseRevenueCategoryAndDate(ExpenseRevenueCategoryID, currentDate)
    End Function

    ''' <summary>
    ''' All fund IDs for the category, as the proxy's List.
    ''' </summary>
    Public Function GetAllFundIDsByExpenseRevenueCategory(expenseRevenueCategoryID As Integer) As List(Of Integer) Implements IFinanceDataService.GetAllFundIDsByExpenseRevenueCategory
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllFundIDsByExpenseRevenueCategory(expenseRevenueCategoryID)
    End Function

    ''' <summary>
    ''' No arguments and no parentheses; still one service call per invocation.
    ''' </summary>
    Public Function GetForecastComponentSeasonalityFoodCostList() As List(Of ForecastComponentSeasonalityFoodCost) Implements IFinanceDataService.GetForecastComponentSeasonalityFoodCostList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentSeasonalityFoodCostList
    End Function

    ''' <summary>
    ''' Same shape as GetForecastComponentSeasonalityFoodCostList.
    ''' </summary>
    Public Function GetForecastComponentParticipationTrendByMonthList() As List(Of ForecastComponentParticipationTrendByMonth) Implements IFinanceDataService.GetForecastComponentParticipationTrendByMonthList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentParticipationTrendByMonthList
    End Function

    ''' <summary>
    ''' grantAllocations is sent as the caller's list; the wrapper does not copy or check it.
    ''' </summary>
    Public Function DoMatchingStateFMAdminFundsExist(grantAllocations As List(Of GrantAllocation), stateAgencyID As Integer) As Boolean Implements IFinanceDataService.DoMatchingStateFMAdminFundsExist
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' The Boolean reply is returned unchanged.
        Return m_Svc.DoMatchingStateFMAdminFundsExist(grantAllocations, stateAgencyID)
    End Function

    ''' <summary>
    ''' Takes no arguments and is called without parentheses.
    ''' </summary>
    Public Function GetForecastComponentExternalFactors() As List(Of ForecastComponentExternalFactor) Implements IFinanceDataService.GetForecastComponentExternalFactors
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentExternalFactors
    End Function

    ''' <summary>
    ''' Returns one ForecastComponent by ID.
    ''' </summary>
    Public Function GetForecastComponentbyId(forecastComponentId As Integer) As ForecastComponent Implements IFinanceDataService.GetForecastComponentbyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentbyId(forecastComponentId)
    End Function


    ''' <summary>
    ''' Takes only two dates, unlike GetPreTransactionsByStartDate, which also takes a category.
    ''' </summary>
    Public Function GetTransactionsByStartDate(firstDate As Date, lastDate As Date) As List(Of Model.StateAccountingPreTransaction) Implements IFinanceDataService.GetTransactionsByStartDate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetTransactionsByStartDate(firstDate, lastDate)
    End Function

    ''' <summary>
    ''' Returns a new List of food cost inflation components on each call.
    ''' </summary>
    Public Function GetAllFoodCostInflationForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentFoodCostInflation) Implements IFinanceDataService.GetAllFoodCostInflationForecastComponents
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' The parentheses only group the call; ToList still requires a non-Nothing result.
        Return (m_Svc.GetAllFoodCostInflationForecastComponents()).ToList()
    End Function
    ''' <summary>
    ''' Returns a new List on each call, so callers may change it without affecting any other call.
    ''' </summary>
    Public Function GetAllParticipationTrendByMonthForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentParticipationTrendByMonth) Implements IFinanceDataService.GetAllParticipationTrendByMonthForecastComponents
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' Parameterless call and ToList, both without parentheses; ToList throws if the result is
        ' Nothing.
        Return m_Svc.GetAllParticipationTrendByMonthForecastComponents.ToList
    End Function

    ''' <summary>
    ''' Fetches all growth components and copies them into a new List.
    ''' </summary>
    Public Function GetAllParticipationGrowthForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentParticipationGrowth) Implements IFinanceDataService.GetAllParticipationGrowthForecastComponents
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList throws if the service returns Nothing.
        Return m_Svc.GetAllParticipationGrowthForecastComponents.ToList
    End Function

    ''' <summary>
    ''' Fetches all wait-list components and copies them into a new List.
    ''' </summary>
    Public Function GetAllWaitListForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentWaitList) Implements IFinanceDataService.GetAllWaitListForecastComponents
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList throws if the service returns Nothing.
        Return m_Svc.GetAllWaitListForecastComponents.ToList
    End Function

    ''' <summary>
    ''' Returns one rebate contract change by ID.
    ''' </summary>
    Public Function GetForecastCompenentRebateContractChangeByID(ID As Integer) As ForecastComponentRebateContractChange Implements IFinanceDataService.GetForecastCompenentRebateContractChangeByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastCompenentRebateContractChangeByID(ID)
    End Function

    ''' <summary>
    ''' Rebate contract change components, copied into a new List.
    ''' </summary>
    Public Function GetAllRebateContractChangeForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentRebateContractChange) Implements IFinanceDataService.GetAllRebateContractChangeForecastComponents
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList throws if the service returns Nothing.
        Return m_Svc.GetAllRebateContractChangeForecastComponents.ToList
    End Function

    ''' <summary>
    ''' Returns the saved component as a new object.
    ''' </summary>
    Public Function SaveorUpdateForecastComponentSeasonalityFoodCost(forecastComponentSeasonalityFoodCost As ForecastComponentSeasonalityFoodCost) As ForecastComponentSeasonalityFoodCost Implements IFinanceDataService.SaveorUpdateForecastComponentSeasonalityFoodCost
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponentSeasonalityFoodCost(forecastComponentSeasonalityFoodCost)
    End Function

    ''' <summary>
    ''' Returns an Integer; the MonthEndClose is sent as a copy.
    ''' </summary>
    Public Function SaveMonthEndClose(MonthEndClose As MonthEndClose) As Integer Implements IFinanceDataService.SaveMonthEndClose
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveMonthEndClose(MonthEndClose)
    End Function

    ''' <summary>
    ''' Unlike SaveMonthEndClose, this returns a Boolean, not an Integer.
    ''' </summary>
    Public Function UpdateMonthEndClose(MonthEndClose As MonthEndClose) As Boolean Implements IFinanceDataService.UpdateMonthEndClose
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.UpdateMonthEndClose(MonthEndClose)
    End Function

    ''' <summary>
    ''' Returns all closed months for the state agency as the proxy's List.
    ''' </summary>
    Public Function GetAllClosedMonths(StateAgencyID As Integer) As List(Of MonthEndClose) Implements IFinanceDataService.GetAllClosedMonths
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllClosedMonths(StateAgencyID)
    End Function

    ''' <summary>
    ''' Returns one FiscalYear for the participation month, not checked for Nothing.
    ''' </summary>
    Public Function GetClosedFiscalYear(ParticipationMonthID As Integer) As FiscalYear Implements IFinanceDataService.GetClosedFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetClosedFiscalYear(ParticipationMonthID)
    End Function

    ''' <summary>
    ''' Returns the saved trend entry as a new object.
    ''' </summary>
    Public Function SaveorUpdateForecastComponentParticipationTrendByMonth(forecastComponentParticipationTrendByMonth As ForecastComponentParticipationTrendByMonth) As ForecastComponentParticipationTrendByMonth Implements IFinanceDataService.SaveorUpdateForecastComponentParticipationTrendByMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponentParticipationTrendByMonth(forecastComponentParticipationTrendByMonth)
    End Function

    ''' <summary>
    ''' Deletes by ID; the Boolean reply is returned as is.
    ''' </summary>
    Public Function DeleteForecastComponentParticipationTrendByMonthbyId(Id As Integer) As Boolean Implements IFinanceDataService.DeleteForecastComponentParticipationTrendByMonthbyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteForecastComponentParticipationTrendByMonthbyId(Id)
    End Function

    ''' <summary>
    ''' Deletes by ID; the Boolean reply is returned as is.
    ''' </summary>
    Public Function DeleteForecastComponentSeasonalityFoodCostbyId(Id As Integer) As Boolean Implements IFinanceDataService.DeleteForecastComponentSeasonalityFoodCostbyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteForecastComponentSeasonalityFoodCostbyId(Id)
    End Function

    ''' <summary>
    ''' Returns the saved inflation component as a new object.
    ''' </summary>
    Public Function SaveorUpdateForecastComponentFoodCostInflation(forecastComponentFoodCostInflation As ForecastComponentFoodCostInflation) As ForecastComponentFoodCostInflation Implements IFinanceDataService.SaveorUpdateForecastComponentFoodCostInflation
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponentFoodCostInflation(forecastComponentFoodCostInflation)
    End Function

    ''' <summary>
    ''' Deletes by ID and returns the service's Boolean.
    ''' </summary>
    Public Function DeleteForecastComponentFoodCostInflationByID(forecastComponentFoodCostInflationId As Integer) As Boolean Implements IFinanceDataService.DeleteForecastComponentFoodCostInflationByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteForecastComponentFoodCostInflationByID(forecastComponentFoodCostInflationId)
    End Function


    ''' <summary>
    ''' Returns an Integer, unlike SaveorUpdateForecastComponentFoodCostInflation, which returns the
    ''' object.
    ''' </summary>
    Public Function SaveorUpdateForecastComponentFoodCategoryInflation(forecastComponentFoodCategoryInflation As ForecastComponentFoodCategoryInflation) As Integer Implements IFinanceDataService.SaveorUpdateForecastComponentFoodCategoryInflation
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponentFoodCategoryInflation(forecastComponentFoodCategoryInflation)
    End Function

    ''' <summary>
    ''' Deletes by ID and returns the service's Boolean.
    ''' </summary>
    Public Function DeleteForecastComponentFoodCategoryInflationByID(forecastComponentFoodCategoryInflationId As Integer) As Boolean Implements IFinanceDataService.DeleteForecastComponentFoodCategoryInflationByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteForecastComponentFoodCategoryInflationByID(forecastComponentFoodCategoryInflationId)
    End Function


    ''' <summary>
    ''' Returns the saved ForecastComponent as a new object.
    ''' </summary>
    Public Function SaveorUpdateForecastComponent(forecastComponent As ForecastComponent) As ForecastComponent Implements IFinanceDataService.SaveorUpdateForecastComponent
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponent(forecastComponent)
    End Function

    ''' <summary>
    ''' Returns one LevelInfo by ID.
    ''' </summary>
    Public Function GetLevelInfoByID(LevelInfoID As Integer) As LevelInfo Implements IFinanceDataService.GetLevelInfoByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevelInfoByID(LevelInfoID)
    End Function

    ''' <summary>
    ''' FromDate and ToDate may be Nothing; they reach the service unchanged along with
    ''' TransactionAmount.
    ''' </summary>
    Public Function SearchUnallocatedTransactions(AccountingPreTransactionCategory As Integer, FromDate As Date?, ToDate As Date?, TransactionAmount As Decimal) As List(Of StateAccountingUnallocatedTransaction) Implements IFinanceDataService.SearchUnallocatedTransactions
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' TransactionAmount is a required Decimal, so a caller cannot leave the amount unset the
        ' way it can the dates.
        Return m_Svc.SearchUnallocatedTransactions(AccountingPreTransactionCategory, FromDate, ToDate, TransactionAmount)
    End Function

    ''' <summary>
    ''' The selected transactions go out as a serialized list; the Boolean reply is returned as is.
    ''' </summary>
    Public Function DeleteUnallocatedTransacions(SelectedUnallocatedTransactions As List(Of StateAccountingUnallocatedTransaction)) As Boolean Implements IFinanceDataService.DeleteUnallocatedTransacions
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteUnallocatedTransacions(SelectedUnallocatedTransactions)
    End Function

    ''' <summary>
    ''' Same parameters as SearchUnallocatedTransactions, forwarded unchanged; nullable dates stay
    ''' Nothing.
    ''' </summary>
    Public Function SearchAllUnallocatedTransactions(AccountingPreTransactionCategory As Integer, FromDate As Date?, ToDate As Date?, TransactionAmount As Decimal) As List(Of StateAccountingUnallocatedTransaction) Implements IFinanceDataService.SearchAllUnallocatedTransactions
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SearchAllUnallocatedTransactions(AccountingPreTransactionCategory, FromDate, ToDate, TransactionAmount)
    End Function

    ''' <summary>
    ''' Takes a whole FiscalYear object, not an ID, so the object is serialized into the request.
    ''' </summary>
    Public Function GetNetRemainingBalance(fiscalyear As FiscalYear, StateAgencyID As Integer, fundID As Integer) As Decimal Implements IFinanceDataService.GetNetRemainingBalance
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetNetRemainingBalance(fiscalyear, StateAgencyID, fundID)
    End Function

    ''' <summary>
    ''' Currentyear is an Integer year and yeartype a YearTypeEnum; the service chooses the prior
    ''' year.
    ''' </summary>
    Public Function GetPriorFiscalYear(Currentyear As Integer, yeartype As YearTypeEnum) As FiscalYear Implements IFinanceDataService.GetPriorFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetPriorFiscalYear(Currentyear, yeartype)
    End Function

    ''' <summary>
    ''' The helper object is sent as a copy; one Integer comes back.
    ''' </summary>
    Public Function SaveBackSpend(backspend As SpendForwardOrBackSpendHelperClass) As Integer Implements IFinanceDataService.SaveBackSpend
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveBackSpend(backspend)
    End Function

    ''' <summary>
    ''' Deletes by ID and returns a Boolean reply.
    ''' </summary>
    Public Function DeleteStateAccountingYearEndConversion(ID As Integer) As Boolean Implements IFinanceDataService.DeleteStateAccountingYearEndConversion
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteStateAccountingYearEndConversion(ID)
    End Function

    ''' <summary>
    ''' Returns an Integer; the allocated transaction is sent as a copy.
    ''' </summary>
    Public Function SaveorUpdateStateAccountingAllocatedTransaction(AllocatedTransaction As StateAccountingAllocatedTransaction) As Integer Implements IFinanceDataService.SaveorUpdateStateAccountingAllocatedTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateStateAccountingAllocatedTransaction(AllocatedTransaction)
    End Function

    ''' <summary>
    ''' Returns an Integer; the transaction is sent as a copy.
    ''' </summary>
    Public Function SaveorUpdateStateAccountingTransaction(StateAccountingTransaction As StateAccountingTransaction) As Integer Implements IFinanceDataService.SaveorUpdateStateAccountingTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateStateAccountingTransaction(StateAccountingTransaction)
    End Function

    ''' <summary>
    ''' Unlike SaveBackSpend, which returns one Integer, this returns a List(Of Integer).
    ''' </summary>
    Public Function SaveForwardSpend(spendforward As SpendForwardOrBackSpendHelperClass) As List(Of Integer) Implements IFinanceDataService.SaveForwardSpend
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveForwardSpend(spendforward)
    End Function

    ''' <summary>
    ''' Next-year counterpart of GetPriorFiscalYear, with the same arguments.
    ''' </summary>
    Public Function GetNextFiscalYear(Currentyear As Integer, yeartype As YearTypeEnum) As FiscalYear Implements IFinanceDataService.GetNextFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetNextFiscalYear(Currentyear, yeartype)
    End Function

    ''' <summary>
    ''' Takes a FiscalYear object and a fund ID.
    ''' </summary>
    Public Function GetYearEndConversionforBackSpend(fiscalyear As FiscalYear, fundID As Integer) As StateAccountingYearEndConversion Implements IFinanceDataService.GetYearEndConversionforBackSpend
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetYearEndConversionforBackSpend(fiscalyear, fundID)
    End Function

    ''' <summary>
    ''' Takes a category Integer and a FiscalYear object; the list returns without a copy.
    ''' </summary>
    Public Function GetUnallocatedTransactionsByFiscalYear(UnallocatedTransactionCategory As Integer, FiscalYear As FiscalYear) As List(Of StateAccountingUnallocatedTransaction) Implements IFinanceDataService.GetUnallocatedTransactionsByFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetUnallocatedTransactionsByFiscalYear(UnallocatedTransactionCategory, FiscalYear)
    End Function

    ''' <summary>
    ''' The argument order is participation month, then state agency, which is the reverse of
    ''' GetMonthEndCloseByParticipationMonth.
    ''' </summary>
    Public Function GetMonthClosed(ParticipationMonthID As Integer, StateAgencyID As Integer) As MonthEndClose Implements IFinanceDataService.GetMonthClosed
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMonthClosed(ParticipationMonthID, StateAgencyID)
    End Function

    ''' <summary>
    ''' Deletes by ID and returns the service's Boolean.
    ''' </summary>
    Public Function DeleteForecastComponentExternalFactorbyId(id As Integer) As Boolean Implements IFinanceDataService.DeleteForecastComponentExternalFactorbyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteForecastComponentExternalFactorbyId(id)
    End Function

    ''' <summary>
    ''' Four Integer IDs are forwarded in order; the Decimal adjustment comes back as is.
    ''' </summary>
    Public Function CalculateForecastComponentExternalFactorFoodCostAdjustment(externalFactorCorrelationID As Integer, stateAgencyID As Integer, participationMonthID As Integer, startParticipationMonthID As Integer) As Decimal Implements IFinanceDataService.CalculateForecastComponentExternalFactorFoodCostAdjustment
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateForecastComponentExternalFactorFoodCostAdjustment(externalFactorCorrelationID, stateAgencyID, participationMonthID, startParticipationMonthID)
    End Function


    ''' <summary>
    ''' Participation counterpart of the food cost adjustment above, with the same four arguments.
    ''' </summary>
    Public Function CalculateForecastComponentExternalFactorParticipationAdjustment(externalFactorCorrelationID As Integer, stateAgencyID As Integer, participationMonthID As Integer, startParticipationMonthID As Integer) As Decimal Implements IFinanceDataService.CalculateForecastComponentExternalFactorParticipationAdjustment
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateForecastComponentExternalFactorParticipationAdjustment(externalFactorCorrelationID, stateAgencyID, participationMonthID, startParticipationMonthID)
    End Function

    ''' <summary>
    ''' Takes no arguments; one FiscalYear reference comes back unchecked.
    ''' </summary>
    Public Function GetLastFiscalYearClosed() As FiscalYear Implements IFinanceDataService.GetLastFiscalYearClosed
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLastFiscalYearClosed
    End Function

    ''' <summary>
    ''' The year type is a plain Integer here, unlike GetFiscalYear, which takes YearTypeEnum; the
    ''' value is forwarded without conversion or validation.
    ''' </summary>
    Public Function GetFiscalYearByDate(dateInYear As Date, yearType As Integer) As FiscalYear Implements IFinanceDataService.GetFiscalYearByDate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFiscalYearByDate(dateInYear, yearType)
    End Function

    ''' <summary>
    ''' Returns one YearEndClose for the participation month.
    ''' </summary>
    Public Function GetYearEndClose(ParticipationMonthID As Integer) As YearEndClose Implements IFinanceDataService.GetYearEndClose
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetYearEndClose(ParticipationMonthID)
    End Function

    ''' <summary>
    ''' AppUserID travels with the YearEndClose; the Integer reply is returned.
    ''' </summary>
    Public Function SaveorUpdateYearEndClose(YearEndClose As YearEndClose, AppUserID As Integer) As Integer Implements IFinanceDataService.SaveorUpdateYearEndClose
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateYearEndClose(YearEndClose, AppUserID)
    End Function

    ''' <summary>
    ''' Returns the saved FundConversion as a new object.
    ''' </summary>
    Public Function SaveFundConversion(fundconversion As FundConversion) As FundConversion Implements IFinanceDataService.SaveFundConversion
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveFundConversion(fundconversion)
    End Function

    ''' <summary>
    ''' Returns the conversions for a fiscal year and state agency as the proxy's List.
    ''' </summary>
    Public Function GetFundConversionByFiscalYearAndStateAgency(fiscalYearID As Integer, StateAgencyID As Integer) As List(Of FundConversion) Implements IFinanceDataService.GetFundConversionByFiscalYearAndStateAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundConversionByFiscalYearAndStateAgency(fiscalYearID, StateAgencyID)
    End Function

    ''' <summary>
    ''' fundConversionTypeIDs is sent as given, including empty or Nothing.
    ''' </summary>
    Public Function GetFundConversionAmount(stateAgencyID As Integer, fiscalYearID As Integer, fundConversionTypeIDs As List(Of Integer)) As Decimal Implements IFinanceDataService.GetFundConversionAmount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFundConversionAmount(stateAgencyID, fiscalYearID, fundConversionTypeIDs)
    End Function
    ''' <summary>
    ''' The fiscal year ID comes first and the category ID second, the reverse of
    ''' GetFundIDByExpenseRevenueCategory.
    ''' </summary>
    Public Function GetLevelInfoByExpenseRevenueCategoryandFiscalyear(fiscalYearID As Integer, expenseRevenueCategoryID As Integer) As LevelInfo Implements IFinanceDataService.GetLevelInfoByExpenseRevenueCategoryandFiscalyear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLevelInfoByExpenseRevenueCategoryandFiscalyear(fiscalYearID, expenseRevenueCategoryID)
    End Function
    ''' <summary>
    ''' Returns the LevelInfos for one fiscal year, without a copy.
    ''' </summary>
    Public Function GetOutsourcedAgencyLevelInfos(fiscalYearID As Integer) As List(Of LevelInfo) Implements IFinanceDataService.GetOutsourcedAgencyLevelInfos
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetOutsourcedAgencyLevelInfos(fiscalYearID)
    End Function

    ''' <summary>
    ''' Takes a FiscalYear object and a state agency ID; the service computes the Decimal.
    ''' </summary>
    Public Function CalculateAGPForTYPEIIConversion(fiscalYear As FiscalYear, stateAgencyID As Integer) As Decimal Implements IFinanceDataService.CalculateAGPForTYPEIIConversion
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateAGPForTYPEIIConversion(fiscalYear, stateAgencyID)
    End Function

    ''' <summary>
    ''' Returns one expense report by ID.
    ''' </summary>
    Public Function GetStateAccountingExpenseReportByID(reportID As Integer) As StateAccountingExpenseReport Implements IFinanceDataService.GetStateAccountingExpenseReportByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingExpenseReportByID(reportID)
    End Function

    ''' <summary>
    ''' Takes no arguments; every report the service returns comes back in one List.
    ''' </summary>
    Public Function GetAllStateAccountingExpenseReportsNoDetails() As List(Of StateAccountingExpenseReport) Implements IFinanceDataService.GetAllStateAccountingExpenseReportsNoDetails
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllStateAccountingExpenseReportsNoDetails()
    End Function

    ''' <summary>
    ''' Integer version number for the local agency and participation month, computed by the
    ''' service.
    ''' </summary>
    Public Function GetNextExpenseReportVersionNumber(LocalAgencyID As Integer, ParticipationMonthID As Integer) As Integer Implements IFinanceDataService.GetNextExpenseReportVersionNumber
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetNextExpenseReportVersionNumber(LocalAgencyID, ParticipationMonthID)
    End Function

    ''' <summary>
    ''' Returns the reports for one local agency as the proxy's List.
    ''' </summary>
    Public Function GetAllStateAccountingExpenseReportsByLocalAgencyNoDetails(localAgencyID As Integer) As List(Of StateAccountingExpenseReport) Implements IFinanceDataService.GetAllStateAccountingExpenseReportsByLocalAgencyNoDetails
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllStateAccountingExpenseReportsByLocalAgencyNoDetails(localAgencyID)
    End Function

    ''' <summary>
    ''' Returns the details for one report ID.
    ''' </summary>
    Public Function GetStateAccountingExpenseReportDetailsByReportID(reportID As Integer) As List(Of StateAccountingExpenseReportDetail) Implements IFinanceDataService.GetStateAccountingExpenseReportDetailsByReportID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingExpenseReportDetailsByReportID(reportID)
    End Function

    ''' <summary>
    ''' Returns the saved report as a new object.
    ''' </summary>
    Public Function SaveStateAccountingExpenseReport(report As StateAccountingExpenseReport) As StateAccountingExpenseReport Implements IFinanceDataService.SaveStateAccountingExpenseReport
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveStateAccountingExpenseReport(report)
    End Function

    ''' <summary>
    ''' Returns the scanned-document entries for one report.
    ''' </summary>
    Public Function GetStateAccountingExpenseReportScannedDocuments(reportID As Integer) As List(Of StateAccountingExpenseReportToScannedDocument) Implements IFinanceDataService.GetStateAccountingExpenseReportScannedDocuments
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingExpenseReportScannedDocuments(reportID)
    End Function

    ''' <summary>
    ''' Four String codes are forwarded unchanged. GetLevelInfoByAllLevelsID takes nullable Integer
    ''' IDs instead.
    ''' </summary>
    Public Function GetLevelInfoByLevelsCode(Level1 As String, Level2 As String, Level3 As String, Level4 As String) As LevelInfo Implements IFinanceDataService.GetLevelInfoByLevelsCode
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevelInfoByLevelsCode(Level1, Level2, Level3, Level4)
    End Function

    ''' <summary>
    ''' Returns an Integer; the transaction is sent as a copy.
    ''' </summary>
    Public Function SaveorUpdateStateAccountingUnallocatedTransaction(StateAccountingUnallocatedTransaction As StateAccountingUnallocatedTransaction) As Integer Implements IFinanceDataService.SaveorUpdateStateAccountingUnallocatedTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateStateAccountingUnallocatedTransaction(StateAccountingUnallocatedTransaction)
    End Function

    ''' <summary>
    ''' TransactionID is a String here, unlike GetStateAccountingTransactionByID, which takes an
    ''' Integer.
    ''' </summary>
    Public Function GetStateAccountingTransactionByTransactionID(TransactionID As String) As StateAccountingTransaction Implements IFinanceDataService.GetStateAccountingTransactionByTransactionID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingTransactionByTransactionID(TransactionID)
    End Function

    ''' <summary>
    ''' Unallocated counterpart of GetStateAccountingTransactionByTransactionID.
    ''' </summary>
    Public Function GetStateAccountingUnallocatedTransactionByTransactionID(TransactionID As String) As StateAccountingUnallocatedTransaction Implements IFinanceDataService.GetStateAccountingUnallocatedTransactionByTransactionID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStateAccountingUnallocatedTransactionByTransactionID(TransactionID)
    End Function

    ''' <summary>
    ''' Runs as one synchronous request; the caller blocks until the reply arrives or the binding's
    ''' send timeout elapses.
    ''' </summary>
    Public Function ProcessFinanceTransactionFile() As Boolean Implements IFinanceDataService.ProcessFinanceTransactionFile
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessFinanceTransactionFile
    End Function

    ''' <summary>
    ''' Dictionary keyed by Integer with Decimal values; each key appears once.
    ''' </summary>
    Public Function GetFundBudgetsByLocalAgency(localAgencyID As Integer, fiscalYearID As Integer) As Dictionary(Of Integer, Decimal) Implements IFinanceDataService.GetFundBudgetsByLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFundBudgetsByLocalAgency(localAgencyID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Same Dictionary shape as GetFundBudgetsByLocalAgency, for one fund and year.
    ''' </summary>
    Public Function GetBudgetsByFund(fundID As Integer, fiscalYearID As Integer) As Dictionary(Of Integer, Decimal) Implements IFinanceDataService.GetBudgetsByFund
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetBudgetsByFund(fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Returns one Decimal for the fund and fiscal year; no caching, so each call is a round trip.
    ''' </summary>
    Public Function GetStateBudgetByFund(fundID As Integer, fiscalYearID As Integer) As Decimal Implements IFinanceDataService.GetStateBudgetByFund
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetStateBudgetByFund(fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' The whole transaction list travels in one request and the service's ResponseTransaction is
    ''' returned untouched.
    ''' </summary>
    Public Function VAFinancialTransaction(Transaction As List(Of AccountingTransaction.AccountingTransactionVA)) As ResponseTransaction Implements IFinanceDataService.VAFinancialTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.VAFinancialTransaction(Transaction)
    End Function

    ''' <summary>
    ''' The whole transaction list travels in one request and the service's ResponseTransaction is
    ''' returned untouched.
    ''' </summary>
    Public Function AlabamaFinancialTransaction(Transaction As List(Of AccountingTransaction.AccountingTransactionAl)) As ResponseTransaction Implements IFinanceDataService.AlabamaFinancialTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.AlabamaFinancialTransaction(Transaction)
    End Function

    ''' <summary>
    ''' The report comes back as a single Byte() in one reply message, so the binding's maximum
    ''' received message size caps the report size.
    ''' </summary>
    Public Function GetFNS798Report(_ParticipationMonthID As Integer, _FileName As String) As Byte() Implements IFinanceDataService.GetFNS798Report
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' _FileName is forwarded as a String; the wrapper itself reads and writes no local file.
        Return m_Svc.GetFNS798Report(_ParticipationMonthID, _FileName)
    End Function

    ''' <summary>
    ''' Saves the report record only. SaveFNS798ReportWithFile is the member that also sends file
    ''' bytes.
    ''' </summary>
    Public Function SaveFNS798Report(fns798report As Model.FNS798Report) As Integer Implements IFinanceDataService.SaveFNS798Report
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveFNS798Report(fns798report)
    End Function

    ''' <summary>
    ''' The whole file goes out in one message as a List(Of Byte), so its size is bounded by the
    ''' binding's message-size limits. Path is ByRef and receives whatever value the proxy call
    ''' assigns to it.
    ''' </summary>
    Public Function SaveFNS798ReportWithFile(fns798report As Model.FNS798Report, File As System.Collections.Generic.List(Of Byte), ByRef Path As String) As Integer Implements IFinanceDataService.SaveFNS798ReportWithFile
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' The report and the file bytes are serialized into the same request.
        Return m_Svc.SaveFNS798ReportWithFile(fns798report, File, Path)
    End Function

    ''' <summary>
    ''' Returns one report by ID.
    ''' </summary>
    Public Function RetriveFNS798ReportbyID(ID As Integer) As Model.FNS798Report Implements IFinanceDataService.RetriveFNS798ReportbyID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.RetriveFNS798ReportbyID(ID)
    End Function

    ''' <summary>
    ''' Returns a List for the month and state agency, not a single report.
    ''' </summary>
    Public Function GetFNS798ReportByParticipationMonthID(ParticipationMonthID As Integer, StateAgencyID As Integer) As List(Of FNS798Report) Implements IFinanceDataService.GetFNS798ReportByParticipationMonthID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFNS798ReportByParticipationMonthID(ParticipationMonthID, StateAgencyID)
    End Function

    ''' <summary>
    ''' TrialAllocationname defaults to Nothing and is forwarded as Nothing when omitted; the
    ''' service decides what a missing name selects.
    ''' </summary>
    Public Function GetLocalAgencyCaseloadWithPriorYearData(stateAgencyID As Integer, fiscalYearID As Integer, Optional TrialAllocationname As String = Nothing) As List(Of CaseloadLocalAgency) Implements IFinanceDataService.GetLocalAgencyCaseloadWithPriorYearData
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLocalAgencyCaseloadWithPriorYearData(stateAgencyID, fiscalYearID, TrialAllocationname)
    End Function

    ''' <summary>
    ''' Has no trial name parameter, unlike GetLocalAgencyCaseloadWithPriorYearData.
    ''' </summary>
    Public Function GetLocalAgenciesCaseloadByStateAgencyID(stateAgencyID As Integer, fiscalYearID As Integer) As List(Of CaseloadLocalAgency) Implements IFinanceDataService.GetLocalAgenciesCaseloadByStateAgencyID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetLocalAgenciesCaseloadByStateAgencyID(stateAgencyID, fiscalYearID)
    End Function

    ''' <summary>
    ''' TrialAllocationName defaults to Nothing and is forwarded as is when omitted.
    ''' </summary>
    Public Function GetClinicCaseloadByStateWithPriorYearData(stateAgencyID As Integer, fiscalYearID As Integer, Optional TrialAllocationName As String = Nothing) As List(Of CaseloadClinic) Implements IFinanceDataService.GetClinicCaseloadByStateWithPriorYearData
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetClinicCaseloadByStateWithPriorYearData(stateAgencyID, fiscalYearID, TrialAllocationName)
    End Function

    ''' <summary>
    ''' TrialAllocationname defaults to Nothing and is forwarded as is when omitted.
    ''' </summary>
    Public Function GetClinicCaseloadWithPriorYearData(localAgencyID As Integer, fiscalYearID As Integer, Optional TrialAllocationname As String = Nothing) As List(Of CaseloadClinic) Implements IFinanceDataService.GetClinicCaseloadWithPriorYearData
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetClinicCaseloadWithPriorYearData(localAgencyID, fiscalYearID, TrialAllocationname)
    End Function

    ''' <summary>
    ''' TrialAllocationname defaults to Nothing and is forwarded as is when omitted.
    ''' </summary>
    Public Function GetClinicCaseloadExcludingLocalAgency(localAgencyID As Integer, fiscalYearID As Integer, Optional TrialAllocationname As String = Nothing) As Integer Implements IFinanceDataService.GetClinicCaseloadExcludingLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' Returns one Integer rather than a list.
        Return m_Svc.GetClinicCaseloadExcludingLocalAgency(localAgencyID, fiscalYearID, TrialAllocationname)
    End Function

    ''' <summary>
    ''' Returns every trial allocation for the state agency.
    ''' </summary>
    Public Function GetAllTrialAllocations(StateAgencyID As Integer) As List(Of CaseloadTrialAllocation) Implements IFinanceDataService.GetAllTrialAllocations
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetAllTrialAllocations(StateAgencyID)
    End Function

    ''' <summary>
    ''' Sends the full caseload list in one message; a Sub, so nothing but an exception reports
    ''' failure.
    ''' </summary>
    Public Sub SaveCaseloadLocalAgencyList(caseloads As List(Of CaseloadLocalAgency)) Implements IFinanceDataService.SaveCaseloadLocalAgencyList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.SaveCaseloadLocalAgencyList(caseloads)
    End Sub

    ''' <summary>
    ''' Trial counterpart of SaveCaseloadLocalAgencyList. It is a Sub, so only an exception reports
    ''' failure.
    ''' </summary>
    Public Sub SaveCaseloadTrialLocalAgencyList(caseloads As List(Of CaseloadTrialLocalAgency)) Implements IFinanceDataService.SaveCaseloadTrialLocalAgencyList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.SaveCaseloadTrialLocalAgencyList(caseloads)
    End Sub

    ''' <summary>
    ''' Saves one state-agency caseload. It is a Sub and returns no result.
    ''' </summary>
    Public Sub SaveCaseloadStateAgency(StateAgencyCaseload As CaseloadStateAgency) Implements IFinanceDataService.SaveCaseloadStateAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.SaveCaseloadStateAgency(StateAgencyCaseload)
    End Sub

    ''' <summary>
    ''' Trial counterpart of SaveCaseloadStateAgency.
    ''' </summary>
    Public Sub SaveCaseloadTrialStateAgency(StateAgencyCaseload As CaseloadTrialStateAgency) Implements IFinanceDataService.SaveCaseloadTrialStateAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.SaveCaseloadTrialStateAgency(StateAgencyCaseload)
    End Sub

    ''' <summary>
    ''' Returns one caseload for the state agency and fiscal year.
    ''' </summary>
    Public Function GetCaseloadStateAgency(StateAgencyID As Integer, FiscalYearID As Integer) As CaseloadStateAgency Implements IFinanceDataService.GetCaseloadStateAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCaseloadStateAgency(StateAgencyID, FiscalYearID)
    End Function

    ''' <summary>
    ''' Trial counterpart; the trial name is forwarded unchanged.
    ''' </summary>
    Public Function GetCaseloadTrialStateAgency(StateAgencyID As Integer, FiscalYearID As Integer, TrialAllocationName As String) As CaseloadTrialStateAgency Implements IFinanceDataService.GetCaseloadTrialStateAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCaseloadTrialStateAgency(StateAgencyID, FiscalYearID, TrialAllocationName)
    End Function

    ''' <summary>
    ''' Takes no state agency ID, only the fiscal year and the trial name.
    ''' </summary>
    Public Function GetCaseloadTrialLocalAgency(FiscalYearID As Integer, TrialAllocationName As String) As List(Of CaseloadTrialLocalAgency) Implements IFinanceDataService.GetCaseloadTrialLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCaseloadTrialLocalAgency(FiscalYearID, TrialAllocationName)
    End Function

    ''' <summary>
    ''' Clinic-level counterpart of GetCaseloadTrialLocalAgency.
    ''' </summary>
    Public Function GetCaseloadTrialClinic(FiscalYearID As Integer, TrialAllocationName As String) As List(Of CaseloadTrialClinic) Implements IFinanceDataService.GetCaseloadTrialClinic
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetCaseloadTrialClinic(FiscalYearID, TrialAllocationName)
    End Function

    ''' <summary>
    ''' Sends the full list in one message; failures surface only as exceptions.
    ''' </summary>
    Public Sub SaveCaseloadClinicList(caseloads As List(Of CaseloadClinic)) Implements IFinanceDataService.SaveCaseloadClinicList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.SaveCaseloadClinicList(caseloads)
    End Sub

    ''' <summary>
    ''' Trial counterpart of SaveCaseloadClinicList.
    ''' </summary>
    Public Sub SaveCaseloadTrialClinicList(caseloads As List(Of CaseloadTrialClinic)) Implements IFinanceDataService.SaveCaseloadTrialClinicList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.SaveCaseloadTrialClinicList(caseloads)
    End Sub

    ''' <summary>
    ''' Sends the full list in one message; failures surface only as exceptions.
    ''' </summary>
    Public Sub SaveCaseloadClinicAndLocalAgency(caseloads As List(Of CaseloadClinic)) Implements IFinanceDataService.SaveCaseloadClinicAndLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.SaveCaseloadClinicAndLocalAgency(caseloads)
    End Sub

    ''' <summary>
    ''' Trial counterpart of SaveCaseloadClinicAndLocalAgency.
    ''' </summary>
    Public Sub SaveCaseloadTrialClinicAndLocalAgency(caseloads As List(Of CaseloadTrialClinic)) Implements IFinanceDataService.SaveCaseloadTrialClinicAndLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        m_Svc.SaveCaseloadTrialClinicAndLocalAgency(caseloads)
    End Sub

    ''' <summary>
    ''' The argument order is state agency, start, end. GetMonthEndClosesInRangeByStateAgency puts
    ''' the agency last.
    ''' </summary>
    Public Function GetMonthEndClosesInRange(stateAgencyID As Integer, StartDate As Date, EndDate As Date) As List(Of MonthEndClose) Implements IFinanceDataService.GetMonthEndClosesInRange
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMonthEndClosesInRange(stateAgencyID, StartDate, EndDate)
    End Function

    ''' <summary>
    ''' Same result type as GetMonthEndClosesInRange, with the state agency ID last.
    ''' </summary>
    Public Function GetMonthEndClosesInRangeByStateAgency(StartDate As Date, EndDate As Date, StateAgency As Integer) As List(Of MonthEndClose) Implements IFinanceDataService.GetMonthEndClosesInRangeByStateAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMonthEndClosesInRangeByStateAgency(StartDate, EndDate, StateAgency)
    End Function

    ''' <summary>
    ''' Returns an Integer for the saved food basket.
    ''' </summary>
    Public Function SaveorUpdateForecastComponentFoodBasket(forecastComponentFoodBasket As ForecastComponentFoodBasket) As Integer Implements IFinanceDataService.SaveorUpdateForecastComponentFoodBasket
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponentFoodBasket(forecastComponentFoodBasket)
    End Function

    ''' <summary>
    ''' Returns an Integer for the saved prescription.
    ''' </summary>
    Public Function SaveorUpdateForecastComponentFoodPrescription(forecastComponentFoodPrescription As ForecastComponentFoodPrescription) As Integer Implements IFinanceDataService.SaveorUpdateForecastComponentFoodPrescription
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponentFoodPrescription(forecastComponentFoodPrescription)
    End Function

    ''' <summary>
    ''' List variant of the save above; it returns no result.
    ''' </summary>
    Public Sub SaveorUpdateForecastComponentFoodPrescriptionList(forecastcomponentFoodPrescriptions As List(Of ForecastComponentFoodPrescription)) Implements IFinanceDataService.SaveorUpdateForecastComponentFoodPrescriptionList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.SaveorUpdateForecastComponentFoodPrescriptionList(forecastcomponentFoodPrescriptions)
    End Sub

    ''' <summary>
    ''' Saves one detail and returns an Integer.
    ''' </summary>
    Public Function SaveorUpdateForecastComponentFoodPrescriptiondetail(detail As ForecastComponentFoodPrescriptionDetail) As Integer Implements IFinanceDataService.SaveorUpdateForecastComponentFoodPrescriptiondetail
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponentFoodPrescriptiondetail(detail)
    End Function

    ''' <summary>
    ''' List variant of the detail save; it returns no result.
    ''' </summary>
    Public Sub SaveForecastComponentFoodPrescriptionDetailList(details As List(Of ForecastComponentFoodPrescriptionDetail)) Implements IFinanceDataService.SaveForecastComponentFoodPrescriptionDetailList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.SaveForecastComponentFoodPrescriptionDetailList(details)
    End Sub

    ''' <summary>
    ''' StartDate and EndDate may be Nothing and are forwarded as such.
    ''' </summary>
    Public Function SearchPotentialEligibleData(PotentialEligibleTypeID As Integer, StartDate As Date?, EndDate As Date?) As List(Of PotentialEligible) Implements IFinanceDataService.SearchPotentialEligibleData
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SearchPotentialEligibleData(PotentialEligibleTypeID, StartDate, EndDate)
    End Function

    Public Function DeletePotentialEligibleData(PotentialEligibleID As Integer) As Boolean Implements IFinanceDataService.DeletePotentialEligibleData
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' Returns the service's Boolean unchanged.
        Return m_Svc.DeletePotentialEligibleData(PotentialEligibleID)

    End Function

    ''' <summary>
    ''' Every food basket component, copied into a new List.
    ''' </summary>
    Public Function GetAllFoodBasketForecastComponents() As System.Collections.Generic.IList(Of ForecastComponentFoodBasket) Implements IFinanceDataService.GetAllFoodBasketForecastComponents
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' ToList throws if the service returns Nothing; callers get a new List.
        Return m_Svc.GetAllFoodBasketForecastComponents().ToList()
    End Function

    ''' <summary>
    ''' Monitoring rows for the state agency and fiscal year.
    ''' </summary>
    Public Function GetCaseloadMonitoringByStateAgency(stateAgencyID As Integer, fiscalYearID As Integer) As List(Of CaseloadMonitorData) Implements IFinanceDataService.GetCaseloadMonitoringByStateAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseloadMonitoringByStateAgency(stateAgencyID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Local-agency counterpart of the state-level monitoring call.
    ''' </summary>
    Public Function GetCaseloadMonitoringByLocalAgency(localAgencyID As Integer, fiscalYearID As Integer) As List(Of CaseloadMonitorData) Implements IFinanceDataService.GetCaseloadMonitoringByLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseloadMonitoringByLocalAgency(localAgencyID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Clinic-level counterpart of the monitoring calls.
    ''' </summary>
    Public Function GetCaseloadMonitoringByClinic(clinicID As Integer, fiscalYearID As Integer) As List(Of CaseloadMonitorData) Implements IFinanceDataService.GetCaseloadMonitoringByClinic
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseloadMonitoringByClinic(clinicID, fiscalYearID)
    End Function

    ''' <summary>
    ''' Returns the details for one prescription ID.
    ''' </summary>
    Public Function GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID(forecastComponentFoodPrescriptionID As Integer) As List(Of ForecastComponentFoodPrescriptionDetail) Implements IFinanceDataService.GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentFoodPrescriptionDetailsByForecastComponentFoodPrescriptionID(forecastComponentFoodPrescriptionID)
    End Function

    ''' <summary>
    ''' Takes a basket ID and a state agency ID, in that order.
    ''' </summary>
    Public Function GetForecastComponentFoodPrescriptionsByFoodBasketID(forecastComponentFoodBasketId As Integer, stateAgencyID As Integer) As List(Of ForecastComponentFoodPrescription) Implements IFinanceDataService.GetForecastComponentFoodPrescriptionsByFoodBasketID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentFoodPrescriptionsByFoodBasketID(forecastComponentFoodBasketId, stateAgencyID)
    End Function

    ''' <summary>
    ''' Returns the prescriptions the service treats as defaults for the state agency.
    ''' </summary>
    Public Function GetForecastComponentFoodPrescriptionDefault(stateAgencyID As Integer) As List(Of ForecastComponentFoodPrescription) Implements IFinanceDataService.GetForecastComponentFoodPrescriptionDefault
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentFoodPrescriptionDefault(stateAgencyID)
    End Function

    ''' <summary>
    ''' deletedDetailIDs travels with the PotentialEligible in the same request.
    ''' </summary>
    Public Function SaveOrUpdatePotentialEligible(PotentialEligible As PotentialEligible, deletedDetailIDs As List(Of Integer)) As Integer Implements IFinanceDataService.SaveOrUpdatePotentialEligible
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' deletedDetailIDs is serialized as a copy with the PotentialEligible; the Integer reply
        ' is returned.
        Return m_Svc.SaveOrUpdatePotentialEligible(PotentialEligible, deletedDetailIDs)
    End Function

    ''' <summary>
    ''' YearTypeID is a plain Integer and reaches the service without validation.
    ''' </summary>
    Public Function GetFiscalYearByParticipationMonth(ParticipationMonthID As Integer, YearTypeID As Integer) As FiscalYear Implements IFinanceDataService.GetFiscalYearByParticipationMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFiscalYearByParticipationMonth(ParticipationMonthID, YearTypeID)
    End Function

    ''' <summary>
    ''' Returns one food basket by ID.
    ''' </summary>
    Public Function GetForecastComponentFoodBasketbyID(forecastComponentFoodBasketId As Integer) As ForecastComponentFoodBasket Implements IFinanceDataService.GetForecastComponentFoodBasketbyID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentFoodBasketbyID(forecastComponentFoodBasketId)
    End Function

    ''' <summary>
    ''' Returns the saved change as a new object.
    ''' </summary>
    Public Function SaveorUpdateForecastComponentRebateContractChange(forecastComponentRebateContractChange As ForecastComponentRebateContractChange) As ForecastComponentRebateContractChange Implements IFinanceDataService.SaveorUpdateForecastComponentRebateContractChange
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponentRebateContractChange(forecastComponentRebateContractChange)
    End Function

    ''' <summary>
    ''' Deletes by ID and returns the service's Boolean.
    ''' </summary>
    Public Function DeleteForecastComponentRebateContractchangebyId(id As Integer) As Boolean Implements IFinanceDataService.DeleteForecastComponentRebateContractchangebyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteForecastComponentRebateContractchangebyId(id)
    End Function

    ''' <summary>
    ''' Three IDs are forwarded in order; the Decimal comes back as is.
    ''' </summary>
    Public Function CalculateForecastComponentRebateAdjustment(forecastComponentRebateContractChangeID As Integer, participationMonthID As Integer, basedOnParticipationMonthID As Integer) As Decimal Implements IFinanceDataService.CalculateForecastComponentRebateAdjustment
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateForecastComponentRebateAdjustment(forecastComponentRebateContractChangeID, participationMonthID, basedOnParticipationMonthID)
    End Function

    ''' <summary>
    ''' ForecastComponentID and ParticipationGrowthDetailIDs are ByRef. Any values the proxy call
    ''' assigns to them replace the caller's variables, in addition to the Integer returned.
    ''' </summary>
    Public Function AddOrUpdateForecastComponentParticipationGrowth(Component As ForecastComponentParticipationGrowth, ByRef ForecastComponentID As Integer, ByRef ParticipationGrowthDetailIDs As List(Of Integer)) As Integer Implements IFinanceDataService.AddOrUpdateForecastComponentParticipationGrowth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.AddOrUpdateForecastComponentParticipationGrowth(Component, ForecastComponentID, ParticipationGrowthDetailIDs)
    End Function

    ''' <summary>
    ''' Takes a ParticipationMonth object rather than an ID, and returns a List(Of Decimal) whose
    ''' order the service sets.
    ''' </summary>
    Public Function GetGrantAmountforFoodandNSA(ParticipationMonth As ParticipationMonth, StateAgencyID As Integer) As List(Of Decimal) Implements IFinanceDataService.GetGrantAmountforFoodandNSA
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetGrantAmountforFoodandNSA(ParticipationMonth, StateAgencyID)
    End Function

    ''' <summary>
    ''' Returns a Decimal for the state agency and fiscal year ID.
    ''' </summary>
    Public Function GetCurrentFoodGrantAmount(stateAgencyID As Integer, fedearalFiscalYearID As Integer) As Decimal Implements IFinanceDataService.GetCurrentFoodGrantAmount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCurrentFoodGrantAmount(stateAgencyID, fedearalFiscalYearID)
    End Function

    ''' <summary>
    ''' Counterpart of GetCurrentFoodGrantAmount, with the same arguments.
    ''' </summary>
    Public Function GetCurrentNsaGrantAmount(stateAgencyID As Integer, fedearalFiscalYearID As Integer) As Decimal Implements IFinanceDataService.GetCurrentNsaGrantAmount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCurrentNsaGrantAmount(stateAgencyID, fedearalFiscalYearID)
    End Function

    ''' <summary>
    ''' Returns an Integer count for one PotentialEligible.
    ''' </summary>
    Public Function GetPotentialEligibleDetailCount(PotentialEligibleID As Integer) As Integer Implements IFinanceDataService.GetPotentialEligibleDetailCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetPotentialEligibleDetailCount(PotentialEligibleID)
    End Function

    ''' <summary>
    ''' Takes no arguments and is called without parentheses.
    ''' </summary>
    Public Function GetEstimatedOverallInflationRate() As Decimal Implements IFinanceDataService.GetEstimatedOverallInflationRate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetEstimatedOverallInflationRate
    End Function

    ''' <summary>
    ''' overallInflationRate may be Nothing; it and the category-rate dictionary are forwarded
    ''' unchanged. A Dictionary can hold each category key only once.
    ''' </summary>
    Public Function GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates(participationMonthId As Integer, overallInflationRate As Decimal?, foodCategoryInflationRates As Dictionary(Of Integer, Decimal)) As Decimal Implements IFinanceDataService.GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAllFoodClassificationsAveragePricesByVariousFoodCategoryInflationRates(participationMonthId, overallInflationRate, foodCategoryInflationRates)
    End Function

    ''' <summary>
    ''' Dictionary(Of Integer, Decimal), with one value per key.
    ''' </summary>
    Public Function CalculateFoodCategoryUsage(ForParticipationMonthID As Integer) As Dictionary(Of Integer, Decimal) Implements IFinanceDataService.CalculateFoodCategoryUsage
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CalculateFoodCategoryUsage(ForParticipationMonthID)
    End Function

    ''' <summary>
    ''' Three objects are serialized into the request; the service computes the Decimal rate.
    ''' </summary>
    Public Function GetFoodCostInflationRateWithCategoryInflations(currentParticipationMonth As ParticipationMonth, startParticiaptionMonth As ParticipationMonth, foodCostInflationForecastComponent As ForecastComponentFoodCostInflation) As Decimal Implements IFinanceDataService.GetFoodCostInflationRateWithCategoryInflations
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFoodCostInflationRateWithCategoryInflations(currentParticipationMonth, startParticiaptionMonth, foodCostInflationForecastComponent)
    End Function
    ''' <summary>
    ''' Returns one billing file by ID.
    ''' </summary>
    Public Function GetMedicaidBillingFileByID(medicaidBillingFileID As Integer) As MedicaidBillingFile Implements IFinanceDataService.GetMedicaidBillingFileByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingFileByID(medicaidBillingFileID)
    End Function

    ''' <summary>
    ''' Both dates are required; their order is not checked.
    ''' </summary>
    Public Function GetMedicaidBillingFilesInDateRange(startDate As Date, endDate As Date) As List(Of MedicaidBillingFile) Implements IFinanceDataService.GetMedicaidBillingFilesInDateRange
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingFilesInDateRange(startDate, endDate)
    End Function

    ''' <summary>
    ''' The filter object is serialized into the request.
    ''' </summary>
    Public Function GetMedicaidBillingFilesFiltered(filter As MedicaidBillingFileFilter) As List(Of MedicaidBillingFile) Implements IFinanceDataService.GetMedicaidBillingFilesFiltered
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingFilesFiltered(filter)
    End Function

    ''' <summary>
    ''' A Dictionary keyed by Integer, each key paired with one Date.
    ''' </summary>
    Public Function GetMedicaidBillingFileDates() As Dictionary(Of Integer, Date) Implements IFinanceDataService.GetMedicaidBillingFileDates
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingFileDates()
    End Function

    ''' <summary>
    ''' Returns one billing detail by ID.
    ''' </summary>
    Public Function GetMedicaidBillingDetailByID(medicaidBillingDetailID As Integer) As MedicaidBillingDetail Implements IFinanceDataService.GetMedicaidBillingDetailByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingDetailByID(medicaidBillingDetailID)
    End Function

    ''' <summary>
    ''' Takes no arguments; the proxy's List is returned.
    ''' </summary>
    Public Function GetMedicaidBillingDetailsUnresolved() As List(Of MedicaidBillingDetail) Implements IFinanceDataService.GetMedicaidBillingDetailsUnresolved
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingDetailsUnresolved()
    End Function

    ''' <summary>
    ''' Returns the details for one file ID.
    ''' </summary>
    Public Function GetMedicaidBillingDetailsByFileID(medicaidBillingFileID As Integer) As List(Of MedicaidBillingDetail) Implements IFinanceDataService.GetMedicaidBillingDetailsByFileID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingDetailsByFileID(medicaidBillingFileID)
    End Function

    ''' <summary>
    ''' The status enum value is forwarded unchanged.
    ''' </summary>
    Public Function GetMedicaidBillingDetailsByStatus(status As Lookup.MedicaidBillingDetailStatus.Status) As List(Of MedicaidBillingDetail) Implements IFinanceDataService.GetMedicaidBillingDetailsByStatus
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingDetailsByStatus(status)
    End Function

    ''' <summary>
    ''' billingFileID, individualID and responseCode may each be Nothing and are forwarded as
    ''' Nothing; statuses is sent as the caller's list.
    ''' </summary>
    Public Function GetMedicaidBillingDetailsByFilter(statuses As List(Of Lookup.MedicaidBillingDetailStatus.Status), billingFileID As Integer?, individualID As Integer?, responseCode As Integer?) As List(Of MedicaidBillingDetail) Implements IFinanceDataService.GetMedicaidBillingDetailsByFilter
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingDetailsByFilter(statuses, billingFileID, individualID, responseCode)
    End Function

    ''' <summary>
    ''' Pairs with GetMedicaidBillingDetailsPage; both take the same filter type.
    ''' </summary>
    Public Function GetMedicaidBillingDetailsRecordCount(filter As MedicaidBillingDetailFilter) As Integer Implements IFinanceDataService.GetMedicaidBillingDetailsRecordCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingDetailsRecordCount(filter)
    End Function

    ''' <summary>
    ''' startRecord and recordCount are forwarded without range checks, so negative or oversized
    ''' values reach the service as given. The record count for the same filter comes from
    ''' GetMedicaidBillingDetailsRecordCount.
    ''' </summary>
    Public Function GetMedicaidBillingDetailsPage(startRecord As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As MedicaidBillingDetailFilter) As List(Of MedicaidBillingDetail) Implements IFinanceDataService.GetMedicaidBillingDetailsPage
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingDetailsPage(startRecord, recordCount, sortFields, filter)
    End Function

    ''' <summary>
    ''' pageSize and recordCount are forwarded without checks; the result is keyed by Integer, so
    ''' each key appears once.
    ''' </summary>
    Public Function GetMedicaidBillingDetailsPreview(pageSize As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As MedicaidBillingDetailFilter) As Dictionary(Of Integer, String) Implements IFinanceDataService.GetMedicaidBillingDetailsPreview
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBillingDetailsPreview(pageSize, recordCount, sortFields, filter)
    End Function

    ''' <summary>
    ''' The dictionary maps a billing detail ID to its new status, so each detail can receive only
    ''' one status per call; duplicates cannot be expressed.
    ''' </summary>
    Public Sub SaveMedicadBillingDetailStatuses(updatedStatuses As Dictionary(Of Integer, Lookup.MedicaidBillingDetailStatus.Status)) Implements IFinanceDataService.SaveMedicadBillingDetailStatuses
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.SaveMedicadBillingDetailStatuses(updatedStatuses)
    End Sub

    ''' <summary>
    ''' Returns an Integer for the saved file.
    ''' </summary>
    Public Function SaveMedicaidBillingFile(file As MedicaidBillingFile) As Integer Implements IFinanceDataService.SaveMedicaidBillingFile
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveMedicaidBillingFile(file)
    End Function

    ''' <summary>
    ''' Sends every detail in one request, so very large lists are bounded by the binding's
    ''' message-size limits.
    ''' </summary>
    Public Sub SaveMedicaidBillingDetails(details As List(Of MedicaidBillingDetail)) Implements IFinanceDataService.SaveMedicaidBillingDetails
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.SaveMedicaidBillingDetails(details)
    End Sub

    ''' <summary>
    ''' Decimal paid amount for the agency and month.
    ''' </summary>
    Public Function GetMedicaidPaidAmount(stateAgencyID As Integer, participationMonthID As Integer) As Decimal Implements IFinanceDataService.GetMedicaidPaidAmount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidPaidAmount(stateAgencyID, participationMonthID)
    End Function

    ''' <summary>
    ''' Billed counterpart of GetMedicaidPaidAmount.
    ''' </summary>
    Public Function GetMedicaidBilledAmount(stateAgencyID As Integer, participationMonthID As Integer) As Decimal Implements IFinanceDataService.GetMedicaidBilledAmount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMedicaidBilledAmount(stateAgencyID, participationMonthID)
    End Function

    ''' <summary>
    ''' Takes a FiscalYear object and returns a Decimal.
    ''' </summary>
    Public Function GetNSAForwardSpendAmountByFY(fiscalyear As FiscalYear) As Decimal Implements IFinanceDataService.GetNSAForwardSpendAmountByFY
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetNSAForwardSpendAmountByFY(fiscalyear)
    End Function


    ''' <summary>
    ''' Dictionary keyed by String; each key appears once.
    ''' </summary>
    Public Function GetFoodandNSABackSpendAmountByFY(fiscalyear As FiscalYear) As Dictionary(Of String, Decimal) Implements IFinanceDataService.GetFoodandNSABackSpendAmountByFY
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFoodandNSABackSpendAmountByFY(fiscalyear)
    End Function
    ''' <summary>
    ''' Three IDs are forwarded in order; a Decimal comes back.
    ''' </summary>
    Public Function GetForecastComponentFoodBasketInflatedCostbyParticipationMonthId(stateAgencyID As Integer, forecastComponentFoodBasketId As Integer, participationMonthId As Integer) As Decimal Implements IFinanceDataService.GetForecastComponentFoodBasketInflatedCostbyParticipationMonthId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForecastComponentFoodBasketInflatedCostbyParticipationMonthId(stateAgencyID, forecastComponentFoodBasketId, participationMonthId)
    End Function
    ''' <summary>
    ''' Returns full Algorithm objects, while GetAlgorithmNamesByDomainID returns a Dictionary(Of
    ''' Integer, String) for the same kind of argument.
    ''' </summary>
    Public Function GetAlgorithmsByAlgorithmDomainID(domainID As Integer) As List(Of Algorithm) Implements IFinanceDataService.GetAlgorithmsByAlgorithmDomainID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetAlgorithmsByAlgorithmDomainID(domainID)
    End Function

    ''' <summary>
    ''' Deletes by ID and returns the service's Boolean.
    ''' </summary>
    Public Function DeleteForecastComponentWaitListbyId(forecastComponentWaitListId As Integer) As Boolean Implements IFinanceDataService.DeleteForecastComponentWaitListbyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteForecastComponentWaitListbyId(forecastComponentWaitListId)
    End Function

    ''' <summary>
    ''' Four filters are forwarded; the transaction list returns without a copy.
    ''' </summary>
    Public Function GetExpenditureDetailsByLevelinfoes(stateAgencyID As Integer, fundID As Integer, startDate As Date, endDate As Date) As List(Of StateAccountingTransaction) Implements IFinanceDataService.GetExpenditureDetailsByLevelinfoes
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetExpenditureDetailsByLevelinfoes(stateAgencyID, fundID, startDate, endDate)
    End Function

    ''' <summary>
    ''' Three IDs go out in order; the Boolean reply is returned.
    ''' </summary>
    Public Function ReOpenMonthForAllClinics(ParticipationMonthID As Integer, StateAgencyID As Integer, AppUserID As Integer) As Boolean Implements IFinanceDataService.ReOpenMonthForAllClinics
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.ReOpenMonthForAllClinics(ParticipationMonthID, StateAgencyID, AppUserID)
    End Function

    ''' <summary>
    ''' Deletes by ID and returns the service's Boolean.
    ''' </summary>
    Public Function DeleteLevelInfobyId(levelInfoId As Integer) As Boolean Implements IFinanceDataService.DeleteLevelInfobyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.DeleteLevelInfobyId(levelInfoId)
    End Function

    ''' <summary>
    ''' Returns a Boolean for the fiscal year ID and state agency ID.
    ''' </summary>
    Public Function IsFiscalYearClosed(FiscalyearID As Integer, StateAgencyID As Integer) As Boolean Implements IFinanceDataService.IsFiscalYearClosed
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.IsFiscalYearClosed(FiscalyearID, StateAgencyID)
    End Function

    ''' <summary>
    ''' Returns an Integer for the saved wait-list entry.
    ''' </summary>
    Public Function SaveorUpdateForecastComponentWaitList(forecastComponentWaitlist As ForecastComponentWaitList) As Integer Implements IFinanceDataService.SaveorUpdateForecastComponentWaitList
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveorUpdateForecastComponentWaitList(forecastComponentWaitlist)
    End Function


    ''' <summary>
    ''' Returns an Integer for the saved adjustment.
    ''' </summary>
    Public Function SaveOrUpdateStateAgencyInvoiceAdjustment(StateAgencyInvoiceAdjustment As StateAgencyInvoiceAdjustment) As Integer Implements IFinanceDataService.SaveOrUpdateStateAgencyInvoiceAdjustment
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateStateAgencyInvoiceAdjustment(StateAgencyInvoiceAdjustment)
    End Function

    ''' <summary>
    ''' Decimal total for one invoice ID.
    ''' </summary>
    Public Function GetStateAgencyInvoiceAdjustmentTotal(StateAgencyInvoiceID As Integer) As Decimal Implements IFinanceDataService.GetStateAgencyInvoiceAdjustmentTotal
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAgencyInvoiceAdjustmentTotal(StateAgencyInvoiceID)
    End Function

    ''' <summary>
    ''' A Sub; only an exception reports failure.
    ''' </summary>
    Public Sub SaveYearEndConversionScannedFileInformation(ScannedDocument As YearEndConversionToScannedDocument) Implements IFinanceDataService.SaveYearEndConversionScannedFileInformation
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.SaveYearEndConversionScannedFileInformation(ScannedDocument)
    End Sub

    ''' <summary>
    ''' Returns one year-end conversion by ID.
    ''' </summary>
    Public Function GetStateAccountingYearEndConversionByID(ID As Integer) As StateAccountingYearEndConversion Implements IFinanceDataService.GetStateAccountingYearEndConversionByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingYearEndConversionByID(ID)
    End Function

    ''' <summary>
    ''' A Sub; only an exception reports failure.
    ''' </summary>
    Public Sub SaveFundConversionScannedFileInformation(ScannedDocument As FundConversionToScannedDocument) Implements IFinanceDataService.SaveFundConversionScannedFileInformation
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.SaveFundConversionScannedFileInformation(ScannedDocument)
    End Sub

    ''' <summary>
    ''' Returns one FundConversion by ID.
    ''' </summary>
    Public Function GetFundConversionByID(ID As Integer) As FundConversion Implements IFinanceDataService.GetFundConversionByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundConversionByID(ID)
    End Function

    ''' <summary>
    ''' Returns a list of year-end conversions for the fiscal year.
    ''' </summary>
    Public Function GetForwardSpendByFiscalYearID(fiscalYearID As Integer) As List(Of StateAccountingYearEndConversion) Implements IFinanceDataService.GetForwardSpendByFiscalYearID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetForwardSpendByFiscalYearID(fiscalYearID)
    End Function

    ''' <summary>
    ''' Integer ID lookup, unlike GetStateAccountingTransactionByTransactionID, which takes a
    ''' String.
    ''' </summary>
    Public Function GetStateAccountingTransactionByID(ID As Integer) As StateAccountingTransaction Implements IFinanceDataService.GetStateAccountingTransactionByID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetStateAccountingTransactionByID(ID)
    End Function

    ''' <summary>
    ''' A Sub; the conversion is sent as a copy.
    ''' </summary>
    Public Sub UpdateStateAccYearEndConversion(yearEndConversion As StateAccountingYearEndConversion) Implements IFinanceDataService.UpdateStateAccYearEndConversion
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.UpdateStateAccYearEndConversion(yearEndConversion)
    End Sub

    ''' <summary>
    ''' Four values are forwarded in order; one result object comes back.
    ''' </summary>
    Public Function GetEBCICalculationResult(StartDate As Date, EndDate As Date, StateAgencyID As Integer, ParticipationMonthID As Integer) As EBCICalculationResult Implements IFinanceDataService.GetEBCICalculationResult
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetEBCICalculationResult(StartDate, EndDate, StateAgencyID, ParticipationMonthID)
    End Function

    ''' <summary>
    ''' Same arguments and result type as GetEBCICalculationResult.
    ''' </summary>
    Public Function GetEBTEBCICalculationResult(StartDate As Date, EndDate As Date, StateAgencyID As Integer, ParticipationMonthID As Integer) As EBCICalculationResult Implements IFinanceDataService.GetEBTEBCICalculationResult
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetEBTEBCICalculationResult(StartDate, EndDate, StateAgencyID, ParticipationMonthID)
    End Function


    ''' <summary>
    ''' Returns the details for one PotentialEligible.
    ''' </summary>
    Public Function GetPotentialEligibleDetails(PotentialEligibleID As Integer) As System.Collections.Generic.List(Of PotentialEligibleDetail) Implements IFinanceDataService.GetPotentialEligibleDetails
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetPotentialEligibleDetails(PotentialEligibleID)
    End Function

    ''' <summary>
    ''' All details go out in one request; the returned IDs come back as the service produces them.
    ''' </summary>
    Public Function SavePotentialEligibleDetails(details As System.Collections.Generic.List(Of PotentialEligibleDetail)) As System.Collections.Generic.List(Of Integer) Implements IFinanceDataService.SavePotentialEligibleDetails
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SavePotentialEligibleDetails(details)
    End Function

    ''' <summary>
    ''' Pairs with GetPotentialEligibleDetailsPage through the same filter type.
    ''' </summary>
    Public Function GetPotentialEligibleDetailsRecordCount(filter As PotentialEligibleDetailFilter) As Integer Implements IFinanceDataService.GetPotentialEligibleDetailsRecordCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetPotentialEligibleDetailsRecordCount(filter)
    End Function

    ''' <summary>
    ''' startRecord and recordCount reach the service unchecked; the total for the same filter comes
    ''' from GetPotentialEligibleDetailsRecordCount.
    ''' </summary>
    Public Function GetPotentialEligibleDetailsPage(startRecord As Integer, recordCount As Integer, sortFields As System.Collections.Generic.List(Of SortDescription), filter As PotentialEligibleDetailFilter) As System.Collections.Generic.List(Of PotentialEligibleDetail) Implements IFinanceDataService.GetPotentialEligibleDetailsPage
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetPotentialEligibleDetailsPage(startRecord, recordCount, sortFields, filter)
    End Function

    ''' <summary>
    ''' Takes no arguments; the proxy's List is returned.
    ''' </summary>
    Public Function GetFundYearsEndClose() As List(Of FundYearEndClose) Implements IFinanceDataService.GetFundYearsEndClose
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundYearsEndClose()
    End Function

    ''' <summary>
    ''' Returns a Decimal for the agency and fiscal year.
    ''' </summary>
    Public Function GetVendorCollections(stateagencyID As Integer, fiscalyearID As Integer) As Decimal Implements IFinanceDataService.GetVendorCollections
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetVendorCollections(stateagencyID, fiscalyearID)
    End Function

    ''' <summary>
    ''' Returns the funds for one fiscal year, without a copy.
    ''' </summary>
    Public Function GetFundsAvailableForFiscalYear(FiscalYearID As Integer) As List(Of Fund) Implements IFinanceDataService.GetFundsAvailableForFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFundsAvailableForFiscalYear(FiscalYearID)
    End Function

    ''' <summary>
    ''' Takes the dates first and the state agency last.
    ''' </summary>
    Public Function GetYearEndClosesInRangeByStateAgency(StartDate As Date, EndDate As Date, StateAgencyID As Integer) As List(Of YearEndClose) Implements IFinanceDataService.GetYearEndClosesInRangeByStateAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetYearEndClosesInRangeByStateAgency(StartDate, EndDate, StateAgencyID)
    End Function

    ''' <summary>
    ''' Returns one YearEndClose for the fiscal year.
    ''' </summary>
    Public Function GetYearEndCloseByFiscalYear(FiscalYearID As Integer) As YearEndClose Implements IFinanceDataService.GetYearEndCloseByFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetYearEndCloseByFiscalYear(FiscalYearID)
    End Function

    ''' <summary>
    ''' Returns the fund year-end closes for one fund ID.
    ''' </summary>
    Public Function GetFundYearsEndCloseByFundID(FundID As Integer) As List(Of FundYearEndClose) Implements IFinanceDataService.GetFundYearsEndCloseByFundID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFundYearsEndCloseByFundID(FundID)
    End Function

    ''' <summary>
    ''' Returns an Integer for the saved entry.
    ''' </summary>
    Public Function SaveOrUpdateFundYearEndClose(FundYear As FundYearEndClose) As Integer Implements IFinanceDataService.SaveOrUpdateFundYearEndClose
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateFundYearEndClose(FundYear)
    End Function

    ''' <summary>
    ''' A DataSet is serialized in full into the reply, so its size counts against the binding's
    ''' message limits.
    ''' </summary>
    Public Function GenerateReport(stateagencyID As Integer, ParticipationMonth As ParticipationMonth) As System.Data.DataSet Implements IFinanceDataService.GenerateReport
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GenerateReport(stateagencyID, ParticipationMonth)
    End Function

    ''' <summary>
    ''' All three lists, including the nested lists, go out in a single request.
    ''' </summary>
    Public Function Upload798Report(MonthEndCloseList As List(Of MonthEndClose), MonthEndCloseClinicList As List(Of List(Of MonthEndCloseClinic)), MonthlyTotalWICCategoryList As List(Of List(Of MonthlyTotalWICCategory))) As Boolean Implements IFinanceDataService.Upload798Report
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.Upload798Report(MonthEndCloseList, MonthEndCloseClinicList, MonthlyTotalWICCategoryList)
    End Function

    ''' <summary>
    ''' EffectiveDate comes first, before ClinicID.
    ''' </summary>
    Public Function GetCaseLoadByClinicID(EffectiveDate As Date, ClinicID As Integer) As Integer Implements IFinanceDataService.GetCaseLoadByClinicID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseLoadByClinicID(EffectiveDate, ClinicID)
    End Function

    ''' <summary>
    ''' Returns the purchase details for one invoice ID.
    ''' </summary>
    Public Function GetRebateInvoicePurchaseDetailsThatIsAlreadySaved(RebateInvoiceID As Integer) As System.Collections.Generic.List(Of RebateInvoicePurchaseDetail) Implements IFinanceDataService.GetRebateInvoicePurchaseDetailsThatIsAlreadySaved
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetRebateInvoicePurchaseDetailsThatIsAlreadySaved(RebateInvoiceID)
    End Function

    ''' <summary>
    ''' LastInvoiceDate may be Nothing and is forwarded unchanged; redemptiondate is required.
    ''' </summary>
    Public Function GetRebateInvoicePurchaseDetail(LastInvoiceDate As Date?, redemptiondate As Date, FormulaSupplierID As Integer, IsEBTEnabled As Boolean, ContractId As String) As System.Collections.Generic.List(Of RebateInvoicePurchaseDetail) Implements IFinanceDataService.GetRebateInvoicePurchaseDetail
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetRebateInvoicePurchaseDetail(LastInvoiceDate, redemptiondate, FormulaSupplierID, IsEBTEnabled, ContractId)
    End Function

    ''' <summary>
    ''' yearTypeId is a plain Integer and reaches the service without validation.
    ''' </summary>
    Public Function GetLastFiscalYear(yearTypeId As Integer) As FiscalYear Implements IFinanceDataService.GetLastFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLastFiscalYear(yearTypeId)

    End Function

    ''' <summary>
    ''' FormulaSupplierID may be Nothing and reaches the service unchanged.
    ''' </summary>
    Public Function GenerateAndUploadRebateFile(State As String, StartDate As Date, EndDate As Date, FormulaSupplierID As Integer?) As Boolean Implements IFinanceDataService.GenerateAndUploadRebateFile
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GenerateAndUploadRebateFile(State, StartDate, EndDate, FormulaSupplierID)
    End Function
    ''' <summary>
    ''' remaining, nextFilePiece and errorMessage are ByRef and receive whatever the proxy call
    ''' assigns to them. remaining is typed Object, so callers must check its runtime type before
    ''' using it.
    ''' </summary>
    Public Function GenerateRebateInvoiceDetailFile(LastInvoiceDate As Date?, LastRedemptionDate As Date, IsEBT As Boolean, FormulaSupplierID As Integer, ContractId As String, RebateInvoiceID As Integer, ByRef remaining As Object, ByRef nextFilePiece As String, ByRef errorMessage As String, Optional IsBatchProcess As Boolean = True) As Boolean Implements IFinanceDataService.GenerateRebateInvoiceDetailFile
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' LastInvoiceDate may be Nothing and is forwarded that way. The proxy's Boolean is
        ' returned along with the three ByRef outputs.
        Return m_Svc.GenerateRebateInvoiceDetailFile(LastInvoiceDate, LastRedemptionDate, IsEBT, FormulaSupplierID, ContractId, RebateInvoiceID, remaining, nextFilePiece, errorMessage)
    End Function
    ''' <summary>
    ''' Parameterless batch call; it blocks until the service replies or the binding's send timeout
    ''' elapses.
    ''' </summary>
    Public Function GenerateandUpdateGADLOCData() As Boolean Implements IFinanceDataService.GenerateandUpdateGADLOCData
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GenerateandUpdateGADLOCData()
    End Function

    ''' <summary>
    ''' Participation month IDs bound the range here, where GetMonthEndClosesInRange takes dates.
    ''' </summary>
    Public Function GetMonthEndClosesInRangeByParticipationMonth(StateAgencyID As Integer, StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As List(Of MonthEndClose) Implements IFinanceDataService.GetMonthEndClosesInRangeByParticipationMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMonthEndClosesInRangeByParticipationMonth(StateAgencyID, StartParticipationMonthID, EndParticipationMonthID)
    End Function

    ''' <summary>
    ''' Clinic-level counterpart, taking a clinic ID.
    ''' </summary>
    Public Function GetMonthEndCloseClinicListInRangeByParticipationMonth(ClinicID As Integer, StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As List(Of MonthEndCloseClinic) Implements IFinanceDataService.GetMonthEndCloseClinicListInRangeByParticipationMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMonthEndCloseClinicListInRangeByParticipationMonth(ClinicID, StartParticipationMonthID, EndParticipationMonthID)
    End Function

    ''' <summary>
    ''' Both IDs are nullable and forwarded as given; the wrapper does not require either to be set.
    ''' </summary>
    Public Function CheckforClinicorLocalAgencyThresholdOverflow(clinicId As Integer?, localagencyId As Integer?) As Boolean Implements IFinanceDataService.CheckforClinicorLocalAgencyThresholdOverflow
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.CheckforClinicorLocalAgencyThresholdOverflow(clinicId, localagencyId)
    End Function

    ''' <summary>
    ''' startdate is a required Date; one CaseloadClinic reference comes back.
    ''' </summary>
    Public Function GetCaseLoadClinicbyClinicId(clinicId As Integer, startdate As Date) As CaseloadClinic Implements IFinanceDataService.GetCaseLoadClinicbyClinicId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseLoadClinicbyClinicId(clinicId, startdate)
    End Function

    ''' <summary>
    ''' Local-agency counterpart of GetCaseLoadClinicbyClinicId.
    ''' </summary>
    Public Function GetCaseLoadLocalagencybyLocalAgencyId(localagencyId As Integer, startdate As Date) As CaseloadLocalAgency Implements IFinanceDataService.GetCaseLoadLocalagencybyLocalAgencyId
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCaseLoadLocalagencybyLocalAgencyId(localagencyId, startdate)
    End Function


    ''' <summary>
    ''' stateAgencyID comes first here.
    ''' </summary>
    Public Function GetMonthEndCloseByParticipationMonth(stateAgencyID As Integer, participationMonthID As Integer) As Model.MonthEndClose Implements IFinanceDataService.GetMonthEndCloseByParticipationMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetMonthEndCloseByParticipationMonth(stateAgencyID, participationMonthID)
    End Function

    ''' <summary>
    ''' Decimal total; three values are forwarded in order.
    ''' </summary>
    Public Function PreviousClosedMonthsTotalInvoiceAmount(stateagencyid As Integer, LastRedemptionDate As Date, FormulaSupplierID As Integer) As Decimal Implements IFinanceDataService.PreviousClosedMonthsTotalInvoiceAmount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.PreviousClosedMonthsTotalInvoiceAmount(stateagencyid, LastRedemptionDate, FormulaSupplierID)
    End Function

    ''' <summary>
    ''' Returns all budget versions for the agency, fund and year.
    ''' </summary>
    Public Function GetFundBudgetVersions(stateAgencyID As Integer, fundID As Integer, fiscalYearID As Integer) As List(Of FundBudget) Implements IFinanceDataService.GetFundBudgetVersions
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundBudgetVersions(stateAgencyID, fundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' localAgencyID may be Nothing and is forwarded unchanged; the result is keyed by
    ''' expense/revenue category, one amount per category.
    ''' </summary>
    Public Function GetLatestFundBudgetAmounts(stateAgencyID As Integer, localAgencyID As Integer?, fundID As Integer, fiscalYearID As Integer, asOfDate As Date) As Dictionary(Of Lookup.ExpenseRevenueCategory.Category, Decimal) Implements IFinanceDataService.GetLatestFundBudgetAmounts
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLatestFundBudgetAmounts(stateAgencyID, localAgencyID, fundID, fiscalYearID, asOfDate)
    End Function

    ''' <summary>
    ''' Returns one FundBudget by ID.
    ''' </summary>
    Public Function GetFundBudget(fundBudgetID As Integer) As FundBudget Implements IFinanceDataService.GetFundBudget
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundBudget(fundBudgetID)
    End Function

    ''' <summary>
    ''' Returns an Integer for the saved budget.
    ''' </summary>
    Public Function SaveFundBudget(fundBudget As FundBudget) As Integer Implements IFinanceDataService.SaveFundBudget
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveFundBudget(fundBudget)
    End Function

    ''' <summary>
    ''' Both strings are forwarded unchanged.
    ''' </summary>
    Public Function GetCommunicationTypeByCommunicationTemplateType(communicationTemplateType As String, communicationTypeName As String) As CommunicationTemplate Implements IFinanceDataService.GetCommunicationTypeByCommunicationTemplateType
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetCommunicationTypeByCommunicationTemplateType(communicationTemplateType, communicationTypeName)
    End Function

    ''' <summary>
    ''' Both objects are serialized into the request; the String reply is returned unchanged.
    ''' </summary>
    Public Function FinanceCommunicationMailMerge(CommunicationQueue As CommunicationQueue, CommunicationTemplate As CommunicationTemplate) As String Implements IFinanceDataService.FinanceCommunicationMailMerge
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.FinanceCommunicationMailMerge(CommunicationQueue, CommunicationTemplate)
    End Function

    ''' <summary>
    ''' Pairs with GetSanctionPage through the same filter type.
    ''' </summary>
    Public Function GetSanctionRecordCount(filter As SanctionFilter) As Integer Implements IFinanceDataService.GetSanctionRecordCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetSanctionRecordCount(filter)
    End Function

    ''' <summary>
    ''' startRecord and recordCount reach the service unchecked; GetSanctionRecordCount gives the
    ''' total for the same filter.
    ''' </summary>
    Public Function GetSanctionPage(startRecord As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As SanctionFilter) As List(Of Sanction) Implements IFinanceDataService.GetSanctionPage
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetSanctionPage(startRecord, recordCount, sortFields, filter)
    End Function

    ''' <summary>
    ''' Pairs with GetSanctionTransactionPage through the same filter type.
    ''' </summary>
    Public Function GetSanctionTransactionRecordCount(filter As SanctionTransactionFilter) As Integer Implements IFinanceDataService.GetSanctionTransactionRecordCount
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetSanctionTransactionRecordCount(filter)
    End Function
    ''' <summary>
    ''' startRecord and recordCount reach the service unchecked; GetSanctionTransactionRecordCount
    ''' gives the total for the same filter.
    ''' </summary>
    Public Function GetSanctionTransactionPage(startRecord As Integer, recordCount As Integer, sortFields As List(Of SortDescription), filter As SanctionTransactionFilter) As List(Of SanctionTransaction) Implements IFinanceDataService.GetSanctionTransactionPage
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetSanctionTransactionPage(startRecord, recordCount, sortFields, filter)
    End Function

    ''' <summary>
    ''' A Sub: the only failure signal is an exception from the call.
    ''' </summary>
    Public Sub SaveSanctionCommentThreadID(sanctionID As Integer, commentThreadID As Integer) Implements IFinanceDataService.SaveSanctionCommentThreadID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.SaveSanctionCommentThreadID(sanctionID, commentThreadID)
    End Sub

    ''' <summary>
    ''' A Sub: linking failures surface only as exceptions.
    ''' </summary>
    Public Sub LinkSanctionPayment(pretransactionID As Integer, transactionID As Integer) Implements IFinanceDataService.LinkSanctionPayment
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.LinkSanctionPayment(pretransactionID, transactionID)
    End Sub

    ''' <summary>
    ''' A Sub: unlinking failures surface only as exceptions.
    ''' </summary>
    Public Sub UnlinkSanctionPayment(transactionID As Integer) Implements IFinanceDataService.UnlinkSanctionPayment
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.UnlinkSanctionPayment(transactionID)
    End Sub

    Public Function SaveSanctionTransaction(transaction As SanctionToPayment) As Integer Implements IFinanceDataService.SaveSanctionTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        ' Returns an Integer for the saved SanctionToPayment.
        Return m_Svc.SaveSanctionTransaction(transaction)
    End Function

    ''' <summary>
    ''' A Sub: a failed delete surfaces only as an exception.
    ''' </summary>
    Public Sub DeleteSanctionTransaction(sanctionToPaymentID As Integer) Implements IFinanceDataService.DeleteSanctionTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        m_Svc.DeleteSanctionTransaction(sanctionToPaymentID)
    End Sub

    ''' <summary>
    ''' All documents go out in one request; the returned IDs come back as the service produces
    ''' them.
    ''' </summary>
    Public Function SaveSanctionScannedDocuments(documents As System.Collections.Generic.List(Of Model.SanctionScannedDocument)) As System.Collections.Generic.List(Of Integer) Implements IFinanceDataService.SaveSanctionScannedDocuments
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveSanctionScannedDocuments(documents)
    End Function

    ''' <summary>
    ''' Returns the scanned documents for one sanction.
    ''' </summary>
    Public Function GetSanctionScannedDocuments(sanctionID As Integer) As System.Collections.Generic.List(Of Model.SanctionScannedDocument) Implements IFinanceDataService.GetSanctionScannedDocuments
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetSanctionScannedDocuments(sanctionID)
    End Function

    ''' <summary>
    ''' sanctionAmount is a Decimal and sanctionDate a Date, both required; caseNumber is forwarded
    ''' without checks.
    ''' </summary>
    Public Function SaveVendorSanction(vendorID As Integer, caseNumber As String, sanctionAmount As Decimal, sanctionDate As Date) As Integer Implements IFinanceDataService.SaveVendorSanction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveVendorSanction(vendorID, caseNumber, sanctionAmount, sanctionDate)
    End Function

    ''' <summary>
    ''' Family counterpart of SaveVendorSanction, with the same argument shape.
    ''' </summary>
    Public Function SaveFamilySanction(FamilyID As Integer, CaseNumber As String, SanctionAmount As Decimal, SanctionDate As Date) As Integer Implements IFinanceDataService.SaveFamilySanction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.SaveFamilySanction(FamilyID, CaseNumber, SanctionAmount, SanctionDate)
    End Function

    ''' <summary>
    ''' One synchronous request; the caller blocks until the service replies or the send timeout is
    ''' reached. The multi-line If performs the same faulted check as the single-line form
    ''' elsewhere.
    ''' </summary>
    Public Function GenerateAndTransmitMedicaidClaims837File() As Boolean Implements IFinanceDataService.GenerateAndTransmitMedicaidClaims837File
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then
            ' Only the rebuild runs inside this block; the call below goes out whether or not the
            ' block ran.
            CreateServiceClient()
        End If
        Return m_Svc.GenerateAndTransmitMedicaidClaims837File()
    End Function

    ''' <summary>
    ''' One synchronous request; a timeout or communication error goes to the caller, and the next
    ''' call rebuilds the client if the channel faulted.
    ''' </summary>
    Public Function RetrieveAndProcessMedicaidAdvice835File() As Boolean Implements IFinanceDataService.RetrieveAndProcessMedicaidAdvice835File
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.RetrieveAndProcessMedicaidAdvice835File()
    End Function

    ''' <summary>
    ''' Takes no arguments and returns a Boolean reply.
    ''' </summary>
    Public Function HasLevelInfoForStatePreviousFiscalYears() As Boolean Implements IFinanceDataService.HasLevelInfoForStatePreviousFiscalYears
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.HasLevelInfoForStatePreviousFiscalYears()
    End Function

    ''' <summary>
    ''' Five values are forwarded in order; the Integer count comes back as is.
    ''' </summary>
    Public Function GetLevelInfoCountByLevelID(SelectedFiscalYearID As Integer, SelectedLevel As LevelEnum, SelectedLevelIDToBeReplaced As Integer, IsExpenses As Boolean, IsRevenues As Boolean) As Integer Implements IFinanceDataService.GetLevelInfoCountByLevelID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetLevelInfoCountByLevelID(SelectedFiscalYearID, SelectedLevel, SelectedLevelIDToBeReplaced, IsExpenses, IsRevenues)
    End Function

    ''' <summary>
    ''' GetLevelInfoCountByLevelID takes the matching arguments, apart from NewLevelID.
    ''' </summary>
    Public Function UpdateLevelInfoWithReplacedCode(SelectedFiscalYearID As Integer, SelectedLevel As LevelEnum, ExistingLevelID As Integer, NewLevelID As Integer, IsExpenses As Boolean, IsRevenues As Boolean) As Boolean Implements IFinanceDataService.UpdateLevelInfoWithReplacedCode
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.UpdateLevelInfoWithReplacedCode(SelectedFiscalYearID, SelectedLevel, ExistingLevelID, NewLevelID, IsExpenses, IsRevenues)
    End Function

    ''' <summary>
    ''' GrantID is forwarded unchanged; the Boolean reply is returned as is.
    ''' </summary>
    Public Function FinishSoftDeletionOfGrant(GrantID As Integer) As Boolean Implements IFinanceDataService.FinishSoftDeletionOfGrant
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.FinishSoftDeletionOfGrant(GrantID)
    End Function


    ''' <summary>
    ''' Returns the grants for the fund and fiscal year, without a copy.
    ''' </summary>
    Public Function GetGrantsByFundIDAndFiscalYear(FundID As Integer, fiscalYearID As Integer) As List(Of Grant) Implements IFinanceDataService.GetGrantsByFundIDAndFiscalYear
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetGrantsByFundIDAndFiscalYear(FundID, fiscalYearID)
    End Function

    ''' <summary>
    ''' GrantIds is sent whole; one Decimal total comes back for the list.
    ''' </summary>
    Public Function GetGrantAwardDocumentsByGrants(GrantIds As List(Of Integer), Receiveddate As Date) As Decimal Implements IFinanceDataService.GetGrantAwardDocumentsByGrants
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetGrantAwardDocumentsByGrants(GrantIds, Receiveddate)
    End Function

    ''' <summary>
    ''' File is sent in a single message as a List(Of Byte); the binding's message-size limits apply
    ''' to the whole report.
    ''' </summary>
    Public Function SaveSF425ReportinServer(File As List(Of Byte), ReportingEndDate As Date, Is425A As Boolean) As String Implements IFinanceDataService.SaveSF425ReportinServer
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveSF425ReportinServer(File, ReportingEndDate, Is425A)
    End Function

    ''' <summary>
    ''' Five values are forwarded unchanged; the Boolean reply is returned as is.
    ''' </summary>
    Public Function IsPotentialEligibleFileDuplicate(Name As String, estimateddate As Date, RepresentedYear As Integer, Description As String, UnitType As Integer) As Boolean Implements IFinanceDataService.IsPotentialEligibleFileDuplicate
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.IsPotentialEligibleFileDuplicate(Name, estimateddate, RepresentedYear, Description, UnitType)
    End Function

    ''' <summary>
    ''' Takes no arguments; the day comes back as an Integer computed by the service.
    ''' </summary>
    Public Function CalculateEstimatedRebateInvoicePaymentDayOfMonth() As Integer Implements IFinanceDataService.CalculateEstimatedRebateInvoicePaymentDayOfMonth
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.CalculateEstimatedRebateInvoicePaymentDayOfMonth()
    End Function

    ''' <summary>
    ''' Three Integers are forwarded in order.
    ''' </summary>
    Public Function GetPotentialEligibleDetailCountByLevelType(SelectedLevelTypeID As Integer, SelectedLevelTypeValue As Integer, EligibledataSet As Integer) As Integer Implements IFinanceDataService.GetPotentialEligibleDetailCountByLevelType
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetPotentialEligibleDetailCountByLevelType(SelectedLevelTypeID, SelectedLevelTypeValue, EligibledataSet)
    End Function

    ''' <summary>
    ''' All eleven values are forwarded unchanged; the result pairs a StateAccountingError with a
    ''' String, exactly as the service builds it.
    ''' </summary>
    Public Function ProcessWebStateAccountingTransaction(auditId As String, level1 As String, level2 As String, level3 As String, level4 As String, documentKey As String, effectiveDate As Date, amount As Decimal, recordType As AccountingFileType, DescriptionOfTransaction As String, LocalAgencyCode As String) As Tuple(Of StateAccountingError, String) Implements IFinanceDataService.ProcessWebStateAccountingTransaction
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessWebStateAccountingTransaction(auditId, level1, level2, level3, level4, documentKey, effectiveDate, amount, recordType, DescriptionOfTransaction, LocalAgencyCode)
    End Function

    ''' <summary>
    ''' Returns the scanned documents for one fund conversion.
    ''' </summary>
    Public Function GetFundConversionScannedDocuments(FundConversionID As Integer) As List(Of FundConversionToScannedDocument) Implements IFinanceDataService.GetFundConversionScannedDocuments
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetFundConversionScannedDocuments(FundConversionID)
    End Function

    ''' <summary>
    ''' Returns the scanned documents for one year-end conversion.
    ''' </summary>
    Public Function GetYearEndConversionToScannedDocuments(YearEndConversionID As Integer) As List(Of YearEndConversionToScannedDocument) Implements IFinanceDataService.GetYearEndConversionToScannedDocuments
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted = True Then CreateServiceClient()
        Return m_Svc.GetYearEndConversionToScannedDocuments(YearEndConversionID)
    End Function

    ''' <summary>
    ''' Returns an Integer for the saved setting.
    ''' </summary>
    Public Function SaveOrUpdateStateAgencyInvoiceSetting(StateAgencyInvoiceSetting As StateAgencyInvoiceSetting) As Integer Implements IFinanceDataService.SaveOrUpdateStateAgencyInvoiceSetting
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.SaveOrUpdateStateAgencyInvoiceSetting(StateAgencyInvoiceSetting)
    End Function

    ''' <summary>
    ''' Local-agency variant of GetMonthEndCloseClinicListInRangeByParticipationMonth, which takes a
    ''' clinic ID and returns a List instead.
    ''' </summary>
    Public Function GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency(LocalAgencyID As Integer, StartParticipationMonthID As Integer, EndParticipationMonthID As Integer) As IList(Of MonthEndCloseClinic) Implements IFinanceDataService.GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        ' The only method here with an IList result that is run through ToList on the way out; a
        ' Nothing result throws ArgumentNullException.
        Return m_Svc.GetMonthEndCloseClinicListInRangeByParticipationMonthAndLocalAgency(LocalAgencyID, StartParticipationMonthID, EndParticipationMonthID).ToList()
    End Function

    ''' <summary>
    ''' Runs as a single synchronous request, so it is bounded by the binding's send timeout.
    ''' </summary>
    Public Function ReprocessUnallocatedTransactions() As Boolean Implements IFinanceDataService.ReprocessUnallocatedTransactions
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ReprocessUnallocatedTransactions()
    End Function
    ''' <summary>
    ''' Runs as a single synchronous request, so it is bounded by the binding's send timeout.
    ''' </summary>
    Public Function ProcessAidtoCountiesFile() As Boolean Implements IFinanceDataService.ProcessAidtoCountiesFile
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.ProcessAidtoCountiesFile()
    End Function

    ''' <summary>
    ''' Returns one FtpConfig for the supplier, not checked for Nothing.
    ''' </summary>
    Public Function GetFtpConfigByFormulaSupplierID(FormulaSupplierID As Integer) As FtpConfig Implements IFinanceDataService.GetFtpConfigByFormulaSupplierID
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.GetFtpConfigByFormulaSupplierID(FormulaSupplierID)
    End Function

    ''' <summary>
    ''' Both arguments are serialized; the link object comes back new.
    ''' </summary>
    Public Function InsertOrUpdateFormulaSupplierToFtpConfig(FtpConfig As FtpConfig, FormulaSupplierID As Integer) As FormulaSupplierToFtpConfig Implements IFinanceDataService.InsertOrUpdateFormulaSupplierToFtpConfig
        If m_Svc.InnerChannel.State = ServiceModel.CommunicationState.Faulted Then CreateServiceClient()
        Return m_Svc.InsertOrUpdateFormulaSupplierToFtpConfig(FtpConfig, FormulaSupplierID)
    End Function
End Class
End Namespace
