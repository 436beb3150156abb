' Finds the first current-period balance-sheet field, from bs001 to bs112, whose background is
' still LightSalmon, and shows the user a modal message about it. The Sub only reads colors.
' Whatever colors the fields must run before this call, so the result is only as current as the
' last coloring. The fields and the shared message text textieror are form state it shares with
' that coloring code. Two calls with no recoloring between them stop at the same field and show
' the same message each time.
Imports System.Data.OleDb


Partial Public Class Fin_Bilans_Formulari
    Inherits Form

    ''' <summary>
    ''' Gate for the current-period balance-sheet fields bs001 through bs112. A field counts as
    ''' failing only while its Appearance.BackColor equals Color.LightSalmon, so whatever runs the
    ''' arithmetic check must set that exact color on failure and a different one once the field
    ''' passes. The result reaches only the user. The Sub returns no value and sets no field or
    ''' flag, so a caller cannot tell from the call whether all fields passed.
    ''' </summary>
    Public Sub _Kontollo_Matematika_KUC_Tekovno_BS()

        ' The fields are tested in numeric order and the first marked one ends the Sub. If bs005
        ' and bs040 are both marked, one message is shown for bs005. bs040 is not reported until
        ' bs005 is cleared and the check runs again. Moving a block changes which field is caught
        ' first, but not whether the check fails.
        If bs001.Appearance.BackColor = Color.LightSalmon Then
            ' Every field shows this same textieror text, so the message does not say which field
            ' failed. Identifying a field would need a per-field text here.
            MsgBox(textieror)
            ' MsgBox is modal, so this exit runs only after the user closes the message. Leaving
            ' here means at most one message per call, however many fields are marked.
            Exit Sub
        End If
        If bs002.Appearance.BackColor = Color.LightSalmon Then
            ' Control reaches this block only when bs001 was not LightSalmon. In general, the
            ' block for field n runs only after n minus 1 comparisons have all come out false. So
            ' bs002 is the second color test, and if it matches, the other 110 fields are not
            ' looked at in this call.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs003.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs004.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs005.Appearance.BackColor = Color.LightSalmon Then
            ' The = test uses System.Drawing Color equality, which compares more than the ARGB
            ' value. A named color such as Color.LightSalmon is not equal to Color.FromArgb with
            ' the same red, green and blue. A field painted with an unnamed color that only looks
            ' like LightSalmon passes this test and is not reported.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs006.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs007.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs008.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs009.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs010.Appearance.BackColor = Color.LightSalmon Then
            ' Called with only a prompt, MsgBox shows an OK button and the application title. Its
            ' return value is dropped here, so how the user closes the box has no effect on what
            ' follows, and the next line always leaves the Sub.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs011.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs012.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs013.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs014.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs015.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs016.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs017.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs018.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs019.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs020.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            ' With bs020 as the only marked field, 20 comparisons run and one message is shown.
            ' With no field marked, control falls through all 112 blocks, makes 112 comparisons
            ' and returns without any message.
            Exit Sub
        End If
        If bs021.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs022.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs023.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs024.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs025.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs026.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs027.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs028.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs029.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs030.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs031.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs032.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs033.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs034.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs035.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs036.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs037.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs038.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs039.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs040.Appearance.BackColor = Color.LightSalmon Then
            ' Each MsgBox is paired with the Exit Sub after it. If a block were copied without
            ' that Exit Sub, it would show its message and keep testing. A later marked field in
            ' the same call would then bring up a second message box as soon as the first was
            ' closed.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs041.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs042.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs043.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs044.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs045.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs046.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs047.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs048.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs049.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs050.Appearance.BackColor = Color.LightSalmon Then
            ' No block changes a color, so showing the message does not clear the mark. Only a new
            ' BackColor on bs050, set outside this Sub, stops this block from firing on later
            ' calls.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs051.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs052.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs053.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs054.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs055.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs056.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs057.Appearance.BackColor = Color.LightSalmon Then
            ' textieror is read at the moment a block fires, not captured when the Sub starts. A
            ' change to it between calls shows up in the next message.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs058.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs059.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs060.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs061.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs062.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs063.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs064.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs065.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs066.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs067.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs068.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs069.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs070.Appearance.BackColor = Color.LightSalmon Then
            ' Every test reads a control property and MsgBox opens a window, so the Sub has to run
            ' on the thread that owns the form. Because it is Public, code outside the form can
            ' call it, and such a caller must first marshal onto that thread.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs071.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs072.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs073.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs074.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs075.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs076.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs077.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs078.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs079.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs080.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs081.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs082.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs083.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs084.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs085.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs086.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs087.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs088.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs089.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs090.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs091.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs092.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs093.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs094.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs095.Appearance.BackColor = Color.LightSalmon Then
            ' The names use three zero-padded digits, so block order matches both numeric order
            ' and name order. If bs096 and bs112 are both marked, bs096 is reported because its
            ' block comes 16 blocks earlier.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs096.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs097.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If

        ' The sequence continues past bs097 with no gap in the numbering. bs098 through bs112
        ' follow the same rule as the fields above.
        If bs098.Appearance.BackColor = Color.LightSalmon Then
            ' bs098 is the 98th test. A marked bs098 ends the call after 98 comparisons and leaves
            ' the 14 fields from bs099 to bs112 unchecked for this call.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs099.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs100.Appearance.BackColor = Color.LightSalmon Then
            ' From bs100 onward the numbers fill all three digits, so these names carry no leading
            ' zero. The test is the same LightSalmon comparison against Appearance.BackColor.
            MsgBox(textieror)
            Exit Sub
        End If
        If bs101.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs102.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs103.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs104.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs105.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs106.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs107.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs108.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs109.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs110.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If bs111.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        ' bs112 is the last field checked. A field added to the current-period section is ignored
        ' here until it gets its own block. A field whose block is removed can stay LightSalmon
        ' without stopping the check.
        If bs112.Appearance.BackColor = Color.LightSalmon Then
            ' A marked bs112 is reported only when all 111 fields before it passed, which makes it
            ' the longest path to a message: 112 comparisons, then the box. If bs112 is not marked
            ' either, control reaches End Sub and the Sub returns with no message shown.
            MsgBox(textieror)
            Exit Sub
        End If

    End Sub
End Class
