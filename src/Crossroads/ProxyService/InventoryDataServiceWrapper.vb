' Puts a single generated WCF client behind IInventoryDataService so that callers never touch the
' channel themselves. The only shared state is m_Svc. The constructor fills it through
' CreateServiceClient, and any member that finds the channel faulted fills it again the same way.
' Building a client always follows the same order: load the configured endpoint, apply the offline
' address and serializer limit when offline, then swap in credentials from the base class, all
' before the first call opens the channel. Data moves straight from the caller's arguments into
' one proxy call and back. Only a few members reshape collections with ToList, on the way in, on
' the way out, or both.
Imports Crossroads.Model
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace Crossroads.ProxyService
    ''' <summary>
    ''' This class implements IInventoryDataService by forwarding each member to the generated
    ''' InventoryDataServiceClient with the same arguments, in the same order. Every member first
    ''' checks for a faulted channel and builds a new client if it finds one. The call itself is not
    ''' retried, so a failure during a call still reaches the caller as an exception, and the
    ''' replacement client is built on the next call.
    ''' </summary>
    Public Class InventoryDataServiceWrapper
        Inherits DataServiceBase
        Implements IInventoryDataService

#Region " Private Members "

        ''' <summary>
        ''' This is the single client that every member uses. A faulted WCF channel cannot be used
        ''' again, so it is replaced rather than reopened.
        ''' </summary>
        Private m_Svc As InventoryDataService.InventoryDataServiceClient

        ''' <summary>
        ''' This builds the client and then adjusts it: the offline address and serializer limits
        ''' first, then the credentials. All of this must finish before the client makes its first
        ''' call. It is called from the constructor and from every member whenever the current
        ''' channel has faulted.
        ''' </summary>
        Private Sub CreateServiceClient()
            ' The string must name a client endpoint in the application configuration; WCF throws
            ' while constructing the client if no endpoint with that name exists. Each run builds
            ' a fresh client and assigns it to m_Svc in place of the previous one.
            If m_Svc IsNot Nothing Then
                ' Abort is used rather than Close because Close on a Faulted channel throws
                ' CommunicationObjectFaultedException, while Abort tears the client down at once
                ' without a graceful exchange. When the constructor makes the first call, m_Svc is
                ' still Nothing, so this branch is skipped.
                m_Svc.Abort()
            End If
            ' The binding and the initial address come from that configuration entry. The steps
            ' below change only the address, the serializer limits and the credentials of the new
            ' client.
            m_Svc = New InventoryDataService.InventoryDataServiceClient("WSHttpBinding_IInventoryDataService")

            ' The offline test runs again on every rebuild. A replacement client therefore follows
            ' whatever WrapperHelper.IsOffline returns at that moment, not what it returned when
            ' the wrapper was constructed.
            If WrapperHelper.IsOffline() Then
                ' The configured address is passed in, and the result replaces it. The assignment
                ' has to happen before the channel factory opens, because the endpoint description
                ' is fixed from then on.
                m_Svc.Endpoint.Address = New EndpointAddress(WrapperHelper.GetOfflineEndPointAddress(m_Svc.Endpoint.Address.ToString, "Inventory", True))

                ' Endpoint.Contract describes every operation in the generated contract. The loop
                ' therefore reaches all of them, whichever wrapper member happens to use each one.
                With m_Svc.Endpoint.Contract
                    ' This is raised only for the offline endpoint; online clients keep the limit
                    ' that the binding configuration gives them. Each operation carries its own
                    ' serializer behavior, so every operation in the contract has to be set.
                    ' Operations without one are left as they are.
                    For Each opDesc As OperationDescription In .Operations
                        ' Find looks the behavior up by type in the operation's behavior
                        ' collection and returns Nothing when no behavior of that type is
                        ' attached. That is why the result is tested before it is used.
                        Dim serializerBehavior As DataContractSerializerOperationBehavior = opDesc.Behaviors.Find(Of DataContractSerializerOperationBehavior)()
                        If serializerBehavior IsNot Nothing Then
                            ' Integer.MaxValue is 2,147,483,647, so in practice the object-graph
                            ' count no longer stops a large offline reply. The binding's own size
                            ' quotas from configuration still apply separately.
                            serializerBehavior.MaxItemsInObjectGraph = Integer.MaxValue
                        End If
                    Next
                End With
            End If

            'Updating the certificate in WCF client proxy - WSHttpBinding_InventoryDataService_0_1_05
            Dim oldCred = m_Svc.ChannelFactory.Endpoint.Behaviors.Find(Of ClientCredentials)()
            ' WCF keeps endpoint behaviors in a collection keyed by type, so only one
            ' ClientCredentials can be present. The existing one has to be removed before the
            ' replacement is added, or Add throws for the duplicate type.
            m_Svc.ChannelFactory.Endpoint.Behaviors.Remove(oldCred)
            ' This runs for both online and offline endpoints. It must happen before the new
            ' client makes its first call, because credentials cannot be changed once the channel
            ' factory has been opened.
            m_Svc.ChannelFactory.Endpoint.Behaviors.Add(MyBase.GetClientCredentials(True))

        End Sub

#End Region

#Region " Constructor "

        ''' <summary>
        ''' The client is created here, so m_Svc is set before any member runs, and no member checks
        ''' it for Nothing.
        ''' </summary>
        Public Sub New()
            ' If any step of CreateServiceClient throws, for example because WCF finds no endpoint
            ' with the configured name, the exception leaves New and no wrapper instance is
            ' produced.
            CreateServiceClient()
        End Sub

#End Region

#Region " Public Methods "

#Region " ProductType "

        ''' <summary>
        ''' A lookup with no arguments. The list the proxy returns goes straight back to the caller,
        ''' so a Nothing reply reaches the caller as Nothing and the wrapper makes no copy.
        ''' </summary>
        Function GetOutreachIndividualCommunicationPreferences() As System.Collections.Generic.List(Of Lookup.OutreachIndividualCommunicationPreference) Implements Crossroads.Model.IInventoryDataService.GetOutreachIndividualCommunicationPreferences
            ' Only the Faulted state triggers a rebuild; a client in any other state, including
            ' Closed, is used as it is. The same check comes before every service call in this
            ' class.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                ' All members share this one field, so rebuilding here replaces the client for
                ' every later member too. The call on the next line then runs on the new client.
                CreateServiceClient()
            End If
            ' Written without parentheses, VB still invokes the proxy method. The result is
            ' neither wrapped nor converted.
            Return m_Svc.GetOutreachIndividualCommunicationPreferences
        End Function

        ''' <summary>
        ''' ProductTypeID goes to the service as given, with no range check. Zero or negative IDs
        ''' are left for the service to handle, and the single ProductType in the reply, or Nothing,
        ''' comes back unchanged.
        ''' </summary>
        Function GetProductTypes(ByVal ProductTypeID As Integer) As ProductType Implements IInventoryDataService.GetProductTypes
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProductTypes(ProductTypeID)
        End Function

        ''' <summary>
        ''' No arguments are sent. The List(Of ProductType) returned is the proxy's own result, not
        ''' a ToList copy like those in the Inventory region.
        ''' </summary>
        Function GetBreastPumps() As System.Collections.Generic.List(Of ProductType) Implements IInventoryDataService.GetBreastPumps
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetBreastPumps()
        End Function

        ''' <summary>
        ''' Same shape as GetBreastPumps: a call with no parameters whose List result is passed
        ''' through without copying, so Nothing stays Nothing.
        ''' </summary>
        Function GetBreastPumpSupplies() As System.Collections.Generic.List(Of ProductType) Implements IInventoryDataService.GetBreastPumpSupplies
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetBreastPumpSupplies()
        End Function

        ''' <summary>
        ''' WarehouseID is forwarded unchanged. The wrapper adds no filtering or sorting to the
        ''' BreastPumpIssuanceInventory list that comes back.
        ''' </summary>
        Function GetBreastPumpIssuanceInventoryByWarehouseID(ByVal WarehouseID As Integer) As System.Collections.Generic.List(Of BreastPumpIssuanceInventory) Implements IInventoryDataService.GetBreastPumpIssuanceInventoryByWarehouseID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetBreastPumpIssuanceInventoryByWarehouseID(WarehouseID)
        End Function

        ''' <summary>
        ''' The ProductType argument is serialized into the request, so values the service sets
        ''' while saving do not appear on the caller's object. Read them from the returned
        ''' ProductType instead, which is a separate instance built from the reply.
        ''' </summary>
        Function InsertOrUpdateProductType(ByVal ProductType As ProductType) As ProductType Implements Crossroads.Model.IInventoryDataService.InsertOrUpdateProductType
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateProductType(ProductType)
        End Function

        ''' <summary>
        ''' IsAll is sent as a plain Boolean. How True and False shape the result is decided
        ''' entirely by the service, and its list is returned unchanged.
        ''' </summary>
        Function GetProductTypesByStatus(ByVal IsAll As Boolean) As System.Collections.Generic.List(Of ProductType) Implements IInventoryDataService.GetProductTypesByStatus
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProductTypesByStatus(IsAll)
        End Function

        ''' <summary>
        ''' No arguments go out, and the list from the proxy is handed back as it is, without
        ''' ToList.
        ''' </summary>
        Function GetProductTypesByIsBreastPump() As System.Collections.Generic.List(Of ProductType) Implements IInventoryDataService.GetProductTypesByIsBreastPump
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProductTypesByIsBreastPump()
        End Function

        ''' <summary>
        ''' The wrapper neither caches nor reserves the Integer it returns. Each call asks the
        ''' service again and relays whatever value it computes.
        ''' </summary>
        Function GetTheNextAvailableTypeIdentifier() As Integer Implements Crossroads.Model.IInventoryDataService.GetTheNextAvailableTypeIdentifier
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetTheNextAvailableTypeIdentifier()
        End Function

        ''' <summary>
        ''' TypeName is passed as given, including Nothing or an empty string, with no trimming or
        ''' case change. The Boolean answer is returned unchanged.
        ''' </summary>
        Function IsProductNameAvailable(ByVal TypeName As String) As Boolean Implements Crossroads.Model.IInventoryDataService.IsProductNameAvailable
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.IsProductNameAvailable(TypeName)
        End Function

#End Region

#Region " Inventory "

        ''' <summary>
        ''' ToList always returns a new List, so callers can change it without affecting the proxy's
        ''' result. If the service returns Nothing, ToList throws ArgumentNullException instead of
        ''' returning Nothing; members that return the proxy result directly pass Nothing through.
        ''' </summary>
        Function GetProductInventories(ByVal ProductId As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.ProductInventory) Implements Crossroads.Model.IInventoryDataService.GetProductInventories
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' ToList comes from LINQ's Enumerable, so it works with whatever collection type the
            ' proxy was generated with. The IList declared as the result is backed by that new
            ' List.
            Return m_Svc.GetProductInventories(ProductId).ToList()
        End Function

        ''' <summary>
        ''' ProductId goes through unchanged. The proxy's collection is then copied, so the IList
        ''' the caller receives is a List separate from the deserialized reply.
        ''' </summary>
        Function GetItems(ByVal ProductId As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.Item) Implements Crossroads.Model.IInventoryDataService.GetItems
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' As in GetProductInventories, a Nothing result from the service becomes an
            ' ArgumentNullException here.
            Return m_Svc.GetItems(ProductId).ToList
        End Function

        ''' <summary>
        ''' ItemIDList is serialized exactly as passed. An empty list is still forwarded, and
        ''' duplicate IDs are not removed here, so whether they yield duplicate Items depends on the
        ''' service.
        ''' </summary>
        Function GetItemsByIDList(ByVal ItemIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Item) Implements Crossroads.Model.IInventoryDataService.GetItemsByIDList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetItemsByIDList(ItemIDList)
        End Function

        ''' <summary>
        ''' Returns the single Product from the reply, or Nothing if the reply holds none. The
        ''' wrapper takes no copy.
        ''' </summary>
        Function GetProduct(ByVal ProductID As Integer) As Crossroads.Model.Product Implements Crossroads.Model.IInventoryDataService.GetProduct
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProduct(ProductID)
        End Function

        ''' <summary>
        ''' ItemID is forwarded without validation, and the Item is returned as the proxy
        ''' deserialized it.
        ''' </summary>
        Function GetItem(ByVal ItemID As Integer) As Crossroads.Model.Item Implements Crossroads.Model.IInventoryDataService.GetItem
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetItem(ItemID)
        End Function

        ''' <summary>
        ''' Both arguments go out together in one request. SerialNumber is not normalized, so its
        ''' exact text, case and surrounding whitespace reach the service.
        ''' </summary>
        Function GetItemByProductType(ByVal SerialNumber As String, ByVal ProductTypeID As Integer) As Crossroads.Model.Item Implements Crossroads.Model.IInventoryDataService.GetItemByProductType
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetItemByProductType(SerialNumber, ProductTypeID)
        End Function

        ''' <summary>
        ''' Three values go to the service in declaration order: ProductID, CardNumber, ItemName.
        ''' Swapping the two String arguments would still compile, so the order here must match the
        ''' proxy signature.
        ''' </summary>
        Function SaveItem(ByVal ProductID As Integer, ByVal CardNumber As String, ByVal ItemName As String) As Crossroads.Model.Item Implements Crossroads.Model.IInventoryDataService.SaveItem
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveItem(ProductID, CardNumber, ItemName)
        End Function

        ''' <summary>
        ''' WarehouseID goes out unchanged, and the Warehouse comes back as the proxy deserialized
        ''' it, or Nothing.
        ''' </summary>
        Function GetWarehouseByWarehouseID(ByVal WarehouseID As Integer) As Crossroads.Model.Warehouse Implements Crossroads.Model.IInventoryDataService.GetWarehouseByWarehouseID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetWarehouseByWarehouseID(WarehouseID)
        End Function

        ''' <summary>
        ''' Returns a plain Int32 from the service. Integer cannot be Nothing, so whatever value the
        ''' service uses when nothing matches reaches the caller as an ordinary number.
        ''' </summary>
        Function GetWareHouseIDByClinicID(ByVal ClinicID As Integer) As System.Int32 Implements Crossroads.Model.IInventoryDataService.GetWareHouseIDByClinicID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetWareHouseIDByClinicID(ClinicID)
        End Function

        ''' <summary>
        ''' A straight lookup by InventoryTransactionID. The object in the reply, or Nothing, is
        ''' returned without change.
        ''' </summary>
        Function GetInventoryTransaction(ByVal InventoryTransactionID As Integer) As Crossroads.Model.InventoryTransaction Implements Crossroads.Model.IInventoryDataService.GetInventoryTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetInventoryTransaction(InventoryTransactionID)
        End Function

        ''' <summary>
        ''' The singular counterpart of GetProductInventories. One ProductInventory is returned
        ''' directly, so a Nothing reply stays Nothing here instead of throwing.
        ''' </summary>
        Function GetProductInventory(ByVal ProductInventoryID As Integer) As Crossroads.Model.ProductInventory Implements Crossroads.Model.IInventoryDataService.GetProductInventory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProductInventory(ProductInventoryID)
        End Function

        ''' <summary>
        ''' The IList returned is a List built by ToList. An empty service result gives an empty
        ''' list, never Nothing.
        ''' </summary>
        Function GetProducts(ByVal ProductTypeId As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.Product) Implements Crossroads.Model.IInventoryDataService.GetProducts
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' As in GetProductInventories, a Nothing result from the service becomes an
            ' ArgumentNullException here.
            Return m_Svc.GetProducts(ProductTypeId).ToList
        End Function

        ''' <summary>
        ''' Nothing in ProductID is passed to the service unchanged; the wrapper gives an unset
        ''' filter no meaning of its own.
        ''' </summary>
        Function SearchProducts(ByVal ProductID As System.Nullable(Of Integer), ByVal ProductName As String, ByVal ProductTypeIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Product) Implements Crossroads.Model.IInventoryDataService.SearchProducts
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The argument order matches the proxy: ProductID, ProductName, ProductTypeIDs. The
            ' list is serialized as a whole, and an empty list is forwarded unchanged.
            Return m_Svc.SearchProducts(ProductID, ProductName, ProductTypeIDs)
        End Function

        ''' <summary>
        ''' ProductIDs and FromWarehouseID are sent in that order. The ProductInventorySearchResult
        ''' list is returned without copying.
        ''' </summary>
        Function GetTransferRequestProducts(ByVal ProductIDs As System.Collections.Generic.List(Of Integer), ByVal FromWarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventorySearchResult) Implements Crossroads.Model.IInventoryDataService.GetTransferRequestProducts
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetTransferRequestProducts(ProductIDs, FromWarehouseID)
        End Function

        ''' <summary>
        ''' The whole SearchCriteria object is serialized into the request, so the service sees its
        ''' property values as they were at call time. Changes the caller makes afterwards do not
        ''' affect a call that has already run.
        ''' </summary>
        Function SearchProductInventories(ByVal SearchCriteria As Crossroads.Model.ProductInventorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventorySearchResult) Implements Crossroads.Model.IInventoryDataService.SearchProductInventories
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SearchProductInventories(SearchCriteria)
        End Function

        ''' <summary>
        ''' Takes the same criteria type as SearchProductInventories but returns a list of
        ''' ProductInventoryItemSearchResult instead. Both members pass the criteria through
        ''' unchanged.
        ''' </summary>
        Function SearchProductInventoryItems(ByVal SearchCriteria As Crossroads.Model.ProductInventorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventoryItemSearchResult) Implements Crossroads.Model.IInventoryDataService.SearchProductInventoryItems
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SearchProductInventoryItems(SearchCriteria)
        End Function

        ''' <summary>
        ''' All five filters are nullable and are passed on unchanged, including Nothing; the
        ''' wrapper applies no defaults.
        ''' </summary>
        Function SearchInventoryTransferRequests(ByVal ToWarehouseID As System.Nullable(Of Integer), ByVal FromWarehouseID As System.Nullable(Of Integer), ByVal ctInventoryTransferRequestStatusID As System.Nullable(Of Integer), ByVal IsOrder As System.Nullable(Of Boolean), ByVal ProductTypeID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransferRequestResult) Implements Crossroads.Model.IInventoryDataService.SearchInventoryTransferRequests
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The five arguments are positional, and three share the type Nullable(Of Integer).
            ' The compiler cannot catch a swap of ToWarehouseID and FromWarehouseID, so keep the
            ' order as written.
            Return m_Svc.SearchInventoryTransferRequests(ToWarehouseID, FromWarehouseID, ctInventoryTransferRequestStatusID, IsOrder, ProductTypeID)
        End Function

