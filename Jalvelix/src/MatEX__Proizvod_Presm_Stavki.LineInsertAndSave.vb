' Recomputes sale-price figures for the grid row that has focus, writes stock-in lines to
' mat_stavki_in one row per call, builds a time-based key, and drives the save button.
' Btn_Snimi_Click first checks DG4 through Kontrollo, then calls Art_Ndrim_Cmim and Incizo_BTN_F9,
' and closes the form only when snimanje_Greska is not set. Matematika_DDVMK_14 keeps its results
' in form-level M_ fields, so they still hold the last row's values after it returns.
' Insert_Incizo_Stavki opens and disposes its own connection for every row it writes.
Option Compare Text
Imports MySql.Data.MySqlClient

Partial Public Class MatEX__Proizvod_Presm_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when txt_PR1_konto starts with 633 or 630, and that text needs at least three
    ''' characters or Substring throws before the check.
    ''' </summary>
    Sub Matematika_DDVMK_14()
        ' Bidejki MK vo DDV 17-18% nema podeleni 14.00%
        If txt_PR1_konto.Text.Substring(0, 3) = "633" Or txt_PR1_konto.Text.Substring(0, 3) = "630" Then


            ' Only the row that has focus is recomputed; every other row keeps its figures.
            Dim i As Integer = DG.CurrentRow.Index

            ' Only the quantity is checked as numeric. A non-numeric cost, rate or price makes
            ' CDbl throw, the Catch shows it, and the row keeps its old values, since no cell is
            ' written until every value has been read.
            If IsNumeric(DG.Item(4, i).Value) Then  'Кол, Трошоци , Прод.Цена со ДДВ, Промени если има

                Try
                    M_kolicina = CDbl(DG.Item(4, i).Value)
                    M_Edin_Cena_so_Troshak = CDbl(DG.Item(7, i).Value)
                    M_Stapka_DDV = CDbl(DG.Item(10, i).Value)  ''Промени
                    M_Prod_CenaSODDV = CDbl(DG.Item(14, i).Value) ''Промени

                    ' The VAT-inclusive price is taken as given and the net price is backed out of
                    ' it: 118 at rate 18 gives 118 / 1.18 = 100.
                    M_ProdCenaBezDDV = M_Prod_CenaSODDV / CDbl((1 + M_Stapka_DDV / 100))


                    ' With quantity 3 and the figures above, the net amount is 300 and the gross
                    ' amount is 354.
                    M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina


                    ' Margin is net sale price minus unit cost with expenses, so cost 80 gives 20,
                    ' and 100 * 20 / 80 = 25 percent. A zero cost gives Infinity or NaN for the
                    ' percent instead of an exception, and that value goes to column 11.
                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_so_Troshak
                    M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_so_Troshak) / M_Edin_Cena_so_Troshak
                    ' Each result passes through NUmDec2 with 4 before it is stored, and column 14
                    ' is written back from the value just read from it.
                    DG.Item(11, i).Value = Funkcionet_Perbashketa.NUmDec2(M_Marza_Pos, 4) '' Маржа %
                    DG.Item(12, i).Value = Funkcionet_Perbashketa.NUmDec2(M_Marza_Den, 4) '' Маржа Ден
                    DG.Item(13, i).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCenaBezDDV, 4) '' Цена без ДДВ
                    DG.Item(14, i).Value = Funkcionet_Perbashketa.NUmDec2(M_Prod_CenaSODDV, 4) '' Цена со ДДВ
                    DG.Item(15, i).Value = Funkcionet_Perbashketa.NUmDec2(M_Prod_IznosBezDDV, 4) '' Износ без ДДВ
                    DG.Item(16, i).Value = Funkcionet_Perbashketa.NUmDec2(M_Prod_IznosSoDDV, 4) '' Износ со ДДВ

                    ' Per-unit VAT is the gross price minus the net price, 18 in the example, and
                    ' column 18 holds that times the quantity, 54.
                    DG.Item(17, i).Value = Funkcionet_Perbashketa.NUmDec2(M_Prod_CenaSODDV - M_ProdCenaBezDDV, 4) '' ДДВ
                    DG.Item(18, i).Value = Funkcionet_Perbashketa.NUmDec2((M_Prod_CenaSODDV - M_ProdCenaBezDDV) * M_kolicina, 4) '' ДДВ Износ

                    ' Only a negative money margin marks the cells, and a zero margin gets
                    ' LightGray. A row that turns positive on a later recompute is reset to
                    ' LightGray, while columns 17 and 18 are never recoloured.
                    If M_Marza_Den < 0 Then
                        DG.Item(11, i).Style.BackColor = Color.LightSalmon
                        DG.Item(12, i).Style.BackColor = Color.LightSalmon
                        DG.Item(13, i).Style.BackColor = Color.LightSalmon
                        DG.Item(14, i).Style.BackColor = Color.LightSalmon
                        DG.Item(15, i).Style.BackColor = Color.LightSalmon
                        DG.Item(16, i).Style.BackColor = Color.LightSalmon

                    Else
                        DG.Item(11, i).Style.BackColor = Color.LightGray
                        DG.Item(12, i).Style.BackColor = Color.LightGray
                        DG.Item(13, i).Style.BackColor = Color.LightGray
                        DG.Item(14, i).Style.BackColor = Color.LightGray
                        DG.Item(15, i).Style.BackColor = Color.LightGray
                        DG.Item(16, i).Style.BackColor = Color.LightGray
                    End If
                Catch ex As Exception
                    ' A throw at column 7 or later leaves the M_ fields read before it updated and
                    ' the rest holding the previous row's values.
                    MsgBox(ex.ToString)

                End Try
            End If


        End If

    End Sub

    ''' <summary>
    ''' Writes one row to mat_stavki_in per call on its own connection. Any error is passed on to
    ''' the caller, whose per-row Catch in Incizo_BTN_F9 shows it and stops the save.
    ''' </summary>
    Sub Insert_Incizo_Stavki(ByVal pr2 As String, ByVal brdok As Integer, ByVal tipdokID As String, ByVal dob As String, ByVal brfakt As String, ByVal osn5 As Double, ByVal osn18 As Double, ByVal osn0 As Double, ByVal S_data As Date, ByVal Mat_ST_IN_Rbr As Integer, ByVal Mat_ST_IN_Sifra As String, ByVal Mat_ST_IN_EdMera As String, ByVal Mat_ST_IN_Kol As Double, ByVal Mat_ST_IN_KCenaBezDDV As Double, ByVal Mat_ST_IN_KCenaSoDDV As Double, ByVal Mat_ST_IN_KRabatPos As Double, ByVal Mat_ST_IN_KRabatDen As Double, ByVal Mat_ST_IN_KcenaBezDDVBezTrosh As Double, ByVal Mat_ST_IN_KVkupToshak As Double, ByVal Mat_ST_IN_KEdinCenBezDDV As Double, ByVal Mat_ST_IN_KEdinCenaSoDDV As Double, ByVal Mat_ST_IN_KIznosBezDDV As Double, ByVal Mat_ST_IN_KIznosSoDDV As Double, ByVal Mat_ST_IN_KEdinDDVVlez As Double, ByVal Mat_ST_IN_KIznosDDVVlez As Double, ByVal Mat_ST_IN_DDVStapka As Double, ByVal Mat_ST_IN_MarzaPer As Double, ByVal Mat_ST_IN_MarzaDen As Double, ByVal Mat_ST_IN_PCenaBezDDV As Double, ByVal Mat_ST_IN_PCenaSoDDV As Double, ByVal Mat_ST_IN_PIznosBezDDV As Double, ByVal Mat_ST_IN_PIznosSoDDV As Double, ByVal Mat_ST_IN_PDDVEdinIzlez As Double, ByVal Mat_ST_IN_PDDVIznosIzlez As Double, ByVal Mat_ST_IN_RokPlac As Integer, ByVal Mat_ST_IN_FID As String, ByVal Mat_ST_IN_VI As Char, ByVal Mat_ST_IN_User As String, ByVal Mat_ST_IN_DataTimeRec As DateTime, ByVal Ora As String)
        Try
            ' The Using block disposes the connection whether ExecuteNonQuery succeeds or throws.
            Using cn As New MySqlConnection(My.Settings.DBConnStr)

            Dim command As New MySqlCommand
            Dim str As String = "INSERT INTO mat_stavki_in ( Mat_ST_IN_TipDok, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrDok, Mat_ST_IN_BrFaktura, Mat_ST_IN_Osnovica5, Mat_ST_IN_Osnovica18, Mat_ST_IN_Osnovica0, Mat_ST_IN_Datum, " & _
                                " Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_KCenaSoDDV, Mat_ST_IN_KRabatPos, Mat_ST_IN_KRabatDen, " & _
                                " Mat_ST_IN_KEdinCenBezDDVBezTrosh, Mat_ST_IN_KVkupTrosak, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, Mat_ST_IN_KEdinDDVVlez, Mat_ST_IN_KIznosDDVVlez, " & _
                                " Mat_ST_IN_DDVStapka, Mat_ST_IN_MarzaPer, Mat_ST_IN_MarzaDen, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_PIznosBezDDV, Mat_ST_IN_PIznosSoDDV, Mat_ST_IN_PDDVEdinIzlez, Mat_ST_IN_PDDVIznosIzlez, Mat_ST_IN_FID, " & _
                                "  Mat_ST_IN_RokPlac, Mat_ST_IN_User, Mat_ST_IN_DataTimeRec, Mat_ST_IN_VI  )  " & _
                                "VALUES (  @Mat_ST_IN_TipDok, @Mat_ST_IN_Pr1, @Mat_ST_IN_Dobavuvac, @Mat_ST_IN_BrDok, @Mat_ST_IN_BrFaktura, @Mat_ST_IN_Osnovica5, @Mat_ST_IN_Osnovica18, @Mat_ST_IN_Osnovica0, @Mat_ST_IN_Datum, " & _
                                "@Mat_ST_IN_Rbr, @Mat_ST_IN_Sifra, @Mat_ST_IN_EdMera, @Mat_ST_IN_Kol, @Mat_ST_IN_KCenaBezDDV, @Mat_ST_IN_KCenaSoDDV, @Mat_ST_IN_KRabatPos, @Mat_ST_IN_KRabatDen, " & _
                                "@Mat_ST_IN_KEdinCenBezDDVBezTrosh, @Mat_ST_IN_KVkupTrosak, @Mat_ST_IN_KEdinCenBezDDV, @Mat_ST_IN_KIznosBezDDV, @Mat_ST_IN_KIznosSoDDV, @Mat_ST_IN_KEdinDDVVlez, @Mat_ST_IN_KIznosDDVVlez, " & _
                                " @Mat_ST_IN_DDVStapka, @Mat_ST_IN_MarzaPer, @Mat_ST_IN_MarzaDen, @Mat_ST_IN_PCenaBezDDV, @Mat_ST_IN_PCenaSoDDV, @Mat_ST_IN_PIznosBezDDV, @Mat_ST_IN_PIznosSoDDV, @Mat_ST_IN_PDDVEdinIzlez, @Mat_ST_IN_PDDVIznosIzlez, @Mat_ST_IN_FID, " & _
                                "  @Mat_ST_IN_RokPlac, @Mat_ST_IN_User, @Mat_ST_IN_DataTimeRec, @Mat_ST_IN_VI  ) "
            cn.Open()
            With command
                .CommandText = str
                .Connection = cn

                ' Parameters are bound by name, so their order need not follow the column list,
                ' but each placeholder in the INSERT needs exactly one AddWithValue.
                .Parameters.AddWithValue("@Mat_ST_IN_TipDok", tipdokID)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr1", pr2)
                .Parameters.AddWithValue("@Mat_ST_IN_Dobavuvac", dob)
                .Parameters.AddWithValue("@Mat_ST_IN_BrDok", brdok)
                .Parameters.AddWithValue("@Mat_ST_IN_BrFaktura", brfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica5", osn5)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica18", osn18)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica0", osn0)
                ' Ora is joined to the format string, so it is read as format codes applied to
                ' S_data and not as literal text. For example, Ora "HH:mm:ss" gives the date
                ' followed by S_data's own time of day.
                .Parameters.AddWithValue("@Mat_ST_IN_Datum", Format(S_data, "yyyy-MM-dd " & Ora))
                .Parameters.AddWithValue("@Mat_ST_IN_Rbr", Mat_ST_IN_Rbr)
                .Parameters.AddWithValue("@Mat_ST_IN_Sifra", Mat_ST_IN_Sifra)
                .Parameters.AddWithValue("@Mat_ST_IN_EdMera", Mat_ST_IN_EdMera)
                .Parameters.AddWithValue("@Mat_ST_IN_Kol", Mat_ST_IN_Kol)
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaBezDDV", Mat_ST_IN_KCenaBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaSoDDV", Mat_ST_IN_KCenaSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatPos", Mat_ST_IN_KRabatPos)
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatDen", Mat_ST_IN_KRabatDen)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDVBezTrosh", Mat_ST_IN_KcenaBezDDVBezTrosh)
                .Parameters.AddWithValue("@Mat_ST_IN_KVkupTrosak", Mat_ST_IN_KVkupToshak)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDV", Mat_ST_IN_KEdinCenBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosBezDDV", Mat_ST_IN_KIznosBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosSoDDV", Mat_ST_IN_KIznosSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinDDVVlez", Mat_ST_IN_KEdinDDVVlez)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosDDVVlez", Mat_ST_IN_KIznosDDVVlez)
                .Parameters.AddWithValue("@Mat_ST_IN_DDVStapka", Mat_ST_IN_DDVStapka)
                .Parameters.AddWithValue("@Mat_ST_IN_FID", Mat_ST_IN_FID)
                .Parameters.AddWithValue("@Mat_ST_IN_VI", Mat_ST_IN_VI)
                .Parameters.AddWithValue("@Mat_ST_IN_User", Mat_ST_IN_User)
                .Parameters.AddWithValue("@Mat_ST_IN_DataTimeRec", Mat_ST_IN_DataTimeRec)
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaPer", Mat_ST_IN_MarzaPer)
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaDen", Mat_ST_IN_MarzaDen)
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaBezDDV", Mat_ST_IN_PCenaBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaSoDDV", Mat_ST_IN_PCenaSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PIznosBezDDV", Mat_ST_IN_PIznosBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PIznosSoDDV", Mat_ST_IN_PIznosSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVEdinIzlez", Mat_ST_IN_PDDVEdinIzlez)
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVIznosIzlez", Mat_ST_IN_PDDVIznosIzlez)
                .Parameters.AddWithValue("@Mat_ST_IN_RokPlac", Mat_ST_IN_RokPlac)
                ' No transaction is opened here, so each call's insert stands on its own.
                .ExecuteNonQuery()
            End With
            cn.Close()
            End Using
        Catch ex As Exception
            ' Throw without an argument passes the exception on with its original stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Formats the current local time with separators and then strips the dashes, spaces and
    ''' colons, giving yyyyMMddHHmmss; for example, 09:05:03 ends the key in 090503. Two calls
    ''' within the same second return the same key.
    ''' </summary>
    Function Krijo_FID() As String
        Dim pom As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        pom = pom.Replace("-", "")
        pom = pom.Replace(" ", "")
        pom = pom.Replace(":", "")
        Return pom
    End Function


    ''' <summary>
    ''' The save runs in a fixed order: validation, then Art_Ndrim_Cmim, then Incizo_BTN_F9.
    ''' </summary>
    Private Sub Btn_Snimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Snimi.Click

        ' A failed check returns before either save step is called.
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци . . . ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        Call Art_Ndrim_Cmim()
        Call Incizo_BTN_F9()
        ' A line that could not be written has ended the save with its message; the form then
        ' stays open.
        If snimanje_Greska Then Exit Sub
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns False when any DG4 row has LightSalmon as its row default back colour. Cells
    ''' coloured one by one are not seen, because only DefaultCellStyle is read, and an empty DG4
    ''' passes.
    ''' </summary>
    Function Kontrollo() As Boolean
        ' A setting value of 3 turns the check off, so the save proceeds whatever DG4 shows.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then Return True

        ' An exception during the scan is swallowed and the method falls through to True, so the
        ' save goes on.
        Try
            Dim i As Integer
            For i = 0 To DG4.Rows.Count - 1
                If DG4.Rows(i).DefaultCellStyle.BackColor = Color.LightSalmon Then
                    Return False
                End If
            Next
        Catch ex As Exception

        End Try

        Return True
    End Function

End Class
