' Cross-checks prior-year figures held in the form's numeric editors, comparing pbs fields against
' pbu fields and pbu fields against each other through equalities, sign rules and pairs of fields
' where only one may be non-zero. Each failed test colours the editor it blames LightSalmon and
' appends that field's name and a newline to the string pom. Each passing test resets that editor
' to White. Several fields are tested more than once, so an editor's final colour comes from the
' last test that reached it, while pom keeps every failure. At the end the collected names are
' shown in one message box, and _KontrolloMatematika_KUC_Prethodno is then called.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Infragistics.Win.UltraWinToolbars
Imports System.ComponentModel.TypeDescriptor
Imports Infragistics.Win.UltraWinChart
Imports Telerik.ReportViewer.WinForms
Imports Infragistics.Win.UltraWinTabControl


Partial Public Class Fin_Bilans_Formulari
    Inherits Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its only effects are editor colours, message boxes
    ''' and the final call. A field can be listed in pom more than once when several tests fail for
    ''' it.
    ''' </summary>
    Public Sub kontrollaPredG()
        ' Empty means no test failed; each failure appends text, and the check before the final
        ' call shows pom only when something was added.
        Dim pom As String = ""


        ' Aktiva and Pasiva are copied from pbs063 and pbs111 so that razlika can show their
        ' difference.
        Aktiva.Value = pbs063.Value
        Pasiva.Value = pbs111.Value

        ' Example: pbs063 = 1000 and pbs111 = 990 give razlika = 10, which paints it LightCoral
        ' and makes "AKTIVA  - PASIVA" the first line of pom.
        razlika.Value = Aktiva.Value - Pasiva.Value

        ' Only an exact zero passes, so even a difference of 0.01 is reported.
        Select Case CDbl(Aktiva.Value - Pasiva.Value)
            Case 0
                razlika.Appearance.BackColor = Color.White
            Case Else
                pom = "AKTIVA  - PASIVA" & vbNewLine
                razlika.Appearance.BackColor = Color.LightCoral

        End Select


        ' With pbu256 at zero, pbs078 must also be zero. Example: pbu256 = 0 and pbs078 = 5 fail
        ' both this test and the next one, so "pbs78" is listed twice.
        If pbu256.Value = 0 Then
            If pbs078.Value <> 0 Then
                pbs078.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbs78    " & vbNewLine
            Else
                pbs078.Appearance.BackColor = Color.White
            End If
        End If

        ' This test runs every time and sets the colour last. With pbu256 = 0 and pbs078 = -3, the
        ' test above fails, but this one passes and turns the editor white again, while "pbs78"
        ' stays in pom.
        If pbs078.Value <= pbu256.Value Then
            pbs078.Appearance.BackColor = Color.White
        Else
            pom = pom + "     pbs78    " & vbNewLine
            pbs078.Appearance.BackColor = Color.LightSalmon
        End If


        ' Same pair of tests as above, with pbs077 checked against pbu255 instead of pbs078
        ' against pbu256.
        If pbu255.Value = 0 Then
            If pbs077.Value <> 0 Then
                pom = pom + "     pbs77    " & vbNewLine
                pbs077.Appearance.BackColor = Color.LightSalmon
            Else
                pbs077.Appearance.BackColor = Color.White
            End If
        End If
        If pbs077.Value <= pbu255.Value Then
            pbs077.Appearance.BackColor = Color.White
        Else
            pom = pom + "     pbs77    " & vbNewLine
            pbs077.Appearance.BackColor = Color.LightSalmon
        End If


        ' Zero counts as a failure; the total must be strictly positive.
        If CDbl(pbs063.Value) > 0 Then
            pbs063.Appearance.BackColor = Color.White
        Else
            pom = pom + "     pbs63    " & vbNewLine
            pbs063.Appearance.BackColor = Color.LightSalmon
        End If

        If CDbl(pbs111.Value) > 0 Then
            pbs111.Appearance.BackColor = Color.White
        Else
            pom = pom + "     pbs111    " & vbNewLine
            pbs111.Appearance.BackColor = Color.LightSalmon
        End If

        ' The values come from the Text of the two editors through implicit string-to-Double
        ' conversion. Text that cannot be converted raises an exception, which is caught and
        ' reported as pbs63.
        Try
            Dim A As Double = pbs063.Text
            Dim p As Double = pbs111.Text
            Dim c As Double = A - p
            ' A non-zero difference opens its own message box at once, showing both values. It
            ' adds nothing to pom and leaves pbs063's colour as it was.
            Select Case (c)
                Case 0
                    pbs063.Appearance.BackColor = Color.White
                Case Else
                    MsgBox(A & " <- pbs63          pbs111 ->  " & p)
            End Select
        Catch ex As Exception
            pom = pom + "     pbs63    " & vbNewLine
            pbs063.Appearance.BackColor = Color.LightSalmon
        End Try

        ' An exact equality with no tolerance.
        If pbs064.Value = pbs112.Value Then
            pbs064.Appearance.BackColor = Color.White
        Else
            pom = pom + "     pbs64    " & vbNewLine
            pbs064.Appearance.BackColor = Color.LightSalmon
        End If

        ' This is the reverse of the pbu255 test above: a zero pbs077 requires a zero pbu255.
        ' Together the two tests demand that both fields are zero or neither is.
        If pbs077.Value = 0 Then


            If pbu255.Value = 0 Then
                pbs077.Appearance.BackColor = Color.White

            Else
                pom = pom + "     pbs77    " & vbNewLine
                pbs077.Appearance.BackColor = Color.LightSalmon
            End If

        End If

        ' This is the reverse of the pbu256 test above, applied to pbs078.
        If CDbl(pbs078.Value) = 0 Then


            If pbu256.Value = 0 Then
                pbs078.Appearance.BackColor = Color.White
            Else
                pom = pom + "     pbs78    " & vbNewLine
                pbs078.Appearance.BackColor = Color.LightSalmon
            End If

        End If

        ' Let S1 = pbu201+pbu223+pbu244 and S2 = pbu204-pbu205+pbu207+pbu234+pbu245. If S1 >= S2,
        ' pbu246 must equal S1-S2. Example: S1 = 500 and S2 = 320 require pbu246 = 180.
        If pbu201.Value + pbu223.Value + pbu244.Value >= pbu204.Value - pbu205.Value + pbu207.Value + pbu234.Value + pbu245.Value Then
            If pbu246.Value <> pbu201.Value + pbu223.Value + pbu244.Value - (pbu204.Value - pbu205.Value + pbu207.Value + pbu234.Value + pbu245.Value) Then
                pbu246.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu246    " & vbNewLine
            Else
                pbu246.Appearance.BackColor = Color.White
            End If
        End If

        ' This mirrors the block above: if S2 >= S1, pbu247 must equal S2-S1. When the sums are
        ' equal, both blocks run and both fields must be 0.
        If pbu204.Value - pbu205.Value + pbu207.Value + pbu234.Value + pbu245.Value >= pbu201.Value + pbu223.Value + pbu244.Value Then
            If pbu247.Value <> pbu204.Value - pbu205.Value + pbu207.Value + pbu234.Value + pbu245.Value - (pbu201.Value + pbu223.Value + pbu244.Value) Then
                pbu247.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu247    " & vbNewLine
            Else
                pbu247.Appearance.BackColor = Color.White
            End If
        End If

        ' When pbu249 is zero, pbu250 must equal pbu246+pbu248. Example: pbu246 = 180 and pbu248 =
        ' 20 require pbu250 = 200; the next block is then skipped because pbu248 is non-zero.
        If CDbl(pbu246.Value) + CDbl(pbu248.Value) >= 0 Then

            If CDbl(pbu249.Value) = 0 Then
                If pbu250.Value <> pbu246.Value + pbu248.Value Then
                    pbu250.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu250    " & vbNewLine
                Else
                    pbu250.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' When pbu248 is zero, pbu250 must equal pbu246-pbu249. If pbu248 and pbu249 are both
        ' zero, both blocks run and each requires pbu250 = pbu246. If both are non-zero, neither
        ' block checks pbu250.
        If CDbl(pbu246.Value) - CDbl(pbu249.Value) >= 0 Then

            If CDbl(pbu248.Value) = 0 Then
                If pbu250.Value <> pbu246.Value - pbu249.Value Then
                    pbu250.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu250    " & vbNewLine
                Else
                    pbu250.Appearance.BackColor = Color.White
                End If
            End If
        End If
        ' When pbu248 is zero, pbu251 must equal pbu247+pbu249.
        If CDbl(pbu247.Value) + CDbl(pbu249.Value) >= 0 Then

            If CDbl(pbu248.Value) = 0 Then
                If pbu251.Value <> pbu247.Value + pbu249.Value Then
                    pbu251.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu251    " & vbNewLine
                Else
                    pbu251.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' When pbu249 is zero, pbu251 must equal pbu247-pbu248. Unlike the blocks above, this one
        ' needs a strictly positive result, so a difference of exactly zero is not checked.
        If pbu247.Value - pbu248.Value > 0 Then
            If CDbl(pbu249.Value) = 0 Then
                If pbu251.Value <> pbu247.Value - pbu248.Value Then
                    pbu251.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu251    " & vbNewLine
                Else
                    pbu251.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' This runs only when pbu250 is positive and exceeds pbu252+pbu254. Example: pbu250 = 200,
        ' pbu252 = 30, pbu253 = 10 and pbu254 = 20 give 200 > 50, so pbu255 must be 200-30+10-20 =
        ' 160.
        If pbu250.Value > 0 Then
            If pbu250.Value > pbu252.Value + pbu254.Value Then
                If pbu255.Value <> pbu250.Value - pbu252.Value + pbu253.Value - pbu254.Value Then
                    pbu255.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu255    " & vbNewLine
                Else
                    pbu255.Appearance.BackColor = Color.White
                End If
            End If
        End If
        ' Example: pbu251 = 100, pbu252 = 30, pbu253 = 10 and pbu254 = 20 require pbu256 =
        ' 100+30-10+20 = 140.
        If pbu251.Value > 0 Then
            If pbu256.Value <> pbu251.Value + pbu252.Value - pbu253.Value + pbu254.Value Then
                pbu256.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu256    " & vbNewLine
            Else
                pbu256.Appearance.BackColor = Color.White
            End If
        End If

        ' pbu255 and pbu256 form a pair: a positive value in one requires the other to be zero.
        ' Each side has its own test.
        If pbu255.Value > 0 Then

            If pbu256.Value <> 0 Then
                pom = pom + "     pbu256    " & vbNewLine
                pbu256.Appearance.BackColor = Color.LightSalmon
            Else
                pbu256.Appearance.BackColor = Color.White
            End If
        End If

        If pbu256.Value > 0 Then

            If pbu255.Value <> 0 Then
                pbu255.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu255    " & vbNewLine
            Else
                pbu255.Appearance.BackColor = Color.White
            End If
        End If

        ' pbu269 must always equal pbu255 exactly, and pbu270 must equal pbu256; neither test has
        ' a condition.
        If pbu269.Value <> pbu255.Value Then
            pbu269.Appearance.BackColor = Color.LightSalmon
            pom = pom + "     pbu269    " & vbNewLine
        Else
            pbu269.Appearance.BackColor = Color.White
        End If
        If pbu270.Value <> pbu256.Value Then
            pbu270.Appearance.BackColor = Color.LightSalmon
            pom = pom + "     pbu270    " & vbNewLine
        Else
            pbu270.Appearance.BackColor = Color.White
        End If

        ' The six odd-numbered fields pbu273..pbu283 are weighed against the six even-numbered
        ' fields pbu274..pbu284, and the excess belongs in pbu271. Example: 900 against 700
        ' requires pbu271 = 200. Because the comparisons are strict, equal sums check neither
        ' field.
        If pbu273.Value + pbu275.Value + pbu277.Value + pbu279.Value + pbu281.Value + pbu283.Value > pbu274.Value + pbu276.Value + pbu278.Value + pbu280.Value + pbu282.Value + pbu284.Value Then
            If pbu271.Value <> pbu273.Value + pbu275.Value + pbu277.Value + pbu279.Value + pbu281.Value + pbu283.Value - (pbu274.Value + pbu276.Value + pbu278.Value + pbu280.Value + pbu282.Value + pbu284.Value) Then
                pbu271.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu271    " & vbNewLine
            Else
                pbu271.Appearance.BackColor = Color.White
            End If
        End If

        ' This is the mirror case, where the even-numbered fields exceed the odd-numbered ones and
        ' the excess belongs in pbu272.
        If pbu274.Value + pbu276.Value + pbu278.Value + pbu280.Value + pbu282.Value + pbu284.Value > pbu273.Value + pbu275.Value + pbu277.Value + pbu279.Value + pbu281.Value + pbu283.Value Then
            If pbu272.Value <> pbu274.Value + pbu276.Value + pbu278.Value + pbu280.Value + pbu282.Value + pbu284.Value - (pbu273.Value + pbu275.Value + pbu277.Value + pbu279.Value + pbu281.Value + pbu283.Value) Then
                pbu272.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu272    " & vbNewLine
            Else
                pbu272.Appearance.BackColor = Color.White
            End If
        End If

        ' pbu271 and pbu272 form a pair: if either is positive, the other must be zero.
        If CDbl(pbu271.Value) > 0 Then
            If CDbl(pbu272.Value) <> 0 Then
                pbu272.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu272    " & vbNewLine
            Else
                pbu272.Appearance.BackColor = Color.White
            End If
        End If

        If CDbl(pbu272.Value) > 0 Then
            If pbu271.Value <> 0 Then
                pbu271.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu271    " & vbNewLine
            Else
                pbu271.Appearance.BackColor = Color.White
            End If
        End If

        ' When pbu272 is zero and pbu271 exceeds pbu285, pbu286 must equal pbu271-pbu285. Example:
        ' 200 and 50 require pbu286 = 150.
        If pbu271.Value > pbu285.Value Then
            If CDbl(pbu272.Value) = 0 Then
                If pbu286.Value <> pbu271.Value - pbu285.Value Then
                    pbu286.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu286    " & vbNewLine
                Else
                    pbu286.Appearance.BackColor = Color.White
                End If
            End If
        End If
        ' pbu286 and pbu287 form a pair: if either is positive, the other must be zero.
        If pbu286.Value > 0 Then
            If pbu287.Value <> 0 Then
                pbu287.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu287    " & vbNewLine
            Else
                pbu287.Appearance.BackColor = Color.White
            End If
        End If
        If pbu287.Value > 0 Then
            If pbu286.Value <> 0 Then
                pbu286.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu286    " & vbNewLine
            Else
                pbu286.Appearance.BackColor = Color.White
            End If
        End If

        ' pbu287 must equal pbu285-pbu271. When pbu271 and pbu272 are both zero, this block and
        ' the next one both run, and each requires pbu287 = pbu285.
        If pbu285.Value > pbu271.Value Then
            If CDbl(pbu272.Value) = 0 Then
                If pbu287.Value <> pbu285.Value - pbu271.Value Then
                    pbu287.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu287    " & vbNewLine
                Else
                    pbu287.Appearance.BackColor = Color.White
                End If
            End If
        End If
        ' When pbu271 is zero, pbu287 must equal pbu272+pbu285.
        If pbu272.Value + pbu285.Value > 0 Then
            If CDbl(pbu271.Value) = 0 Then
                If pbu287.Value <> pbu272.Value + pbu285.Value Then
                    pbu287.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu287    " & vbNewLine
                Else
                    pbu287.Appearance.BackColor = Color.White
                End If
            End If
        End If


        ' This runs only when pbu270 is zero and pbu286 is positive; pbu288 must then equal
        ' pbu269+pbu286.
        If CDbl(pbu269.Value) + CDbl(pbu286.Value) > 0 Then
            If CDbl(pbu270.Value) = 0 Then
                If CDbl(pbu286.Value) > 0 Then
                    If pbu288.Value <> pbu269.Value + pbu286.Value Then
                        pbu288.Appearance.BackColor = Color.LightSalmon
                        pom = pom + "     pbu288    " & vbNewLine
                    Else
                        pbu288.Appearance.BackColor = Color.White
                    End If
                End If
            End If
        End If
        ' When pbu270 is positive and below pbu286, pbu288 must equal pbu286-pbu270. Example:
        ' pbu286 = 150 and pbu270 = 40 require pbu288 = 110.
        If pbu286.Value > pbu270.Value Then
            If pbu270.Value > 0 Then
                If pbu288.Value <> pbu286.Value - pbu270.Value Then
                    pbu288.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu288    " & vbNewLine
                Else
                    pbu288.Appearance.BackColor = Color.White
                End If

            End If
        End If

        ' This runs when pbu286 is zero and pbu270 is positive; pbu291 must then equal
        ' pbu270+pbu287.
        If pbu270.Value + pbu287.Value > 0 Then
            If pbu286.Value = 0 Then
                If pbu270.Value > 0 Then
                    If pbu291.Value <> pbu270.Value + pbu287.Value Then
                        pbu291.Appearance.BackColor = Color.LightSalmon
                        pom = pom + "     pbu291    " & vbNewLine
                    Else
                        pbu291.Appearance.BackColor = Color.White
                    End If
                End If
            End If
        End If
        ' When pbu287 is zero, pbu291 must equal pbu270-pbu286.
        If pbu270.Value > pbu286.Value Then
            If pbu287.Value = 0 Then
                If pbu291.Value <> pbu270.Value - pbu286.Value Then
                    pbu291.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu291    " & vbNewLine
                Else
                    pbu291.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' When pbu270 is zero, pbu291 must equal pbu287-pbu269.
        If pbu287.Value > pbu269.Value Then
            If pbu270.Value = 0 Then
                If pbu291.Value <> pbu287.Value - pbu269.Value Then
                    pbu291.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu291    " & vbNewLine
                Else
                    pbu291.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' pbu246 and pbu247 form a pair: if either is positive, the other must be zero. The same
        ' pair rule follows for pbu250 and pbu251.
        If pbu246.Value > 0 Then
            If pbu247.Value <> 0 Then
                pbu247.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu247    " & vbNewLine
            Else
                pbu247.Appearance.BackColor = Color.White
            End If
        End If
        If pbu247.Value > 0 Then
            If pbu246.Value <> 0 Then
                pbu246.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu246    " & vbNewLine
            Else
                pbu246.Appearance.BackColor = Color.White
            End If
        End If

        If pbu250.Value > 0 Then
            If pbu251.Value <> 0 Then
                pbu251.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu251    " & vbNewLine
            Else
                pbu251.Appearance.BackColor = Color.White
            End If
        End If

        If pbu251.Value > 0 Then
            If pbu250.Value <> 0 Then
                pbu250.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu250    " & vbNewLine
            Else
                pbu250.Appearance.BackColor = Color.White
            End If
        End If


        ' If pbu214+pbu215+pbu216 is positive, pbu257 must be non-zero.
        If pbu214.Value + pbu215.Value + pbu216.Value > 0 Then
            If pbu257.Value = 0 Then
                pbu257.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu257    " & vbNewLine
            Else
                pbu257.Appearance.BackColor = Color.White
            End If
        End If
        ' This is the converse: a positive pbu257 needs a positive sum, and all three editors are
        ' coloured together.
        If pbu257.Value > 0 Then
            If pbu214.Value + pbu215.Value + pbu216.Value > 0 Then
                pbu214.Appearance.BackColor = Color.White
                pbu215.Appearance.BackColor = Color.White
                pbu216.Appearance.BackColor = Color.White
            Else
                pbu214.Appearance.BackColor = Color.LightSalmon
                pbu215.Appearance.BackColor = Color.LightSalmon
                pbu216.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu214   pbu 215  pbu216    " & vbNewLine
            End If
        End If

        ' When pbu270 and pbu286 are both zero, pbu288 must equal pbu269-pbu287. Example: pbu269 =
        ' 160 and pbu287 = 40 require pbu288 = 120.
        If pbu269.Value - pbu287.Value > 0 Then
            If pbu270.Value = 0 Then
                If pbu286.Value = 0 Then
                    If pbu288.Value <> pbu269.Value - pbu287.Value Then
                        pbu288.Appearance.BackColor = Color.LightSalmon
                        pom = pom + "     pbu288    " & vbNewLine
                    Else
                        pbu288.Appearance.BackColor = Color.White
                    End If
                End If
            End If
        End If

        ' The valid range is 1 to 12 inclusive. The VB Or operator evaluates both comparisons.
        If pbu258.Value < 1 Or pbu258.Value > 12 Then
            pbu258.Appearance.BackColor = Color.LightSalmon
            pom = pom + "     pbu258   " & vbNewLine
        Else
            pbu258.Appearance.BackColor = Color.White
        End If

        ' Second path to pbu256. When pbu251 is zero and pbu252 exceeds pbu250, pbu256 = pbu252 -
        ' pbu250 - pbu253 + pbu254.
        If pbu252.Value > pbu250.Value Then
            If pbu251.Value = 0 Then
                ' Example: pbu250 = 10, pbu252 = 30, pbu253 = 5 and pbu254 = 2 require pbu256 =
                ' 30-10-5+2 = 17.
                If pbu256.Value <> pbu252.Value - pbu250.Value - pbu253.Value + pbu254.Value Then
                    pbu256.Appearance.BackColor = Color.LightSalmon
                    pom = pom + "     pbu256    " & vbNewLine
                Else
                    pbu256.Appearance.BackColor = Color.White
                End If
            End If
        End If
        ' pbu288 and pbu291 form a pair: if either is positive, the other must be zero.
        If pbu288.Value > 0 Then
            If pbu291.Value <> 0 Then
                pbu291.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu291    " & vbNewLine
            Else
                pbu291.Appearance.BackColor = Color.White
            End If
        End If
        If pbu291.Value > 0 Then
            If pbu288.Value <> 0 Then
                pbu288.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu288    " & vbNewLine
            Else
                pbu288.Appearance.BackColor = Color.White
            End If
        End If

        ' A positive pbu250 requires a non-zero pbu246, and a positive pbu251 requires a non-zero
        ' pbu247.
        If pbu250.Value > 0 Then
            If pbu246.Value = 0 Then
                pbu246.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu246    " & vbNewLine
            Else
                pbu246.Appearance.BackColor = Color.White
            End If
        End If
        If pbu251.Value > 0 Then
            If pbu247.Value = 0 Then
                pbu247.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu247    " & vbNewLine
            Else
                pbu247.Appearance.BackColor = Color.White
            End If
        End If

        ' A positive pbu255 requires a non-zero pbu250.
        If pbu255.Value > 0 Then
            If pbu250.Value = 0 Then
                pbu250.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu250    " & vbNewLine
            Else
                pbu250.Appearance.BackColor = Color.White
            End If
        End If
        If pbu256.Value > 0 Then
            ' A positive pbu256 with pbu251 at zero passes only when pbu252+pbu254 exceeds pbu250.
            If pbu251.Value > 0 Or pbu252.Value + pbu254.Value > pbu250.Value Then
                ' Only pbu251's colour is changed here; pbu256 keeps whatever colour the earlier
                ' tests gave it.
                pbu251.Appearance.BackColor = Color.White
            Else
                pbu251.Appearance.BackColor = Color.LightSalmon
                pom = pom + "     pbu251    " & vbNewLine
            End If
        End If

        ' All failures are reported together in one modal message box, one name per line.
        If pom <> "" Then
            MsgBox(pom)
        End If

        ' The call runs whether or not any check failed. When failures were found, it runs only
        ' after the user closes the message box.
        _KontrolloMatematika_KUC_Prethodno()

    End Sub


End Class
