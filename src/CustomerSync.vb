Imports IntraSell_DLL
Imports MySql.Data.MySqlClient

''' <summary>
''' Finds or creates the ERP customer (ofAdressen) of a shop order.
''' </summary>
Class CustomerSync

    ''' <summary>
    ''' Nothing here means no customer has this e-mail, and the customer is created below; any other
    ''' value is taken as the IDNR as it stands.
    ''' </summary>
    Public magento As MagentoConnInterface

    ''' <summary>
    ''' The number (IDNR) of the customer with the order's e-mail, created from the billing address
    ''' when there is none. A shipping address other than the billing address is recorded as the
    ''' customer's delivery address (Typ LI) unless one with the same street is there.
    ''' </summary>
    Public Function ImportNewMagentoCustomer(ByVal info As MagentoSyncService.salesOrderEntity) As Integer
        ' A fresh ERP connection for each call, opened here and closed in the Finally below, so it
        ' is released on every return and every exception.
        Dim intrasell As New IntraSellConn
        intrasell.init()
        intrasell.OpenConn()
        Try
            ' Customers are matched on e-mail alone, so two orders with the same address map to
            ' one customer even when the names on them differ.
            Dim cmd As New MySqlCommand("select IDNR from ofAdressen where Email = @Email")
            cmd.Parameters.AddWithValue("@Email", info.customer_email)
            Dim idnr = intrasell.vars.FirstRow(cmd)
            If idnr Is Nothing Then
                Dim billing = info.billing_address
                Dim insert As New MySqlCommand("insert into ofAdressen (Email, Firma, Vorname, Name, Adresse, PLZ, Ort, Land, Tel) values (@Email, @Firma, @Vorname, @Name, @Adresse, @PLZ, @Ort, @Land, @Tel)", intrasell.MySQLConn)
                insert.Parameters.AddWithValue("@Email", info.customer_email)
                ' AddAddress binds every placeholder except @Email and @Tel, which are bound
                ' around it; the delivery insert below has no @Tel.
                AddAddress(insert, billing)
                insert.Parameters.AddWithValue("@Tel", billing.telephone)
                insert.ExecuteNonQuery()
                ' The auto-increment key of the new row becomes the customer number that is
                ' returned.
                idnr = insert.LastInsertedId
                ModuleLog.Log("Created customer " & idnr & " for " & info.customer_email)
            End If

            Dim shipping = info.shipping_address
            ' A difference in any of street, postcode, city or last name counts as a separate
            ' delivery address; first name, company and country are not compared.
            If shipping IsNot Nothing AndAlso (shipping.street <> info.billing_address.street OrElse shipping.postcode <> info.billing_address.postcode OrElse
                                               shipping.city <> info.billing_address.city OrElse shipping.lastname <> info.billing_address.lastname) Then
                ' The existence check looks only at the street. A shipping address with the same
                ' street as a stored LI row but another postcode is therefore not added again.
                Dim known As New MySqlCommand("select id from `ofAdressen-weitere` where IDNR = @IDNR and Typ = 'LI' and Adresse = @Adresse")
                known.Parameters.AddWithValue("@IDNR", idnr)
                known.Parameters.AddWithValue("@Adresse", shipping.street)
                If intrasell.vars.FirstRow(known) Is Nothing Then
                    Dim insert As New MySqlCommand("insert into `ofAdressen-weitere` (IDNR, Typ, Firma, Vorname, Name, Adresse, PLZ, Ort, Land) values (@IDNR, 'LI', @Firma, @Vorname, @Name, @Adresse, @PLZ, @Ort, @Land)", intrasell.MySQLConn)
                    insert.Parameters.AddWithValue("@IDNR", idnr)
                    AddAddress(insert, shipping)
                    insert.ExecuteNonQuery()
                End If
            End If
            ' CInt converts whichever value the lookup or the insert produced; an insert id above
            ' Integer.MaxValue throws OverflowException.
            Return CInt(idnr)
        Finally
            intrasell.CloseConn()
        End Try
    End Function

    ''' <summary>
    ''' Binds the seven address placeholders that both inserts share, so each command must contain
    ''' every one of these names.
    ''' </summary>
    Private Sub AddAddress(ByVal cmd As MySqlCommand, ByVal address As MagentoSyncService.salesOrderAddressEntity)
        cmd.Parameters.AddWithValue("@Firma", address.company)
        cmd.Parameters.AddWithValue("@Vorname", address.firstname)
        cmd.Parameters.AddWithValue("@Name", address.lastname)
        cmd.Parameters.AddWithValue("@Adresse", address.street)
        cmd.Parameters.AddWithValue("@PLZ", address.postcode)
        cmd.Parameters.AddWithValue("@Ort", address.city)
        cmd.Parameters.AddWithValue("@Land", address.country_id)
    End Sub

End Class