#End Region

#Region " ProductItemIssuance "

        ''' <summary>
        ''' The ProductItemIssuance argument is serialized. Anything the service assigns appears
        ''' only in the returned instance, not in the object the caller still holds.
        ''' </summary>
        Function InsertOrUpdateProductItemIssuance(ByVal ProductItemIssuance As ProductItemIssuance) As ProductItemIssuance Implements Crossroads.Model.IInventoryDataService.InsertOrUpdateProductItemIssuance
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateProductItemIssuance(ProductItemIssuance)
        End Function

        ''' <summary>
        ''' A lookup by ProductItemIssuanceID. One object, or Nothing, is returned as it came from
        ''' the proxy.
        ''' </summary>
        Function GetProductItemIssuance(ByVal ProductItemIssuanceID As Integer) As ProductItemIssuance Implements Crossroads.Model.IInventoryDataService.GetProductItemIssuance
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProductItemIssuance(ProductItemIssuanceID)
        End Function

        ''' <summary>
        ''' ItemID is forwarded as the only argument. The ProductItemIssuance in the reply is
        ''' returned unchanged, or Nothing when the reply holds none.
        ''' </summary>
        Function GetProductItemIssuanceByItemID(ByVal ItemID As Integer) As Crossroads.Model.ProductItemIssuance Implements Crossroads.Model.IInventoryDataService.GetProductItemIssuanceByItemID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProductItemIssuanceByItemID(ItemID)
        End Function

        ''' <summary>
        ''' Same shape as GetProductItemIssuanceByItemID, keyed by InventoryTransactionID instead.
        ''' The result is returned directly.
        ''' </summary>
        Function GetProductItemIssuanceByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.ProductItemIssuance Implements Crossroads.Model.IInventoryDataService.GetProductItemIssuanceByInventoryTransactionID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProductItemIssuanceByInventoryTransactionID(InventoryTransactionID)
        End Function

        ''' <summary>
        ''' Each list entry pairs a ProductItemIssuance with an Item in a Tuple. Item1 and Item2
        ''' follow the order of the type arguments, and the wrapper neither regroups nor sorts the
        ''' entries.
        ''' </summary>
        Function GetIssuedBreastPumpSuppliesByIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.ProductItemIssuance, Crossroads.Model.Item)) Implements Crossroads.Model.IInventoryDataService.GetIssuedBreastPumpSuppliesByIndividual
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetIssuedBreastPumpSuppliesByIndividual(IndividualID)
        End Function

        ''' <summary>
        ''' FamilyID is the only input. The List(Of ProductItemIssuance) comes back directly,
        ''' without the ToList copy some other members make.
        ''' </summary>
        Function GetCurrentProductItemIssuancesForFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductItemIssuance) Implements Crossroads.Model.IInventoryDataService.GetCurrentProductItemIssuancesForFamily
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetCurrentProductItemIssuancesForFamily(FamilyID)
        End Function

        ''' <summary>
        ''' Also keyed by FamilyID, but the reply is a list of ProductInventoryItemSearchResult,
        ''' passed through as the proxy returned it.
        ''' </summary>
        Function GetItemsCurrentlyIssued(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventoryItemSearchResult) Implements Crossroads.Model.IInventoryDataService.GetItemsCurrentlyIssued
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetItemsCurrentlyIssued(FamilyID)
        End Function

#End Region

#Region " InventoryTransaction "

        ''' <summary>
        ''' The declared result is IList, backed by the fresh List made below. ItemID is forwarded
        ''' unchanged.
        ''' </summary>
        Function GetInventoryTransactionByItemID(ByVal ItemID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.InventoryTransaction) Implements Crossroads.Model.IInventoryDataService.GetInventoryTransactionByItemID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' As in GetProductInventories, a Nothing result from the service becomes an
            ' ArgumentNullException here.
            Return m_Svc.GetInventoryTransactionByItemID(ItemID).ToList
        End Function

        ''' <summary>
        ''' Three arguments go out in one request. DoNotModifyOnHand is a plain Boolean passed
        ''' through, and any effect it has is decided by the service. The returned
        ''' InventoryTransaction is a new instance from the reply, separate from the one passed in.
        ''' </summary>
        Function WareHouseInventoryTransactionDataService(ByVal InventoryTransaction As Crossroads.Model.InventoryTransaction, ByVal InventoryTransactionDetail As Crossroads.Model.InventoryTransactionDetail, ByVal DoNotModifyOnHand As Boolean) As Crossroads.Model.InventoryTransaction Implements Crossroads.Model.IInventoryDataService.WareHouseInventoryTransactionDataService
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.WareHouseInventoryTransactionDataService(InventoryTransaction, InventoryTransactionDetail, DoNotModifyOnHand)
        End Function

        ''' <summary>
        ''' A single composite argument carries everything to the service. Apart from an exception,
        ''' the Boolean result is the only outcome the wrapper sees, and False is returned rather
        ''' than thrown.
        ''' </summary>
        Function MultipleInventoryTransactionDataService(ByVal MultipleInventoryTransactionAndDetail As Crossroads.Model.MultipleInventoryTransactionAndDetail) As Boolean Implements Crossroads.Model.IInventoryDataService.MultipleInventoryTransactionDataService
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.MultipleInventoryTransactionDataService(MultipleInventoryTransactionAndDetail)
        End Function

        ''' <summary>
        ''' Returns an Int32 from the service. The InventoryTransaction argument is not updated in
        ''' place, because it was serialized for the request.
        ''' </summary>
        Function SaveOrUpdateInventoryTransaction(ByVal InventoryTransaction As Crossroads.Model.InventoryTransaction) As System.Int32 Implements Crossroads.Model.IInventoryDataService.SaveOrUpdateInventoryTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveOrUpdateInventoryTransaction(InventoryTransaction)
        End Function

#End Region

#Region " InventoryTransactionSet "

        ''' <summary>
        ''' The set is serialized for the request, and the reply becomes a new
        ''' InventoryTransactionSet instance. Read saved values from the return value, not from the
        ''' argument.
        ''' </summary>
        Function InsertOrUpdateInventoryTransactionSet(ByVal InventoryTransactionSet As Crossroads.Model.InventoryTransactionSet) As Crossroads.Model.InventoryTransactionSet Implements Crossroads.Model.IInventoryDataService.InsertOrUpdateInventoryTransactionSet
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateInventoryTransactionSet(InventoryTransactionSet)
        End Function

        ''' <summary>
        ''' A lookup by InventoryTransactionSetID. The reply, or Nothing, is returned without
        ''' change.
        ''' </summary>
        Function GetInventoryTransactionSet(ByVal InventoryTransactionSetID As Integer) As Crossroads.Model.InventoryTransactionSet Implements Crossroads.Model.IInventoryDataService.GetInventoryTransactionSet
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetInventoryTransactionSet(InventoryTransactionSetID)
        End Function

        ''' <summary>
        ''' InventoryTransferRequestID is forwarded as the only argument. The
        ''' InventoryTransactionSet from the reply is returned directly.
        ''' </summary>
        Function GetInventoryTransactionSetByOrderId(ByVal InventoryTransferRequestID As Integer) As Crossroads.Model.InventoryTransactionSet Implements Crossroads.Model.IInventoryDataService.GetInventoryTransactionSetByOrderId
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetInventoryTransactionSetByOrderId(InventoryTransferRequestID)
        End Function

