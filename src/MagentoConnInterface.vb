''' <summary>
''' Defines the shop connection that the sync classes call, so OrderSync can take one from
''' MagentoConnFactory.CreateConn without knowing its implementation. A caller opens it with
''' OpenConn, optionally naming a store view with "default" as the fallback, makes its calls and
''' then closes it with CloseConn; OrderSync follows this order. The operations cover sales orders
''' listed by a creation window and fetched in detail, customers and addresses, stores, groups and
''' countries, categories and product assignment, stock, product media and prices, attribute sets,
''' and product creation, update, listing and lookup by SKU. Several parameters are typed Object,
''' leaving their accepted values to the implementation.
''' </summary>
Interface MagentoConnInterface

        Sub OpenConn(Optional ByVal StoreView As String = "default")
        Sub CloseConn()

        Function salesOrderList(ByVal lastOrderCreated As Date, ByVal until As Date) As MagentoSyncService.salesOrderListEntity()
        Function salesOrderInfo(ByVal order_id As String) As MagentoSyncService.salesOrderEntity

    Function catalogProductInfo(ByVal productId As Object, ByVal attributes As Object, ByVal identifierType As Object, ByVal storeView As Object) As Object

    Function customerCustomerCreate(ByVal magentoCustomer As MagentoSyncService.customerCustomerEntityToCreate) As Object

    Sub customerCustomerUpdate(ByVal customer_id As Integer, ByVal magentoCustomer As MagentoSyncService.customerCustomerEntityToCreate)

    Function customerCustomerList(ByVal filter As MagentoSyncService.filters) As MagentoSyncService.customerCustomerEntity()

    Sub customerAddressCreate(ByVal customerId As Integer, ByVal magentoAddress As MagentoSyncService.customerAddressEntityCreate)

    Function customerAddressList(ByVal customerId As Integer) As MagentoSyncService.customerAddressEntityItem()

    Sub customerAddressUpdate(ByVal addressId As Integer, ByVal magentoAddress As MagentoSyncService.customerAddressEntityCreate)

    Function storeList() As MagentoSyncService.storeEntity()

    Function customerGroupList() As MagentoSyncService.customerGroupEntity()

    Function directoryCountryList() As MagentoSyncService.directoryCountryEntity()

    Sub catalogCategoryAssignProduct(ByVal categoryId As Integer, ByVal SKU As String, ByVal position As Integer, ByVal identifierType As String)
    Function catalogCategoryCreate(ByVal parentCatId As String, ByVal magentoCatalog As MagentoSyncService.catalogCategoryEntityCreate, ByVal storeView As Object) As Object
    Function catalogCategoryTree(ByVal parentId As Object, ByVal storeView As Object) As MagentoSyncService.catalogCategoryTree
    Sub catalogCategoryUpdate(ByVal categoryId As Integer, ByVal magentoCatalog As MagentoSyncService.catalogCategoryEntityCreate, ByVal storeView As Object)

    Function catalogInventoryStockItemList(ByVal products() As String) As MagentoSyncService.catalogInventoryStockItemEntity()

    Sub catalogInventoryStockItemUpdate(ByVal product As String, ByVal data As MagentoSyncService.catalogInventoryStockItemUpdateEntity)

    Sub catalogProductAttributeMediaCreate(ByVal product As String, ByVal data As MagentoSyncService.catalogProductAttributeMediaCreateEntity, ByVal identifierType As String, ByVal storeView As Object)

    Sub catalogProductAttributeMediaRemove(ByVal product As String, ByVal file As String, ByVal identifierType As String)

    Function catalogProductAttributeMediaList(ByVal product As String, ByVal identifierType As String, ByVal storeView As Object) As MagentoSyncService.catalogProductImageEntity()

    Function catalogProductAttributeSetList() As MagentoSyncService.catalogProductAttributeSetEntity()

    Sub catalogProductAttributeTierPriceUpdate(ByVal product As String, ByVal tier_price() As MagentoSyncService.catalogProductTierPriceEntity, ByVal identifierType As String)

    Function catalogProductCreate(ByVal type As String, ByVal [set] As Integer, ByVal sku As String, ByVal productData As MagentoSyncService.catalogProductCreateEntity, ByVal imageData As MagentoSyncService.catalogProductAttributeMediaCreateEntity, ByVal storeView As String) As Object

    Sub catalogProductList(ByVal found() As MagentoSyncService.catalogProductEntity, ByVal filter As MagentoSyncService.filters, ByVal storeView As Object)

    Sub catalogProductUpdate(ByVal product As String, ByVal sku As String, ByVal productData As MagentoSyncService.catalogProductCreateEntity, ByVal imageData As MagentoSyncService.catalogProductAttributeMediaCreateEntity, ByVal storeView As String, ByVal identifierType As String)

    Sub newUpdate(ByVal product As String, ByVal group_price() As MagentoSyncService.catalogProductGroupPriceEntity, ByVal identifierType As String)

    Function catalogProductListBySKU(ByVal SKU As String) As MagentoSyncService.catalogProductEntity()

End Interface
