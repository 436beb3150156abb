' Sets language-specific label text on a Telerik report when the report is constructed. The
' constructor first runs the designer-generated InitializeComponent and then reads the
' print-language setting. When that setting matches "MKSQ", it overwrites three label text boxes
' with strings from Gjuhet_MKSQ. Because Option Compare Text is on, string comparisons in this
' file ignore letter case, and that includes the Select Case test.
Option Compare Text
Partial Public Class Koop_Poedinecno
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Friend makes these report items reachable from elsewhere in the assembly, and WithEvents
    ''' lets handlers declared with Handles clauses bind to their events. Of all these fields, only
    ''' t_JZiro, t_JDeponent and t_J_EDB are changed by the constructor.
    ''' </summary>
    Friend WithEvents t_JZiro As Telerik.Reporting.TextBox
    Friend WithEvents t_JDeponent As Telerik.Reporting.TextBox
    Friend WithEvents t_J_EDB As Telerik.Reporting.TextBox
    Friend WithEvents TextBox136 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox140 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox168 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents RPT_Detale_Odb2 As Telerik.Reporting.SubReport
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox171 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox172 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox175 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox176 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents t_FSwift2 As Telerik.Reporting.TextBox
    Friend WithEvents t_FIban2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox182 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox183 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox185 As Telerik.Reporting.TextBox
    Friend WithEvents t_FDeponent2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox187 As Telerik.Reporting.TextBox
    Friend WithEvents t_fZiro2 As Telerik.Reporting.TextBox
    Friend WithEvents t_FAdresa2 As Telerik.Reporting.TextBox
    Friend WithEvents t_FEmriFirmes2 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent has to run before the Select Case, because the text boxes it targets are
    ''' only usable once the designer code has set them up. Reversing the order would make the Value
    ''' assignments fail.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Select Case My.Settings.Prg_Print_Jazik
            ' Under Option Compare Text, a setting of "mksq" or "MkSq" also matches this case.
            ' There is no Case Else, so any other setting leaves the three labels with the text
            ' set by InitializeComponent.
            Case Is = "MKSQ"
                ' These three assignments do not depend on each other and can run in any order.
                ' Each one replaces the text box's Value with the matching Gjuhet_MKSQ string.
                t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                t_JZiro.Value = Gjuhet_MKSQ._MKSQ_Ziro
                t_J_EDB.Value = Gjuhet_MKSQ._MKSQ_EDB
        End Select
    End Sub

End Class
