' Builds and shows a print preview of a pro-forma invoice or offer for one document at one sales
' point. A MySQL query collects the document's line items together with the customer's tax number,
' article photo, user signature and salesperson contact. That query and its two parameters are
' bound to the Telerik report's SQL data source. Captions and footer text are then set from the
' print-language setting, and the currency and price columns are shown or blanked according to
' this form's fields. Finally the configured report is handed to the ReportViewer. Option Compare
' Text makes the language Select Case matches case-insensitive, so "mk" also selects the MK
' branch.
Option Compare Text


Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    Public Sub Print_Pro_Faktura()

        ' Rows come from mat_stavki_isprat_out joined to klient on the customer ID, filtered by
        ' @Par_FID and @Par_Pr1 and ordered by Rbr so items print in entry order. Correlated
        ' subqueries add Art_ID, ArtFoto, the user's signature and a "name surname- phone"
        ' salesperson string per row.
        Dim Sel_Query As String = "" & _
"SELECT " & _
" Mat_Isprat_Out_Select, " & _
" Mat_Isprat_Out_ProdMesto, " & _
" Mat_Isprat_Out_Kupuvac, " & _
" Mat_Isprat_Out_TipDok, " & _
" Mat_Isprat_Out_Datum, " & _
" Mat_Isprat_Out_BrDok, " & _
" Mat_Isprat_Out_IspBr, " & _
" Mat_Isprat_Out_Rbr, " & _
" Mat_Isprat_Out_Sifra, " & _
" Mat_Isprat_Out_Naziv, " & _
" Mat_Isprat_Out_EdMera, " & _
" Mat_Isprat_Out_Kolicina, " & _
" Mat_Isprat_Out_CenaBezDDV, " & _
" Mat_Isprat_Out_CenaSoDDV, " & _
" Mat_Isprat_Out_RabatPos, " & _
" Mat_Isprat_Out_RabatDen, " & _
" Mat_Isprat_Out_ProdCenaBezDDV, " & _
" Mat_Isprat_Out_ProdCenaSoDDV, " & _
" Mat_Isprat_Out_ProdIznosBezDDV, " & _
" Mat_Isprat_Out_ProdIznosSoDDV, " & _
"Mat_Isprat_Out_PresmDDV, " & _
"Mat_Isprat_Out_Usluga, " & _
"Mat_Isprat_Out_DDVStapka, " & _
"Mat_Isprat_Out_FID, " & _
"Mat_Isprat_Out_User, " & _
"Mat_Isprat_Out_DateTimeRec, " & _
"Mat_Isprat_Out_Faktura, " & _
"Mat_Isprat_Out_RokDena, " & _
"Mat_Isprat_Out_DatumDO, " & _
"Mat_Isprat_Out_Clen32, " & _
"Mat_Isprat_Out_Opis, " & _
"Mat_Isprat_Out_Opis_Art_Opis, " & _
"Mat_Isprat_Out_GUI, " & _
"Mat_Isprat_Out_PaketKol, " & _
"Mat_Isprat_Out_Valuta, " & _
"Mat_Isprat_Out_Kurs, " & _
"Mat_Isprat_Out_Dev_Cena, " & _
"Mat_Isprat_Out_Dev_Iznos, " & _
"Mat_Isprat_Out_Kupuvac_Ime, " & _
"Mat_Isprat_Out_Kupuvac_Adresa, " & _
"Mat_Isprat_Out_Kupuvac_Mesto, " & _
"(SELECT art.Art_ID FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as Art_ID, " & _
"Mat_Isprat_Out_Opis_Faktura, " & _
"(SELECT art.Art_Foto FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as ArtFoto , " & _
"IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User )),(NULL),(SELECT	prg_user.User_Potpis FROM	prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User	)) AS potpis, " & _
"Mat_Isprat_Out_Col_Serija, " & _
"Mat_Isprat_Out_Col_Rok , " & _
"(SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist) as komercialist, " & _
"Klient_NrTatimor  " & _
" FROM mat_stavki_isprat_out,klient WHERE 	Mat_Isprat_Out_Kupuvac_ID = Klient_ID AND Mat_Isprat_Out_FID = @Par_FID AND  Mat_Isprat_Out_ProdMesto = @Par_Pr1  ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC ;"

        Dim Rpt As New Mat_EX_Print_Ispratnica

        Rpt.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Rpt.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Rpt.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Rpt.RPT_SQL.SelectCommand = Sel_Query
        ' The parameter names must match the @ placeholders in Sel_Query. Both values are passed
        ' as strings.
        Rpt.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@Par_FID", System.Data.DbType.String, Par_FID))
        Rpt.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@Par_Pr1", System.Data.DbType.String, Par_Pr1))

        ' This is a report expression evaluated per row, joining the customer's place and tax
        ' number with a space.
        Rpt.txt_KupVendiTel.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Mesto + ' ' + Fields.Klient_NrTatimor"


        ' No Case Else is present, so any other language value leaves the caption as designed in
        ' the report.
        Select Case My.Settings.Prg_Print_Jazik

            Case Is = "MK"

                Rpt.t_J_NazivDok.Value = "Про-Фактура  / Понуда: "

            Case Is = "SQ"

                Rpt.t_J_NazivDok.Value = "Pro-Faturë / Ofertë: "

            Case Is = "MKSQ"

                Rpt.t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_ProFaktura2Line

        End Select


        ' In currency mode the amount column shows the foreign amount with the currency code as
        ' its label. Otherwise the currency and rate labels are hidden along with the panel.
        If Par_Deviza = 1 Then

            Rpt.Panel_Deviza.Visible = True

            Rpt.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_Dev_Iznos"
            Rpt.t_J_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_Valuta"

        Else

            Rpt.Panel_Deviza.Visible = False

            Rpt.j_Valuta.Visible = False
            Rpt.j_kurs.Visible = False
            Rpt.t_Valutanolt.Visible = False
            Rpt.t_kursNolt.Visible = False

        End If

        ' A single space replaces the field expression, so these price cells print empty. This
        ' runs after the currency branch and overrides its t_IznosSoDDV expression.
        If Par_PrintCeniIsp Then

            Rpt.t_cenaBezDDV.Value = " "
            Rpt.t_CenaSo_DDV.Value = " "
            Rpt.t_IznosSoDDV.Value = " "
            Rpt.t_vredNaDDV.Value = " "

        End If


        ' Теext ако е чекиран чл.32

        Dim TekstCl32 As String = ""

        ' The notice starts with CRLF so it falls on its own line under the validity text. When
        ' Par_Clen32 is not 1 it stays empty and the footer is unchanged.
        If Par_Clen32 = 1 Then


            Select Case My.Settings.Prg_Print_Jazik

                Case Is = "MK"

                    TekstCl32 = Chr(13) + Chr(10) + "Сите Цени на Артиклите се прикажани без ДДВ."

                Case Is = "SQ"

                    TekstCl32 = Chr(13) + Chr(10) + "Të gjitha çmimet e artikujve jan PA TVSH"

                Case Is = "MKSQ"

                    TekstCl32 = Chr(13) + Chr(10) + "Сите Цени на Артиклите се прикажани без ДДВ.  /  Të gjitha çmimet e artikujve jan PA TVSH"

            End Select


        End If

        Select Case My.Settings.Prg_Print_Jazik

            Case Is = "MK"

                Rpt.t_J_TekstiPosht.Value = "Про-Фактура/Понуда важи 5 дена од датумот запишан на документот. " & TekstCl32

            Case Is = "SQ"

                Rpt.t_J_TekstiPosht.Value = "Pro-Fatura/Oferta vlen 5 ditë nga data e shënuar në dokument." & TekstCl32

            Case Is = "MKSQ"

                Rpt.t_J_TekstiPosht.Value = "Про-Фактура/Понуда важи 5 дена од датумот запишан на документот. " & Chr(13) + Chr(10) & "Pro-Fatura/Oferta vlen 5 ditë nga data e shënuar në dokument." & TekstCl32

        End Select

        ' N2 gives two decimals with group separators in the current culture, e.g. 1234.5 becomes
        ' "1,234.50" under en-US.
        Rpt.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")



        ' Wrapping the already configured instance lets the viewer render it with all changes made
        ' above.
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt

        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ' Rendering starts here, so it must come after ReportSource and ViewMode are set.
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
