' Searches, edits, deletes and prints entries of the article catalog held in MySQL. Editing one of
' the first four cells of DG reloads the article list, joined with its tax row and group row and
' narrowed by the group, producer and checkbox choices. The typed text then filters that list in
' memory through the shared view objDV. Insert, edit and delete run through dialog forms and usage
' checks chosen by the program-type setting, which also decides which grid (DG, DG2 or DG3)
' supplies the selected article and which loader refreshes it. Printing copies each numeric-ID row
' shown in DG into art_kat_printi, one insert per row, and then opens the print form.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports Jalvelix.MySet
Imports IniFileCs
Partial Public Class Mat_Kat_art
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses a search by the column of the cell just edited and uses the typed text as the search
    ''' term. Each branch reloads DG from the database with the current price type, group and
    ''' producer choices, so the grid is rebound and its rows are replaced by the new result.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Select Case DG.CurrentCell.ColumnIndex
            Case 0
                ' In column 0, a value that IsNumeric accepts, such as "123", is sent to the
                ' barcode search. Any other text, such as "cola", is searched as a name, the same
                ' as an edit in column 2.
                If IsNumeric(DG.Item(0, DG.CurrentRow.Index).Value) Then
                    'prerendavi kolona
                    mbush_Fillim_Barcod(DG.Item(0, DG.CurrentRow.Index).Value, cmb_cena.Value, cmb_Grupa.Value, cmb_Proiz.Value)

                Else
                    mbush_Fillim_Emri(NotNull(DG(0, DG.CurrentRow.Index).Value, ""), cmb_cena.Value, cmb_Grupa.Value, cmb_Proiz.Value)

                End If
            Case 1
                'nrintern
                mbush_Fillim_Nrintern(NotNull(DG(1, DG.CurrentRow.Index).Value, ""), cmb_cena.Value, cmb_Grupa.Value, cmb_Proiz.Value)
            Case 2
                'emri
                mbush_Fillim_Emri(NotNull(DG(2, DG.CurrentRow.Index).Value, ""), cmb_cena.Value, cmb_Grupa.Value, cmb_Proiz.Value)
            Case 3
                'Model
                mbush_Fillim_Model(NotNull(DG(3, DG.CurrentRow.Index).Value, ""), cmb_cena.Value, cmb_Grupa.Value, cmb_Proiz.Value)
        End Select
    End Sub

    ''' <summary>
    ''' Loads every article that passes the server-side conditions, then narrows the list in memory
    ''' to rows whose Art_NrIntern contains the given text. The parameter named barcod holds that
    ''' text. llojcmimi chooses which pair of price columns is read.
    ''' </summary>
    Sub mbush_Fillim_Nrintern(ByVal barcod As String, ByVal llojcmimi As Integer, ByVal Grupa As String, ByVal Proizvod As String)
        Try


            Dim kushtProdhim As String
            Dim kushtSherbim As String

            kushtSherbim = ""
            kushtProdhim = ""

            ' The two checkboxes add their conditions independently. When both are checked, an
            ' article must have both Art_Prodhim = 1 and Art_Sherbim = 1.
            If chk_proizvod.Checked = True Then
                kushtProdhim = " and Art_Prodhim = 1 "
            Else
                kushtProdhim = ""
            End If

            If chk_Usluga.Checked = True Then
                kushtSherbim = " AND Art_Sherbim = 1 "
            Else
                kushtSherbim = ""
            End If


            Dim kushtGrupa As String

            kushtGrupa = ""
            ' In VB a Nothing string compares equal to "", so either test alone covers both cases.
            ' An empty group adds no condition, and the @Grupa parameter is then not added either.
            If Grupa = "" Or Grupa = Nothing Then
                kushtGrupa = ""
            Else
                ' The group id is sent as a parameter. It is added below only when this condition
                ' is present, so the SQL text and the parameter list stay in agreement.
                kushtGrupa = " and Art_Grup_ID = @Grupa"
            End If

            Dim kushtProizvod As String

            kushtProizvod = ""
            If Proizvod = Nothing Or Proizvod = "" Then
                kushtProizvod = ""
            Else
                kushtProizvod = " AND Art_Proiz_ID = @Proizvod"
            End If


            ' The chosen pair fills result positions 7 and 8, right after Art_Njesia. For example,
            ' llojcmimi = 1 reads Art_Cmimi_Shumic and Art_Cmimi_Shumic_DDV, and 3 reads
            ' Art_Cmimi_Plan_Furn (null as 0) plus a constant 0. A value outside 0 to 5 adds no
            ' columns, so Art_MK, Art_Sherbim and Art_Rest_Poz move up to positions 7 to 9.
            Dim kushtpakic As String
            kushtpakic = ""
            If llojcmimi = 0 Then
                'KUSHTI ME PAKICEN (me TVSH) 
                kushtpakic = " Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, "

            ElseIf llojcmimi = 1 Then
                'KUSHTI ME shumicen
                kushtpakic = "art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV,"
            ElseIf llojcmimi = 2 Then
                'KUSHTI ME nabavna cena
                kushtpakic = " art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, "
            ElseIf llojcmimi = 3 Then
                'KUSHTI ME PLAN ZBRAN CEN
                kushtpakic = " IFNULL(art.Art_Cmimi_Plan_Furn, 0), 0 , "
            ElseIf llojcmimi = 4 Then
                'KUSHTI ME Nabavna Cena So TVSH (AP)
                kushtpakic = " art.Art_Cmimi_Furnizues_DDV, Art_Cmimi_Pakic_DDV, "
            ElseIf llojcmimi = 5 Then
                'KUSHTI ME Pakicna Cena Pa TVSH (AP)
                kushtpakic = " Art_Cmimi_Pakic_DDV, Art_Cmim_Shites_Gar, "
            End If

            ' Each search opens its own connection. The Finally around Fill closes it even when
            ' the query fails, before the outer Catch reports the error.
            Dim konÖtring = New MySqlConnection(My.Settings.DBConnStr)
            Dim MyDs = New DataSet()
            konÖtring.Open()
            Dim ObjCmd = New MySqlCommand
            Dim MyData As MySqlDataAdapter

            Dim sql As String
            ' The three tables are joined in the WHERE clause, so an article with no matching tax
            ' row or group row is left out. Rows come sorted by Art_Rest_Poz, then Art_NrIntern.
            ' The model column here has no alias, so it cannot be addressed as Art_Model in a
            ' RowFilter.
            sql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, IFNULL(Art_Model,''),  llojtatimesh.Tatim_Perqin, artgrup.ArtGrup_Emri, art.Art_Njesia, " & kushtpakic & " art.Art_MK, art.Art_Sherbim, Art_Rest_Poz FROM art , llojtatimesh ,  artgrup WHERE   art.Art_Tatim_ID = llojtatimesh.Tatim_ID AND art.Art_Grup_ID = artgrup.ArtGrup_ID " & kushtGrupa & "  " & kushtProizvod & "  " & kushtProdhim & "  " & kushtSherbim & " ORDER BY art.Art_Rest_Poz ASC, art.Art_NrIntern ASC"
            MyDs.Clear()
            MyData = New MySqlDataAdapter(sql, konÖtring)
            If kushtGrupa <> "" Then MyData.SelectCommand.Parameters.AddWithValue("@Grupa", Grupa)
            If kushtProizvod <> "" Then MyData.SelectCommand.Parameters.AddWithValue("@Proizvod", Proizvod)
            Try
            MyData.Fill(MyDs, "Art")
            Finally
            konÖtring.Close()
            End Try

            ' objDV is not local to this method, and each of the three loaders here reassigns it.
            ' Whichever search ran last therefore decides the grid's data and its row filter.
            objDV = MyDs.Tables(0).DefaultView

            ' The grid is bound before the RowFilter is set. Setting the filter on the bound view
            ' then updates DG directly to the filtered subset.
            DG.DataSource = objDV
            rregulloshikim()


            ' CONVERT turns the value into text so LIKE works whatever type the column has. Single
            ' quotes are doubled for DataView expression syntax, so 12'A becomes '*12''A*'. An
            ' empty search string gives Like '**', which keeps every loaded row.
            objDV.RowFilter = "CONVERT(Art_NrIntern,System.String) Like '*" & Replace(barcod, "'", "''") & "*'"


        Catch ex As Exception
            ' Any failure while building, loading or filtering is shown as the full exception
            ' text. If it happens before the rebinding, the grid keeps what it showed before.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the list the same way as mbush_Fillim_Nrintern, but the in-memory filter matches the
    ''' text anywhere in Art_Emri. DG_CellEndEdit calls it both for column 2 and for non-numeric
    ''' text typed in column 0.
    ''' </summary>
    Sub mbush_Fillim_Emri(ByVal barcod As String, ByVal llojcmimi As Integer, ByVal Grupa As String, ByVal Proizvod As String)
        Try


            Dim kushtProdhim As String
            Dim kushtSherbim As String

            kushtSherbim = ""
            kushtProdhim = ""

            If chk_proizvod.Checked = True Then
                kushtProdhim = " and Art_Prodhim = 1 "
            Else
                kushtProdhim = ""
            End If

            If chk_Usluga.Checked = True Then
                kushtSherbim = " AND Art_Sherbim = 1 "
            Else
                kushtSherbim = ""
            End If


            Dim kushtGrupa As String

            kushtGrupa = ""
            If Grupa = "" Or Grupa = Nothing Then
                kushtGrupa = ""
            Else
                kushtGrupa = " and Art_Grup_ID = @Grupa"
            End If

            Dim kushtProizvod As String

            kushtProizvod = ""
            If Proizvod = Nothing Or Proizvod = "" Then
                kushtProizvod = ""
            Else
                kushtProizvod = " AND Art_Proiz_ID = @Proizvod"
            End If


            Dim kushtpakic As String
            kushtpakic = ""
            ' This price-pair choice matches the other two loaders. Keep all three in step,
            ' because _print reads the grid by column position.
            If llojcmimi = 0 Then
                'KUSHTI ME PAKICEN (me TVSH) 
                kushtpakic = " Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, "

            ElseIf llojcmimi = 1 Then
                'KUSHTI ME shumicen
                kushtpakic = "art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV,"
            ElseIf llojcmimi = 2 Then
                'KUSHTI ME nabavna cena
                kushtpakic = " art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, "
            ElseIf llojcmimi = 3 Then
                'KUSHTI ME PLAN ZBRAN CEN
                kushtpakic = " IFNULL(art.Art_Cmimi_Plan_Furn, 0), 0 , "
            ElseIf llojcmimi = 4 Then
                'KUSHTI ME Nabavna Cena So TVSH (AP)
                kushtpakic = " art.Art_Cmimi_Furnizues_DDV, Art_Cmimi_Pakic_DDV, "
            ElseIf llojcmimi = 5 Then
                'KUSHTI ME Pakicna Cena Pa TVSH (AP)
                kushtpakic = " Art_Cmimi_Pakic_DDV, Art_Cmim_Shites_Gar, "
            End If

            Dim konÖtring = New MySqlConnection(My.Settings.DBConnStr)
            Dim MyDs = New DataSet()
            konÖtring.Open()
            Dim ObjCmd = New MySqlCommand
            Dim MyData As MySqlDataAdapter

            Dim sql As String
            ' This is the same query as in mbush_Fillim_Nrintern, with the same joins, optional
            ' conditions and ordering.
            sql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, IFNULL(Art_Model,''),  llojtatimesh.Tatim_Perqin, artgrup.ArtGrup_Emri, art.Art_Njesia, " & kushtpakic & " art.Art_MK, art.Art_Sherbim, Art_Rest_Poz FROM art , llojtatimesh ,  artgrup WHERE   art.Art_Tatim_ID = llojtatimesh.Tatim_ID AND art.Art_Grup_ID = artgrup.ArtGrup_ID " & kushtGrupa & "  " & kushtProizvod & "  " & kushtProdhim & "  " & kushtSherbim & " ORDER BY art.Art_Rest_Poz ASC, art.Art_NrIntern ASC"
            MyDs.Clear()
            MyData = New MySqlDataAdapter(sql, konÖtring)
            If kushtGrupa <> "" Then MyData.SelectCommand.Parameters.AddWithValue("@Grupa", Grupa)
            If kushtProizvod <> "" Then MyData.SelectCommand.Parameters.AddWithValue("@Proizvod", Proizvod)
            Try
            MyData.Fill(MyDs, "Art")
            Finally
            konÖtring.Close()
            End Try

            objDV = MyDs.Tables(0).DefaultView

            DG.DataSource = objDV
            rregulloshikim()


            ' Art_Emri is compared as text without CONVERT. Because a DataTable compares
            ' case-insensitively by default, "COLA" also finds "Cola".
            objDV.RowFilter = "Art_Emri like '*" & Replace(barcod, "'", "''") & "*'"


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the list the same way again, but narrows it by the model text. Here the search text
    ''' arrives in a parameter named model rather than barcod.
    ''' </summary>
    Sub mbush_Fillim_Model(ByVal model As String, ByVal llojcmimi As Integer, ByVal Grupa As String, ByVal Proizvod As String)
        Try


            Dim kushtProdhim As String
            Dim kushtSherbim As String

            kushtSherbim = ""
            kushtProdhim = ""

            If chk_proizvod.Checked = True Then
                kushtProdhim = " and Art_Prodhim = 1 "
            Else
                kushtProdhim = ""
            End If

            If chk_Usluga.Checked = True Then
                kushtSherbim = " AND Art_Sherbim = 1 "
            Else
                kushtSherbim = ""
            End If


            Dim kushtGrupa As String

            kushtGrupa = ""
            If Grupa = "" Or Grupa = Nothing Then
                kushtGrupa = ""
            Else
                kushtGrupa = " and Art_Grup_ID = @Grupa"
            End If

            Dim kushtProizvod As String

            kushtProizvod = ""
            If Proizvod = Nothing Or Proizvod = "" Then
                kushtProizvod = ""
            Else
                kushtProizvod = " AND Art_Proiz_ID = @Proizvod"
            End If


            Dim kushtpakic As String
            kushtpakic = ""
            If llojcmimi = 0 Then
                'KUSHTI ME PAKICEN (me TVSH) 
                kushtpakic = " Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, "

            ElseIf llojcmimi = 1 Then
                'KUSHTI ME shumicen
                kushtpakic = "art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV,"
            ElseIf llojcmimi = 2 Then
                'KUSHTI ME nabavna cena
                kushtpakic = " art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, "
            ElseIf llojcmimi = 3 Then
                'KUSHTI ME PLAN ZBRAN CEN
                kushtpakic = " IFNULL(art.Art_Cmimi_Plan_Furn, 0), 0 , "
            ElseIf llojcmimi = 4 Then
                'KUSHTI ME Nabavna Cena So TVSH (AP)
                kushtpakic = " art.Art_Cmimi_Furnizues_DDV, Art_Cmimi_Pakic_DDV, "
            ElseIf llojcmimi = 5 Then
                'KUSHTI ME Pakicna Cena Pa TVSH (AP)
                kushtpakic = " Art_Cmimi_Pakic_DDV, Art_Cmim_Shites_Gar, "
            End If

            Dim konÖtring = New MySqlConnection(My.Settings.DBConnStr)
            Dim MyDs = New DataSet()
            konÖtring.Open()
            Dim ObjCmd = New MySqlCommand
            Dim MyData As MySqlDataAdapter

            Dim sql As String
            ' The alias AS Art_Model is what lets the RowFilter below find this column. Without
            ' it, the filter would raise an error for an unknown column, and the Catch would show
            ' it.
            sql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, IFNULL(Art_Model,'') AS Art_Model,  llojtatimesh.Tatim_Perqin, artgrup.ArtGrup_Emri, art.Art_Njesia, " & kushtpakic & " art.Art_MK, art.Art_Sherbim, Art_Rest_Poz FROM art , llojtatimesh ,  artgrup WHERE   art.Art_Tatim_ID = llojtatimesh.Tatim_ID AND art.Art_Grup_ID = artgrup.ArtGrup_ID " & kushtGrupa & "  " & kushtProizvod & "  " & kushtProdhim & "  " & kushtSherbim & " ORDER BY art.Art_Rest_Poz ASC, art.Art_NrIntern ASC"
            MyDs.Clear()
            MyData = New MySqlDataAdapter(sql, konÖtring)
            If kushtGrupa <> "" Then MyData.SelectCommand.Parameters.AddWithValue("@Grupa", Grupa)
            If kushtProizvod <> "" Then MyData.SelectCommand.Parameters.AddWithValue("@Proizvod", Proizvod)
            Try
            MyData.Fill(MyDs, "Art")
            Finally
            konÖtring.Close()
            End Try

            objDV = MyDs.Tables(0).DefaultView

            DG.DataSource = objDV
            rregulloshikim()


            ' IFNULL in the query turns a missing model into '', so such an article matches only
            ' when the search text is empty.
            objDV.RowFilter = "CONVERT(Art_Model,System.String) Like '*" & Replace(model, "'", "''") & "*'"


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the insert dialog modally and, after it closes, reloads the list that belongs to the
    ''' current program type. BUTIK uses its own dialog; every other type uses Mat_Kat_Art_NewPar.
    ''' </summary>
    Sub _novUpus()
        ' Under Option Compare Text these setting comparisons ignore case, so "butik" also selects
        ' the BUTIK branch.
        If My.Settings.Prg_llojProgrami = "BUTIK" Then
            Dim frm As New Mat_Kat_Art_NewPar_Butik
            frm.Lloj_Forme = "Insert"
            frm.ShowDialog()
        Else
            Dim frm As New Mat_Kat_Art_NewPar
            frm.Lloj_Forme = "Insert"
            frm.ShowDialog()
        End If

        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
            mbush_Fillim_Kon_Komplet(cmb_Grupa.Value)
        ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
            mbush_Fillim_Butik_Komplet()
        Else
            ' mbush_Fillim takes the group first and the price type second, the reverse of the
            ' search loaders' argument order.
            mbush_Fillim(cmb_Grupa.Value, cmb_cena.Value, cmb_Proiz.Value)
        End If
    End Sub
    ''' <summary>
    ''' Opens the update dialog for the selected article and requires a current row in the grid it
    ''' reads. KON/KONX take the id from column 7 of DG2, BUTIK from column 7 of DG3, and other
    ''' types from column 0 of DG (Art_ID).
    ''' </summary>
    Sub _Izmeni()

        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then

            Dim frm As New Mat_Kat_Art_NewPar
            frm.Lloj_Forme = "Update"
            frm.Art_ID = DG2.Item(7, DG2.CurrentRow.Index).Value
            frm.ShowDialog()
            ' The reload takes 5 characters of AABarkodBrowse starting at index 3, so that value
            ' must be at least 8 characters long. For example, "12345678" reloads with "45678"; a
            ' shorter value raises an exception this method does not catch.
            mbush_Fillim_Kon(AABarkodBrowse.Substring(3, 5))
        ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then

            Dim frm As New Mat_Kat_Art_NewPar_Butik
            frm.Lloj_Forme = "Update"
            frm.Art_ID = DG3.Item(7, DG3.CurrentRow.Index).Value
            frm.ShowDialog()
            ' Numeric browse text of at least 5 characters reloads by its first five, so "1234567"
            ' gives "12345". Non-numeric text reloads the complete BUTIK list instead.
            If IsNumeric(AABarkodBrowse) Then
                mbush_Fillim_Butik(AABarkodBrowse.Substring(0, 5))
            Else
                mbush_Fillim_Butik_Komplet()
            End If

        Else
            Dim frm As New Mat_Kat_Art_NewPar
            frm.Lloj_Forme = "Update"
            frm.Art_ID = DG.Item(0, DG.CurrentRow.Index).Value
            frm.ShowDialog()
        End If


    End Sub
    ''' <summary>
    ''' Deletes the selected article only when both usage checks return False, then reloads the
    ''' matching list. KON/KONX read column 8 of DG2, BUTIK column 8 of DG3, and other types column
    ''' 1 of DG. Because And is used, both checks run even when the first already reports use.
    ''' </summary>
    Sub _Brisi()


        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
            If kontrollo_art_perdoret(DG2.Item(8, DG2.CurrentRow.Index).Value) = False And kontrollo_art_perdoret_Out(DG2.Item(8, DG2.CurrentRow.Index).Value) = False Then
                delete_art_ID(DG2.Item(8, DG2.CurrentRow.Index).Value)
                mbush_Fillim_Kon_Komplet(cmb_Grupa.Value)
            Else
                ' A warning appears only for the language codes "mk" and "sq"; for any other code
                ' a blocked delete ends with no message. Both texts say the article cannot be
                ' deleted because an incoming or outgoing document uses it.
                Select Case _gjuha()
                    Case "mk"
                        MsgBox("Овој артикал нее можно да се избрише пошто е користен во Влезен/Излезен документ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    Case "sq"
                        MsgBox("Ky artikul nuk mund të fshihet pasiqë ëeshtë i përdorur në ndonjë nga dokumentet Hyrëse ose Dalëse !", MsgBoxStyle.Critical, "KUJDES !!!")
                End Select
            End If
        ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
            If kontrollo_art_perdoret(DG3.Item(8, DG3.CurrentRow.Index).Value) = False And kontrollo_art_perdoret_Out(DG3.Item(8, DG3.CurrentRow.Index).Value) = False Then
                delete_art_ID(DG3.Item(8, DG3.CurrentRow.Index).Value)
                mbush_Fillim_Butik_Komplet()
            Else
                Select Case _gjuha()
                    Case "mk"
                        MsgBox("Овој артикал нее можно да се избрише пошто е користен во Влезен/Излезен документ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    Case "sq"
                        MsgBox("Ky artikul nuk mund të fshihet pasiqë ëeshtë i përdorur në ndonjë nga dokumentet Hyrëse ose Dalëse !", MsgBoxStyle.Critical, "KUJDES !!!")
                End Select
            End If

        Else
            If kontrollo_art_perdoret(DG.Item(1, DG.CurrentRow.Index).Value) = False And kontrollo_art_perdoret_Out(DG.Item(1, DG.CurrentRow.Index).Value) = False Then
                delete_art_ID(DG.Item(1, DG.CurrentRow.Index).Value)
                mbush_Fillim(cmb_Grupa.Value, cmb_cena.Value, cmb_Proiz.Value)
            Else
                Select Case _gjuha()
                    Case "mk"
                        MsgBox("Овој артикал нее можно да се избрише пошто е користен во Влезен/Излезен документ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    Case "sq"
                        MsgBox("Ky artikul nuk mund të fshihet pasiqë ëeshtë i përdorur në ndonjë nga dokumentet Hyrëse ose Dalëse !", MsgBoxStyle.Critical, "KUJDES !!!")
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes one catalog row into art_kat_printi with named parameters, so text containing quotes
    ''' is stored unchanged. Each call opens and closes its own connection. The outer Catch shows
    ''' any error, so the caller's loop goes on with the next row.
    ''' </summary>
    Sub _Inser_FinDok_Stavki_Print(ByVal _art_ID As String, ByVal _art_Nrintern As String, ByVal _art_Emri As String, ByVal _art_Model As String _
                                , ByVal _art_ddv As Double, ByVal _art_grupa As String, ByVal _art_edmera As String, ByVal _art_procena As Double, ByVal _art_procenaDDV As Double _
                                , ByVal _art_nabcen As Double, ByVal _art_nabcenaDDV As Double, ByVal _art_MK As Integer, ByVal _art_usluga As Integer, ByVal _art_PlanCena As Double)
        Try

            Dim kon As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand ' Declare a Command Object
            Dim sqlS As String


            ' The column list and the VALUES list follow the same order. A new print column needs
            ' an entry in both and a matching AddWithValue below.
            sqlS = "INSERT INTO art_kat_printi (  art_kat_print_art_id, art_kat_print_art_nrintern, art_kat_print_art_emri, art_kat_print_art_model, art_kat_print_art_ddv, art_kat_print_art_grupa, art_kat_print_art_edmera, art_kat_print_art_Procena, art_kat_print_art_ProcenaDDV, art_kat_print_art_Nabcena, art_kat_print_art_NabCenaDDV, art_kat_print_art_PlanCena, art_kat_print_art_MK, art_kat_print_art_Usluga  ) " & " VALUES ( " & "  @art_kat_print_art_id, @art_kat_print_art_nrintern, @art_kat_print_art_emri, @art_kat_print_art_model, @art_kat_print_art_ddv, @art_kat_print_art_grupa, @art_kat_print_art_edmera, @art_kat_print_art_Procena, @art_kat_print_art_ProcenaDDV, @art_kat_print_art_Nabcena, @art_kat_print_art_NabCenaDDV, @art_kat_print_art_PlanCena, @art_kat_print_art_MK, @art_kat_print_art_Usluga  " & "  ) "

            kon.Open()
            With cmd
                .CommandText = sqlS
                .Connection = kon

                .Parameters.AddWithValue("@art_kat_print_art_id", _art_ID)
                .Parameters.AddWithValue("@art_kat_print_art_nrintern", _art_Nrintern)
                .Parameters.AddWithValue("@art_kat_print_art_emri", _art_Emri)
                .Parameters.AddWithValue("@art_kat_print_art_model", _art_Model)
                ' AddWithValue takes each parameter's type from the VB argument, so the Double and
                ' Integer arguments reach MySQL as numbers and the others as strings.
                .Parameters.AddWithValue("@art_kat_print_art_ddv", _art_ddv)
                .Parameters.AddWithValue("@art_kat_print_art_grupa", _art_grupa)
                .Parameters.AddWithValue("@art_kat_print_art_edmera", _art_edmera)
                .Parameters.AddWithValue("@art_kat_print_art_Procena", _art_procena)
                .Parameters.AddWithValue("@art_kat_print_art_ProcenaDDV", _art_procenaDDV)
                .Parameters.AddWithValue("@art_kat_print_art_Nabcena", _art_nabcen)
                .Parameters.AddWithValue("@art_kat_print_art_NabCenaDDV", _art_nabcenaDDV)
                .Parameters.AddWithValue("@art_kat_print_art_PlanCena", _art_PlanCena)
                .Parameters.AddWithValue("@art_kat_print_art_MK", _art_MK)
                .Parameters.AddWithValue("@art_kat_print_art_Usluga", _art_usluga)

                Try
                .ExecuteNonQuery()
                Finally
                    kon.Close()
                End Try
            End With

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Calls Krijo_Tabela_art_kat_Print first, then copies the rows DG currently shows (after any
    ''' search filter) and opens the print form. With an empty grid, nothing is copied and no form
    ''' opens.
    ''' </summary>
    Sub _print()
        Krijo_Tabela_art_kat_Print()

        If DG.Rows.Count > 0 Then
            For I As Integer = 0 To DG.Rows.Count - 1 Step 1
                ' Only rows whose first cell (Art_ID) is numeric are written; other rows are
                ' skipped.
                If IsNumeric(DG(0, I).Value) Then
                    ' Grid positions 0 to 10 map onto the print fields. Positions 7 and 8 become
                    ' the price and the price with DDV for whichever price type was loaded, and 9
                    ' and 10 are Art_MK and Art_Sherbim. The purchase prices and the plan price
                    ' are passed as 0 in this call.
                    _Inser_FinDok_Stavki_Print(NotNull(DG(0, I).Value, ""), NotNull(DG(1, I).Value, ""), NotNull(DG(2, I).Value, "") _
                                              , NotNull(DG(3, I).Value, ""), DG(4, I).Value, NotNull(DG(5, I).Value, ""), NotNull(DG(6, I).Value, "") _
                                              , NotNull(DG(7, I).Value, 0), NotNull(DG(8, I).Value, 0), 0, 0, DG(9, I).Value, DG(10, I).Value, 0)
                End If

            Next
            ' Par_llojPrint tells the print form which report to show. The form opens modally, so
            ' _print returns only after it closes.
            Dim FRM As MatEX_Prodazba_Print
            FRM = New MatEX_Prodazba_Print
            FRM.Par_llojPrint = "Katalog_Artikli"
            FRM.ShowDialog()
        End If
    End Sub


End Class
