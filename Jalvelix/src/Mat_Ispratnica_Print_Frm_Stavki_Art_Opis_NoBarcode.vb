' Telerik report layout whose constructor calls InitializeComponent and then, only when the
' Prg_Opt_Art_Paket setting equals 1, rewrites the quantity cell expression to append the package
' quantity and retitles its column header to match. The setting is read in the constructor, so a
' change affects only report instances created afterwards.
Partial Class Mat_Ispratnica_Print_Frm_Stavki_Art_Opis_NoBarcode
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Column header over TextBox58; its two-line "Кол ,/Пак." text is set in code only when the
    ''' package option is on.
    ''' </summary>
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Quantity cell whose Value is a Telerik expression string; with the option on it becomes
    ''' quantity, a comma and the package quantity.
    ''' </summary>
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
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
    'Required by the Telerik Reporting Designer
    Public Sub New()

        ' The InitializeComponent() call is required for Telerik Reporting Designer support.
        InitializeComponent()

        '-----------Вредноста од конфигурациона ги сетира полињата од подредени ставаки -Цена, Колич-бр на Пакети, Составен?-
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ''сетирање на Количина
            Me.TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + ', ' + " & vbCrLf & _
                " Fields.Mat_Stavki_Out_PaketKol"
            ' The combined value is longer than quantity alone, so wrapping lets it continue on
            ' another line inside the cell.
            Me.TextBox58.TextWrap = True
            ''сетирање на Заглавие на колона
            Me.TextBox46.Value = "Кол ," + vbCrLf + "Пак."

        End If
    End Sub
End Class
