' Exposes each operation of the inventory data service contract to client code as an ordinary
' blocking method. Each wrapper reads MyBase.Channel, the one proxy channel that ClientBase keeps
' for this instance, and passes its arguments through unchanged. The reply is deserialized into
' new objects and returned, and faults or transport errors surface as exceptions. The constructors
' only decide where the endpoint, binding and address come from; nothing is sent until the first
' operation call opens the channel. Every call on an instance shares that channel, so the
' instance's lifetime is the channel's: make the calls, then Close, or Abort once it has faulted.
Namespace InventoryDataService
    
    ''' <summary>
    ''' Typed proxy for the inventory data service; every member passes its arguments unchanged to
    ''' Channel and returns the reply as is, with no checks, caching or retries on this side. One
    ''' instance owns one channel, so close it when done. If a call throws a communication or
    ''' timeout error, the channel is faulted and cannot be reused: abort this instance and create a
    ''' new one. DebuggerStepThrough makes the debugger step over these wrappers, so to inspect a
    ''' failing call, break on the thrown exception instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class InventoryDataServiceClient
        Inherits System.ServiceModel.ClientBase(Of InventoryDataService.IInventoryDataService)
        Implements InventoryDataService.IInventoryDataService
        
        ''' <summary>
        ''' Reads this contract's endpoint from the application configuration file. Construction
        ''' fails if no endpoint is configured for the contract, or if more than one is and none is
        ''' named.
        ''' </summary>
        Public Sub New()
            ' Construction only prepares the channel factory from configuration and attempts no
            ' connection. An unreachable or misnamed host therefore goes unnoticed until the first
            ' operation call throws.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match the name attribute of an endpoint element configured for this
        ''' contract in the application configuration file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Several instances may use the same endpoint name, and each still owns its own
            ' channel. Closing or aborting one instance leaves the others usable.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviors still come from the named configuration entry; only the address is
        ''' replaced. The string must be an absolute URI, or construction fails before any call is
        ''' made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The configured address is overridden for this instance only. Other instances built
            ' from the same endpoint name keep the address written in configuration.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller builds the EndpointAddress, so an identity
        ''' or headers can be attached to it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' EndpointAddress is immutable, so one instance built by the caller can be handed to
            ' many clients without one client's use changing what another sends to.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from configuration, so the binding's timeouts and quotas are all the
        ''' caller's. The default MaxReceivedMessageSize of 65536 bytes is easily exceeded by the
        ''' list-returning calls below.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Because no configuration entry is read, credentials and behaviors have to be set on
            ' this instance before the first call. The channel is built from them when it opens.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The first call through Channel opens the channel. Each member is a blocking request that
        ''' waits for the reply or until the binding's SendTimeout, which defaults to one minute. A
        ''' False result is the service's answer; a transport failure throws instead of returning
        ''' False.
        ''' </summary>
        Public Function CheckForLowInventory(ByVal WarehouseID As Integer) As Boolean Implements InventoryDataService.IInventoryDataService.CheckForLowInventory
            ' WarehouseID is a plain Integer. An unset variable therefore arrives at the service
            ' as 0, and this side cannot tell 0 from a missing value.
            Return MyBase.Channel.CheckForLowInventory(WarehouseID)
        End Function
        
        ''' <summary>
        ''' The whole WarehouseIDs list goes into one request message, so a long list grows the
        ''' request. Nothing and an empty list serialize differently. StartDate and EndDate keep
        ''' their DateTimeKind on the wire, and a Local value carries the client's UTC offset.
        ''' </summary>
        Public Function GetAllIssuedFormulaByWarehouses(ByVal WarehouseIDs As System.Collections.Generic.List(Of Integer), ByVal WICFamilyID As String, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FormulaIssued) Implements InventoryDataService.IInventoryDataService.GetAllIssuedFormulaByWarehouses
            ' The returned List and its FormulaIssued elements are built from the reply. Changing
            ' them on the client has no effect on anything the service holds.
            Return MyBase.Channel.GetAllIssuedFormulaByWarehouses(WarehouseIDs, WICFamilyID, StartDate, EndDate)
        End Function
        
        ''' <summary>
        ''' The full set arrives in one reply, so its size is bounded by the binding's
        ''' MaxReceivedMessageSize and not by anything here.
        ''' </summary>
        Public Function GetAllWarehouses() As System.Collections.Generic.List(Of Crossroads.Model.Warehouse) Implements InventoryDataService.IInventoryDataService.GetAllWarehouses
            ' As a worked case, with MaxReceivedMessageSize left at 65536 bytes, a reply of 70000
            ' bytes is rejected on receipt. This call then throws instead of returning a partial
            ' list.
            Return MyBase.Channel.GetAllWarehouses
        End Function
        
        ''' <summary>
        ''' The whole FoodInstrumentIDList goes in one request, and the matching CAPOrderData rows
        ''' come back in one reply. Whether no match arrives as an empty list or as Nothing depends
        ''' on what the service sends, so callers should handle both.
        ''' </summary>
        Public Function GetCAPOrderDataByFoodInstrumentIDList(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CAPOrderData) Implements InventoryDataService.IInventoryDataService.GetCAPOrderDataByFoodInstrumentIDList
            Return MyBase.Channel.GetCAPOrderDataByFoodInstrumentIDList(FoodInstrumentIDList)
        End Function
        
        ''' <summary>
        ''' A Nothing ID is sent as an absent value, which is not the same as sending 0.
        ''' </summary>
        Public Function IsManufacturerNameAvailable(ByVal ID As System.Nullable(Of Integer), ByVal Name As String) As Boolean Implements InventoryDataService.IInventoryDataService.IsManufacturerNameAvailable
            ' Name is forwarded unchanged. Any trimming or case folding the comparison needs must
            ' happen before this call or on the service.
            Return MyBase.Channel.IsManufacturerNameAvailable(ID, Name)
        End Function
        
        ''' <summary>
        ''' The lookup list is fetched again on every call because nothing is cached here. Callers
        ''' that need it repeatedly should keep the result themselves.
        ''' </summary>
        Public Function GetOutreachIndividualCommunicationPreferences() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.OutreachIndividualCommunicationPreference) Implements InventoryDataService.IInventoryDataService.GetOutreachIndividualCommunicationPreferences
            Return MyBase.Channel.GetOutreachIndividualCommunicationPreferences
        End Function
        
        ''' <summary>
        ''' Despite the plural name, this takes one ProductTypeID and returns a single ProductType.
        ''' A Nothing reply is passed straight back.
        ''' </summary>
        Public Function GetProductTypes(ByVal ProductTypeID As Integer) As Crossroads.Model.ProductType Implements InventoryDataService.IInventoryDataService.GetProductTypes
            Return MyBase.Channel.GetProductTypes(ProductTypeID)
        End Function
        
        ''' <summary>
        ''' GetBreastPumps, GetBreastPumpSupplies and GetProductTypesByIsBreastPump each return
        ''' ProductType lists with no arguments. How each list is selected is decided by the
        ''' service, not by anything here.
        ''' </summary>
        Public Function GetBreastPumps() As System.Collections.Generic.List(Of Crossroads.Model.ProductType) Implements InventoryDataService.IInventoryDataService.GetBreastPumps
            Return MyBase.Channel.GetBreastPumps
        End Function
        
        ''' <summary>
        ''' A separate request from GetBreastPumps, so the two lists can reflect different moments
        ''' if stock data changes between the calls.
        ''' </summary>
        Public Function GetBreastPumpSupplies() As System.Collections.Generic.List(Of Crossroads.Model.ProductType) Implements InventoryDataService.IInventoryDataService.GetBreastPumpSupplies
            Return MyBase.Channel.GetBreastPumpSupplies
        End Function
        
        ''' <summary>
        ''' Keyed by WarehouseID, for example one obtained from GetWareHouseIDByClinicID when only a
        ''' clinic is known. The rows come back as BreastPumpIssuanceInventory objects.
        ''' </summary>
        Public Function GetBreastPumpIssuanceInventoryByWarehouseID(ByVal WarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceInventory) Implements InventoryDataService.IInventoryDataService.GetBreastPumpIssuanceInventoryByWarehouseID
            Return MyBase.Channel.GetBreastPumpIssuanceInventoryByWarehouseID(WarehouseID)
        End Function
        
        ''' <summary>
        ''' The ProductType argument is serialized into the request, so the caller's instance is
        ''' never updated by the call. Read whatever the service stored from the returned
        ''' ProductType instead.
        ''' </summary>
        Public Function InsertOrUpdateProductType(ByVal ProductType As Crossroads.Model.ProductType) As Crossroads.Model.ProductType Implements InventoryDataService.IInventoryDataService.InsertOrUpdateProductType
            Return MyBase.Channel.InsertOrUpdateProductType(ProductType)
        End Function
        
        ''' <summary>
        ''' IsAll is a plain Boolean, so only two choices exist. Which products the False case
        ''' includes is decided by the service.
        ''' </summary>
        Public Function GetProductTypesByStatus(ByVal IsAll As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.ProductType) Implements InventoryDataService.IInventoryDataService.GetProductTypesByStatus
            Return MyBase.Channel.GetProductTypesByStatus(IsAll)
        End Function
        
        ''' <summary>
        ''' Takes no flag, unlike GetProductTypesByStatus above. The selection rule lives entirely
        ''' on the service.
        ''' </summary>
        Public Function GetProductTypesByIsBreastPump() As System.Collections.Generic.List(Of Crossroads.Model.ProductType) Implements InventoryDataService.IInventoryDataService.GetProductTypesByIsBreastPump
            Return MyBase.Channel.GetProductTypesByIsBreastPump
        End Function
        
        ''' <summary>
        ''' Nothing here reserves the returned value. A later save is a separate request, and
        ''' another caller may get the same value in between.
        ''' </summary>
        Public Function GetTheNextAvailableTypeIdentifier() As Integer Implements InventoryDataService.IInventoryDataService.GetTheNextAvailableTypeIdentifier
            Return MyBase.Channel.GetTheNextAvailableTypeIdentifier
        End Function
        
        ''' <summary>
        ''' The check and any later save are separate requests, so the answer can change before the
        ''' save arrives.
        ''' </summary>
        Public Function IsProductNameAvailable(ByVal TypeName As String) As Boolean Implements InventoryDataService.IInventoryDataService.IsProductNameAvailable
            ' A Nothing TypeName is serialized as an absent value. What that means for
            ' availability is up to the service.
            Return MyBase.Channel.IsProductNameAvailable(TypeName)
        End Function
        
        ''' <summary>
        ''' Returns a list for ProductId. GetProductInventoryByProductID further down narrows the
        ''' lookup with a WareHouseID and returns a single object instead.
        ''' </summary>
        Public Function GetProductInventories(ByVal ProductId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventory) Implements InventoryDataService.IInventoryDataService.GetProductInventories
            Return MyBase.Channel.GetProductInventories(ProductId)
        End Function
        
        ''' <summary>
        ''' Lists Items by ProductId. GetItemsByIDList and GetItem below fetch by item keys instead.
        ''' </summary>
        Public Function GetItems(ByVal ProductId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Item) Implements InventoryDataService.IInventoryDataService.GetItems
            Return MyBase.Channel.GetItems(ProductId)
        End Function
        
        ''' <summary>
        ''' The whole ItemIDList is sent in one request, duplicates included. Whether the reply
        ''' repeats an Item for a repeated ID is up to the service.
        ''' </summary>
        Public Function GetItemsByIDList(ByVal ItemIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Item) Implements InventoryDataService.IInventoryDataService.GetItemsByIDList
            Return MyBase.Channel.GetItemsByIDList(ItemIDList)
        End Function
        
        ''' <summary>
        ''' No check is made on the reply. If the service sends no Product, the caller gets Nothing
        ''' rather than an exception.
        ''' </summary>
        Public Function GetProduct(ByVal ProductID As Integer) As Crossroads.Model.Product Implements InventoryDataService.IInventoryDataService.GetProduct
            Return MyBase.Channel.GetProduct(ProductID)
        End Function
        
        ''' <summary>
        ''' Same single-object pattern as GetProduct, keyed by ItemID. A Nothing reply reaches the
        ''' caller unchanged.
        ''' </summary>
        Public Function GetItem(ByVal ItemID As Integer) As Crossroads.Model.Item Implements InventoryDataService.IInventoryDataService.GetItem
            Return MyBase.Channel.GetItem(ItemID)
        End Function
        
        ''' <summary>
        ''' Looks an Item up by SerialNumber within a ProductTypeID. GetItembySerialNumber further
        ''' down pairs the serial with a ProductID instead, so use the overload that matches the key
        ''' you hold.
        ''' </summary>
        Public Function GetItemByProductType(ByVal SerialNumber As String, ByVal ProductTypeID As Integer) As Crossroads.Model.Item Implements InventoryDataService.IInventoryDataService.GetItemByProductType
            Return MyBase.Channel.GetItemByProductType(SerialNumber, ProductTypeID)
        End Function
        
        ''' <summary>
        ''' ProductID, CardNumber and ItemName go out as three separate values rather than as an
        ''' Item. The Item returned is built from the service's reply.
        ''' </summary>
        Public Function SaveItem(ByVal ProductID As Integer, ByVal CardNumber As String, ByVal ItemName As String) As Crossroads.Model.Item Implements InventoryDataService.IInventoryDataService.SaveItem
            Return MyBase.Channel.SaveItem(ProductID, CardNumber, ItemName)
        End Function
        
        ''' <summary>
        ''' The warehouse lookups by clinic, state and local agency below also return a Warehouse.
        ''' This one takes the warehouse key itself.
        ''' </summary>
        Public Function GetWarehouseByWarehouseID(ByVal WarehouseID As Integer) As Crossroads.Model.Warehouse Implements InventoryDataService.IInventoryDataService.GetWarehouseByWarehouseID
            Return MyBase.Channel.GetWarehouseByWarehouseID(WarehouseID)
        End Function
        
        ''' <summary>
        ''' The result is a non-nullable Integer, so "no match" cannot come back as Nothing.
        ''' Whatever value the service sends for that case reaches the caller unchanged.
        ''' </summary>
        Public Function GetWareHouseIDByClinicID(ByVal ClinicID As Integer) As Integer Implements InventoryDataService.IInventoryDataService.GetWareHouseIDByClinicID
            Return MyBase.Channel.GetWareHouseIDByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' One InventoryTransaction by its ID. A Nothing reply is passed through with no check.
        ''' </summary>
        Public Function GetInventoryTransaction(ByVal InventoryTransactionID As Integer) As Crossroads.Model.InventoryTransaction Implements InventoryDataService.IInventoryDataService.GetInventoryTransaction
            Return MyBase.Channel.GetInventoryTransaction(InventoryTransactionID)
        End Function
        
        ''' <summary>
        ''' Returns one ProductInventory by its own ID. GetProductInventoryByProductID below finds
        ''' one by product and warehouse instead.
        ''' </summary>
        Public Function GetProductInventory(ByVal ProductInventoryID As Integer) As Crossroads.Model.ProductInventory Implements InventoryDataService.IInventoryDataService.GetProductInventory
            Return MyBase.Channel.GetProductInventory(ProductInventoryID)
        End Function
        
        ''' <summary>
        ''' ProductTypeId is the only filter. SearchProducts below combines several optional
        ''' criteria in one request.
        ''' </summary>
        Public Function GetProducts(ByVal ProductTypeId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Product) Implements InventoryDataService.IInventoryDataService.GetProducts
            Return MyBase.Channel.GetProducts(ProductTypeId)
        End Function
        
        ''' <summary>
        ''' Nothing for ProductID is sent as an absent value, distinct from 0. ProductName and
        ''' ProductTypeIDs are likewise forwarded as Nothing when unset.
        ''' </summary>
        Public Function SearchProducts(ByVal ProductID As System.Nullable(Of Integer), ByVal ProductName As String, ByVal ProductTypeIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Product) Implements InventoryDataService.IInventoryDataService.SearchProducts
            ' An empty ProductTypeIDs list and Nothing serialize differently, so they may not
            ' filter the same way on the service.
            Return MyBase.Channel.SearchProducts(ProductID, ProductName, ProductTypeIDs)
        End Function
        
        ''' <summary>
        ''' Pairs a list of ProductIDs with one source warehouse. It returns the same
        ''' ProductInventorySearchResult rows as SearchProductInventories below.
        ''' </summary>
        Public Function GetTransferRequestProducts(ByVal ProductIDs As System.Collections.Generic.List(Of Integer), ByVal FromWarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventorySearchResult) Implements InventoryDataService.IInventoryDataService.GetTransferRequestProducts
            Return MyBase.Channel.GetTransferRequestProducts(ProductIDs, FromWarehouseID)
        End Function
        
        ''' <summary>
        ''' SearchCriteria is serialized as a whole. Any non-nullable property left unset is sent
        ''' with its default value, such as 0 or False, rather than as absent.
        ''' </summary>
        Public Function SearchProductInventories(ByVal SearchCriteria As Crossroads.Model.ProductInventorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventorySearchResult) Implements InventoryDataService.IInventoryDataService.SearchProductInventories
            Return MyBase.Channel.SearchProductInventories(SearchCriteria)
        End Function
        
        ''' <summary>
        ''' Takes the same criteria type as SearchProductInventories but returns item-level rows.
        ''' The two are separate requests, so their results can reflect different moments.
        ''' </summary>
        Public Function SearchProductInventoryItems(ByVal SearchCriteria As Crossroads.Model.ProductInventorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventoryItemSearchResult) Implements InventoryDataService.IInventoryDataService.SearchProductInventoryItems
            Return MyBase.Channel.SearchProductInventoryItems(SearchCriteria)
        End Function
        
        ''' <summary>
        ''' Each Nothing filter goes to the service as an absent value rather than 0 or False. What
        ''' an absent filter matches is decided by the service.
        ''' </summary>
        Public Function SearchInventoryTransferRequests(ByVal ToWarehouseID As System.Nullable(Of Integer), ByVal FromWarehouseID As System.Nullable(Of Integer), ByVal ctInventoryTransferRequestStatusID As System.Nullable(Of Integer), ByVal IsOrder As System.Nullable(Of Boolean), ByVal ProductTypeID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransferRequestResult) Implements InventoryDataService.IInventoryDataService.SearchInventoryTransferRequests
            ' For example, passing FromWarehouseID = 5 and Nothing for the other four sends one
            ' filter with a value. The other four go as nil elements.
            Return MyBase.Channel.SearchInventoryTransferRequests(ToWarehouseID, FromWarehouseID, ctInventoryTransferRequestStatusID, IsOrder, ProductTypeID)
        End Function
        
        ''' <summary>
        ''' The issuance goes out by value and comes back as a new object. Anything the service
        ''' filled in is found only on the returned ProductItemIssuance.
        ''' </summary>
        Public Function InsertOrUpdateProductItemIssuance(ByVal ProductItemIssuance As Crossroads.Model.ProductItemIssuance) As Crossroads.Model.ProductItemIssuance Implements InventoryDataService.IInventoryDataService.InsertOrUpdateProductItemIssuance
            Return MyBase.Channel.InsertOrUpdateProductItemIssuance(ProductItemIssuance)
        End Function
        
        ''' <summary>
        ''' This call and the next two each return one ProductItemIssuance for a different key. If
        ''' several records could match a key, the service chooses which one comes back.
        ''' </summary>
        Public Function GetProductItemIssuance(ByVal ProductItemIssuanceID As Integer) As Crossroads.Model.ProductItemIssuance Implements InventoryDataService.IInventoryDataService.GetProductItemIssuance
            Return MyBase.Channel.GetProductItemIssuance(ProductItemIssuanceID)
        End Function
        
        ''' <summary>
        ''' Keyed by ItemID, and a Nothing reply passes through unchanged.
        ''' </summary>
        Public Function GetProductItemIssuanceByItemID(ByVal ItemID As Integer) As Crossroads.Model.ProductItemIssuance Implements InventoryDataService.IInventoryDataService.GetProductItemIssuanceByItemID
            Return MyBase.Channel.GetProductItemIssuanceByItemID(ItemID)
        End Function
        
        ''' <summary>
        ''' Keyed by the InventoryTransactionID, which ties an issuance to the transaction that
        ''' recorded it.
        ''' </summary>
        Public Function GetProductItemIssuanceByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.ProductItemIssuance Implements InventoryDataService.IInventoryDataService.GetProductItemIssuanceByInventoryTransactionID
            Return MyBase.Channel.GetProductItemIssuanceByInventoryTransactionID(InventoryTransactionID)
        End Function
        
        ''' <summary>
        ''' Each element pairs a ProductItemIssuance with an Item in a System.Tuple, read by
        ''' position as Item1 and Item2. The pairing is built by the service.
        ''' </summary>
        Public Function GetIssuedBreastPumpSuppliesByIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.ProductItemIssuance, Crossroads.Model.Item)) Implements InventoryDataService.IInventoryDataService.GetIssuedBreastPumpSuppliesByIndividual
            Return MyBase.Channel.GetIssuedBreastPumpSuppliesByIndividual(IndividualID)
        End Function
        
        ''' <summary>
        ''' Returns issuance records for a family. GetItemsCurrentlyIssued below takes the same
        ''' FamilyID but returns search-result rows from a separate request.
        ''' </summary>
        Public Function GetCurrentProductItemIssuancesForFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductItemIssuance) Implements InventoryDataService.IInventoryDataService.GetCurrentProductItemIssuancesForFamily
            Return MyBase.Channel.GetCurrentProductItemIssuancesForFamily(FamilyID)
        End Function
        
        ''' <summary>
        ''' Returns ProductInventoryItemSearchResult rows, the same type that
        ''' SearchProductInventoryItems produces.
        ''' </summary>
        Public Function GetItemsCurrentlyIssued(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventoryItemSearchResult) Implements InventoryDataService.IInventoryDataService.GetItemsCurrentlyIssued
            Return MyBase.Channel.GetItemsCurrentlyIssued(FamilyID)
        End Function
        
        ''' <summary>
        ''' Nothing is sorted here, so the order of the transactions is whatever order the reply
        ''' carries.
        ''' </summary>
        Public Function GetInventoryTransactionByItemID(ByVal ItemID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransaction) Implements InventoryDataService.IInventoryDataService.GetInventoryTransactionByItemID
            Return MyBase.Channel.GetInventoryTransactionByItemID(ItemID)
        End Function
        
        ''' <summary>
        ''' One request carries the transaction, its detail and the DoNotModifyOnHand flag together.
        ''' No transaction is opened on this side around this or any other call.
        ''' </summary>
        Public Function WareHouseInventoryTransactionDataService(ByVal InventoryTransaction As Crossroads.Model.InventoryTransaction, ByVal InventoryTransactionDetail As Crossroads.Model.InventoryTransactionDetail, ByVal DoNotModifyOnHand As Boolean) As Crossroads.Model.InventoryTransaction Implements InventoryDataService.IInventoryDataService.WareHouseInventoryTransactionDataService
            ' The InventoryTransactionDetail argument gets nothing back from this call. To see the
            ' detail as stored, read it again with
            ' GetInventoryTransactionDetailByInventoryTransactionID.
            Return MyBase.Channel.WareHouseInventoryTransactionDataService(InventoryTransaction, InventoryTransactionDetail, DoNotModifyOnHand)
        End Function
        
        ''' <summary>
        ''' The whole list travels in a single request, so its size counts against the binding's
        ''' message quotas.
        ''' </summary>
        Public Function MultipleInventoryTransactionDataService(ByVal MultipleInventoryTransactionAndDetail As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransactionAndDetail)) As Boolean Implements InventoryDataService.IInventoryDataService.MultipleInventoryTransactionDataService
            ' A single Boolean comes back. A False result does not say which entries in the list
            ' were or were not applied.
            Return MyBase.Channel.MultipleInventoryTransactionDataService(MultipleInventoryTransactionAndDetail)
        End Function
        
        ''' <summary>
        ''' Saving a transaction here and its detail through SaveOrUpdateInventoryTransactionDetail
        ''' takes two requests. If the second fails, the first stays saved as far as this client is
        ''' concerned.
        ''' </summary>
        Public Function SaveOrUpdateInventoryTransaction(ByVal InventoryTransaction As Crossroads.Model.InventoryTransaction) As Integer Implements InventoryDataService.IInventoryDataService.SaveOrUpdateInventoryTransaction
            ' The Integer result is passed through as received. Its meaning is set by the service.
            Return MyBase.Channel.SaveOrUpdateInventoryTransaction(InventoryTransaction)
        End Function
        
        ''' <summary>
        ''' Sends the set by value and returns the service's version. GetInventoryTransactionSet and
        ''' GetInventoryTransactionSetByOrderId below read a set back.
        ''' </summary>
        Public Function InsertOrUpdateInventoryTransactionSet(ByVal InventoryTransactionSet As Crossroads.Model.InventoryTransactionSet) As Crossroads.Model.InventoryTransactionSet Implements InventoryDataService.IInventoryDataService.InsertOrUpdateInventoryTransactionSet
            Return MyBase.Channel.InsertOrUpdateInventoryTransactionSet(InventoryTransactionSet)
        End Function
        
        ''' <summary>
        ''' Reads a set by its own ID. A Nothing reply is returned with no check.
        ''' </summary>
        Public Function GetInventoryTransactionSet(ByVal InventoryTransactionSetID As Integer) As Crossroads.Model.InventoryTransactionSet Implements InventoryDataService.IInventoryDataService.GetInventoryTransactionSet
            Return MyBase.Channel.GetInventoryTransactionSet(InventoryTransactionSetID)
        End Function
        
        ''' <summary>
        ''' Despite the method name, the parameter is an InventoryTransferRequestID. It is forwarded
        ''' as is.
        ''' </summary>
        Public Function GetInventoryTransactionSetByOrderId(ByVal InventoryTransferRequestID As Integer) As Crossroads.Model.InventoryTransactionSet Implements InventoryDataService.IInventoryDataService.GetInventoryTransactionSetByOrderId
            Return MyBase.Channel.GetInventoryTransactionSetByOrderId(InventoryTransferRequestID)
        End Function
        
        ''' <summary>
        ''' A True answer holds only at the moment of the reply. Adding the item is a separate later
        ''' request.
        ''' </summary>
        Public Function ISSerialNumberAvailable(ByVal serialNr As String) As Boolean Implements InventoryDataService.IInventoryDataService.ISSerialNumberAvailable
            ' serialNr is forwarded untrimmed. CheckforExsistingSerialNumber below checks a whole
            ' range in one request instead of one serial at a time.
            Return MyBase.Channel.ISSerialNumberAvailable(serialNr)
        End Function
        
        Public Function SaveOrUpdateInventoryTransactionDetail(ByVal InventoryTransactionDetail As Crossroads.Model.InventoryTransactionDetail) As Crossroads.Model.InventoryTransactionDetail Implements InventoryDataService.IInventoryDataService.SaveOrUpdateInventoryTransactionDetail
            ' The second half of a two-step save with SaveOrUpdateInventoryTransaction above. The
            ' detail travels alone here, so any link to its transaction is only what the object
            ' already carries.
            Return MyBase.Channel.SaveOrUpdateInventoryTransactionDetail(InventoryTransactionDetail)
        End Function
        
        Public Function GetInventoryTransactionDetailByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.InventoryTransactionDetail Implements InventoryDataService.IInventoryDataService.GetInventoryTransactionDetailByInventoryTransactionID
            ' Returns one detail for the transaction, or Nothing, as sent by the service.
            Return MyBase.Channel.GetInventoryTransactionDetailByInventoryTransactionID(InventoryTransactionID)
        End Function
        
        ''' <summary>
        ''' Two save routes exist for a ProductInventory: this one returns the object, while
        ''' AddOrUpdateProductInventory returns an Integer.
        ''' </summary>
        Public Function SaveOrUpdateProductInventory(ByVal ProductInventory As Crossroads.Model.ProductInventory) As Crossroads.Model.ProductInventory Implements InventoryDataService.IInventoryDataService.SaveOrUpdateProductInventory
            Return MyBase.Channel.SaveOrUpdateProductInventory(ProductInventory)
        End Function
        
        ''' <summary>
        ''' The pi argument is not updated by the call. Only the returned Integer carries the
        ''' service's answer.
        ''' </summary>
        Public Function AddOrUpdateProductInventory(ByVal pi As Crossroads.Model.ProductInventory) As Integer Implements InventoryDataService.IInventoryDataService.AddOrUpdateProductInventory
            Return MyBase.Channel.AddOrUpdateProductInventory(pi)
        End Function
        
        ''' <summary>
        ''' FamilyID travels beside the issuance rather than inside it. The foster and no-family
        ''' variants below differ only in this extra argument.
        ''' </summary>
        Public Function SaveCardIssuance(ByVal CardIssuance As Crossroads.Model.CardIssuance, ByVal FamilyID As Integer) As Crossroads.Model.CardIssuance Implements InventoryDataService.IInventoryDataService.SaveCardIssuance
            Return MyBase.Channel.SaveCardIssuance(CardIssuance, FamilyID)
        End Function
        
        Public Function SaveFosterCardIssuance(ByVal CardIssuance As Crossroads.Model.CardIssuance, ByVal IndividualID As Integer) As Crossroads.Model.CardIssuance Implements InventoryDataService.IInventoryDataService.SaveFosterCardIssuance
            Return MyBase.Channel.SaveFosterCardIssuance(CardIssuance, IndividualID)
        End Function
        
        Public Function SaveCardIssuanceNoFamily(ByVal CardIssuance As Crossroads.Model.CardIssuance) As Crossroads.Model.CardIssuance Implements InventoryDataService.IInventoryDataService.SaveCardIssuanceNoFamily
            Return MyBase.Channel.SaveCardIssuanceNoFamily(CardIssuance)
        End Function
        
        ''' <summary>
        ''' EBTEnabled and IsDisconnected are plain Booleans, so there is no value meaning "either".
        ''' GetFosterCardDeactivations below takes an IndividualID in FamilyID's place, with the
        ''' same other three arguments.
        ''' </summary>
        Public Function GetCardDeactivationsByFamily(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CardDeactivation) Implements InventoryDataService.IInventoryDataService.GetCardDeactivationsByFamily
            Return MyBase.Channel.GetCardDeactivationsByFamily(FamilyID, ProductTypeID, EBTEnabled, IsDisconnected)
        End Function
        
        ''' <summary>
        ''' The individual-keyed counterpart of GetCardDeactivationsByFamily. It returns the same
        ''' CardDeactivation type.
        ''' </summary>
        Public Function GetFosterCardDeactivations(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CardDeactivation) Implements InventoryDataService.IInventoryDataService.GetFosterCardDeactivations
            Return MyBase.Channel.GetFosterCardDeactivations(IndividualID, ProductTypeID, EBTEnabled, IsDisconnected)
        End Function
        
        ''' <summary>
        ''' Four plain Integer IDs are sent as given. No check is made here that they belong to the
        ''' same family or issuance.
        ''' </summary>
        Public Function SaveCardDeactivation(ByVal FamilyID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As Crossroads.Model.CardDeactivation Implements InventoryDataService.IInventoryDataService.SaveCardDeactivation
            Return MyBase.Channel.SaveCardDeactivation(FamilyID, CardIssuanceID, InventoryTransactionID, DeactivateReasonID)
        End Function
        
        Public Function SaveFosterCardDeactivation(ByVal IndividualID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As Crossroads.Model.CardDeactivation Implements InventoryDataService.IInventoryDataService.SaveFosterCardDeactivation
            ' The individual-keyed counterpart of SaveCardDeactivation, with the same four-Integer
            ' shape.
            Return MyBase.Channel.SaveFosterCardDeactivation(IndividualID, CardIssuanceID, InventoryTransactionID, DeactivateReasonID)
        End Function
        
        ''' <summary>
        ''' Returns CardIssuance lists keyed by IndividualID. GetActiveCardHolders below is the
        ''' family-keyed version with the same flags.
        ''' </summary>
        Public Function GetActiveFosterChildCardHolders(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CardIssuance) Implements InventoryDataService.IInventoryDataService.GetActiveFosterChildCardHolders
            Return MyBase.Channel.GetActiveFosterChildCardHolders(IndividualID, ProductTypeID, EBTEnabled, ISDisconnected)
        End Function
        
        ''' <summary>
        ''' ISDisconnected is forwarded exactly as given, the same as EBTEnabled. Neither is checked
        ''' here.
        ''' </summary>
        Public Function GetActiveCardHolders(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CardIssuance) Implements InventoryDataService.IInventoryDataService.GetActiveCardHolders
            Return MyBase.Channel.GetActiveCardHolders(FamilyID, ProductTypeID, EBTEnabled, ISDisconnected)
        End Function
        
        ''' <summary>
        ''' The FarmersMarket calls from here on repeat the card issuance and deactivation set above
        ''' argument for argument. They carry FarmersMarketCardIssuance and
        ''' FarmersMarketCardDeactivation types, so objects from the two sets cannot be passed to
        ''' each other's methods.
        ''' </summary>
        Public Function SaveFarmersMarketCardIssuance(ByVal CardIssuance As Crossroads.Model.FarmersMarketCardIssuance, ByVal FamilyID As Integer) As Crossroads.Model.FarmersMarketCardIssuance Implements InventoryDataService.IInventoryDataService.SaveFarmersMarketCardIssuance
            Return MyBase.Channel.SaveFarmersMarketCardIssuance(CardIssuance, FamilyID)
        End Function
        
        Public Function SaveFarmersMarketFosterCardIssuance(ByVal CardIssuance As Crossroads.Model.FarmersMarketCardIssuance, ByVal IndividualID As Integer) As Crossroads.Model.FarmersMarketCardIssuance Implements InventoryDataService.IInventoryDataService.SaveFarmersMarketFosterCardIssuance
            Return MyBase.Channel.SaveFarmersMarketFosterCardIssuance(CardIssuance, IndividualID)
        End Function
        
        Public Function SaveFarmersMarketCardIssuanceNoFamily(ByVal CardIssuance As Crossroads.Model.FarmersMarketCardIssuance) As Crossroads.Model.FarmersMarketCardIssuance Implements InventoryDataService.IInventoryDataService.SaveFarmersMarketCardIssuanceNoFamily
            Return MyBase.Channel.SaveFarmersMarketCardIssuanceNoFamily(CardIssuance)
        End Function
        
        ''' <summary>
        ''' The family-keyed deactivation read for FarmersMarket cards. Its argument order matches
        ''' GetCardDeactivationsByFamily.
        ''' </summary>
        Public Function GetFarmersMarketCardDeactivationsByFamily(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCardDeactivation) Implements InventoryDataService.IInventoryDataService.GetFarmersMarketCardDeactivationsByFamily
            Return MyBase.Channel.GetFarmersMarketCardDeactivationsByFamily(FamilyID, ProductTypeID, EBTEnabled, IsDisconnected)
        End Function
        
        Public Function GetFarmersMarketFosterCardDeactivations(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCardDeactivation) Implements InventoryDataService.IInventoryDataService.GetFarmersMarketFosterCardDeactivations
            Return MyBase.Channel.GetFarmersMarketFosterCardDeactivations(IndividualID, ProductTypeID, EBTEnabled, IsDisconnected)
        End Function
        
        Public Function SaveFarmersMarketCardDeactivation(ByVal FamilyID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As Crossroads.Model.FarmersMarketCardDeactivation Implements InventoryDataService.IInventoryDataService.SaveFarmersMarketCardDeactivation
            Return MyBase.Channel.SaveFarmersMarketCardDeactivation(FamilyID, CardIssuanceID, InventoryTransactionID, DeactivateReasonID)
        End Function
        
        Public Function SaveFarmersMarketFosterCardDeactivation(ByVal IndividualID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As Crossroads.Model.FarmersMarketCardDeactivation Implements InventoryDataService.IInventoryDataService.SaveFarmersMarketFosterCardDeactivation
            Return MyBase.Channel.SaveFarmersMarketFosterCardDeactivation(IndividualID, CardIssuanceID, InventoryTransactionID, DeactivateReasonID)
        End Function
        
        ''' <summary>
        ''' The individual-keyed active-holder read for FarmersMarket cards. It returns
        ''' FarmersMarketCardIssuance lists.
        ''' </summary>
        Public Function GetFarmersMarketActiveFosterChildCardHolders(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCardIssuance) Implements InventoryDataService.IInventoryDataService.GetFarmersMarketActiveFosterChildCardHolders
            Return MyBase.Channel.GetFarmersMarketActiveFosterChildCardHolders(IndividualID, ProductTypeID, EBTEnabled, ISDisconnected)
        End Function
        
        Public Function GetFarmersMarketActiveCardHolders(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCardIssuance) Implements InventoryDataService.IInventoryDataService.GetFarmersMarketActiveCardHolders
            Return MyBase.Channel.GetFarmersMarketActiveCardHolders(FamilyID, ProductTypeID, EBTEnabled, ISDisconnected)
        End Function
        
        ''' <summary>
        ''' One Manufacturer by ID, and a Nothing reply passes through.
        ''' </summary>
        Public Function GetManufacturer(ByVal ManufacturerID As Integer) As Crossroads.Model.Manufacturer Implements InventoryDataService.IInventoryDataService.GetManufacturer
            Return MyBase.Channel.GetManufacturer(ManufacturerID)
        End Function
        
        ''' <summary>
        ''' Filters by ManufacturerTypeID on the service. GetAllManufacturers skips the filter and
        ''' returns the larger list in a single reply.
        ''' </summary>
        Public Function GetManufacturersByManufacturerType(ByVal ManufacturerTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Manufacturer) Implements InventoryDataService.IInventoryDataService.GetManufacturersByManufacturerType
            Return MyBase.Channel.GetManufacturersByManufacturerType(ManufacturerTypeID)
        End Function
        
        Public Function GetAllManufacturers() As System.Collections.Generic.List(Of Crossroads.Model.Manufacturer) Implements InventoryDataService.IInventoryDataService.GetAllManufacturers
            Return MyBase.Channel.GetAllManufacturers
        End Function
        
        ''' <summary>
        ''' Takes both ProductId and WareHouseID and returns one ProductInventory rather than a
        ''' list.
        ''' </summary>
        Public Function GetProductInventoryByProductID(ByVal ProductId As Integer, ByVal WareHouseID As Integer) As Crossroads.Model.ProductInventory Implements InventoryDataService.IInventoryDataService.GetProductInventoryByProductID
            Return MyBase.Channel.GetProductInventoryByProductID(ProductId, WareHouseID)
        End Function
        
        ''' <summary>
        ''' The True or False answer comes from the service. No local inventory is consulted.
        ''' </summary>
        Public Function IsFoodSubcategoryInInventory(ByVal FoodSubcategoryID As Integer, ByVal WarehouseID As Integer) As Boolean Implements InventoryDataService.IInventoryDataService.IsFoodSubcategoryInInventory
            Return MyBase.Channel.IsFoodSubcategoryInInventory(FoodSubcategoryID, WarehouseID)
        End Function
        
        ''' <summary>
        ''' Returns the whole Warehouse in one request, whereas GetWareHouseIDByClinicID above
        ''' returns only its Integer ID.
        ''' </summary>
        Public Function GetWarehouseByClinicID(ByVal ClinicID As Integer) As Crossroads.Model.Warehouse Implements InventoryDataService.IInventoryDataService.GetWarehouseByClinicID
            Return MyBase.Channel.GetWarehouseByClinicID(ClinicID)
        End Function
        
        ''' <summary>
        ''' Every ProductInventory for one warehouse comes back in one reply, so a large warehouse
        ''' is limited by MaxReceivedMessageSize.
        ''' </summary>
        Public Function GetProductInventoriesByWarehouseID(ByVal WarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventory) Implements InventoryDataService.IInventoryDataService.GetProductInventoriesByWarehouseID
            Return MyBase.Channel.GetProductInventoriesByWarehouseID(WarehouseID)
        End Function
        
        ''' <summary>
        ''' One Warehouse per StateID as returned. If several could match, the service chooses which
        ''' one.
        ''' </summary>
        Public Function GetWarehouseByStateID(ByVal StateID As Integer) As Crossroads.Model.Warehouse Implements InventoryDataService.IInventoryDataService.GetWarehouseByStateID
            Return MyBase.Channel.GetWarehouseByStateID(StateID)
        End Function
        
        ''' <summary>
        ''' Same single-warehouse pattern, keyed by LocalAgencyID.
        ''' </summary>
        Public Function GetWarehouseByLocalAgencyID(ByVal LocalAgencyID As Integer) As Crossroads.Model.Warehouse Implements InventoryDataService.IInventoryDataService.GetWarehouseByLocalAgencyID
            Return MyBase.Channel.GetWarehouseByLocalAgencyID(LocalAgencyID)
        End Function
        
        ''' <summary>
        ''' Takes both a LocalAgencyID and a ProductID and returns a list of ProductInventory rows.
        ''' </summary>
        Public Function GetProductInventoriesForAllClinicsByProductID(ByVal LocalAgencyID As Integer, ByVal ProductID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventory) Implements InventoryDataService.IInventoryDataService.GetProductInventoriesForAllClinicsByProductID
            Return MyBase.Channel.GetProductInventoriesForAllClinicsByProductID(LocalAgencyID, ProductID)
        End Function
        
        ''' <summary>
        ''' Quantity is forwarded unchecked, so zero or negative values reach the service as they
        ''' are.
        ''' </summary>
        Public Function TransactNonSerializedProduct(ByVal ProductID As Integer, ByVal ClinicID As Integer, ByVal TransactionTypeID As Integer, ByVal Quantity As Integer) As Boolean Implements InventoryDataService.IInventoryDataService.TransactNonSerializedProduct
            ' For example, Quantity = -3 is sent as -3. Any sign rule tied to TransactionTypeID is
            ' applied by the service.
            Return MyBase.Channel.TransactNonSerializedProduct(ProductID, ClinicID, TransactionTypeID, Quantity)
        End Function
        
        ''' <summary>
        ''' Has no return value, so the only sign of failure is an exception from the call.
        ''' </summary>
        Public Sub UpdateWarehouseInventorySummary(ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal TransactionTypeID As Integer, ByVal ChangeAmount As Integer) Implements InventoryDataService.IInventoryDataService.UpdateWarehouseInventorySummary
            ' Being a Sub, it still waits for the service's reply unless the contract marks the
            ' operation one-way. The contract decides that, not this wrapper.
            MyBase.Channel.UpdateWarehouseInventorySummary(WarehouseID, ProductID, TransactionTypeID, ChangeAmount)
        End Sub
        
        ''' <summary>
        ''' ChangeAmount is forwarded unchecked. The affected items come back in the reply.
        ''' </summary>
        Public Function UpdateWarehouseSerializedProduct(ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal TransactionTypeID As Integer, ByVal ChangeAmount As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Item) Implements InventoryDataService.IInventoryDataService.UpdateWarehouseSerializedProduct
            Return MyBase.Channel.UpdateWarehouseSerializedProduct(WarehouseID, ProductID, TransactionTypeID, ChangeAmount)
        End Function
        
        Public Function ReturnWarehouseSerializedItems(ByVal WarehouseID As Integer, ByVal ItemIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements InventoryDataService.IInventoryDataService.ReturnWarehouseSerializedItems
            ' All ItemIDs go in one request. The single Boolean says nothing about individual
            ' items.
            Return MyBase.Channel.ReturnWarehouseSerializedItems(WarehouseID, ItemIDs)
        End Function
        
        ''' <summary>
        ''' count is forwarded unchecked; no lower or upper bound is applied here.
        ''' </summary>
        Public Function GetAllAvailableSerialNumbers(ByVal warehouseID As Integer, ByVal count As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Item) Implements InventoryDataService.IInventoryDataService.GetAllAvailableSerialNumbers
            ' For example, count = 0 or -1 is sent as given. The size of the returned list is
            ' whatever the service sends.
            Return MyBase.Channel.GetAllAvailableSerialNumbers(warehouseID, count)
        End Function
        
        Public Function GetAllAvailableFarmersMarketBookletSerialNumbers(ByVal WarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Item) Implements InventoryDataService.IInventoryDataService.GetAllAvailableFarmersMarketBookletSerialNumbers
            ' No count argument here, unlike GetAllAvailableSerialNumbers, so the reply holds
            ' every booklet item the service returns for the warehouse.
            Return MyBase.Channel.GetAllAvailableFarmersMarketBookletSerialNumbers(WarehouseID)
        End Function
        
        ''' <summary>
        ''' The result reports the service's outcome for the whole ItemIDs list as a single Boolean.
        ''' </summary>
        Public Function IsFarmersMarketBookletsIssuanceSuccessful(ByVal FamilyID As Integer, ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal ItemIDs As System.Collections.Generic.List(Of Integer)) As Boolean Implements InventoryDataService.IInventoryDataService.IsFarmersMarketBookletsIssuanceSuccessful
            Return MyBase.Channel.IsFarmersMarketBookletsIssuanceSuccessful(FamilyID, WarehouseID, ProductID, ItemIDs)
        End Function
        
        ''' <summary>
        ''' The move between FromWarehouseID and ToWarehouseID is one request. No equality check
        ''' between the two IDs is made here.
        ''' </summary>
        Public Function TransactNonSerializedProductTransfer(ByVal ProductID As Integer, ByVal FromWarehouseID As Integer, ByVal ToWarehouseID As Integer, ByVal Quantity As Integer) As Boolean Implements InventoryDataService.IInventoryDataService.TransactNonSerializedProductTransfer
            Return MyBase.Channel.TransactNonSerializedProductTransfer(ProductID, FromWarehouseID, ToWarehouseID, Quantity)
        End Function
        
        Public Function GetAllInventoryTransferRequests() As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransferRequest) Implements InventoryDataService.IInventoryDataService.GetAllInventoryTransferRequests
            ' Returns every transfer request in one reply, bounded only by MaxReceivedMessageSize.
            ' SearchInventoryTransferRequests above filters on the service instead.
            Return MyBase.Channel.GetAllInventoryTransferRequests
        End Function
        
        Public Function UpdateInventoryTransaction(ByVal items As System.Collections.Generic.List(Of Crossroads.Model.Item), ByVal warehouseID As Integer) As Integer Implements InventoryDataService.IInventoryDataService.UpdateInventoryTransaction
            ' The items list is serialized by value. Only the returned Integer reflects what the
            ' service did.
            Return MyBase.Channel.UpdateInventoryTransaction(items, warehouseID)
        End Function
        
        ''' <summary>
        ''' All five IDs are sent as given, including any that are 0.
        ''' </summary>
        Public Function DeleteInventoryTransaction(ByVal FamilyID As Integer, ByVal IndividualID As Integer, ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal ItemID As Integer) As Boolean Implements InventoryDataService.IInventoryDataService.DeleteInventoryTransaction
            Return MyBase.Channel.DeleteInventoryTransaction(FamilyID, IndividualID, WarehouseID, ProductID, ItemID)
        End Function
        
        Public Function GetItembySerialNumber(ByVal Serialnr As String, ByVal ProductID As Integer) As Crossroads.Model.Item Implements InventoryDataService.IInventoryDataService.GetItembySerialNumber
            ' Serialnr and ProductID both go as given. GetItemByProductType above keys by
            ' ProductTypeID instead.
            Return MyBase.Channel.GetItembySerialNumber(Serialnr, ProductID)
        End Function
        
        ''' <summary>
        ''' Both ends of the serial range are sent as strings. No ordering or format check is made
        ''' here.
        ''' </summary>
        Public Function CheckforExsistingSerialNumber(ByVal startingSerialnr As String, ByVal endingSerialnr As String, ByVal ProductID As Integer) As Boolean Implements InventoryDataService.IInventoryDataService.CheckforExsistingSerialNumber
            Return MyBase.Channel.CheckforExsistingSerialNumber(startingSerialnr, endingSerialnr, ProductID)
        End Function
        
        ''' <summary>
        ''' The parameter is spelled InvoceDate as it stands. Callers using named arguments must use
        ''' that spelling.
        ''' </summary>
        Public Function GetNumberOfItems(ByVal PreviousInvoiceDate As Date, ByVal InvoceDate As Date, ByVal ProductTypeID As Integer, ByVal TransactionType As Integer, ByVal StateAgencyID As Integer) As Integer Implements InventoryDataService.IInventoryDataService.GetNumberOfItems
            ' Both dates carry their DateTimeKind on the wire. Passing them with the same Kind
            ' keeps the two ends of the range consistent with each other.
            Return MyBase.Channel.GetNumberOfItems(PreviousInvoiceDate, InvoceDate, ProductTypeID, TransactionType, StateAgencyID)
        End Function
        
        Public Function AddOrUpdateProduct(ByVal product As Crossroads.Model.Product) As Integer Implements InventoryDataService.IInventoryDataService.AddOrUpdateProduct
            ' The product is sent by value and the Integer reply is returned unchanged. The
            ' product argument itself is not updated.
            Return MyBase.Channel.AddOrUpdateProduct(product)
        End Function
        
        ''' <summary>
        ''' All items go in one request and the saved items return in one reply, so both directions
        ''' count against the message quotas.
        ''' </summary>
        Public Function AddMultipleItem(ByVal items As System.Collections.Generic.List(Of Crossroads.Model.Item)) As System.Collections.Generic.List(Of Crossroads.Model.Item) Implements InventoryDataService.IInventoryDataService.AddMultipleItem
            Return MyBase.Channel.AddMultipleItem(items)
        End Function
        
        Public Function AddOrUpdateItem(ByVal item As Crossroads.Model.Item) As Integer Implements InventoryDataService.IInventoryDataService.AddOrUpdateItem
            ' The single-item counterpart of AddMultipleItem. It returns an Integer rather than
            ' the saved Item.
            Return MyBase.Channel.AddOrUpdateItem(item)
        End Function
        
        Public Function AddOrUpdateWarehouse(ByVal warehouse As Crossroads.Model.Warehouse) As Integer Implements InventoryDataService.IInventoryDataService.AddOrUpdateWarehouse
            ' Same Integer-returning save pattern as AddOrUpdateProduct, for a Warehouse.
            Return MyBase.Channel.AddOrUpdateWarehouse(warehouse)
        End Function
        
        Public Function GetEBTCardNumberbyFamilyId(ByVal familyId As Integer) As String Implements InventoryDataService.IInventoryDataService.GetEBTCardNumberbyFamilyId
            ' Returns the card number as a String, possibly Nothing. It is neither formatted nor
            ' masked here.
            Return MyBase.Channel.GetEBTCardNumberbyFamilyId(familyId)
        End Function
        
        Public Function FindDuplicateOutreachs(ByVal Address As Crossroads.Model.Address, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganization) Implements InventoryDataService.IInventoryDataService.FindDuplicateOutreachs
            ' Sends an Address and a Name together and returns any matching organizations.
            ' DuplicateOutreachCheck below takes only a name and returns a Boolean.
            Return MyBase.Channel.FindDuplicateOutreachs(Address, Name)
        End Function
        
        Public Function DuplicateOutreachCheck(ByVal OutreachName As String) As Boolean Implements InventoryDataService.IInventoryDataService.DuplicateOutreachCheck
            ' Only a Boolean comes back, so use FindDuplicateOutreachs when the matching records
            ' are needed.
            Return MyBase.Channel.DuplicateOutreachCheck(OutreachName)
        End Function
        
        ''' <summary>
        ''' Six arguments are sent in one request. LocalAgencies and Clinics share the
        ''' OutreachOrganizationToClinic element type and are told apart only by position.
        ''' </summary>
        Public Function InsertOrUpdateOutreachOrganization(ByVal OutreachOrganization As Crossroads.Model.OutreachOrganization, ByVal OutreachOrganizationContactPersons As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationContactPerson), ByVal PhysicalAddress As Crossroads.Model.Address, ByVal HoursOfOperation As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationHoursOfOperation), ByVal LocalAgencies As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationToClinic), ByVal Clinics As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationToClinic)) As Crossroads.Model.OutreachOrganization Implements InventoryDataService.IInventoryDataService.InsertOrUpdateOutreachOrganization
            ' Passing LocalAgencies and Clinics in swapped order compiles and is sent without
            ' complaint, because the two share one element type.
            Return MyBase.Channel.InsertOrUpdateOutreachOrganization(OutreachOrganization, OutreachOrganizationContactPersons, PhysicalAddress, HoursOfOperation, LocalAgencies, Clinics)
        End Function
        
        Public Function InsertOrUpdateOutreachOrganizationSite(ByVal OutreachOrganizationSite As Crossroads.Model.OutreachOrganizationSite, ByVal OutreachOrganizationSiteContactPersons As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationContactPerson), ByVal PhysicalAddress As Crossroads.Model.Address, ByVal HoursOfOperation As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationHoursOfOperation)) As Crossroads.Model.OutreachOrganizationSite Implements InventoryDataService.IInventoryDataService.InsertOrUpdateOutreachOrganizationSite
            ' The site version of the call above. It takes four arguments and has no LocalAgencies
            ' or Clinics lists.
            Return MyBase.Channel.InsertOrUpdateOutreachOrganizationSite(OutreachOrganizationSite, OutreachOrganizationSiteContactPersons, PhysicalAddress, HoursOfOperation)
        End Function
        
        Public Function GetOutreachOrganizationById(ByVal OutreachOrganizationID As Integer) As Crossroads.Model.OutreachOrganization Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationById
            ' One organization by ID. Its physical address and contact persons are read through
            ' separate calls further down.
            Return MyBase.Channel.GetOutreachOrganizationById(OutreachOrganizationID)
        End Function
        
        Public Function GetOutreachOrganizationSiteById(ByVal OutreachOrganizationSiteID As Integer) As Crossroads.Model.OutreachOrganizationSite Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationSiteById
            ' One site by ID, and a Nothing reply passes through unchanged.
            Return MyBase.Channel.GetOutreachOrganizationSiteById(OutreachOrganizationSiteID)
        End Function
        
        Public Function GetOutreachOrganizationSitesByOutreachOrgId(ByVal OutreachOrganizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSite) Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationSitesByOutreachOrgId
            ' Lists sites for one organization. GetAllOutreachSitesByOrganizationID below takes
            ' the same ID in a separate operation.
            Return MyBase.Channel.GetOutreachOrganizationSitesByOutreachOrgId(OutreachOrganizationID)
        End Function
        
        ''' <summary>
        ''' Nothing for LocalAgencyID or ClinicID is sent as an absent value, not 0.
        ''' </summary>
        Public Function GetOutreachOrganizationToClinics(ByVal OutreachOrganizationID As Integer, ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationToClinic) Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationToClinics
            Return MyBase.Channel.GetOutreachOrganizationToClinics(OutreachOrganizationID, LocalAgencyID, ClinicID)
        End Function
        
        Public Function GetOutreachOrganizationTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.OutreachOrganizationType) Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationTypes
            ' A lookup list fetched fresh on each call. No caching is done here.
            Return MyBase.Channel.GetOutreachOrganizationTypes
        End Function
        
        Public Function GetOutreachOrganizationSiteTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.OutreachOrganizationSiteType) Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationSiteTypes
            ' Same uncached lookup pattern for site types.
            Return MyBase.Channel.GetOutreachOrganizationSiteTypes
        End Function
        
        Public Function GetOutreachOrganizationCommunicationPreferences() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.OutreachIndividualCommunicationPreference) Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationCommunicationPreferences
            ' Returns the same OutreachIndividualCommunicationPreference type as
            ' GetOutreachIndividualCommunicationPreferences. The two are separate operations.
            Return MyBase.Channel.GetOutreachOrganizationCommunicationPreferences
        End Function
        
        Public Function GetOutreachOrganizationPhysicalAddress(ByVal OutreachOrganizationID As Integer) As Crossroads.Model.Address Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationPhysicalAddress
            ' Reads the organization's address alone. The Address returned is new and not tied to
            ' any object the caller holds.
            Return MyBase.Channel.GetOutreachOrganizationPhysicalAddress(OutreachOrganizationID)
        End Function
        
        Public Function GetOutreachOrganizationSitePhysicalAddress(ByVal OutreachOrganizationSiteID As Integer) As Crossroads.Model.Address Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationSitePhysicalAddress
            ' Site counterpart of the call above, keyed by OutreachOrganizationSiteID.
            Return MyBase.Channel.GetOutreachOrganizationSitePhysicalAddress(OutreachOrganizationSiteID)
        End Function
        
        ''' <summary>
        ''' Either ID may be Nothing. Which one the service filters on is decided by the service.
        ''' </summary>
        Public Function GetOutreachOrganizationContactPersons(ByVal OutreachOrganizationID As System.Nullable(Of Integer), ByVal OutreachOrganizationSiteID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationContactPerson) Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationContactPersons
            Return MyBase.Channel.GetOutreachOrganizationContactPersons(OutreachOrganizationID, OutreachOrganizationSiteID)
        End Function
        
        Public Function GetOutreachOrganizationContactPerson(ByVal OutreachOrganizationContactPersonID As Integer) As Crossroads.Model.OutreachOrganizationContactPerson Implements InventoryDataService.IInventoryDataService.GetOutreachOrganizationContactPerson
            ' One contact person by its own ID, and a Nothing reply is returned as is.
            Return MyBase.Channel.GetOutreachOrganizationContactPerson(OutreachOrganizationContactPersonID)
        End Function
        
        ''' <summary>
        ''' This save and the four after it each send one object and return an Integer. The argument
        ''' objects are not updated by any of them.
        ''' </summary>
        Public Function InsertOrUpdateAddress(ByVal Address As Crossroads.Model.Address) As Integer Implements InventoryDataService.IInventoryDataService.InsertOrUpdateAddress
            Return MyBase.Channel.InsertOrUpdateAddress(Address)
        End Function
        
        Public Function InsertOrUpdatePhone(ByVal Phone As Crossroads.Model.Phone) As Integer Implements InventoryDataService.IInventoryDataService.InsertOrUpdatePhone
            ' Phone is serialized as a whole, so every field on it is sent, including unset
            ' defaults.
            Return MyBase.Channel.InsertOrUpdatePhone(Phone)
        End Function
        
        Public Function InsertOrUpdatePerson(ByVal Person As Crossroads.Model.Person) As Integer Implements InventoryDataService.IInventoryDataService.InsertOrUpdatePerson
            ' Person is sent by value. Only the Integer reply carries the service's answer.
            Return MyBase.Channel.InsertOrUpdatePerson(Person)
        End Function
        
        Public Function InsertOrUpdateManufacturer(ByVal Manufacturer As Crossroads.Model.Manufacturer) As Integer Implements InventoryDataService.IInventoryDataService.InsertOrUpdateManufacturer
            ' Manufacturer is sent by value. IsManufacturerNameAvailable above is a separate,
            ' earlier request.
            Return MyBase.Channel.InsertOrUpdateManufacturer(Manufacturer)
        End Function
        
        Public Function InsertOrUpdateOrganizationContactPerson(ByVal ContactPerson As Crossroads.Model.OutreachOrganizationContactPerson) As Integer Implements InventoryDataService.IInventoryDataService.InsertOrUpdateOrganizationContactPerson
            ' Saves a contact person alone. InsertOrUpdateOutreachOrganization above can also
            ' carry contact persons as part of a larger save.
            Return MyBase.Channel.InsertOrUpdateOrganizationContactPerson(ContactPerson)
        End Function
        
        ''' <summary>
        ''' Has no return value, so a failed delete shows only as an exception.
        ''' </summary>
        Public Sub DeleteOutreachOrganizationToClinic(ByVal OutreachOrganizationToClinicID As Integer) Implements InventoryDataService.IInventoryDataService.DeleteOutreachOrganizationToClinic
            MyBase.Channel.DeleteOutreachOrganizationToClinic(OutreachOrganizationToClinicID)
        End Sub
        
        Public Sub DeleteOutreachOrganizationSite(ByVal OutreachOrganizationSiteID As Integer) Implements InventoryDataService.IInventoryDataService.DeleteOutreachOrganizationSite
            ' Only the site ID is sent. Like the other deletes here, a failure shows only as an
            ' exception.
            MyBase.Channel.DeleteOutreachOrganizationSite(OutreachOrganizationSiteID)
        End Sub
        
        ''' <summary>
        ''' The whole contact person object is sent, unlike the site contact delete below, which
        ''' takes only an ID.
        ''' </summary>
        Public Sub DeleteOutreachOrganizationContactPerson(ByVal contactPerson As Crossroads.Model.OutreachOrganizationContactPerson) Implements InventoryDataService.IInventoryDataService.DeleteOutreachOrganizationContactPerson
            MyBase.Channel.DeleteOutreachOrganizationContactPerson(contactPerson)
        End Sub
        
        Public Sub DeleteOutreachOrganizationSiteContactPerson(ByVal OutreachOrganizationContactPersonID As Integer) Implements InventoryDataService.IInventoryDataService.DeleteOutreachOrganizationSiteContactPerson
            MyBase.Channel.DeleteOutreachOrganizationSiteContactPerson(OutreachOrganizationContactPersonID)
        End Sub
        
        ''' <summary>
        ''' Nullable filters are sent as absent values when Nothing. The LocalAgencies and Clinics
        ''' lists serialize Nothing differently from an empty list.
        ''' </summary>
        Public Function SearchOutreachOrganization(ByVal OutreachOrganizationId As System.Nullable(Of Integer), ByVal OutreachOrganizationTypeId As System.Nullable(Of Integer), ByVal OutreachOrganizationName As String, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencies As System.Collections.Generic.List(Of Integer), ByVal Clinics As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSearchResults) Implements InventoryDataService.IInventoryDataService.SearchOutreachOrganization
            Return MyBase.Channel.SearchOutreachOrganization(OutreachOrganizationId, OutreachOrganizationTypeId, OutreachOrganizationName, StateAgencyID, LocalAgencies, Clinics)
        End Function
        
        Public Function InsertOrUpdateOutreachCampaign(ByVal OutreachCampaign As Crossroads.Model.OutreachCampaign) As Crossroads.Model.OutreachCampaign Implements InventoryDataService.IInventoryDataService.InsertOrUpdateOutreachCampaign
            ' Sends the campaign by value and returns the service's version of it.
            Return MyBase.Channel.InsertOrUpdateOutreachCampaign(OutreachCampaign)
        End Function
        
        Public Function InsertOrUpdateOutreachCampaignActivity(ByVal OutreachCampaignActivity As Crossroads.Model.OutreachCampaignActivity) As Crossroads.Model.OutreachCampaignActivity Implements InventoryDataService.IInventoryDataService.InsertOrUpdateOutreachCampaignActivity
            ' Same pattern for a campaign activity.
            Return MyBase.Channel.InsertOrUpdateOutreachCampaignActivity(OutreachCampaignActivity)
        End Function
        
        Public Function SearchOutreachCampaigns(ByVal SearchCriteria As Crossroads.Model.OutreachCampaignSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.OutreachCampaign) Implements InventoryDataService.IInventoryDataService.SearchOutreachCampaigns
            ' SearchCriteria is serialized whole. Unset non-nullable properties go with their
            ' default values.
            Return MyBase.Channel.SearchOutreachCampaigns(SearchCriteria)
        End Function
        
        Public Function GetOutreachCampaignTotalFamilies(ByVal OutreachCampaignID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachCampaignStatisticResult) Implements InventoryDataService.IInventoryDataService.GetOutreachCampaignTotalFamilies
            ' Returns OutreachCampaignStatisticResult rows for one campaign, as the service builds
            ' them.
            Return MyBase.Channel.GetOutreachCampaignTotalFamilies(OutreachCampaignID)
        End Function
        
        Public Function GetCertificationsBeforeOutreachCampaign(ByVal CampaignStartDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.Certification) Implements InventoryDataService.IInventoryDataService.GetCertificationsBeforeOutreachCampaign
            ' CampaignStartDate keeps its DateTimeKind on the wire, so a Local value carries the
            ' client's UTC offset.
            Return MyBase.Channel.GetCertificationsBeforeOutreachCampaign(CampaignStartDate)
        End Function
        
        Public Function GetOutreachCampaignByID(ByVal OutreachCampaignID As Integer) As Crossroads.Model.OutreachCampaign Implements InventoryDataService.IInventoryDataService.GetOutreachCampaignByID
            ' One campaign by ID, and a Nothing reply passes through.
            Return MyBase.Channel.GetOutreachCampaignByID(OutreachCampaignID)
        End Function
        
        Public Function GetValidOutreachCampaigns(ByVal CurrentClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachCampaign) Implements InventoryDataService.IInventoryDataService.GetValidOutreachCampaigns
            ' Takes CurrentClinicID as a plain Integer. Which campaigns count as valid is decided
            ' by the service.
            Return MyBase.Channel.GetValidOutreachCampaigns(CurrentClinicID)
        End Function
        
        Public Function GetOutreachCampaignActivityByID(ByVal OutreachCampaignActivityID As Integer) As Crossroads.Model.OutreachCampaignActivity Implements InventoryDataService.IInventoryDataService.GetOutreachCampaignActivityByID
            ' One campaign activity by ID, with no check on the reply.
            Return MyBase.Channel.GetOutreachCampaignActivityByID(OutreachCampaignActivityID)
        End Function
        
        Public Function GetAllOutreachOrganizations() As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganization) Implements InventoryDataService.IInventoryDataService.GetAllOutreachOrganizations
            ' Every organization comes back in one reply, so the size is bounded by
            ' MaxReceivedMessageSize.
            Return MyBase.Channel.GetAllOutreachOrganizations
        End Function
        
        Public Function GetAllOutreachSitesByOrganizationID(ByVal OutreachOrganizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSite) Implements InventoryDataService.IInventoryDataService.GetAllOutreachSitesByOrganizationID
            ' Takes the same ID as GetOutreachOrganizationSitesByOutreachOrgId above but is a
            ' separate operation.
            Return MyBase.Channel.GetAllOutreachSitesByOrganizationID(OutreachOrganizationID)
        End Function
        
        Public Function GetInventoryTransferRequest(ByVal requestID As Integer) As Crossroads.Model.InventoryTransferRequest Implements InventoryDataService.IInventoryDataService.GetInventoryTransferRequest
            ' One transfer request by ID. GetProxyOrderByParentOrderID below reaches a related
            ' request through its parent ID.
            Return MyBase.Channel.GetInventoryTransferRequest(requestID)
        End Function
        
        Public Function GetProxyOrderByParentOrderID(ByVal ParentRequestID As Integer) As Crossroads.Model.InventoryTransferRequest Implements InventoryDataService.IInventoryDataService.GetProxyOrderByParentOrderID
            ' ParentRequestID is forwarded as is. A Nothing reply means the service sent no
            ' request.
            Return MyBase.Channel.GetProxyOrderByParentOrderID(ParentRequestID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer from the service. The request argument is sent as it stands.
        ''' </summary>
        Public Function SaveInventoryTransferRequest(ByVal request As Crossroads.Model.InventoryTransferRequest) As Integer Implements InventoryDataService.IInventoryDataService.SaveInventoryTransferRequest
            Return MyBase.Channel.SaveInventoryTransferRequest(request)
        End Function
        
        Public Function IsCardNumberAlreadyUsed(ByVal CardNumber As String, ByVal ProductTypeID As Integer) As Boolean Implements InventoryDataService.IInventoryDataService.IsCardNumberAlreadyUsed
            ' CardNumber and ProductTypeID are sent together, and the Boolean answer holds only at
            ' the moment of the reply.
            Return MyBase.Channel.IsCardNumberAlreadyUsed(CardNumber, ProductTypeID)
        End Function
        
        ''' <summary>
        ''' Each element is a plain Tuple, so its fields are reached only by position as Item1
        ''' through Item4.
        ''' </summary>
        Public Function GetMockParticipantsActiveCardDetails(ByVal IsEducationBuy As Boolean) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, String, Date)) Implements InventoryDataService.IInventoryDataService.GetMockParticipantsActiveCardDetails
            Return MyBase.Channel.GetMockParticipantsActiveCardDetails(IsEducationBuy)
        End Function
        
        ''' <summary>
        ''' May run long on the service. If SendTimeout elapses first, the client throws
        ''' TimeoutException even though the service may still finish the work.
        ''' </summary>
        Public Function CancelExpiredReservations(ByVal ExpirationDate As Date) As Boolean Implements InventoryDataService.IInventoryDataService.CancelExpiredReservations
            Return MyBase.Channel.CancelExpiredReservations(ExpirationDate)
        End Function
        
        ''' <summary>
        ''' FileDirectory is a path string passed through to the service, so it is resolved there
        ''' and not on this machine. A slow transfer can outlast SendTimeout, and the client then
        ''' throws while the service may still complete.
        ''' </summary>
        Public Function GetMCHProductInventoryFromFTP(ByVal FTPDate As Date, ByVal FileDirectory As String) As Boolean Implements InventoryDataService.IInventoryDataService.GetMCHProductInventoryFromFTP
            Return MyBase.Channel.GetMCHProductInventoryFromFTP(FTPDate, FileDirectory)
        End Function
        
        Public Function GetAllMCHProductInventory() As System.Collections.Generic.List(Of Crossroads.Model.MCHProductInventory) Implements InventoryDataService.IInventoryDataService.GetAllMCHProductInventory
            ' The whole MCHProductInventory set arrives in one reply. Its size counts against the
            ' binding's receive quota.
            Return MyBase.Channel.GetAllMCHProductInventory
        End Function
        
        Public Function AddOrInsertCAPOrderData(ByVal CAPOrder As Crossroads.Model.CAPOrderData) As Integer Implements InventoryDataService.IInventoryDataService.AddOrInsertCAPOrderData
            ' Despite the AddOrInsert name, it is a single request. The Integer result is returned
            ' exactly as received.
            Return MyBase.Channel.AddOrInsertCAPOrderData(CAPOrder)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns only a Boolean. As with other long calls, a client-side
        ''' timeout does not stop the work already under way on the service.
        ''' </summary>
        Public Function PerformCAPOrderFTPTransfer() As Boolean Implements InventoryDataService.IInventoryDataService.PerformCAPOrderFTPTransfer
            Return MyBase.Channel.PerformCAPOrderFTPTransfer
        End Function
    End Class
    
End Namespace
