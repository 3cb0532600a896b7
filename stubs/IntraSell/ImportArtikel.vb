' Stand-in for the ERP library's article import (IntraSell_Net_Base.ImportArtikel).
Imports IntraSell_DLL
Imports MySql.Data.MySqlClient

Namespace IntraSell_Net_Base

    Public Module ImportArtikel

        ''' <summary>
        ''' The ArtNr of the article that source and external id name in grArtikel; a new article
        ''' with name, prices and tax when there is none.
        ''' </summary>
        Public Function ImportArtikel(ByVal source As String, ByVal externalId As String, ByVal name As String,
                                      Optional ByVal description As String = "", Optional ByVal priceNet As Decimal = 0,
                                      Optional ByVal priceGross As Decimal = 0, Optional ByVal taxPercent As Decimal = 0,
                                      Optional ByVal ean As String = "", Optional ByVal supplier As String = "",
                                      Optional ByVal weight As Decimal = 0, Optional ByVal active As Boolean = True,
                                      Optional ByVal category As String = "") As Integer
            Dim conn As New IntraSellConn
            conn.init()
            conn.OpenConn()
            Try
                Dim cmd As New MySqlCommand("select ArtNr from grArtikel where Quelle = @Quelle and QuelleID = @QuelleID")
                cmd.Parameters.AddWithValue("@Quelle", source)
                cmd.Parameters.AddWithValue("@QuelleID", externalId)
                Dim artNr = conn.vars.FirstRow(cmd)
                If artNr IsNot Nothing Then Return CInt(artNr)

                Dim insert As New MySqlCommand("insert into grArtikel (Bezeichnung, Quelle, QuelleID, PreisNetto, PreisBrutto, MWST) values (@Bezeichnung, @Quelle, @QuelleID, @PreisNetto, @PreisBrutto, @MWST)", conn.MySQLConn)
                insert.Parameters.AddWithValue("@Bezeichnung", name)
                insert.Parameters.AddWithValue("@Quelle", source)
                insert.Parameters.AddWithValue("@QuelleID", externalId)
                insert.Parameters.AddWithValue("@PreisNetto", priceNet)
                insert.Parameters.AddWithValue("@PreisBrutto", priceGross)
                insert.Parameters.AddWithValue("@MWST", taxPercent)
                insert.ExecuteNonQuery()
                Return CInt(insert.LastInsertedId)
            Finally
                conn.CloseConn()
            End Try
        End Function

        ''' <summary>
        ''' The ArtNr of the article whose Bezeichnung is the text, 0 when there is none.
        ''' </summary>
        Public Function Description2ArtNr(ByVal text As String) As Integer
            Dim conn As New IntraSellConn
            conn.init()
            conn.OpenConn()
            Try
                Dim cmd As New MySqlCommand("select ArtNr from grArtikel where Bezeichnung = @Bezeichnung")
                cmd.Parameters.AddWithValue("@Bezeichnung", text)
                Dim artNr = conn.vars.FirstRow(cmd)
                If artNr Is Nothing Then Return 0
                Return CInt(artNr)
            Finally
                conn.CloseConn()
            End Try
        End Function

    End Module

End Namespace
