Partial Public Class Mat_EX_Print_Faktura_PP30_Blanko
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Down_DDV5 As Telerik.Reporting.TextBox
    Friend WithEvents txt_DDV5 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Down_DDV18 As Telerik.Reporting.TextBox
    Friend WithEvents txt_DDV18 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_down_Vkupno As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents p_gjithsejt As Telerik.Reporting.Panel
    Friend WithEvents t_J_Cen32 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_TekstiPosht As Telerik.Reporting.TextBox

    Friend WithEvents potpis As Telerik.Reporting.PictureBox
    Friend WithEvents t_J_Potpis As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Tekst_Potpisnik As Telerik.Reporting.TextBox
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource

    Friend WithEvents t_J_ZaostanatDolg As Telerik.Reporting.TextBox
    Friend WithEvents t_ZaostanatDolgData As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents t_Iznos_pp302 As Telerik.Reporting.TextBox
    Friend WithEvents t_Iznos_pp30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents pic_pecat As Telerik.Reporting.PictureBox
    Friend WithEvents Panel_Detail As Telerik.Reporting.Panel
    Friend WithEvents t_depo2 As Telerik.Reporting.TextBox
    Friend WithEvents t_Ziro2 As Telerik.Reporting.TextBox
    Friend WithEvents P_ddvkalk As Telerik.Reporting.Panel
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Vkupno_Vkupno2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Osnovica As Telerik.Reporting.TextBox
    Friend WithEvents txt_ddvOsn18 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Vkup_Vkupno As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoDDV5levo As Telerik.Reporting.TextBox
    Friend WithEvents txt_ddvOsn5 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Osn5 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Osn18 As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoDDV18levo As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupOsn As Telerik.Reporting.TextBox
    Friend WithEvents txt_vkupOsnDDV As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoVkupnoLevo As Telerik.Reporting.TextBox
    Friend WithEvents t_J_VkupDDV As Telerik.Reporting.TextBox
    Friend WithEvents txt_Osn10 As Telerik.Reporting.TextBox
    Friend WithEvents txt_ddvOsn10 As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoDDV10levo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Osn0 As Telerik.Reporting.TextBox
    Friend WithEvents txt_ddvOsn0 As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoDDV0levo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Down_DDV10 As Telerik.Reporting.TextBox
    Friend WithEvents txt_DDV10 As Telerik.Reporting.TextBox
End Class
