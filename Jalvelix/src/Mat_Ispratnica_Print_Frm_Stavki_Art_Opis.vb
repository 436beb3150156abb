' Partial part of a Telerik report that declares its text boxes and panel as designer fields and
' adjusts one column when it is built. When the Prg_Opt_Art_Paket setting is 1, the constructor
' turns the quantity cell into a combined quantity and package-quantity expression and changes its
' header to match.
Option Compare Text

Partial Public Class Mat_Ispratnica_Print_Frm_Stavki_Art_Opis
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
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Calls InitializeComponent first, then conditionally overrides the quantity cell and its
    ''' header.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Only the exact value 1 switches modes; any other value keeps the designer layout.
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' Telerik expression; vbNewLine sits outside the quoted ', ' so it is only whitespace.
            ' Quantity 5 with package 2 prints "5, 2".
            Me.TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + ', ' + " & vbNewLine & " Fields.Mat_Stavki_Out_PaketKol"

            ' Wrapping lets the longer combined value break inside the existing column width.
            Me.TextBox58.TextWrap = True
            ' Two-line header mirrors the quantity and package pair.
            Me.TextBox46.Value = "Кол ," & vbNewLine & "Пак."
        End If
    End Sub

End Class
