' Partial class of a Telerik report that can turn one detail column into a combined quantity and
' package-quantity column. The constructor builds the designer layout first, then checks a user
' setting. Only when the setting is on does it replace the column's expression and its header
' text.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Mat_Ispratnica_Print_Frm_Stavki_NoBarcode
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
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

    ''' <summary>
    ''' InitializeComponent must run first so that TextBox58 and TextBox46 exist before they are
    ''' changed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Only the value 1 turns the column on. Any other value keeps the designer's own
        ' expression and header.
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' Telerik evaluates this expression for each row and joins the two fields with a comma
            ' and a space, e.g. 12 and 3 give "12, 3".
            TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + ', ' + " & vbCrLf & " Fields.Mat_Stavki_Out_PaketKol"
            TextBox58.TextWrap = True

            ' vbNewLine splits the header over two lines to match the combined column below it.
            TextBox46.Value = "Кол ," & vbNewLine & "Пак."

        End If

    End Sub



End Class
