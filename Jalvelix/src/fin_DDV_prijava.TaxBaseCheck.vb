' Checks a tax return form by testing each tax amount against its taxable base within a 5% band,
' and then testing that the summary fields equal their component sums. A single function runs the
' checks in a fixed order: pairs at the 18%, 10% and 5% rates, then the IPDO total, the tax sum,
' the collection total and the final difference. A failing check paints its controls light salmon
' and returns False at once. Controls checked later keep whatever colour they had before.
Option Compare Text

Partial Public Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only if every check passes. Because it stops at the first failure, only one
    ''' problem is highlighted per call.
    ''' </summary>
    Public Function kontrollo_Stavki() As Boolean
        Dim orig As Double = 0
        Dim max_baza As Double = 0
        Dim min_baza As Double = 0
        'estimated 18
        If a2.Value > 0 Then
            ' The base must lie between tax / rate / 1.05 and tax / rate * 1.05, each passed
            ' through rumb. For example, at 18% a tax of 18 allows a base from about 95.24 to 105.
            max_baza = Funkcionet_Perbashketa.rumb(a2.Value / 0.18 * 1.05)
            min_baza = Funkcionet_Perbashketa.rumb(a2.Value / 0.18 / 1.05)
            ' Both bounds are inclusive. A base exactly at the rounded limit passes.
            If a1.Value <= max_baza AndAlso a1.Value >= min_baza Then
                a1.Appearance.BackColor = Color.White
                a2.Appearance.BackColor = Color.White
            Else
                a1.Appearance.BackColor = Color.LightSalmon
                a2.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If
        'import 18
        max_baza = 0
        min_baza = 0
        ' The rate used here is 10%. Before rumb rounding, a tax of 10 allows a base from about
        ' 95.24 to 105. A tax of zero or less skips the pair entirely, so a base with no tax is
        ' never flagged.
        If a4.Value > 0 Then
            max_baza = Funkcionet_Perbashketa.rumb(a4.Value / 0.1 * 1.05)
            min_baza = Funkcionet_Perbashketa.rumb(a4.Value / 0.1 / 1.05)
            If a3.Value <= max_baza AndAlso a3.Value >= min_baza Then
                a3.Appearance.BackColor = Color.White
                a4.Appearance.BackColor = Color.White
            Else
                a3.Appearance.BackColor = Color.LightSalmon
                a4.Appearance.BackColor = Color.LightSalmon
                ' Leaving here skips every later pair and total check, so their colours are not
                ' refreshed.
                Return False
            End If
        End If


        'UK 5%
        max_baza = 0
        min_baza = 0
        If a6.Value > 0 Then
            ' At 5% the band is twenty times the tax, widened or narrowed by 5%. For example, a
            ' tax of 10 allows a base from about 190.48 to 210 before rounding.
            max_baza = Funkcionet_Perbashketa.rumb(a6.Value / 0.05 * 1.05)
            min_baza = Funkcionet_Perbashketa.rumb(a6.Value / 0.05 / 1.05)
            If a5.Value <= max_baza AndAlso a5.Value >= min_baza Then
                a5.Appearance.BackColor = Color.White
                a6.Appearance.BackColor = Color.White
            Else
                a5.Appearance.BackColor = Color.LightSalmon
                a6.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If

        'Usluga 18
        max_baza = 0
        min_baza = 0
        If a13.Value > 0 Then
            max_baza = Funkcionet_Perbashketa.rumb(a13.Value / 0.18 * 1.05)
            min_baza = Funkcionet_Perbashketa.rumb(a13.Value / 0.18 / 1.05)
            If a12.Value <= max_baza AndAlso a12.Value >= min_baza Then
                a12.Appearance.BackColor = Color.White
                a13.Appearance.BackColor = Color.White
            Else
                a12.Appearance.BackColor = Color.LightSalmon
                a13.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If
        'Usluga 18 ima nabaveni sredstva
        max_baza = 0
        min_baza = 0
        If a17.Value > 0 Then
            max_baza = Funkcionet_Perbashketa.rumb(a17.Value / 0.18 * 1.05)
            min_baza = Funkcionet_Perbashketa.rumb(a17.Value / 0.18 / 1.05)
            If a16.Value <= max_baza AndAlso a16.Value >= min_baza Then
                ' The two controls are whitened in the opposite order from the other pairs. Both
                ' still end up white.
                a17.Appearance.BackColor = Color.White
                a16.Appearance.BackColor = Color.White
            Else
                a16.Appearance.BackColor = Color.LightSalmon
                a17.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If

        'Usluga 5 
        max_baza = 0
        min_baza = 0
        If a15.Value > 0 Then
            max_baza = Funkcionet_Perbashketa.rumb(a15.Value / 0.05 * 1.05)
            min_baza = Funkcionet_Perbashketa.rumb(a15.Value / 0.05 / 1.05)
            If a14.Value <= max_baza AndAlso a14.Value >= min_baza Then
                a14.Appearance.BackColor = Color.White
                a15.Appearance.BackColor = Color.White
            Else
                a14.Appearance.BackColor = Color.LightSalmon
                a15.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If

        'UK 5% ima nabaveni sredstva
        max_baza = 0
        min_baza = 0
        If a19.Value > 0 Then
            max_baza = Funkcionet_Perbashketa.rumb(a19.Value / 0.05 * 1.05)
            min_baza = Funkcionet_Perbashketa.rumb(a19.Value / 0.05 / 1.05)
            If a18.Value <= max_baza AndAlso a18.Value >= min_baza Then
                a18.Appearance.BackColor = Color.White
                a19.Appearance.BackColor = Color.White
            Else
                a18.Appearance.BackColor = Color.LightSalmon
                a19.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If


        'kontrola na IPDO
        If a11.Value <> IPDO_Vkupno.Value Then
            ' Compared exactly, with no tolerance, against the IPDO_Vkupno control.
            a11.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            a11.Appearance.BackColor = Color.White
        End If

        'danok na dodadena vrednost 
        If a20.Value <> a2.Value + a4.Value + a6.Value + a13.Value + a15.Value + a17.Value + a19.Value Then
            ' The total tax must equal the exact Double sum of all seven tax fields. Fields whose
            ' range check was skipped because they were zero still contribute to the sum.
            a20.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            a20.Appearance.BackColor = Color.White
        End If


        'Vkupna naplata
        If a29.Value <> a22.Value + a24.Value + a26.Value + a28.Value Then
            ' The collection total must equal the sum of fields a22, a24, a26 and a28. No
            ' tolerance is applied.
            a29.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            a29.Appearance.BackColor = Color.White
        End If

        'razlika
        If a20.Value - a29.Value <> a31.Value Then
            ' For example, a20 of 500 and a29 of 320 require a31 to be 180. A negative difference
            ' is accepted if a31 matches it.
            a31.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            a31.Appearance.BackColor = Color.White
        End If

        ' Reached only after every pair and total check has passed. Every control that was checked
        ' has been painted white by this point.
        Return True
    End Function
End Class
