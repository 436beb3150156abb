' Writes one header row of a financial document into the mat_findok table and loads such a row
' back into this form by its ID. It also keeps a net amount and a control difference up to date
' while the user edits the invoice total or the taxable bases. incizo_Fin_Dok_Usluga takes the
' document number, account, FID, line count and a VAT flag from its caller, and reads every other
' value from the form's controls. load_Update sends the same columns back to the same controls by
' column position, so the SELECT list and the Item indexes must change together. Option Compare
' Text makes string "=" case-insensitive in this file, including the "660" prefix test in
' load_Update.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Math
Imports DunaComputers.Fiscal.Razvigorec
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.ReportViewer
Imports System.Data.SqlClient
Partial Public Class Mat_Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Inserts one mat_findok row inside its own connection opened from My.Settings.DBConnStr. The
    ''' parameters supply the number, account (KontoPr2), in/out marker, FID, line count and the
    ''' DobDDVMK flag; all other values come from the form's current control values. An exception is
    ''' shown in a message box and is not rethrown, so the caller gets no return value or error to
    ''' check.
    ''' </summary>
    Public Sub incizo_Fin_Dok_Usluga(pro3 As String, NrDok As Integer, VlezIzlez As String, FIDB As String, Stavkii As Integer, dobDDVMK As Integer)
        Dim Konekcija As MySqlConnection = Nothing
        Try
            Konekcija = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim Sql As String
            Dim Kes As Byte = 0

            ' The cash checkbox is stored as 1 or 0. load_Update treats 0 as unchecked and any
            ' other value as checked.
            If chk_Plateno_Kesh.Checked = True Then Kes = 1 Else Kes = 0

            ' Each @name in VALUES must match a parameter added below. MySqlClient binds them by
            ' name, so the order of the AddWithValue calls does not have to follow the column
            ' list.
            Sql = "INSERT INTO mat_findok ( Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Stavki, " & _
                   " Mat_FinDok_KontoPr2, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, " & _
                    " Mat_FinDok_Dena,  Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos18DDV, " & _
                    " Mat_FinDok_IznosBezDDV,   Mat_FinDok_FID, Mat_FinDok_VlezIzlez, Mat_FinDok_Kamata_Konto," & _
                    " Mat_FinDok_Kamata_Suma,  Mat_FinDok_DevTransFra, Mat_FinDok_DevTransKonto, Mat_FinDok_DevTransIznos, Mat_FinDok_DevOsigFra, Mat_FinDok_DevOsigKonto, Mat_FinDok_DevOsigIznos,  Mat_FinDok_DevDrugoFra, Mat_FinDok_DevDrugoKonto, Mat_FinDok_DevDrugoIznos, " & _
                    " Mat_FinDok_Trans_DDV5, Mat_FinDok_Trans_DDV18, Mat_FinDok_Orig_DDV5, Mat_FinDok_Orig_DDV18, Mat_FinDok_Drugo_DDV5, Mat_FinDok_Drugo_DDV18, " & _
                    " Mat_FinDok_Osn5, Mat_FinDok_Osn18, Mat_FinDok_669, Mat_FinDok_5_Marza,Mat_FinDok_18_Marza, Mat_FinDok_DobDDVMK, Mat_FinDok_Analitika, Mat_FinDok_PlatenoKesh, Mat_FinDok_Iznos10DDV, Mat_FinDok_Osn0, Mat_FinDok_Osn10  " & _
                  " )  VALUES (  @Mat_FinDok_TipDok, @Mat_FinDok_BrDok, @Mat_FinDok_DataDok, @Mat_FinDok_Stavki, " & _
                    " @Mat_FinDok_KontoPr2, @Mat_FinDok_Dobavuvac, @Mat_FinDok_BrFakturaVlez, " & _
                    " @Mat_FinDok_Dena,  @Mat_FinDok_IznosSoDDV, @Mat_FinDok_Iznos5DDV, @Mat_FinDok_Iznos18DDV, " & _
                    " @Mat_FinDok_IznosBezDDV,    @Mat_FinDok_FID, @Mat_FinDok_VlezIzlez, @Mat_FinDok_Kamata_Konto," & _
                    " @Mat_FinDok_Kamata_Suma,  @Mat_FinDok_DevTransFra, @Mat_FinDok_DevTransKonto, @Mat_FinDok_DevTransIznos, @Mat_FinDok_DevOsigFra, @Mat_FinDok_DevOsigKonto, @Mat_FinDok_DevOsigIznos,  @Mat_FinDok_DevDrugoFra, @Mat_FinDok_DevDrugoKonto, @Mat_FinDok_DevDrugoIznos, " & _
                    " @Mat_FinDok_Trans_DDV5, @Mat_FinDok_Trans_DDV18, @Mat_FinDok_Orig_DDV5, @Mat_FinDok_Orig_DDV18, @Mat_FinDok_Drugo_DDV5, @Mat_FinDok_Drugo_DDV18, " & _
                    " @Mat_FinDok_Osn5, @Mat_FinDok_Osn18, @Mat_FinDok_669, @Mat_FinDok_5_Marza, @Mat_FinDok_18_Marza, @Mat_FinDok_DobDDVMK, @Mat_FinDok_Analitika, @Mat_FinDok_PlatenoKesh, @Mat_FinDok_Iznos10DDV, @Mat_FinDok_Osn0, @Mat_FinDok_Osn10  " & _
                 ") "

            Konekcija.Open()
            With cmd
                .CommandText = Sql
                .Connection = Konekcija
                .Parameters.AddWithValue("@Mat_FinDok_TipDok", cmb_vrsta_Dok.Value)
                .Parameters.AddWithValue("@Mat_FinDok_BrDok", NrDok)
                ' The date is sent as text in yyyy-MM-dd form, which MySQL accepts for a date
                ' column regardless of the machine's regional settings.
                .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_FinDok_Stavki", Stavkii)
                ' The account passed in as pro3 is stored here. On reload, load_Update puts this
                ' column into cmb_usluga, not into a field named after KontoPr2.
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2", pro3)
                .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", cmb_Dobavuvac.Value)
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", txt_fakturabr.Text)
                .Parameters.AddWithValue("@Mat_FinDok_Dena", txt_rokplacanje.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", txt_IznosFaktura.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", txt_Pren_DDV_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", txt_Pren_DDV18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", txt_Nab_VredBezDDV.Value)
                .Parameters.AddWithValue("@Mat_FinDok_FID", FIDB)
                .Parameters.AddWithValue("@Mat_FinDok_VlezIzlez", VlezIzlez)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Konto", cmb_Kamata.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Suma", txt_kamata.Value)

                .Parameters.AddWithValue("@Mat_FinDok_Osn5", txt_Osn_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn18", txt_Osn_18.Value)

                .Parameters.AddWithValue("@Mat_FinDok_DevTransFra", txt_transport_brdok.Text)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransKonto", cmb_transport.Value)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransIznos", txt_transport_Iznos.Value)

                .Parameters.AddWithValue("@Mat_FinDok_DevOsigFra", txt_osig_brfakture.Text)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigKonto", cmb_osiguruvanje.Value)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigIznos", txt_Osig_Iznos.Value)

                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoFra", txt_drugo_brdok.Text)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoKonto", cmb_Drugo.Value)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoIznos", txt_drugo_iznos.Value)

                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV5", txt_Transport_DDV5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV18", txt_Transport_DDV18.Value)

                ' The Orig_DDV columns receive the txt_Osig_* VAT amounts. load_Update reads them
                ' back into the same two controls.
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV5", txt_Osig_Iznos_DDV5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV18", txt_Osig_Iznos_DDV18.Value)

                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV5", txt_drugo_iznos_DDV5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV18", txt_drugo_iznos_DDV18.Value)

                .Parameters.AddWithValue("@Mat_FinDok_669", txt_669vk.Value)


                .Parameters.AddWithValue("@Mat_FinDok_5_Marza", txt_6695.Value)
                .Parameters.AddWithValue("@Mat_FinDok_18_Marza", txt_66918.Value)

                ' This flag comes from the caller rather than from chk_dob. load_Update sets
                ' chk_dob from the stored value, with 0 meaning unchecked.
                .Parameters.AddWithValue("@Mat_FinDok_DobDDVMK", dobDDVMK)
                .Parameters.AddWithValue("@Mat_FinDok_Analitika", cmb_Analitika.Value)
                .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", Kes)

                .Parameters.AddWithValue("@Mat_FinDok_Iznos10DDV", txt_Pren_DDV_10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn0", txt_Osn_0.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn10", txt_Osn_10.Value)

                .ExecuteNonQuery()
            End With

            Konekcija.Close()

        Catch ex As Exception
            MsgBox(ex.ToString())
        Finally
            ' Disposal runs whether or not the insert succeeded, so a connection left open after a
            ' failure is still released.
            If Konekcija IsNot Nothing Then Konekcija.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Runs when focus leaves the invoice total or one of the four taxable-base fields; leaving a
    ''' VAT field does not trigger it. The net value is the total minus the 5, 10 and 18 VAT
    ''' amounts. The control value is the total minus all VAT amounts and all bases. Example: total
    ''' 1180, VAT18 180, base18 1000 gives net 1000 and control 0, shown green. With base18 at 900
    ''' the control is 100, shown salmon. Any exception is swallowed, so steps after a failing one
    ''' are simply skipped.
    ''' </summary>
    Private Sub txt_IznosFaktura_Leave(sender As System.Object, e As System.EventArgs) Handles txt_IznosFaktura.Leave, txt_Osn_0.Leave, txt_Osn_10.Leave, txt_Osn_18.Leave, txt_Osn_5.Leave

        Try
            txt_Nab_VredBezDDV.Value = txt_IznosFaktura.Value - txt_Pren_DDV_5.Value - txt_Pren_DDV18.Value - txt_Pren_DDV_10.Value
            txt_kontrola.Value = (txt_IznosFaktura.Value) - (txt_Pren_DDV_5.Value + txt_Pren_DDV18.Value + txt_Pren_DDV_10.Value + txt_Osn_0.Value + txt_Osn_5.Value + txt_Osn_10.Value + txt_Osn_18.Value)
            If txt_kontrola.Value <> 0 Then
                txt_kontrola.Appearance.BackColor = System.Drawing.Color.LightSalmon

            Else
                txt_kontrola.Appearance.BackColor = System.Drawing.Color.LightGreen
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads the row whose Mat_FinDok_ID equals BRID and copies its columns into the form's
    ''' controls. If no row matches, the controls keep their current values and no message is shown.
    ''' </summary>
    Public Sub load_Update(BRID As Integer)
        Dim MySQLupdate As String
        ' The position of each column here is the index used by Item(n) below. Inserting or
        ' removing a column shifts every later index. Item(13) (FID) and Item(14) (ID) are
        ' selected but not copied to any control.
        MySQLupdate = " SELECT mat_findok.Mat_FinDok_KontoPr2, mat_findok.Mat_FinDok_DataDok, mat_findok.Mat_FinDok_TipDok," & _
                     " mat_findok.Mat_FinDok_BrDok, mat_findok.Mat_FinDok_Dobavuvac,  mat_findok.Mat_FinDok_BrFakturaVlez, mat_findok.Mat_FinDok_Dena," & _
                      " mat_findok.Mat_FinDok_IznosSoDDV, mat_findok.Mat_FinDok_IznosBezDDV, mat_findok.Mat_FinDok_Iznos5DDV, " & _
                      " mat_findok.Mat_FinDok_Iznos18DDV, mat_findok.Mat_FinDok_Osn5,  mat_findok.Mat_FinDok_Osn18, mat_findok.Mat_FinDok_FID, mat_findok.Mat_FinDok_ID, Mat_FinDok_Kamata_Konto, Mat_FinDok_Kamata_Suma,  " & _
                      " Mat_FinDok_DevTransFra, Mat_FinDok_DevTransKonto, Mat_FinDok_DevTransIznos, Mat_FinDok_DevOsigFra, Mat_FinDok_DevOsigKonto, Mat_FinDok_DevOsigIznos, Mat_FinDok_DevDrugoFra," & _
                      " Mat_FinDok_DevDrugoKonto, Mat_FinDok_DevDrugoIznos,  Mat_FinDok_Trans_DDV5, Mat_FinDok_Trans_DDV18, Mat_FinDok_Orig_DDV5," & _
                      " Mat_FinDok_Orig_DDV18, Mat_FinDok_Drugo_DDV5, Mat_FinDok_Drugo_DDV18, Mat_FinDok_669, Mat_FinDok_5_Marza, Mat_FinDok_18_Marza, Mat_FinDok_DobDDVMK , Mat_FinDok_Analitika, Mat_FinDok_PlatenoKesh ," & _
                      " Mat_FinDok_Iznos10DDV, Mat_FinDok_Osn10 , Mat_FinDok_Osn0  " & _
                      "FROM 	mat_findok WHERE mat_findok.Mat_FinDok_ID = " & BRID

        Dim Konekcija As MySqlConnection = Nothing
        Try
            Konekcija = New MySqlConnection(My.Settings.DBConnStr)
            Dim da_Nalogu As MySqlDataAdapter
            Dim ds_Nalogu As New DataSet
            Konekcija.Open()
            ds_Nalogu.Clear()
            Dim cmd As New MySqlCommand
            da_Nalogu = New MySqlDataAdapter(MySQLupdate, Konekcija)
            ' "Nalogu" is the only table filled into this new DataSet, so it is Tables(0) below.
            da_Nalogu.Fill(ds_Nalogu, "Nalogu")

            Konekcija.Close()

            If ds_Nalogu.Tables(0).Rows.Count > 0 Then

                cmb_usluga.Value = ds_Nalogu.Tables(0).Rows(0).Item(0)
                cmb_Dobavuvac.Value = ds_Nalogu.Tables(0).Rows(0).Item(4)
                cmb_data.Value = ds_Nalogu.Tables(0).Rows(0).Item(1)
                txt_BrDok.Value = ds_Nalogu.Tables(0).Rows(0).Item(3)
                cmb_vrsta_Dok.Value = ds_Nalogu.Tables(0).Rows(0).Item(2)
                ' Assigning a column to .Text converts it to String. A NULL value throws there, so
                ' the remaining assignments are skipped and the error goes to the message box.
                txt_fakturabr.Text = ds_Nalogu.Tables(0).Rows(0).Item(5)
                txt_IznosFaktura.Value = ds_Nalogu.Tables(0).Rows(0).Item(7)
                txt_Nab_VredBezDDV.Value = ds_Nalogu.Tables(0).Rows(0).Item(8)
                txt_Osn_18.Value = ds_Nalogu.Tables(0).Rows(0).Item(12)
                txt_Osn_5.Value = ds_Nalogu.Tables(0).Rows(0).Item(11)
                txt_Pren_DDV_5.Value = ds_Nalogu.Tables(0).Rows(0).Item(9)
                txt_Pren_DDV18.Value = ds_Nalogu.Tables(0).Rows(0).Item(10)
                txt_rokplacanje.Value = ds_Nalogu.Tables(0).Rows(0).Item(6)
                cmb_Kamata.Value = ds_Nalogu.Tables(0).Rows(0).Item(15)
                txt_kamata.Value = ds_Nalogu.Tables(0).Rows(0).Item(16)

                txt_transport_brdok.Text = ds_Nalogu.Tables(0).Rows(0).Item(17)
                cmb_transport.Value = ds_Nalogu.Tables(0).Rows(0).Item(18)
                txt_transport_Iznos.Value = ds_Nalogu.Tables(0).Rows(0).Item(19)

                txt_osig_brfakture.Text = ds_Nalogu.Tables(0).Rows(0).Item(20)
                cmb_osiguruvanje.Value = ds_Nalogu.Tables(0).Rows(0).Item(21)
                txt_Osig_Iznos.Value = ds_Nalogu.Tables(0).Rows(0).Item(22)

                txt_drugo_brdok.Text = ds_Nalogu.Tables(0).Rows(0).Item(23)
                cmb_Drugo.Value = ds_Nalogu.Tables(0).Rows(0).Item(24)
                txt_drugo_iznos.Value = ds_Nalogu.Tables(0).Rows(0).Item(25)

                txt_Transport_DDV5.Value = ds_Nalogu.Tables(0).Rows(0).Item(26)
                txt_Transport_DDV18.Value = ds_Nalogu.Tables(0).Rows(0).Item(27)

                txt_Osig_Iznos_DDV5.Value = ds_Nalogu.Tables(0).Rows(0).Item(28)
                txt_Osig_Iznos_DDV18.Value = ds_Nalogu.Tables(0).Rows(0).Item(29)

                txt_drugo_iznos_DDV5.Value = ds_Nalogu.Tables(0).Rows(0).Item(30)
                txt_drugo_iznos_DDV18.Value = ds_Nalogu.Tables(0).Rows(0).Item(31)

                txt_669vk.Value = ds_Nalogu.Tables(0).Rows(0).Item(32)
                txt_6695.Value = ds_Nalogu.Tables(0).Rows(0).Item(33)
                txt_66918.Value = ds_Nalogu.Tables(0).Rows(0).Item(34)

                ' Uses the first three characters of the account (Item 0). For example, "6601"
                ' gives "660" and shows the three margin fields and their labels. This method only
                ' ever makes them visible and never hides them. An account shorter than three
                ' characters makes Substring throw, which ends in the catch block.
                If ds_Nalogu.Tables(0).Rows(0).Item(0).ToString.Substring(0, 3) = "660" Then
                    txt_6695.Visible = True
                    lbl6695.Visible = True

                    txt_66918.Visible = True
                    lbl66918.Visible = True

                    txt_669vk.Visible = True
                    lbl669vk.Visible = True

                End If

                ' Any non-zero stored DobDDVMK value, for example 1, checks the box.
                If ds_Nalogu.Tables(0).Rows(0).Item(35) = 0 Then chk_dob.Checked = False Else chk_dob.Checked = True

                ' Analitika is the only column here read through NotNull, with "" passed as its
                ' fallback.
                cmb_Analitika.Value = NotNull(ds_Nalogu.Tables(0).Rows(0).Item(36), "")
                If ds_Nalogu.Tables(0).Rows(0).Item(37) = 0 Then chk_Plateno_Kesh.Checked = False Else chk_Plateno_Kesh.Checked = True

                ' The 10% VAT column and the two later bases are read from the end of the SELECT
                ' list. Osn10 is at index 39 and Osn0 at 40, the reverse of their order in the
                ' INSERT column list.
                txt_Pren_DDV_10.Value = ds_Nalogu.Tables(0).Rows(0).Item(38)
                txt_Osn_10.Value = ds_Nalogu.Tables(0).Rows(0).Item(39)
                txt_Osn_0.Value = ds_Nalogu.Tables(0).Rows(0).Item(40)
            End If

        Catch ex As Exception
            ' Query errors and the conversion errors from the assignments above are both reported
            ' here. Any controls set before the failure keep their new values.
            MsgBox(ex.ToString())
        Finally
            If Konekcija IsNot Nothing Then Konekcija.Dispose()
        End Try

    End Sub


End Class