#End Region

#Region "BreastPump"

        ''' <summary>
        ''' serialNr is forwarded as given. The wrapper does not trim, pad or change its case before
        ''' the service answers with a Boolean.
        ''' </summary>
        Function ISSerialNumberAvailable(ByVal serialNr As String) As Boolean Implements Crossroads.Model.IInventoryDataService.ISSerialNumberAvailable
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.ISSerialNumberAvailable(serialNr)
        End Function

#End Region

#Region "InventoryTransactionDetail"

        ''' <summary>
        ''' The detail object is serialized, and a separate InventoryTransactionDetail instance
        ''' comes back from the reply. The caller's argument keeps its original values.
        ''' </summary>
        Function SaveOrUpdateInventoryTransactionDetail(ByVal InventoryTransactionDetail As Crossroads.Model.InventoryTransactionDetail) As Crossroads.Model.InventoryTransactionDetail Implements Crossroads.Model.IInventoryDataService.SaveOrUpdateInventoryTransactionDetail
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveOrUpdateInventoryTransactionDetail(InventoryTransactionDetail)
        End Function

        ''' <summary>
        ''' Returns a single InventoryTransactionDetail, not a list, for the given
        ''' InventoryTransactionID. Nothing in the reply passes through as Nothing.
        ''' </summary>
        Function GetInventoryTransactionDetailByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.InventoryTransactionDetail Implements IInventoryDataService.GetInventoryTransactionDetailByInventoryTransactionID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetInventoryTransactionDetailByInventoryTransactionID(InventoryTransactionID)
        End Function

#End Region

#Region "ProductInventory"

        ''' <summary>
        ''' Returns the ProductInventory rebuilt from the reply. Compare AddOrUpdateProductInventory
        ''' below, which takes the same type but returns an Integer.
        ''' </summary>
        Function SaveOrUpdateProductInventory(ByVal ProductInventory As Crossroads.Model.ProductInventory) As Crossroads.Model.ProductInventory Implements Crossroads.Model.IInventoryDataService.SaveOrUpdateProductInventory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveOrUpdateProductInventory(ProductInventory)
        End Function

        ''' <summary>
        ''' This member is not part of IInventoryDataService, so it can only be reached through a
        ''' reference typed as this class.
        ''' </summary>
        Function AddOrUpdateProductInventory(ByVal pi As ProductInventory) As Integer
            ' Unlike SaveOrUpdateProductInventory just above, this returns only an Integer. The pi
            ' argument is not updated by the call.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateProductInventory(pi)
        End Function

