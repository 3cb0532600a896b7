' Stand-in for the Magento 2 shop's SOAP services (part of the shop stand-in, see Program.vb).
' The data file keeps each entity in the XML shape of its SOAP answer.
Imports System.Globalization
Imports System.Net
Imports System.Xml.Linq

Module Magento2Soap

    ''' <summary>
    ''' The answer to one call: the bearer token is checked, then the operation named by the
    ''' request element runs on the data.
    ''' </summary>
    Public Function Answer(ByVal request As HttpListenerRequest, ByVal env As XNamespace, ByVal call_ As XElement) As XDocument
        If request.Headers("Authorization") <> "Bearer " & Data.Root.Element("bearer").Value Then
            Throw New ShopFault("The consumer isn't authorized to access the resource.")
        End If
        Dim operation = call_.Name.LocalName.Substring(0, call_.Name.LocalName.Length - "Request".Length)
        Dim result As XElement
        Select Case operation
            Case "salesOrderRepositoryV1GetList"
                result = SearchResult(Data.Root.Element("orders"), call_.Element("searchCriteria"))
            Case "salesOrderRepositoryV1Get"
                result = New XElement("result", Entity("orders", "entityId", call_.Element("id").Value).Nodes())
            Case "storeStoreRepositoryV1GetList"
                result = New XElement("result", Data.Root.Element("stores").Elements())
            Case "directoryCountryInformationAcquirerV1GetCountriesInfo"
                result = New XElement("result", Data.Root.Element("countries").Elements())
            Case "catalogCategoryManagementV1GetTree"
                result = Tree("result", Entity("categories", "id", call_.Element("rootCategoryId").Value))
            Case "catalogCategoryRepositoryV1Save"
                result = New XElement("result", SaveCategory(call_.Element("category")).Nodes())
            Case "catalogCategoryLinkRepositoryV1Save"
                Dim link = call_.Element("productLink")
                AssignCategory(Entity("products", "sku", link.Element("sku").Value), link.Element("categoryId").Value)
                result = New XElement("result", "true")
            Case "catalogProductRepositoryV1Save"
                result = New XElement("result", InServiceOrder(SaveProduct(call_.Element("product"))))
            Case "catalogProductRepositoryV1Get"
                result = New XElement("result", InServiceOrder(Entity("products", "sku", call_.Element("sku").Value)))
            Case "catalogProductWebsiteLinkRepositoryV1Save"
                Dim link = call_.Element("productWebsiteLink")
                Dim websites = ExtensionAttribute(Entity("products", "sku", link.Element("sku").Value), "websiteIds")
                If Not websites.Elements().Any(Function(x) x.Value = link.Element("websiteId").Value) Then websites.Add(New XElement("item", link.Element("websiteId").Value))
                result = New XElement("result", "true")
            Case "catalogProductWebsiteLinkRepositoryV1DeleteById"
                Dim websites = ExtensionAttribute(Entity("products", "sku", call_.Element("sku").Value), "websiteIds")
                websites.Elements().Where(Function(x) x.Value = call_.Element("websiteId").Value).Remove()
                result = New XElement("result", "true")
            Case "catalogInventoryStockRegistryV1UpdateStockItemBySku"
                Dim product = Entity("products", "sku", call_.Element("productSku").Value)
                ExtensionAttribute(product, "stockItem").ReplaceNodes(New XElement("qty", call_.Element("stockItem").Element("qty").Value))
                result = New XElement("result", product.Element("id").Value)
            Case "catalogProductAttributeMediaGalleryManagementV1Create"
                result = New XElement("result", AddImage(Entity("products", "sku", call_.Element("sku").Value), call_.Element("entry")))
            Case "catalogProductAttributeMediaGalleryManagementV1GetList"
                result = New XElement("result", Gallery(Entity("products", "sku", call_.Element("sku").Value)).Elements())
            Case "catalogProductAttributeMediaGalleryManagementV1Remove"
                Dim entry = Gallery(Entity("products", "sku", call_.Element("sku").Value)).Elements().FirstOrDefault(Function(x) x.Element("id").Value = call_.Element("entryId")?.Value)
                If entry Is Nothing Then Throw New ShopFault("The image doesn't exist. Verify and try again.")
                entry.Remove()
                result = New XElement("result", "true")
            Case "catalogAttributeSetRepositoryV1GetList"
                result = SearchResult(Data.Root.Element("attributeSets"), call_.Element("searchCriteria"))
            Case Else
                Throw New ShopFault("Operation " & operation & " is not served.")
        End Select
        If Not operation.Contains("Get") Then Save()
        ' Like the shop, the answer names the service as it was called, store view included.
        Dim service = "https://" & request.Url.Authority & request.Url.AbsolutePath & "?services=" & request.QueryString("services")
        Return New XDocument(New XElement(env + "Envelope",
            New XAttribute(XNamespace.Xmlns + "env", env.NamespaceName),
            New XElement(env + "Body", New XElement(call_.Name.Namespace + (operation & "Response"), New XAttribute(XNamespace.Xmlns + "ns1", service), result))))
    End Function

    ''' <summary>
    ''' The entity of a list in the data file whose key element holds the value; a fault when none.
    ''' </summary>
    Public Function Entity(ByVal list As String, ByVal key As String, ByVal value As String) As XElement
        Dim found = Data.Root.Element(list).Elements().FirstOrDefault(Function(x) x.Element(key)?.Value = value)
        If found Is Nothing Then Throw New ShopFault("The entity that was requested doesn't exist. Verify the entity and try again.")
        Return found
    End Function

    ''' <summary>
    ''' A category with its subcategories; a leaf has an empty childrenData.
    ''' </summary>
    Private Function Tree(ByVal name As String, ByVal category As XElement) As XElement
        Return New XElement(name, category.Nodes(), New XElement("childrenData",
            Data.Root.Element("categories").Elements().Where(Function(x) x.Element("parentId").Value = category.Element("id").Value).Select(Function(x) Tree("item", x))))
    End Function

    ''' <summary>
    ''' A new category under parentId, or the category with the id sent, changed.
    ''' </summary>
    Private Function SaveCategory(ByVal sent As XElement) As XElement
        Dim category As XElement
        If sent.Element("id") Is Nothing Then
            category = New XElement("item", New XElement("id", NextId("categories", "id")), sent.Element("parentId"))
            Data.Root.Element("categories").Add(category)
        Else
            category = Entity("categories", "id", sent.Element("id").Value)
        End If
        For Each field In {"name", "isActive", "includeInMenu"}
            If sent.Element(field) IsNot Nothing Then category.SetElementValue(field, sent.Element(field).Value)
        Next
        Return category
    End Function

    ''' <summary>
    ''' A new product (in website 1), or the product of that sku with the values sent; custom
    ''' attributes not sent, its gallery, websites and stock stay.
    ''' </summary>
    Private Function SaveProduct(ByVal sent As XElement) As XElement
        Dim product = New XElement("item", sent.Elements().Where(Function(x) x.Name <> "mediaGalleryEntries"))
        ' Kept as the shop answers them: text values without the sender's type attributes.
        product.Descendants("value").Attributes().Remove()
        Dim known = Data.Root.Element("products").Elements().FirstOrDefault(Function(x) x.Element("sku").Value = sent.Element("sku").Value)
        If known Is Nothing Then
            product.SetElementValue("id", NextId("products", "id"))
            ExtensionAttribute(product, "websiteIds").Add(New XElement("item", "1"))
            Data.Root.Element("products").Add(product)
        Else
            product.SetElementValue("id", known.Element("id").Value)
            For Each attribute In known.Descendants("customAttributes").Elements()
                Dim code = attribute.Element("attributeCode").Value
                If Not product.Descendants("attributeCode").Any(Function(x) x.Value = code) Then CustomAttribute(product, code).ReplaceWith(attribute.Element("value"))
            Next
            product.Add(known.Element("mediaGalleryEntries"), known.Element("extensionAttributes"))
            known.ReplaceWith(product)
        End If
        For Each entry In sent.Descendants("mediaGalleryEntries").Elements()
            AddImage(product, entry)
        Next
        Return product
    End Function

    ''' <summary>
    ''' A product's elements in the order that the service's product type (CatalogDataProductInterface)
    ''' gives them, and those it does not name (options, extensionAttributes) last, whatever order the
    ''' data file holds them in: the client drops an element that comes out of its place.
    ''' </summary>
    Private Function InServiceOrder(ByVal product As XElement) As IEnumerable(Of XElement)
        Dim order = {"id", "sku", "name", "attributeSetId", "price", "status", "typeId", "weight", "mediaGalleryEntries", "customAttributes"}
        Return product.Elements().OrderBy(Function(x) Not order.Contains(x.Name.LocalName)).ThenBy(Function(x) Array.IndexOf(order, x.Name.LocalName))
    End Function

    ''' <summary>
    ''' Adds the category to the product's category_ids, a comma-separated list.
    ''' </summary>
    Public Sub AssignCategory(ByVal product As XElement, ByVal categoryId As String)
        Dim ids = CustomAttribute(product, "category_ids")
        If Not ids.Value.Split(","c).Contains(categoryId) Then ids.Value = String.Join(",", ids.Value.Split({","c}, StringSplitOptions.RemoveEmptyEntries).Concat({categoryId}))
    End Sub

    ''' <summary>
    ''' The value element of a product's custom attribute; a new, empty one when it has none.
    ''' </summary>
    Public Function CustomAttribute(ByVal product As XElement, ByVal code As String) As XElement
        If product.Element("customAttributes") Is Nothing Then product.Add(New XElement("customAttributes"))
        Dim attribute = product.Element("customAttributes").Elements().FirstOrDefault(Function(x) x.Element("attributeCode").Value = code)
        If attribute Is Nothing Then
            attribute = New XElement("item", New XElement("attributeCode", code), New XElement("value", ""))
            product.Element("customAttributes").Add(attribute)
        End If
        Return attribute.Element("value")
    End Function

    ''' <summary>
    ''' An element of the product's extension attributes (websiteIds, stockItem), made when missing.
    ''' </summary>
    Public Function ExtensionAttribute(ByVal product As XElement, ByVal name As String) As XElement
        If product.Element("extensionAttributes") Is Nothing Then product.Add(New XElement("extensionAttributes"))
        If product.Element("extensionAttributes").Element(name) Is Nothing Then product.Element("extensionAttributes").Add(New XElement(name))
        Return product.Element("extensionAttributes").Element(name)
    End Function

    Public Function Gallery(ByVal product As XElement) As XElement
        If product.Element("mediaGalleryEntries") Is Nothing Then product.Add(New XElement("mediaGalleryEntries"))
        Return product.Element("mediaGalleryEntries")
    End Function

    ''' <summary>
    ''' Adds a gallery entry, its file named after the image; the new entry's id.
    ''' </summary>
    Public Function AddImage(ByVal product As XElement, ByVal entry As XElement) As Integer
        Dim id = 1 + Data.Root.Element("products").Descendants("mediaGalleryEntries").Elements().Select(Function(x) CInt(x.Element("id").Value)).DefaultIfEmpty(0).Max()
        Gallery(product).Add(New XElement("item", New XElement("id", id),
            entry.Elements().Where(Function(x) x.Name <> "content" AndAlso x.Name <> "id"),
            New XElement("file", "/" & entry.Element("content").Element("name").Value)))
        Return id
    End Function

    Public Function NextId(ByVal list As String, ByVal key As String) As Integer
        Return 1 + Data.Root.Element(list).Elements().Select(Function(x) CInt(x.Element(key).Value)).DefaultIfEmpty(0).Max()
    End Function

    ''' <summary>
    ''' The entities that pass every filter group (the filters of one group are ORed), paged only
    ''' when the criteria send a page size.
    ''' </summary>
    Private Function SearchResult(ByVal list As XElement, ByVal criteria As XElement) As XElement
        Dim groups = criteria.Element("filterGroups")?.Elements()
        Dim found = list.Elements().Where(
            Function(entity) groups Is Nothing OrElse groups.All(
                Function(group) group.Element("filters").Elements().Any(
                    Function(filter) Matches(entity, ElementName(filter.Element("field").Value), filter.Element("value").Value,
                                             If(filter.Element("conditionType")?.Value, "eq"))))).ToList()
        Dim page = found
        If criteria.Element("pageSize") IsNot Nothing Then
            Dim size = CInt(criteria.Element("pageSize").Value)
            Dim current = Math.Max(1, If(criteria.Element("currentPage") Is Nothing, 1, CInt(criteria.Element("currentPage").Value)))
            page = found.Skip((current - 1) * size).Take(size).ToList()
        End If
        Return New XElement("result", New XElement("items", page), New XElement(criteria), New XElement("totalCount", found.Count))
    End Function

    ''' <summary>
    ''' A filter field such as created_at names the element createdAt.
    ''' </summary>
    Public Function ElementName(ByVal field As String) As String
        Dim parts = field.Split("_"c)
        Return parts(0) & String.Concat(parts.Skip(1).Select(Function(p) Char.ToUpper(p(0)) & p.Substring(1)))
    End Function

    ''' <summary>
    ''' Compares the entity's value with the wanted one: as numbers when both are numbers, else as
    ''' text (dates in the shop's format sort as text).
    ''' </summary>
    Public Function Matches(ByVal entity As XElement, ByVal key As String, ByVal wanted As String, ByVal condition As String) As Boolean
        Dim actual = entity.Element(key)?.Value
        If actual Is Nothing Then Return False
        Dim x, y As Decimal
        Dim order As Integer
        If Decimal.TryParse(actual, NumberStyles.Number, CultureInfo.InvariantCulture, x) AndAlso
           Decimal.TryParse(wanted, NumberStyles.Number, CultureInfo.InvariantCulture, y) Then
            order = x.CompareTo(y)
        Else
            order = String.CompareOrdinal(actual, wanted)
        End If
        Select Case condition
            Case "eq" : Return order = 0
            Case "gteq" : Return order >= 0
            Case "lteq" : Return order <= 0
        End Select
        Throw New ShopFault("Condition " & condition & " is not served.")
    End Function

End Module
