' Loads the line items of an existing source document, picked by its FID value, into this invoice
' form's DG grid. Each loader builds a MySQL query and fills a DataTable through a parameterised
' adapter. It closes the connection, then inserts one grid row per result row, copying values by
' column position rather than by name. The queries are shaped so that positions 9 to 24 feed the
' same grid columns in all three loaders. After each row is copied, the loader derives column 35
' and passes the row index to per-row calculation routines; any exception is shown in a message
' box.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

#Region "Mbushe_DG"
    ''' <summary>
    ''' Copies the items of the dispatch note whose Mat_Isprat_Out_FID equals fidja into DG, ordered
    ''' by article code. Package and price fields come from the joined art row. Rows are inserted
    ''' from grid index 0, so rows already in DG are pushed below them rather than replaced.
    ''' </summary>
    Public Sub Update_Mbushe_DG_PrejIspratnice(ByVal fidja As String)
        Dim SqlUpit As String
        ' When chkbox_clen32 is ticked, positions 15, 19 and 21 select the without-VAT column a
        ' second time, so the net value lands in both the net and the gross grid columns. Every
        ' position keeps the same meaning as in the other branch.
        If chkbox_clen32.Checked Then
            ' The position order of this select list is what the copy loop relies on: 9 to 24 are
            ' item fields, 26 to 31 are description, package and batch fields, and 32 to 36 are
            ' art prices. Inserting or moving an item shifts every later index.
            SqlUpit = "SELECT Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, " & _
            " Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, Mat_Isprat_Out_FID, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_PaketKol, Art_Paket_Sasia, Mat_Isprat_Out_Opis_Faktura, " & _
            "Mat_Isprat_Out_Col_Serija, " & _
            "Mat_Isprat_Out_Col_Rok, " & _
             "Art_Cmimi_Pakic_DDV, Art_Cmimi_Pakic, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Cmim_Shites_Gar" & _
                " FROM mat_stavki_isprat_out ,  art WHERE  Art_NrIntern = Mat_Isprat_Out_Sifra AND Mat_Isprat_Out_FID = @fidja ORDER BY Mat_Isprat_Out_Sifra Asc;"
        Else
            SqlUpit = "SELECT Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, " & _
             " Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, Mat_Isprat_Out_FID, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_PaketKol, Art_Paket_Sasia, Mat_Isprat_Out_Opis_Faktura, " & _
            "Mat_Isprat_Out_Col_Serija, " & _
            "Mat_Isprat_Out_Col_Rok, " & _
             "Art_Cmimi_Pakic_DDV, Art_Cmimi_Pakic, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Cmim_Shites_Gar" & _
            " FROM mat_stavki_isprat_out ,  art WHERE  Art_NrIntern = Mat_Isprat_Out_Sifra AND Mat_Isprat_Out_FID = @fidja ORDER BY Mat_Isprat_Out_Sifra Asc;"
        End If
        ' Any exception from opening the connection through filling the grid reaches the outer
        ' Catch. A row that throws mid-loop therefore leaves the rows already inserted in DG.
        Try
            Dim MyDA As MySqlDataAdapter
            Dim DBConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim DT As DataTable = New DataTable
            Dim CMD As MySqlCommand
            DBConn.Open()
            DT.Clear()
            CMD = New MySqlCommand
            MyDA = New MySqlDataAdapter(SqlUpit, DBConn)
            ' fidja is bound as a parameter instead of being concatenated into the SQL text.
            MyDA.SelectCommand.Parameters.AddWithValue("@fidja", fidja)
            ' The adapter fills through a connection that is already open, and Fill leaves it open
            ' in that case, so the Finally is what closes it even when the query fails.
            Try
            MyDA.Fill(DT)
            Finally
            DBConn.Close()
            End Try
            ' An empty result leaves DG and txt_fakturaOpis untouched.
            If DT.Rows.Count > 0 Then
                For i As Integer = 0 To DT.Rows.Count - 1
                    ' Insert(i) puts result row i at grid index i, so the loaded items keep the
                    ' query order at the top of the grid.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = DT.Rows(i).Item(9)        '  Rbr
                    DG.Item(1, i).Value = DT.Rows(i).Item(10)       '  Mat_Isprat_Out_Sifra 
                    DG.Item(2, i).Value = DT.Rows(i).Item(11)       '   Mat_Isprat_Out_Naziv
                    DG.Item(3, i).Value = DT.Rows(i).Item(12)       '  Mat_Isprat_Out_EdMera
                    DG.Item(4, i).Value = DT.Rows(i).Item(13)       '  Mat_Isprat_Out_Kolicina
                    DG.Item(5, i).Value = DT.Rows(i).Item(14)       '  Mat_Isprat_Out_CenaBezDDV
                    DG.Item(6, i).Value = DT.Rows(i).Item(15)       '  Mat_Isprat_Out_CenaSoDDV
                    DG.Item(7, i).Value = DT.Rows(i).Item(16)       '  Mat_Isprat_Out_RabatPos
                    DG.Item(8, i).Value = DT.Rows(i).Item(17)       '  Mat_Isprat_Out_RabatDen
                    DG.Item(9, i).Value = DT.Rows(i).Item(18)       '  Mat_Isprat_Out_ProdCenaBezDDV
                    DG.Item(10, i).Value = DT.Rows(i).Item(19)      '  Mat_Isprat_Out_ProdCenaSoDDV
                    DG.Item(11, i).Value = DT.Rows(i).Item(20)      '  Mat_Isprat_Out_ProdIznosBezDDV
                    DG.Item(12, i).Value = DT.Rows(i).Item(21)      '  mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV
                    DG.Item(13, i).Value = DT.Rows(i).Item(22)      '  Mat_Isprat_Out_PresmDDV
                    ' Usluga is stored as a number: 0 unchecks the boolean column 14, and any
                    ' other value, for example 1, checks it.
                    If DT.Rows(i).Item(23) = 0 Then '  mat_stavki_isprat_out.Mat_Isprat_Out_Usluga
                        DG.Item(14, i).Value = False
                    Else
                        DG.Item(14, i).Value = True
                    End If
                    DG.Item(15, i).Value = DT.Rows(i).Item(24)      '  Mat_Isprat_Out_DDVStapka
                    ' Grid columns 16, 19 to 21, 27, 28 and 31 to 34 are not assigned by this
                    ' copy, so they keep whatever the inserted row already holds.
                    DG.Item(17, i).Value = DT.Rows(i).Item(34)      '  Art_Cmimi_Furnizues
                    DG.Item(18, i).Value = DT.Rows(i).Item(35)      '  Art_Cmimi_Furnizues_DDV
                    DG.Item(22, i).Value = DT.Rows(i).Item(26)      '  Mat_Isprat_Out_Opis_Art_Opis
                    DG.Item(23, i).Value = DT.Rows(i).Item(27)      '  Mat_Isprat_Out_PaketKol
                    DG.Item(24, i).Value = DT.Rows(i).Item(28)      '  Art_Paket_Sasia
                    ' The invoice description box is overwritten on every row, so after the loop
                    ' it shows the last row's Opis_Faktura. ToString turns a database null into an
                    ' empty string.
                    Me.txt_fakturaOpis.Text = DT.Rows(i).Item(29).ToString()      '  Mat_Isprat_Out_Opis_Faktura
                    DG.Item(25, i).Value = DT.Rows(i).Item(32)      '  Art_Cmimi_Pakic_DDV
                    DG.Item(26, i).Value = DT.Rows(i).Item(33)      '  Art_Cmimi_Pakic
                    DG.Item(29, i).Value = DT.Rows(i).Item(30)      '  Mat_Isprat_Out_Col_Serija
                    DG.Item(30, i).Value = DT.Rows(i).Item(31)      '  Mat_Isprat_Out_Col_Rok
                    ' Column 35 is column 20 divided by the package quantity in column 24, passed
                    ' to NUmDec2 with 2. A zero or non-numeric package quantity gives 0 instead of
                    ' dividing. For example, 12 in column 20 and 5 in column 24 give 12 / 5 = 2.4.
                    ' Column 20 is not filled by this loop, so the quotient uses that cell as it
                    ' stands.
                    If IsNumeric(DG.Item(24, i).Value) Then
                        If DG.Item(24, i).Value = 0 Then
                            DG.Item(35, i).Value = 0
                        Else
                            DG.Item(35, i).Value = NUmDec2(NotNull(DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0), 2)
                        End If
                    Else
                        DG.Item(35, i).Value = 0
                    End If
                    DG.Item(36, i).Value = DT.Rows(i).Item(36)      '  Art_Cmim_Shites_Gar
                    ' Both routines receive only the row index and are called after every cell
                    ' above has been assigned, so anything they read from row i is already loaded.
                    Matematika_DDVMK_4(i)
                    _Kalkulo_Deviza(i)
                Next
            End If
        Catch ex As Exception
            ' The full exception text, including the stack trace, is shown and not rethrown, so
            ' the caller cannot tell that loading stopped.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Fills DG from the incoming stock items in mat_stavki_in whose Mat_ST_IN_FID equals fidja, in
    ''' Rbr order. Fields that incoming items lack are selected as literals: 0 for rok, clen32, both
    ''' discounts and usluga, and empty strings for the descriptions, batch and expiry. The name is
    ''' built from Art_Emri and Art_Model. The result therefore has the same 37 positions as the
    ''' dispatch-note query.
    ''' </summary>
    Public Sub Update_Mbushe_DG_PrejPLT(ByVal fidja As String)
        Dim SqlUpit As String
        ' With chkbox_clen32 ticked, the gross slots reuse net prices and the tax at position 22
        ' is net amount minus net amount, which is 0. Otherwise the tax is gross amount minus net
        ' amount: a net price of 10.00, gross 11.80 and quantity 3 give 35.40 - 30.00 = 5.40. The
        ' ticked branch also repeats Art_Cmimi_Pakic and Art_Cmimi_Furnizues in the slots of their
        ' VAT-inclusive counterparts.
        If chkbox_clen32.Checked = True Then
            ' IFNULL stops a null Art_Model from turning the whole CONCAT result into NULL,
            ' because MySQL's CONCAT returns NULL if any argument is NULL.
            SqlUpit = "SELECT mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Dobavuvac, mat_stavki_in.Mat_ST_IN_TipDok,mat_stavki_in.Mat_ST_IN_Datum,0 AS rok,'' AS datumdo,mat_stavki_in.Mat_ST_IN_BrDok,mat_stavki_in.Mat_ST_IN_BrFaktura,0 AS clen32,mat_stavki_in.Mat_ST_IN_Rbr,mat_stavki_in.Mat_ST_IN_Sifra,CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')),art.Art_Njesia, mat_stavki_in.Mat_ST_IN_Kol,mat_stavki_in.Mat_ST_IN_PCenaBezDDV,Mat_ST_IN_PCenaBezDDV,0 AS rabposto,0 AS rabden,mat_stavki_in.Mat_ST_IN_PCenaBezDDV,Mat_ST_IN_PCenaBezDDV,mat_stavki_in.Mat_ST_IN_PCenaBezDDV * Mat_ST_IN_Kol,Mat_ST_IN_PCenaBezDDV * Mat_ST_IN_Kol,(Mat_ST_IN_PCenaBezDDV * Mat_ST_IN_Kol) - (Mat_ST_IN_PCenaBezDDV * Mat_ST_IN_Kol),0 AS usluga,  mat_stavki_in.Mat_ST_IN_DDVStapka,mat_stavki_in.Mat_ST_IN_FID,'' as artopis,0 as paketkoll,Art_Paket_Sasia,'' as fakopis,'' as serija,'' as rok,Art_Cmimi_Pakic,	Art_Cmimi_Pakic,	Art_Cmimi_Furnizues,	Art_Cmimi_Furnizues, Art_Cmim_Shites_Gar " & _
                    " FROM mat_stavki_in , art WHERE mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern AND mat_stavki_in.Mat_ST_IN_FID = @fidja ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC;"
        Else
            SqlUpit = "SELECT mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Dobavuvac, mat_stavki_in.Mat_ST_IN_TipDok,mat_stavki_in.Mat_ST_IN_Datum,0 AS rok,'' AS datumdo,mat_stavki_in.Mat_ST_IN_BrDok,mat_stavki_in.Mat_ST_IN_BrFaktura,0 AS clen32,mat_stavki_in.Mat_ST_IN_Rbr,mat_stavki_in.Mat_ST_IN_Sifra,CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')),art.Art_Njesia, mat_stavki_in.Mat_ST_IN_Kol,mat_stavki_in.Mat_ST_IN_PCenaBezDDV,mat_stavki_in.Mat_ST_IN_PCenaSoDDV,0 AS rabposto,0 AS rabden,mat_stavki_in.Mat_ST_IN_PCenaBezDDV,mat_stavki_in.Mat_ST_IN_PCenaSoDDV,mat_stavki_in.Mat_ST_IN_PCenaBezDDV * Mat_ST_IN_Kol,mat_stavki_in.Mat_ST_IN_PCenaSoDDV * Mat_ST_IN_Kol,(mat_stavki_in.Mat_ST_IN_PCenaSoDDV * Mat_ST_IN_Kol) - (mat_stavki_in.Mat_ST_IN_PCenaBezDDV * Mat_ST_IN_Kol),0 AS usluga,  mat_stavki_in.Mat_ST_IN_DDVStapka,mat_stavki_in.Mat_ST_IN_FID,'' as artopis,0 as paketkoll,Art_Paket_Sasia,'' as fakopis,'' as serija,'' as rok,Art_Cmimi_Pakic_DDV,	Art_Cmimi_Pakic,	Art_Cmimi_Furnizues,	Art_Cmimi_Furnizues_DDV, Art_Cmim_Shites_Gar " & _
                    " FROM mat_stavki_in , art WHERE mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern AND mat_stavki_in.Mat_ST_IN_FID = @fidja ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC;"
        End If
        Try
            Dim MyDA As MySqlDataAdapter
            Dim DBConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim DT As DataTable = New DataTable
            Dim CMD As MySqlCommand
            DBConn.Open()
            DT.Clear()
            CMD = New MySqlCommand
            MyDA = New MySqlDataAdapter(SqlUpit, DBConn)
            MyDA.SelectCommand.Parameters.AddWithValue("@fidja", fidja)
            Try
            MyDA.Fill(DT)
            Finally
            DBConn.Close()
            End Try
            ' As in the dispatch-note loader, an empty result leaves the grid unchanged and each
            ' result row is inserted at its own index from the top.
            If DT.Rows.Count > 0 Then
                For i As Integer = 0 To DT.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = DT.Rows(i).Item(9)        '  Rbr
                    DG.Item(1, i).Value = DT.Rows(i).Item(10)       '  mat_stavki_in.Mat_ST_IN_Sifra
                    DG.Item(2, i).Value = DT.Rows(i).Item(11)       '   art.Art_Emri
                    DG.Item(3, i).Value = DT.Rows(i).Item(12)       '  art.Art_Njesia
                    DG.Item(4, i).Value = DT.Rows(i).Item(13)       '  mat_stavki_in.Mat_ST_IN_Kol
                    DG.Item(5, i).Value = DT.Rows(i).Item(14)       '  mat_stavki_in.Mat_ST_IN_PCenaBezDDV
                    DG.Item(6, i).Value = DT.Rows(i).Item(15)       '  mat_stavki_in.Mat_ST_IN_PCenaSoDDV
                    DG.Item(7, i).Value = DT.Rows(i).Item(16)       '  rabposto
                    DG.Item(8, i).Value = DT.Rows(i).Item(17)       '  rabden
                    DG.Item(9, i).Value = DT.Rows(i).Item(18)       '  mat_stavki_in.Mat_ST_IN_PCenaBezDDV
                    DG.Item(10, i).Value = DT.Rows(i).Item(19)      '  mat_stavki_in.Mat_ST_IN_PCenaSoDDV
                    DG.Item(11, i).Value = DT.Rows(i).Item(20)      '  Mat_ST_IN_PCenaBezDDV * Mat_ST_IN_Kol
                    DG.Item(12, i).Value = DT.Rows(i).Item(21)      '  Mat_ST_IN_PCenaSoDDV * Mat_ST_IN_Kol
                    DG.Item(13, i).Value = DT.Rows(i).Item(22)      '  DDV
                    ' usluga is selected as the literal 0 in both branches, so column 14 is
                    ' unchecked for every row loaded here.
                    If DT.Rows(i).Item(23) = 0 Then '  usluga
                        DG.Item(14, i).Value = False
                    Else
                        DG.Item(14, i).Value = True
                    End If
                    DG.Item(15, i).Value = DT.Rows(i).Item(24)      '  mat_stavki_in.Mat_ST_IN_DDVStapka
                    DG.Item(17, i).Value = DT.Rows(i).Item(34)      '  Art_Cmimi_Furnizues
                    DG.Item(18, i).Value = DT.Rows(i).Item(35)      '  Art_Cmimi_Furnizues_DDV
                    DG.Item(22, i).Value = DT.Rows(i).Item(26)      '  artopis
                    DG.Item(23, i).Value = DT.Rows(i).Item(27)      '  paketkoll
                    DG.Item(24, i).Value = DT.Rows(i).Item(28)      '  Art_Paket_Sasia
                    ' Position 29 is the fakopis literal from the query, so the box takes that
                    ' literal rather than any stored invoice description.
                    Me.txt_fakturaOpis.Text = DT.Rows(i).Item(29)      '  fakopis
                    DG.Item(25, i).Value = DT.Rows(i).Item(32)      '  Art_Cmimi_Pakic_DDV
                    DG.Item(26, i).Value = DT.Rows(i).Item(33)      '  Art_Cmimi_Pakic
                    DG.Item(29, i).Value = DT.Rows(i).Item(30)      '  serija
                    DG.Item(30, i).Value = DT.Rows(i).Item(31)      '  rok
                    ' This is the same column-35 derivation as for dispatch notes. Here column 24
                    ' holds Art_Paket_Sasia from art, the only package field in this query that is
                    ' not a literal.
                    If IsNumeric(DG.Item(24, i).Value) Then
                        If DG.Item(24, i).Value = 0 Then
                            DG.Item(35, i).Value = 0
                        Else
                            DG.Item(35, i).Value = NUmDec2(NotNull(DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0), 2)
                        End If
                    Else
                        DG.Item(35, i).Value = 0
                    End If
                    DG.Item(36, i).Value = DT.Rows(i).Item(36)      '  Art_Cmim_Shites_Gar
                    ' Runs only after the row's cells are set, in the same order as the
                    ' dispatch-note loader.
                    Matematika_DDVMK_4(i)
                    _Kalkulo_Deviza(i)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Loads pro-forma items stored in mat_stavki_isprat_out under Mat_Isprat_Out_FID = fidja, in
    ''' Rbr order, using a shorter 29-column select. mat_Isprat_Out_ID fills positions 4 and 8, and
    ''' Mat_Isprat_Out_Datum fills 3 and 5, so the item fields still start at position 9. The art
    ''' prices follow at 26 to 28 instead of 34 to 36.
    ''' </summary>
    Public Sub Update_Mbushe_DG_PrejProfakture(ByVal fidja As String)
        ' This query has no chkbox_clen32 variant, so the VAT-inclusive grid columns always
        ' receive the stored gross values.
        Dim SqlUpit As String = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto,	mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac, 	mat_stavki_isprat_out.Mat_Isprat_Out_TipDok, 	mat_stavki_isprat_out.Mat_Isprat_Out_Datum, 	mat_stavki_isprat_out.mat_Isprat_Out_ID, 	mat_stavki_isprat_out.Mat_Isprat_Out_Datum, 	mat_stavki_isprat_out.Mat_Isprat_Out_BrDok, 	mat_stavki_isprat_out.Mat_Isprat_Out_IspBr,  mat_stavki_isprat_out.mat_Isprat_Out_ID, 	mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, 	mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, 	mat_stavki_isprat_out.Mat_Isprat_Out_Naziv, 	mat_stavki_isprat_out.Mat_Isprat_Out_EdMera, 	mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina, 	mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV, 	mat_stavki_isprat_out.Mat_Isprat_Out_CenaSoDDV,  mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos, 	mat_stavki_isprat_out.Mat_Isprat_Out_RabatDen, 	mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaBezDDV, 	mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, 	mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV, 	mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, 	mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV, 	mat_stavki_isprat_out.Mat_Isprat_Out_Usluga,  mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka, mat_stavki_isprat_out.Mat_Isprat_Out_FID, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, Art_Cmim_Shites_Gar   FROM mat_stavki_isprat_out, art  WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = @fidja  and mat_stavki_isprat_out.Mat_Isprat_Out_Sifra = art.Art_NrIntern ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC"
        Try
            Dim MyDA As MySqlDataAdapter
            Dim DBConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim DT As DataTable = New DataTable
            Dim CMD As MySqlCommand
            DBConn.Open()
            DT.Clear()
            CMD = New MySqlCommand
            MyDA = New MySqlDataAdapter(SqlUpit, DBConn)
            MyDA.SelectCommand.Parameters.AddWithValue("@fidja", fidja)
            Try
            MyDA.Fill(DT)
            Finally
            DBConn.Close()
            End Try
            If DT.Rows.Count > 0 Then
                For i As Integer = 0 To DT.Rows.Count - 1
                    ' Only columns 0 to 15, 17, 18, 35 and 36 are assigned. The description,
                    ' package, batch and Pakic columns keep what the inserted row holds, and
                    ' txt_fakturaOpis is not changed.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = DT.Rows(i).Item(9)        '  Rbr
                    DG.Item(1, i).Value = DT.Rows(i).Item(10)       '  Mat_Isprat_Out_Sifra 
                    DG.Item(2, i).Value = DT.Rows(i).Item(11)       '   Mat_Isprat_Out_Naziv
                    DG.Item(3, i).Value = DT.Rows(i).Item(12)       '  Mat_Isprat_Out_EdMera
                    DG.Item(4, i).Value = DT.Rows(i).Item(13)       '  Mat_Isprat_Out_Kolicina
                    DG.Item(5, i).Value = DT.Rows(i).Item(14)       '  Mat_Isprat_Out_CenaBezDDV
                    DG.Item(6, i).Value = DT.Rows(i).Item(15)       '  Mat_Isprat_Out_CenaSoDDV
                    DG.Item(7, i).Value = DT.Rows(i).Item(16)       '  Mat_Isprat_Out_RabatPos
                    DG.Item(8, i).Value = DT.Rows(i).Item(17)       '  Mat_Isprat_Out_RabatDen
                    DG.Item(9, i).Value = DT.Rows(i).Item(18)       '  Mat_Isprat_Out_ProdCenaBezDDV
                    DG.Item(10, i).Value = DT.Rows(i).Item(19)      '  Mat_Isprat_Out_ProdCenaSoDDV
                    DG.Item(11, i).Value = DT.Rows(i).Item(20)      '  Mat_Isprat_Out_ProdIznosBezDDV
                    DG.Item(12, i).Value = DT.Rows(i).Item(21)      '  mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV
                    DG.Item(13, i).Value = DT.Rows(i).Item(22)      '  Mat_Isprat_Out_PresmDDV
                    If DT.Rows(i).Item(23) = 0 Then '  mat_stavki_isprat_out.Mat_Isprat_Out_Usluga
                        DG.Item(14, i).Value = False
                    Else
                        DG.Item(14, i).Value = True
                    End If
                    DG.Item(15, i).Value = DT.Rows(i).Item(24)      '  Mat_Isprat_Out_DDVStapka
                    DG.Item(17, i).Value = DT.Rows(i).Item(26)      '  Art_Cmimi_Furnizues
                    DG.Item(18, i).Value = DT.Rows(i).Item(27)      '  Art_Cmimi_Furnizues_DDV
                    ' Neither column 20 nor column 24 is assigned in this loop, so column 35
                    ' depends on what the new row already contains. A non-numeric or zero package
                    ' quantity yields 0.
                    If IsNumeric(DG.Item(24, i).Value) Then
                        If DG.Item(24, i).Value = 0 Then
                            DG.Item(35, i).Value = 0
                        Else
                            DG.Item(35, i).Value = NUmDec2(NotNull(DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0), 2)
                        End If
                    Else
                        DG.Item(35, i).Value = 0
                    End If
                    DG.Item(36, i).Value = DT.Rows(i).Item(28)      '  Art_Cmim_Shites_Gar
                    ' Unlike the other two loaders, this one does not call Matematika_DDVMK_4;
                    ' only _Kalkulo_Deviza runs for each row index.
                    _Kalkulo_Deviza(i)
                Next
            End If
        Catch ex As Exception
            ' A failure here is reported the same way, and rows inserted before it remain in the
            ' grid.
            MsgBox(ex.ToString)
        End Try
    End Sub
#End Region

End Class
