' Declares the client-side WCF contract for a remote data service that covers warehouses, products
' and serialized items, inventory transactions and transfer requests, card issuance and
' deactivation, farmers market cards, and outreach organizations and campaigns. Each member binds
' one method to a SOAP request action and a reply action. A proxy built from this interface
' serializes the method's arguments into a message, waits for the reply and turns it back into the
' return value. The interface holds no state of its own, so any order between calls lives in the
' callers and in the service behind the endpoint.
Namespace InventoryDataService
    
    ''' <summary>
    ''' The ServiceContract Namespace sets the XML namespace of every message body.
    ''' ConfigurationName is the exact text that a client endpoint's contract setting in
    ''' configuration must name to bind to this interface. Every Action and ReplyAction below
    ''' repeats that namespace, then the interface name, then the operation name. The service
    ''' dispatches on the exact Action text, so changing one of these strings on one side only makes
    ''' the call fail with an action-not-supported fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="www.fns.pelrolia.gov/WIC/Crossroads", ConfigurationName:="InventoryDataService.IInventoryDataService")>  _
    Public Interface IInventoryDataService
        
        ''' <summary>
        ''' Takes one warehouse ID and returns only a Boolean, so the caller learns whether the
        ''' condition holds but gets no list of products behind it. Per-product quantities come
        ''' through the product inventory reads further down, such as the one keyed by warehouse ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/CheckForLowInventory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/CheckForLowInventoryResponse")>  _
        Function CheckForLowInventory(ByVal WarehouseID As Integer) As Boolean
        
        ''' <summary>
        ''' Action strings broken across lines with &amp; _ are joined into one constant string. The
        ''' pieces must rejoin to exactly the operation name, here GetAllIssuedFormulaByWarehouses,
        ''' so an edit must not add or drop a character at the split. The warehouse list lets one
        ''' round trip cover several warehouses. The family ID is a String here, unlike the Integer
        ''' family IDs elsewhere in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllIssuedFormulaByWareh"& _ 
            "ouses", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllIssuedFormulaByWarehousesRespo"& _ 
            "nse")>  _
        Function GetAllIssuedFormulaByWarehouses(ByVal WarehouseIDs As System.Collections.Generic.List(Of Integer), ByVal WICFamilyID As String, ByVal StartDate As Date, ByVal EndDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.FormulaIssued)
        
        ''' <summary>
        ''' Takes no arguments, so the whole warehouse list comes back in one reply message. Its
        ''' size is bounded by the maximum received message size set on the client binding, which
        ''' applies to every list-returning operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllWarehouses", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllWarehousesResponse")>  _
        Function GetAllWarehouses() As System.Collections.Generic.List(Of Crossroads.Model.Warehouse)
        
        ''' <summary>
        ''' Sends a list of food instrument IDs and receives a list of CAPOrderData. Nothing in the
        ''' contract ties result positions to request positions. A caller that must match results to
        ''' IDs has to do so through the data inside each returned object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetCAPOrderDataByFoodInstr"& _ 
            "umentIDList", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetCAPOrderDataByFoodInstrumen"& _ 
            "tIDListResponse")>  _
        Function GetCAPOrderDataByFoodInstrumentIDList(ByVal FoodInstrumentIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.CAPOrderData)
        
        ''' <summary>
        ''' The ID is nullable while the name is required. Passing Nothing sends a nil element
        ''' rather than zero, so the service receives "no ID" as something distinct from ID 0.
        ''' Compare IsProductNameAvailable further down, which takes only a name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsManufacturerNameAvailabl"& _ 
            "e", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsManufacturerNameAvailableResponse")>  _
        Function IsManufacturerNameAvailable(ByVal ID As System.Nullable(Of Integer), ByVal Name As String) As Boolean
        
        ''' <summary>
        ''' Returns a lookup list and takes no input. It shares this endpoint with the inventory
        ''' operations, so it uses the same binding, timeouts and message size limits.
        ''' GetOutreachOrganizationCommunicationPreferences further down returns the same lookup
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachIndividualCommun"& _ 
            "icationPreferences", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachIndividualCommunicat"& _ 
            "ionPreferencesResponse")>  _
        Function GetOutreachIndividualCommunicationPreferences() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.OutreachIndividualCommunicationPreference)
        
        ''' <summary>
        ''' Despite the plural name, takes one ProductTypeID and returns a single ProductType, not a
        ''' list. Callers that want several types use GetProductTypesByStatus or
        ''' GetProductTypesByIsBreastPump. As with any single-object read here, a null reply from
        ''' the service reaches the caller as Nothing and should be checked before use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductTypes", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductTypesResponse")>  _
        Function GetProductTypes(ByVal ProductTypeID As Integer) As Crossroads.Model.ProductType
        
        ''' <summary>
        ''' Has no parameters, so which product types come back is decided entirely by the service.
        ''' The result uses the same ProductType shape as every other product type read in this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetBreastPumps", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetBreastPumpsResponse")>  _
        Function GetBreastPumps() As System.Collections.Generic.List(Of Crossroads.Model.ProductType)
        
        ''' <summary>
        ''' Shares its signature and its ProductType result shape with GetBreastPumps. The two lists
        ''' can therefore go through the same caller-side handling, and only the Action decides
        ''' which set the service returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetBreastPumpSupplies", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetBreastPumpSuppliesResponse")>  _
        Function GetBreastPumpSupplies() As System.Collections.Generic.List(Of Crossroads.Model.ProductType)
        
        ''' <summary>
        ''' Keyed by one warehouse ID and returning BreastPumpIssuanceInventory rows. It is the only
        ''' operation in the contract that returns that model type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetBreastPumpIssuanceInven"& _ 
            "toryByWarehouseID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetBreastPumpIssuanceInvento"& _ 
            "ryByWarehouseIDResponse")>  _
        Function GetBreastPumpIssuanceInventoryByWarehouseID(ByVal WarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.BreastPumpIssuanceInventory)
        
        ''' <summary>
        ''' One operation handles both create and update. WCF passes the argument as a serialized
        ''' copy, so values the service assigns never appear on the caller's object. Callers must go
        ''' on with the returned ProductType, not the instance they sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateProductType", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateProductTypeResponse")>  _
        Function InsertOrUpdateProductType(ByVal ProductType As Crossroads.Model.ProductType) As Crossroads.Model.ProductType
        
        ''' <summary>
        ''' The single Boolean IsAll is the only filter, so exactly two result sets can be
        ''' requested: one for True and one for False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductTypesByStatus", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductTypesByStatusRespon"& _ 
            "se")>  _
        Function GetProductTypesByStatus(ByVal IsAll As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.ProductType)
        
        ''' <summary>
        ''' Takes no arguments even though the name mentions a breast pump flag. Any filtering on
        ''' that flag happens inside the service, and the caller cannot choose the flag's value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductTypesByIsBreastPu"& _ 
            "mp", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductTypesByIsBreastPumpResponse")>  _
        Function GetProductTypesByIsBreastPump() As System.Collections.Generic.List(Of Crossroads.Model.ProductType)
        
        ''' <summary>
        ''' A separate round trip with no arguments that returns a bare Integer. Nothing in this
        ''' contract links the returned number to a later InsertOrUpdateProductType call. Any link
        ''' between them exists only in how the caller uses the value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetTheNextAvailableTypeIden"& _ 
            "tifier", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetTheNextAvailableTypeIdentifierRespo"& _ 
            "nse")>  _
        Function GetTheNextAvailableTypeIdentifier() As Integer
        
        ''' <summary>
        ''' Checks by name alone, with no ID to exclude an existing record, unlike
        ''' IsManufacturerNameAvailable above, which carries a nullable ID next to the name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsProductNameAvailable", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsProductNameAvailableResponse")>  _
        Function IsProductNameAvailable(ByVal TypeName As String) As Boolean
        
        ''' <summary>
        ''' Returns every ProductInventory row for one product. GetProductInventoryByProductID
        ''' further down also takes a warehouse ID and returns a single row instead of a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventories", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventoriesResponse")>  _
        Function GetProductInventories(ByVal ProductId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventory)
        
        ''' <summary>
        ''' Lists the Item records for one product ID. Compare GetItemsByIDList, which selects items
        ''' by their own IDs rather than by product.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItems", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItemsResponse")>  _
        Function GetItems(ByVal ProductId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Item)
        
        ''' <summary>
        ''' Sends the wanted item IDs as a list. An empty list and Nothing serialize differently (an
        ''' empty collection versus a nil element), so the service receives them as two distinct
        ''' inputs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItemsByIDList", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItemsByIDListResponse")>  _
        Function GetItemsByIDList(ByVal ItemIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Item)
        
        ''' <summary>
        ''' Single-object read by product ID. When the service answers with a null object, the
        ''' caller receives Nothing rather than an exception. The same holds for the other
        ''' single-object reads in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProduct", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductResponse")>  _
        Function GetProduct(ByVal ProductID As Integer) As Crossroads.Model.Product
        
        ''' <summary>
        ''' Fetches one Item by its ID. Compare GetItemByProductType and GetItembySerialNumber,
        ''' which locate an item by serial number together with a product type or product ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItem", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItemResponse")>  _
        Function GetItem(ByVal ItemID As Integer) As Crossroads.Model.Item
        
        ''' <summary>
        ''' Finds an item by serial number within a product type. The serial number travels as text,
        ''' so leading zeros and letters reach the service unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItemByProductType", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItemByProductTypeResponse")>  _
        Function GetItemByProductType(ByVal SerialNumber As String, ByVal ProductTypeID As Integer) As Crossroads.Model.Item
        
        ''' <summary>
        ''' Builds an Item on the service from three plain values (product ID, card number and item
        ''' name) and returns the resulting Item. AddOrUpdateItem further down takes a whole Item
        ''' instead and returns only an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveItem", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveItemResponse")>  _
        Function SaveItem(ByVal ProductID As Integer, ByVal CardNumber As String, ByVal ItemName As String) As Crossroads.Model.Item
        
        ''' <summary>
        ''' Plain single-warehouse read by ID. For lookups by clinic, state or local agency, see the
        ''' GetWarehouseBy operations further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWarehouseByWarehouseID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWarehouseByWarehouseID"& _ 
            "Response")>  _
        Function GetWarehouseByWarehouseID(ByVal WarehouseID As Integer) As Crossroads.Model.Warehouse
        
        ''' <summary>
        ''' Returns only the warehouse ID for a clinic. GetWarehouseByClinicID further down returns
        ''' the whole Warehouse for the same input. Use this one when only the ID is needed, since
        ''' the reply is smaller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWareHouseIDByClinicID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWareHouseIDByClinicI"& _ 
            "DResponse")>  _
        Function GetWareHouseIDByClinicID(ByVal ClinicID As Integer) As Integer
        
        ''' <summary>
        ''' Reads one inventory transaction by its own ID. GetInventoryTransactionByItemID further
        ''' down returns a list, because one item ID can match several transactions in that
        ''' operation's result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransaction", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransactionRes"& _ 
            "ponse")>  _
        Function GetInventoryTransaction(ByVal InventoryTransactionID As Integer) As Crossroads.Model.InventoryTransaction
        
        ''' <summary>
        ''' Reads one ProductInventory row by its own ID, as opposed to the reads keyed by product,
        ''' warehouse or clinic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventoryRespon"& _ 
            "se")>  _
        Function GetProductInventory(ByVal ProductInventoryID As Integer) As Crossroads.Model.ProductInventory
        
        ''' <summary>
        ''' Lists products of one product type. SearchProducts below can combine a type filter with
        ''' ID and name filters in one call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProducts", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductsResponse")>  _
        Function GetProducts(ByVal ProductTypeId As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Product)
        
        ''' <summary>
        ''' Three independent filters in one call: a nullable product ID, a name string and a list
        ''' of type IDs. Each can be passed as Nothing and arrives as a nil element. How the service
        ''' combines the filters is decided on its side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchProducts", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchProductsResponse")>  _
        Function SearchProducts(ByVal ProductID As System.Nullable(Of Integer), ByVal ProductName As String, ByVal ProductTypeIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Product)
        
        ''' <summary>
        ''' Takes a list of product IDs and the warehouse they would come from. It returns
        ''' ProductInventorySearchResult, the same shape SearchProductInventories produces, so
        ''' callers can display both through shared code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetTransferRequestProducts", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetTransferRequestProductsRes"& _ 
            "ponse")>  _
        Function GetTransferRequestProducts(ByVal ProductIDs As System.Collections.Generic.List(Of Integer), ByVal FromWarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventorySearchResult)
        
        ''' <summary>
        ''' All filters travel inside one ProductInventorySearchCriteria object, so adding a filter
        ''' means changing that model type rather than this signature. The result is one row per
        ''' product inventory.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchProductInventories", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchProductInventoriesResp"& _ 
            "onse")>  _
        Function SearchProductInventories(ByVal SearchCriteria As Crossroads.Model.ProductInventorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventorySearchResult)
        
        ''' <summary>
        ''' Takes the same criteria type as SearchProductInventories but returns item-level results.
        ''' One criteria object can drive both the summary search and the item search.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchProductInventoryItems", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchProductInventoryItemsRe"& _ 
            "sponse")>  _
        Function SearchProductInventoryItems(ByVal SearchCriteria As Crossroads.Model.ProductInventorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventoryItemSearchResult)
        
        ''' <summary>
        ''' Five nullable filters; any of them may be Nothing. The nullable Boolean IsOrder gives
        ''' three states (True, False and Nothing), so leaving it unset is distinct from passing
        ''' False. ctInventoryTransferRequestStatusID keeps the name it has in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchInventoryTransferRequest"& _ 
            "s", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchInventoryTransferRequestsResponse")>  _
        Function SearchInventoryTransferRequests(ByVal ToWarehouseID As System.Nullable(Of Integer), ByVal FromWarehouseID As System.Nullable(Of Integer), ByVal ctInventoryTransferRequestStatusID As System.Nullable(Of Integer), ByVal IsOrder As System.Nullable(Of Boolean), ByVal ProductTypeID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransferRequestResult)
        
        ''' <summary>
        ''' Combined insert and update for an issuance record. As with every write that returns an
        ''' object, server-assigned values reach the caller only through the returned
        ''' ProductItemIssuance, not through the argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateProductItemIs"& _ 
            "suance", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateProductItemIssuanceRespo"& _ 
            "nse")>  _
        Function InsertOrUpdateProductItemIssuance(ByVal ProductItemIssuance As Crossroads.Model.ProductItemIssuance) As Crossroads.Model.ProductItemIssuance
        
        ''' <summary>
        ''' The first of three single-issuance reads; this one is keyed by the issuance's own ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductItemIssuance", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductItemIssuanceRes"& _ 
            "ponse")>  _
        Function GetProductItemIssuance(ByVal ProductItemIssuanceID As Integer) As Crossroads.Model.ProductItemIssuance
        
        ''' <summary>
        ''' Reads one issuance through the item that was issued. The contract returns a single
        ''' object, not a list, for one item ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductItemIssuanceByIt"& _ 
            "emID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductItemIssuanceByItemIDResponse"& _ 
            "")>  _
        Function GetProductItemIssuanceByItemID(ByVal ItemID As Integer) As Crossroads.Model.ProductItemIssuance
        
        ''' <summary>
        ''' Reads one issuance through the inventory transaction that recorded it, again returning a
        ''' single object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductItemIssuanceByInv"& _ 
            "entoryTransactionID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductItemIssuanceByInv"& _ 
            "entoryTransactionIDResponse")>  _
        Function GetProductItemIssuanceByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.ProductItemIssuance
        
        ''' <summary>
        ''' Returns pairs as System.Tuple values. Item1 is the ProductItemIssuance and Item2 is the
        ''' Item it refers to. Tuple members are positional only, so swapping the generic arguments
        ''' here would silently change what callers read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetIssuedBreastPumpSupplies"& _ 
            "ByIndividual", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetIssuedBreastPumpSuppliesByIndi"& _ 
            "vidualResponse")>  _
        Function GetIssuedBreastPumpSuppliesByIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.ProductItemIssuance, Crossroads.Model.Item))
        
        ''' <summary>
        ''' Keyed by family rather than by individual. It returns issuance records, whereas
        ''' GetItemsCurrentlyIssued below returns item search results for the same family ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetCurrentProductItemIssuanc"& _ 
            "esForFamily", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetCurrentProductItemIssuancesForF"& _ 
            "amilyResponse")>  _
        Function GetCurrentProductItemIssuancesForFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductItemIssuance)
        
        ''' <summary>
        ''' Same input as GetCurrentProductItemIssuancesForFamily, but the result uses
        ''' ProductInventoryItemSearchResult, the shape SearchProductInventoryItems also returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItemsCurrentlyIssued", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItemsCurrentlyIssuedRespo"& _ 
            "nse")>  _
        Function GetItemsCurrentlyIssued(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventoryItemSearchResult)
        
        ''' <summary>
        ''' Returns a list for one item ID, so callers must handle zero, one or several transactions
        ''' for the same item.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransactionByIt"& _ 
            "emID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransactionByItemIDResponse"& _ 
            "")>  _
        Function GetInventoryTransactionByItemID(ByVal ItemID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransaction)
        
        ''' <summary>
        ''' Sends a transaction and its detail in one message, so the service receives both in a
        ''' single call. DoNotModifyOnHand is a plain Boolean and is always sent. The returned
        ''' InventoryTransaction is the only place where server-set values come back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/WareHouseInventoryTransacti"& _ 
            "onDataService", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/WareHouseInventoryTransactionDat"& _ 
            "aServiceResponse")>  _
        Function WareHouseInventoryTransactionDataService(ByVal InventoryTransaction As Crossroads.Model.InventoryTransaction, ByVal InventoryTransactionDetail As Crossroads.Model.InventoryTransactionDetail, ByVal DoNotModifyOnHand As Boolean) As Crossroads.Model.InventoryTransaction
        
        ''' <summary>
        ''' A batch of transaction-and-detail pairs answered by one Boolean for the whole list. The
        ''' reply does not say which entries, if any, were processed, so callers that need per-entry
        ''' results must read the records back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/MultipleInventoryTransacti"& _ 
            "onDataService", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/MultipleInventoryTransactionDat"& _ 
            "aServiceResponse")>  _
        Function MultipleInventoryTransactionDataService(ByVal MultipleInventoryTransactionAndDetail As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransactionAndDetail)) As Boolean
        
        ''' <summary>
        ''' Saves a transaction and returns an Integer rather than the object. Compare
        ''' WareHouseInventoryTransactionDataService above, which returns the whole transaction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveOrUpdateInventoryTransa"& _ 
            "ction", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveOrUpdateInventoryTransactionRespon"& _ 
            "se")>  _
        Function SaveOrUpdateInventoryTransaction(ByVal InventoryTransaction As Crossroads.Model.InventoryTransaction) As Integer
        
        ''' <summary>
        ''' Writes a whole InventoryTransactionSet and returns it. Continue with the returned set,
        ''' because the argument is a serialized copy that the call does not update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateInventoryTran"& _ 
            "sactionSet", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateInventoryTransaction"& _ 
            "SetResponse")>  _
        Function InsertOrUpdateInventoryTransactionSet(ByVal InventoryTransactionSet As Crossroads.Model.InventoryTransactionSet) As Crossroads.Model.InventoryTransactionSet
        
        ''' <summary>
        ''' Reads a set by its own ID. The next operation reaches a set through a transfer request
        ''' instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransactionSet", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransactionSetRe"& _ 
            "sponse")>  _
        Function GetInventoryTransactionSet(ByVal InventoryTransactionSetID As Integer) As Crossroads.Model.InventoryTransactionSet
        
        ''' <summary>
        ''' The parameter is InventoryTransferRequestID, so the "order" in the operation name is
        ''' looked up by transfer request ID. It returns a single set, not a list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransactionSet"& _ 
            "ByOrderId", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransactionSetByOrderId"& _ 
            "Response")>  _
        Function GetInventoryTransactionSetByOrderId(ByVal InventoryTransferRequestID As Integer) As Crossroads.Model.InventoryTransactionSet
        
        ''' <summary>
        ''' Checks one serial number by itself, with no product or product type.
        ''' CheckforExsistingSerialNumber further down checks a start-to-end range for one product.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/ISSerialNumberAvailable", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/ISSerialNumberAvailableResp"& _ 
            "onse")>  _
        Function ISSerialNumberAvailable(ByVal serialNr As String) As Boolean
        
        ''' <summary>
        ''' Saves a detail row on its own and returns it, apart from the combined transaction
        ''' operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveOrUpdateInventoryTran"& _ 
            "sactionDetail", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveOrUpdateInventoryTransaction"& _ 
            "DetailResponse")>  _
        Function SaveOrUpdateInventoryTransactionDetail(ByVal InventoryTransactionDetail As Crossroads.Model.InventoryTransactionDetail) As Crossroads.Model.InventoryTransactionDetail
        
        ''' <summary>
        ''' Returns a single detail for one transaction ID, not a list. The contract therefore pairs
        ''' at most one detail with a transaction in this read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransactionDeta"& _ 
            "ilByInventoryTransactionID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransac"& _ 
            "tionDetailByInventoryTransactionIDResponse")>  _
        Function GetInventoryTransactionDetailByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.InventoryTransactionDetail
        
        ''' <summary>
        ''' Writes a ProductInventory and returns the object. AddOrUpdateProductInventory below
        ''' writes the same type but returns only an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveOrUpdateProductInventor"& _ 
            "y", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveOrUpdateProductInventoryResponse")>  _
        Function SaveOrUpdateProductInventory(ByVal ProductInventory As Crossroads.Model.ProductInventory) As Crossroads.Model.ProductInventory
        
        ''' <summary>
        ''' Second write path for ProductInventory. It returns an Integer instead of the saved
        ''' object, so any other server-set fields have to be read back separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrUpdateProductInventory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrUpdateProductInventoryResp"& _ 
            "onse")>  _
        Function AddOrUpdateProductInventory(ByVal pi As Crossroads.Model.ProductInventory) As Integer
        
        ''' <summary>
        ''' ServiceKnownType registers Woman and Child with the serializer for this operation. An
        ''' instance of either can then travel where the message declares a more general type;
        ''' without the registration such an instance would fail to serialize. The family ID is
        ''' passed next to the card issuance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveCardIssuance", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveCardIssuanceResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveCardIssuance(ByVal CardIssuance As Crossroads.Model.CardIssuance, ByVal FamilyID As Integer) As Crossroads.Model.CardIssuance
        
        ''' <summary>
        ''' Foster variant of SaveCardIssuance. It is keyed by an individual ID instead of a family
        ''' ID and registers the same Woman and Child known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFosterCardIssuance", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFosterCardIssuanceRespons"& _ 
            "e"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveFosterCardIssuance(ByVal CardIssuance As Crossroads.Model.CardIssuance, ByVal IndividualID As Integer) As Crossroads.Model.CardIssuance
        
        ''' <summary>
        ''' Card issuance saved with no family or individual ID argument. Any link to a person can
        ''' only come through the CardIssuance object, which is why Woman and Child are registered
        ''' here too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveCardIssuanceNoFamily", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveCardIssuanceNoFamilyResp"& _ 
            "onse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveCardIssuanceNoFamily(ByVal CardIssuance As Crossroads.Model.CardIssuance) As Crossroads.Model.CardIssuance
        
        ''' <summary>
        ''' Every argument is a required value type. The two Boolean flags EBTEnabled and
        ''' IsDisconnected are always sent, giving four possible flag combinations for one family
        ''' and product type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetCardDeactivationsByFamil"& _ 
            "y", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetCardDeactivationsByFamilyResponse")>  _
        Function GetCardDeactivationsByFamily(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CardDeactivation)
        
        ''' <summary>
        ''' Same filter shape as GetCardDeactivationsByFamily, keyed by an individual ID for the
        ''' foster case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFosterCardDeactivations", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFosterCardDeactivationsResp"& _ 
            "onse")>  _
        Function GetFosterCardDeactivations(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CardDeactivation)
        
        ''' <summary>
        ''' Four plain Integer IDs with no nullable option, so every ID is always sent and an unset
        ''' value arrives as 0. The known types cover Woman or Child instances inside the returned
        ''' CardDeactivation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveCardDeactivation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveCardDeactivationResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveCardDeactivation(ByVal FamilyID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As Crossroads.Model.CardDeactivation
        
        ''' <summary>
        ''' Foster counterpart of SaveCardDeactivation. The individual ID replaces the family ID,
        ''' and the remaining IDs and known types are the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFosterCardDeactivation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFosterCardDeactivationRes"& _ 
            "ponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveFosterCardDeactivation(ByVal IndividualID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As Crossroads.Model.CardDeactivation
        
        ''' <summary>
        ''' Same four-argument filter as the foster deactivation read, returning CardIssuance
        ''' records rather than deactivations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetActiveFosterChildCardHol"& _ 
            "ders", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetActiveFosterChildCardHoldersResponse")>  _
        Function GetActiveFosterChildCardHolders(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CardIssuance)
        
        ''' <summary>
        ''' Family-keyed counterpart of GetActiveFosterChildCardHolders with the same product type
        ''' and flag arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetActiveCardHolders", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetActiveCardHoldersResponse")>  _
        Function GetActiveCardHolders(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.CardIssuance)
        
        ''' <summary>
        ''' Single manufacturer by ID; a null reply reaches the caller as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetManufacturer", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetManufacturerResponse")>  _
        Function GetManufacturer(ByVal ManufacturerID As Integer) As Crossroads.Model.Manufacturer
        
        ''' <summary>
        ''' Filters manufacturers by one manufacturer type ID. GetAllManufacturers below applies no
        ''' filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetManufacturersByManufactu"& _ 
            "rerType", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetManufacturersByManufacturerTypeRes"& _ 
            "ponse")>  _
        Function GetManufacturersByManufacturerType(ByVal ManufacturerTypeID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Manufacturer)
        
        ''' <summary>
        ''' Unfiltered manufacturer list in one reply, bounded by the client's message size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllManufacturers", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllManufacturersResponse")>  _
        Function GetAllManufacturers() As System.Collections.Generic.List(Of Crossroads.Model.Manufacturer)
        
        ''' <summary>
        ''' Narrows to one product in one warehouse and returns a single ProductInventory, not the
        ''' list GetProductInventories gives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventoryByProduc"& _ 
            "tID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventoryByProductIDResponse")>  _
        Function GetProductInventoryByProductID(ByVal ProductId As Integer, ByVal WareHouseID As Integer) As Crossroads.Model.ProductInventory
        
        ''' <summary>
        ''' Yes-or-no check for one food subcategory in one warehouse; no quantities come back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsFoodSubcategoryInInventory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsFoodSubcategoryInInventoryRe"& _ 
            "sponse")>  _
        Function IsFoodSubcategoryInInventory(ByVal FoodSubcategoryID As Integer, ByVal WarehouseID As Integer) As Boolean
        
        ''' <summary>
        ''' Whole Warehouse for a clinic. GetWareHouseIDByClinicID above returns just its ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWarehouseByClinicID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWarehouseByClinicIDRespo"& _ 
            "nse")>  _
        Function GetWarehouseByClinicID(ByVal ClinicID As Integer) As Crossroads.Model.Warehouse
        
        ''' <summary>
        ''' All ProductInventory rows for one warehouse. The per-product quantities behind a
        ''' low-stock check can be read here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventoriesByWar"& _ 
            "ehouseID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventoriesByWarehouseIDR"& _ 
            "esponse")>  _
        Function GetProductInventoriesByWarehouseID(ByVal WarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventory)
        
        ''' <summary>
        ''' Returns a single Warehouse for a state ID, not a list, so the contract assumes one
        ''' warehouse per state in this reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWarehouseByStateID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWarehouseByStateIDRespons"& _ 
            "e")>  _
        Function GetWarehouseByStateID(ByVal StateID As Integer) As Crossroads.Model.Warehouse
        
        ''' <summary>
        ''' Single Warehouse for a local agency ID, following the same one-result shape as the state
        ''' lookup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWarehouseByLocalAgencyID"& _ 
            "", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetWarehouseByLocalAgencyIDResponse")>  _
        Function GetWarehouseByLocalAgencyID(ByVal LocalAgencyID As Integer) As Crossroads.Model.Warehouse
        
        ''' <summary>
        ''' Takes a local agency ID and a product ID and returns rows across that agency's clinics
        ''' as one list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventoriesForAll"& _ 
            "ClinicsByProductID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProductInventoriesForAllC"& _ 
            "linicsByProductIDResponse")>  _
        Function GetProductInventoriesForAllClinicsByProductID(ByVal LocalAgencyID As Integer, ByVal ProductID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventory)
        
        ''' <summary>
        ''' Keyed by clinic rather than warehouse, with a transaction type ID and a quantity. It
        ''' reports only success or failure as a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/TransactNonSerializedProduc"& _ 
            "t", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/TransactNonSerializedProductResponse")>  _
        Function TransactNonSerializedProduct(ByVal ProductID As Integer, ByVal ClinicID As Integer, ByVal TransactionTypeID As Integer, ByVal Quantity As Integer) As Boolean
        
        ''' <summary>
        ''' Declared as a Sub, but the OperationContract does not set IsOneWay, so the call stays
        ''' request-reply. The caller blocks until the empty reply arrives, and a service fault
        ''' reaches the caller as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/UpdateWarehouseInventorySum"& _ 
            "mary", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/UpdateWarehouseInventorySummaryResponse"& _ 
            "")>  _
        Sub UpdateWarehouseInventorySummary(ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal TransactionTypeID As Integer, ByVal ChangeAmount As Integer)
        
        ''' <summary>
        ''' Same four arguments as UpdateWarehouseInventorySummary, but it returns a list of Item
        ''' records instead of nothing. This is the variant to call for serialized products.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/UpdateWarehouseSerialized"& _ 
            "Product", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/UpdateWarehouseSerializedProductRespo"& _ 
            "nse")>  _
        Function UpdateWarehouseSerializedProduct(ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal TransactionTypeID As Integer, ByVal ChangeAmount As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Item)
        
        ''' <summary>
        ''' Takes a warehouse and a list of item IDs and returns one Boolean for the whole list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/ReturnWarehouseSerialized"& _ 
            "Items", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/ReturnWarehouseSerializedItemsResponse"& _ 
            "")>  _
        Function ReturnWarehouseSerializedItems(ByVal WarehouseID As Integer, ByVal ItemIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' The count argument sets how many items the caller is asking for in one reply from one
        ''' warehouse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllAvailableSerialNumber"& _ 
            "s", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllAvailableSerialNumbersResponse")>  _
        Function GetAllAvailableSerialNumbers(ByVal warehouseID As Integer, ByVal count As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Item)
        
        ''' <summary>
        ''' Same Item result as GetAllAvailableSerialNumbers but with no count, so the size of the
        ''' reply is left to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllAvailableFarmersMarke"& _ 
            "tBookletSerialNumbers", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllAvailableFarmersMa"& _ 
            "rketBookletSerialNumbersResponse")>  _
        Function GetAllAvailableFarmersMarketBookletSerialNumbers(ByVal WarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.Item)
        
        ''' <summary>
        ''' Despite the Is- prefix, takes the full set of IDs for an issuance (family, warehouse,
        ''' product and item list) and answers with a single Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsFarmersMarketBooklets"& _ 
            "IssuanceSuccessful", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsFarmersMarketBookletsIssua"& _ 
            "nceSuccessfulResponse")>  _
        Function IsFarmersMarketBookletsIssuanceSuccessful(ByVal FamilyID As Integer, ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal ItemIDs As System.Collections.Generic.List(Of Integer)) As Boolean
        
        ''' <summary>
        ''' Moves a quantity of one product between two warehouses in one call, so both warehouse
        ''' IDs go in a single message. The result is a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/TransactNonSerializedProduc"& _ 
            "tTransfer", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/TransactNonSerializedProductTransfe"& _ 
            "rResponse")>  _
        Function TransactNonSerializedProductTransfer(ByVal ProductID As Integer, ByVal FromWarehouseID As Integer, ByVal ToWarehouseID As Integer, ByVal Quantity As Integer) As Boolean
        
        ''' <summary>
        ''' No filters at all. SearchInventoryTransferRequests above offers nullable filters when
        ''' the full list is not needed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllInventoryTransferRequ"& _ 
            "ests", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllInventoryTransferRequestsResponse"& _ 
            "")>  _
        Function GetAllInventoryTransferRequests() As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransferRequest)
        
        ''' <summary>
        ''' Sends a list of items for one warehouse and gets back one Integer for the whole call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/UpdateInventoryTransaction", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/UpdateInventoryTransactionRes"& _ 
            "ponse")>  _
        Function UpdateInventoryTransaction(ByVal items As System.Collections.Generic.List(Of Crossroads.Model.Item), ByVal warehouseID As Integer) As Integer
        
        ''' <summary>
        ''' Identifies what to delete by five IDs (family, individual, warehouse, product and item)
        ''' rather than by a transaction ID. Every ID is a required Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteInventoryTransaction", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteInventoryTransactionRes"& _ 
            "ponse")>  _
        Function DeleteInventoryTransaction(ByVal FamilyID As Integer, ByVal IndividualID As Integer, ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal ItemID As Integer) As Boolean
        
        ''' <summary>
        ''' Serial number plus product ID. Compare GetItemByProductType, which pairs the serial
        ''' number with a product type ID instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItembySerialNumber", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetItembySerialNumberRespo"& _ 
            "nse")>  _
        Function GetItembySerialNumber(ByVal Serialnr As String, ByVal ProductID As Integer) As Crossroads.Model.Item
        
        ''' <summary>
        ''' Takes a start and an end serial number as text plus a product ID and returns one
        ''' Boolean. Because the serials are strings, any range comparison is done on the service
        ''' side, with leading zeros intact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/CheckforExsistingSerialNumb"& _ 
            "er", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/CheckforExsistingSerialNumberResponse")>  _
        Function CheckforExsistingSerialNumber(ByVal startingSerialnr As String, ByVal endingSerialnr As String, ByVal ProductID As Integer) As Boolean
        
        ''' <summary>
        ''' Two dates bound the period, and product type, transaction type and state agency narrow
        ''' the count. Only the resulting Integer comes back. InvoceDate is the parameter's name as
        ''' it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetNumberOfItems", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetNumberOfItemsResponse")>  _
        Function GetNumberOfItems(ByVal PreviousInvoiceDate As Date, ByVal InvoceDate As Date, ByVal ProductTypeID As Integer, ByVal TransactionType As Integer, ByVal StateAgencyID As Integer) As Integer
        
        ''' <summary>
        ''' Writes a Product and returns an Integer rather than the saved object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrUpdateProduct", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrUpdateProductResponse")>  _
        Function AddOrUpdateProduct(ByVal product As Crossroads.Model.Product) As Integer
        
        ''' <summary>
        ''' Saves several items in one message and returns a list of Item, so server-set values for
        ''' each item come back in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddMultipleItem", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddMultipleItemResponse")>  _
        Function AddMultipleItem(ByVal items As System.Collections.Generic.List(Of Crossroads.Model.Item)) As System.Collections.Generic.List(Of Crossroads.Model.Item)
        
        ''' <summary>
        ''' Single-item write returning an Integer. AddMultipleItem above handles batches and
        ''' returns full objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrUpdateItem", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrUpdateItemResponse")>  _
        Function AddOrUpdateItem(ByVal item As Crossroads.Model.Item) As Integer
        
        ''' <summary>
        ''' Writes a Warehouse and returns an Integer, following the same pattern as the other
        ''' AddOrUpdate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrUpdateWarehouse", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrUpdateWarehouseResponse")>  _
        Function AddOrUpdateWarehouse(ByVal warehouse As Crossroads.Model.Warehouse) As Integer
        
        ''' <summary>
        ''' Returns the card number as a String for one family ID; a null reply arrives as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetEBTCardNumberbyFamilyId", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetEBTCardNumberbyFamilyIdRe"& _ 
            "sponse")>  _
        Function GetEBTCardNumberbyFamilyId(ByVal familyId As Integer) As String
        
        ''' <summary>
        ''' Takes an address and a name and returns a list of OutreachOrganization matches, so the
        ''' caller sees the candidates rather than a yes-or-no answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/FindDuplicateOutreachs", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/FindDuplicateOutreachsResponse")>  _
        Function FindDuplicateOutreachs(ByVal Address As Crossroads.Model.Address, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganization)
        
        ''' <summary>
        ''' Name-only duplicate check returning a Boolean. FindDuplicateOutreachs above also uses
        ''' the address and returns the matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DuplicateOutreachCheck", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DuplicateOutreachCheckRespons"& _ 
            "e")>  _
        Function DuplicateOutreachCheck(ByVal OutreachName As String) As Boolean
        
        ''' <summary>
        ''' Sends the organization and all its child data in one message: contacts, physical
        ''' address, hours, and two lists of OutreachOrganizationToClinic (one named LocalAgencies,
        ''' one named Clinics). Only the organization comes back, so server-set values on the child
        ''' rows must be read again through the GetOutreachOrganization reads below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOutreachOrga"& _ 
            "nization", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOutreachOrganizationRe"& _ 
            "sponse")>  _
        Function InsertOrUpdateOutreachOrganization(ByVal OutreachOrganization As Crossroads.Model.OutreachOrganization, ByVal OutreachOrganizationContactPersons As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationContactPerson), ByVal PhysicalAddress As Crossroads.Model.Address, ByVal HoursOfOperation As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationHoursOfOperation), ByVal LocalAgencies As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationToClinic), ByVal Clinics As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationToClinic)) As Crossroads.Model.OutreachOrganization
        
        ''' <summary>
        ''' Site-level counterpart of the organization save. It carries contacts, address and hours,
        ''' but no local agency or clinic lists, and returns only the site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOutreachOrga"& _ 
            "nizationSite", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOutreachOrganizat"& _ 
            "ionSiteResponse")>  _
        Function InsertOrUpdateOutreachOrganizationSite(ByVal OutreachOrganizationSite As Crossroads.Model.OutreachOrganizationSite, ByVal OutreachOrganizationSiteContactPersons As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationContactPerson), ByVal PhysicalAddress As Crossroads.Model.Address, ByVal HoursOfOperation As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationHoursOfOperation)) As Crossroads.Model.OutreachOrganizationSite
        
        ''' <summary>
        ''' Reads one organization by ID. Its physical address, contacts and clinic links come from
        ''' separate operations below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationById", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationByIdRespo"& _ 
            "nse")>  _
        Function GetOutreachOrganizationById(ByVal OutreachOrganizationID As Integer) As Crossroads.Model.OutreachOrganization
        
        ''' <summary>
        ''' Reads one site by ID. Its address comes from GetOutreachOrganizationSitePhysicalAddress.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationSite"& _ 
            "ById", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationSiteByIdResponse"& _ 
            "")>  _
        Function GetOutreachOrganizationSiteById(ByVal OutreachOrganizationSiteID As Integer) As Crossroads.Model.OutreachOrganizationSite
        
        ''' <summary>
        ''' Lists the sites under one organization. GetAllOutreachSitesByOrganizationID further down
        ''' has the same input and result types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationSite"& _ 
            "sByOutreachOrgId", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationSitesB"& _ 
            "yOutreachOrgIdResponse")>  _
        Function GetOutreachOrganizationSitesByOutreachOrgId(ByVal OutreachOrganizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSite)
        
        ''' <summary>
        ''' The organization ID is required, while the local agency and clinic IDs are nullable, so
        ''' either narrowing filter can be left out by passing Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationToCl"& _ 
            "inics", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationToClinicsRespons"& _ 
            "e")>  _
        Function GetOutreachOrganizationToClinics(ByVal OutreachOrganizationID As Integer, ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationToClinic)
        
        ''' <summary>
        ''' Lookup list of organization types with no input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationType"& _ 
            "s", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationTypesResponse")>  _
        Function GetOutreachOrganizationTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.OutreachOrganizationType)
        
        ''' <summary>
        ''' Lookup list of site types with no input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationSite"& _ 
            "Types", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationSiteTypesRespons"& _ 
            "e")>  _
        Function GetOutreachOrganizationSiteTypes() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.OutreachOrganizationSiteType)
        
        ''' <summary>
        ''' Returns the same OutreachIndividualCommunicationPreference lookup type as
        ''' GetOutreachIndividualCommunicationPreferences near the top, under a separate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationComm"& _ 
            "unicationPreferences", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationCo"& _ 
            "mmunicationPreferencesResponse")>  _
        Function GetOutreachOrganizationCommunicationPreferences() As System.Collections.Generic.List(Of Crossroads.Model.Lookup.OutreachIndividualCommunicationPreference)
        
        ''' <summary>
        ''' The organization's physical address is read on its own, apart from the organization
        ''' object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationPhys"& _ 
            "icalAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationPhysicalAdd"& _ 
            "ressResponse")>  _
        Function GetOutreachOrganizationPhysicalAddress(ByVal OutreachOrganizationID As Integer) As Crossroads.Model.Address
        
        ''' <summary>
        ''' Site counterpart of the organization address read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationSite"& _ 
            "PhysicalAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationSitePhy"& _ 
            "sicalAddressResponse")>  _
        Function GetOutreachOrganizationSitePhysicalAddress(ByVal OutreachOrganizationSiteID As Integer) As Crossroads.Model.Address
        
        ''' <summary>
        ''' Both IDs are nullable, so one operation serves organization contacts and site contacts.
        ''' The caller chooses by which ID it passes, and Nothing is sent as nil for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationCont"& _ 
            "actPersons", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationContactPers"& _ 
            "onsResponse")>  _
        Function GetOutreachOrganizationContactPersons(ByVal OutreachOrganizationID As System.Nullable(Of Integer), ByVal OutreachOrganizationSiteID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationContactPerson)
        
        ''' <summary>
        ''' Reads one contact person by its own ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationCont"& _ 
            "actPerson", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachOrganizationContactPerson"& _ 
            "Response")>  _
        Function GetOutreachOrganizationContactPerson(ByVal OutreachOrganizationContactPersonID As Integer) As Crossroads.Model.OutreachOrganizationContactPerson
        
        ''' <summary>
        ''' Standalone address write returning an Integer. The organization and site saves above
        ''' also carry an address inside their own messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateAddress", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateAddressResp"& _ 
            "onse")>  _
        Function InsertOrUpdateAddress(ByVal Address As Crossroads.Model.Address) As Integer
        
        ''' <summary>
        ''' Standalone phone write returning an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdatePhone", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdatePhoneResp"& _ 
            "onse")>  _
        Function InsertOrUpdatePhone(ByVal Phone As Crossroads.Model.Phone) As Integer
        
        ''' <summary>
        ''' Standalone person write returning an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdatePerson", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdatePersonRespons"& _ 
            "e")>  _
        Function InsertOrUpdatePerson(ByVal Person As Crossroads.Model.Person) As Integer
        
        ''' <summary>
        ''' Manufacturer write returning an Integer. IsManufacturerNameAvailable near the top is the
        ''' matching name check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateManufacturer"& _ 
            "", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateManufacturerResponse")>  _
        Function InsertOrUpdateManufacturer(ByVal Manufacturer As Crossroads.Model.Manufacturer) As Integer
        
        ''' <summary>
        ''' Writes a single contact person outside the full organization save and returns an
        ''' Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOrganizatio"& _ 
            "nContactPerson", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOrganizationContac"& _ 
            "tPersonResponse")>  _
        Function InsertOrUpdateOrganizationContactPerson(ByVal ContactPerson As Crossroads.Model.OutreachOrganizationContactPerson) As Integer
        
        ''' <summary>
        ''' A Sub without IsOneWay, so the caller still waits for the reply and sees any fault. The
        ''' link row is removed by its own ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteOutreachOrganizationTo"& _ 
            "Clinic", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteOutreachOrganizationToClinicResp"& _ 
            "onse")>  _
        Sub DeleteOutreachOrganizationToClinic(ByVal OutreachOrganizationToClinicID As Integer)
        
        ''' <summary>
        ''' Deletes a site by ID and waits for the empty reply, like the other delete Subs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteOutreachOrganizationSi"& _ 
            "te", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteOutreachOrganizationSiteResponse")>  _
        Sub DeleteOutreachOrganizationSite(ByVal OutreachOrganizationSiteID As Integer)
        
        ''' <summary>
        ''' Unlike the other deletes, takes a whole OutreachOrganizationContactPerson object rather
        ''' than an ID, so the full object is serialized into the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteOutreachOrganization"& _ 
            "ContactPerson", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteOutreachOrganizationConta"& _ 
            "ctPersonResponse")>  _
        Sub DeleteOutreachOrganizationContactPerson(ByVal contactPerson As Crossroads.Model.OutreachOrganizationContactPerson)
        
        ''' <summary>
        ''' Site contact removal by contact person ID only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteOutreachOrganization"& _ 
            "SiteContactPerson", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/DeleteOutreachOrganizationSi"& _ 
            "teContactPersonResponse")>  _
        Sub DeleteOutreachOrganizationSiteContactPerson(ByVal OutreachOrganizationContactPersonID As Integer)
        
        ''' <summary>
        ''' Combines nullable organization ID and type ID, a name, a nullable state agency ID, and
        ''' lists of local agency and clinic IDs. Any of these can be Nothing. The results come back
        ''' as OutreachOrganizationSearchResults rather than full organizations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchOutreachOrganization", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchOutreachOrganizationResp"& _ 
            "onse")>  _
        Function SearchOutreachOrganization(ByVal OutreachOrganizationId As System.Nullable(Of Integer), ByVal OutreachOrganizationTypeId As System.Nullable(Of Integer), ByVal OutreachOrganizationName As String, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencies As System.Collections.Generic.List(Of Integer), ByVal Clinics As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSearchResults)
        
        ''' <summary>
        ''' Combined insert and update for a campaign. Continue with the returned object, since the
        ''' argument is not updated by the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOutreachCampa"& _ 
            "ign", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOutreachCampaignResponse")>  _
        Function InsertOrUpdateOutreachCampaign(ByVal OutreachCampaign As Crossroads.Model.OutreachCampaign) As Crossroads.Model.OutreachCampaign
        
        ''' <summary>
        ''' Combined insert and update for one campaign activity, following the same
        ''' return-the-saved-object pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOutreachCampa"& _ 
            "ignActivity", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/InsertOrUpdateOutreachCampaignAct"& _ 
            "ivityResponse")>  _
        Function InsertOrUpdateOutreachCampaignActivity(ByVal OutreachCampaignActivity As Crossroads.Model.OutreachCampaignActivity) As Crossroads.Model.OutreachCampaignActivity
        
        ''' <summary>
        ''' Filters travel inside OutreachCampaignSearchCriteria, and full OutreachCampaign objects
        ''' come back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchOutreachCampaigns", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SearchOutreachCampaignsRespon"& _ 
            "se")>  _
        Function SearchOutreachCampaigns(ByVal SearchCriteria As Crossroads.Model.OutreachCampaignSearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.OutreachCampaign)
        
        ''' <summary>
        ''' Despite the singular "Total", returns a list of OutreachCampaignStatisticResult for one
        ''' campaign ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachCampaignTotalFami"& _ 
            "lies", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachCampaignTotalFamiliesRespons"& _ 
            "e")>  _
        Function GetOutreachCampaignTotalFamilies(ByVal OutreachCampaignID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachCampaignStatisticResult)
        
        ''' <summary>
        ''' Only a start date goes in, and Certification records come back. Date values are
        ''' serialized with their DateTimeKind, so the caller's Kind reaches the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetCertificationsBeforeOutr"& _ 
            "eachCampaign", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetCertificationsBeforeOutreachC"& _ 
            "ampaignResponse")>  _
        Function GetCertificationsBeforeOutreachCampaign(ByVal CampaignStartDate As Date) As System.Collections.Generic.List(Of Crossroads.Model.Certification)
        
        ''' <summary>
        ''' Reads one campaign by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachCampaignByID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachCampaignByIDRe"& _ 
            "sponse")>  _
        Function GetOutreachCampaignByID(ByVal OutreachCampaignID As Integer) As Crossroads.Model.OutreachCampaign
        
        ''' <summary>
        ''' Filters campaigns by the current clinic ID. Which campaigns count as valid is decided by
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetValidOutreachCampaigns", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetValidOutreachCampaignsRe"& _ 
            "sponse")>  _
        Function GetValidOutreachCampaigns(ByVal CurrentClinicID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachCampaign)
        
        ''' <summary>
        ''' Reads one campaign activity by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachCampaignActivity"& _ 
            "ByID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetOutreachCampaignActivityByIDResponse"& _ 
            "")>  _
        Function GetOutreachCampaignActivityByID(ByVal OutreachCampaignActivityID As Integer) As Crossroads.Model.OutreachCampaignActivity
        
        ''' <summary>
        ''' Unfiltered organization list in one reply, bounded by the client's message size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllOutreachOrganizations"& _ 
            "", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllOutreachOrganizationsResponse")>  _
        Function GetAllOutreachOrganizations() As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganization)
        
        ''' <summary>
        ''' Same input and result types as GetOutreachOrganizationSitesByOutreachOrgId, under a
        ''' separate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllOutreachSitesByOrgani"& _ 
            "zationID", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllOutreachSitesByOrganizationIDRe"& _ 
            "sponse")>  _
        Function GetAllOutreachSitesByOrganizationID(ByVal OutreachOrganizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSite)
        
        ''' <summary>
        ''' Reads one transfer request by ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransferReques"& _ 
            "t", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetInventoryTransferRequestResponse")>  _
        Function GetInventoryTransferRequest(ByVal requestID As Integer) As Crossroads.Model.InventoryTransferRequest
        
        ''' <summary>
        ''' Takes a parent request ID and returns one InventoryTransferRequest, so the contract
        ''' links at most one such request to a parent in this read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProxyOrderByParentOrderI"& _ 
            "D", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetProxyOrderByParentOrderIDResponse")>  _
        Function GetProxyOrderByParentOrderID(ByVal ParentRequestID As Integer) As Crossroads.Model.InventoryTransferRequest
        
        ''' <summary>
        ''' Saves a transfer request and returns an Integer rather than the saved object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveInventoryTransferReques"& _ 
            "t", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveInventoryTransferRequestResponse")>  _
        Function SaveInventoryTransferRequest(ByVal request As Crossroads.Model.InventoryTransferRequest) As Integer
        
        ''' <summary>
        ''' Checks a card number within one product type and returns a Boolean. The card number
        ''' travels as text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsCardNumberAlreadyUsed", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/IsCardNumberAlreadyUsedRespon"& _ 
            "se")>  _
        Function IsCardNumberAlreadyUsed(ByVal CardNumber As String, ByVal ProductTypeID As Integer) As Boolean
        
        ''' <summary>
        ''' Each row is a four-part Tuple of Integer, Integer, String and Date, with no field names.
        ''' Meaning rests only on position, so callers and service must agree on the order.
        ''' IsEducationBuy is the only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetMockParticipantsActiveCa"& _ 
            "rdDetails", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetMockParticipantsActiveCardDetails"& _ 
            "Response")>  _
        Function GetMockParticipantsActiveCardDetails(ByVal IsEducationBuy As Boolean) As System.Collections.Generic.List(Of System.Tuple(Of Integer, Integer, String, Date))
        
        ''' <summary>
        ''' One cutoff date goes in and a single Boolean comes back for the whole cancellation run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/CancelExpiredReservations", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/CancelExpiredReservationsRespons"& _ 
            "e")>  _
        Function CancelExpiredReservations(ByVal ExpirationDate As Date) As Boolean
        
        ''' <summary>
        ''' Takes a date and a directory string and returns a Boolean. A slow file transfer on the
        ''' service side counts against the client binding's send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetMCHProductInventoryFrom"& _ 
            "FTP", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetMCHProductInventoryFromFTPResponse")>  _
        Function GetMCHProductInventoryFromFTP(ByVal FTPDate As Date, ByVal FileDirectory As String) As Boolean
        
        ''' <summary>
        ''' Unfiltered list of MCHProductInventory records in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllMCHProductInventory", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetAllMCHProductInventoryRes"& _ 
            "ponse")>  _
        Function GetAllMCHProductInventory() As System.Collections.Generic.List(Of Crossroads.Model.MCHProductInventory)
        
        ''' <summary>
        ''' Writes one CAPOrderData and returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrInsertCAPOrderData", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/AddOrInsertCAPOrderDataResp"& _ 
            "onse")>  _
        Function AddOrInsertCAPOrderData(ByVal CAPOrder As Crossroads.Model.CAPOrderData) As Integer
        
        ''' <summary>
        ''' No arguments and a Boolean result. Like the other file-transfer operation, it is bounded
        ''' by the client binding's timeouts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/PerformCAPOrderFTPTransfer"& _ 
            "", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/PerformCAPOrderFTPTransferResponse")>  _
        Function PerformCAPOrderFTPTransfer() As Boolean
        
        ''' <summary>
        ''' Farmers market counterpart of SaveCardIssuance. It uses FarmersMarketCardIssuance in and
        ''' out and registers the same Woman and Child known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketCardIssua"& _ 
            "nce", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketCardIssuanceResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveFarmersMarketCardIssuance(ByVal CardIssuance As Crossroads.Model.FarmersMarketCardIssuance, ByVal FamilyID As Integer) As Crossroads.Model.FarmersMarketCardIssuance
        
        ''' <summary>
        ''' Foster farmers market issuance, keyed by individual ID, with the same known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketFosterCardIssuance", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketFosterCardIssuan"& _ 
            "ceResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveFarmersMarketFosterCardIssuance(ByVal CardIssuance As Crossroads.Model.FarmersMarketCardIssuance, ByVal IndividualID As Integer) As Crossroads.Model.FarmersMarketCardIssuance
        
        ''' <summary>
        ''' Farmers market issuance with no family or individual argument. Any person link comes
        ''' only through the object, with Woman and Child registered.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketCardIssua"& _ 
            "nceNoFamily", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketCardIssuanceNoFa"& _ 
            "milyResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveFarmersMarketCardIssuanceNoFamily(ByVal CardIssuance As Crossroads.Model.FarmersMarketCardIssuance) As Crossroads.Model.FarmersMarketCardIssuance
        
        ''' <summary>
        ''' Same required family, product type and two-flag filter as GetCardDeactivationsByFamily,
        ''' returning farmers market deactivation records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFarmersMarketCardDeacti"& _ 
            "vationsByFamily", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFarmersMarketCardDeactivat"& _ 
            "ionsByFamilyResponse")>  _
        Function GetFarmersMarketCardDeactivationsByFamily(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCardDeactivation)
        
        ''' <summary>
        ''' Foster farmers market deactivation read, keyed by individual ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFarmersMarketFosterCard"& _ 
            "Deactivations", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFarmersMarketFosterCardDeacti"& _ 
            "vationsResponse")>  _
        Function GetFarmersMarketFosterCardDeactivations(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCardDeactivation)
        
        ''' <summary>
        ''' Four required Integer IDs as in SaveCardDeactivation, so an unset ID arrives as 0. Woman
        ''' and Child are registered for the returned FarmersMarketCardDeactivation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketCardDeact"& _ 
            "ivation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketCardDeactivationResp"& _ 
            "onse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveFarmersMarketCardDeactivation(ByVal FamilyID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As Crossroads.Model.FarmersMarketCardDeactivation
        
        ''' <summary>
        ''' Foster variant of the farmers market deactivation save, keyed by individual ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketFosterCar"& _ 
            "dDeactivation", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/SaveFarmersMarketFosterCardDeac"& _ 
            "tivationResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Woman)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Crossroads.Model.Child))>  _
        Function SaveFarmersMarketFosterCardDeactivation(ByVal IndividualID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As Crossroads.Model.FarmersMarketCardDeactivation
        
        ''' <summary>
        ''' Active foster card holders for farmers market cards, using the same four-argument filter
        ''' as the other foster card reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFarmersMarketActiveFoste"& _ 
            "rChildCardHolders", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFarmersMarketActiveFoster"& _ 
            "ChildCardHoldersResponse")>  _
        Function GetFarmersMarketActiveFosterChildCardHolders(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCardIssuance)
        
        ''' <summary>
        ''' Family-keyed active farmers market card holders. It mirrors GetActiveCardHolders but
        ''' returns FarmersMarketCardIssuance records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFarmersMarketActiveCard"& _ 
            "Holders", ReplyAction:="www.fns.pelrolia.gov/WIC/Crossroads/IInventoryDataService/GetFarmersMarketActiveCardHoldersResp"& _ 
            "onse")>  _
        Function GetFarmersMarketActiveCardHolders(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As System.Collections.Generic.List(Of Crossroads.Model.FarmersMarketCardIssuance)
        
    End Interface
    
End Namespace
