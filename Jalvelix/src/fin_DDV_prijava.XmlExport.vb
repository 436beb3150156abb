' Builds an XML document with root element ddv_04_2021 from the form's date pickers, numeric
' editors, two checkboxes and three invoice grids, then copies it to a folder the user picks.
' createxml first writes the file to the temp folder and then copies it, so the temp copy is the
' one actually generated. The output order is fixed: header, period dates, inputs 01 to 32, the
' refund flags and small table, then three repeating invoice sections and finally the preparer and
' responsible-person blocks from My.Settings. Par_Kvartal must be set before createxml runs,
' because it is part of both the temp and the output file names. The IPDO_Vkupno handler keeps a11
' equal to that total, so input11 matches vkupno_neto.
Option Compare Text

Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Data.Common
Imports System.Text

Partial Public Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Caller-supplied period label, appended to both file names; createxml does not set it.
    ''' </summary>
    Public Property Par_Kvartal As String
    Public Sub createxml()
        ' Grid row indexes; each written row's rowname attribute is its grid index, so skipped
        ' rows leave gaps (e.g. rows 0 and 2 written, row 1 skipped gives rowname 0 and 2).
        Dim Rb_Zal_1, Rb_IPDO_1, Rb_IPDO_P_1 As Integer
        ' Par_Rok first holds the filing deadline, then is reused as a scratch variable for every
        ' invoice date in the three loops.
        Dim Par_OD, Par_Do, Par_Rok As Date

        ' Removes any earlier temp file so the existence test below passes and a fresh document is
        ' written; a locked file makes File.Delete throw out of createxml.
        If System.IO.File.Exists(System.IO.Path.GetTempPath & "\DDV_" & My.Settings.Firma_Emri & "_" & Par_Kvartal & ".XML") = True Then
            System.IO.File.Delete(System.IO.Path.GetTempPath & "\DDV_" & My.Settings.Firma_Emri & "_" & Par_Kvartal & ".XML")
        End If

        Dim FILE_NAME As String = System.IO.Path.GetTempPath & "\DDV_" & My.Settings.Firma_Emri & "_" & Par_Kvartal & ".XML"
        If System.IO.File.Exists(FILE_NAME) = False Then
            Par_OD = cmb_OD.Value
            Par_Do = cmb_Do.Value
            Par_Rok = cmb_rok.Value

            ' File.CreateText writes UTF-8 without a byte order mark, matching the encoding in the
            ' declaration; the Using block closes the file even if a grid value throws midway.
            Using objWriter As System.IO.StreamWriter = System.IO.File.CreateText(FILE_NAME)
            objWriter.WriteLine("<?xml version=""1.0"" encoding=""UTF-8""?>")
            objWriter.WriteLine("  <ddv_04_2021>")

            objWriter.WriteLine("  <danocen_mk>mk</danocen_mk>")
            objWriter.WriteLine("  <edb>" + My.Settings.Firma_EDB + "</edb>")
            objWriter.WriteLine("  <datumpriem></datumpriem>")
            objWriter.WriteLine("  <ujp_prijava_broj></ujp_prijava_broj>")
            ' SecurityElement.Escape turns &, <, >, quotes and apostrophes in the company name
            ' into XML entities so the element stays well formed.
            objWriter.WriteLine("  <naziv>" + System.Security.SecurityElement.Escape(My.Settings.Firma_Emri) + "</naziv>")
            objWriter.WriteLine("  <telefon>" + My.Settings.Firma_Tel + "</telefon>")
            objWriter.WriteLine("  <email>" + My.Settings.Firma_email + "</email>")
            ' Dates are written day/month/year without zero padding, e.g. 5 March 2021 becomes
            ' "5/3/2021"; the same format is used for every date in the file.
            objWriter.WriteLine("  <datumod>" & Par_OD.Day & "/" & Par_OD.Month & "/" & Par_OD.Year & "</datumod>")
            objWriter.WriteLine("  <datumdo>" & Par_Do.Day & "/" & Par_Do.Month & "/" & Par_Do.Year & "</datumdo>")
            objWriter.WriteLine("  <rok_podnesuvanje>" & Par_Rok.Day & "/" & Par_Rok.Month & "/" & Par_Rok.Year & "</rok_podnesuvanje>")
            objWriter.WriteLine("  <ispravka>false</ispravka>")
            objWriter.WriteLine("  <broj_ispravka></broj_ispravka>")
            ' Values are converted with ToString under the current culture, so the decimal
            ' separator in the XML follows the machine's regional settings.
            objWriter.WriteLine("  <input01>" + a1.Value.ToString + "</input01>")
            objWriter.WriteLine("  <input02>" + a2.Value.ToString + "</input02>")
            objWriter.WriteLine("  <input03>" + a3.Value.ToString + "</input03>")
            objWriter.WriteLine("  <input04>" + a4.Value.ToString + "</input04>")
            objWriter.WriteLine("  <input05>" + a5.Value.ToString + "</input05>")
            objWriter.WriteLine("  <input06>" + a6.Value.ToString + "</input06>")
            objWriter.WriteLine("  <input07>" + a7.Value.ToString + "</input07>")
            objWriter.WriteLine("  <input08>" + a8.Value.ToString + "</input08>")
            objWriter.WriteLine("  <input09>" + a9.Value.ToString + "</input09>")
            objWriter.WriteLine("  <input10>" + a10.Value.ToString + "</input10>")
            objWriter.WriteLine("  <input11>" + a11.Value.ToString + "</input11>")
            objWriter.WriteLine("  <input12>" + a12.Value.ToString + "</input12>")
            objWriter.WriteLine("  <input13>" + a13.Value.ToString + "</input13>")
            objWriter.WriteLine("  <input14>" + a14.Value.ToString + "</input14>")
            objWriter.WriteLine("  <input15>" + a15.Value.ToString + "</input15>")
            objWriter.WriteLine("  <input16>" + a16.Value.ToString + "</input16>")
            objWriter.WriteLine("  <input17>" + a17.Value.ToString + "</input17>")
            objWriter.WriteLine("  <input18>" + a18.Value.ToString + "</input18>")
            objWriter.WriteLine("  <input19>" + a19.Value.ToString + "</input19>")
            objWriter.WriteLine("  <input20>" + a20.Value.ToString + "</input20>")
            ' a11 is driven by IPDO_Vkupno through the ValueChanged handler at the end of the
            ' class.
            objWriter.WriteLine("  <input21>" + a21.Value.ToString + "</input21>")
            objWriter.WriteLine("  <input22>" + a22.Value.ToString + "</input22>")
            objWriter.WriteLine("  <input23>" + a23.Value.ToString + "</input23>")
            objWriter.WriteLine("  <input24>" + a24.Value.ToString + "</input24>")
            objWriter.WriteLine("  <input25>" + a25.Value.ToString + "</input25>")
            objWriter.WriteLine("  <input26>" + a26.Value.ToString + "</input26>")
            objWriter.WriteLine("  <input27>" + a27.Value.ToString + "</input27>")
            objWriter.WriteLine("  <input28>" + a28.Value.ToString + "</input28>")
            objWriter.WriteLine("  <input29>" + a29.Value.ToString + "</input29>")
            objWriter.WriteLine("  <input30>" + a30.Value.ToString + "</input30>")
            objWriter.WriteLine("  <input31>" + a31.Value.ToString + "</input31>")
            objWriter.WriteLine("  <input32>" + a32.Value.ToString + "</input32>")
            ' Checkbox states are mapped to the lowercase literals true and false that the schema
            ' text expects.
            If c31.Checked = False Then
                objWriter.WriteLine("      <vrakanje>false</vrakanje>")
            Else
                objWriter.WriteLine("      <vrakanje>true</vrakanje>")
            End If
            If c32.Checked = True Then
                objWriter.WriteLine("      <otstapuvanje>true</otstapuvanje>")
            Else
                objWriter.WriteLine("      <otstapuvanje>false</otstapuvanje>")
            End If
            objWriter.WriteLine("      <input1>" + p1.Value.ToString + "</input1>")
            objWriter.WriteLine("      <input2>" + p2.Value.ToString + "</input2>")
            objWriter.WriteLine("      <input3>" + p3.Value.ToString + "</input3>")
            objWriter.WriteLine("      <input4>" + p4.Value.ToString + "</input4>")
            objWriter.WriteLine("      <input5>" + p5.Value.ToString + "</input5>")
            objWriter.WriteLine("      <input6>" + p6.Value.ToString + "</input6>")
            ' drugo_opis is always emitted empty, while its amount comes from p7.
            objWriter.WriteLine("      <drugo_opis></drugo_opis>")
            objWriter.WriteLine("      <drugo_iznos>" + p7.Value.ToString + "</drugo_iznos>")
            objWriter.WriteLine("      <vkupno_tabela>" + p8.Value.ToString + "</vkupno_tabela>")
            ' The supplier-invoice section is written only when Zal_Vkupno_DDV is positive; at
            ' zero or below only empty total elements are emitted and DG_Zal rows are ignored even
            ' if present.
            If Zal_Vkupno_DDV.Value > 0 Then
                objWriter.WriteLine("  <sostojba_na>" + Zal_Vkupno_iznos.Value.ToString + "</sostojba_na>")
                objWriter.WriteLine("  <vkupno_dinamicka>" + Zal_Vkupno_DDV.Value.ToString + "</vkupno_dinamicka>")
                ' Grids are indexed column first, row second; an empty grid gives Count - 1 = -1,
                ' so the loop body never runs.
                For Rb_Zal_1 = 0 To DG_Zal.Rows.Count - 1
                    ' Rows with no value in column 1 are skipped. Both sides of Or are evaluated,
                    ' so NotNull is called even for DBNull cells.
                    If (IsDBNull(DG_Zal(1, Rb_Zal_1).Value) Or (NotNull(DG_Zal(1, Rb_Zal_1).Value, "") = "")) Then
                        Continue For
                    Else
                        ' Column 0 supplies both the id attribute and red_broj. Only the name
                        ' column is escaped; the other cells are written as their raw string form.
                        objWriter.WriteLine("          <ddv_04_fakturi_2021 id=""" & DG_Zal(0, Rb_Zal_1).Value & """>")
                        objWriter.WriteLine("              <red_broj colname=""L1"" rowname=""" & Rb_Zal_1 & """>" & DG_Zal(0, Rb_Zal_1).Value & "</red_broj>")
                        objWriter.WriteLine("              <edb_isporacatel colname=""L2"" rowname=""" & Rb_Zal_1 & """>" & DG_Zal(1, Rb_Zal_1).Value & "</edb_isporacatel>")
                        objWriter.WriteLine("              <naziv_isporacatel colname=""L3"" rowname=""" & Rb_Zal_1 & """>" & System.Security.SecurityElement.Escape(Convert.ToString(DG_Zal(2, Rb_Zal_1).Value)) & "</naziv_isporacatel>")
                        objWriter.WriteLine("              <iznos_faktura colname=""L4"" rowname=""" & Rb_Zal_1 & """>" & DG_Zal(3, Rb_Zal_1).Value & "</iznos_faktura>")
                        objWriter.WriteLine("              <iznos_ddv colname=""L5"" rowname=""" & Rb_Zal_1 & """>" & DG_Zal(4, Rb_Zal_1).Value & "</iznos_ddv>")
                        ' Column 5 is converted to Date implicitly; a non-date cell throws, the
                        ' partially written temp file is closed and nothing is copied.
                        Par_Rok = DG_Zal(5, Rb_Zal_1).Value
                        objWriter.WriteLine("              <datum_faktura colname=""L6"" rowname=""" & Rb_Zal_1 & """>" & Par_Rok.Day & "/" & Par_Rok.Month & "/" & Par_Rok.Year & "</datum_faktura>")
                        objWriter.WriteLine("          </ddv_04_fakturi_2021>")
                    End If
                Next
            Else
                objWriter.WriteLine("  <sostojba_na></sostojba_na>")
                objWriter.WriteLine("  <vkupno_dinamicka></vkupno_dinamicka>")
            End If
            ' The DG_IPDO section is gated on IPDO_Vkupno the same way. Its column layout differs
            ' from DG_Zal: column 3 is the invoice number, column 4 the date and column 5 the
            ' amount.
            If IPDO_Vkupno.Value > 0 Then
                objWriter.WriteLine("  <vkupno_neto>" + IPDO_Vkupno.Value.ToString + "</vkupno_neto>")
                For Rb_IPDO_1 = 0 To DG_IPDO.Rows.Count - 1
                    If (IsDBNull(DG_IPDO(1, Rb_IPDO_1).Value) Or (NotNull(DG_IPDO(1, Rb_IPDO_1).Value, "") = "")) Then
                        Continue For
                    Else
                        objWriter.WriteLine("      <ddv_04_ipdo_2021 id=""" & DG_IPDO(0, Rb_IPDO_1).Value & """>")
                        objWriter.WriteLine("          <red_broj colname=""L1"" rowname=""" & Rb_IPDO_1 & """>" & DG_IPDO(0, Rb_IPDO_1).Value & "</red_broj>")
                        objWriter.WriteLine("          <edb_isporacatel colname=""L2"" rowname=""" & Rb_IPDO_1 & """>" & DG_IPDO(1, Rb_IPDO_1).Value & "</edb_isporacatel>")
                        objWriter.WriteLine("          <naziv_isporacatel colname=""L3"" rowname=""" & Rb_IPDO_1 & """>" & System.Security.SecurityElement.Escape(Convert.ToString(DG_IPDO(2, Rb_IPDO_1).Value)) & "</naziv_isporacatel>")
                        objWriter.WriteLine("          <broj_faktura colname=""L4"" rowname=""" & Rb_IPDO_1 & """>" & DG_IPDO(3, Rb_IPDO_1).Value & "</broj_faktura>")
                        Par_Rok = DG_IPDO(4, Rb_IPDO_1).Value
                        objWriter.WriteLine("          <datum_faktura colname=""L5"" rowname=""" & Rb_IPDO_1 & """>" & Par_Rok.Day & "/" & Par_Rok.Month & "/" & Par_Rok.Year & "</datum_faktura>")
                        objWriter.WriteLine("          <iznos_faktura colname=""L6"" rowname=""" & Rb_IPDO_1 & """>" & DG_IPDO(5, Rb_IPDO_1).Value & "</iznos_faktura>")
                        objWriter.WriteLine("      </ddv_04_ipdo_2021>")
                    End If

                Next
            Else
                objWriter.WriteLine("  <vkupno_neto></vkupno_neto>")
            End If

            ' These two totals and the DG_IPDO_P rows are always written; unlike the two sections
            ' above, no total decides whether the rows appear.
            objWriter.WriteLine("      <netoipdop>" + IPDO_P_Vkupno.Value.ToString + "</netoipdop>")
            objWriter.WriteLine("      <ddvipdop>" + IPDO_P_DDV.Value.ToString + "</ddvipdop>")

            For Rb_IPDO_P_1 = 0 To DG_IPDO_P.Rows.Count - 1
                If (IsDBNull(DG_IPDO_P(1, Rb_IPDO_P_1).Value) Or (NotNull(DG_IPDO_P(1, Rb_IPDO_P_1).Value, "") = "")) Then
                    Continue For
                Else
                    objWriter.WriteLine("      <ddv_04_ipdo_p_2021 id=""" & DG_IPDO_P(0, Rb_IPDO_P_1).Value & """> ")
                    objWriter.WriteLine("          <red_broj colname=""L1"" rowname=""" & Rb_IPDO_P_1 & """>" & DG_IPDO_P(0, Rb_IPDO_P_1).Value & "</red_broj>")
                    objWriter.WriteLine("          <edb_isporacatel colname=""L2"" rowname=""" & Rb_IPDO_P_1 & """>" & DG_IPDO_P(1, Rb_IPDO_P_1).Value & "</edb_isporacatel>")
                    objWriter.WriteLine("          <naziv_isporacatel colname=""L3"" rowname=""" & Rb_IPDO_P_1 & """>" & System.Security.SecurityElement.Escape(Convert.ToString(DG_IPDO_P(2, Rb_IPDO_P_1).Value)) & "</naziv_isporacatel>")
                    objWriter.WriteLine("          <broj_faktura colname=""L4"" rowname=""" & Rb_IPDO_P_1 & """>" & DG_IPDO_P(3, Rb_IPDO_P_1).Value & "</broj_faktura>")
                    Par_Rok = DG_IPDO_P(4, Rb_IPDO_P_1).Value
                    objWriter.WriteLine("          <datum_faktura colname=""L5"" rowname=""" & Rb_IPDO_P_1 & """>" & Par_Rok.Day & "/" & Par_Rok.Month & "/" & Par_Rok.Year & "</datum_faktura>")
                    objWriter.WriteLine("          <iznos_faktura colname=""L6"" rowname=""" & Rb_IPDO_P_1 & """>" & DG_IPDO_P(5, Rb_IPDO_P_1).Value & "</iznos_faktura>")
                    ' Column 6 supplies the seventh field (L7), which only this grid has.
                    objWriter.WriteLine("          <presmetan_ddv colname=""L7"" rowname=""" & Rb_IPDO_P_1 & """>" & DG_IPDO_P(6, Rb_IPDO_P_1).Value & "</presmetan_ddv>")
                    objWriter.WriteLine("      </ddv_04_ipdo_p_2021>")
                End If
            Next

            ' The preparer and the responsible person are filled from the same four settings, so
            ' both blocks always carry identical values.
            objWriter.WriteLine("  <sostavuvac_ime>" + My.Settings.Firma_Smet_Ime + "</sostavuvac_ime>")
            objWriter.WriteLine("  <sostavuvac_prezime>" + My.Settings.Firma_Smet_Prezime + "</sostavuvac_prezime>")
            objWriter.WriteLine("  <sostavuvac_edb>" + My.Settings.Firma_Smet_EMBG + "</sostavuvac_edb>")
            objWriter.WriteLine("  <popolnuvac_svojstvo>" + My.Settings.Firma_Smet_Svojstvo + "</popolnuvac_svojstvo>")
            objWriter.WriteLine("      <odgovoren_ime>" + My.Settings.Firma_Smet_Ime + "</odgovoren_ime>")
            objWriter.WriteLine("      <odgovoren_prezime>" + My.Settings.Firma_Smet_Prezime + "</odgovoren_prezime>")
            objWriter.WriteLine("      <odgovoren_edb>" + My.Settings.Firma_Smet_EMBG + "</odgovoren_edb>")
            objWriter.WriteLine("      <odgovoren_svojstvo>" + My.Settings.Firma_Smet_Svojstvo + "</odgovoren_svojstvo>")

            objWriter.WriteLine("  <pecat></pecat>")
            ' A fixed literal note is written, not taken from any control.
            objWriter.WriteLine("  <zabeleska>!--nema--</zabeleska>")

            objWriter.WriteLine("</ddv_04_2021>")


            ' The file has to be fully written and released before File.Copy reads it below;
            ' leaving the Using block would also close it.
            objWriter.Flush()
            objWriter.Close()
            End Using
        End If

        Dim IPDO_P_Otvoreno As String
        ' Cancelling the dialog does not abort: the file goes to the user's Desktop and a message
        ' says so.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            IPDO_P_Otvoreno = FolderBrowserDialog1.SelectedPath
        Else
            IPDO_P_Otvoreno = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            MsgBox("Порадишто не сте избрале Folder за XML документот, XML е креиран во Desktop")
        End If

        Dim FILE_NAME_1, FILE_NAME_2 As String
        ' Same path as FILE_NAME above, recomputed because that variable is scoped inside the If
        ' block.
        FILE_NAME_1 = System.IO.Path.GetTempPath & "\DDV_" & My.Settings.Firma_Emri & "_" & Par_Kvartal & ".XML"
        ' The exported copy gets a "DDV_Prijava_" prefix, e.g. folder D:\Out, company ABC and
        ' period Q1 give D:\Out\DDV_Prijava_ABC_Q1.XML.
        FILE_NAME_2 = IPDO_P_Otvoreno & "\DDV_Prijava_" & My.Settings.Firma_Emri & "_" & Par_Kvartal & ".XML"
        Try
            ' An existing file of the same name is overwritten. On any copy error the message is
            ' shown, the success message is skipped and the temp file stays in place.
            System.IO.File.Copy(FILE_NAME_1, FILE_NAME_2, True)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        MsgBox("XML filot е снимен во folder: " & FILE_NAME_2)
    End Sub
    ''' <summary>
    ''' Copies the net total into a11 on every change, including changes made from code, so input11
    ''' in the XML equals the value written to vkupno_neto.
    ''' </summary>
    Private Sub IPDO_Vkupno_ValueChanged(sender As Object, e As EventArgs) Handles IPDO_Vkupno.ValueChanged
        a11.Value = IPDO_Vkupno.Value
    End Sub
End Class
