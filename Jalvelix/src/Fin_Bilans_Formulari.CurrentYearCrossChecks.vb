' Runs a long series of consistency rules over the form's numeric controls. Each rule paints the
' controls it checks LightSalmon when it fails and White when it holds, and adds a short code for
' every failure to one text that is shown in a single message box at the end. Apart from filling
' Aktiva, Pasiva and razlika from bs063 and bs111 at the start, the rules only read values and
' change background colors. The rules run in a fixed order and many touch the same control, so a
' control's final color comes from the last rule that reached it, while every failure already
' appended stays in the message. Two rules raise their own message boxes straight away, and the
' method then hands over to _kontrolloMatematika_KUC_Tekovno.
Option Compare Text
Partial Public Class Fin_Bilans_Formulari
    Inherits Form

    ''' <summary>
    ''' Nothing is returned: callers see the outcome only through the colors, the message boxes and
    ''' the follow-up call. A control whose guarding conditions are all false keeps whatever color
    ''' an earlier run left on it.
    ''' </summary>
    Sub kontrolla()
        ' Aktiva and Pasiva copy the two totals so their difference can be shown in its own field.
        ' For bs063 = 1200 and bs111 = 1150, razlika shows 50 and turns LightSalmon.
        Aktiva.Value = bs063.Value
        Pasiva.Value = bs111.Value

        ' str collects one line per failed rule. A field that fails several rules appears once per
        ' failure, and an empty str at the end means no summary box is shown.
        Dim str As String = ""


        razlika.Value = Aktiva.Value - Pasiva.Value
        Dim dbl As Double = Aktiva.Value - Pasiva.Value
        ' Only an exact zero counts as balanced, so any fractional leftover in the Double
        ' difference is flagged.
        If dbl = 0 Then
            razlika.Appearance.BackColor = Color.White
        Else
            ' This line assigns rather than appends, because it is the first entry. It ends with a
            ' line break, so the next code added starts on its own line.
            str = "AKTIVA  - PASIVA" & vbNewLine
            razlika.Appearance.BackColor = Color.LightSalmon
        End If



        ' bs078 is checked against bu256 twice. Here a nonzero bs078 fails while bu256 is zero,
        ' and the next block also requires bs078 not to exceed bu256, so bu256 = 0 with bs078 = 5
        ' adds BS78 twice.
        If bu256.Value = 0 Then
            If bs078.Value <> 0 Then
                bs078.Appearance.BackColor = Color.LightSalmon
                str = str & "     BS78    " & vbNewLine
            Else
                bs078.Appearance.BackColor = Color.White
            End If
        End If

        ' This is the general bound: for bu256 = 40, bs078 = 50 fails and 40 passes. It runs even
        ' when the block above has already colored the field, so its outcome decides the color.
        If bs078.Value <= bu256.Value Then
            bs078.Appearance.BackColor = Color.White
        Else
            str = str & "     BS78    " & vbNewLine
            bs078.Appearance.BackColor = Color.LightSalmon
        End If

        ' These are the same two rules for bs077 against bu255, following the bs078 checks above.
        If bu255.Value = 0 Then
            If bs077.Value <> 0 Then
                str = str & "     BS77    " & vbNewLine
                bs077.Appearance.BackColor = Color.LightSalmon
            Else
                bs077.Appearance.BackColor = Color.White
            End If
        End If

        If bs077.Value <= bu255.Value Then
            bs077.Appearance.BackColor = Color.White
        Else
            str = str & "     BS77    " & vbNewLine
            bs077.Appearance.BackColor = Color.LightSalmon
        End If

        ' Both totals must be strictly positive, so zero or a negative value is reported.
        If CDbl(bs063.Value) > 0 Then
            bs063.Appearance.BackColor = Color.White
        Else
            str = str & "     BS63    " & vbNewLine
            bs063.Appearance.BackColor = Color.LightSalmon
        End If

        If CDbl(bs111.Value) > 0 Then
            bs111.Appearance.BackColor = Color.White
        Else
            str = str & "     BS111    " & vbNewLine
            bs111.Appearance.BackColor = Color.LightSalmon
        End If


        ' The Text properties are converted to Double implicitly. Text that cannot be read as a
        ' number throws and lands in the Catch, which reports BS63 instead of comparing.
        Try
            Dim bs111dbl As Double
            Dim bs063dbl As Double
            bs063dbl = bs063.Text
            bs111dbl = bs111.Text
            Dim dbldiff As Double
            dbldiff = bs063dbl - bs111dbl

            If dbldiff = 0 Then
                bs063.Appearance.BackColor = Color.White
            Else
                ' A mismatch gets its own immediate message showing both numbers rather than a
                ' line in str, and bs063 keeps the color set by the positivity check above.
                MsgBox(bs063dbl & " <- BS63          BS111 ->  " & bs111dbl)
            End If


        Catch ex As Exception
            str = str & "     BS63    " & vbNewLine
            bs063.Appearance.BackColor = Color.LightSalmon

        End Try

        ' bs064 must equal bs112 exactly.
        If bs064.Value = bs112.Value Then
            bs064.Appearance.BackColor = Color.White
        Else
            str = str & "     BS64    " & vbNewLine
            bs064.Appearance.BackColor = Color.LightSalmon
        End If

        ' This is the converse of the bs077 bound: a zero bs077 is accepted only while bu255 is
        ' also zero, so bu255 = 30 with bs077 = 0 is flagged.
        If bs077.Value = 0 Then
            If bu255.Value = 0 Then
                bs077.Appearance.BackColor = Color.White
            Else
                str = str & "     BS77    " & vbNewLine
                bs077.Appearance.BackColor = Color.LightSalmon
            End If
        End If


        ' This is the same converse for bs078: when bs078 is zero, bu256 must be zero too.
        If CDbl(bs078.Value) = 0 Then
            If bu256.Value = 0 Then
                bs078.Appearance.BackColor = Color.White
            Else
                str = str & "     BS78    " & vbNewLine
                bs078.Appearance.BackColor = Color.LightSalmon
            End If
        End If


        ' bu246 must hold the excess of (bu201 + bu223 + bu244) over (bu204 - bu205 + bu207 +
        ' bu234 + bu245). For example, 500 against 300 requires bu246 = 200. When both sides are
        ' equal, this block and the next both run and require bu246 and bu247 to be zero.
        If bu201.Value + bu223.Value + bu244.Value >= bu204.Value - bu205.Value + bu207.Value + bu234.Value + bu245.Value Then
            If bu246.Value <> bu201.Value + bu223.Value + bu244.Value - (bu204.Value - bu205.Value + bu207.Value + bu234.Value + bu245.Value) Then
                bu246.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU246    " & vbNewLine
            Else
                bu246.Appearance.BackColor = Color.White
            End If
        End If

        ' This is the mirror rule: bu247 holds the excess of the second sum over the first, so 300
        ' against 500 requires bu247 = 200.
        If bu204.Value - bu205.Value + bu207.Value + bu234.Value + bu245.Value >= bu201.Value + bu223.Value + bu244.Value Then
            If bu247.Value <> bu204.Value - bu205.Value + bu207.Value + bu234.Value + bu245.Value - (bu201.Value + bu223.Value + bu244.Value) Then
                bu247.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU247    " & vbNewLine
            Else
                bu247.Appearance.BackColor = Color.White
            End If
        End If

        ' bu250 is bu246 plus bu248 while bu249 is zero. The next block subtracts bu249 while
        ' bu248 is zero, so with both zero, both blocks require bu250 = bu246. For example, bu246
        ' = 200, bu248 = 30 and bu249 = 0 require bu250 = 230.
        If CDbl(bu246.Value) + CDbl(bu248.Value) >= 0 Then
            If CDbl(bu249.Value) = 0 Then
                If bu250.Value <> bu246.Value + bu248.Value Then
                    bu250.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU250    " & vbNewLine
                Else
                    bu250.Appearance.BackColor = Color.White
                End If

            End If
        End If

        If CDbl(bu246.Value) - CDbl(bu249.Value) >= 0 Then
            If CDbl(bu248.Value) = 0 Then
                If bu250.Value <> bu246.Value - bu249.Value Then
                    bu250.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU250    " & vbNewLine
                Else
                    bu250.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' bu251 does the same on the bu247 side, adding bu249 while bu248 is zero: bu247 = 200 and
        ' bu249 = 30 require bu251 = 230.
        If CDbl(bu247.Value) + CDbl(bu249.Value) >= 0 Then
            If CDbl(bu248.Value) = 0 Then
                If bu251.Value <> bu247.Value + bu249.Value Then
                    bu251.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU251    " & vbNewLine
                Else
                    bu251.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' The subtracting case is checked only for a strictly positive result: bu247 = 200, bu248
        ' = 50 and bu249 = 0 require bu251 = 150.
        If bu247.Value - bu248.Value > 0 Then
            If CDbl(bu249.Value) = 0 Then
                If bu251.Value <> bu247.Value - bu248.Value Then
                    bu251.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU251    " & vbNewLine
                Else
                    bu251.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' bu255 is checked only when bu250 exceeds bu252 + bu254. With bu250 = 1000, bu252 = 100,
        ' bu253 = 50 and bu254 = 200, 1000 > 300 holds and bu255 must be 1000 - 100 + 50 - 200 =
        ' 750.
        If bu250.Value > 0 Then
            If bu250.Value > bu252.Value + bu254.Value Then
                If bu255.Value <> (bu250.Value - bu252.Value + bu253.Value - bu254.Value) Then
                    bu255.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU255    " & vbNewLine
                Else
                    bu255.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' Any positive bu251 fixes bu256 = bu251 + bu252 - bu253 + bu254. For example, bu251 =
        ' 400, bu252 = 100, bu253 = 50 and bu254 = 20 require 470.
        If bu251.Value > 0 Then
            If bu256.Value <> bu251.Value + bu252.Value - bu253.Value + bu254.Value Then
                bu256.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU256    " & vbNewLine
            Else
                bu256.Appearance.BackColor = Color.White
            End If
        End If


        ' bu255 and bu256 exclude each other: whichever is positive forces the other to zero.
        If bu255.Value > 0 Then
            If bu256.Value <> 0 Then
                str = str & "     BU256    " & vbNewLine
                bu256.Appearance.BackColor = Color.LightSalmon
            Else
                bu256.Appearance.BackColor = Color.White
            End If
        End If

        If bu256.Value > 0 Then
            If bu255.Value <> 0 Then
                bu255.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU255    " & vbNewLine
            Else
                bu255.Appearance.BackColor = Color.White
            End If
        End If

        ' bu269 and bu270 must repeat bu255 and bu256 with no condition attached.
        If bu269.Value <> bu255.Value Then
            bu269.Appearance.BackColor = Color.LightSalmon
            str = str & "     BU269    " & vbNewLine
        Else
            bu269.Appearance.BackColor = Color.White
        End If

        If bu270.Value <> bu256.Value Then
            bu270.Appearance.BackColor = Color.LightSalmon
            str = str & "     BU270    " & vbNewLine
        Else
            bu270.Appearance.BackColor = Color.White
        End If

        ' bu271 holds the excess of the six odd-numbered fields bu273 to bu283 over the six
        ' even-numbered fields bu274 to bu284, and bu272 holds the reverse. An odd sum of 900
        ' against an even sum of 600 requires bu271 = 300. With equal sums neither block runs.
        If bu273.Value + bu275.Value + bu277.Value + bu279.Value + bu281.Value + bu283.Value > bu274.Value + bu276.Value + bu278.Value + bu280.Value + bu282.Value + bu284.Value Then
            If bu271.Value <> bu273.Value + bu275.Value + bu277.Value + bu279.Value + bu281.Value + bu283.Value - (bu274.Value + bu276.Value + bu278.Value + bu280.Value + bu282.Value + bu284.Value) Then
                bu271.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU271    " & vbNewLine
            Else
                bu271.Appearance.BackColor = Color.White
            End If
        End If

        If bu274.Value + bu276.Value + bu278.Value + bu280.Value + bu282.Value + bu284.Value > bu273.Value + bu275.Value + bu277.Value + bu279.Value + bu281.Value + bu283.Value Then
            If bu272.Value <> bu274.Value + bu276.Value + bu278.Value + bu280.Value + bu282.Value + bu284.Value - (bu273.Value + bu275.Value + bu277.Value + bu279.Value + bu281.Value + bu283.Value) Then
                bu272.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU272    " & vbNewLine
            Else
                bu272.Appearance.BackColor = Color.White
            End If
        End If

        ' Only one of bu271 and bu272 may be nonzero, and a positive one flags the other.
        If CDbl(bu271.Value) > 0 Then
            If CDbl(bu272.Value) <> 0 Then
                bu272.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU272    " & vbNewLine
            Else
                bu272.Appearance.BackColor = Color.White
            End If
        End If

        If CDbl(bu272.Value) > 0 Then
            If bu271.Value <> (0) Then
                bu271.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU271    " & vbNewLine
            Else
                bu271.Appearance.BackColor = Color.White
            End If
        End If

        ' While bu272 is zero, bu271 above bu285 puts the excess in bu286: bu271 = 300 and bu285 =
        ' 120 require bu286 = 180.
        If bu271.Value > bu285.Value Then
            If CDbl(bu272.Value) = 0 Then
                If bu286.Value <> bu271.Value - bu285.Value Then
                    bu286.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU286    " & vbNewLine
                Else
                    bu286.Appearance.BackColor = Color.White
                End If
            End If
        End If


        ' bu286 and bu287 exclude each other in the same way as bu271 and bu272.
        If bu286.Value > 0 Then
            If bu287.Value <> 0 Then
                bu287.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU287    " & vbNewLine
            Else
                bu287.Appearance.BackColor = Color.White
            End If
        End If

        If bu287.Value > 0 Then
            If bu286.Value <> 0 Then
                bu286.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU286    " & vbNewLine
            Else
                bu286.Appearance.BackColor = Color.White
            End If
        End If

        ' With bu272 zero, bu285 = 500 against bu271 = 300 requires bu287 = 200.
        If bu285.Value > bu271.Value Then
            If CDbl(bu272.Value) = 0 Then
                If bu287.Value <> bu285.Value - bu271.Value Then
                    bu287.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU287    " & vbNewLine
                Else
                    bu287.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' While bu271 is zero, bu287 collects bu272 plus bu285, for example 150 + 120 = 270. With
        ' bu271 and bu272 both zero, this block and the one above both ask for bu287 = bu285.
        If bu272.Value + bu285.Value > 0 Then
            If CDbl(bu271.Value) = 0 Then
                If bu287.Value <> bu272.Value + bu285.Value Then
                    bu287.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU287    " & vbNewLine
                Else
                    bu287.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' bu288 has three derivations, chosen by which of bu270 and bu286 are zero. Here bu270 = 0
        ' and bu286 > 0 give bu269 + bu286, for example 100 + 180 = 280. A positive bu270 uses the
        ' next block, and both zero uses the bu269 - bu287 rule further down.
        If CDbl(bu269.Value) + CDbl(bu286.Value) > 0 Then
            If CDbl(bu270.Value) = 0 Then
                If CDbl(bu286.Value) > 0 Then
                    If bu288.Value <> bu269.Value + bu286.Value Then
                        bu288.Appearance.BackColor = Color.LightSalmon
                        str = str & "     BU288    " & vbNewLine
                    Else
                        bu288.Appearance.BackColor = Color.White
                    End If
                End If
            End If
        End If

        ' A positive bu270 below bu286 leaves bu286 - bu270: bu286 = 180 and bu270 = 50 require
        ' bu288 = 130.
        If bu286.Value > bu270.Value Then
            If bu270.Value > 0 Then
                If bu288.Value <> bu286.Value - bu270.Value Then
                    bu288.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU288    " & vbNewLine
                Else
                    bu288.Appearance.BackColor = Color.White
                End If
            End If
        End If


        ' bu291 follows the same pattern: bu286 = 0 and a positive bu270 give bu270 + bu287, for
        ' example 50 + 20 = 70.
        If bu270.Value + bu287.Value > 0 Then
            If bu286.Value = 0 Then
                If bu270.Value > 0 Then
                    If bu291.Value <> bu270.Value + bu287.Value Then
                        bu291.Appearance.BackColor = Color.LightSalmon
                        str = str & "     BU291    " & vbNewLine
                    Else
                        bu291.Appearance.BackColor = Color.White
                    End If
                End If
            End If
        End If

        ' bu287 = 0 with bu270 above bu286 gives bu270 - bu286, so 200 and 80 require 120. With
        ' bu286 also zero, this block and the one above both require bu291 = bu270.
        If bu270.Value > bu286.Value Then
            If bu287.Value = 0 Then
                If bu291.Value <> bu270.Value - bu286.Value Then
                    bu291.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU291    " & vbNewLine
                Else
                    bu291.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' bu270 = 0 with bu287 above bu269 gives bu287 - bu269, so 90 and 40 require bu291 = 50.
        If bu287.Value > bu269.Value Then
            If bu270.Value = 0 Then
                If bu291.Value <> bu287.Value - bu269.Value Then
                    bu291.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU291    " & vbNewLine
                Else
                    bu291.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' These are the exclusion pairs bu246/bu247 and bu250/bu251, using the same pattern as
        ' bu255/bu256.
        If bu246.Value > 0 Then
            If bu247.Value <> 0 Then
                bu247.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU247    " & vbNewLine
            Else
                bu247.Appearance.BackColor = Color.White
            End If
        End If

        If bu247.Value > 0 Then
            If bu246.Value <> 0 Then
                bu246.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU246    " & vbNewLine
            Else
                bu246.Appearance.BackColor = Color.White
            End If
        End If

        If bu250.Value > 0 Then
            If bu251.Value <> 0 Then
                bu251.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU251    " & vbNewLine
            Else
                bu251.Appearance.BackColor = Color.White
            End If
        End If

        If bu251.Value > 0 Then
            If bu250.Value <> 0 Then
                bu250.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU250    " & vbNewLine
            Else
                bu250.Appearance.BackColor = Color.White
            End If
        End If

        ' bu257 and the sum of bu214, bu215 and bu216 must be positive together. A positive sum
        ' with bu257 at zero flags bu257. A positive bu257 without a positive sum flags all three
        ' fields under one combined line.
        If bu214.Value + bu215.Value + bu216.Value > 0 Then
            If bu257.Value = 0 Then
                bu257.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU257    " & vbNewLine
            Else
                bu257.Appearance.BackColor = Color.White
            End If
        End If

        If bu257.Value > 0 Then
            If bu214.Value + bu215.Value + bu216.Value > 0 Then
                bu214.Appearance.BackColor = Color.White
                bu215.Appearance.BackColor = Color.White
                bu216.Appearance.BackColor = Color.White

            Else
                bu214.Appearance.BackColor = Color.LightSalmon
                bu215.Appearance.BackColor = Color.LightSalmon
                bu216.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU214   BU 215  BU216    " & vbNewLine
            End If
        End If

        ' When both bu270 and bu286 are zero, bu288 = bu269 - bu287: bu269 = 100 and bu287 = 30
        ' require 70.
        If bu269.Value - bu287.Value > 0 Then
            If bu270.Value = 0 Then
                If bu286.Value = 0 Then
                    If bu288.Value <> (bu269.Value - bu287.Value) Then
                        bu288.Appearance.BackColor = Color.LightSalmon
                        str = str & "     BU288    " & vbNewLine
                    Else
                        bu288.Appearance.BackColor = Color.White
                    End If
                End If
            End If
        End If

        ' The valid range is 1 to 12 inclusive, so 0 and 13 are both flagged.
        If bu258.Value < 1 Or bu258.Value > 12 Then
            bu258.Appearance.BackColor = Color.LightSalmon
            str = str & "     BU258   " & vbNewLine
        Else
            bu258.Appearance.BackColor = Color.White
        End If


        '   Literal BU 256, I F   B u 252  >   B U 250  A N D  B U 251  =  0 ;   I S   E Q   Z E R O = (B u 252  -  B U 250 )  -  B U 253  +  B U 254 ) ,  P R E V  R C
        If bu252.Value > bu250.Value Then
            ' This is the zero-bu251 counterpart of the positive-bu251 rule for bu256: bu250 =
            ' 100, bu252 = 300, bu253 = 50 and bu254 = 20 require bu256 = 170.
            If bu251.Value = 0 Then
                If bu256.Value <> bu252.Value - bu250.Value - bu253.Value + bu254.Value Then
                    bu256.Appearance.BackColor = Color.LightSalmon
                    str = str & "     BU256    " & vbNewLine
                Else
                    bu256.Appearance.BackColor = Color.White
                End If
            End If
        End If

        ' bu288 and bu291 exclude each other: a positive value in either forces the other to zero.
        If bu288.Value > 0 Then
            If bu291.Value <> 0 Then
                bu291.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU291    " & vbNewLine
            Else
                bu291.Appearance.BackColor = Color.White
            End If


        End If

        If bu291.Value > 0 Then
            If bu288.Value <> 0 Then
                bu288.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU288    " & vbNewLine
            Else
                bu288.Appearance.BackColor = Color.White
            End If
        End If
        ' Presence rules: a positive bu250 needs a nonzero bu246, a positive bu251 needs a nonzero
        ' bu247, and a positive bu255 needs a nonzero bu250.
        If bu250.Value > 0 Then
            If bu246.Value = 0 Then
                bu246.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU246    " & vbNewLine
            Else
                bu246.Appearance.BackColor = Color.White
            End If
        End If

        If bu251.Value > 0 Then
            If bu247.Value = 0 Then
                bu247.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU247    " & vbNewLine
            Else
                bu247.Appearance.BackColor = Color.White
            End If
        End If

        If bu255.Value > 0 Then
            If bu250.Value = 0 Then
                bu250.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU250    " & vbNewLine
            Else
                bu250.Appearance.BackColor = Color.White
            End If

        End If

        If bu256.Value > 0 Then
            ' While bu256 is positive, bu251 may be 0 only when bu252 + bu254 exceeds bu250.
            If bu251.Value > 0 Or bu252.Value + bu254.Value > bu250.Value Then
                bu251.Appearance.BackColor = Color.White
            Else
                bu251.Appearance.BackColor = Color.LightSalmon
                str = str & "     BU251    " & vbNewLine
            End If
        End If

        ' SPD_Vkup and SPD_SHUMA must be equal. A mismatch colors both, shows textieror straight
        ' away ahead of the summary, and adds nothing to str.
        If SPD_Vkup.Value = SPD_SHUMA.Value Then
            SPD_SHUMA.Appearance.BackColor = Color.White
            SPD_Vkup.Appearance.BackColor = Color.White
        Else
            SPD_SHUMA.Appearance.BackColor = Color.LightSalmon
            SPD_Vkup.Appearance.BackColor = Color.LightSalmon
            MsgBox(textieror)
        End If

        ' The summary box appears once and lists every collected line, duplicates included.
        If str <> "" Then
            MsgBox(str)
        End If

        ' This runs after both modal message boxes close and regardless of any failure, since
        ' nothing above returns early.
        _kontrolloMatematika_KUC_Tekovno()
    End Sub

End Class