#Region " Card Issuance "

        ''' <summary>
        ''' This member is not part of IInventoryDataService, so it can only be reached through a
        ''' reference typed as this class.
        ''' </summary>
        Function SaveCardIssuance(ByVal CardIssuance As CardIssuance, ByVal FamilyID As Integer) As CardIssuance
            ' CardIssuance and FamilyID are sent together. The CardIssuance returned is a new
            ' instance from the reply.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveCardIssuance(CardIssuance, FamilyID)
        End Function

        ''' <summary>
        ''' This member is not part of IInventoryDataService, so it can only be reached through a
        ''' reference typed as this class.
        ''' </summary>
        Function SaveFosterCardIssuance(ByVal CardIssuance As CardIssuance, ByVal IndividualID As Integer) As CardIssuance
            ' Same shape as SaveCardIssuance, but the Integer argument is IndividualID. Both
            ' members take a CardIssuance and an Integer, so the caller must choose the right one,
            ' because the compiler cannot tell them apart by argument types.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveFosterCardIssuance(CardIssuance, IndividualID)
        End Function

        ''' <summary>
        ''' The only card issuance save here that takes nothing besides the CardIssuance itself. It
        ''' is part of the interface, unlike its two neighbours.
        ''' </summary>
        Function SaveCardIssuanceNoFamily(ByVal CardIssuance As CardIssuance) As CardIssuance Implements Crossroads.Model.IInventoryDataService.SaveCardIssuanceNoFamily
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveCardIssuanceNoFamily(CardIssuance)
        End Function

#End Region

