' Builds a new row for the MySQL art table from this form's editors and inserts it, with each
' method opening and closing its own connection from My.Settings.DBConnStr. incizo_ART writes the
' full column set and routes the purchase and wholesale editors to different column pairs
' depending on the program type. It also works out a scale position, calling Max_Pozita when the
' position label holds no number. Only after its insert succeeds does it attach the main photo and
' four extra pictures by ArtID. incizo_ART_Kon writes a smaller column set that takes the internal
' number from the caller and reports failure only through a message box. Option Compare Text makes
' string comparisons here, such as the "RES" program-type test, ignore case.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Editors read by the insert methods below: the description, gross weight, package quantity
    ''' and model editors feed both inserts, while the scale position label, scale check box and the
    ''' four t_opis_* editors feed only incizo_ART.
    ''' </summary>
    Friend WithEvents txt_Pershkrimi As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_tezina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_kolicinaPaket As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Model As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' Its text, when numeric, becomes Art_Rest_Poz directly; otherwise the position is derived
    ''' from chk_vaga and Max_Pozita.
    ''' </summary>
    Friend WithEvents lbl_Art_rest_Pozita As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_vaga As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' The four t_opis_* editors are stored in Art_desc_DE, _EN, _SQ and _MK by incizo_ART.
    ''' </summary>
    Friend WithEvents t_opis_DE As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_opis_EN As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_opis_SQ As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_opis_mk As Infragistics.Win.UltraWinEditors.UltraTextEditor


    ''' <summary>
    ''' Inserts a new art row from the form fields. ArtID, artMK, usluga, sopstvenp and fotoID are
    ''' stored as given in Art_ID, Art_MK, Art_Sherbim, Art_Prodhim and Art_Foto_ID. Art_Delete is
    ''' always 0. Returns False when the insert failed.
    ''' </summary>
    Public Function incizo_ART(ByVal artMK As Integer, ByVal usluga As Integer, ByVal sopstvenp As Byte, ByVal fotoID As String, ByVal ArtID As String) As Boolean
        ' Declared outside the Try so the Catch can close it; it stays Nothing if creating the
        ' connection throws.
        Dim conn As MySqlConnection = Nothing
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As MySqlCommand = New MySqlCommand

            Dim query As String

            ' Each @name in the VALUES list is supplied in both branches below, bound by name
            ' rather than by position, so a new column needs its name here and an AddWithValue in
            ' each branch.
            query = "INSERT INTO art ( Art_ID, Art_NrIntern, Art_Emri, Art_Tatim_ID, Art_Grup_ID, Art_Njesia, Art_Cmimi_Pakic, Art_MinZaliha, Art_Prodhim, " & _
                                  " Art_Cmimi_Furnizues, Art_Cmimi_Shumic, Art_MK, Art_Sherbim, Art_Delete, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues_DDV," & _
                                  " Art_Cmimi_Shumic_DDV, Art_Foto_ID, Art_Cmimi_Weekend, Art_Cmimi_Weekend_DDV, Art_Cmimi_Extra, Art_Cmimi_Extra_DDV, Art_ZaRest," & _
                                  " Art_Pershkrim, Art_BrutoTezina, Art_Paket_Sasia, Art_Cmimi_Plan_Furn, Art_Cmimi_Plan_Shit, Art_Model, Art_Rest_Poz, Art_Vaga, " & _
                                  " Art_ime_MK, Art_ime_SQ, Art_ime_EN, Art_ime_DE, Art_desc_MK, Art_desc_SQ , Art_desc_EN, Art_desc_DE, Art_WebPoracka, Art_HScode, Art_Proiz_ID, Art_Cmim_Shites_Gar, Art_TipCena " & _
                                  " )  VALUES ( " & _
                                  " @Art_ID, @Art_NrIntern, @Art_Emri, @Art_Tatim_ID, @Art_Grup_ID, @Art_Njesia, @Art_Cmimi_Pakic, @Art_MinZaliha, @Art_Prodhim, @Art_Cmimi_Furnizues," & _
                                  " @Art_Cmimi_Shumic, @Art_MK, @Art_Sherbim, @Art_Delete, @Art_Cmimi_Pakic_DDV, @Art_Cmimi_Furnizues_DDV, @Art_Cmimi_Shumic_DDV, @Art_Foto_ID ," & _
                                  " @Art_Cmimi_Weekend, @Art_Cmimi_Weekend_DDV, @Art_Cmimi_Extra, @Art_Cmimi_Extra_DDV, @Art_ZaRest, @Art_Pershkrim, @Art_BrutoTezina, @Art_Paket_Sasia ," & _
                                  " @Art_Cmimi_Plan_Furn, @Art_Cmimi_Plan_Shit, @Art_Model, @Art_Rest_Poz, @Art_Vaga,  " & _
                                  " @Art_ime_MK, @Art_ime_SQ, @Art_ime_EN, @Art_ime_DE, @Art_desc_MK, @Art_desc_SQ , @Art_desc_EN, @Art_desc_DE, @Art_WebPoracka, @Art_HScode, @Art_Proiz_ID, @Art_Cmim_Shites_Gar, @Art_TipCena  " & _
                                                ") "
            ' Max_Pozita, which may be called below, opens a second, separate connection rather
            ' than reusing this one.
            conn.Open()

            Dim Rest_Poz As Integer = 0


            Dim Art_pershkrim As String
            ' Windows line breaks are stored as the marker "!@#$", so the description stays on one
            ' line in the column; a lone line feed is not replaced.
            Art_pershkrim = Me.txt_Pershkrimi.Text.Replace(vbCrLf, "!@#$")

            Dim vaga As Byte = 0

            ' The check box becomes a 0/1 byte that is written to Art_Vaga and also decides
            ' whether a scale position is generated.
            If chk_vaga.Checked = True Then
                vaga = 1
            Else
                vaga = 0
            End If

            ' An explicit numeric label always wins, whatever the check box says; for example
            ' "12.6" is rounded by CInt to 13, while an empty or non-numeric label falls through
            ' to the rule below.
            If IsNumeric(Me.lbl_Art_rest_Pozita.Text) Then

                Rest_Poz = CInt(Me.lbl_Art_rest_Pozita.Text)

            Else

                If vaga = 1 Then
                    ' With scale items already holding positions up to 7, the new item gets 8; if
                    ' none exist or the lookup fails, it gets 1.
                    Rest_Poz = Max_Pozita()

                Else
                    ' Items not sent to the scale get position 0.
                    Rest_Poz = 0
                End If
            End If

            ' The two branches bind the same parameters and differ only in which price columns
            ' receive the purchase and wholesale values.
            If My.Settings.Prg_llojProgrami = "RES" Then
                With cmd
                    .CommandText = query
                    .Connection = conn
                    .Parameters.AddWithValue("@Art_ID", ArtID)
                    .Parameters.AddWithValue("@Art_NrIntern", txt_Sifra.Text)
                    .Parameters.AddWithValue("@Art_Emri", txt_naziv.Text)
                    .Parameters.AddWithValue("@Art_Tatim_ID", txt_Tarifa.Value)
                    .Parameters.AddWithValue("@Art_Grup_ID", txt_Grupa.Value)
                    .Parameters.AddWithValue("@Art_Njesia", txt_EdMera.Text)
                    ' The retail and VAT-inclusive price values pass through NUmDec2 with 4, while
                    ' the plan prices and the guarantee price further down are passed as the raw
                    ' editor values.
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(txt_cena_malo.Value, 4))
                    ' In "RES" mode the supplier and wholesale columns, with their DDV pairs, are
                    ' written as 0.
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(txt_Cena_malo_SoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", 0)
                    .Parameters.AddWithValue("@Art_MK", artMK)
                    .Parameters.AddWithValue("@Art_Sherbim", usluga)
                    .Parameters.AddWithValue("@Art_Delete", 0)
                    .Parameters.AddWithValue("@Art_MinZaliha", Txt_minZaliha.Value)
                    .Parameters.AddWithValue("@Art_Prodhim", sopstvenp)
                    .Parameters.AddWithValue("@Art_Foto_ID", fotoID)
                    ' In "RES" mode the wholesale editors go to the Weekend columns and the
                    ' purchase editors go to the Extra columns; for example a purchase price of 10
                    ' lands in Art_Cmimi_Extra while Art_Cmimi_Furnizues gets 0.
                    .Parameters.AddWithValue("@Art_Cmimi_Weekend", NUmDec2(Txt_cenaGolemo.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Weekend_DDV", NUmDec2(txt_CenGolemoSoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Extra", NUmDec2(txt_nabCena.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Extra_DDV", NUmDec2(txt_nabCenaSoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_ZaRest", txt_ZaRestDane.Value)
                    .Parameters.AddWithValue("@Art_Pershkrim", Art_pershkrim)
                    .Parameters.AddWithValue("@Art_BrutoTezina", txt_tezina.Value)
                    .Parameters.AddWithValue("@Art_Paket_Sasia", txt_kolicinaPaket.Value)
                    .Parameters.AddWithValue("@Art_Cmimi_Plan_Furn", txt_cena_Plan_Furn.Value)
                    .Parameters.AddWithValue("@Art_Cmimi_Plan_Shit", txt_cena_Plan_Shit.Value)
                    .Parameters.AddWithValue("@Art_Model", txt_Model.Text)
                    .Parameters.AddWithValue("@Art_Rest_Poz", Rest_Poz)
                    .Parameters.AddWithValue("@Art_Vaga", vaga)
                    .Parameters.AddWithValue("@Art_ime_MK", t_ime_MK.Text)
                    .Parameters.AddWithValue("@Art_ime_SQ", t_ime_SQ.Text)
                    .Parameters.AddWithValue("@Art_ime_EN", t_ime_EN.Text)
                    .Parameters.AddWithValue("@Art_ime_DE", t_ime_DE.Text)
                    .Parameters.AddWithValue("@Art_desc_MK", t_opis_mk.Text)
                    .Parameters.AddWithValue("@Art_desc_SQ", t_opis_SQ.Text)
                    .Parameters.AddWithValue("@Art_desc_EN", t_opis_EN.Text)
                    .Parameters.AddWithValue("@Art_desc_DE", t_opis_DE.Text)
                    ' The web-order check box is stored as 1 or 0.
                    If chk_web.Checked = True Then
                        .Parameters.AddWithValue("@Art_WebPoracka", 1)
                    Else
                        .Parameters.AddWithValue("@Art_WebPoracka", 0)
                    End If
                    .Parameters.AddWithValue("@Art_HScode", txt_HSCode.Text)
                    .Parameters.AddWithValue("@Art_Proiz_ID", cmb_Prodhimtar.Value)
                    .Parameters.AddWithValue("@Art_Cmim_Shites_Gar", txt_cena_Gar.Value)
                    ' Whatever value the option set currently holds is written unchanged as the
                    ' price type.
                    .Parameters.AddWithValue("@Art_TipCena", opt_Tipcena.Value)


                    ' A failure here jumps to the Catch, which skips the Close below and closes
                    ' the connection there instead.
                    .ExecuteNonQuery()
                End With
            Else
                With cmd
                    .CommandText = query
                    .Connection = conn
                    .Parameters.AddWithValue("@Art_ID", ArtID)
                    .Parameters.AddWithValue("@Art_NrIntern", txt_Sifra.Text)
                    .Parameters.AddWithValue("@Art_Emri", txt_naziv.Text)
                    .Parameters.AddWithValue("@Art_Tatim_ID", txt_Tarifa.Value)
                    .Parameters.AddWithValue("@Art_Grup_ID", txt_Grupa.Value)
                    .Parameters.AddWithValue("@Art_Njesia", txt_EdMera.Text)
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(txt_cena_malo.Value, 4))
                    ' Outside "RES" mode the same editors fill the supplier and wholesale columns,
                    ' so a purchase price of 10 lands in Art_Cmimi_Furnizues.
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(txt_nabCena.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(Txt_cenaGolemo.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(txt_Cena_malo_SoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(txt_nabCenaSoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(txt_CenGolemoSoDDV.Value, 4))
                    .Parameters.AddWithValue("@Art_MK", artMK)
                    .Parameters.AddWithValue("@Art_Sherbim", usluga)
                    .Parameters.AddWithValue("@Art_Delete", 0)
                    .Parameters.AddWithValue("@Art_MinZaliha", Txt_minZaliha.Value)
                    .Parameters.AddWithValue("@Art_Prodhim", sopstvenp)
                    .Parameters.AddWithValue("@Art_Foto_ID", fotoID)
                    .Parameters.AddWithValue("@Art_ZaRest", txt_ZaRestDane.Value)
                    ' Outside "RES" mode the Weekend and Extra columns, with their DDV pairs, are
                    ' written as 0.
                    .Parameters.AddWithValue("@Art_Cmimi_Weekend", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Weekend_DDV", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Extra", 0)
                    .Parameters.AddWithValue("@Art_Cmimi_Extra_DDV", 0)
                    .Parameters.AddWithValue("@Art_Pershkrim", Art_pershkrim)
                    .Parameters.AddWithValue("@Art_BrutoTezina", txt_tezina.Value)
                    .Parameters.AddWithValue("@Art_Paket_Sasia", txt_kolicinaPaket.Value)
                    .Parameters.AddWithValue("@Art_Cmimi_Plan_Furn", txt_cena_Plan_Furn.Value)
                    .Parameters.AddWithValue("@Art_Cmimi_Plan_Shit", txt_cena_Plan_Shit.Value)
                    .Parameters.AddWithValue("@Art_Model", txt_Model.Text)
                    .Parameters.AddWithValue("@Art_Rest_Poz", Rest_Poz)
                    .Parameters.AddWithValue("@Art_Vaga", vaga)
                    .Parameters.AddWithValue("@Art_ime_MK", t_ime_MK.Text)
                    .Parameters.AddWithValue("@Art_ime_SQ", t_ime_SQ.Text)
                    .Parameters.AddWithValue("@Art_ime_EN", t_ime_EN.Text)
                    .Parameters.AddWithValue("@Art_ime_DE", t_ime_DE.Text)
                    .Parameters.AddWithValue("@Art_desc_MK", t_opis_mk.Text)
                    .Parameters.AddWithValue("@Art_desc_SQ", t_opis_SQ.Text)
                    .Parameters.AddWithValue("@Art_desc_EN", t_opis_EN.Text)
                    .Parameters.AddWithValue("@Art_desc_DE", t_opis_DE.Text)
                    If chk_web.Checked = True Then
                        .Parameters.AddWithValue("@Art_WebPoracka", 1)
                    Else
                        .Parameters.AddWithValue("@Art_WebPoracka", 0)

                    End If
                    .Parameters.AddWithValue("@Art_HScode", txt_HSCode.Text)
                    .Parameters.AddWithValue("@Art_Proiz_ID", cmb_Prodhimtar.Value)
                    .Parameters.AddWithValue("@Art_Cmim_Shites_Gar", txt_cena_Gar.Value)
                    .Parameters.AddWithValue("@Art_TipCena", opt_Tipcena.Value)

                    .ExecuteNonQuery()
                End With
            End If

            ' The connection is closed before the picture calls, so those calls do not share it.
            conn.Close()
        Catch ex As Exception
            ' After a failed insert the error text is shown with "2" appended and the method
            ' returns. Picture handling below runs only when the row was written.
            If conn IsNot Nothing Then conn.Close()
            MsgBox(ex.ToString() & "2")
            Return False
        End Try

        ' The main photo is attached first, then the four extra pictures, all keyed by the ArtID
        ' that was just inserted.
        SetArtFoto(ArtID)

        setpicture1(ArtID)
        setpicture2(ArtID)
        setpicture3(ArtID)
        setpicture4(ArtID)
        Return True
    End Function

    ''' <summary>
    ''' Returns the next free scale position: one more than the highest Art_Rest_Poz among rows with
    ''' Art_Vaga = 1, or 1 when there are none or the query fails.
    ''' </summary>
    Function Max_Pozita() As Integer
        Dim strSelect_Find As String

        strSelect_Find = " SELECT MAX(art.Art_Rest_Poz) FROM art  WHERE Art_Vaga = 1 ;"

        Dim Da_Find As MySqlDataAdapter
        Dim Dt_Find As New DataTable

        Dim Dbc As MySqlConnection = Nothing
        Try
            Dbc = New MySqlConnection(My.Settings.DBConnStr)

            Dbc.Open()
            Dim cmd As MySqlCommand = New MySqlCommand()

            Dt_Find.Clear()

            ' The adapter runs the aggregate query over the already-open connection and copies its
            ' single result into Dt_Find.
            Da_Find = New MySqlDataAdapter(strSelect_Find, Dbc)
            Da_Find.Fill(Dt_Find)

            Dbc.Close()

            ' MAX without GROUP BY always yields exactly one row, holding NULL when no row has
            ' Art_Vaga = 1, so reading Rows(0) is safe after a successful Fill.
            If IsDBNull(Dt_Find.Rows(0)(0)) Then
                Max_Pozita = 1
            Else
                ' For example, a stored maximum of 7 gives 8.
                Max_Pozita = Dt_Find.Rows(0)(0) + 1
            End If

        Catch ex As Exception
            ' Any error, including a failed connection, falls back to position 1, so callers never
            ' receive an exception from this function.
            Max_Pozita = 1
            If Dbc IsNot Nothing Then Dbc.Close()
        End Try
    End Function

    ''' <summary>
    ''' Inserts a new art row without scale position, language names, descriptions, web flag or
    ''' price type. The internal number comes from ArtNrInt instead of the form, and the remaining
    ''' values come from the form the same way as in incizo_ART's non-"RES" branch.
    ''' </summary>
    Public Sub incizo_ART_Kon(ByVal artMK As Integer, ByVal usluga As Integer, ByVal sopstvenp As Byte, ByVal fotoID As String, ByVal ArtID As String, ByVal ArtNrInt As String)
        Dim conn As MySqlConnection = Nothing
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As MySqlCommand = New MySqlCommand

            Dim query As String

            query = "INSERT INTO art ( Art_ID, Art_NrIntern, Art_Emri, Art_Tatim_ID, Art_Grup_ID, Art_Njesia, Art_Cmimi_Pakic, Art_MinZaliha, Art_Prodhim, " & _
                                  " Art_Cmimi_Furnizues, Art_Cmimi_Shumic, Art_MK, Art_Sherbim, Art_Delete, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues_DDV," & _
                                  " Art_Cmimi_Shumic_DDV, Art_Foto_ID, Art_Cmimi_Weekend, Art_Cmimi_Weekend_DDV, Art_Cmimi_Extra, Art_Cmimi_Extra_DDV, Art_ZaRest," & _
                          " Art_Pershkrim, Art_BrutoTezina, Art_Paket_Sasia, Art_Cmimi_Plan_Furn, Art_Cmimi_Plan_Shit, Art_Model, Art_Proiz_ID " & _
                                  " )  VALUES ( " & _
                                  " @Art_ID, @Art_NrIntern, @Art_Emri, @Art_Tatim_ID, @Art_Grup_ID, @Art_Njesia, @Art_Cmimi_Pakic, @Art_MinZaliha, @Art_Prodhim, @Art_Cmimi_Furnizues," & _
                                  " @Art_Cmimi_Shumic, @Art_MK, @Art_Sherbim, @Art_Delete, @Art_Cmimi_Pakic_DDV, @Art_Cmimi_Furnizues_DDV, @Art_Cmimi_Shumic_DDV, @Art_Foto_ID ," & _
                          " @Art_Cmimi_Weekend, @Art_Cmimi_Weekend_DDV, @Art_Cmimi_Extra, @Art_Cmimi_Extra_DDV, @Art_ZaRest, @Art_Pershkrim, @Art_BrutoTezina, @Art_Paket_Sasia, @Art_Cmimi_Plan_Furn, @Art_Cmimi_Plan_Shit, @Art_Model, @Art_Proiz_ID " & _
                          " ) "
            conn.Open()


            Dim Art_pershkrim As String
            ' Line breaks are encoded with the same "!@#$" marker as in incizo_ART, so both insert
            ' paths store descriptions in the same form.
            Art_pershkrim = Me.txt_Pershkrimi.Text.Replace(vbCrLf, "!@#$")

            With cmd
                .CommandText = query
                .Connection = conn

                .Parameters.AddWithValue("@Art_ID", ArtID)
                ' The caller supplies the internal number here instead of the value typed in
                ' txt_Sifra.
                .Parameters.AddWithValue("@Art_NrIntern", ArtNrInt)
                .Parameters.AddWithValue("@Art_Emri", txt_naziv.Text)
                .Parameters.AddWithValue("@Art_Tatim_ID", txt_Tarifa.Value)
                .Parameters.AddWithValue("@Art_Grup_ID", txt_Grupa.Value)
                .Parameters.AddWithValue("@Art_Njesia", txt_EdMera.Text)
                .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(txt_cena_malo.Value, 4))
                ' Purchase and wholesale values always go to the supplier and wholesale columns
                ' here, with no program-type branch.
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(txt_nabCena.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(Txt_cenaGolemo.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(txt_Cena_malo_SoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(txt_nabCenaSoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(txt_CenGolemoSoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_MK", artMK)
                .Parameters.AddWithValue("@Art_Sherbim", usluga)
                .Parameters.AddWithValue("@Art_Delete", 0)
                .Parameters.AddWithValue("@Art_MinZaliha", Txt_minZaliha.Value)
                .Parameters.AddWithValue("@Art_Prodhim", sopstvenp)
                .Parameters.AddWithValue("@Art_Foto_ID", fotoID)
                ' The Weekend and Extra prices and Art_ZaRest are always written as 0 on this
                ' path.
                .Parameters.AddWithValue("@Art_Cmimi_Weekend", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Weekend_DDV", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra_DDV", 0)
                .Parameters.AddWithValue("@Art_ZaRest", 0)
                .Parameters.AddWithValue("@Art_Pershkrim", Art_pershkrim)
                .Parameters.AddWithValue("@Art_BrutoTezina", txt_tezina.Value)
                .Parameters.AddWithValue("@Art_Paket_Sasia", txt_kolicinaPaket.Value)
                .Parameters.AddWithValue("@Art_Cmimi_Plan_Furn", txt_cena_Plan_Furn.Value)
                .Parameters.AddWithValue("@Art_Cmimi_Plan_Shit", txt_cena_Plan_Shit.Value)
                .Parameters.AddWithValue("@Art_Model", txt_Model.Text)
                .Parameters.AddWithValue("@Art_HScode", txt_HSCode.Text)
                .Parameters.AddWithValue("@Art_Proiz_ID", cmb_Prodhimtar.Value)
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            If conn IsNot Nothing Then conn.Close()
            ' Being a Sub, this method cannot report failure to its caller; the message box is the
            ' only signal, and Exit Sub also skips the picture calls below.
            MsgBox(ex.ToString() & "2")
            Exit Sub
        End Try

        ' Only the four extra pictures are attached here, after the insert above has succeeded.
        setpicture1(ArtID)
        setpicture2(ArtID)
        setpicture3(ArtID)
        setpicture4(ArtID)

    End Sub

End Class
