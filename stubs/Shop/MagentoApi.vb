' Stand-in for the shop's older SOAP API (part of the shop stand-in, see Program.vb). It works on
' the same shop data as the Magento 2 services and answers in the entities of that API.
Imports System.Text
Imports System.Xml.Linq

''' <summary>
''' Answers calls of the shop's older SOAP API against the shared XML data in Data. Answer checks
''' the session (login adds one), hands every other call to Operate and then to Catalog, which read
''' or change the data through the entity helpers, and wraps the result in an envelope of the
''' caller's SOAP namespace. After each call whose name holds no List, Info or Tree, the whole data
''' file is saved. The api namespace is taken from each call and used by every entity built
''' afterwards, so the helpers depend on Answer having run first. Unknown operations and records
''' that are not found end in a ShopFault.
''' </summary>
Module MagentoApi

    ''' <summary>
    ''' Session ids are kept in memory and stay valid until the process ends, whereas Magento's API
    ''' sessions time out after a period without calls.
    ''' </summary>
    Private ReadOnly Sessions As New HashSet(Of String)
    Private api As XNamespace

    ''' <summary>
    ''' The answer to one call: login hands out a session id, which every other call must send.
    ''' </summary>
    Public Function Answer(ByVal env As XNamespace, ByVal call_ As XElement) As XDocument
        api = call_.Name.Namespace
        Dim operation = call_.Name.LocalName
        Dim arg = Function(name As String) call_.Elements().FirstOrDefault(Function(x) x.Name.LocalName = name)
        Dim text = Function(name As String) If(arg(name)?.Value, "")
        Dim result As Object
        If operation = "login" Then
            Dim user = Data.Root.Element("api")
            If text("username") <> user.Element("user").Value OrElse text("apiKey") <> user.Element("key").Value Then
                Throw New ShopFault("Access denied.")
            End If
            Dim session = Guid.NewGuid().ToString("N")
            Sessions.Add(session)
            result = session
        Else
            If Not Sessions.Contains(text("sessionId")) Then Throw New ShopFault("Session expired. Try to relogin.")
            result = Operate(operation, arg, text)
            If Not operation.Contains("List") AndAlso Not operation.Contains("Info") AndAlso Not operation.Contains("Tree") Then Save()
        End If
        Return New XDocument(New XElement(env + "Envelope", New XAttribute(XNamespace.Xmlns + "env", env.NamespaceName),
            New XElement(env + "Body", New XElement(api + (operation & "Response"), New XElement(api + "result", result)))))
    End Function

    Private Function Operate(ByVal operation As String, ByVal arg As Func(Of String, XElement), ByVal text As Func(Of String, String)) As Object
        Select Case operation
            Case "salesOrderList"
                Return Filtered(Data.Root.Element("orders"), arg("filters")).Select(Function(o) Entity("salesOrderListEntity", OrderFields(o)))
            Case "salesOrderInfo"
                ' The order is found by its entity id as well as by its increment id; Magento's
                ' salesOrderInfo looks the order up by increment id only.
                Dim order = Data.Root.Element("orders").Elements().FirstOrDefault(Function(o) o.Element("entityId").Value = text("orderIncrementId") OrElse o.Element("incrementId").Value = text("orderIncrementId"))
                If order Is Nothing Then Throw New ShopFault("Requested order not exists.")
                Return OrderInfo(order)
            Case "storeList"
                Return Data.Root.Element("stores").Elements().Select(Function(s) Entity("storeEntity", {"store_id", s.Element("id").Value, "code", s.Element("code").Value,
                    "website_id", s.Element("websiteId").Value, "group_id", s.Element("storeGroupId").Value, "name", s.Element("name").Value}))
            Case "customerGroupList"
                Return Data.Root.Element("customerGroups").Elements().Select(Function(g) Entity("customerGroupEntity", {"customer_group_id", g.Element("id").Value, "customer_group_code", g.Element("code").Value}))
            Case "directoryCountryList"
                Return Data.Root.Element("countries").Elements().Select(Function(c) Entity("directoryCountryEntity", {"country_id", c.Element("id").Value,
                    "iso2_code", c.Element("twoLetterAbbreviation").Value, "iso3_code", c.Element("threeLetterAbbreviation").Value, "name", c.Element("fullNameEnglish").Value}))
            Case "catalogProductAttributeSetList"
                Return Data.Root.Element("attributeSets").Elements().Select(Function(s) Entity("catalogProductAttributeSetEntity", {"set_id", s.Element("attributeSetId").Value, "name", s.Element("attributeSetName").Value}))

            Case "customerCustomerCreate"
                Dim customer = New XElement("item", New XElement("id", NextId("customers", "id")))
                Data.Root.Element("customers").Add(customer)
                ' Only email, firstname and lastname of customerData are kept here; Magento also
                ' stores the other customer fields sent, such as group_id, website_id or password.
                SetFields(customer, arg("customerData"), {"email", "email", "firstname", "firstname", "lastname", "lastname"})
                Return customer.Element("id").Value
            Case "customerCustomerUpdate"
                SetFields(Magento2Soap.Entity("customers", "id", text("customerId")), arg("customerData"), {"email", "email", "firstname", "firstname", "lastname", "lastname"})
                Return "true"
            Case "customerCustomerList"
                Return Filtered(Data.Root.Element("customers"), arg("filters")).Select(Function(c) Entity("customerCustomerEntity", {"customer_id", c.Element("id").Value,
                    "email", c.Element("email").Value, "firstname", c.Element("firstname").Value, "lastname", c.Element("lastname").Value}))
            Case "customerAddressCreate"
                Dim customer = Magento2Soap.Entity("customers", "id", text("customerId"))
                If customer.Element("addresses") Is Nothing Then customer.Add(New XElement("addresses"))
                Dim address = New XElement("item", New XElement("id", 1 + Data.Root.Element("customers").Descendants("addresses").Elements().Select(Function(a) CInt(a.Element("id").Value)).DefaultIfEmpty(0).Max()),
                                           New XElement("customerId", text("customerId")))
                customer.Element("addresses").Add(address)
                SetAddress(address, arg("addressData"))
                Return address.Element("id").Value
            Case "customerAddressList"
                Return Magento2Soap.Entity("customers", "id", text("customerId")).Descendants("addresses").Elements().Select(
                    Function(a) Entity("customerAddressEntityItem", {"customer_address_id", a.Element("id").Value, "city", a.Element("city").Value, "country_id", a.Element("countryId").Value,
                        "firstname", a.Element("firstname").Value, "lastname", a.Element("lastname").Value, "postcode", a.Element("postcode").Value,
                        "street", String.Join(vbLf, a.Element("street").Elements().Select(Function(s) s.Value))}))
            Case "customerAddressUpdate"
                Dim address = Data.Root.Element("customers").Descendants("addresses").Elements().FirstOrDefault(Function(a) a.Element("id").Value = text("addressId"))
                If address Is Nothing Then Throw New ShopFault("Address not exists.")
                SetAddress(address, arg("addressData"))
                Return "true"
        End Select
        Return Catalog(operation, arg, text)
    End Function

    Private Function Catalog(ByVal operation As String, ByVal arg As Func(Of String, XElement), ByVal text As Func(Of String, String)) As Object
        Select Case operation
            Case "catalogCategoryCreate", "catalogCategoryUpdate"
                Dim category As XElement
                If operation = "catalogCategoryCreate" Then
                    category = New XElement("item", New XElement("id", NextId("categories", "id")), New XElement("parentId", text("parentId")), New XElement("name"))
                    Data.Root.Element("categories").Add(category)
                Else
                    category = Magento2Soap.Entity("categories", "id", text("categoryId"))
                End If
                SetFields(category, arg("categoryData"), {"name", "name"})
                Return If(operation = "catalogCategoryCreate", category.Element("id").Value, "true")
            Case "catalogCategoryTree"
                Dim root = Magento2Soap.Entity("categories", "id", If(text("parentId") = "", "1", text("parentId")))
                ' Each node carries only category_id, parent_id, name and children, without the
                ' is_active, position and level fields that Magento's category tree returns.
                Return CategoryFields(root)
            Case "catalogCategoryAssignProduct"
                AssignCategory(Product(text("product"), text("identifierType")), text("categoryId"))
                Return "true"

            Case "catalogProductCreate"
                Dim created = New XElement("item", New XElement("id", NextId("products", "id")), New XElement("sku", text("sku")), New XElement("name"),
                    New XElement("attributeSetId", text("set")), New XElement("price"), New XElement("typeId", text("type")))
                Data.Root.Element("products").Add(created)
                ' Only name, price and description of productData are stored (see SetProduct);
                ' Magento stores the other attributes sent as well.
                SetProduct(created, arg("productData"))
                Return created.Element("id").Value
            Case "catalogProductUpdate"
                SetProduct(Product(text("product"), text("identifierType")), arg("productData"))
                Return "true"
            Case "catalogProductList"
                Return Filtered(Data.Root.Element("products"), arg("filters")).Select(AddressOf ProductEntity)
            Case "catalogProductInfo"
                Return ProductEntity(Product(text("productId"), text("identifierType"))).Nodes()

            Case "catalogInventoryStockItemList"
                Return arg("products").Elements().Select(Function(sku) Product(sku.Value, "sku")).Select(
                    Function(p) Entity("catalogInventoryStockItemEntity", {"sku", p.Element("sku").Value, "qty", If(p.Element("extensionAttributes")?.Element("stockItem")?.Element("qty")?.Value, "0")}))
            Case "catalogInventoryStockItemUpdate"
                ' The product is looked up by sku only and only qty is stored, while Magento's
                ' stock item update also accepts a product id and keeps fields such as
                ' is_in_stock.
                ExtensionAttribute(Product(text("product"), "sku"), "stockItem").ReplaceNodes(New XElement("qty", Field(arg("data"), "qty")))
                Return "1"

            Case "catalogProductAttributeMediaCreate"
                Dim sent = arg("data")
                Dim name = Field(Child(sent, "file"), "name")
                AddImage(Product(text("product"), text("identifierType")), New XElement("entry", New XElement("mediaType", "image"), New XElement("label", Field(sent, "label")),
                                                                                       New XElement("content", New XElement("name", name))))
                ' Only the file's name is kept, not the sent image content, and the answer is the
                ' name under the root; Magento writes the decoded image to a file under a folder
                ' path made from the first letters of the name.
                Return "/" & name
            Case "catalogProductAttributeMediaList"
                Return Gallery(Product(text("product"), text("identifierType"))).Elements().Select(Function(e) Entity("catalogProductImageEntity", {"file", e.Element("file").Value, "label", e.Element("label").Value}))
            Case "catalogProductAttributeMediaRemove"
                Dim entry = Gallery(Product(text("product"), text("identifierType"))).Elements().FirstOrDefault(Function(e) e.Element("file").Value = text("file"))
                If entry Is Nothing Then Throw New ShopFault("Requested image not exists in product images' gallery.")
                entry.Remove()
                Return "true"

            Case "catalogProductAttributeTierPriceUpdate", "newUpdate"
                Dim target = Product(text("product"), text("identifierType"))
                Dim list = If(operation = "newUpdate", "groupPrices", "tierPrices")
                target.Elements(list).Remove()
                target.Add(New XElement(list, arg(If(operation = "newUpdate", "group_price", "tier_price")).Elements().Select(
                    Function(p) New XElement("item", p.Elements().Select(Function(f) New XElement(f.Name.LocalName, f.Value))))))
                Return If(operation = "newUpdate", "true", "1")
        End Select
        Throw New ShopFault("Operation " & operation & " is not served.")
    End Function

    ' ---- the shop's data in this API's entities

    Private Function OrderFields(ByVal order As XElement) As String()
        Return {"increment_id", order.Element("incrementId").Value, "order_id", order.Element("entityId").Value, "created_at", order.Element("createdAt").Value,
                "store_id", order.Element("storeId").Value, "store_name", Value(order, "storeName"), "billing_address_id", Value(order, "billingAddressId"),
                "shipping_address_id", If(ShippingAddress(order)?.Element("entityId")?.Value, Value(order, "billingAddressId")),
                "state", order.Element("state").Value, "status", order.Element("status").Value}
    End Function

    Private Function OrderInfo(ByVal order As XElement) As IEnumerable(Of XElement)
        Dim fields As New List(Of String)(OrderFields(order))
        Dim pairs = {"tax_amount", "taxAmount", "shipping_amount", "shippingAmount", "subtotal", "subtotal", "base_discount_amount", "baseDiscountAmount",
                     "base_subtotal", "baseSubtotal", "base_grand_total", "baseGrandTotal", "base_shipping_amount", "baseShippingAmount", "base_tax_amount", "baseTaxAmount",
                     "customer_id", "customerId", "customer_email", "customerEmail", "customer_firstname", "customerFirstname", "customer_lastname", "customerLastname",
                     "customer_group_id", "customerGroupId", "customer_note_notify", "customerNoteNotify", "store_currency_code", "storeCurrencyCode",
                     "shipping_description", "shippingDescription", "shipping_method", "shippingDescription"}
        For i = 0 To pairs.Length - 1 Step 2
            fields.Add(pairs(i))
            fields.Add(Value(order, pairs(i + 1)))
        Next
        Dim payment = order.Element("payment")
        Return Entity("salesOrderEntity", fields.ToArray()).Elements().Concat({
            Address("shipping_address", If(ShippingAddress(order), order.Element("billingAddress"))),
            Address("billing_address", order.Element("billingAddress")),
            New XElement(api + "items", order.Element("items").Elements().Select(
                Function(i) Entity("salesOrderItemEntity", {"product_id", Value(i, "productId"), "weight", Value(i, "weight"), "sku", Value(i, "sku"), "name", Value(i, "name"),
                    "qty_ordered", Value(i, "qtyOrdered"), "price", Value(i, "price"), "base_price", Value(i, "basePrice"), "tax_percent", Value(i, "taxPercent"),
                    "tax_amount", Value(i, "taxAmount"), "product_options", ProductOptions(i)}))),
            If(payment Is Nothing, Nothing, Entity("payment", {"created_at", order.Element("createdAt").Value, "shipping_amount", Value(payment, "shippingAmount"),
                "base_shipping_amount", Value(payment, "baseShippingAmount"), "po_number", Value(payment, "poNumber"), "method", Value(payment, "method")}))})
    End Function

    ''' <summary>
    ''' The address of the order's first shipping assignment, Nothing when it has none.
    ''' </summary>
    Private Function ShippingAddress(ByVal order As XElement) As XElement
        Return order.Element("extensionAttributes")?.Element("shippingAssignments")?.Elements().FirstOrDefault()?.Element("shipping")?.Element("address")
    End Function

    Private Function Address(ByVal name As String, ByVal a As XElement) As XElement
        If a Is Nothing Then Return Nothing
        Return Entity(name, {"parent_id", Value(a, "parentId"), "address_type", Value(a, "addressType"), "firstname", Value(a, "firstname"), "lastname", Value(a, "lastname"),
            "company", Value(a, "company"), "street", String.Join(vbLf, a.Element("street").Elements().Select(Function(s) s.Value)), "city", Value(a, "city"),
            "region", Value(a, "region"), "postcode", Value(a, "postcode"), "country_id", Value(a, "countryId"), "telephone", Value(a, "telephone"), "region_id", Value(a, "regionId")})
    End Function

    ''' <summary>
    ''' The item's custom options, serialized as this API sends them (PHP's format), with the labels
    ''' of the product's options; empty when it has none.
    ''' </summary>
    Private Function ProductOptions(ByVal item As XElement) As String
        Dim chosen = item.Element("productOption")?.Element("extensionAttributes")?.Element("customOptions")?.Elements()
        If chosen Is Nothing OrElse Not chosen.Any() Then Return ""
        Dim ordered = Data.Root.Element("products").Elements().FirstOrDefault(Function(p) p.Element("sku").Value = Value(item, "sku"))
        Dim php = Function(s As String) "s:" & Encoding.UTF8.GetByteCount(s) & ":""" & s & """;"
        Dim options = chosen.Select(Function(o, i)
                                        Dim label = If(ordered?.Element("options")?.Elements().FirstOrDefault(Function(p) p.Element("optionId").Value = o.Element("optionId").Value)?.Element("title")?.Value, o.Element("optionId").Value)
                                        Return "i:" & i & ";a:2:{" & php("label") & php(label) & php("value") & php(o.Element("optionValue").Value) & "}"
                                    End Function)
        Return "a:1:{" & php("options") & "a:" & chosen.Count() & ":{" & String.Concat(options) & "}}"
    End Function

    Private Function CategoryFields(ByVal category As XElement) As IEnumerable(Of XElement)
        Return {New XElement(api + "category_id", category.Element("id").Value), New XElement(api + "parent_id", category.Element("parentId").Value),
                New XElement(api + "name", category.Element("name").Value),
                New XElement(api + "children", Data.Root.Element("categories").Elements().Where(Function(c) c.Element("parentId").Value = category.Element("id").Value).Select(
                    Function(c) New XElement(api + "catalogCategoryEntity", CategoryFields(c))))}
    End Function

    Private Function ProductEntity(ByVal stored As XElement) As XElement
        Return New XElement(api + "catalogProductEntity", Entity("x", {"product_id", stored.Element("id").Value, "sku", stored.Element("sku").Value, "name", Value(stored, "name")}).Elements(),
            New XElement(api + "category_ids", CustomAttribute(stored, "category_ids").Value.Split({","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(id) New XElement(api + "string", id))))
    End Function

    ''' <summary>
    ''' The product of that sku or id (identifierType sku or id; without one the sku is tried first).
    ''' </summary>
    Private Function Product(ByVal key As String, ByVal identifierType As String) As XElement
        Dim found = Data.Root.Element("products").Elements().FirstOrDefault(
            Function(p) (identifierType <> "id" AndAlso p.Element("sku").Value = key) OrElse (identifierType <> "sku" AndAlso p.Element("id").Value = key))
        If found Is Nothing Then Throw New ShopFault("Product not exists.")
        Return found
    End Function

    Private Sub SetProduct(ByVal stored As XElement, ByVal sent As XElement)
        SetFields(stored, sent, {"name", "name", "price", "price"})
        Dim description = Field(sent, "description")
        If description IsNot Nothing Then
            If stored.Element("customAttributes") Is Nothing Then stored.Add(New XElement("customAttributes"))
            stored.Element("customAttributes").Elements().Where(Function(a) a.Element("attributeCode").Value = "description").Remove()
            stored.Element("customAttributes").Add(New XElement("item", New XElement("attributeCode", "description"), New XElement("value", description)))
        End If
    End Sub

    ' ---- helpers

    ''' <summary>
    ''' The entities that pass every filter: filter (key = value) and complex_filter (key with a
    ''' condition eq, gteq or lteq); keys such as created_at name the element createdAt.
    ''' </summary>
    Private Function Filtered(ByVal list As XElement, ByVal filters As XElement) As IEnumerable(Of XElement)
        Dim conditions As New List(Of String())
        For Each f In If(Child(filters, "filter")?.Elements(), Enumerable.Empty(Of XElement)())
            conditions.Add({Field(f, "key"), "eq", Field(f, "value")})
        Next
        For Each f In If(Child(filters, "complex_filter")?.Elements(), Enumerable.Empty(Of XElement)())
            ' An empty entry breaks the shop's query.
            If Child(f, "value") Is Nothing Then Throw New ShopFault("Invalid filter: a complex filter without key and value.")
            conditions.Add({Field(f, "key"), Field(Child(f, "value"), "key"), Field(Child(f, "value"), "value")})
        Next
        Return list.Elements().Where(Function(e) conditions.All(Function(c) Magento2Soap.Matches(e, ElementName(c(0).ToLower()), c(2), c(1)))).ToList()
    End Function

    ''' <summary>
    ''' An entity of this API: its name and its fields, given as name, value pairs.
    ''' </summary>
    Private Function Entity(ByVal name As String, ByVal fields As String()) As XElement
        Dim e = New XElement(api + name)
        For i = 0 To fields.Length - 1 Step 2
            e.Add(New XElement(api + fields(i), fields(i + 1)))
        Next
        Return e
    End Function

    ''' <summary>
    ''' Copies the sent fields of an entity into the data (pairs of sent name, stored name).
    ''' </summary>
    Private Sub SetFields(ByVal target As XElement, ByVal sent As XElement, ByVal names As String())
        For i = 0 To names.Length - 1 Step 2
            If Field(sent, names(i)) IsNot Nothing Then target.SetElementValue(names(i + 1), Field(sent, names(i)))
        Next
    End Sub

    Private Sub SetAddress(ByVal address As XElement, ByVal sent As XElement)
        SetFields(address, sent, {"firstname", "firstname", "lastname", "lastname", "city", "city", "postcode", "postcode", "country_id", "countryId"})
        If Child(sent, "street") IsNot Nothing Then address.SetElementValue("street", "") : address.Element("street").Add(Child(sent, "street").Elements().Select(Function(s) New XElement("item", s.Value)))
    End Sub

    Private Function Child(ByVal parent As XElement, ByVal name As String) As XElement
        Return parent?.Elements().FirstOrDefault(Function(x) x.Name.LocalName = name AndAlso x.Attributes().All(Function(a) a.Name.LocalName <> "nil" OrElse a.Value <> "true"))
    End Function

    Private Function Field(ByVal parent As XElement, ByVal name As String) As String
        Return Child(parent, name)?.Value
    End Function

    Private Function Value(ByVal parent As XElement, ByVal name As String) As String
        Return If(parent.Element(name)?.Value, "")
    End Function

End Module
