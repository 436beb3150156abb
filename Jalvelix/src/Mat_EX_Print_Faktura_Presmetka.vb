' Declares the items of a Telerik report as Friend WithEvents fields, along with five
' auto-implemented Par_ properties that callers can set before the report is rendered. Because the
' class is Partial, every other declaration of Mat_EX_Print_Faktura_Presmetka shares these fields
' and properties. Option Compare Text makes the string comparisons in this file (=, <>, Like)
' ignore case.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class Mat_EX_Print_Faktura_Presmetka
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets a Handles clause anywhere in the class attach to these items' events. If a
    ''' field is assigned a new object, those handlers move to the new object and stop receiving
    ''' events from the old one.
    ''' </summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' n_iznos18ddv and n_iznos5ddv are the only text boxes here not named TextBoxN. They are still
    ''' ordinary Telerik TextBox items.
    ''' </summary>
    Friend WithEvents n_iznos18ddv As Telerik.Reporting.TextBox
    Friend WithEvents n_iznos5ddv As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Telerik SubReport item renders whatever report is given as its ReportSource, nested inside
    ''' this report. The field declared next holds an instance of a Jalvelix report class.
    ''' </summary>
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    ''' <summary>
    ''' The Global prefix anchors the type name at the root namespace. Inside Namespace Jalvelix, an
    ''' unanchored Jalvelix.RPT_Normativ_Sasia_Faktura could be looked up relative to the enclosing
    ''' namespace instead.
    ''' </summary>
    Friend WithEvents RpT_Normativ_Sasia_Faktura1 As Global.Jalvelix.RPT_Normativ_Sasia_Faktura
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' These are auto-implemented properties, so each one keeps whatever value it is given. Until
    ''' set, the String properties are Nothing and the numeric ones are 0.
    ''' </summary>
    Property Par_llojforme As String
    Property Par_Copy As String
    Property Par_ZaostanatDolg As Double
    ''' <summary>
    ''' Par_Dev_Iznos and Par_PrikazNaCeni are Integer, so they hold only whole numbers.
    ''' Par_ZaostanatDolg is Double, so it can carry a fractional amount.
    ''' </summary>
    Property Par_Dev_Iznos As Integer
    Property Par_PrikazNaCeni As Integer

End Class
