Imports Magento2Sync.MagentoSyncService
Imports Xunit

''' <summary>
''' Each test builds its own Magento2Conn, so the client objects compared below belong to that test
''' alone.
''' </summary>
Public Class Magento2ConnTests
    Implements IClassFixture(Of ShopFixture)

    Private ReadOnly shop As ShopFixture

    Public Sub New(ByVal shop As ShopFixture)
        Me.shop = shop
        ' Resets the token and store views that WrongTokenIsRefused and
        ' FirstStoreViewIsCalledAndItsAnswerMappedToDefault overwrite.
        ShopFixture.UseSettings(ShopFixture.Bearer, "default=1")
    End Sub

    <Fact>
    Public Sub OrdersAreListedAndMapped()
        Dim conn As New Magento2Conn
        conn.OpenConn()
        ' The date range covers both sample orders.
        Dim orders = conn.salesOrderList(New Date(2026, 11, 1), New Date(2026, 12, 31))
        Assert.Equal({"1", "2"}, orders.Select(Function(o) o.order_id))
        Assert.Equal("000000002", orders(1).increment_id)

        ' The lookup uses the entity id, but the mapped result exposes the increment id as
        ' order_id.
        Dim info = conn.salesOrderInfo(orders(1).order_id)
        Assert.Equal("000000002", info.order_id)
        Assert.Equal("45", info.subtotal)
        Assert.Equal("9", info.tax_amount)
        Assert.Equal("ben.huber@example.com", info.customer_email)
        Assert.Equal("Herrengasse 5", info.billing_address.street)
        Assert.Equal("Hauptplatz 3", info.shipping_address.street)
        Assert.Equal("13", info.shipping_address_id)
        Assert.Equal("banktransfer", info.payment.method)
        Assert.Equal({"POT-1", "TEA-1"}, info.items.Select(Function(i) i.sku))
        Assert.Equal("12.5", info.items(0).price)
        conn.CloseConn()
    End Sub

    <Fact>
    Public Sub StoresAndCountriesAreListed()
        Dim conn As New Magento2Conn
        conn.OpenConn()
        Assert.Equal({"default", "en"}, conn.storeList().Select(Function(s) s.code))
        Dim countries = conn.directoryCountryList()
        Assert.Equal({"AT", "DE"}, countries.Select(Function(c) c.iso2_code))
        Assert.Equal("Germany", countries(1).name)
    End Sub

    <Fact>
    Public Sub WrongTokenIsRefused()
        ' The wrong token is written before OpenConn. OpenConn itself does not fail; the first
        ' service call does.
        ShopFixture.UseSettings("wrong-token", "default=1")
        Dim conn As New Magento2Conn
        conn.OpenConn()
        ' ThrowsAny also accepts types derived from FaultException.
        Dim fault = Assert.ThrowsAny(Of ServiceModel.FaultException)(Sub() conn.salesOrderList(New Date(2026, 1, 1), Now))
        Assert.Contains("isn't authorized", fault.Message)
    End Sub

    <Fact>
    Public Sub OpenConnKeepsItsClientsForTheSameStoreView()
        Dim conn As New Magento2Conn
        conn.OpenConn()
        Dim clients = conn.client_sales
        ' "default" is the view the argument-less OpenConn already used, so the existing clients
        ' are kept rather than rebuilt.
        conn.OpenConn("default")
        Assert.Same(clients, conn.client_sales)
        ' A different view replaces the clients, and the endpoint path is rebuilt with the view
        ' code in place of "default".
        conn.OpenConn("en")
        Assert.NotSame(clients, conn.client_sales)
        Assert.Equal("/en/soap/en", conn.client_sales.Endpoint.Address.Uri.AbsolutePath)
        ' The rebuilt clients still answer calls.
        Assert.Equal(2, conn.storeList().Length)
    End Sub

    <Fact>
    Public Sub FirstStoreViewIsCalledAndItsAnswerMappedToDefault()
        ' With "en" listed first, calls go to that view's endpoint.
        ShopFixture.UseSettings(ShopFixture.Bearer, "en=2,default=1")
        Dim conn As New Magento2Conn
        conn.OpenConn()
        Assert.Equal(2, conn.storeList().Length)
        Assert.Equal("/en/soap/en", conn.client_stores.Endpoint.Address.Uri.AbsolutePath)
        ' The endpoint behaviour keeps the raw response. It must show the default view's URLs with
        ' no "/en/" left, which means the view-specific paths were mapped back.
        Dim answer = conn.client_stores.Endpoint.Behaviors.Find(Of MyEndpointBehavior)().LastResponseXML
        Assert.Contains("https://www.storefront.example/default/soap/default?services=storeStoreRepositoryV1", answer)
        Assert.DoesNotContain("/en/", answer)

        ' A file whose name starts like the store view keeps its name.
        conn.catalogProductAttributeMediaCreate("CUP-1", New catalogProductAttributeMediaCreateEntity With {
            .label = "Engraved", .types = {"image"},
            .file = New catalogProductImageFileEntity With {.name = "engraved.jpg", .mime = "image/jpeg", .content = "AAAA"}}, Nothing, Nothing)
        ' The image is appended, so it is the last entry in the list.
        Assert.Equal("/engraved.jpg", conn.catalogProductAttributeMediaList("CUP-1", Nothing, Nothing).Last().file)
    End Sub

End Class
