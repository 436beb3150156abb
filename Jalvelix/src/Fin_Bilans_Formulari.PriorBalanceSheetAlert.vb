' Scans the form's pbs001 through pbs112 controls in numeric order and stops at the first one
' whose Appearance.BackColor is Color.LightSalmon, showing the textieror message once. The colour
' is the only state this check reads. It therefore acts as a gate over marks placed on the
' controls by whatever else in the form sets their appearance. Nothing is returned and nothing is
' changed, so a caller cannot tell from the call alone whether a message was shown or all 112
' controls passed. The controls and textieror are members of Fin_Bilans_Formulari and are shared
' with the rest of its partial class.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing
Imports Infragistics.Win.UltraWinToolbars

Partial Public Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks a fixed chain of 112 controls, one If block each, with no loop or collection behind
    ''' it, so a new pbs control is covered only once its own block is added here. The three-digit
    ''' numbering runs without gaps from pbs001 to pbs112. The sub takes no parameters and returns
    ''' nothing, and its only visible effect is at most one modal message box per call.
    ''' </summary>
    Sub _Kontollo_Matematika_KUC_Prethodno_BS()

        ' Color equality in System.Drawing compares the known-colour identity and name as well as
        ' the ARGB value. This test therefore matches only a colour assigned as Color.LightSalmon;
        ' a colour built with Color.FromArgb from the same red, green and blue numbers compares
        ' unequal and falls through to the next block.
        If pbs001.Appearance.BackColor = Color.LightSalmon Then
            ' MsgBox is modal, so execution waits here until the user closes the box. The same
            ' textieror text is shown for every control, so the message alone does not say which
            ' of the 112 was flagged.
            MsgBox(textieror)
            ' Leaving at the first flagged control limits the user to one message per call. For
            ' example, with pbs005 and pbs090 both LightSalmon, the scan stops here after pbs001
            ' to pbs005, and pbs090 is never read.
            Exit Sub
        End If
        ' Every block repeats the same three steps, with only the control name changed. When one
        ' is edited, the other 111 must be kept in step, or controls will react differently to the
        ' same colour.
        If pbs002.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs003.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        ' Windows Forms requires control properties to be read on the thread that created the
        ' controls, and MsgBox needs that thread as well. A call from a worker thread has to be
        ' marshalled through Invoke before reaching this chain.
        If pbs004.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs005.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs006.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs007.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs008.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs009.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs010.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs011.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        ' Block order decides only where the scan stops, not what is shown, since every block
        ' shows the same message. Reordering changes how many controls are read before exiting,
        ' but not anything the user sees.
        If pbs012.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs013.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs014.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs015.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs016.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs017.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs018.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs019.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs020.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs021.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs022.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs023.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs024.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        ' A control whose colour is anything other than LightSalmon, including the default or
        ' another highlight shade, falls through to the next block; only this one colour value
        ' stops the scan.
        If pbs025.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs026.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs027.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs028.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs029.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs030.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs031.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs032.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs033.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs034.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs035.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        ' Empty case: if no control has been coloured, all 112 comparisons run and the sub shows
        ' nothing. The cost is only one property read per control.
        If pbs036.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs037.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs038.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs039.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs040.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs041.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs042.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs043.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs044.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs045.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs046.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs047.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs048.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs049.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        ' The sub reads the colours but never resets them. A flagged control stays flagged, and
        ' keeps stopping the scan at its block on every call, until its BackColor is changed
        ' elsewhere.
        If pbs050.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs051.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs052.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs053.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs054.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs055.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs056.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs057.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs058.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs059.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs060.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs061.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs062.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs063.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs064.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs065.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs066.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs067.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs068.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs069.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs070.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs071.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs072.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs073.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs074.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        ' Worked count: when only pbs075 is flagged, pbs001 to pbs074 pass first, this is the 75th
        ' comparison, and the message appears exactly once.
        If pbs075.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs076.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs077.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs078.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs079.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs080.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs081.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs082.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs083.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs084.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs085.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs086.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs087.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs088.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs089.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs090.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs091.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs092.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs093.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs094.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs095.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs096.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs097.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs098.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs099.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        ' Appearance.BackColor is read fresh on each call, so the result reflects the colours at
        ' the moment the sub runs, not at the time the form was loaded or last validated.
        If pbs100.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs101.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs102.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs103.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs104.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs105.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs106.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs107.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs108.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs109.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs110.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        If pbs111.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
        ' Last block: if pbs112 is also clear, the sub reaches its end with no message and no
        ' other effect. That silent return is the only outcome when all 112 controls are clear,
        ' and it looks the same to the caller as an early exit.
        If pbs112.Appearance.BackColor = Color.LightSalmon Then
            MsgBox(textieror)
            Exit Sub
        End If
    End Sub

End Class
