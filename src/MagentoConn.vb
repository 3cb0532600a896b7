''' <summary>
''' SOAP v2 connection: one session per instance, and every API method passes sessionid, so OpenConn
''' must succeed before any other call.
''' </summary>
Public Class MagentoConn
    Implements MagentoConnInterface
    ''' <summary>
    ''' Nothing means no open session. OpenConn logs in only while it is Nothing, and CloseConn
    ''' resets it.
    ''' </summary>
    Public sessionid As String = Nothing
    ''' <summary>
    ''' Created anew by each OpenConn that logs in. The methods below dereference it, so calling
    ''' them before OpenConn or after CloseConn raises a null reference error.
    ''' </summary>
    Public client As Magento2Sync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortTypeClient

    ''' <summary>
    ''' Optional parameters in VB must have a constant default, so callers may omit StoreView and
    ''' still satisfy the interface signature.
    ''' </summary>
    Sub OpenConn(Optional ByVal StoreView As String = "default") Implements MagentoConnInterface.OpenConn

        ' A repeated OpenConn keeps the current session and client. CloseConn must run first to
        ' log in again with other settings.
        If sessionid IsNot Nothing Then Exit Sub
        ' The log entry is written only when a new login is about to happen, so repeated OpenConn
        ' calls on an open session leave no trace in the log.
        ModuleLog.Log("Open magento")

        ' The parameterless constructor of a generated service client takes its endpoint from the
        ' application configuration, so the target server is chosen there and not in this class.
        client = New Magento2Sync.MagentoSyncService.Mage_Api_Model_Server_V2_HandlerPortTypeClient()
        Try
            ' On failure the error is logged and rethrown. sessionid stays Nothing, so the next
            ' OpenConn tries to log in again.
            sessionid = client.login(My.Settings.Magento_username, My.Settings.Magento_password)
        Catch ex As Exception
            ' The client created just above stays assigned after a failed login, but the next
            ' OpenConn replaces it with a fresh one before trying again.
            ModuleLog.Log(ex)
            ' The caller receives the same exception object after it is logged, so callers must
            ' handle login failures themselves.
            Throw ex
        End Try

    End Sub

    Sub CloseConn() Implements MagentoConnInterface.CloseConn

        ' CloseConn may be called with no open session or called twice: it only logs and assigns
        ' Nothing, so nothing fails.
        ModuleLog.Log("Close magento")
        ' Only local state is reset here. The next OpenConn starts a new login.
        sessionid = Nothing
        client = Nothing
    End Sub


    ''' <summary>
    ''' Returns orders whose created_at lies between lastOrderCreated and until, with both ends
    ''' inclusive.
    ''' </summary>
    Function salesOrderList(ByVal lastOrderCreated As Date, ByVal until As Date) As MagentoSyncService.salesOrderListEntity() Implements MagentoConnInterface.salesOrderList
        ' The filters object is built from scratch on each call, so no condition carries over
        ' between calls.
        Dim prop As New MagentoSyncService.filters
        ' VB array bounds are upper indexes, so (1) allocates two slots, index 0 for the lower
        ' bound and index 1 for the upper bound.
        prop.complex_filter = New MagentoSyncService.complexFilter(1) {}
        ' Each slot starts as Nothing after the array is allocated and must be filled with its own
        ' complexFilter before its key or value can be set.
        prop.complex_filter(0) = New MagentoSyncService.complexFilter
        ' Two conditions on the same key, gteq and lteq, bound the range from both sides. Both
        ' dates go through MagentoUtils.toMagentoDateFormat so the server can compare them.
        prop.complex_filter(0).key = "created_at"
        prop.complex_filter(0).value = New MagentoSyncService.associativeEntity
        prop.complex_filter(0).value.key = "gteq"
        prop.complex_filter(0).value.value = MagentoUtils.toMagentoDateFormat(lastOrderCreated)

        ' The second condition needs a separate complexFilter and associativeEntity; reusing the
        ' first objects would overwrite the gteq condition with lteq.
        prop.complex_filter(1) = New MagentoSyncService.complexFilter
        prop.complex_filter(1).key = "created_at"
        prop.complex_filter(1).value = New MagentoSyncService.associativeEntity
        prop.complex_filter(1).value.key = "lteq"
        prop.complex_filter(1).value.value = MagentoUtils.toMagentoDateFormat(until)

        ' Assigning to the function name sets the return value; the array from the service is
        ' returned as it is, and any error from the call reaches the caller.
        salesOrderList = client.salesOrderList(sessionid, prop)

    End Function


    Function salesOrderInfo(ByVal order_id As String) As MagentoSyncService.salesOrderEntity Implements MagentoConnInterface.salesOrderInfo
        ' The order_id is forwarded without checks, so an empty or unknown id is left for the
        ' service to reject.
        salesOrderInfo = client.salesOrderInfo(sessionid, order_id)
    End Function

    ''' <summary>
    ''' Parameters are untyped, so conversion happens at call time. The product type is always sent
    ''' as "simple".
    ''' </summary>
    Function catalogProductInfo(ByVal productId, ByVal attributes, ByVal identifierType, ByVal storeView) Implements MagentoConnInterface.catalogProductInfo
        ' With no As clauses, the parameters and the return value are Object, and the fixed type
        ' argument sits between productId and attributes in the order the client method expects.
        catalogProductInfo = client.catalogProductInfo(
            sessionid, productId, "simple", attributes, identifierType)
    End Function

    ''' <summary>
    ''' The result is returned as Object, so callers must convert whatever the service gives back
    ''' before using it.
    ''' </summary>
    Function customerCustomerCreate(ByVal magentoCustomer As MagentoSyncService.customerCustomerEntityToCreate) As Object Implements MagentoConnInterface.customerCustomerCreate
        Return client.customerCustomerCreate(sessionid, magentoCustomer)
    End Function

    ''' <summary>
    ''' The customer is chosen by customer_id, and the entity passed has the same type that is used
    ''' for creation.
    ''' </summary>
    Sub customerCustomerUpdate(ByVal customer_id As Integer, ByVal magentoCustomer As MagentoSyncService.customerCustomerEntityToCreate) Implements MagentoConnInterface.customerCustomerUpdate
        client.customerCustomerUpdate(sessionid, customer_id, magentoCustomer)
    End Sub

    ''' <summary>
    ''' The caller builds the filters object; passing one with no conditions leaves the selection to
    ''' the service.
    ''' </summary>
    Function customerCustomerList(ByVal filter As MagentoSyncService.filters) As MagentoSyncService.customerCustomerEntity() Implements MagentoConnInterface.customerCustomerList
        Return client.customerCustomerList(sessionid, filter)
    End Function

    ''' <summary>
    ''' Nothing is returned, so callers that need the new address must read it back, for example
    ''' through customerAddressList.
    ''' </summary>
    Sub customerAddressCreate(ByVal customerId As Integer, ByVal magentoAddress As MagentoSyncService.customerAddressEntityCreate) Implements MagentoConnInterface.customerAddressCreate
        client.customerAddressCreate(sessionid, customerId, magentoAddress)
    End Sub

    Function customerAddressList(ByVal customerId As Integer) As MagentoSyncService.customerAddressEntityItem() Implements MagentoConnInterface.customerAddressList
        Return client.customerAddressList(sessionid, customerId)
    End Function

    ''' <summary>
    ''' An address is addressed by its own id here, not by the customer id that
    ''' customerAddressCreate and customerAddressList take.
    ''' </summary>
    Sub customerAddressUpdate(ByVal addressId As Integer, ByVal magentoAddress As MagentoSyncService.customerAddressEntityCreate) Implements MagentoConnInterface.customerAddressUpdate
        client.customerAddressUpdate(sessionid, addressId, magentoAddress)
    End Sub

    ''' <summary>
    ''' The lookup methods from here on take only the session and return the service arrays
    ''' unchanged.
    ''' </summary>
    Function storeList() As MagentoSyncService.storeEntity() Implements MagentoConnInterface.storeList
        Return client.storeList(sessionid)
    End Function

    Function customerGroupList() As MagentoSyncService.customerGroupEntity() Implements MagentoConnInterface.customerGroupList
        Return client.customerGroupList(sessionid)
    End Function

    Function directoryCountryList() As MagentoSyncService.directoryCountryEntity() Implements MagentoConnInterface.directoryCountryList
        Return client.directoryCountryList(sessionid)
    End Function


    ''' <summary>
    ''' The arguments go to the client in the same order they arrive, after the session.
    ''' </summary>
    Sub catalogCategoryAssignProduct(ByVal categoryId As Integer, ByVal SKU As String, ByVal position As Integer, ByVal identifierType As String) Implements MagentoConnInterface.catalogCategoryAssignProduct
        client.catalogCategoryAssignProduct(
            sessionid, categoryId, SKU, position, identifierType)
    End Sub

    ''' <summary>
    ''' The parent category id is passed as a String here, while catalogCategoryUpdate takes its
    ''' category id as an Integer.
    ''' </summary>
    Function catalogCategoryCreate(ByVal parentCatId As String, ByVal magentoCatalog As MagentoSyncService.catalogCategoryEntityCreate, ByVal storeView As Object) As Object Implements MagentoConnInterface.catalogCategoryCreate
        Return client.catalogCategoryCreate(sessionid, parentCatId, magentoCatalog, storeView)
    End Function

    ''' <summary>
    ''' Both parameters are untyped Object values and are converted when the client method is
    ''' called.
    ''' </summary>
    Function catalogCategoryTree(ByVal parentId, ByVal storeView) As MagentoSyncService.catalogCategoryTree Implements MagentoConnInterface.catalogCategoryTree
        Return client.catalogCategoryTree(sessionid, parentId, storeView)
    End Function


    ''' <summary>
    ''' The same create-entity type is used for updating a category, and storeView is passed on as
    ''' an Object.
    ''' </summary>
    Sub catalogCategoryUpdate(ByVal categoryId As Integer, ByVal categoryData As MagentoSyncService.catalogCategoryEntityCreate, ByVal storeView As Object) Implements MagentoConnInterface.catalogCategoryUpdate
        client.catalogCategoryUpdate(sessionid, categoryId, categoryData, storeView)
    End Sub

    ''' <summary>
    ''' The products array is sent in one request, so a single call covers several products.
    ''' </summary>
    Function catalogInventoryStockItemList(ByVal products() As String) As MagentoSyncService.catalogInventoryStockItemEntity() Implements MagentoConnInterface.catalogInventoryStockItemList
        Return client.catalogInventoryStockItemList(sessionid, products)
    End Function

    Sub catalogInventoryStockItemUpdate(ByVal product As String, ByVal data As MagentoSyncService.catalogInventoryStockItemUpdateEntity) Implements MagentoConnInterface.catalogInventoryStockItemUpdate
        client.catalogInventoryStockItemUpdate(sessionid, product, data)
    End Sub

    ''' <summary>
    ''' The call is made with the session followed by the arguments in their declared order.
    ''' </summary>
    Sub catalogProductAttributeMediaCreate(ByVal product As String, ByVal data As MagentoSyncService.catalogProductAttributeMediaCreateEntity, ByVal identifierType As String, ByVal storeView As Object) Implements MagentoConnInterface.catalogProductAttributeMediaCreate
        client.catalogProductAttributeMediaCreate(sessionid, product, data, identifierType, storeView)
    End Sub

    Sub catalogProductAttributeMediaRemove(ByVal product As String, ByVal file As String, ByVal identifierType As String) Implements MagentoConnInterface.catalogProductAttributeMediaRemove
        client.catalogProductAttributeMediaRemove(sessionid, product, file, identifierType)
    End Sub

    ''' <summary>
    ''' The image entities from the service are returned unchanged.
    ''' </summary>
    Function catalogProductAttributeMediaList(ByVal product As String, ByVal identifierType As String, ByVal storeView As Object) As MagentoSyncService.catalogProductImageEntity() Implements MagentoConnInterface.catalogProductAttributeMediaList
        Return client.catalogProductAttributeMediaList(sessionid, product, identifierType, storeView)
    End Function

    Function catalogProductAttributeSetList() As MagentoSyncService.catalogProductAttributeSetEntity() Implements MagentoConnInterface.catalogProductAttributeSetList
        Return client.catalogProductAttributeSetList(sessionid)
    End Function

    ''' <summary>
    ''' The whole tier_price array is sent in a single request.
    ''' </summary>
    Sub catalogProductAttributeTierPriceUpdate(ByVal product As String, ByVal tier_price() As MagentoSyncService.catalogProductTierPriceEntity, ByVal identifierType As String) Implements MagentoConnInterface.catalogProductAttributeTierPriceUpdate
        client.catalogProductAttributeTierPriceUpdate(
            sessionid, product, tier_price, identifierType)
    End Sub

    ''' <summary>
    ''' Set is a VB keyword, so the parameter must be written as [set] to be used as a name.
    ''' </summary>
    Function catalogProductCreate(ByVal type As String, ByVal [set] As Integer, ByVal sku As String, ByVal productData As MagentoSyncService.catalogProductCreateEntity, ByVal imageData As MagentoSyncService.catalogProductAttributeMediaCreateEntity, ByVal storeView As String) As Object Implements MagentoConnInterface.catalogProductCreate
        ' The arguments are passed by position, so the client method's parameter order has to be
        ' kept when this call is changed.
        Return client.catalogProductCreate(
            sessionid,
            type,
            [set],
            sku,
            productData,
            storeView)
    End Function


    ''' <summary>
    ''' found comes before sessionid, which is where the client method takes it; the wrapper itself
    ''' returns nothing.
    ''' </summary>
    Sub catalogProductList(ByVal found() As MagentoSyncService.catalogProductEntity, ByVal filter As MagentoSyncService.filters, ByVal storeView As Object) Implements MagentoConnInterface.catalogProductList
        client.catalogProductList(found, sessionid, filter, storeView)
    End Sub

    ''' <summary>
    ''' Exact-match lookup: the "eq" condition on the SKU key with the given value. The store view
    ''' is passed as Nothing.
    ''' </summary>
    Function catalogProductListBySKU(ByVal SKU As String) As MagentoSyncService.catalogProductEntity() Implements MagentoConnInterface.catalogProductListBySKU
        ' VB declares an upper bound of 1 here, so the array starts with two empty slots before
        ' the call.
        Dim myFound(1) As MagentoSyncService.catalogProductEntity

        Dim prop As New MagentoSyncService.filters
        ' Upper bound 0 gives a one-element array, which holds the single SKU condition.
        prop.complex_filter = New MagentoSyncService.complexFilter(0) {}
        prop.complex_filter(0) = New MagentoSyncService.complexFilter
        prop.complex_filter(0).key = "SKU"
        prop.complex_filter(0).value = New MagentoSyncService.associativeEntity
        prop.complex_filter(0).value.key = "eq"
        prop.complex_filter(0).value.value = SKU

        ' myFound goes in the same first position that catalogProductList uses for found.
        client.catalogProductList(myFound, sessionid, prop, Nothing)

        ' Whatever the call leaves in myFound is what the caller receives.
        catalogProductListBySKU = myFound

    End Function


    Sub catalogProductUpdate(ByVal product As String, ByVal sku As String, ByVal productData As MagentoSyncService.catalogProductCreateEntity, ByVal imageData As MagentoSyncService.catalogProductAttributeMediaCreateEntity, ByVal storeView As String, ByVal identifierType As String) Implements MagentoConnInterface.catalogProductUpdate
        ' product, productData, storeView and identifierType follow the session in the order the
        ' client method takes them.
        client.catalogProductUpdate(
            sessionid,
            product,
            productData,
            storeView,
            identifierType)
    End Sub

    ''' <summary>
    ''' The caller's arguments are forwarded in order after the session, and nothing is returned.
    ''' </summary>
    Sub newUpdate(ByVal product As String, ByVal group_price() As MagentoSyncService.catalogProductGroupPriceEntity, ByVal identifierType As String) Implements MagentoConnInterface.newUpdate
        client.newUpdate(sessionid, product, group_price, identifierType)
    End Sub
End Class
