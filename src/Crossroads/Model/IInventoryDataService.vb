' Defines the single contract through which the application reaches inventory, warehouse, card
' issuance, manufacturer and outreach data. Every member is a plain call: a type or an ID goes in,
' and an entity, a list, an ID, a flag or nothing comes back. The interface holds no state of its
' own and sets no order in which its members must be called. All entity types it names live in
' this same namespace, so the qualified and unqualified spellings of a type here refer to the same
' type.
Namespace Crossroads.Model

''' <summary>
''' What the application calls on the InventoryDataService; InventoryDataServiceWrapper implements it over the
''' generated WCF client.
''' </summary>
Public Interface IInventoryDataService
    ''' <summary>
    ''' Has the same return type as GetOutreachOrganizationCommunicationPreferences further down, so
    ''' an implementation has to provide both even when they return the same lookup data.
    ''' </summary>
    Function GetOutreachIndividualCommunicationPreferences() As System.Collections.Generic.List(Of Lookup.OutreachIndividualCommunicationPreference)
    ''' <summary>
    ''' Despite the plural name, it takes one ProductTypeID and returns a single ProductType rather
    ''' than a list.
    ''' </summary>
    Function GetProductTypes(ByVal ProductTypeID As Integer) As ProductType
    Function GetBreastPumps() As System.Collections.Generic.List(Of ProductType)
    Function GetBreastPumpSupplies() As System.Collections.Generic.List(Of ProductType)
    ''' <summary>
    ''' Results are scoped to one warehouse, given by the integer WarehouseID.
    ''' </summary>
    Function GetBreastPumpIssuanceInventoryByWarehouseID(ByVal WarehouseID As Integer) As System.Collections.Generic.List(Of BreastPumpIssuanceInventory)
    Function InsertOrUpdateProductType(ByVal ProductType As ProductType) As ProductType
    ''' <summary>
    ''' One Boolean is the only input, so callers choose between just two result sets.
    ''' </summary>
    Function GetProductTypesByStatus(ByVal IsAll As Boolean) As System.Collections.Generic.List(Of ProductType)
    Function GetProductTypesByIsBreastPump() As System.Collections.Generic.List(Of ProductType)
    Function GetTheNextAvailableTypeIdentifier() As Integer
    Function IsProductNameAvailable(ByVal TypeName As String) As Boolean
    ''' <summary>
    ''' Returns IList while several sibling lookups return List, so callers should code against the
    ''' declared return type of each member.
    ''' </summary>
    Function GetProductInventories(ByVal ProductId As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.ProductInventory)
    Function GetItems(ByVal ProductId As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.Item)
    ''' <summary>
    ''' Takes a whole list of item IDs and returns List(Of Item), letting callers fetch many items
    ''' in one call instead of calling GetItem once for each.
    ''' </summary>
    Function GetItemsByIDList(ByVal ItemIDList As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Item)
    Function GetProduct(ByVal ProductID As Integer) As Crossroads.Model.Product
    Function GetItem(ByVal ItemID As Integer) As Crossroads.Model.Item
    ''' <summary>
    ''' The item is identified by the pair of serial number and product type ID, not by serial
    ''' number alone.
    ''' </summary>
    Function GetItemByProductType(ByVal SerialNumber As String, ByVal ProductTypeID As Integer) As Crossroads.Model.Item
    Function SaveItem(ByVal ProductID As Integer, ByVal CardNumber As String, ByVal ItemName As String) As Crossroads.Model.Item
    Function GetWarehouseByWarehouseID(ByVal WarehouseID As Integer) As Crossroads.Model.Warehouse
    ''' <summary>
    ''' System.Int32 is the same type as Integer, so the result needs no conversion before it is
    ''' passed to the warehouse lookups that take an Integer WarehouseID.
    ''' </summary>
    Function GetWareHouseIDByClinicID(ByVal ClinicID As Integer) As System.Int32
    Function GetInventoryTransaction(ByVal InventoryTransactionID As Integer) As Crossroads.Model.InventoryTransaction
    Function GetProductInventory(ByVal ProductInventoryID As Integer) As Crossroads.Model.ProductInventory
    Function GetProducts(ByVal ProductTypeId As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.Product)
    ''' <summary>
    ''' ProductID is Nullable(Of Integer), so a caller can leave it without a value while still
    ''' passing a name and a list of type IDs.
    ''' </summary>
    Function SearchProducts(ByVal ProductID As System.Nullable(Of Integer), ByVal ProductName As String, ByVal ProductTypeIDs As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.Product)
    ''' <summary>
    ''' Takes a list of product IDs plus one source warehouse, and returns search results rather
    ''' than Product entities.
    ''' </summary>
    Function GetTransferRequestProducts(ByVal ProductIDs As System.Collections.Generic.List(Of Integer), ByVal FromWarehouseID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventorySearchResult)
    Function SearchProductInventories(ByVal SearchCriteria As Crossroads.Model.ProductInventorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventorySearchResult)
    Function SearchProductInventoryItems(ByVal SearchCriteria As Crossroads.Model.ProductInventorySearchCriteria) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventoryItemSearchResult)
    ''' <summary>
    ''' All five parameters are nullable, so the search can be called with any of them left without
    ''' a value.
    ''' </summary>
    Function SearchInventoryTransferRequests(ByVal ToWarehouseID As System.Nullable(Of Integer), ByVal FromWarehouseID As System.Nullable(Of Integer), ByVal ctInventoryTransferRequestStatusID As System.Nullable(Of Integer), ByVal IsOrder As System.Nullable(Of Boolean), ByVal ProductTypeID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.InventoryTransferRequestResult)
    Function InsertOrUpdateProductItemIssuance(ByVal ProductItemIssuance As ProductItemIssuance) As ProductItemIssuance
    Function GetProductItemIssuance(ByVal ProductItemIssuanceID As Integer) As ProductItemIssuance
    Function GetProductItemIssuanceByItemID(ByVal ItemID As Integer) As Crossroads.Model.ProductItemIssuance
    Function GetProductItemIssuanceByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.ProductItemIssuance
    ''' <summary>
    ''' Each tuple pairs an issuance with an item: Item1 is the ProductItemIssuance and Item2 is the
    ''' Item.
    ''' </summary>
    Function GetIssuedBreastPumpSuppliesByIndividual(ByVal IndividualID As Integer) As System.Collections.Generic.List(Of System.Tuple(Of Crossroads.Model.ProductItemIssuance, Crossroads.Model.Item))
    Function GetCurrentProductItemIssuancesForFamily(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductItemIssuance)
    Function GetItemsCurrentlyIssued(ByVal FamilyID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.ProductInventoryItemSearchResult)
    Function GetInventoryTransactionByItemID(ByVal ItemID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.InventoryTransaction)
    ''' <summary>
    ''' Takes a transaction together with its detail in one call, and the DoNotModifyOnHand flag is
    ''' passed through alongside them.
    ''' </summary>
    Function WareHouseInventoryTransactionDataService(ByVal InventoryTransaction As Crossroads.Model.InventoryTransaction, ByVal InventoryTransactionDetail As Crossroads.Model.InventoryTransactionDetail, ByVal DoNotModifyOnHand As Boolean) As Crossroads.Model.InventoryTransaction
    ''' <summary>
    ''' One composite argument carries several transactions and their details, and only a Boolean
    ''' comes back, so no saved entities are returned to the caller.
    ''' </summary>
    Function MultipleInventoryTransactionDataService(ByVal MultipleInventoryTransactionAndDetail As Crossroads.Model.MultipleInventoryTransactionAndDetail) As Boolean
    ''' <summary>
    ''' Returns an Int32, whereas the detail and set savers nearby return the entity itself.
    ''' </summary>
    Function SaveOrUpdateInventoryTransaction(ByVal InventoryTransaction As Crossroads.Model.InventoryTransaction) As System.Int32
    ''' <summary>
    ''' Returns an InventoryTransactionSet, so callers get an object back rather than only an ID.
    ''' </summary>
    Function InsertOrUpdateInventoryTransactionSet(ByVal InventoryTransactionSet As Crossroads.Model.InventoryTransactionSet) As Crossroads.Model.InventoryTransactionSet
    Function GetInventoryTransactionSet(ByVal InventoryTransactionSetID As Integer) As Crossroads.Model.InventoryTransactionSet
    Function GetInventoryTransactionSetByOrderId(ByVal InventoryTransferRequestID As Integer) As Crossroads.Model.InventoryTransactionSet
    Function ISSerialNumberAvailable(ByVal serialNr As String) As Boolean
    ''' <summary>
    ''' Returns the detail entity rather than an ID, unlike SaveOrUpdateInventoryTransaction.
    ''' </summary>
    Function SaveOrUpdateInventoryTransactionDetail(ByVal InventoryTransactionDetail As Crossroads.Model.InventoryTransactionDetail) As Crossroads.Model.InventoryTransactionDetail
    Function GetInventoryTransactionDetailByInventoryTransactionID(ByVal InventoryTransactionID As Integer) As Crossroads.Model.InventoryTransactionDetail
    Function SaveOrUpdateProductInventory(ByVal ProductInventory As Crossroads.Model.ProductInventory) As Crossroads.Model.ProductInventory
    Function SaveCardIssuanceNoFamily(ByVal CardIssuance As CardIssuance) As CardIssuance
    ''' <summary>
    ''' Same parameter shape as GetActiveCardHolders except that the first argument is an
    ''' IndividualID instead of a FamilyID.
    ''' </summary>
    Function GetActiveFosterChildCardHolders(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As List(Of CardIssuance)
    Function GetActiveCardHolders(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal EBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As List(Of CardIssuance)
    Function GetManufacturer(ByVal ManufacturerID As Integer) As Crossroads.Model.Manufacturer
    Function GetManufacturersByManufacturerType(ByVal ManufacturerTypeID As Integer) As List(Of Crossroads.Model.Manufacturer)
    Function GetAllManufacturers() As List(Of Crossroads.Model.Manufacturer)
    ''' <summary>
    ''' Needs both a product and a warehouse, so each pair of IDs identifies one ProductInventory in
    ''' the result.
    ''' </summary>
    Function GetProductInventoryByProductID(ByVal ProductId As Integer, ByVal WareHouseID As Integer) As Crossroads.Model.ProductInventory
    Function IsFoodSubcategoryInInventory(ByVal FoodSubcategoryID As Integer, ByVal WarehouseID As Integer) As Boolean
    Function GetWarehouseByClinicID(ByVal ClinicID As Integer) As Warehouse
    Function GetProductInventoriesByWarehouseID(ByVal WarehouseID As Integer) As List(Of ProductInventory)
    Function GetWarehouseByStateID(ByVal StateID As Integer) As Warehouse
    Function GetWarehouseByLocalAgencyID(ByVal LocalAgencyID As Integer) As Warehouse
    ''' <summary>
    ''' Takes a LocalAgencyID and a ProductID and returns IList, which can hold several
    ''' ProductInventory records for one product.
    ''' </summary>
    Function GetProductInventoriesForAllClinicsByProductID(ByVal LocalAgencyID As Integer, ByVal ProductID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.ProductInventory)
    ''' <summary>
    ''' Takes integer product, clinic, transaction type and quantity values; the Boolean result is
    ''' the only outcome a caller gets back.
    ''' </summary>
    Function TransactNonSerializedProduct(ByVal ProductID As Integer, ByVal ClinicID As Integer, ByVal TransactionTypeID As Integer, ByVal Quantity As Integer) As Boolean
    ''' <summary>
    ''' Declared as a Sub, so a caller gets no result back from this update.
    ''' </summary>
    Sub UpdateWarehouseInventorySummary(ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal TransactionTypeID As Integer, ByVal ChangeAmount As Integer)
    ''' <summary>
    ''' Same four parameters as UpdateWarehouseInventorySummary, but returns List(Of Item), so the
    ''' caller gets back the items involved.
    ''' </summary>
    Function UpdateWarehouseSerializedProduct(ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal TransactionTypeID As Integer, ByVal ChangeAmount As Integer) As List(Of Item)
    ''' <summary>
    ''' Works on a list of item IDs within one warehouse and reports only a Boolean.
    ''' </summary>
    Function ReturnWarehouseSerializedItems(ByVal WarehouseID As Integer, ByVal ItemIDs As System.Collections.Generic.List(Of Integer)) As Boolean
    ''' <summary>
    ''' The count argument is passed alongside the warehouse ID, and the result is an IList of Item.
    ''' </summary>
    Function GetAllAvailableSerialNumbers(ByVal warehouseID As Integer, ByVal count As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.Item)
    Function GetAllAvailableFarmersMarketBookletSerialNumbers(ByVal WarehouseID As Integer) As System.Collections.Generic.IList(Of Crossroads.Model.Item)
    ''' <summary>
    ''' Takes a family, a warehouse, a product and a list of item IDs; the Boolean return is the
    ''' only result.
    ''' </summary>
    Function IsFarmersMarketBookletsIssuanceSuccessful(ByVal FamilyID As Integer, ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal ItemIDs As List(Of Integer)) As Boolean
    ''' <summary>
    ''' Both the source and the destination warehouse are passed as plain integers, together with
    ''' one product and one quantity.
    ''' </summary>
    Function TransactNonSerializedProductTransfer(ByVal ProductID As Integer, ByVal FromWarehouseID As Integer, ByVal ToWarehouseID As Integer, ByVal Quantity As Integer) As Boolean
    Function GetAllInventoryTransferRequests() As System.Collections.Generic.IList(Of Crossroads.Model.InventoryTransferRequest)
    ''' <summary>
    ''' Takes an IList of items plus one warehouse ID and returns an Integer.
    ''' </summary>
    Function UpdateInventoryTransaction(ByVal items As System.Collections.Generic.IList(Of Crossroads.Model.Item), ByVal warehouseID As Integer) As Integer
    ''' <summary>
    ''' Five integer IDs are passed together: family, individual, warehouse, product and item.
    ''' </summary>
    Function DeleteInventoryTransaction(ByVal FamilyID As Integer, ByVal IndividualID As Integer, ByVal WarehouseID As Integer, ByVal ProductID As Integer, ByVal ItemID As Integer) As Boolean
    Function GetItembySerialNumber(ByVal Serialnr As String, ByVal ProductID As Integer) As Crossroads.Model.Item
    ''' <summary>
    ''' Takes a starting and an ending serial number as strings, plus a product ID, and returns a
    ''' single Boolean for the pair.
    ''' </summary>
    Function CheckforExsistingSerialNumber(ByVal startingSerialnr As String, ByVal endingSerialnr As String, ByVal ProductID As Integer) As Boolean
    ''' <summary>
    ''' Takes two dates followed by three integer IDs and returns one Integer count.
    ''' </summary>
    Function GetNumberOfItems(ByVal PreviousInvoiceDate As Date, ByVal InvoceDate As Date, ByVal ProductTypeID As Integer, ByVal TransactionType As Integer, ByVal StateAgencyID As Integer) As Integer
    ''' <summary>
    ''' AddOrUpdateProduct, AddOrUpdateItem and AddOrUpdateWarehouse each return an Integer rather
    ''' than the saved entity.
    ''' </summary>
    Function AddOrUpdateProduct(ByVal product As Product) As Integer
    ''' <summary>
    ''' Takes an IList of items and returns an IList of Item.
    ''' </summary>
    Function AddMultipleItem(ByVal items As System.Collections.Generic.IList(Of Item)) As System.Collections.Generic.IList(Of Crossroads.Model.Item)
    Function AddOrUpdateItem(ByVal item As Item) As Integer
    Function AddOrUpdateWarehouse(ByVal warehouse As Warehouse) As Integer
    Function GetEBTCardNumberbyFamilyId(ByVal familyId As Integer) As String
    ''' <summary>
    ''' Takes an Address object and a name, and returns a list of organizations instead of a
    ''' Boolean; DuplicateOutreachCheck below checks by name alone.
    ''' </summary>
    Function FindDuplicateOutreachs(ByVal Address As Address, ByVal Name As String) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganization)
    Function DuplicateOutreachCheck(ByVal OutreachName As String) As Boolean
    ''' <summary>
    ''' Saves an organization together with five related collections or objects in one call, and
    ''' returns the OutreachOrganization.
    ''' </summary>
    Function InsertOrUpdateOutreachOrganization(ByVal OutreachOrganization As OutreachOrganization, ByVal OutreachOrganizationContactPersons As List(Of OutreachOrganizationContactPerson), ByVal PhysicalAddress As Address, ByVal HoursOfOperation As List(Of OutreachOrganizationHoursOfOperation), ByVal LocalAgencies As List(Of OutreachOrganizationToClinic), ByVal Clinics As List(Of OutreachOrganizationToClinic)) As OutreachOrganization
    ''' <summary>
    ''' The site counterpart of InsertOrUpdateOutreachOrganization; it has no local agency or clinic
    ''' lists.
    ''' </summary>
    Function InsertOrUpdateOutreachOrganizationSite(ByVal OutreachOrganizationSite As OutreachOrganizationSite, ByVal OutreachOrganizationSiteContactPersons As List(Of OutreachOrganizationContactPerson), ByVal PhysicalAddress As Address, ByVal HoursOfOperation As List(Of OutreachOrganizationHoursOfOperation)) As OutreachOrganizationSite
    Function GetOutreachOrganizationById(ByVal OutreachOrganizationID As Integer) As OutreachOrganization
    Function GetOutreachOrganizationSiteById(ByVal OutreachOrganizationSiteID As Integer) As OutreachOrganizationSite
    Function GetOutreachOrganizationSitesByOutreachOrgId(ByVal OutreachOrganizationID As Integer) As List(Of OutreachOrganizationSite)
    ''' <summary>
    ''' LocalAgencyID and ClinicID are nullable, so a call can pass only the organization ID.
    ''' </summary>
    Function GetOutreachOrganizationToClinics(ByVal OutreachOrganizationID As Integer, ByVal LocalAgencyID As System.Nullable(Of Integer), ByVal ClinicID As System.Nullable(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationToClinic)
    Function GetOutreachOrganizationTypes() As List(Of Lookup.OutreachOrganizationType)
    Function GetOutreachOrganizationSiteTypes() As List(Of Lookup.OutreachOrganizationSiteType)
    Function GetOutreachOrganizationCommunicationPreferences() As System.Collections.Generic.List(Of Lookup.OutreachIndividualCommunicationPreference)
    Function GetOutreachOrganizationPhysicalAddress(ByVal OutreachOrganizationID As Integer) As Address
    Function GetOutreachOrganizationSitePhysicalAddress(ByVal OutreachOrganizationSiteID As Integer) As Address
    ''' <summary>
    ''' Both IDs are nullable, so the same member serves an organization, a site, or neither.
    ''' </summary>
    Function GetOutreachOrganizationContactPersons(ByVal OutreachOrganizationID As System.Nullable(Of Integer), ByVal OutreachOrganizationSiteID As System.Nullable(Of Integer)) As List(Of OutreachOrganizationContactPerson)
    Function GetOutreachOrganizationContactPerson(ByVal OutreachOrganizationContactPersonID As Integer) As OutreachOrganizationContactPerson
    Function InsertOrUpdateAddress(ByVal Address As Address) As Integer
    Function InsertOrUpdatePhone(ByVal Phone As Phone) As Integer
    Function InsertOrUpdatePerson(ByVal Person As Person) As Integer
    Function InsertOrUpdateManufacturer(ByVal Manufacturer As Manufacturer) As Integer
    Function InsertOrUpdateOrganizationContactPerson(ByVal ContactPerson As OutreachOrganizationContactPerson) As Integer
    ''' <summary>
    ''' DeleteOutreachOrganizationToClinic through DeleteOutreachOrganizationSiteContactPerson are
    ''' all Subs, so a delete reports nothing back through its return value.
    ''' </summary>
    Sub DeleteOutreachOrganizationToClinic(ByVal OutreachOrganizationToClinicID As Integer)
    Sub DeleteOutreachOrganizationSite(ByVal OutreachOrganizationSiteID As Integer)
    ''' <summary>
    ''' Takes the whole contact person object, whereas the site variant below takes only an ID.
    ''' </summary>
    Sub DeleteOutreachOrganizationContactPerson(ByVal contactPerson As OutreachOrganizationContactPerson)
    Sub DeleteOutreachOrganizationSiteContactPerson(ByVal OutreachOrganizationContactPersonID As Integer)
    ''' <summary>
    ''' Mixes nullable IDs, a name string and two integer lists, so callers can leave any of these
    ''' without a value.
    ''' </summary>
    Function SearchOutreachOrganization(ByVal OutreachOrganizationId As System.Nullable(Of Integer), ByVal OutreachOrganizationTypeId As System.Nullable(Of Integer), ByVal OutreachOrganizationName As String, ByVal StateAgencyID As System.Nullable(Of Integer), ByVal LocalAgencies As System.Collections.Generic.List(Of Integer), ByVal Clinics As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSearchResults)
    Function InsertOrUpdateOutreachCampaign(ByVal OutreachCampaign As OutreachCampaign) As OutreachCampaign
    Function InsertOrUpdateOutreachCampaignActivity(ByVal OutreachCampaignActivity As OutreachCampaignActivity) As OutreachCampaignActivity
    ''' <summary>
    ''' All search input is bundled in one OutreachCampaignSearchCriteria object.
    ''' </summary>
    Function SearchOutreachCampaigns(ByVal SearchCriteria As OutreachCampaignSearchCriteria) As List(Of OutreachCampaign)
    Function GetOutreachCampaignTotalFamilies(ByVal OutreachCampaignID As Integer) As List(Of OutreachCampaignStatisticResult)
    ''' <summary>
    ''' The only input is a single campaign start date.
    ''' </summary>
    Function GetCertificationsBeforeOutreachCampaign(ByVal CampaignStartDate As Date) As List(Of Certification)
    Function GetOutreachCampaignByID(ByVal OutreachCampaignID As Integer) As OutreachCampaign
    ''' <summary>
    ''' Takes only the current clinic's ID.
    ''' </summary>
    Function GetValidOutreachCampaigns(ByVal CurrentClinicID As Integer) As List(Of OutreachCampaign)
    Function GetOutreachCampaignActivityByID(ByVal OutreachCampaignActivityID As Integer) As OutreachCampaignActivity
    Function GetAllOutreachOrganizations() As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganization)
    Function GetAllOutreachSitesByOrganizationID(ByVal OutreachOrganizationID As Integer) As System.Collections.Generic.List(Of Crossroads.Model.OutreachOrganizationSite)
    Function GetInventoryTransferRequest(ByVal requestID As Integer) As Crossroads.Model.InventoryTransferRequest
    Function GetProxyOrderByParentOrderID(ByVal ParentRequestID As Integer) As Crossroads.Model.InventoryTransferRequest
    Function SaveInventoryTransferRequest(ByVal request As Crossroads.Model.InventoryTransferRequest) As Integer
    Function IsCardNumberAlreadyUsed(ByVal CardNumber As String, ByVal ProductTypeID As Integer) As Boolean
    ''' <summary>
    ''' Returns Tuple(Of Integer, Integer, String, Date); what each element holds is not given by
    ''' the signature, so read it from the implementation before relying on it.
    ''' </summary>
    Function GetMockParticipantsActiveCardDetails(ByVal IsEducationBuy As Boolean) As List(Of System.Tuple(Of Integer, Integer, String, Date))
    Function CancelExpiredReservations(ByVal ExpirationDate As Date) As Boolean
    ''' <summary>
    ''' Takes a date and a directory string and returns only a Boolean.
    ''' </summary>
    Function GetMCHProductInventoryFromFTP(ByVal FTPDate As Date, ByVal FileDirectory As String) As Boolean
    Function GetAllMCHProductInventory() As List(Of MCHProductInventory)
    ''' <summary>
    ''' Returns an Integer for the saved CAP order.
    ''' </summary>
    Function AddOrInsertCAPOrderData(ByVal CAPOrder As Crossroads.Model.CAPOrderData) As Integer
    Function PerformCAPOrderFTPTransfer() As Boolean
    Function CheckForLowInventory(ByVal WarehouseID As Integer) As Boolean
    ''' <summary>
    ''' WICFamilyID is a String here, while other members take FamilyID as an Integer.
    ''' </summary>
    Function GetAllIssuedFormulaByWarehouses(ByVal WarehouseIDs As List(Of Integer), ByVal WICFamilyID As String, ByVal StartDate As Date, ByVal EndDate As Date) As List(Of FormulaIssued)
    Function GetAllWarehouses() As List(Of Warehouse)
    Function GetCAPOrderDataByFoodInstrumentIDList(ByVal FoodInstrumentIDList As List(Of Integer)) As List(Of CAPOrderData)
    ''' <summary>
    ''' ID is nullable, so the same check can be made with or without an existing manufacturer's ID.
    ''' </summary>
    Function IsManufacturerNameAvailable(ByVal ID As System.Nullable(Of Integer), ByVal Name As String) As Boolean
    ''' <summary>
    ''' The three SaveFarmersMarket issuance members differ only in the owner passed in: a FamilyID,
    ''' an IndividualID, or neither.
    ''' </summary>
    Function SaveFarmersMarketCardIssuance(ByVal CardIssuance As FarmersMarketCardIssuance, ByVal FamilyID As Integer) As FarmersMarketCardIssuance
    Function SaveFarmersMarketFosterCardIssuance(ByVal CardIssuance As FarmersMarketCardIssuance, ByVal IndividualID As Integer) As FarmersMarketCardIssuance
    Function SaveFarmersMarketCardIssuanceNoFamily(ByVal CardIssuance As FarmersMarketCardIssuance) As FarmersMarketCardIssuance
    ''' <summary>
    ''' Same shape as GetFarmersMarketFosterCardDeactivations, with a FamilyID in place of an
    ''' IndividualID.
    ''' </summary>
    Function GetFarmersMarketCardDeactivationsByFamily(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal IsEBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As List(Of FarmersMarketCardDeactivation)
    Function GetFarmersMarketFosterCardDeactivations(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal IsEBTEnabled As Boolean, ByVal IsDisconnected As Boolean) As List(Of FarmersMarketCardDeactivation)
    ''' <summary>
    ''' Takes the card issuance, the inventory transaction and a deactivation reason ID, and returns
    ''' the saved deactivation.
    ''' </summary>
    Function SaveFarmersMarketCardDeactivation(ByVal FamilyID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As FarmersMarketCardDeactivation
    Function SaveFarmersMarketFosterCardDeactivation(ByVal IndividualID As Integer, ByVal CardIssuanceID As Integer, ByVal InventoryTransactionID As Integer, ByVal DeactivateReasonID As Integer) As FarmersMarketCardDeactivation
    ''' <summary>
    ''' Mirrors GetActiveFosterChildCardHolders above but returns FarmersMarketCardIssuance records.
    ''' </summary>
    Function GetFarmersMarketActiveFosterChildCardHolders(ByVal IndividualID As Integer, ByVal ProductTypeID As Integer, ByVal IsEBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As List(Of FarmersMarketCardIssuance)
    Function GetFarmersMarketActiveCardHolders(ByVal FamilyID As Integer, ByVal ProductTypeID As Integer, ByVal IsEBTEnabled As Boolean, ByVal ISDisconnected As Boolean) As List(Of FarmersMarketCardIssuance)
End Interface

End Namespace
