' Pulls sales orders from the shop through a MagentoConnInterface connection and turns each one
' not yet booked into an IntraSell order of Typ "AU". Each such order gets one article row per
' ordered item, plus optional shipping and surcharge rows. ImportNewOrders opens both connections
' and initialises the price helper. For each listed order it then checks buchVorgang for an
' existing row with the same Woher key before calling buchVorgang_Create_Auftrag. That method
' fetches the full order, gets the customer number through CustomerSync, fills an in-memory
' dsVorgang, writes it to an XML file in the sync folder and saves it through the table adapters.
' The field lastOrderCreated carries the start of the next import window from one call to the
' next.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports IntraSell_DLL
Imports IntraSell_Net_Base

Class OrderSync
    Implements OrderSyncInterface

    ''' <summary>
    ''' The connection is obtained from the factory when the instance is built. It is also handed to
    ''' customerSync before each customer import, so both classes work over the same connection.
    ''' </summary>
    Protected magento As MagentoConnInterface = MagentoConnFactory.CreateConn
    Public intrasell As New IntraSellConn
    Private customerSync As New CustomerSync

    Private catalogSync As New CatalogSync
    ''' <summary>
    ''' Start of the next import window. A Date of Nothing is Date.MinValue, so a first call without
    ''' since requests orders from the earliest date. Each run then moves this value to the moment
    ''' its order list was fetched.
    ''' </summary>
    Private lastOrderCreated As Date = Nothing
    ''' <summary>
    ''' Supplies new order numbers. It must be initialised with the IntraSell connection string in
    ''' ImportNewOrders before any order is created.
    ''' </summary>
    Private preise As New IntraSellPreise


    ''' <summary>
    ''' Passes the window from since (or the previous run's time) to until on to salesOrderList. It
    ''' books each listed order that has no IntraSell row yet and reports progress from 0 to 1 on
    ''' FormStart.
    ''' </summary>
    Public Sub ImportNewOrders(Optional ByVal since As Date = Nothing, Optional ByVal until As Date = Nothing) Implements OrderSyncInterface.ImportNewOrders
        FormStart.setProgress(0)


        ' Date parameters cannot be null, so an omitted value arrives as Date.MinValue. Only an
        ' explicit since overrides the stored start. A missing until becomes the current time one
        ' day ahead, so orders created today fall inside the window.
        If since <> Nothing Then lastOrderCreated = since
        If until = Nothing Then until = Now.AddDays(1)

        magento.OpenConn("default")

        intrasell.init()
        intrasell.OpenConn()
        preise.Init(intrasell.MySQLConn.ConnectionString)
        Try

            Dim orders As MagentoSyncService.salesOrderListEntity() = magento.salesOrderList(lastOrderCreated, until)
            ModuleLog.Log("Found " & orders.Count.ToString & " orders. Going to import the new orders since " & lastOrderCreated & " til " & until)

            ' Recorded right after the fetch, so a later call without since begins where this one
            ' left off, even when individual orders fail to import.
            lastOrderCreated = Now
            Dim i As Integer = 0
            For f = 0 To orders.Count - 1
                Dim order As MagentoSyncService.salesOrderListEntity
                order = orders.ElementAt(f)

                ModuleLog.Log("Found Order " & order.order_id)

                ' This key uses the same format that buchVorgang_Create_Auftrag writes to Woher,
                ' which is what makes the duplicate check work. Changing one without the other
                ' would book every order again.
                Dim woher As String = "Online:order_id:" & order.order_id
                ' just create orders that don't exist
                Dim cmd As New MySqlCommand("select 'Found' from buchVorgang where woher=@woher and Typ='AU'")
                cmd.Parameters.AddWithValue("woher", woher)
                ' The query yields the literal 'Found' only when a matching AU row exists, so any
                ' other result means the order still has to be created.
                Dim found As String = intrasell.vars.FirstRow(cmd)
                If found <> "Found" Then
                    Dim vorgang As dsVorgang.buchvorgangRow = buchVorgang_Create_Auftrag(order)
                    ' A failed creation returns Nothing and is not queued for the pop-up list.
                    If Not FunctionsDB.IsNull(vorgang) Then FormStart.ListPopUps.Add(vorgang)
                Else
                    ModuleLog.Log("Found order with Woher " & woher)
                End If

                i += 1
                ' Fraction of orders processed so far; for example, the third of four orders sets
                ' 0.75.
                FormStart.setProgress(CDec(i / orders.Count))

            Next

            ModuleLog.Log("Done checking/importing " & orders.Count.ToString & " orders.")
        Catch ex As Exception
            ModuleLog.Log("Error in checking/importing orders.")
            ModuleLog.Log(ex)
        End Try

        ' Reached after success or after a caught error, so both connections are closed in either
        ' case.
        intrasell.CloseConn()

        magento.CloseConn()
        FormStart.setProgress(1)
    End Sub

    ''' <summary>
    ''' Builds and saves one IntraSell order with its article rows for a shop order. It returns the
    ''' new header row, or Nothing if any step throws, in which case the error is logged.
    ''' </summary>
    Private Function buchVorgang_Create_Auftrag(ByVal order As MagentoSyncService.salesOrderListEntity) As dsVorgang.buchvorgangRow
        Try
            ModuleLog.Log("Create IntraSell Auftrag for magento order_id " & order.increment_id & ", state " & order.state & ", status " & order.status)

            ' get the autnr/kundnr from the magento contact import..
            ' ---------- with order info
            Dim info As MagentoSyncService.salesOrderEntity = magento.salesOrderInfo(order.order_id)

            Dim Manager As New dsVorgangTableAdapters.TableAdapterManager
            Dim buchvAdapter As New dsVorgangTableAdapters.buchvorgangTableAdapter
            Dim _buchvorgang_artikelAdapter As New dsVorgangTableAdapters.buchvorgang_artikelTableAdapter
            Dim dsVorgang As New dsVorgang

            ' establish connection to database
            buchvAdapter.Connection.ConnectionString = My.MySettings.Default.intrasell_daten_2ConnectionString
            _buchvorgang_artikelAdapter.Connection.ConnectionString = My.MySettings.Default.intrasell_daten_2ConnectionString
            ' The manager shares the article adapter's connection, and all three adapters point at
            ' the IntraSell database named in the settings.
            Manager.Connection = _buchvorgang_artikelAdapter.Connection

            customerSync.magento = magento
            ' Passes the full order info to CustomerSync, which now uses this class's connection.
            ' It returns the customer number used for the order number and the delivery address
            ' lookup.
            Dim KundNr As Integer = customerSync.ImportNewMagentoCustomer(info)
            ' create buchvorgang row for him with all information from sales_order entity

            Dim buchvorgangRow As dsVorgang.buchvorgangRow = dsVorgang.buchvorgang.NewRow()

            buchvorgangRow.Status = order.status
            buchvorgangRow.MandantNr = My.MySettings.Default.MandantNr
            ' The Mandant from the settings is the default. When the order carries a store id, the
            ' Mandant mapped from its store name replaces it.
            If Not info.store_id Is Nothing Then
                buchvorgangRow.MandantNr = getIntraSellMandantForStoreName(info.store_name)
            End If

            ' The order number is drawn per document type and customer, and it is copied onto
            ' every article row below.
            buchvorgangRow.Nummer = preise.GetNewVorgangNummer("AU", KundNr)
            buchvorgangRow.Typ = "AU"
            buchvorgangRow.Datum = order.created_at
            buchvorgangRow.Bezahlt = False ' sure it s not bezahlt yet
            buchvorgangRow.Ausgedruckt = False
            buchvorgangRow.Abgeschlossen = False
            buchvorgangRow.ErstelltAm = Now
            buchvorgangRow.Woher = "Online:order_id:" & order.order_id
            If Not info.shipping_description Is Nothing Then buchvorgangRow.TransportMethode = info.shipping_description
            buchvorgangRow.KundNr = KundNr
            ' A different shipping address is stored as a second customer reference. That
            ' reference is the highest id among this customer's 'LI' addresses whose street equals
            ' the shipping street.
            If info.shipping_address_id <> info.billing_address_id Then
                Dim cmd As New MySqlCommand("select max(id) from `ofAdressen-weitere` where IDNR=@IDNR and Typ ='LI' and Adresse=@Adresse")
                cmd.Parameters.AddWithValue("Idnr", KundNr)
                cmd.Parameters.AddWithValue("Adresse", info.shipping_address.street)
                buchvorgangRow.KundNr2 = intrasell.vars.FirstRow(cmd)
            End If

            ' further order information
            ' information about payment of the order
            buchvorgangRow.Summe = toDecimal(info.subtotal)
            buchvorgangRow.SummeMWST = toDecimal(info.tax_amount)
            ' The gross total starts as subtotal plus tax; for example, 100.00 + 20.00 gives
            ' 120.00. Shipping and surcharge rows add to the totals later.
            buchvorgangRow.SummeBrutto = toDecimal(info.subtotal) + toDecimal(info.tax_amount)

            buchvorgangRow.Notiz = info.customer_note_notify


            If Not IsNothing(info.payment) Then
                buchvorgangRow.ZahlungsMethode = info.payment.method
                ' The raw payment method stays unless getMappingIS returns a mapped IntraSell name
                ' for it.
                Dim zahlungsmethode As String = getMappingIS(info.payment.method)
                If Not zahlungsmethode Is Nothing Then
                    buchvorgangRow.ZahlungsMethode = zahlungsmethode
                End If
            End If


            ' The header row is added first so that the article rows sharing its Nummer and Typ
            ' follow it in the dataset.
            dsVorgang.buchvorgang.AddbuchvorgangRow(buchvorgangRow)

            ' pos numbers the article rows from 1 across items, shipping and surcharge.
            ' mwst_in_percent starts at 20, but each item overwrites it, so shipping and surcharge
            ' use the last item's tax rate.
            Dim pos As Int16 = 1
            Dim mwst_in_percent As Decimal = 20

            For Each item As MagentoSyncService.salesOrderItemEntity In info.items
                Dim _buchvorgang_artikelRow As dsVorgang._buchvorgang_artikelRow = dsVorgang._buchvorgang_artikel.NewRow()
                _buchvorgang_artikelRow.ID = pos
                _buchvorgang_artikelRow.Nummer = buchvorgangRow.Nummer
                _buchvorgang_artikelRow.Typ = buchvorgangRow.Typ

                Dim category As Object = Nothing ' "intrasell"
                ' A failed category lookup is ignored, so one unknown SKU does not stop the order
                ' import.
                Try
                    Dim products = magento.catalogProductListBySKU(item.sku)
                    category = catalogSync.FindMagentoCatById(products(0).category_ids(0)).name
                Catch ex As Exception
                End Try
                ' Registers the item as an IntraSell article and returns its ArtNr. The gross
                ' price passed is price × (100 + tax%) / 100 rounded to cents; for example, 10.00
                ' at 20% gives 12.00.
                _buchvorgang_artikelRow.ArtNr = ImportArtikel.ImportArtikel("Magento", item.product_id, item.name, , item.base_price, Round(toDecimal(item.price) * (100 + toDecimal(item.tax_percent)) / 100, 2), toDecimal(item.tax_percent), , , , True, "")
                _buchvorgang_artikelRow.ErstelltAm = Now


                Dim options As String = item.product_options
                ' Each item's options are parsed and appended to the order note, prefixed by that
                ' item's article number.
                If Not String.IsNullOrEmpty(options) Then
                    buchvorgangRow.Notiz = buchvorgangRow.Notiz & " " & _buchvorgang_artikelRow.ArtNr & " Options: " & parseOptions(options)
                End If
                Try
                    _buchvorgang_artikelRow.Bezeichnung = item.name
                    ' An ArtNr of 0 means no article was matched, so the item name is used to look
                    ' one up.
                    If _buchvorgang_artikelRow.ArtNr = 0 Then
                        _buchvorgang_artikelRow.ArtNr = Description2ArtNr(item.name)
                    End If
                Catch ex As Exception

                    ' On failure the description falls back to the stored article name, or to a
                    ' single space when there is no article number. The product id is then
                    ' appended, and Trim removes that leading space.
                    If _buchvorgang_artikelRow.ArtNr > 0 Then
                        Dim cmd As New MySqlCommand("select Bezeichnung from grArtikel where ArtNr = @ArtNr")
                        cmd.Parameters.AddWithValue("ArtNr", _buchvorgang_artikelRow.ArtNr)
                        _buchvorgang_artikelRow.Bezeichnung = intrasell.vars.FirstRow(cmd)
                    Else
                        _buchvorgang_artikelRow.Bezeichnung = " "
                    End If

                    _buchvorgang_artikelRow.Bezeichnung &= " Fehler: Product_Id " & item.product_id
                    _buchvorgang_artikelRow.Bezeichnung = Trim(_buchvorgang_artikelRow.Bezeichnung)

                    ModuleLog.Log(String.Format("Fehler in der Magento Funktion catalogProductInfo für product_id {0}", item.product_id))
                    ModuleLog.Log(ex)
                End Try

                If Not String.IsNullOrEmpty(item.product_options) Then
                    _buchvorgang_artikelRow.Bezeichnung &= " (optionen in notiz)"
                End If

                _buchvorgang_artikelRow.Stk = toDecimal(item.qty_ordered)

                _buchvorgang_artikelRow.Preis_Netto = Round(toDecimal(item.base_price), 2)
                ' Unit prices: net comes from base_price and gross from price plus tax. MWST is
                ' their difference per unit; for example, 10.00 net and 12.00 gross give 2.00.
                _buchvorgang_artikelRow.Preis_Brutto = Round(toDecimal(item.price) * (100 + toDecimal(item.tax_percent)) / 100, 2)
                mwst_in_percent = toDecimal(item.tax_percent)
                If FunctionsDB.IsNull(mwst_in_percent) Then mwst_in_percent = 0
                _buchvorgang_artikelRow.MWST = _buchvorgang_artikelRow.Preis_Brutto - _buchvorgang_artikelRow.Preis_Netto


                dsVorgang._buchvorgang_artikel.Rows.Add(_buchvorgang_artikelRow)
                pos += 1
            Next

            ' A shipping row is added only for a positive amount. Its net comes from
            ' base_shipping_amount and its gross from shipping_amount at the last item's rate; for
            ' example, 5.00 at 10% gives 5.50.
            If toDecimal(info.shipping_amount) > 0 Then
                Dim _buchvorgang_artikelRow As dsVorgang._buchvorgang_artikelRow = dsVorgang._buchvorgang_artikel.NewRow()
                _buchvorgang_artikelRow.ID = pos
                _buchvorgang_artikelRow.Nummer = buchvorgangRow.Nummer
                _buchvorgang_artikelRow.Typ = buchvorgangRow.Typ

                _buchvorgang_artikelRow.ErstelltAm = Now
                _buchvorgang_artikelRow.ArtNr = Description2ArtNr(info.shipping_method)
                _buchvorgang_artikelRow.Bezeichnung = info.shipping_description
                _buchvorgang_artikelRow.Stk = 1
                _buchvorgang_artikelRow.Preis_Netto = Round(toDecimal(info.base_shipping_amount), 2)
                _buchvorgang_artikelRow.Preis_Brutto = Round((toDecimal(info.shipping_amount) * (100 + mwst_in_percent) / 100), 2)
                _buchvorgang_artikelRow.MWST = _buchvorgang_artikelRow.Preis_Brutto - _buchvorgang_artikelRow.Preis_Netto

                dsVorgang._buchvorgang_artikel.Rows.Add(_buchvorgang_artikelRow)
                pos += 1
                buchvorgangRow.Summe += _buchvorgang_artikelRow.Preis_Netto
                buchvorgangRow.SummeBrutto += _buchvorgang_artikelRow.Preis_Netto
            End If

            ' A surcharge row is added only when the base surcharge is positive. Both its net and
            ' gross are derived from the base amount, using the last item's tax rate.
            If toDecimal(info.base_fooman_surcharge_amount) > 0 Then
                Dim _buchvorgang_artikelRow As dsVorgang._buchvorgang_artikelRow = dsVorgang._buchvorgang_artikel.NewRow()
                _buchvorgang_artikelRow.ID = pos
                _buchvorgang_artikelRow.Nummer = buchvorgangRow.Nummer
                _buchvorgang_artikelRow.Typ = buchvorgangRow.Typ


                _buchvorgang_artikelRow.ErstelltAm = Now
                _buchvorgang_artikelRow.ArtNr = Description2ArtNr(info.fooman_surcharge_description)
                _buchvorgang_artikelRow.Bezeichnung = info.fooman_surcharge_description
                _buchvorgang_artikelRow.Stk = 1
                _buchvorgang_artikelRow.Preis_Netto = Round(toDecimal(info.base_fooman_surcharge_amount), 2)
                _buchvorgang_artikelRow.Preis_Brutto = Round((toDecimal(info.base_fooman_surcharge_amount) * (100 + mwst_in_percent) / 100), 2)
                _buchvorgang_artikelRow.MWST = _buchvorgang_artikelRow.Preis_Brutto - _buchvorgang_artikelRow.Preis_Netto

                dsVorgang._buchvorgang_artikel.Rows.Add(_buchvorgang_artikelRow)
                pos += 1
                buchvorgangRow.Summe += _buchvorgang_artikelRow.Preis_Netto
                buchvorgangRow.SummeBrutto += _buchvorgang_artikelRow.Preis_Netto
            End If

            ' Writes a copy of the whole dataset, header and article rows, to the sync folder
            ' under a name built from the order id, before anything is saved to the database.
            dsVorgang.WriteXml(My.MySettings.Default.SyncFolder & "magento2intrasell_order_" & info.order_id & ".xml")

            Manager.UpdateAll(dsVorgang)
            buchvAdapter.Update(dsVorgang)
            _buchvorgang_artikelAdapter.Update(dsVorgang)

            ModuleLog.Log("done IntraSell Auftrag for magento order_id " & order.increment_id)

            Return buchvorgangRow
        Catch ex As Exception
            ModuleLog.Log("error IntraSell Auftrag for magento order_id " & order.increment_id)
            ModuleLog.Log(ex)
        End Try
        ' Reached only after a caught exception, which ImportNewOrders treats as an order that was
        ' not created.
        Return Nothing
    End Function

    Public Sub ExportOrderStatus(Optional ByVal since As Date = Nothing, Optional ByVal order_increment_id As String = Nothing)
        FormStart.setProgress(0)
        If Not IsNothing(since) Then lastOrderCreated = since
        
        magento.OpenConn("default")

        intrasell.init()

        magento.CloseConn()
        FormStart.setProgress(1)
    End Sub

    Public Sub UpdateOrderStatusInMagento(ByVal order As MagentoSyncService.salesOrderListEntity)
        ModuleLog.Log("update order status for magento order_id " & order.increment_id)
    End Sub

    Public Function ShipmentFromOrder(ByVal order_id As String) As MagentoSyncService.salesOrderShipmentEntity

        Return Nothing
    End Function

    Public Function InvoiceFromOrder(ByVal order_id As String) As MagentoSyncService.salesOrderInvoiceEntity

        Return Nothing
    End Function

    Public Sub ImportOrder(Optional ByVal order_increment_id As String = Nothing)
    End Sub

End Class
