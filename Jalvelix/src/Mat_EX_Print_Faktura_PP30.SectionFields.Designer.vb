Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class Mat_EX_Print_Faktura_PP30
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Opis As Telerik.Reporting.TextBox
    Friend WithEvents t_JKupuvac As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupKonto As Telerik.Reporting.TextBox
    Friend WithEvents t_J_interenBr As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupVendiTel As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupEmri As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Down_Den As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoPlat As Telerik.Reporting.TextBox
    Friend WithEvents t_J_ZaNaplata As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
End Class
