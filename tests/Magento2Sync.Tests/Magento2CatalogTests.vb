Imports System.Xml.Linq
Imports IntraSell_DLL
Imports Magento2Sync.MagentoSyncService
Imports Xunit

''' <summary>
''' xUnit creates one ShopFixture for the whole class and shares it, but builds a new instance of
''' this class for each test, so every test gets a fresh connection and a fresh settings reset.
''' </summary>
Public Class Magento2CatalogTests
    Implements IClassFixture(Of ShopFixture)

    Private ReadOnly shop As ShopFixture
    Private ReadOnly conn As New Magento2Conn

    Public Sub New(ByVal shop As ShopFixture)
        Me.shop = shop
        ' Settings are written again before every test because tests change them (for example
        ' Website_Id below). OpenConn reads them afresh, so a change made in one test does not
        ' leak into the next.
        ShopFixture.UseSettings(ShopFixture.Bearer, "default=1")
    End Sub

    ''' <summary>
    ''' Reads the shop's saved data file directly instead of asking the connection, so assertions
    ''' see what the shop actually stored. The file is reloaded on every call and therefore reflects
    ''' later updates. Single throws when the SKU is missing or duplicated.
    ''' </summary>
    Private Function Product(ByVal sku As String) As XElement
        Return XDocument.Load(shop.DataFile).Root.Element("products").Elements().Single(Function(x) x.Element("sku").Value = sku)
    End Function

    <Fact>
    Public Sub CategoriesAreCreatedRenamedAndShownInTheTree()
        conn.OpenConn()
        ' Parent "2" is the same id that UseSettings writes as Root_Category_Id.
        conn.catalogCategoryCreate("2", New catalogCategoryEntityCreate With {.name = "Herbs"}, Nothing)
        ' With no parent given, the tree comes back rooted at category 2. The new category is
        ' appended after the two existing children, in that order.
        Dim tree = conn.catalogCategoryTree(Nothing, Nothing)
        Assert.Equal(2, tree.category_id)
        Assert.Equal({"Tea", "Tableware", "Herbs"}, tree.children.Select(Function(c) c.name))
        Assert.Empty(tree.children(2).children)

        ' The category is addressed by the id read from the tree, because the create call's return
        ' value is not kept here.
        conn.catalogCategoryUpdate(tree.children(2).category_id, New catalogCategoryEntityCreate With {.name = "Herbal tea"}, Nothing)
        Assert.Equal("Herbal tea", conn.catalogCategoryTree(Nothing, Nothing).children(2).name)
    End Sub

    <Fact>
    Public Sub ProductIsCreatedInTheWebsiteWithoutStockAndUpdated()
        ' Written before OpenConn so the connection picks it up. The product must then be assigned
        ' to website 2 instead of the default 1.
        Call New ClassSettings().Write("Magento2Sync.Website_Id", "2")
        conn.OpenConn()
        ' 300 characters is longer than the 255 that short_description keeps, so the truncation
        ' can be seen.
        Dim description = New String("x"c, 300)
        conn.catalogProductCreate("simple", 4, "POT-1", New catalogProductCreateEntity With {.name = "Tea pot", .price = "12.5", .description = description}, Nothing, Nothing)

        Dim created = Product("POT-1")
        Assert.Equal("Tea pot", created.Element("name").Value)
        Assert.Equal("12.5", created.Element("price").Value)
        ' Custom attributes are flattened into a code-to-value map. ToDictionary would throw if a
        ' code appeared twice.
        Dim attributes = created.Element("customAttributes").Elements().ToDictionary(Function(x) x.Element("attributeCode").Value, Function(x) x.Element("value").Value)
        Assert.Equal(description, attributes("description"))
        ' short_description is derived from the description: its first 255 of the 300 characters.
        Assert.Equal(255, attributes("short_description").Length)
        Assert.Equal({"2"}, created.Element("extensionAttributes").Element("websiteIds").Elements().Select(Function(x) x.Value))
        ' A product created this way gets a stock item with quantity 0.
        Assert.Equal("0", created.Element("extensionAttributes").Element("stockItem").Element("qty").Value)

        ' Only name and price are sent, and the product is found by SKU alone.
        conn.catalogProductUpdate(Nothing, "POT-1", New catalogProductCreateEntity With {.name = "Large tea pot", .price = "14"}, Nothing, Nothing, Nothing)
        Assert.Equal("Large tea pot", Product("POT-1").Element("name").Value)
        Assert.Equal("14", Product("POT-1").Element("price").Value)
    End Sub

    <Fact>
    Public Sub AssignedCategoryIsListedWithTheProduct()
        conn.OpenConn()
        conn.catalogProductCreate("simple", 9, "HERB-9", New catalogProductCreateEntity With {.name = "Minze lose", .price = "6.9"}, Nothing, Nothing)
        conn.catalogCategoryAssignProduct(4, "HERB-9", 1, Nothing)
        conn.catalogCategoryAssignProduct(3, "HERB-9", 1, Nothing)
        ' Category ids come back as strings, in the order the assignments were made: 4, then 3.
        Assert.Equal({"4", "3"}, conn.catalogProductListBySKU("HERB-9")(0).category_ids)
        ' An unknown SKU yields an empty result rather than an exception.
        Assert.Empty(conn.catalogProductListBySKU("NO-SUCH-SKU"))
    End Sub

    <Fact>
    Public Sub ImagesAreCreatedListedAndRemovedByFile()
        conn.OpenConn()
        For Each name In {"cup.jpg", "cup-side.jpg"}
            conn.catalogProductAttributeMediaCreate("CUP-1", New catalogProductAttributeMediaCreateEntity With {
                .label = name, .types = {"image"},
                .file = New catalogProductImageFileEntity With {.name = name, .mime = "image/jpeg", .content = "AAAA"}}, Nothing, Nothing)
        Next
        ' Listed file paths carry a leading slash and keep the order of creation.
        Dim images = conn.catalogProductAttributeMediaList("CUP-1", Nothing, Nothing)
        Assert.Equal({"/cup.jpg", "/cup-side.jpg"}, images.Select(Function(i) i.file))

        ' Removal is keyed by the file path as listed, not by the label.
        conn.catalogProductAttributeMediaRemove("CUP-1", "/cup.jpg", Nothing)
        Assert.Equal({"/cup-side.jpg"}, conn.catalogProductAttributeMediaList("CUP-1", Nothing, Nothing).Select(Function(i) i.file))
    End Sub

    <Fact>
    Public Sub AttributeSetsAreListed()
        conn.OpenConn()
        Dim sets = conn.catalogProductAttributeSetList()
        ' sets(1) is the set with id 9.
        Assert.Equal({4, 9}, sets.Select(Function(s) s.set_id))
        Assert.Equal("Tea", sets(1).name)
    End Sub

End Class
