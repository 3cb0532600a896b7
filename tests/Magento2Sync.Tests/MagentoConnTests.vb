Imports System.IO
Imports System.Xml.Linq
Imports Magento2Sync.MagentoSyncService
Imports Xunit

''' <summary>
''' Runs the older, session-based API through MagentoConn, which logs in with the username and key
''' that UseSettings writes into My.Settings.
''' </summary>
Public Class MagentoConnTests
    Implements IClassFixture(Of ShopFixture)

    Private ReadOnly shop As ShopFixture
    Private ReadOnly conn As New MagentoConn

    Public Sub New(ByVal shop As ShopFixture)
        Me.shop = shop
        ShopFixture.UseSettings("", "default=1")
        ' The ERP tables are emptied so that the Single() calls below see only this test's rows.
        ErpDatabase.Clear()
        ' Order import writes its files into SyncFolder.
        Global.Magento2Sync.My.MySettings.Default("SyncFolder") = Path.GetTempPath()
    End Sub

    Private Function Product(ByVal sku As String) As XElement
        Return XDocument.Load(shop.DataFile).Root.Element("products").Elements().Single(Function(x) x.Element("sku").Value = sku)
    End Function

    <Fact>
    Public Sub OrdersOfTheWindowAreImported()
        ' With a start date, only order 2 falls inside the window, so exactly one Auftrag row
        ' results.
        Call New OrderSync().ImportNewOrders(New Date(2026, 12, 2))
        Dim auftrag = ErpDatabase.Rows("select * from buchvorgang").Single()
        Assert.Equal("Online:order_id:2", auftrag!Woher)
        ' A shipping address that differs from the billing one is stored as an extra address of
        ' type LI. It is linked to the customer by IDNR and to the Auftrag through KundNr2.
        Dim delivery = ErpDatabase.Rows("select * from `ofAdressen-weitere`").Single()
        Assert.Equal(delivery!IDNR, auftrag!KundNr)
        Assert.Equal("LI", delivery!Typ)
        Assert.Equal("Hauptplatz 3", delivery!Adresse)
        Assert.Equal(delivery!id, auftrag!KundNr2)

        ' Without a date, order 1 is imported as well, while order 2 is not imported again: the
        ' count below stays at 2.
        Call New OrderSync().ImportNewOrders()
        Dim withOptions = ErpDatabase.Rows("select * from buchvorgang").Single(Function(r) r!Woher = "Online:order_id:1")
        ' Position 1 of the Auftrag for order 1.
        Dim line = ErpDatabase.Rows("select * from `buchvorgang-artikel`").Single(Function(r) r!Nummer = withOptions!Nummer AndAlso r!ID = 1)
        ' A line with product options gets a marker in its name, and the options themselves go
        ' into the order note. That note starts with the quantity and the ERP article number.
        Assert.Equal("Tea cup (optionen in notiz)", line!Bezeichnung)
        Assert.Equal("1 " & line!ArtNr.ToString & " Options: Farbe: rot", withOptions!Notiz)
        Assert.Equal(2, ErpDatabase.Rows("select * from buchvorgang").Length)
    End Sub

    <Fact>
    Public Sub WrongKeyIsRefused()
        ' The wrong key is set after the constructor's reset, so only this test uses it.
        Global.Magento2Sync.My.MySettings.Default("Magento_password") = "wrong-key"
        ' A failed login throws and leaves sessionid as Nothing.
        Assert.Throws(Of ServiceModel.FaultException)(Sub() conn.OpenConn())
        Assert.Null(conn.sessionid)
    End Sub

    <Fact>
    Public Sub CustomersAndAddressesAreCreatedListedAndUpdated()
        conn.OpenConn()
        ' The create call returns the new id, which CInt converts for the later calls.
        Dim id = CInt(conn.customerCustomerCreate(New customerCustomerEntityToCreate With {.email = "clara@example.com", .firstname = "Clara", .lastname = "Moser"}))
        conn.customerCustomerUpdate(id, New customerCustomerEntityToCreate With {.email = "clara@example.com", .firstname = "Clara", .lastname = "Moser-Huber"})
        ' The customer list filter is a key/value pair on the email field.
        Dim byEmail As New filters With {.filter = {New associativeEntity With {.key = "email", .value = "clara@example.com"}}}
        Assert.Equal("Moser-Huber", conn.customerCustomerList(byEmail).Single().lastname)

        ' The street is sent as an array but comes back from the list as a single string.
        conn.customerAddressCreate(id, New customerAddressEntityCreate With {.firstname = "Clara", .lastname = "Moser", .street = {"Ring 2"}, .city = "Wien", .postcode = "1010", .country_id = "AT"})
        Dim address = conn.customerAddressList(id).Single()
        Assert.Equal("Ring 2", address.street)
        ' The address is addressed by the id read back from the list.
        conn.customerAddressUpdate(address.customer_address_id, New customerAddressEntityCreate With {.street = {"Ring 4"}, .city = "Wien"})
        Assert.Equal("Ring 4", conn.customerAddressList(id).Single().street)
    End Sub

    <Fact>
    Public Sub StoresGroupsCountriesAndAttributeSetsAreListed()
        conn.OpenConn()
        Assert.Equal({"default", "en"}, conn.storeList().Select(Function(s) s.code))
        Assert.Equal({"NOT LOGGED IN", "General"}, conn.customerGroupList().Select(Function(g) g.customer_group_code))
        Assert.Equal("Austria", conn.directoryCountryList()(0).name)
        Assert.Equal({4, 9}, conn.catalogProductAttributeSetList().Select(Function(s) s.set_id))
    End Sub

    <Fact>
    Public Sub CategoriesAreCreatedRenamedAssignedAndShownInTheTree()
        conn.OpenConn()
        ' The create call returns the new category's id, which is used for the update and the
        ' assignment.
        Dim id = CInt(conn.catalogCategoryCreate("2", New catalogCategoryEntityCreate With {.name = "Herbs"}, Nothing))
        conn.catalogCategoryUpdate(id, New catalogCategoryEntityCreate With {.name = "Herbal tea"}, Nothing)
        Dim tree = conn.catalogCategoryTree("2", Nothing)
        Assert.Equal({"Tea", "Tableware", "Herbal tea"}, tree.children.Select(Function(c) c.name))
        ' The "sku" argument makes the product identifier be read as a SKU. The product's existing
        ' category 4 stays first, followed by the new id.
        conn.catalogCategoryAssignProduct(id, "CUP-1", 1, "sku")
        Assert.Equal({"4", id.ToString}, conn.catalogProductListBySKU("CUP-1")(0).category_ids)
    End Sub

    <Fact>
    Public Sub ProductsAreCreatedUpdatedReadAndPriced()
        conn.OpenConn()
        conn.catalogProductCreate("simple", 4, "POT-1", New catalogProductCreateEntity With {.name = "Tea pot", .price = "12.5", .description = "Glass"}, Nothing, Nothing)
        ' Both identifier and new SKU are the same value, so the product keeps its SKU while name
        ' and price change.
        conn.catalogProductUpdate("POT-1", "POT-1", New catalogProductCreateEntity With {.name = "Large tea pot", .price = "14"}, Nothing, Nothing, "sku")
        ' catalogProductInfo returns an Object, hence the CType.
        Dim read = CType(conn.catalogProductInfo("POT-1", Nothing, "sku", Nothing), catalogProductEntity)
        Assert.Equal("Large tea pot", read.name)
        Assert.Equal("14", Product("POT-1").Element("price").Value)

        ' Tier prices are set through the sku identifier. newUpdate sets the price for customer
        ' group 1; both results are checked in the shop's data file.
        conn.catalogProductAttributeTierPriceUpdate("POT-1", {New catalogProductTierPriceEntity With {.qty = 5, .price = 12}}, "sku")
        conn.newUpdate("POT-1", {New catalogProductGroupPriceEntity With {.cust_group = "1", .price = "13"}}, "sku")
        Assert.Equal("5", Product("POT-1").Element("tierPrices").Element("item").Element("qty").Value)
        Assert.Equal("13", Product("POT-1").Element("groupPrices").Element("item").Element("price").Value)
    End Sub

    <Fact>
    Public Sub StockIsSetAndListed()
        conn.OpenConn()
        conn.catalogInventoryStockItemUpdate("CUP-1", New catalogInventoryStockItemUpdateEntity With {.qty = "7"})
        ' Quantity is passed and read back as a string.
        Assert.Equal("7", conn.catalogInventoryStockItemList({"CUP-1"}).Single().qty)
    End Sub

    <Fact>
    Public Sub ImagesAreCreatedListedAndRemoved()
        conn.OpenConn()
        For Each name In {"cup.jpg", "cup-side.jpg"}
            ' Unlike the Magento2 test, no image types are given here.
            conn.catalogProductAttributeMediaCreate("CUP-1", New catalogProductAttributeMediaCreateEntity With {
                .label = name, .file = New catalogProductImageFileEntity With {.name = name, .mime = "image/jpeg", .content = "AAAA"}}, "sku", Nothing)
        Next
        Assert.Equal({"/cup.jpg", "/cup-side.jpg"}, conn.catalogProductAttributeMediaList("CUP-1", "sku", Nothing).Select(Function(i) i.file))
        ' Removal uses the listed file path together with the sku identifier type.
        conn.catalogProductAttributeMediaRemove("CUP-1", "/cup.jpg", "sku")
        Assert.Equal({"/cup-side.jpg"}, conn.catalogProductAttributeMediaList("CUP-1", "sku", Nothing).Select(Function(i) i.file))
    End Sub

End Class
