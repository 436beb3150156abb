' Checks the form's controls bu201 through bu293 and, on the first one whose appearance back
' colour is LightSalmon, shows one message box and stops. Each control is tested in ascending
' order by one line of the same shape, so the lowest-numbered flagged control ends the scan and no
' later control is read. The routine changes no values and returns nothing. A caller therefore
' cannot learn from it whether a message was shown. The only sign left behind is the dialog the
' user has already dismissed.
Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The result comes from reading a colour, not from re-running any calculation. Each of the 93
    ''' controls, numbered 201 to 293, is compared against Color.LightSalmon. A control that was
    ''' never tinted, or that was tinted some other colour, passes. When none match, the Sub falls
    ''' through to End Sub silently. So 0 flagged controls yields no dialog, and 5 flagged controls
    ''' yields exactly 1 dialog.
    ''' </summary>
    Public Sub _KontrolloMatematika_KUC_Tekovno_BU()
        ' In a single-line If, every statement joined by colons after Then belongs to the
        ' condition. MsgBox and Exit Sub therefore run only together. The MsgBox call is modal, so
        ' Exit Sub takes effect after the user closes the box. Dropping Exit Sub would show one
        ' box per flagged control. For example, bu201 and bu250 flagged would give two dialogs.
        If bu201.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        ' Color equality in System.Drawing compares the known-colour identity and name as well as
        ' the ARGB value. A colour built with Color.FromArgb to the same shade as LightSalmon is
        ' not equal to Color.LightSalmon here, so that control would pass unnoticed.
        If bu202.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu203.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu204.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu205.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu206.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu207.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu208.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu209.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu210.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu211.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu212.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu213.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu214.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        ' Every line calls textieror() with no argument, so the message text is not tied to the
        ' control that matched. The user sees the same wording whichever of bu201 to bu293
        ' triggered it, and nothing in the dialog names that control.
        If bu215.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu216.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu217.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu218.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu219.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu220.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu221.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu222.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu223.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu224.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu225.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu226.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu227.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu228.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu229.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu230.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu231.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu232.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu233.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu234.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu235.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu236.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu237.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu238.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu239.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        ' The sequence has no gaps between 201 and 293. Reordering lines changes only which
        ' flagged control stops the scan, not the message shown. Removing a line stops that
        ' control from ever blocking the routine.
        If bu240.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu241.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu242.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu243.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu244.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu245.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu246.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu247.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu248.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu249.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu250.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu251.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu252.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu253.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu254.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu255.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu256.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu257.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu258.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu259.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu260.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu261.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu262.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu263.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu264.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        ' Each test reads bu2xx.Appearance directly. If one of these controls or its Appearance
        ' object were Nothing at run time, the routine would throw at that line instead of showing
        ' the message.
        If bu265.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu266.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu267.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu268.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu269.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu270.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu271.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu272.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu273.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu274.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu275.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu276.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu277.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu278.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu279.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu280.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu281.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu282.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu283.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu284.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu285.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu286.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu287.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu288.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu289.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu290.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu291.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        If bu292.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub
        ' This is the last control checked. A new control added after bu293 is not covered unless
        ' another line of the same shape is appended here, before End Sub.
        If bu293.Appearance.BackColor = Color.LightSalmon Then MsgBox(textieror()) : Exit Sub

    End Sub

End Class
