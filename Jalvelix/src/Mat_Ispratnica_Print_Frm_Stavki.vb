' Telerik report whose constructor builds the designer layout and, when the package setting equals
' 1, changes one text box to show each row's quantity together with its package quantity and
' relabels another to match.
Partial Public Class Mat_Ispratnica_Print_Frm_Stavki
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents txt_DDV5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents txt_ddvOsn18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoDDV5levo As Telerik.Reporting.TextBox
    Friend WithEvents txt_ddvOsn5 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Osn5 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Osn18 As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoDDV18levo As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupOsn As Telerik.Reporting.TextBox
    Friend WithEvents txt_vkupOsnDDV As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoVkupnoLevo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
        ' For any other setting value, both text boxes keep their designer values.
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' The leading "=" makes this an expression evaluated per row, joining the two fields
            ' with a comma.
            TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + ', ' + " & vbNewLine & _
                              " Fields.Mat_Stavki_Out_PaketKol"
            ' Wrapping lets the longer combined value break within the cell.
            TextBox58.TextWrap = True

            ' This label is split over two lines to match the two values.
            TextBox46.Value = "Кол ," & vbNewLine & "Пак."
        End If
    End Sub

End Class
