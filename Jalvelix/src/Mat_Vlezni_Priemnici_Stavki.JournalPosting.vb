' Turns the values on this incoming-invoice form into journal lines, one Nalog_stavka call per
' line. Every line carries 220, "Влезни Фактури", the month number in BR_NALOG, the form date and
' the caller's FID. krijo_Nalog_DDVMK posts the VAT case: VAT lines on 1300xx accounts, the
' supplier total, the txt_usluga_Konto, transport, Osig and Drugo amounts with their own VAT, the
' txt_PR1_konto line, and a 994/999 pair for each rate. krijo_Nalog_NO_DDVMK posts the supplier
' and cost lines without VAT splits or off-balance pairs. In both methods, when Par_PlatenoKesh is
' 1, the supplier line is closed against 145900. Option Compare Text makes the string comparisons
' case-insensitive.
Option Compare Text

Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by both methods and overwritten at the start of each call, before any line is posted,
    ''' with the month of the form date (1 to 12). For example, 15 March gives 3, so all lines from
    ''' one call get the same number.
    ''' </summary>
    Private BR_NALOG As Integer

    ''' <summary>
    ''' Posts in a fixed order: VAT, supplier, cost accounts, txt_PR1_konto, off-balance pairs, then
    ''' the cash closing. Each line whose amount is zero is skipped, so the number of lines posted
    ''' varies with the input.
    ''' </summary>
    Public Sub krijo_Nalog_DDVMK(ByVal FID As String)

        Dim Datum As Date = cmb_Data.Value
        ' The due date is the form date plus Par_Rok days. For example, 10 January with Par_Rok 30
        ' gives 9 February. It is used only as the string on the supplier line.
        Dim Rok_Placanje As Date = Datum.AddDays(Par_Rok)
        Dim Rok_1 As Date = Rok_Placanje
        Dim Datum_Iznos As Date = cmb_Data.Value
        Dim Opis As String
        ' The cash flag picks the description prefix and, at the end of the method, also adds the
        ' closing pair.
        If Par_PlatenoKesh = 1 Then
            Opis = "Фискална - " & txt_Faktura_BR.Text
        Else
            Opis = "Фактура - " & txt_Faktura_BR.Text
        End If

        Dim Datum_Valuta As String
        Dim BrojNalog As Integer = Datum_Iznos.Month

        BR_NALOG = BrojNalog

        'DDV 
        If txt_Vlezen_5.Value = 0 Then
        Else
            ' Each VAT control is posted on the "D" side, to the 1300xx account whose suffix
            ' matches the control's suffix. The test is = 0, not > 0, so a negative value is
            ' posted as well.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "130005", Opis, txt_Vlezen_5.Value, "D", FID, txt_PR1_konto.Text, "")
        End If
        If txt_Vlezen_10.Value = 0 Then
        Else
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "130010", Opis, txt_Vlezen_10.Value, "D", FID, txt_PR1_konto.Text, "")
        End If
        If txt_Vlezen_18.Value = 0 Then
        Else
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "130018", Opis, txt_Vlezen_18.Value, "D", FID, txt_PR1_konto.Text, "")
        End If

        ' The supplier's gross total goes on the "P" side. When the setting is 0, txt_Dob_Konto is
        ' the account and Par_Analitika goes in the second account field; otherwise the two are
        ' swapped. ToString formats the due date with the current culture, including a time part.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            Datum_Valuta = Rok_1.Date.ToString()
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, txt_Dob_Konto.Text, Opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, Par_Analitika, Datum_Valuta)
        Else
            Datum_Valuta = Rok_1.Date.ToString()
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_Analitika, Opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, txt_Dob_Konto.Text, Datum_Valuta)
        End If
        'txt_usluga_Konto
        If txt_usluga_Konto.Text = Nothing Then
        Else
            ' In VB a blank text compares equal to Nothing, so an empty account box skips this
            ' line, and so does a zero cost total.
            If V_VkupnoTroshoci.Value = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, txt_usluga_Konto.Text, Opis, V_VkupnoTroshoci.Value, "D", FID, txt_PR1_konto.Text, "")
            End If
        End If
        If Par_TransportKonto = Nothing Then
        Else
            ' The "P" line carries the gross amount, for example 100 + 18 + 0 = 118. The two VAT
            ' "D" lines below depend only on their own amounts, so they are posted even when
            ' Par_TransportIznos is 0.
            If Par_TransportIznos = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_TransportKonto, "Фактура бр.: " & Par_TransportBrdok, Par_TransportIznos + Par_TransportIznos_DDV18 + Par_TransportIznos_DDV5, "P", FID, txt_PR1_konto.Text, "")
            End If
            If Par_TransportIznos_DDV5 = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "130005", "Фактура бр.: " & Par_TransportBrdok, Par_TransportIznos_DDV5, "D", FID, txt_PR1_konto.Text, "")
            End If
            If Par_TransportIznos_DDV18 = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "130018", "Фактура бр.: " & Par_TransportBrdok, Par_TransportIznos_DDV18, "D", FID, txt_PR1_konto.Text, "")
            End If
        End If
        'Osiguruvanje
        If Par_OsigKonto = Nothing Then
        Else
            ' Follows the same pattern as transport: a gross "P" line when Par_OsigIznos is
            ' nonzero, then separate VAT "D" lines whenever each VAT part is nonzero.
            If Par_OsigIznos = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_OsigKonto, "Фактура бр.: " & Par_OsigBrdok, Par_OsigIznos + Par_OsigIznos_DDV18 + Par_OsigIznos_DDV5, "P", FID, txt_PR1_konto.Text, "")
            End If
            If Par_OsigIznos_DDV5 = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "130005", "Фактура бр.: " & Par_OsigBrdok, Par_OsigIznos_DDV5, "D", FID, txt_PR1_konto.Text, "")
            End If
            If Par_OsigIznos_DDV18 = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "130018", "Фактура бр.: " & Par_OsigBrdok, Par_OsigIznos_DDV18, "D", FID, txt_PR1_konto.Text, "")
            End If
        End If
        ' Unlike transport and Osig, this block is gated on Par_DrugoIznos, not on Par_DrugoKonto,
        ' so the Drugo VAT lines appear only when the base amount is nonzero. The inner test
        ' repeats the outer one.
        If Par_DrugoIznos = 0 Then
        Else
            If Par_DrugoIznos = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_DrugoKonto, "Фактура бр.: " & Par_DrugoBrDok, Par_DrugoIznos + Par_DrugoIznos_DDV18 + Par_DrugoIznos_DDV5, "P", FID, txt_PR1_konto.Text, "")
            End If
            If Par_DrugoIznos_DDV5 = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "130005", "Фактура бр.: " & Par_DrugoBrDok, Par_DrugoIznos_DDV5, "D", FID, txt_PR1_konto.Text, "")
            End If
            If Par_DrugoIznos_DDV18 = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "130018", "Фактура бр.: " & Par_DrugoBrDok, Par_DrugoIznos_DDV18, "D", FID, txt_PR1_konto.Text, "")
            End If
        End If
        'pr1
        Dim TransportOsnova10 As Double
        Dim TransportOsnova18 As Double
        Dim OsigOsnova5 As Double
        Dim OsnovaIznos_PlatformBat As Double
        Dim OsnovaIznos_PlatformBat5 As Double
        Dim OsnovaIznos_PlatformBat18 As Double
        ' Rebuilds the net bases that feed the 994/999 pairs. When both VAT parts exist, each base
        ' is computed back from its VAT: DDV5 of 10 gives 10/5*100 = 200, and DDV18 of 36 gives
        ' 200. When only one part exists, the whole Par_TransportIznos becomes that rate's base.
        ' TransportOsnova10 holds the base that belongs with the 5 amount.
        If Par_TransportIznos_DDV18 > 0 And Par_TransportIznos_DDV5 > 0 Then
            TransportOsnova10 = (Par_TransportIznos_DDV5 / 5) * 100
            TransportOsnova18 = (Par_TransportIznos_DDV18 / 18) * 100
        ElseIf Par_TransportIznos_DDV18 > 0 And Par_TransportIznos_DDV5 = 0 Then
            TransportOsnova10 = 0
            TransportOsnova18 = Par_TransportIznos
        ElseIf Par_TransportIznos_DDV18 = 0 And Par_TransportIznos_DDV5 > 0 Then
            TransportOsnova10 = Par_TransportIznos
            TransportOsnova18 = 0
        Else
            TransportOsnova18 = 0
            TransportOsnova10 = 0
        End If

        ' Follows the same rule as transport, with OsigOsnova5 holding the base for the 5 amount
        ' and OsnovaIznos_PlatformBat18 the base for the 18 amount.
        If Par_OsigIznos_DDV18 > 0 And Par_OsigIznos_DDV5 > 0 Then
            OsigOsnova5 = (Par_OsigIznos_DDV5 / 5) * 100
            OsnovaIznos_PlatformBat18 = (Par_OsigIznos_DDV18 / 18) * 100
        ElseIf Par_OsigIznos_DDV18 > 0 And Par_OsigIznos_DDV5 = 0 Then
            OsigOsnova5 = 0
            OsnovaIznos_PlatformBat18 = Par_OsigIznos
        ElseIf Par_OsigIznos_DDV18 = 0 And Par_OsigIznos_DDV5 > 0 Then
            OsigOsnova5 = Par_OsigIznos
            OsnovaIznos_PlatformBat18 = 0
        Else
            OsnovaIznos_PlatformBat18 = 0
            OsigOsnova5 = 0
        End If

        'Drugo DDV
        If Par_DrugoIznos_DDV18 > 0 And Par_DrugoIznos_DDV5 > 0 Then
            OsnovaIznos_PlatformBat5 = (Par_DrugoIznos_DDV5 / 5) * 100
            OsnovaIznos_PlatformBat = (Par_DrugoIznos_DDV18 / 18) * 100
        ElseIf Par_DrugoIznos_DDV18 > 0 And Par_DrugoIznos_DDV5 = 0 Then
            OsnovaIznos_PlatformBat5 = 0
            OsnovaIznos_PlatformBat = Par_DrugoIznos
        ElseIf Par_DrugoIznos_DDV18 = 0 And Par_DrugoIznos_DDV5 > 0 Then
            OsnovaIznos_PlatformBat5 = Par_DrugoIznos
            OsnovaIznos_PlatformBat = 0
        Else
            OsnovaIznos_PlatformBat = 0
            OsnovaIznos_PlatformBat5 = 0
        End If

        ' When an amount carries no VAT at all, its whole base is placed in the 18 group. For
        ' example, Drugo of 300 with no VAT gives OsnovaIznos_PlatformBat = 300. The two checks
        ' below do the same for Osig and transport.
        If OsnovaIznos_PlatformBat = 0 And OsnovaIznos_PlatformBat5 = 0 Then
            OsnovaIznos_PlatformBat = Par_DrugoIznos
        End If


        If OsnovaIznos_PlatformBat18 = 0 And OsigOsnova5 = 0 Then
            OsnovaIznos_PlatformBat18 = Par_OsigIznos
        End If

        If TransportOsnova18 = 0 And TransportOsnova10 = 0 Then
            TransportOsnova18 = Par_TransportIznos
        End If

        ' With setting 3, txt_PR1_konto is posted at the planned-price total, and the difference
        ' goes to 319000. A difference of -50 is posted as 50 on the "P" side, +50 as 50 on the
        ' "D" side, and 0 gives no line.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, txt_PR1_konto.Text, Opis, V_Vkupno_Po_PlanskiCeni.Value, "D", FID, txt_PR1_konto.Text, "")
            If V_Planski_Razlika.Value = 0 Then
            ElseIf V_Planski_Razlika.Value < 0 Then
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "319000", Opis, V_Planski_Razlika.Value * (-1), "P", FID, txt_PR1_konto.Text, "")
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "319000", Opis, V_Planski_Razlika.Value, "D", FID, txt_PR1_konto.Text, "")
            End If
        Else
            ' Otherwise, the "D" amount is the four Vkup_ bases plus all six bases derived above,
            ' so a cost's net value is included here whenever that cost was given.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, txt_PR1_konto.Text, Opis, (Vkup_osn_0.Value + Vkup_Osn5.Value + Vkup_Osn10.Value + vkup_Osn18.Value + TransportOsnova10 + TransportOsnova18 + OsigOsnova5 + OsnovaIznos_PlatformBat18 + OsnovaIznos_PlatformBat + OsnovaIznos_PlatformBat5), "D", FID, txt_PR1_konto.Text, "")
        End If
        'tovar
        If txt_Osnovica0.Value > 0 Then
            ' Each rate's base is posted twice with the same amount: "D" on 994xxx and "P" on
            ' 999xxx, so each pair nets to zero. Only positive bases produce a pair.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "994000", Opis, txt_Osnovica0.Value, "D", FID, txt_PR1_konto.Text, "")
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "999000", Opis, txt_Osnovica0.Value, "P", FID, txt_PR1_konto.Text, "")
        End If

        ' The 5 group adds the derived 5 bases to the invoice base. For example, an invoice base
        ' of 1000 plus a transport base of 200 posts 1200 on both lines.
        If txt_Osnovica5.Value > 0 Or TransportOsnova10 > 0 Or OsigOsnova5 > 0 Or OsnovaIznos_PlatformBat5 > 0 Then
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "994005", Opis, txt_Osnovica5.Value + TransportOsnova10 + OsigOsnova5 + OsnovaIznos_PlatformBat5, "D", FID, txt_PR1_konto.Text, "")
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "999005", Opis, txt_Osnovica5.Value + TransportOsnova10 + OsigOsnova5 + OsnovaIznos_PlatformBat5, "P", FID, txt_PR1_konto.Text, "")
        End If

        If txt_Osnovica10.Value > 0 Then
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "994010", Opis, txt_Osnovica10.Value, "D", FID, txt_PR1_konto.Text, "")
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "999010", Opis, txt_Osnovica10.Value, "P", FID, txt_PR1_konto.Text, "")
        End If

        ' The 18 group adds the transport, Osig and Drugo 18 bases, including any amounts with no
        ' VAT that were moved into this group above.
        If txt_Osnovica18.Value > 0 Or TransportOsnova18 > 0 Or OsnovaIznos_PlatformBat18 > 0 Or OsnovaIznos_PlatformBat > 0 Then
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "994018", Opis, txt_Osnovica18.Value + TransportOsnova18 + OsnovaIznos_PlatformBat18 + OsnovaIznos_PlatformBat, "D", FID, txt_PR1_konto.Text, "")
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "999018", Opis, txt_Osnovica18.Value + TransportOsnova18 + OsnovaIznos_PlatformBat18 + OsnovaIznos_PlatformBat, "P", FID, txt_PR1_konto.Text, "")
        End If


        ' For cash invoices, a "D" line for the same gross amount, with the same account order as
        ' the earlier "P" line, clears the supplier. Here the last argument is Datum_Iznos rather
        ' than the due date. A "P" line on 145900 follows, with both extra fields empty.
        If Par_PlatenoKesh = 1 Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, txt_Dob_Konto.Text, Opis, txt_Iznos_Faktura_SoDDB.Value, "D", FID, Par_Analitika, Datum_Iznos)
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_Analitika, Opis, txt_Iznos_Faktura_SoDDB.Value, "D", FID, txt_Dob_Konto.Text, Datum_Iznos)
            End If
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "145900", Opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, "", "")
        End If
    End Sub
    ''' <summary>
    ''' Posts no VAT lines, derived bases or 994/999 pairs. The cost lines carry their VAT-inclusive
    ''' gross amounts, and the txt_PR1_konto line uses v_nabVredsoTrosh before the optional cash
    ''' closing.
    ''' </summary>
    Public Sub krijo_Nalog_NO_DDVMK(ByVal FID As String)

        Dim Datum As Date = cmb_Data.Value
        Dim Opis As String
        If Par_PlatenoKesh = 1 Then
            Opis = "Фискална - " & txt_Faktura_BR.Text
        Else
            Opis = "Фактура - " & txt_Faktura_BR.Text
        End If

        ' The due date is computed as in the VAT method: the form date plus Par_Rok days.
        Dim Rok_Placanje As Date = CDate(cmb_Data.Value).AddDays(Par_Rok)
        Dim Rok_1 As Date = Rok_Placanje

        Dim Datum_Iznos As Date = Datum
        Dim Datum_Valuta As String
        Dim BrojNalog As Integer = Datum_Iznos.Month

        BR_NALOG = BrojNalog

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            Datum_Valuta = Rok_1.Date.ToString()
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, txt_Dob_Konto.Text, Opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, Par_Analitika, Datum_Valuta)
        Else
            Datum_Valuta = Rok_1.Date.ToString()
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_Analitika, Opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, txt_Dob_Konto.Text, Datum_Valuta)
        End If
        'txt_usluga_Konto
        If txt_usluga_Konto.Text = Nothing Then
        Else
            If V_VkupnoTroshoci.Value = 0 Then
            Else
                ' Unlike the VAT method, when the setting is nonzero Par_Analitika becomes the
                ' account and the cost account moves to the second field. The transport, Osig and
                ' Drugo lines below follow the same rule.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, txt_usluga_Konto.Text, Opis, V_VkupnoTroshoci.Value, "D", FID, txt_PR1_konto.Text, "")
                Else
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_Analitika, Opis, V_VkupnoTroshoci.Value, "D", FID, txt_usluga_Konto.Text, "")
                End If
            End If
        End If
        If Par_TransportKonto = Nothing Then
        Else
            ' The gross amount still adds both VAT parts, because this method posts no separate
            ' VAT lines for them. For example, 100 + 18 + 0 gives 118 on the "P" side.
            If Par_TransportIznos = 0 Then
            Else
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_TransportKonto, "Фактура бр.: " & Par_TransportBrdok, Par_TransportIznos + Par_TransportIznos_DDV18 + Par_TransportIznos_DDV5, "P", FID, txt_PR1_konto.Text, "")
                Else
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_Analitika, "Фактура бр.: " & Par_TransportBrdok, Par_TransportIznos + Par_TransportIznos_DDV18 + Par_TransportIznos_DDV5, "P", FID, Par_TransportKonto, "")
                End If
            End If

        End If
        'Osiguruvanje
        If Par_OsigKonto = Nothing Then
        Else
            If Par_OsigIznos = 0 Then
            Else
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_OsigKonto, "Фактура бр.: " & Par_OsigBrdok, Par_OsigIznos + Par_OsigIznos_DDV18 + Par_OsigIznos_DDV5, "P", FID, txt_PR1_konto.Text, "")
                Else
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_Analitika, "Фактура бр.: " & Par_OsigBrdok, Par_OsigIznos + Par_OsigIznos_DDV18 + Par_OsigIznos_DDV5, "P", FID, Par_OsigKonto, "")
                End If
            End If

        End If
        ' This block is gated on the amount rather than the account, and its inner test repeats
        ' the outer one.
        If Par_DrugoIznos = 0 Then
        Else
            If Par_DrugoIznos = 0 Then
            Else
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_DrugoKonto, "Фактура бр.: " & Par_DrugoBrDok, Par_DrugoIznos + Par_DrugoIznos_DDV18 + Par_DrugoIznos_DDV5, "P", FID, txt_PR1_konto.Text, "")
                Else
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_Analitika, "Фактура бр.: " & Par_DrugoBrDok, Par_DrugoIznos + Par_DrugoIznos_DDV18 + Par_DrugoIznos_DDV5, "P", FID, Par_DrugoKonto, "")
                End If
            End If

        End If
        'pr1

        Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, txt_PR1_konto.Text, Opis, v_nabVredsoTrosh.Value, "D", FID, "", "")

        ' The cash closing is the same as in the VAT method: a supplier "D" line for the gross
        ' amount, then 145900 on the "P" side.
        If Par_PlatenoKesh = 1 Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, txt_Dob_Konto.Text, Opis, txt_Iznos_Faktura_SoDDB.Value, "D", FID, Par_Analitika, Datum_Iznos)
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, Par_Analitika, Opis, txt_Iznos_Faktura_SoDDB.Value, "D", FID, txt_Dob_Konto.Text, Datum_Iznos)
            End If
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(Datum_Iznos), Datum_Iznos, "145900", Opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, "", "")
        End If

    End Sub

End Class
