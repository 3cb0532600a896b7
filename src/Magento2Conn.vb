' Adapts the Magento 2 SOAP web API to the order, store, country, category, product, media and
' stock operations of MagentoConnInterface, copying Magento 2 data into the MagentoSyncService
' entity types. OpenConn must run first. It resolves the store view, calls InitClients to build
' eleven service clients for that view's endpoints, and puts the bearer token into the shared
' HttpRequestMessageProperty. Every service call then opens an OperationContextScope on a client
' channel and attaches that property, so the Authorization header goes out with the request.
' Responses pass through private Map functions that copy fields into freshly sized arrays or new
' entities.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports Magento2Sync.MagentoSyncService
Imports System.Linq

Public Class Magento2Conn
    Implements MagentoConnInterface

    ''' <summary>
    ''' Starts from the configured base URL. InitClients reads the setting again, so a changed
    ''' setting takes effect on the next client rebuild.
    ''' </summary>
    Private baseUrl As String = My.Settings.Magento2_Base_URL
    ''' <summary>
    ''' Store view code the current clients were built for. OpenConn compares against it to decide
    ''' whether the clients can be reused.
    ''' </summary>
    Private CurrentStoreView As String
    ''' <summary>
    ''' Bearer token read from settings during OpenConn. Any value other than Nothing marks the
    ''' connection as opened, and CloseConn clears it so the next OpenConn rebuilds the clients.
    ''' </summary>
    Public bearer As String = Nothing

    ''' <summary>
    ''' Each of the eleven clients below talks to one Magento 2 SOAP service. InitClients creates
    ''' all of them for one store view, and every call method expects OpenConn to have run first.
    ''' </summary>
    Public client_sales As Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1PortTypeClient
    Public client_catalog As Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortTypeClient
    Public client_catalog_media As Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortTypeClient
    Public client_stores As Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1PortTypeClient
    Public client_countries As Magento2_directoryCountry.directoryCountryInformationAcquirerV1PortTypeClient
    Public client_categories As Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortTypeClient
    Public client_category_mgmt As Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1PortTypeClient
    Public client_category_link_repo As Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1PortTypeClient
    Public client_website_link As Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1PortTypeClient
    Public client_attrset As Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortTypeClient
    Public client_catalog_stock As Magento2_catalogInventoryStockRegistryV1.catalogInventoryStockRegistryV1PortTypeClient
    ''' <summary>
    ''' Carries the Authorization header added by OpenConn, and every call attaches this one
    ''' instance to its outgoing message. InitClients replaces it, so the header has to be added
    ''' after the clients are built.
    ''' </summary>
    Private hrmp As HttpRequestMessageProperty

    ''' <summary>
    ''' Shared across all instances and overwritten by every InitClients call, so it reflects
    ''' whichever instance initialised last.
    ''' </summary>
    Public Shared Property StoreViewDomain As String
    Public Shared Property StoreView As String
    Public Shared Property DEBUG As Boolean = False


    Private Function GetDefaultStoreView() As String
        ' Takes the text before the first "=" of the Store_Views setting. A setting with no "=" is
        ' returned whole.
        Return My.Settings.Store_Views.Split("=")(0)   'First of all store views must be configured, so it is save and ok to use this one
    End Function
    ''' <summary>
    ''' Builds every service client for the given store view, first swapping "default" for the
    ''' configured default view. It does not set the Authorization header; OpenConn adds that
    ''' afterwards to the new hrmp created here.
    ''' </summary>
    Public Sub InitClients(Optional StoreView As String = "default")
        If StoreView = "default" Then
            StoreView = GetDefaultStoreView()
        End If

        ' This one CustomBinding, completed below with encoding and transport elements, is handed
        ' to all eleven clients.
        Dim customBinding = New System.ServiceModel.Channels.CustomBinding()
        customBinding.CreateBindingElements()
        ' A fresh property on each rebuild, so repeated opens never stack a second Authorization
        ' header on the same instance.
        hrmp = New HttpRequestMessageProperty

        Dim url As String

        baseUrl = My.Settings.Magento2_Base_URL
        ' Every "/default" in the base URL becomes "/" plus the view code, giving the endpoint
        ' prefix for that view. Service names are appended directly to this prefix, so the base
        ' URL must end where a service name can follow.
        url = baseUrl.Replace("/default", "/" + StoreView)

        Dim baseurl_array As String() = baseUrl.Split("/")
        StoreViewDomain = baseurl_array(2)

        Magento2Conn.StoreView = StoreView


        ModuleLog.Log("Init connection with " + baseUrl)
        ModuleLog.Log("Init connection with product url " + baseUrl + "catalogProductRepositoryV1&wsdl=1")
        ModuleLog.Log("Init connection with StoreViewDomain " + StoreViewDomain)
        ModuleLog.Log("Init connection with StoreView " + Magento2Conn.StoreView)

        ' SOAP 1.2 text encoding is added before the HTTPS transport, because WCF requires the
        ' transport to be the last element of a custom binding.
        Dim myTextMessageEncoding = New System.ServiceModel.Channels.TextMessageEncodingBindingElement()
        myTextMessageEncoding.MessageVersion = System.ServiceModel.Channels.MessageVersion.Soap12
        customBinding.Elements.Add(myTextMessageEncoding)
        customBinding.Elements.Add(New System.ServiceModel.Channels.HttpsTransportBindingElement())

        ' Each client gets the shared binding and an endpoint made of the view prefix followed by
        ' its service name.
        client_sales = New Magento2_salesOrderRepositoryV1.salesOrderRepositoryV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "salesOrderRepositoryV1"))
        client_catalog = New Magento2_catalogProductRepositoryV1.catalogProductRepositoryV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "catalogProductRepositoryV1"))
        client_stores = New Magento2_storeStoreRepositoryV1.storeStoreRepositoryV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "storeStoreRepositoryV1"))
        client_countries = New Magento2_directoryCountry.directoryCountryInformationAcquirerV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "directoryCountryInformationAcquirerV1"))
        client_categories = New Magento2_catalogCategoryRepositoryV1.catalogCategoryRepositoryV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "catalogCategoryRepositoryV1"))
        client_website_link = New Magento2_catalogProductWebsiteLinkRepositoryV1.catalogProductWebsiteLinkRepositoryV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "catalogProductWebsiteLinkRepositoryV1"))
        client_attrset = New Magento2_catalogAttributeSetRepositoryV1.catalogAttributeSetRepositoryV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "catalogAttributeSetRepositoryV1"))

        client_category_mgmt = New Magento2_catalogCategoryManagementV1.catalogCategoryManagementV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "catalogCategoryManagementV1"))
        client_category_link_repo = New Magento2_catalogCategoryLinkRepositoryV1.catalogCategoryLinkRepositoryV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "catalogCategoryLinkRepositoryV1"))
        client_catalog_stock = New Magento2_catalogInventoryStockRegistryV1.catalogInventoryStockRegistryV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "catalogInventoryStockRegistryV1"))
        client_catalog_media = New Magento2_catalogProductAttributeMediaGalleryManagementV1.catalogProductAttributeMediaGalleryManagementV1PortTypeClient(customBinding, New System.ServiceModel.EndpointAddress(url + "catalogProductAttributeMediaGalleryManagementV1"))



        ' A single instance of this behavior is added to all eleven clients.
        Dim MyEndpointBehavior As New MyEndpointBehavior

        client_sales.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_catalog.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_stores.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_countries.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_categories.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_website_link.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_attrset.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_category_mgmt.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_category_link_repo.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_catalog_stock.Endpoint.Behaviors.Add(MyEndpointBehavior)
        client_catalog_media.Endpoint.Behaviors.Add(MyEndpointBehavior)
    End Sub
    ''' <summary>
    ''' Resolves the store view and reuses the existing clients when they were already opened for
    ''' that view. Otherwise it rebuilds them and attaches the bearer token. Any failure is logged
    ''' and rethrown to the caller.
    ''' </summary>
    Public Sub OpenConn(Optional StoreView As String = "default") Implements MagentoConnInterface.OpenConn

        'Here only authorisation after init has to be done
        FormSettings.LoadSettings()

        ' Stays Nothing unless the diagnostics behavior searched for below is found.
        Dim myendpointbehavior As Object = Nothing

        If StoreView = "default" Then
            StoreView = GetDefaultStoreView()
        End If


        ' Reuse happens only when a bearer exists and the resolved view equals the view of the
        ' current clients. For example, opening "en" twice keeps the clients, while opening "de"
        ' after "en" rebuilds them. "default" was already replaced above, so the second test
        ' matches only if the configured default view is itself named default.
        If Not bearer Is Nothing And (CurrentStoreView = StoreView Or StoreView = "default") Then
            Return
        Else
            CurrentStoreView = StoreView
        End If


        ModuleLog.Log("Open magento2")

        Try
            ' Must come before the header line below, because InitClients replaces hrmp with an
            ' empty property.
            InitClients(StoreView)

            bearer = My.Settings.Magento2_Bearer

            ' The header lives on the shared hrmp, which every call method attaches to its
            ' outgoing message.
            hrmp.Headers.Add("Authorization", "Bearer " & bearer)

            ' Looks on the sales client for a behavior from Visual Studio's ServiceModel
            ' diagnostics namespace. If several are present, the last one found is kept.
            For Each epBehavior In client_sales.Endpoint.Behaviors

                If epBehavior.GetType().Namespace = "Microsoft.VisualStudio.Diagnostics.ServiceModelSink" Then
                    myendpointbehavior = epBehavior
                End If

            Next
            ' The instance found on the sales client is removed from all eleven clients.
            If Not myendpointbehavior Is Nothing Then
                client_sales.Endpoint.Behaviors.Remove(myendpointbehavior)
                client_catalog.Endpoint.Behaviors.Remove(myendpointbehavior)
                client_stores.Endpoint.Behaviors.Remove(myendpointbehavior)
                client_countries.Endpoint.Behaviors.Remove(myendpointbehavior)

                client_categories.Endpoint.Behaviors.Remove(myendpointbehavior)
                client_category_mgmt.Endpoint.Behaviors.Remove(myendpointbehavior)
                client_category_link_repo.Endpoint.Behaviors.Remove(myendpointbehavior)
                client_website_link.Endpoint.Behaviors.Remove(myendpointbehavior)

                client_attrset.Endpoint.Behaviors.Remove(myendpointbehavior)

                client_catalog_stock.Endpoint.Behaviors.Remove(myendpointbehavior)
                client_catalog_media.Endpoint.Behaviors.Remove(myendpointbehavior)


            End If
            ' Raises the largest accepted response from WCF's default of 65,536 bytes to 1,000,000
            ' bytes for the sales, catalog, store and attribute-set clients.
            CType(client_sales.Endpoint.Binding, CustomBinding).Elements.Find(Of TransportBindingElement).MaxReceivedMessageSize = 1000000
            CType(client_catalog.Endpoint.Binding, CustomBinding).Elements.Find(Of TransportBindingElement).MaxReceivedMessageSize = 1000000
            CType(client_stores.Endpoint.Binding, CustomBinding).Elements.Find(Of TransportBindingElement).MaxReceivedMessageSize = 1000000
            CType(client_attrset.Endpoint.Binding, CustomBinding).Elements.Find(Of TransportBindingElement).MaxReceivedMessageSize = 1000000
            ModuleLog.Log("Clients for Magento2 created")

        Catch ex As Exception
            ' Logs the full exception before rethrowing, so callers still see the failure.
            ModuleLog.Log(ex)
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' Clearing the bearer stops the next OpenConn from taking its early return, so all clients get
    ''' rebuilt. Only the sales, catalog, store and country client fields are set to Nothing here.
    ''' </summary>
    Public Sub CloseConn() Implements MagentoConnInterface.CloseConn
        'Close the connection, if any
        ModuleLog.Log("Close magento2")
        bearer = Nothing
        client_sales = Nothing
        client_catalog = Nothing
        client_stores = Nothing
        client_countries = Nothing
    End Sub
    ''' <summary>
    ''' Fetches the orders created at or after lastOrderCreated in the configured store and maps
    ''' each one to a list entity.
    ''' </summary>
    Public Function salesOrderList(ByVal lastOrderCreated As Date, until As Date) As salesOrderListEntity() Implements MagentoConnInterface.salesOrderList
        'create order list
        Dim order As Magento2_salesOrderRepositoryV1.SalesDataOrderInterface

        'Build the SearchCriteria
        'For very first approach we only want to search the last orders but also greater than the last imported order ID
        'Perhaps we need or should use a flag (Order Status?) to avoid to import a order twice
        Dim req = New Magento2_salesOrderRepositoryV1.SalesOrderRepositoryV1GetListRequest()
        ' There are two filter groups. Magento ANDs the groups and ORs the filters inside one
        ' group, so the query is created_at >= lastOrderCreated AND store_id = Store_Id.
        Dim fsgs(1) As Magento2_salesOrderRepositoryV1.FrameworkSearchFilterGroup
        Dim ffs_ts(0) As Magento2_salesOrderRepositoryV1.FrameworkFilter
        Dim ffs_store(0) As Magento2_salesOrderRepositoryV1.FrameworkFilter
        'Filter
        ffs_ts(0) = New Magento2_salesOrderRepositoryV1.FrameworkFilter With {
            .field = "created_at",
            .value = MagentoUtils.toMagentoDateFormat(lastOrderCreated),
            .conditionType = "gteq"
        }
        ' The store filter compares against the Store_Id setting with an exact match.
        ffs_store(0) = New Magento2_salesOrderRepositoryV1.FrameworkFilter With {
            .field = "store_id",
            .value = My.Settings.Store_Id,
            .conditionType = "eq"
        }

        fsgs(0) = New Magento2_salesOrderRepositoryV1.FrameworkSearchFilterGroup()
        fsgs(1) = New Magento2_salesOrderRepositoryV1.FrameworkSearchFilterGroup()


        fsgs(0).filters = ffs_ts
        fsgs(1).filters = ffs_store


        req.searchCriteria = New Magento2_salesOrderRepositoryV1.FrameworkSearchCriteriaInterface()
        ' pageSizeSpecified stays False, so no page size is sent and every matching order comes back.
        req.searchCriteria.pageSize = 1
        req.searchCriteria.currentPage = 0
        req.searchCriteria.filterGroups = fsgs

        Dim resp As Magento2_salesOrderRepositoryV1.SalesOrderRepositoryV1GetListResponse

        CType(client_sales.Endpoint.Binding, CustomBinding).Elements.Find(Of TransportBindingElement).MaxReceivedMessageSize = 1000000

        ' The scope makes OperationContext.Current refer to the sales channel, so the property
        ' added next applies only to calls made inside this Using block. A call made outside the
        ' block would go out without the Authorization header.
        Using scope As New OperationContextScope(client_sales.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)

            resp = client_sales.salesOrderRepositoryV1GetList(req)
        End Using

        ' Throws if the response has no items array. With zero items it logs "Found 0" and returns
        ' an empty array, because Dim result(-1) creates a zero-length array.
        ModuleLog.Log("Found " & resp.result.items.Length & " orders. Going to import the new orders since " & lastOrderCreated & " til " & until)


        ' Sized to the item count, so 3 orders give indexes 0 to 2.
        Dim result(resp.result.items.Length - 1) As salesOrderListEntity
        For j = 0 To (resp.result.items.Length - 1)
            order = resp.result.items(j)

            result(j) = New salesOrderListEntity
            ' mapOrderList fills the new entity in place.
            mapOrderList(order, result(j))

        Next
        Return result

    End Function
    ''' <summary>
    ''' Loads one order by its numeric id and maps it to the full order entity. CInt throws on an id
    ''' that is not numeric.
    ''' </summary>
    Public Function salesOrderInfo(ByVal order_id As String) As salesOrderEntity Implements MagentoConnInterface.salesOrderInfo

        'create order entity
        Dim mage2_order As Magento2_salesOrderRepositoryV1.SalesDataOrderInterface
        Dim soreq = New Magento2_salesOrderRepositoryV1.SalesOrderRepositoryV1GetRequest()
        soreq.id = CInt(order_id)


        CType(client_sales.Endpoint.Binding, CustomBinding).Elements.Find(Of TransportBindingElement).MaxReceivedMessageSize = 1000000

        Using scope As New OperationContextScope(client_sales.InnerChannel)

            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)

            mage2_order = client_sales.salesOrderRepositoryV1Get(soreq).result
        End Using

        ' MapToMage1 fills the new entity and returns it, so the order arrives as a
        ' salesOrderEntity.
        Return MapToMage1(mage2_order, New salesOrderEntity)
    End Function

    ''' <summary>
    ''' Returns Nothing for every input.
    ''' </summary>
    Public Function catalogProductInfo(productId As Object, attributes As Object, identifierType As Object, storeView As Object) As Object Implements MagentoConnInterface.catalogProductInfo
        Return Nothing
    End Function

    ''' <summary>
    ''' Copies five header fields into the given entity and returns that same entity. order_id takes
    ''' the internal entityId, while increment_id takes the order number.
    ''' </summary>
    Private Function mapOrderList(mage2_order As Magento2_salesOrderRepositoryV1.SalesDataOrderInterface, mage1_order As salesOrderListEntity) As salesOrderListEntity
        'create order entity
        mage1_order.increment_id = mage2_order.incrementId
        mage1_order.order_id = mage2_order.entityId
        mage1_order.state = mage2_order.state
        mage1_order.status = mage2_order.status
        mage1_order.created_at = mage2_order.createdAt

        Return mage1_order
    End Function
    ''' <summary>
    ''' Fills the given entity from the Magento 2 order and returns the same entity, handing
    ''' addresses, payment and items to MapAddress, MapPayment and MapItem. The billing address,
    ''' payment and items must be present, since each is dereferenced without a check.
    ''' </summary>
    Private Function MapToMage1(mage2_order As Magento2_salesOrderRepositoryV1.SalesDataOrderInterface, mage1_order As salesOrderEntity) As salesOrderEntity
        mage1_order.created_at = mage2_order.createdAt
        mage1_order.increment_id = mage2_order.incrementId
        mage1_order.order_id = mage2_order.incrementId
        mage1_order.state = mage2_order.state
        mage1_order.status = mage2_order.status
        mage1_order.created_at = mage2_order.createdAt
        mage1_order.store_id = mage2_order.storeId
        mage1_order.store_name = mage2_order.storeName     'order.getStoreName();
        mage1_order.store_currency_code = mage2_order.storeCurrencyCode
        '
        ' Billing 
        '

        mage1_order.billing_address_id = mage2_order.billingAddressId   'getBillingAddress().getCustomerAddressId();

        mage1_order.billing_firstname = mage2_order.billingAddress.firstname    '$billing->getFirstname();
        mage1_order.billing_lastname = mage2_order.billingAddress.lastname      '$billing->getLastname();
        ' billing_name receives the last name only.
        mage1_order.billing_name = mage2_order.billingAddress.lastname   '$billing->getLastname();
        mage1_order.billing_address = New salesOrderAddressEntity
        ' MapAddress fills and returns the entity created on the line above, so the reassignment
        ' keeps the same object.
        mage1_order.billing_address = MapAddress(mage2_order.billingAddress, mage1_order.billing_address)

        '
        ' shipping adress
        '

        mage1_order.shipping_amount = mage2_order.shippingAmount            'sprintf("%.4f",$shipping->getShippingAmount());

        mage1_order.shipping_description = mage2_order.shippingDescription  'trim((string)$shipping->getShippingDescription());


        ' The address of the first shipping assignment; an order without one, such as a virtual
        ' order, keeps its billing address here.
        Dim shippingAddress = If(mage2_order.extensionAttributes?.shippingAssignments?.FirstOrDefault()?.shipping?.address, mage2_order.billingAddress)
        ' shipping_address_id takes the address entity id. When the fallback to billing applies,
        ' it is the billing address's id.
        mage1_order.shipping_address_id = shippingAddress.entityId    'getShippingAddress().getCustomerAddressId();
        mage1_order.shipping_address = New salesOrderAddressEntity

        mage1_order.shipping_address = MapAddress(shippingAddress, mage1_order.shipping_address)

        mage1_order.shipping_description = mage2_order.shippingDescription
        ' Both shipping_description and shipping_method carry the Magento 2 shipping description.
        mage1_order.shipping_method = mage2_order.shippingDescription

        ' Always 0 for Magento 2 orders.
        mage1_order.base_fooman_surcharge_amount = 0

        '
        ' money
        '
        mage1_order.base_discount_amount = mage2_order.baseDiscountAmount
        ' Base-currency totals are copied unchanged. subtotal and tax_amount below come from the
        ' order-currency fields instead.
        mage1_order.base_grand_total = mage2_order.baseGrandTotal
        mage1_order.base_shipping_amount = mage2_order.baseShippingAmount
        mage1_order.base_subtotal = mage2_order.baseSubtotal
        mage1_order.base_tax_amount = mage2_order.baseTaxAmount

        mage1_order.base_total_invoiced = mage2_order.baseTotalInvoiced
        mage1_order.base_total_paid = mage2_order.baseTotalPaid
        mage1_order.base_total_refunded = mage2_order.baseTotalRefunded

        mage1_order.subtotal = mage2_order.subtotal
        mage1_order.tax_amount = mage2_order.taxAmount



        '
        ' payment
        '

        mage1_order.payment = New salesOrderPaymentEntity
        ' Same pattern as the addresses: MapPayment fills the new entity and returns it.
        mage1_order.payment = MapPayment(mage2_order.payment, mage1_order.payment)


        '
        ' customer
        '

        mage1_order.customer_id = mage2_order.customerId 'getCustomerId()
        mage1_order.customer_email = mage2_order.customerEmail
        mage1_order.customer_firstname = mage2_order.customerFirstname '$billing->getFirstname()
        mage1_order.customer_group_id = mage2_order.customerGroupId  'sprintf("%d",(int) $order->getCustomerGroupId())
        mage1_order.customer_lastname = mage2_order.customerLastname  '$billing->getLastname()
        mage1_order.customer_note_notify = mage2_order.customerNoteNotify

        '
        ' items
        '
        Dim itemsArray(mage2_order.items.Count - 1) As salesOrderItemEntity
        ' The items array starts as empty slots. MapItem ignores the slot passed in and returns a
        ' new entity, which the loop stores back; for 2 items the array has indexes 0 and 1.
        mage1_order.items = itemsArray

        For i = 0 To (mage2_order.items.Count - 1)
            mage1_order.items(i) = MapItem(mage2_order.items(i), mage1_order.items(i))

        Next

        Return mage1_order
    End Function
    Private Function MapItem(mage2_order_item As Magento2_salesOrderRepositoryV1.SalesDataOrderItemInterface, mage1_order_item As salesOrderItemEntity) As salesOrderItemEntity
        ' Overwrites the parameter, so whatever the caller passed is discarded and the result must
        ' be taken from the return value.
        mage1_order_item = New salesOrderItemEntity

        mage1_order_item.sku = mage2_order_item.sku      ' "product_id" => $helper->toBase64($_product->getSku()),
        mage1_order_item.name = mage2_order_item.name   'base64_encode($_product->getName()),
        mage1_order_item.product_id = mage2_order_item.productId '$order_item->getProductId();

        mage1_order_item.tax_percent = mage2_order_item.taxPercent           'sprintf("%.4f",$item->getTaxPercent()),
        mage1_order_item.tax_amount = mage2_order_item.taxAmount          '.sprintf("%.4f",$item->getTaxAmount()),

        mage1_order_item.base_price = mage2_order_item.basePrice          '.sprintf("%.4f",$item->getBasePrice()),

        mage1_order_item.qty_ordered = mage2_order_item.qtyOrdered          '.sprintf("%d",$item->getQtyOrdered()),
        mage1_order_item.price = mage2_order_item.price                  '.sprintf("%.4f",$item->getPrice()),
        mage1_order_item.weight = mage2_order_item.weight '$_product->getWeight()),

        Return mage1_order_item
    End Function
    ''' <summary>
    ''' Copies the address fields into the given entity and returns it.
    ''' </summary>
    Private Function MapAddress(mage2 As Magento2_salesOrderRepositoryV1.SalesDataOrderAddressInterface,
                                mage1 As salesOrderAddressEntity) As salesOrderAddressEntity

        mage1.address_type = mage2.addressType
        mage1.city = mage2.city  '"city" => base64_encode($billing->getCity()),
        mage1.company = mage2.company  '$billing->getCompany() == NULL ? '' : base64_encode($billing->getCompany()),
        mage1.lastname = mage2.lastname ' $billing->getLastname(),
        mage1.parent_id = mage2.parentId   ' $shipping_id,
        mage1.postcode = mage2.postcode  ' sprintf("%05d",$billing->getPostcode()),
        mage1.region = mage2.region ' base64_encode($shipping->getRegion() ),
        mage1.region_id = mage2.regionId  ' sprintf("%d",$shipping->getRegionId()),
        ' Only the first street line is kept, so a two-line street yields just its first line. An
        ' empty street leaves street unchanged, and a street of Nothing makes Count() throw.
        If (mage2.street.Count() > 0) Then

            mage1.street = mage2.street.ElementAt(0)
        End If

        mage1.telephone = mage2.telephone  ' $billing->getTelephone() == NULL ? '-' : $billing->getTelephone(),
        mage1.country_id = mage2.countryId   ' $billing->getCountryModel()->getName(),


        Return mage1
    End Function

    ''' <summary>
    ''' Copies the payment fields. created_at is stamped with the local time of mapping, not read
    ''' from the payment.
    ''' </summary>
    Private Function MapPayment(mage2 As Magento2_salesOrderRepositoryV1.SalesDataOrderPaymentInterface,
                                mage1 As salesOrderPaymentEntity) As salesOrderPaymentEntity

        mage1.base_shipping_amount = mage2.baseShippingAmount '$payment->getBaseShippingAmount()),
        mage1.created_at = Now ' sprintf("%s", $payment->getCreatedAt()),
        mage1.method = mage2.method '$payment->getMethod(),
        mage1.shipping_amount = mage2.shippingAmount 'sprintf("%.4f",$payment->getShippingAmount()),
        mage1.po_number = mage2.poNumber

        Return mage1
    End Function

    ''' <summary>
    ''' Fills the caller-sized array in place with one storeEntity per Magento 2 store and returns
    ''' that same array. mage1 must be at least as long as mage2.
    ''' </summary>
    Private Function MapStores(mage2 As Magento2_storeStoreRepositoryV1.StoreDataStoreInterface(), mage1 As storeEntity()) As storeEntity()
        For i = 0 To mage2.Length - 1

            ' Each slot gets a new entity before its fields are copied, so any earlier contents of
            ' the array are replaced.
            mage1(i) = New storeEntity
            With mage1(i)
                .code = mage2(i).code
                .group_id = mage2(i).storeGroupId
                .website_id = mage2(i).websiteId
                .store_id = mage2(i).id
                .name = mage2(i).name
            End With

        Next
        Return mage1
    End Function
    ''' <summary>
    ''' Same in-place pattern for countries, copying the id, the English full name and both ISO
    ''' codes.
    ''' </summary>
    Private Function MapCountries(mage2 As Magento2_directoryCountry.DirectoryDataCountryInformationInterface(),
                                  mage1 As directoryCountryEntity()) As directoryCountryEntity()
        For i = 0 To mage2.Length - 1

            mage1(i) = New directoryCountryEntity
            With mage1(i)
                .country_id = mage2(i).id
                .name = mage2(i).fullNameEnglish
                .iso2_code = mage2(i).twoLetterAbbreviation
                .iso3_code = mage2(i).threeLetterAbbreviation
            End With

        Next
        Return mage1
    End Function


    Public Function customerCustomerCreate(ByVal magentoCustomer As customerCustomerEntityToCreate) As Object Implements MagentoConnInterface.customerCustomerCreate
        Throw New NotImplementedException()
    End Function
    Public Sub customerCustomerUpdate(ByVal customer_id As Integer, ByVal magentoCustomer As customerCustomerEntityToCreate) Implements MagentoConnInterface.customerCustomerUpdate
        Throw New NotImplementedException()
    End Sub
    Public Function customerCustomerList(ByVal filter As MagentoSyncService.filters) As MagentoSyncService.customerCustomerEntity() Implements MagentoConnInterface.customerCustomerList
        Throw New NotImplementedException()
    End Function

    Public Sub customerAddressCreate(ByVal customerId As Integer, ByVal magentoAddress As customerAddressEntityCreate) Implements MagentoConnInterface.customerAddressCreate
        Throw New NotImplementedException()
    End Sub
    Public Function customerAddressList(ByVal customerId As Integer) As customerAddressEntityItem() Implements MagentoConnInterface.customerAddressList
        Throw New NotImplementedException()
    End Function
    Public Sub customerAddressUpdate(ByVal addressId As Integer, ByVal magentoAddress As customerAddressEntityCreate) Implements MagentoConnInterface.customerAddressUpdate
        Throw New NotImplementedException()
    End Sub

    ''' <summary>
    ''' Lists all stores, sizing the result from the response and filling it through MapStores. A
    ''' response with no result array throws at the ReDim.
    ''' </summary>
    Public Function storeList() As storeEntity() Implements MagentoConnInterface.storeList
        'This is a "stable" function and can be used to verify the session and the connection
        Dim req = New Magento2_storeStoreRepositoryV1.StoreStoreRepositoryV1GetListRequest
        Dim resp As Magento2_storeStoreRepositoryV1.StoreStoreRepositoryV1GetListResponse

        Dim result() As storeEntity

        Using scope As New OperationContextScope(client_sales.InnerChannel)

            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)


            resp = client_stores.storeStoreRepositoryV1GetList(req)
        End Using

        ' For 4 stores, ReDim result(3) gives indexes 0 to 3.
        ReDim result(resp.result.Length - 1)

        Return MapStores(resp.result, result)

    End Function

    Public Function customerGroupList() As customerGroupEntity() Implements MagentoConnInterface.customerGroupList
        Throw New NotImplementedException()
    End Function

    ''' <summary>
    ''' Fetches every country the store reports and maps it through MapCountries.
    ''' </summary>
    Public Function directoryCountryList() As directoryCountryEntity() Implements MagentoConnInterface.directoryCountryList

        Dim result() As directoryCountryEntity


        Dim req = New Magento2_directoryCountry.DirectoryCountryInformationAcquirerV1GetCountriesInfoRequest()
        Dim resp As Magento2_directoryCountry.DirectoryCountryInformationAcquirerV1GetCountriesInfoResponse

        Using scope As New OperationContextScope(client_countries.InnerChannel)

            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)

            resp = client_countries.directoryCountryInformationAcquirerV1GetCountriesInfo(req)
        End Using
        ' Sized to the returned country count before MapCountries fills it. A response without a
        ' result array throws here.
        ReDim result(resp.result.Length - 1)
        Return MapCountries(resp.result, result)
    End Function

    ''' <summary>
    ''' Links a SKU to a category through the category link repository.
    ''' </summary>
    Public Sub catalogCategoryAssignProduct(ByVal categoryId As Integer, ByVal SKU As String, ByVal position As Integer, ByVal identifierType As String) Implements MagentoConnInterface.catalogCategoryAssignProduct
        'assign prodcut to any category

        Dim req = New Magento2_catalogCategoryLinkRepositoryV1.CatalogCategoryLinkRepositoryV1SaveRequest
        req.productLink = New Magento2_catalogCategoryLinkRepositoryV1.CatalogDataCategoryProductLinkInterface
        req.productLink.categoryId = categoryId
        req.productLink.sku = SKU
        req.productLink.position = 1

        ' The link save carries the bearer header through the scope, like every other call.
        Using scope As New OperationContextScope(client_category_link_repo.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            client_category_link_repo.catalogCategoryLinkRepositoryV1Save(req)
        End Using
    End Sub

    ''' <summary>
    ''' Creates an active category shown in the menu under the given parent and returns the raw save
    ''' response. CInt throws on a parent id that is not numeric.
    ''' </summary>
    Public Function catalogCategoryCreate(ByVal parentCatId As String, ByVal magentoCatalog As MagentoSyncService.catalogCategoryEntityCreate, ByVal storeView As Object) As Object Implements MagentoConnInterface.catalogCategoryCreate
        Dim req = New Magento2_catalogCategoryRepositoryV1.CatalogCategoryRepositoryV1SaveRequest
        req.category = New Magento2_catalogCategoryRepositoryV1.CatalogDataCategoryInterface
        req.category.parentId = CInt(parentCatId)
        ' The generated proxy writes a value-type member only when its Specified flag is True.
        ' Without these flags, parentId, isActive and includeInMenu would be left out of the
        ' request.
        req.category.parentIdSpecified = True

        req.category.name = magentoCatalog.name
        req.category.isActive = True
        req.category.isActiveSpecified = True

        req.category.includeInMenu = True
        req.category.includeInMenuSpecified = True

        Dim res As Magento2_catalogCategoryRepositoryV1.CatalogCategoryRepositoryV1SaveResponse
        Using scope As New OperationContextScope(client_categories.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            res = client_categories.catalogCategoryRepositoryV1Save(req)
        End Using
        Return res
    End Function
    ''' <summary>
    ''' Reads the category tree starting at the Root_Category_Id setting and maps it into a
    ''' catalogCategoryTree.
    ''' </summary>
    Public Function catalogCategoryTree(ByVal parentId As Object, ByVal storeView As Object) As MagentoSyncService.catalogCategoryTree Implements MagentoConnInterface.catalogCategoryTree
        Dim req = New Magento2_catalogCategoryManagementV1.CatalogCategoryManagementV1GetTreeRequest

        req.rootCategoryId = My.Settings.Root_Category_Id
        req.rootCategoryIdSpecified = True

        Dim res As Magento2_catalogCategoryManagementV1.CatalogCategoryManagementV1GetTreeResponse
        Using scope As New OperationContextScope(client_category_mgmt.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            res = client_category_mgmt.catalogCategoryManagementV1GetTree(req)
        End Using

        ' MapTree fills the new tree in place.
        Dim tree = New MagentoSyncService.catalogCategoryTree
        MapTree(res.result, tree)
        Return tree


    End Function
    ''' <summary>
    ''' Copies the root node, then recurses through MapTreeNode for each child. childrenData must be
    ''' an empty array for leaves, not Nothing, or Count() throws.
    ''' </summary>
    Private Sub MapTree(magento2 As Magento2_catalogCategoryManagementV1.CatalogDataCategoryTreeInterface,
                        magento1 As MagentoSyncService.catalogCategoryTree)

        magento1.category_id = magento2.id
        magento1.name = magento2.name
        magento1.parent_id = magento2.parentId
        ' A node with 3 children gets slots 0 to 2, and a leaf with an empty childrenData gets a
        ' zero-length array.
        ReDim magento1.children(magento2.childrenData.Count() - 1)
        Dim i As Integer = 0
        For Each magento2Child In magento2.childrenData
            Dim magento1Child As New catalogCategoryEntity
            magento1.children(i) = magento1Child
            ' Each child entity is stored in its slot first, then filled by MapTreeNode, which
            ' recurses for its own children.
            MapTreeNode(magento2Child, magento1Child)
            i += 1
        Next
    End Sub

    ''' <summary>
    ''' Does the same copy as MapTree, but for inner nodes typed catalogCategoryEntity. Recursion
    ''' depth equals the depth of the tree, and a node whose childrenData is Nothing throws at
    ''' Count().
    ''' </summary>
    Private Sub MapTreeNode(magento2 As Magento2_catalogCategoryManagementV1.CatalogDataCategoryTreeInterface,
                        magento1 As MagentoSyncService.catalogCategoryEntity)

        magento1.category_id = magento2.id
        magento1.name = magento2.name
        magento1.parent_id = magento2.parentId
        ReDim magento1.children(magento2.childrenData.Count() - 1)
        Dim i As Integer = 0
        For Each magento2Child In magento2.childrenData
            Dim magento1Child As New catalogCategoryEntity
            magento1.children(i) = magento1Child
            MapTreeNode(magento2Child, magento1Child)
            i += 1
        Next
    End Sub

    ''' <summary>
    ''' Sends a save with the category id set, so the repository updates that existing category. Its
    ''' name is replaced and it is forced active and shown in the menu.
    ''' </summary>
    Public Sub catalogCategoryUpdate(ByVal categoryId As Integer, ByVal categoryData As catalogCategoryEntityCreate, ByVal storeView As Object) Implements MagentoConnInterface.catalogCategoryUpdate
        'identical zu create, nur setid hinzu
        Dim req = New Magento2_catalogCategoryRepositoryV1.CatalogCategoryRepositoryV1SaveRequest
        req.category = New Magento2_catalogCategoryRepositoryV1.CatalogDataCategoryInterface
        req.category.id = categoryId
        req.category.idSpecified = True

        ' Left False so parentId is not written and the category stays under its current parent.
        req.category.parentIdSpecified = False

        req.category.name = categoryData.name
        req.category.isActive = True
        req.category.isActiveSpecified = True
        req.category.includeInMenu = True
        req.category.includeInMenuSpecified = True

        Using scope As New OperationContextScope(client_categories.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            client_categories.catalogCategoryRepositoryV1Save(req)
        End Using
    End Sub


    Public Function catalogInventoryStockItemList(ByVal products() As String) As catalogInventoryStockItemEntity() Implements MagentoConnInterface.catalogInventoryStockItemList
        Throw New NotImplementedException()
    End Function
    Public Sub catalogInventoryStockItemUpdate(ByVal product As String, ByVal data As catalogInventoryStockItemUpdateEntity) Implements MagentoConnInterface.catalogInventoryStockItemUpdate
        Throw New NotImplementedException()
    End Sub
    ''' <summary>
    ''' Private helper that catalogProductCreate runs after the product and website links are saved.
    ''' </summary>
    Private Sub catalogInventoryStockItemInit(ByVal SKU As String)
        'sets qty of a product to 0
        Dim req = New Magento2_catalogInventoryStockRegistryV1.CatalogInventoryStockRegistryV1UpdateStockItemBySkuRequest
        ' Only the SKU and a quantity of 0 are set on the stock item; no other stock fields are
        ' filled.
        req.productSku = SKU
        req.stockItem = New Magento2_catalogInventoryStockRegistryV1.CatalogInventoryDataStockItemInterface
        req.stockItem.qty = 0

        Using scope As New OperationContextScope(client_catalog_stock.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            client_catalog_stock.catalogInventoryStockRegistryV1UpdateStockItemBySku(req)
        End Using
    End Sub


    ''' <summary>
    ''' Adds one image to the product's media gallery. The entry is an enabled image at position 1,
    ''' with the role list taken from data.types.
    ''' </summary>
    Public Sub catalogProductAttributeMediaCreate(sku As String, data As catalogProductAttributeMediaCreateEntity, identifierType As String, storeView As Object) Implements MagentoConnInterface.catalogProductAttributeMediaCreate
        '1.image,2.small_image,3.thumbnail,4.gallery
        'media types are array of strings with the above types  
        Dim req = New Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1CreateRequest
        req.sku = sku
        req.entry = New Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogDataProductAttributeMediaGalleryEntryInterface
        req.entry.mediaType = "image"
        req.entry.label = data.label
        req.entry.position = 1
        req.entry.disabled = False
        req.entry.types = data.types
        req.entry.content = New Magento2_catalogProductAttributeMediaGalleryManagementV1.FrameworkDataImageContentInterface

        ' The MIME type and content come straight from data.file, and the content is sent as
        ' base64-encoded data, so it must already be base64 text.
        req.entry.content.type = data.file.mime
        req.entry.content.base64EncodedData = data.file.content

        ' image.jpg
        req.entry.content.name = data.file.name

        Using scope As New OperationContextScope(client_catalog_media.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            client_catalog_media.catalogProductAttributeMediaGalleryManagementV1Create(req)
        End Using

    End Sub
    Public Sub catalogProductAttributeMediaRemove(sku As String, file As String, identifierType As String) Implements MagentoConnInterface.catalogProductAttributeMediaRemove

        Dim req = New Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1RemoveRequest
        ' First throws InvalidOperationException when no gallery entry has that file, so the
        ' remove call is never made. When several entries match, only the first is removed. The
        ' lookup goes through catalogProductAttributeMediaList, so removing costs two service
        ' calls.
        req.sku = sku
        ' The entry whose file is the one given; the list hands its id back in label.
        req.entryId = (From image In catalogProductAttributeMediaList(sku, identifierType, Nothing) Where image.file = file).First.label


        Using scope As New OperationContextScope(client_catalog_media.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            client_catalog_media.catalogProductAttributeMediaGalleryManagementV1Remove(req)
        End Using

    End Sub
    ''' <summary>
    ''' Lists the product's gallery entries as image entities that carry only an id and a file.
    ''' </summary>
    Public Function catalogProductAttributeMediaList(sku As String, identifierType As String, storeView As Object) As catalogProductImageEntity() Implements MagentoConnInterface.catalogProductAttributeMediaList

        Dim req = New Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListRequest
        req.sku = sku

        Dim result() As catalogProductImageEntity
        Dim res As Magento2_catalogProductAttributeMediaGalleryManagementV1.CatalogProductAttributeMediaGalleryManagementV1GetListResponse
        Using scope As New OperationContextScope(client_catalog_media.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            res = client_catalog_media.catalogProductAttributeMediaGalleryManagementV1GetList(req)
        End Using
        ' An empty gallery yields a zero-length array, and 2 entries yield indexes 0 and 1.
        ReDim result(res.result.Count() - 1)

        For i = 0 To (res.result.Count() - 1)
            result(i) = New catalogProductImageEntity
            result(i).label = res.result(i).id
            result(i).file = res.result(i).file
        Next
        Return result


    End Function
    ''' <summary>
    ''' Lists every attribute set as an id and a name. Returns Nothing when the service returns no
    ''' response.
    ''' </summary>
    Public Function catalogProductAttributeSetList() As catalogProductAttributeSetEntity() Implements MagentoConnInterface.catalogProductAttributeSetList

        'Get all attribute sets
        Dim res_attribute_sets As Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetListResponse

        Dim req_attribute_set As Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetListRequest = New Magento2_catalogAttributeSetRepositoryV1.CatalogAttributeSetRepositoryV1GetListRequest
        req_attribute_set.searchCriteria = New Magento2_catalogAttributeSetRepositoryV1.FrameworkSearchCriteriaInterface
        ' pageSizeSpecified stays False, so no page size is sent and every attribute set comes back.
        req_attribute_set.searchCriteria.pageSize = 1
        req_attribute_set.searchCriteria.currentPage = 0

        Using scope As New OperationContextScope(client_attrset.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            res_attribute_sets = client_attrset.catalogAttributeSetRepositoryV1GetList(req_attribute_set)
        End Using

        Dim all_attribs_sets As catalogProductAttributeSetEntity() = Nothing
        Dim i As Integer
        If Not res_attribute_sets Is Nothing Then
            ' The items array must be present; 3 sets give indexes 0 to 2.
            ReDim all_attribs_sets(res_attribute_sets.result.items.Count - 1)
            i = 0
            For Each attributeSet In res_attribute_sets.result.items
                all_attribs_sets(i) = New catalogProductAttributeSetEntity()
                all_attribs_sets(i).set_id = attributeSet.attributeSetId
                all_attribs_sets(i).name = attributeSet.attributeSetName
                i = i + 1
            Next

        End If


        Return all_attribs_sets
    End Function
    Public Sub catalogProductAttributeTierPriceUpdate(product As String, tier_price() As catalogProductTierPriceEntity, identifierType As String) Implements MagentoConnInterface.catalogProductAttributeTierPriceUpdate
        Throw New NotImplementedException()
    End Sub

    ''' <summary>
    ''' Builds the product save request shared by create and update. It describes a simple product
    ''' in attribute set 4 with weight 0 and the given SKU, name and price. Status is not sent
    ''' because its Specified flag is False.
    ''' </summary>
    Public Function GetSaveRequest(sku As String, productData As catalogProductCreateEntity, imageData As catalogProductAttributeMediaCreateEntity) As Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1SaveRequest
        Dim req = New Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1SaveRequest
        req.product = New Magento2_catalogProductRepositoryV1.CatalogDataProductInterface
        req.product.id = 0
        req.product.sku = sku
        req.product.name = productData.name
        ' CSng turns the price into the Single the proxy expects; a price that cannot be converted
        ' throws here.
        req.product.price = CSng(productData.price)
        req.product.priceSpecified = True

        req.product.attributeSetId = 4
        req.product.attributeSetIdSpecified = True
        req.product.statusSpecified = False
        req.product.typeId = "simple"
        req.product.weight = 0


        ' A description is added twice as custom attributes: in full as description, and cut to
        ' 255 characters as short_description. A 300-character text gives a 255-character short
        ' description, while a 100-character text is used whole.
        If Not productData.description Is Nothing Then

            Dim custom_attribs(2) As Magento2_catalogProductRepositoryV1.FrameworkAttributeInterface

            custom_attribs(0) = New Magento2_catalogProductRepositoryV1.FrameworkAttributeInterface()
            custom_attribs(0).attributeCode = "description"
            custom_attribs(0).value = productData.description

            custom_attribs(1) = New Magento2_catalogProductRepositoryV1.FrameworkAttributeInterface()
            custom_attribs(1).attributeCode = "short_description"
            custom_attribs(1).value = Left(productData.description, 255)

            req.product.customAttributes = custom_attribs

        End If
        ' An image becomes the first gallery entry of the saved product, built by MapImageData.
        If Not imageData Is Nothing Then
            Dim imageTypes(1) As Magento2_catalogProductRepositoryV1.CatalogDataProductAttributeMediaGalleryEntryInterface
            imageTypes(0) = MapImageData(imageData)
            req.product.mediaGalleryEntries = imageTypes

        End If
        Return req
    End Function

    ''' <summary>
    ''' Saves the product, links it to the Website_Id website, drops website 1 when another website
    ''' is configured, and sets its stock to 0. Returns the website link response.
    ''' </summary>
    Public Function catalogProductCreate(type As String, [set] As Integer, sku As String, productData As catalogProductCreateEntity, imageData As catalogProductAttributeMediaCreateEntity, storeView As String) As Object Implements MagentoConnInterface.catalogProductCreate
        Dim req = GetSaveRequest(sku, productData, imageData)

        'Save product
        Using scope As New OperationContextScope(client_catalog.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            ' A failed save is logged and ignored, so the website link and stock steps below still
            ' run for that SKU.
            Try
                client_catalog.catalogProductRepositoryV1Save(req)

            Catch ex As Exception
                ModuleLog.Log("catalogProductCreate Ignored Error: " & ex.Message)
                ModuleLog.Log("catalogProductCreate Ignored Error StackTrace: " & ex.StackTrace)
            End Try
        End Using

        'Assign product to my website
        Dim req_website_link = New Magento2_catalogProductWebsiteLinkRepositoryV1.CatalogProductWebsiteLinkRepositoryV1SaveRequest()

        Dim res_website_link As Magento2_catalogProductWebsiteLinkRepositoryV1.CatalogProductWebsiteLinkRepositoryV1SaveResponse

        req_website_link.productWebsiteLink = New Magento2_catalogProductWebsiteLinkRepositoryV1.CatalogDataProductWebsiteLinkInterface()
        req_website_link.productWebsiteLink.sku = sku
        req_website_link.productWebsiteLink.websiteId = My.Settings.Website_Id

        ' Both the link save and the optional delete run inside this one scope, so both carry the
        ' Authorization header.
        Using scope As New OperationContextScope(client_website_link.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            res_website_link = client_website_link.catalogProductWebsiteLinkRepositoryV1Save(req_website_link)

            'Unassign main website
            If My.Settings.Website_Id <> 1 Then
                ' With Website_Id 3, the product is linked to website 3 and its link to website 1
                ' is deleted. With Website_Id 1, only the link save happens.
                Dim req_website_link_delete As New Magento2_catalogProductWebsiteLinkRepositoryV1.CatalogProductWebsiteLinkRepositoryV1DeleteByIdRequest
                req_website_link_delete.sku = sku
                req_website_link_delete.websiteId = 1
                client_website_link.catalogProductWebsiteLinkRepositoryV1DeleteById(req_website_link_delete)
            End If

        End Using
        ' Runs after the links, setting the quantity to 0 through catalogInventoryStockItemInit.
        catalogInventoryStockItemInit(sku)
        Return res_website_link

    End Function

    ''' <summary>
    ''' Saves the same request that create builds. Unlike create, a failed save propagates here, and
    ''' no website link or stock change is made.
    ''' </summary>
    Public Sub catalogProductUpdate(product_id As String, sku As String, productData As catalogProductCreateEntity, imageData As catalogProductAttributeMediaCreateEntity, storeView As String, identifierType As String) Implements MagentoConnInterface.catalogProductUpdate
        'identical to create
        Dim req = GetSaveRequest(sku, productData, imageData)


        Using scope As New OperationContextScope(client_catalog.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)
            client_catalog.catalogProductRepositoryV1Save(req)
        End Using

    End Sub
    Public Sub catalogProductList(found() As catalogProductEntity, filter As MagentoSyncService.filters, storeView As Object) Implements MagentoConnInterface.catalogProductList
        Throw New NotImplementedException()


    End Sub

    ''' <summary>
    ''' Looks the SKU up in the configured store. Returns a one-element array, or an empty array
    ''' when the lookup fails or the product id is 0 or less.
    ''' </summary>
    Public Function catalogProductListBySKU(ByVal SKU As String) As catalogProductEntity() Implements MagentoConnInterface.catalogProductListBySKU
        ' list(-1) is a zero-length array, which is the result when nothing is found.
        Dim list(-1) As MagentoSyncService.catalogProductEntity

        Dim req As Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1GetRequest = New Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1GetRequest
        Dim res As Magento2_catalogProductRepositoryV1.CatalogProductRepositoryV1GetResponse

        ' The storeIdSpecified flag set below makes the proxy actually send this store id.
        req.storeId = My.Settings.Store_Id
        req.sku = SKU
        req.editMode = False
        req.forceReload = False
        req.storeIdSpecified = True
        res = Nothing


        Using scope As New OperationContextScope(client_catalog.InnerChannel)
            OperationContext.Current.OutgoingMessageProperties.Add(Channels.HttpRequestMessageProperty.Name, hrmp)

            ' A failed lookup, such as an unknown SKU, is logged and leaves res as Nothing, so the
            ' empty list is returned.
            Try
                res = client_catalog.catalogProductRepositoryV1Get(req)
            Catch ex As Exception
                ModuleLog.Log("Product mit SKU " & SKU & " wurde nicht gefunden. " & ex.Message)
                ModuleLog.Log(ex.InnerException)
            End Try
        End Using

        If Not res Is Nothing Then

            If (res.result.id) > 0 Then
                ReDim list(0)
                list(0) = New catalogProductEntity
                list(0).sku = res.result.sku
                list(0).name = res.result.name


                Try
                    ' The category_ids custom attribute arrives as an array of XML nodes, and the
                    ' text of the first node is split on commas, so "3,7,12" gives three ids. A
                    ' product without that attribute makes First throw; the error is logged and
                    ' category_ids stays unset.
                    Dim cat_id_xml() As Xml.XmlNode = (From x In res.result.customAttributes Where x.attributeCode = "category_ids").First.value
                    list(0).category_ids = cat_id_xml(0).InnerText.Split(",")
                Catch ex As Exception
                    ModuleLog.Log("Cannot map category ids, because of " & ex.Message)
                End Try

            End If
        End If
        Return list
    End Function
    Public Sub newUpdate(product As String, group_price() As catalogProductGroupPriceEntity, identifierType As String) Implements MagentoConnInterface.newUpdate
        Throw New NotImplementedException()
    End Sub

    ''' <summary>
    ''' Builds the same enabled image entry as catalogProductAttributeMediaCreate, but in the
    ''' product repository's types, so it can sit inside a product save request.
    ''' </summary>
    Private Function MapImageData(data As catalogProductAttributeMediaCreateEntity) As Magento2_catalogProductRepositoryV1.CatalogDataProductAttributeMediaGalleryEntryInterface
        Dim entry = New Magento2_catalogProductRepositoryV1.CatalogDataProductAttributeMediaGalleryEntryInterface()
        entry.mediaType = "image"
        entry.label = data.label
        entry.position = 1
        entry.disabled = False
        entry.types = data.types
        entry.content = New Magento2_catalogProductRepositoryV1.FrameworkDataImageContentInterface()
        entry.content.type = data.file.mime
        entry.content.base64EncodedData = data.file.content
        entry.content.name = data.file.name
        Return entry
    End Function

End Class
