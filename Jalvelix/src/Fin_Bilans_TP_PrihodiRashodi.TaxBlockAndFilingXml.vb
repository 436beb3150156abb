' Derives a profit-tax block on the form from income-statement fields, and writes the statement
' out as an XML annual-account filing in the temp folder. Whenever a23 changes, the handler copies
' d23 and d24 into a01 and a02 and totals a04 through a19 into a03. It then picks the tax base a20
' and, unless a20 is negative, fills a21 through a32 from it and the rate in
' Variables.Bilans_Danok_na_Dobivka. createxml reads d01 to d36, txt_Mat, txt_Mes, the
' working-year setting and the SPD_ID1 / SPD_SHUMA1 pair, and writes one file named by the working
' year. The two methods share only the form's controls, and createxml exports the d fields as they
' stand without calling the handler.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms
Imports Jalvelix.BL
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.IO
Imports Jalvelix.CL
Imports System.Data.OleDb
Imports System.Xml
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient

Partial Public Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each step reads values set by the step before it, so the statement order matters: a01, a02
    ''' and a03 must be set before a20, and a21, a26 and a27 before a25, a30 and a32. A base of
    ''' exactly zero takes the second branch and computes normally.
    ''' </summary>
    Private Sub a23_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles a23.ValueChanged
        ' a01 and a02 are not taken from user input here: they mirror d23 and d24 each time the
        ' handler runs.
        a01.Value = d23.Value
        a02.Value = d24.Value

        ' a03 is the sum of the sixteen fields a04 to a19, and it is recomputed on every call, so
        ' any value typed into a03 is overwritten.
        a03.Value = a04.Value + a05.Value + a06.Value + a07.Value + a08.Value + a09.Value + a10.Value + a11.Value + a12.Value + a13.Value + a14.Value + a15.Value + a16.Value + a17.Value + a18.Value + a19.Value

        ' If a01 is not positive, a20 starts from a03 alone, and the a02 block below replaces it
        ' when there is a loss.
        If a01.Value > 0 And a03.Value > 0 Then
            ' Both positive: with a01 = 2000 and a03 = 500, a20 = 2500.
            a20.Value = a01.Value + a03.Value

        ElseIf a01.Value > 0 Then
            a20.Value = a01.Value

        Else
            a20.Value = a03.Value
        End If

        ' When a02 is positive, this block overrides a20 and drops a01: with a02 = 300 and a03 =
        ' 1000, a20 becomes 700, and with a02 = 300 and a03 = 0, it becomes -300.
        If a02.Value > 0 And a03.Value > 0 Then
            a20.Value = a03.Value - a02.Value
        ElseIf a02.Value > 0 Then
            ' a02 - (a02 + a02) equals -a02, e.g. 500 - 1000 = -500, which sends the next check
            ' into the zeroing branch.
            a20.Value = a02.Value - (a02.Value + a02.Value)
        End If

        ' A negative base zeroes a21 through a30, so a32 reduces to -a31.
        If a20.Value < 0 Then
            a21.Value = 0
            a22.Value = 0
            a23.Value = 0
            a24.Value = 0
            a25.Value = 0
            a26.Value = 0
            a27.Value = 0
            a28.Value = 0
            a29.Value = 0
            a30.Value = 0
            a32.Value = a30.Value - a31.Value
        Else
            ' a21 sums the four deductions a22, a22a, a23 and a24, including the field whose
            ' change fires this handler.
            a21.Value = a22.Value + a22a.Value + a23.Value + a24.Value
            a25.Value = a20.Value - a21.Value
            ' Percentage rate: with a25 = 10000 and a rate of 10, a26 = 10000 * 10 / 100 = 1000.
            a26.Value = (a25.Value * Variables.Bilans_Danok_na_Dobivka) / 100
            a27.Value = a28.Value + a29.Value
            ' a30 is the tax after subtracting a27 (a28 + a29), and a32 then subtracts a31;
            ' neither result is clamped, so both can go negative.
            a30.Value = a26.Value - a27.Value
            a32.Value = a30.Value - a31.Value
        End If
    End Sub
    Private Sub UltraTabControl1_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles UltraTabControl1.SelectedTabChanged

    End Sub

    ''' <summary>
    ''' Writes the filing as plain text lines, with no XML writer involved, so element nesting and
    ''' quoting depend entirely on the literal strings below. The file name depends only on
    ''' My.Settings.Prg_Rabotna_Godina, so a second export for the same year replaces the first.
    ''' </summary>
    Public Sub createxml()
        ' Deleting the old file first makes the Exists check below false, so the write block runs
        ' once the delete succeeds.
        If (System.IO.File.Exists(System.IO.Path.GetTempPath() + "\" + "XML_" + My.Settings.Prg_Rabotna_Godina + ".XML")) Then
            System.IO.File.Delete(System.IO.Path.GetTempPath() + "\" + "XML_" + My.Settings.Prg_Rabotna_Godina + ".XML")
        End If
        Dim vFileName As String = System.IO.Path.GetTempPath() + "\" + "XML_" + My.Settings.Prg_Rabotna_Godina + ".XML"
        Dim Ini As New IniFile()
        Dim cVrInsert As String = ""
        Dim cVrValues As String = ""
        If (System.IO.File.Exists(vFileName)) = False Then
            ' File.CreateText opens the file for UTF-8 text and returns the writer used for every
            ' line below.
            Dim sw As System.IO.StreamWriter = System.IO.File.CreateText(vFileName)
            ' Root element: LEID comes from txt_Mat, WorkingMonths from txt_Mes and Year from the
            ' working-year setting; the type, document, period and operation IDs are fixed
            ' literals.
            sw.WriteLine("<AnnualAccount xmlns=""http://e-submit.crm.com.mk/aaol"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" AATypeID=""22"" DocTypeID=""110"" LEID=""" + txt_Mat.Text.ToString + """ Period=""1"" StatChangeTypeID=""1"" UnitID="""" WorkingMonths=""" + txt_Mes.Text.ToString + """ Year=""" + My.Settings.Prg_Rabotna_Godina + """>")
            sw.WriteLine("  <Operation ID=""550"">")
            sw.WriteLine("  <Form xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns=""http://e-submit.crm.com.mk/aaol"" ID=""16"" xsi:type=""form-16"">")
            ' Form 16 gets one AOP element for each d field whose value is nonzero, with the AOP
            ' ID equal to the field's number; a zero field, e.g. d05 = 0, produces no AOP ID 5
            ' element at all.
            If d01.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""1"" Current=""" & d01.Value & """ xsi:type=""aop-form-16""/>")

            End If

            If d02.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""2"" Current=""" & d02.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d03.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""3"" Current=""" & d03.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d04.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""4"" Current=""" & d04.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d05.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""5"" Current=""" & d05.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d06.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""6"" Current=""" & d06.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d07.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""7"" Current=""" & d07.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d08.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""8"" Current=""" & d08.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d09.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""9"" Current=""" & d09.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d10.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""10"" Current=""" & d10.Value & """ xsi:type=""aop-form-16""/>")

            End If

            If d11.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""11"" Current=""" & d11.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d12.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""12"" Current=""" & d12.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d13.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""13"" Current=""" & d13.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d14.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""14"" Current=""" & d14.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d15.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""15"" Current=""" & d15.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d16.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""16"" Current=""" & d16.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d17.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""17"" Current=""" & d17.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d18.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""18"" Current=""" & d18.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d19.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""19"" Current=""" & d19.Value & """ xsi:type=""aop-form-16""/>")

            End If

            If d20.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""20"" Current=""" & d20.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d21.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""21"" Current=""" & d21.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d22.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""22"" Current=""" & d22.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d23.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""23"" Current=""" & d23.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d24.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""24"" Current=""" & d24.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d25.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""25"" Current=""" & d25.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d26.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""26"" Current=""" & d26.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d27.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""27"" Current=""" & d27.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d28.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""28"" Current=""" & d28.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d29.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""29"" Current=""" & d29.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d30.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""30"" Current=""" & d30.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d31.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""31"" Current=""" & d31.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d32.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""32"" Current=""" & d32.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d33.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""33"" Current=""" & d33.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d34.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""34"" Current=""" & d34.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d35.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""35"" Current=""" & d35.Value & """ xsi:type=""aop-form-16""/>")

            End If
            If d36.Value = 0 Then
            Else
                sw.WriteLine("    <AOP ID=""36"" Current=""" & d36.Value & """ xsi:type=""aop-form-16""/>")

            End If
            sw.WriteLine("    </Form>")
            ' Form 31 carries a single AOP whose ID and amount come from SPD_ID1 and SPD_SHUMA1;
            ' unlike form 16, it is written even when the amount is zero.
            sw.WriteLine("  <Form xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns=""http://e-submit.crm.com.mk/aaol"" ID=""31"" xsi:type=""form-31"">")
            sw.WriteLine("<AOP ID=""" & SPD_ID1.Value.ToString & """ Current=""" & SPD_SHUMA1.Value.ToString & """ xsi:type=""aop-form-31""/>")

            sw.WriteLine("    </Form>")
            sw.WriteLine("</Operation>")
            ' A fixed declaration statement is written after the Operation element in every
            ' generated file.
            sw.WriteLine("  <Statement>Изјавувам, под морална, материјална и кривична одговорност, дека податоците во годишната сметка се точни и вистинити.</Statement>")

            sw.WriteLine("</AnnualAccount>")

            ' Flush and Close push the buffered lines to disk and release the file; until Close,
            ' the file stays held by this writer.
            sw.Flush()
            sw.Close()
        End If
    End Sub

End Class