#Region " Card Deactivation "

        ''' <summary>
        ''' This member is not part of IInventoryDataService, so it can only be reached through a
        ''' reference typed as this class.
        ''' </summary>
        Function GetCardDeactivationsByFamily(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As List(Of CardDeactivation)
            ' Four positional arguments: two Integers, then two Booleans. EBTEnabled and
            ' IsDisconnected share a type, so their order must match the proxy exactly.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetCardDeactivationsByFamily(FamilyID, ProductTypeID, EBTEnabled, IsDisconnected)
        End Function

        ''' <summary>
        ''' This member is not part of IInventoryDataService, so it can only be reached through a
        ''' reference typed as this class.
        ''' </summary>
        Function GetFosterCardDeactivations(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As List(Of CardDeactivation)
            ' Same argument layout as GetCardDeactivationsByFamily, with IndividualID in the first
            ' place. The List(Of CardDeactivation) is returned without copying.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFosterCardDeactivations(IndividualID, ProductTypeID, EBTEnabled, IsDisconnected)
        End Function

        ''' <summary>
        ''' This member is not part of IInventoryDataService, so it can only be reached through a
        ''' reference typed as this class.
        ''' </summary>
        Function SaveCardDeactivation(ByVal FamilyID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As CardDeactivation
            ' Four Integers in a row, so the compiler cannot catch a swapped argument. The proxy
            ' receives them in the order FamilyID, CardIssuanceID, InventoryTransactionID,
            ' DeactivateReasonID.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveCardDeactivation(FamilyID, CardIssuanceID, InventoryTransactionID, DeactivateReasonID)
        End Function

        ''' <summary>
        ''' This member is not part of IInventoryDataService, so it can only be reached through a
        ''' reference typed as this class.
        ''' </summary>
        Function SaveFosterCardDeactivation(ByVal IndividualID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As CardDeactivation
            ' Identical layout to SaveCardDeactivation, except that the first Integer is
            ' IndividualID. The CardDeactivation from the reply is returned directly.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveFosterCardDeactivation(IndividualID, CardIssuanceID, InventoryTransactionID, DeactivateReasonID)
        End Function

        ''' <summary>
        ''' Implemented from the interface, unlike the deactivation members above. It returns the
        ''' proxy's List(Of CardIssuance) without copying.
        ''' </summary>
        Function GetActiveFosterChildCardHolders(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As List(Of CardIssuance) Implements Crossroads.Model.IInventoryDataService.GetActiveFosterChildCardHolders
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetActiveFosterChildCardHolders(IndividualID, ProductTypeID, EBTEnabled, ISDisconnected)
        End Function

        ''' <summary>
        ''' Same four-argument layout as GetActiveFosterChildCardHolders, keyed by FamilyID. The
        ''' list comes back as the proxy built it.
        ''' </summary>
        Function GetActiveCardHolders(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As List(Of CardIssuance) Implements Crossroads.Model.IInventoryDataService.GetActiveCardHolders
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetActiveCardHolders(FamilyID, ProductTypeID, EBTEnabled, ISDisconnected)
        End Function

#End Region


#Region "Manufacturer"
        ''' <summary>
        ''' A lookup by ManufacturerID. The Manufacturer, or Nothing, is returned unchanged.
        ''' </summary>
        Function GetManufacturer(ByVal ManufacturerID As Integer) As Crossroads.Model.Manufacturer Implements Crossroads.Model.IInventoryDataService.GetManufacturer
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetManufacturer(ManufacturerID)
        End Function

        ''' <summary>
        ''' ManufacturerTypeID is forwarded, and the List(Of Manufacturer) is returned directly,
        ''' without ToList.
        ''' </summary>
        Function GetManufacturersByManufacturerType(ByVal ManufacturerTypeID As Integer) As List(Of Crossroads.Model.Manufacturer) Implements Crossroads.Model.IInventoryDataService.GetManufacturersByManufacturerType
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetManufacturersByManufacturerType(ManufacturerTypeID)
        End Function

#End Region
        ''' <summary>
        ''' Takes no arguments. Every call asks the service again, because nothing is cached in the
        ''' wrapper.
        ''' </summary>
        Function GetAllManufacturers() As List(Of Crossroads.Model.Manufacturer) Implements Crossroads.Model.IInventoryDataService.GetAllManufacturers

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetAllManufacturers()
        End Function

        ''' <summary>
        ''' The arguments go out as ProductId, then WareHouseID. Both are Integers, so a swap
        ''' compiles. One ProductInventory, or Nothing, is returned directly.
        ''' </summary>
        Function GetProductInventoryByProductID(ByVal ProductId As Integer, ByVal WareHouseID As Integer) As Crossroads.Model.ProductInventory Implements Crossroads.Model.IInventoryDataService.GetProductInventoryByProductID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProductInventoryByProductID(ProductId, WareHouseID)
        End Function

#End Region

        ''' <summary>
        ''' Two Integers, FoodSubcategoryID then WarehouseID, are sent. The Boolean answer comes
        ''' straight from the service.
        ''' </summary>
        Function IsFoodSubcategoryInInventory(ByVal FoodSubcategoryID As Integer, ByVal WarehouseID As Integer) As Boolean Implements Crossroads.Model.IInventoryDataService.IsFoodSubcategoryInInventory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.IsFoodSubcategoryInInventory(FoodSubcategoryID, WarehouseID)
        End Function

#Region " Warehouse  "

        ''' <summary>
        ''' ClinicID is forwarded, and one Warehouse, or Nothing, comes back unchanged.
        ''' </summary>
        Public Function GetWarehouseByClinicID(ByVal ClinicID As Integer) As Warehouse Implements Crossroads.Model.IInventoryDataService.GetWarehouseByClinicID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetWarehouseByClinicID(ClinicID)
        End Function

        ''' <summary>
        ''' Returns the proxy's List(Of ProductInventory) directly, in contrast to
        ''' GetProductInventoriesForAllClinicsByProductID, which copies its result with ToList.
        ''' </summary>
        Public Function GetProductInventoriesByWarehouseID(ByVal WarehouseID As Integer) As List(Of ProductInventory) Implements Crossroads.Model.IInventoryDataService.GetProductInventoriesByWarehouseID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProductInventoriesByWarehouseID(WarehouseID)
        End Function

        ''' <summary>
        ''' StateID is forwarded as the only argument. The Warehouse from the reply is returned as
        ''' it is.
        ''' </summary>
        Public Function GetWarehouseByStateID(ByVal StateID As Integer) As Warehouse Implements Crossroads.Model.IInventoryDataService.GetWarehouseByStateID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetWarehouseByStateID(StateID)
        End Function

        ''' <summary>
        ''' Same shape as GetWarehouseByStateID, keyed by LocalAgencyID.
        ''' </summary>
        Public Function GetWarehouseByLocalAgencyID(ByVal LocalAgencyID As Integer) As Warehouse Implements Crossroads.Model.IInventoryDataService.GetWarehouseByLocalAgencyID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetWarehouseByLocalAgencyID(LocalAgencyID)
        End Function

        ''' <summary>
        ''' LocalAgencyID comes before ProductID. Both are Integers, so the compiler will not flag
        ''' them if swapped.
        ''' </summary>
        Function GetProductInventoriesForAllClinicsByProductID(ByVal LocalAgencyID As Integer, ByVal ProductID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.ProductInventory) Implements Crossroads.Model.IInventoryDataService.GetProductInventoriesForAllClinicsByProductID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' As in GetProductInventories, a Nothing result from the service becomes an
            ' ArgumentNullException here.
            Return m_Svc.GetProductInventoriesForAllClinicsByProductID(LocalAgencyID, ProductID).ToList
        End Function

        ''' <summary>
        ''' Four Integers go out in a fixed order. Quantity is forwarded as it is, including zero or
        ''' negative values, with no check here. Apart from an exception, the Boolean result is the
        ''' only sign of the outcome.
        ''' </summary>
        Function TransactNonSerializedProduct(ByVal ProductID As Integer, ByVal ClinicID As Integer, ByVal TransactionTypeID As Integer, ByVal Quantity As Integer) As Boolean Implements Crossroads.Model.IInventoryDataService.TransactNonSerializedProduct
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.TransactNonSerializedProduct(ProductID, ClinicID, TransactionTypeID, Quantity)
        End Function

        ''' <summary>
        ''' This returns no value, so an exception from the service call is the only sign of
        ''' failure.
        ''' </summary>
        Sub UpdateWarehouseInventorySummary(ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal TransactionTypeID As Integer, ByVal ChangeAmount As Integer) Implements Crossroads.Model.IInventoryDataService.UpdateWarehouseInventorySummary
            ' ChangeAmount travels with WarehouseID, ProductID and TransactionTypeID as four
            ' Integers. The wrapper checks neither sign nor range.
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            m_Svc.UpdateWarehouseInventorySummary(WarehouseID, ProductID, TransactionTypeID, ChangeAmount)
        End Sub

        ''' <summary>
        ''' Same four Integer arguments as UpdateWarehouseInventorySummary, but this member returns
        ''' the List(Of Item) from the service, unchanged.
        ''' </summary>
        Function UpdateWarehouseSerializedProduct(ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal TransactionTypeID As Integer, ByVal ChangeAmount As Integer) As List(Of Item) Implements Crossroads.Model.IInventoryDataService.UpdateWarehouseSerializedProduct
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.UpdateWarehouseSerializedProduct(WarehouseID, ProductID, TransactionTypeID, ChangeAmount)
        End Function

        ''' <summary>
        ''' ItemIDs is serialized as a whole. Empty or duplicate entries are forwarded without
        ''' filtering.
        ''' </summary>
        Function ReturnWarehouseSerializedItems(ByVal WarehouseID As Integer, ByVal ItemIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements Crossroads.Model.IInventoryDataService.ReturnWarehouseSerializedItems
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.ReturnWarehouseSerializedItems(WarehouseID, ItemIDs)
        End Function

        ''' <summary>
        ''' count is passed through unchanged. The wrapper does not trim the list to it, so the
        ''' result holds whatever the service sends back.
        ''' </summary>
        Function GetAllAvailableSerialNumbers(ByVal warehouseID As Integer, ByVal count As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.Item) Implements Crossroads.Model.IInventoryDataService.GetAllAvailableSerialNumbers
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' As in GetProductInventories, a Nothing result from the service becomes an
            ' ArgumentNullException here.
            Return m_Svc.GetAllAvailableSerialNumbers(warehouseID, count).ToList
        End Function

        ''' <summary>
        ''' Only WarehouseID is sent. The reply is copied into a new List before it reaches the
        ''' caller.
        ''' </summary>
        Function GetAllAvailableFarmersMarketBookletSerialNumbers(ByVal WarehouseID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.Item) Implements Crossroads.Model.IInventoryDataService.GetAllAvailableFarmersMarketBookletSerialNumbers
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' As in GetProductInventories, a Nothing result from the service becomes an
            ' ArgumentNullException here.
            Return m_Svc.GetAllAvailableFarmersMarketBookletSerialNumbers(WarehouseID).ToList
        End Function

        ''' <summary>
        ''' FamilyID, WarehouseID and ProductID precede ItemIDs. The Boolean result is returned
        ''' unchanged.
        ''' </summary>
        Function IsFarmersMarketBookletsIssuanceSuccessful(ByVal FamilyID As Integer, ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal ItemIDs As List(Of Integer)) As Boolean Implements Crossroads.Model.IInventoryDataService.IsFarmersMarketBookletsIssuanceSuccessful

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If

            Return m_Svc.IsFarmersMarketBookletsIssuanceSuccessful(FamilyID, WarehouseID, ProductID, ItemIDs)

        End Function

        ''' <summary>
        ''' FromWarehouseID comes before ToWarehouseID. Both are Integers, so reversing them
        ''' compiles and is not detected here.
        ''' </summary>
        Function TransactNonSerializedProductTransfer(ByVal ProductID As Integer, ByVal FromWarehouseID As Integer, ByVal ToWarehouseID As Integer, ByVal Quantity As Integer) As Boolean Implements Crossroads.Model.IInventoryDataService.TransactNonSerializedProductTransfer
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.TransactNonSerializedProductTransfer(ProductID, FromWarehouseID, ToWarehouseID, Quantity)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns every InventoryTransferRequest in the reply, copied into
        ''' a new List.
        ''' </summary>
        Public Function GetAllInventoryTransferRequests() As System.Collections.Generic.IList(Of Crossroads.Model.InventoryTransferRequest) Implements Crossroads.Model.IInventoryDataService.GetAllInventoryTransferRequests
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' As in GetProductInventories, a Nothing result from the service becomes an
            ' ArgumentNullException here.
            Return m_Svc.GetAllInventoryTransferRequests.ToList()
        End Function

        ''' <summary>
        ''' warehouseID follows the items list. The Integer result is returned as the service gives
        ''' it.
        ''' </summary>
        Function UpdateInventoryTransaction(ByVal items As System.Collections.Generic.IList(Of Crossroads.Model.Item), ByVal warehouseID As Integer) As Integer Implements Crossroads.Model.IInventoryDataService.UpdateInventoryTransaction

            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The caller's IList is copied into a new List before it is sent. Passing Nothing for
            ' items throws ArgumentNullException here, after the faulted check and before any
            ' service call.
            Return m_Svc.UpdateInventoryTransaction(items.ToList, warehouseID)
        End Function

        ''' <summary>
        ''' Five Integers go out in a fixed order: FamilyID, IndividualID, WarehouseID, ProductID,
        ''' ItemID. None is checked here, so a 0 in any position reaches the service unchanged.
        ''' </summary>
        Function DeleteInventoryTransaction(ByVal FamilyID As Integer, ByVal IndividualID As Integer, ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal ItemID As Integer) As Boolean Implements Crossroads.Model.IInventoryDataService.DeleteInventoryTransaction
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.DeleteInventoryTransaction(FamilyID, IndividualID, WarehouseID, ProductID, ItemID)
        End Function

        ''' <summary>
        ''' Serialnr and ProductID go out in that order. The matching Item, or Nothing, is returned
        ''' directly.
        ''' </summary>
        Function GetItembySerialNumber(ByVal Serialnr As String, ByVal ProductID As Integer) As Crossroads.Model.Item Implements Crossroads.Model.IInventoryDataService.GetItembySerialNumber
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetItembySerialNumber(Serialnr, ProductID)
        End Function

        ''' <summary>
        ''' Both serial number strings are sent as given. The wrapper does not compare them, so an
        ''' ending value lower than the starting one is not rejected here.
        ''' </summary>
        Function CheckforExsistingSerialNumber(ByVal startingSerialnr As String, ByVal endingSerialnr As String, ByVal ProductID As Integer) As Boolean Implements Crossroads.Model.IInventoryDataService.CheckforExsistingSerialNumber
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.CheckforExsistingSerialNumber(startingSerialnr, endingSerialnr, ProductID)
        End Function

        ''' <summary>
        ''' Both Date values are sent unchanged, time of day included. The wrapper does not check
        ''' that PreviousInvoiceDate comes before InvoceDate.
        ''' </summary>
        Function GetNumberOfItems(ByVal PreviousInvoiceDate As Date, ByVal InvoceDate As Date, ByVal ProductTypeID As Integer, ByVal TransactionType As Integer, ByVal StateAgencyID As Integer) As Integer Implements Crossroads.Model.IInventoryDataService.GetNumberOfItems
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetNumberOfItems(PreviousInvoiceDate, InvoceDate, ProductTypeID, TransactionType, StateAgencyID)
        End Function

        ''' <summary>
        ''' The Product is serialized for the request. The Integer reply is the only value that
        ''' comes back, so the caller's Product does not change.
        ''' </summary>
        Public Function AddOrUpdateProduct(ByVal product As Product) As Integer Implements Crossroads.Model.IInventoryDataService.AddOrUpdateProduct
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateProduct(product)
        End Function

        ''' <summary>
        ''' Takes and returns IList, so callers may pass any list implementation. The ToList on the
        ''' way in produces the List handed to the proxy.
        ''' </summary>
        Public Function AddMultipleItem(ByVal items As System.Collections.Generic.IList(Of Item)) As System.Collections.Generic.IList(Of Crossroads.Model.Item) Implements Crossroads.Model.IInventoryDataService.AddMultipleItem
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' The items are copied into a List for the request, and the reply is copied again into
            ' a new List. Nothing on either side throws ArgumentNullException.
            Return m_Svc.AddMultipleItem(items.ToList()).ToList()
        End Function

        ''' <summary>
        ''' The Item is serialized, and only an Integer returns. Fields the service sets on save are
        ''' not copied back onto the argument.
        ''' </summary>
        Public Function AddOrUpdateItem(ByVal item As Item) As Integer Implements Crossroads.Model.IInventoryDataService.AddOrUpdateItem
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateItem(item)
        End Function

        ''' <summary>
        ''' Same pattern as AddOrUpdateItem: the Warehouse goes out by value over the wire, and an
        ''' Integer comes back.
        ''' </summary>
        Public Function AddOrUpdateWarehouse(ByVal warehouse As Warehouse) As Integer Implements Crossroads.Model.IInventoryDataService.AddOrUpdateWarehouse
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrUpdateWarehouse(warehouse)
        End Function

#End Region

        ''' <summary>
        ''' Returns the String from the service unchanged. Nothing and an empty string are neither
        ''' replaced nor told apart here.
        ''' </summary>
        Public Function GetEBTCardNumberbyFamilyId(ByVal familyId As Integer) As String Implements Crossroads.Model.IInventoryDataService.GetEBTCardNumberbyFamilyId
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetEBTCardNumberbyFamilyId(familyId)
        End Function

#Region " OutreachOrganization "

        ''' <summary>
        ''' The Address object and Name are sent together. The OutreachOrganization list is returned
        ''' as the proxy built it.
        ''' </summary>
        Function FindDuplicateOutreachs(ByVal Address As Address, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganization) Implements Crossroads.Model.IInventoryDataService.FindDuplicateOutreachs
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.FindDuplicateOutreachs(Address, Name)
        End Function
        ''' <summary>
        ''' OutreachName is forwarded without trimming, and the Boolean comes straight back.
        ''' </summary>
        Function DuplicateOutreachCheck(ByVal OutreachName As String) As Boolean Implements Crossroads.Model.IInventoryDataService.DuplicateOutreachCheck
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.DuplicateOutreachCheck(OutreachName)
        End Function

        ''' <summary>
        ''' Six arguments go in one call: the organization, then the contact persons, the address,
        ''' the hours, and two lists. LocalAgencies and Clinics share the type List(Of
        ''' OutreachOrganizationToClinic), so swapping them compiles and is not caught here.
        ''' </summary>
        Function InsertOrUpdateOutreachOrganization(ByVal OutreachOrganization As OutreachOrganization, ByVal OutreachOrganizationContactPersons As List(Of OutreachOrganizationContactPerson), ByVal PhysicalAddress As Address, ByVal HoursOfOperation As List(Of OutreachOrganizationHoursOfOperation), ByVal LocalAgencies As List(Of OutreachOrganizationToClinic), ByVal Clinics As List(Of OutreachOrganizationToClinic)) As OutreachOrganization Implements IInventoryDataService.InsertOrUpdateOutreachOrganization
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateOutreachOrganization(OutreachOrganization, OutreachOrganizationContactPersons, PhysicalAddress, HoursOfOperation, LocalAgencies, Clinics)
        End Function

        ''' <summary>
        ''' Four arguments are sent: the site, its contact persons, PhysicalAddress and
        ''' HoursOfOperation. The returned OutreachOrganizationSite is a separate instance from the
        ''' one passed in.
        ''' </summary>
        Function InsertOrUpdateOutreachOrganizationSite(ByVal OutreachOrganizationSite As OutreachOrganizationSite, ByVal OutreachOrganizationSiteContactPersons As List(Of OutreachOrganizationContactPerson), ByVal PhysicalAddress As Address, ByVal HoursOfOperation As List(Of OutreachOrganizationHoursOfOperation)) As OutreachOrganizationSite Implements IInventoryDataService.InsertOrUpdateOutreachOrganizationSite
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateOutreachOrganizationSite(OutreachOrganizationSite, OutreachOrganizationSiteContactPersons, PhysicalAddress, HoursOfOperation)
        End Function

        ''' <summary>
        ''' A lookup by OutreachOrganizationID. The organization, or Nothing, is returned unchanged.
        ''' </summary>
        Function GetOutreachOrganizationById(ByVal OutreachOrganizationID As Integer) As OutreachOrganization Implements IInventoryDataService.GetOutreachOrganizationById
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationById(OutreachOrganizationID)
        End Function

        ''' <summary>
        ''' Same as GetOutreachOrganizationById, but for a site ID and the site type.
        ''' </summary>
        Function GetOutreachOrganizationSiteById(ByVal OutreachOrganizationSiteID As Integer) As OutreachOrganizationSite Implements IInventoryDataService.GetOutreachOrganizationSiteById
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationSiteById(OutreachOrganizationSiteID)
        End Function

        ''' <summary>
        ''' OutreachOrganizationID is forwarded, and the List(Of OutreachOrganizationSite) is
        ''' returned without copying.
        ''' </summary>
        Function GetOutreachOrganizationSitesByOutreachOrgId(ByVal OutreachOrganizationID As Integer) As List(Of OutreachOrganizationSite) Implements IInventoryDataService.GetOutreachOrganizationSitesByOutreachOrgId
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationSitesByOutreachOrgId(OutreachOrganizationID)
        End Function

        ''' <summary>
        ''' Nothing in LocalAgencyID or ClinicID is passed on unchanged; the wrapper applies no
        ''' defaults.
        ''' </summary>
        Function GetOutreachOrganizationToClinics(ByVal OutreachOrganizationID As Integer, ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationToClinic) Implements Crossroads.Model.IInventoryDataService.GetOutreachOrganizationToClinics
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationToClinics(OutreachOrganizationID, LocalAgencyID, ClinicID)
        End Function

        ''' <summary>
        ''' A lookup with no arguments. Although written without parentheses, it calls the proxy
        ''' every time, so nothing is cached here.
        ''' </summary>
        Function GetOutreachOrganizationTypes() As List(Of Lookup.OutreachOrganizationType) Implements Crossroads.Model.IInventoryDataService.GetOutreachOrganizationTypes
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationTypes
        End Function

        ''' <summary>
        ''' Same pattern as GetOutreachOrganizationTypes, returning the site type list.
        ''' </summary>
        Function GetOutreachOrganizationSiteTypes() As List(Of Lookup.OutreachOrganizationSiteType) Implements Crossroads.Model.IInventoryDataService.GetOutreachOrganizationSiteTypes
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationSiteTypes
        End Function

        ''' <summary>
        ''' Returns the same element type, Lookup.OutreachIndividualCommunicationPreference, as
        ''' GetOutreachIndividualCommunicationPreferences, but through a different proxy operation.
        ''' </summary>
        Function GetOutreachOrganizationCommunicationPreferences() As System.Collections.Generic.List(Of Lookup.OutreachIndividualCommunicationPreference) Implements Crossroads.Model.IInventoryDataService.GetOutreachOrganizationCommunicationPreferences
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationCommunicationPreferences()
        End Function

        ''' <summary>
        ''' OutreachOrganizationID is forwarded, and the single Address from the reply is returned
        ''' directly.
        ''' </summary>
        Function GetOutreachOrganizationPhysicalAddress(ByVal OutreachOrganizationID As Integer) As Address Implements IInventoryDataService.GetOutreachOrganizationPhysicalAddress
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationPhysicalAddress(OutreachOrganizationID)
        End Function

        ''' <summary>
        ''' The site counterpart of GetOutreachOrganizationPhysicalAddress, with the same
        ''' pass-through behavior.
        ''' </summary>
        Function GetOutreachOrganizationSitePhysicalAddress(ByVal OutreachOrganizationSiteID As Integer) As Address Implements IInventoryDataService.GetOutreachOrganizationSitePhysicalAddress
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationSitePhysicalAddress(OutreachOrganizationSiteID)
        End Function

        ''' <summary>
        ''' Both IDs are nullable and sent as given, so either, both or neither may be Nothing. The
        ''' wrapper does not require one of them to be set.
        ''' </summary>
        Function GetOutreachOrganizationContactPersons(ByVal OutreachOrganizationID As System.Nullable(Of Integer), ByVal OutreachOrganizationSiteID As System.Nullable(Of Integer)) As List(Of OutreachOrganizationContactPerson) Implements IInventoryDataService.GetOutreachOrganizationContactPersons
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationContactPersons(OutreachOrganizationID, OutreachOrganizationSiteID)
        End Function

        ''' <summary>
        ''' A lookup by OutreachOrganizationContactPersonID. The contact person, or Nothing, is
        ''' returned unchanged.
        ''' </summary>
        Function GetOutreachOrganizationContactPerson(ByVal OutreachOrganizationContactPersonID As Integer) As OutreachOrganizationContactPerson Implements IInventoryDataService.GetOutreachOrganizationContactPerson
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachOrganizationContactPerson(OutreachOrganizationContactPersonID)
        End Function

        ''' <summary>
        ''' The Address is serialized, and only an Integer comes back. The argument itself is not
        ''' updated.
        ''' </summary>
        Function InsertOrUpdateAddress(ByVal Address As Address) As Integer Implements Crossroads.Model.IInventoryDataService.InsertOrUpdateAddress
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateAddress(Address)
        End Function

        ''' <summary>
        ''' Same pattern as InsertOrUpdateAddress, for a Phone.
        ''' </summary>
        Function InsertOrUpdatePhone(ByVal Phone As Phone) As Integer Implements Crossroads.Model.IInventoryDataService.InsertOrUpdatePhone
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdatePhone(Phone)
        End Function

        ''' <summary>
        ''' Same pattern again, for a Person. The Integer reply is the only data returned.
        ''' </summary>
        Function InsertOrUpdatePerson(ByVal Person As Person) As Integer Implements Crossroads.Model.IInventoryDataService.InsertOrUpdatePerson
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdatePerson(Person)
        End Function

        ''' <summary>
        ''' The Manufacturer is serialized, and an Integer comes back. The caller's object keeps its
        ''' original values.
        ''' </summary>
        Function InsertOrUpdateManufacturer(ByVal Manufacturer As Manufacturer) As Integer Implements Crossroads.Model.IInventoryDataService.InsertOrUpdateManufacturer
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateManufacturer(Manufacturer)
        End Function

        ''' <summary>
        ''' The contact person is sent whole, and the Integer reply is returned unchanged.
        ''' </summary>
        Function InsertOrUpdateOrganizationContactPerson(ByVal ContactPerson As OutreachOrganizationContactPerson) As Integer Implements Crossroads.Model.IInventoryDataService.InsertOrUpdateOrganizationContactPerson
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateOrganizationContactPerson(ContactPerson)
        End Function

        ''' <summary>
        ''' This returns no value, so an exception from the service call is the only sign of
        ''' failure.
        ''' </summary>
        Sub DeleteOutreachOrganizationToClinic(ByVal OutreachOrganizationToClinicID As Integer) Implements Crossroads.Model.IInventoryDataService.DeleteOutreachOrganizationToClinic
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            m_Svc.DeleteOutreachOrganizationToClinic(OutreachOrganizationToClinicID)
        End Sub

        ''' <summary>
        ''' Like DeleteOutreachOrganizationToClinic, this returns nothing. An exception from the
        ''' call is the only failure signal.
        ''' </summary>
        Sub DeleteOutreachOrganizationSite(ByVal OutreachOrganizationSiteID As Integer) Implements Crossroads.Model.IInventoryDataService.DeleteOutreachOrganizationSite
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            m_Svc.DeleteOutreachOrganizationSite(OutreachOrganizationSiteID)
        End Sub

        ''' <summary>
        ''' Takes the whole contact person object rather than an ID, unlike
        ''' DeleteOutreachOrganizationSiteContactPerson below. The object is serialized and sent as
        ''' it is.
        ''' </summary>
        Sub DeleteOutreachOrganizationContactPerson(ByVal contactPerson As OutreachOrganizationContactPerson) Implements Crossroads.Model.IInventoryDataService.DeleteOutreachOrganizationContactPerson
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            m_Svc.DeleteOutreachOrganizationContactPerson(contactPerson)
        End Sub

        ''' <summary>
        ''' Only the ID is sent. As a Sub, it reports failure only by throwing.
        ''' </summary>
        Sub DeleteOutreachOrganizationSiteContactPerson(ByVal OutreachOrganizationContactPersonID As Integer) Implements Crossroads.Model.IInventoryDataService.DeleteOutreachOrganizationSiteContactPerson
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            m_Svc.DeleteOutreachOrganizationSiteContactPerson(OutreachOrganizationContactPersonID)
        End Sub

        ''' <summary>
        ''' The nullable filters and both lists are passed on as given, including Nothing.
        ''' </summary>
        Function SearchOutreachOrganization(ByVal OutreachOrganizationId As System.Nullable(Of Integer), ByVal OutreachOrganizationTypeId As System.Nullable(Of Integer), ByVal OutreachOrganizationName As String, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencies As System.Collections.Generic.List(Of Integer), ByVal Clinics As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSearchResults) Implements Crossroads.Model.IInventoryDataService.SearchOutreachOrganization
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            ' Six positional arguments, three of them Nullable(Of Integer) and two List(Of
            ' Integer). LocalAgencies and Clinics share a type, so their order must be kept.
            Return m_Svc.SearchOutreachOrganization(OutreachOrganizationId, OutreachOrganizationTypeId, OutreachOrganizationName, StateAgencyID, LocalAgencies, Clinics)
        End Function

#End Region

#Region " OutreachCampaign "

        ''' <summary>
        ''' The campaign is serialized, and a new OutreachCampaign instance comes back from the
        ''' reply. Read saved values from the return value.
        ''' </summary>
        Function InsertOrUpdateOutreachCampaign(ByVal OutreachCampaign As OutreachCampaign) As OutreachCampaign Implements IInventoryDataService.InsertOrUpdateOutreachCampaign
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateOutreachCampaign(OutreachCampaign)
        End Function

        ''' <summary>
        ''' Same save pattern as InsertOrUpdateOutreachCampaign, for an activity object.
        ''' </summary>
        Function InsertOrUpdateOutreachCampaignActivity(ByVal OutreachCampaignActivity As OutreachCampaignActivity) As OutreachCampaignActivity Implements IInventoryDataService.InsertOrUpdateOutreachCampaignActivity
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.InsertOrUpdateOutreachCampaignActivity(OutreachCampaignActivity)
        End Function

        ''' <summary>
        ''' The whole criteria object is sent. The List(Of OutreachCampaign) is returned directly.
        ''' </summary>
        Function SearchOutreachCampaigns(ByVal SearchCriteria As OutreachCampaignSearchCriteria) As List(Of OutreachCampaign) Implements IInventoryDataService.SearchOutreachCampaigns
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SearchOutreachCampaigns(SearchCriteria)
        End Function

        ''' <summary>
        ''' OutreachCampaignID is forwarded. The statistic rows are returned exactly as the proxy
        ''' deserialized them.
        ''' </summary>
        Function GetOutreachCampaignTotalFamilies(ByVal OutreachCampaignID As Integer) As List(Of OutreachCampaignStatisticResult) Implements IInventoryDataService.GetOutreachCampaignTotalFamilies
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachCampaignTotalFamilies(OutreachCampaignID)
        End Function

        ''' <summary>
        ''' CampaignStartDate is sent with its time part. Nothing here truncates it to a date.
        ''' </summary>
        Function GetCertificationsBeforeOutreachCampaign(ByVal CampaignStartDate As Date) As List(Of Certification) Implements Crossroads.Model.IInventoryDataService.GetCertificationsBeforeOutreachCampaign
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetCertificationsBeforeOutreachCampaign(CampaignStartDate)
        End Function

        ''' <summary>
        ''' A lookup by OutreachCampaignID. The campaign, or Nothing, is returned unchanged.
        ''' </summary>
        Function GetOutreachCampaignByID(ByVal OutreachCampaignID As Integer) As OutreachCampaign Implements Crossroads.Model.IInventoryDataService.GetOutreachCampaignByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachCampaignByID(OutreachCampaignID)
        End Function

        ''' <summary>
        ''' CurrentClinicID is forwarded, and the campaign list from the service is returned without
        ''' change.
        ''' </summary>
        Function GetValidOutreachCampaigns(ByVal CurrentClinicID As Integer) As List(Of OutreachCampaign) Implements Crossroads.Model.IInventoryDataService.GetValidOutreachCampaigns
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetValidOutreachCampaigns(CurrentClinicID)
        End Function

        ''' <summary>
        ''' A lookup by OutreachCampaignActivityID, with the same pass-through behavior as
        ''' GetOutreachCampaignByID.
        ''' </summary>
        Function GetOutreachCampaignActivityByID(ByVal OutreachCampaignActivityID As Integer) As OutreachCampaignActivity Implements Crossroads.Model.IInventoryDataService.GetOutreachCampaignActivityByID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetOutreachCampaignActivityByID(OutreachCampaignActivityID)
        End Function

#End Region

        ''' <summary>
        ''' No arguments are sent, and the list is returned without copying.
        ''' </summary>
        Function GetAllOutreachOrganizations() As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganization) Implements Crossroads.Model.IInventoryDataService.GetAllOutreachOrganizations
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetAllOutreachOrganizations
        End Function
        ''' <summary>
        ''' OutreachOrganizationID is forwarded. The List(Of OutreachOrganizationSite) is returned
        ''' as the proxy built it.
        ''' </summary>
        Function GetAllOutreachSitesByOrganizationID(ByVal OutreachOrganizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSite) Implements Crossroads.Model.IInventoryDataService.GetAllOutreachSitesByOrganizationID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetAllOutreachSitesByOrganizationID(OutreachOrganizationID)
        End Function

#Region " ProxyOrders "

        ''' <summary>
        ''' requestID is forwarded. One InventoryTransferRequest, or Nothing, comes back directly.
        ''' </summary>
        Public Function GetInventoryTransferRequest(ByVal requestID As Integer) As Crossroads.Model.InventoryTransferRequest Implements Crossroads.Model.IInventoryDataService.GetInventoryTransferRequest
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetInventoryTransferRequest(requestID)
        End Function

        ''' <summary>
        ''' ParentRequestID is the only argument. The InventoryTransferRequest from the reply is
        ''' returned unchanged.
        ''' </summary>
        Public Function GetProxyOrderByParentOrderID(ByVal ParentRequestID As Integer) As Crossroads.Model.InventoryTransferRequest Implements Crossroads.Model.IInventoryDataService.GetProxyOrderByParentOrderID
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetProxyOrderByParentOrderID(ParentRequestID)
        End Function

        ''' <summary>
        ''' The request is serialized, and only an Integer returns. The caller's request object is
        ''' not updated by the call.
        ''' </summary>
        Public Function SaveInventoryTransferRequest(ByVal request As Crossroads.Model.InventoryTransferRequest) As Integer Implements Crossroads.Model.IInventoryDataService.SaveInventoryTransferRequest
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveInventoryTransferRequest(request)
        End Function
#End Region

        ''' <summary>
        ''' CardNumber and ProductTypeID are sent in that order. CardNumber is not trimmed or
        ''' reformatted before the Boolean answer comes back.
        ''' </summary>
        Function IsCardNumberAlreadyUsed(ByVal CardNumber As String, ByVal ProductTypeID As Integer) As Boolean Implements Crossroads.Model.IInventoryDataService.IsCardNumberAlreadyUsed
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.IsCardNumberAlreadyUsed(CardNumber, ProductTypeID)
        End Function

#Region "OnlineEducation"
        ''' <summary>
        ''' Each entry is a Tuple(Of Integer, Integer, String, Date) whose fields have no names
        ''' here. Callers read them as Item1 to Item4, in the order the service fills them.
        ''' </summary>
        Public Function GetMockParticipantsActiveCardDetails(ByVal IsEducationBuy As Boolean) As List(Of System.Tuple(Of Integer, Integer, String, Date)) Implements Crossroads.Model.IInventoryDataService.GetMockParticipantsActiveCardDetails
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetMockParticipantsActiveCardDetails(IsEducationBuy)
        End Function

        ''' <summary>
        ''' ExpirationDate is sent unchanged, time included. The Boolean result is relayed as it
        ''' comes back.
        ''' </summary>
        Public Function CancelExpiredReservations(ByVal ExpirationDate As Date) As Boolean Implements Crossroads.Model.IInventoryDataService.CancelExpiredReservations
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.CancelExpiredReservations(ExpirationDate)
        End Function

#End Region

#Region " MCH ProductInventories "

        ''' <summary>
        ''' FTPDate and FileDirectory are sent as given. The wrapper does no file or network work of
        ''' its own, only the WCF call.
        ''' </summary>
        Function GetMCHProductInventoryFromFTP(ByVal FTPDate As Date, ByVal FileDirectory As String) As Boolean Implements Crossroads.Model.IInventoryDataService.GetMCHProductInventoryFromFTP
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetMCHProductInventoryFromFTP(FTPDate, FileDirectory)
        End Function

        ''' <summary>
        ''' No arguments are sent, and the List(Of MCHProductInventory) is returned without copying.
        ''' </summary>
        Function GetAllMCHProductInventory() As List(Of MCHProductInventory) Implements Crossroads.Model.IInventoryDataService.GetAllMCHProductInventory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetAllMCHProductInventory
        End Function
#End Region

#Region "CAP"
        ''' <summary>
        ''' The CAPOrderData object is serialized. The Integer reply is the only value returned.
        ''' </summary>
        Public Function AddOrInsertCAPOrderData(ByVal CAPOrder As Crossroads.Model.CAPOrderData) As Integer Implements Crossroads.Model.IInventoryDataService.AddOrInsertCAPOrderData
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.AddOrInsertCAPOrderData(CAPOrder)
        End Function

        ''' <summary>
        ''' No arguments. All the work happens at the service, and the wrapper only relays the
        ''' Boolean.
        ''' </summary>
        Public Function PerformCAPOrderFTPTransfer() As Boolean Implements Crossroads.Model.IInventoryDataService.PerformCAPOrderFTPTransfer
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.PerformCAPOrderFTPTransfer
        End Function

        ''' <summary>
        ''' WarehouseID is forwarded, and the Boolean answer is returned unchanged.
        ''' </summary>
        Public Function CheckForLowInventory(ByVal WarehouseID As Integer) As Boolean Implements Crossroads.Model.IInventoryDataService.CheckForLowInventory
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.CheckForLowInventory(WarehouseID)
        End Function

        ''' <summary>
        ''' WICFamilyID is a String, while the warehouse IDs go as a List(Of Integer). StartDate and
        ''' EndDate are not checked for order here.
        ''' </summary>
        Function GetAllIssuedFormulaByWarehouses(ByVal WarehouseIDs As List(Of Integer), ByVal WICFamilyID As String, ByVal StartDate As Date, ByVal EndDate As Date) As List(Of FormulaIssued) Implements IInventoryDataService.GetAllIssuedFormulaByWarehouses
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If

            Return m_Svc.GetAllIssuedFormulaByWarehouses(WarehouseIDs, WICFamilyID, StartDate, EndDate)
        End Function

        ''' <summary>
        ''' No arguments are sent. The List(Of Warehouse) is returned as the proxy built it.
        ''' </summary>
        Function GetAllWarehouses() As List(Of Warehouse) Implements IInventoryDataService.GetAllWarehouses
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If

            Return m_Svc.GetAllWarehouses()
        End Function

        ''' <summary>
        ''' FoodInstrumentIDList is serialized as a whole, with empty lists and duplicates
        ''' forwarded. The CAPOrderData list comes back unchanged.
        ''' </summary>
        Function GetCAPOrderDataByFoodInstrumentIDList(ByVal FoodInstrumentIDList As List(Of Integer)) As List(Of CAPOrderData) Implements IInventoryDataService.GetCAPOrderDataByFoodInstrumentIDList
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If

            Return m_Svc.GetCAPOrderDataByFoodInstrumentIDList(FoodInstrumentIDList)
        End Function
#End Region

        ''' <summary>
        ''' Nothing in ID is passed on unchanged; the wrapper does not decide what an unset ID
        ''' means.
        ''' </summary>
        Function IsManufacturerNameAvailable(ByVal ID As System.Nullable(Of Integer), ByVal Name As String) As Boolean Implements Crossroads.Model.IInventoryDataService.IsManufacturerNameAvailable
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.IsManufacturerNameAvailable(ID, Name)
        End Function

#Region " Farmers Market Card Issuance "

        ''' <summary>
        ''' CardIssuance and FamilyID are sent together. A new FarmersMarketCardIssuance instance
        ''' comes back from the reply.
        ''' </summary>
        Function SaveFarmersMarketCardIssuance(ByVal CardIssuance As FarmersMarketCardIssuance, ByVal FamilyID As Integer) As FarmersMarketCardIssuance Implements Crossroads.Model.IInventoryDataService.SaveFarmersMarketCardIssuance
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveFarmersMarketCardIssuance(CardIssuance, FamilyID)
        End Function

        ''' <summary>
        ''' Same shape as SaveFarmersMarketCardIssuance, but the Integer is IndividualID. Both take
        ''' the same argument types, so the caller must pick the right member.
        ''' </summary>
        Function SaveFarmersMarketFosterCardIssuance(ByVal CardIssuance As FarmersMarketCardIssuance, ByVal IndividualID As Integer) As FarmersMarketCardIssuance Implements Crossroads.Model.IInventoryDataService.SaveFarmersMarketFosterCardIssuance
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveFarmersMarketFosterCardIssuance(CardIssuance, IndividualID)
        End Function

        ''' <summary>
        ''' Only the CardIssuance is sent. As with the other saves, the returned instance, not the
        ''' argument, carries what the service produced.
        ''' </summary>
        Function SaveFarmersMarketCardIssuanceNoFamily(ByVal CardIssuance As FarmersMarketCardIssuance) As FarmersMarketCardIssuance Implements Crossroads.Model.IInventoryDataService.SaveFarmersMarketCardIssuanceNoFamily
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveFarmersMarketCardIssuanceNoFamily(CardIssuance)
        End Function

#End Region

#Region " Farmers Market Card Deactivation "

        ''' <summary>
        ''' Two Integers, then IsEBTEnabled and IsDisconnected. The two Booleans share a type, so
        ''' their order must match the proxy exactly.
        ''' </summary>
        Function GetFarmersMarketCardDeactivationsByFamily(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal IsEBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As List(Of FarmersMarketCardDeactivation) Implements Crossroads.Model.IInventoryDataService.GetFarmersMarketCardDeactivationsByFamily
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketCardDeactivationsByFamily(FamilyID, ProductTypeID, IsEBTEnabled, IsDisconnected)
        End Function

        ''' <summary>
        ''' Same layout as GetFarmersMarketCardDeactivationsByFamily, keyed by IndividualID. The
        ''' list is returned without copying.
        ''' </summary>
        Function GetFarmersMarketFosterCardDeactivations(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal IsEBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As List(Of FarmersMarketCardDeactivation) Implements Crossroads.Model.IInventoryDataService.GetFarmersMarketFosterCardDeactivations
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketFosterCardDeactivations(IndividualID, ProductTypeID, IsEBTEnabled, IsDisconnected)
        End Function

        ''' <summary>
        ''' Four Integers in a row, so a swap compiles unnoticed. The proxy receives FamilyID,
        ''' CardIssuanceID, InventoryTransactionID, DeactivateReasonID in that order.
        ''' </summary>
        Function SaveFarmersMarketCardDeactivation(ByVal FamilyID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As FarmersMarketCardDeactivation Implements Crossroads.Model.IInventoryDataService.SaveFarmersMarketCardDeactivation
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveFarmersMarketCardDeactivation(FamilyID, CardIssuanceID, InventoryTransactionID, DeactivateReasonID)
        End Function

        ''' <summary>
        ''' Identical layout to SaveFarmersMarketCardDeactivation, except that the first Integer is
        ''' IndividualID.
        ''' </summary>
        Function SaveFarmersMarketFosterCardDeactivation(ByVal IndividualID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As FarmersMarketCardDeactivation Implements Crossroads.Model.IInventoryDataService.SaveFarmersMarketFosterCardDeactivation
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.SaveFarmersMarketFosterCardDeactivation(IndividualID, CardIssuanceID, InventoryTransactionID, DeactivateReasonID)
        End Function

        ''' <summary>
        ''' IndividualID, ProductTypeID and two Booleans are forwarded. The List(Of
        ''' FarmersMarketCardIssuance) comes back directly.
        ''' </summary>
        Function GetFarmersMarketActiveFosterChildCardHolders(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal IsEBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As List(Of FarmersMarketCardIssuance) Implements Crossroads.Model.IInventoryDataService.GetFarmersMarketActiveFosterChildCardHolders
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketActiveFosterChildCardHolders(IndividualID, ProductTypeID, IsEBTEnabled, ISDisconnected)
        End Function

        ''' <summary>
        ''' The family counterpart of GetFarmersMarketActiveFosterChildCardHolders. Its arguments
        ''' and result pass through the same way.
        ''' </summary>
        Function GetFarmersMarketActiveCardHolders(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal IsEBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As List(Of FarmersMarketCardIssuance) Implements Crossroads.Model.IInventoryDataService.GetFarmersMarketActiveCardHolders
            If m_Svc.InnerChannel.State = CommunicationState.Faulted Then
                CreateServiceClient()
            End If
            Return m_Svc.GetFarmersMarketActiveCardHolders(FamilyID, ProductTypeID, IsEBTEnabled, ISDisconnected)
        End Function

#End Region

#End Region

    End Class
End Namespace
