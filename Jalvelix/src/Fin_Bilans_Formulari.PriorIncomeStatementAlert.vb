' Turns colour flags already painted on the form's previous-year fields into one modal warning,
' and does no arithmetic of its own. The only state it touches is each field's
' Appearance.BackColor, which it reads but never changes, and the textieror text it passes to
' MsgBox. Whatever code paints the failing fields must run before this method is called, or the
' check works from old colours and can repeat a warning that no longer applies or miss a new
' failure. Control runs straight down a fixed chain of tests and leaves at the first hit.
Imports Jalvelix.Modulet
Imports Infragistics.Win.UltraWinGrid
Partial Public Class Fin_Bilans_Formulari
    Inherits Form

    ''' <summary>
    ''' Stops at the first previous-year field in this section whose background marks it as failing
    ''' the arithmetic cross-check, and tells the user once. Fields are read in order from pbu201
    ''' through pbu293, 93 controls with no gaps in the numbering. A field added to the section is
    ''' not checked until a matching block is added here. When no field is flagged, the method ends
    ''' with no message and no other effect. Being a Sub, it hands no result back, so the caller
    ''' cannot tell from the call alone whether a field failed.
    ''' </summary>
    Public Sub _KontrolloMatematika_KUC_Prethodno_BU()
        ' The background colour is the only failure signal read here. Any code that paints one of
        ' these fields LightSalmon for another reason will also stop the check, and a failing
        ' field coloured any other way will pass. Color equality in .NET compares the named-colour
        ' identity as well as the ARGB value, so a colour built with Color.FromArgb from the same
        ' numbers does not equal Color.LightSalmon and would not be caught.
        If pbu201.Appearance.BackColor = Color.LightSalmon Then
            ' The same textieror text is shown for every field, so the message does not say which
            ' field failed. MsgBox is modal and blocks until the user presses OK.
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            ' Leaving here means later fields are never inspected, so at most one message is shown
            ' per call even when several fields are flagged.
            Exit Sub
        End If
        ' Each block below repeats the test for the next field number. Their order decides only
        ' which flagged field ends the check first, since every block shows the same message.
        If pbu202.Appearance.BackColor = Color.LightSalmon Then
            ' The box is shown before Exit Sub, so any code that runs after this call resumes only
            ' once the user has pressed OK.
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' The block for pbuN is the (N-200)th test, so pbu203 is the third; when pbu202 and pbu203
        ' are both flagged, the message comes from pbu202 and pbu203 is never read.
        If pbu203.Appearance.BackColor = Color.LightSalmon Then
            ' MsgBox's return value is dropped; with OkOnly there is a single button, so the
            ' user's answer carries nothing worth keeping.
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu204.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu205.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu206.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Only the colour is compared; the figure typed in the field is not read here, so a wrong
        ' amount whose background was never repainted passes this test.
        If pbu207.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu208.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu209.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Nothing in the method writes to these fields, so a flagged colour survives the message;
        ' calling again shows the same box until other code clears that colour.
        If pbu210.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu211.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu212.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu213.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu214.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' The fields are named directly instead of being looped over, so removing or renaming a
        ' control such as pbu215 on the form stops this method from compiling until its block is
        ' changed to match.
        If pbu215.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu216.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu217.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu218.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu219.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Worked count: with no field flagged, all 93 comparisons run; if pbu220 is the first
        ' flagged field, 20 comparisons run and the 73 after it are skipped.
        If pbu220.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu221.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu222.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu223.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu224.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Each block stands alone, so a change to one condition, such as also accepting a second
        ' colour, affects only that field while the others still test LightSalmon alone.
        If pbu225.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu226.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu227.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu228.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu229.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' The test is exact equality with one named colour, so a near shade such as Color.Salmon
        ' or Color.LightCoral on this field counts as passing.
        If pbu230.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu231.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu232.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu233.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu234.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Because the method returns at the first hit, a user correcting fields one at a time
        ' meets the box again on each later call: once pbu230 is fixed and cleared, the next call
        ' stops at pbu236 if that one is still flagged.
        If pbu235.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu236.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu237.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu238.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu239.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' pbu240 is the 40th of the 93 tests; fields from here on are examined only when every
        ' field before them carries some other colour.
        If pbu240.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu241.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu242.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu243.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu244.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Color is a structure, so BackColor can never be Nothing and the = comparison needs no
        ' null guard on the colour itself.
        If pbu245.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu246.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu247.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu248.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu249.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Each block must name a different field: a block that tested pbu249 a second time in
        ' place of pbu250 would compile and run, yet pbu250 would never be checked.
        If pbu250.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu251.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu252.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu253.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu254.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' The message for pbu255 is the same as for pbu201, so the user learns only that some
        ' previous-year figure is flagged and must find the coloured field on the form by eye.
        If pbu255.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu256.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu257.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu258.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu259.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Worked case: with pbu201 to pbu262 unflagged and pbu263 flagged, 63 comparisons run, the
        ' box appears once, and pbu264 to pbu293 are not read.
        If pbu260.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu261.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu262.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu263.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu264.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Since every branch ends the method, the body of at most one of these If statements runs
        ' in a single call; every other block is either tested and passed or never reached.
        If pbu265.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu266.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu267.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu268.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu269.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' The form's appearance is the same after the call as before it, whether or not a field
        ' was flagged, because no block does anything beyond showing the message and leaving.
        If pbu270.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu271.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu272.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu273.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu274.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' A flagged field here is reported only when all 74 fields from pbu201 to pbu274 passed,
        ' so an earlier failure always hides a later one.
        If pbu275.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu276.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu277.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu278.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu279.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' From pbu280 onward only 14 fields remain; reaching this test means 79 comparisons have
        ' already come back false.
        If pbu280.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu281.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu282.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu283.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu284.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Moving this block higher in the chain would not change the text the user sees, only how
        ' many comparisons run before the method stops when several fields are flagged.
        If pbu285.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu286.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu287.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu288.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu289.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' The final four tests, pbu290 to pbu293, run only when everything above them passed, so
        ' they are the fields a failure elsewhere hides most often.
        If pbu290.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If pbu291.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' pbu292 is the 92nd test; reaching it means 91 fields before it carried a colour other
        ' than LightSalmon.
        If pbu292.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' pbu293 is the last field this method covers; any field numbered beyond it is not checked
        ' here.
        If pbu293.Appearance.BackColor = Color.LightSalmon Then
            ' This message is shown only when pbu201 through pbu292 are all unflagged and pbu293
            ' alone is flagged.
            MsgBox(textieror, MsgBoxStyle.OkOnly)
            ' No statement follows this block, so leaving here acts the same as falling through to
            ' End Sub.
            Exit Sub
        End If
    End Sub

End Class
