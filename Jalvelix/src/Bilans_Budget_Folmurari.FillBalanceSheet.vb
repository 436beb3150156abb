' Fills two matching sets of numeric form controls, the bs set through Sh_Tek and the pbs set
' through Sh_Pred, from lookups keyed by a code string and a "VD" or "VP" flag. Each fill method
' first writes leaf controls from a single lookup, a sum of lookups or a difference of two
' lookups, then builds subtotals and grand totals by adding control values. Because the totals
' read the leaf Values back from the controls, every leaf assignment must run before the sums.
' Both methods end by comparing the "VD" grand total with the "VP" grand total and warn when they
' differ, and loading the form fills only the bs set.
Option Compare Text

Partial Public Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rewrites every bs control it assigns on each call, leaves and totals alike, so calling it
    ''' again after the underlying data changes refreshes the screen without any separate clearing
    ''' step.
    ''' </summary>
    Sub Mbush_BS_Tek()
        bs112.Value = Sh_Tek("00", "VD")
        ' Sums four separate codes into one control, for example 10 + 20 + 0 + 5 gives 35.
        bs113.Value = Sh_Tek("010", "VD") + Sh_Tek("011", "VD") + Sh_Tek("012", "VD") + Sh_Tek("015", "VD")
        ' Each of these seven lines is the first lookup minus its paired lookup, for example 500 -
        ' 120 gives 380; the result goes negative whenever the second figure is larger.
        bs115.Value = Sh_Tek("020", "VD") - Sh_Tek("0290", "VD")
        bs116.Value = Sh_Tek("021", "VD") - Sh_Tek("0291", "VD")
        bs117.Value = Sh_Tek("022", "VD") - Sh_Tek("0292", "VD")
        bs118.Value = Sh_Tek("023", "VD") - Sh_Tek("0293", "VD")
        bs119.Value = Sh_Tek("024", "VD") - Sh_Tek("0294", "VD")
        bs120.Value = Sh_Tek("025", "VD") - Sh_Tek("0295", "VD")
        bs121.Value = Sh_Tek("026", "VD") - Sh_Tek("0296", "VD")
        bs122.Value = Sh_Tek("030", "VD")
        bs123.Value = Sh_Tek("04", "VD")
        bs126.Value = Sh_Tek("100", "VD")
        bs127.Value = Sh_Tek("101", "VD")
        bs128.Value = Sh_Tek("102", "VD")
        bs129.Value = Sh_Tek("103", "VD")
        bs130.Value = Sh_Tek("104", "VD")
        bs131.Value = Sh_Tek("105", "VD")
        bs132.Value = Sh_Tek("106", "VD")
        bs133.Value = Sh_Tek("108", "VD")
        bs134.Value = Sh_Tek("11", "VD")
        bs136.Value = Sh_Tek("120", "VD")
        bs137.Value = Sh_Tek("121", "VD")
        bs138.Value = Sh_Tek("122", "VD")
        bs139.Value = Sh_Tek("123", "VD")
        bs140.Value = Sh_Tek("13", "VD")
        bs141.Value = Sh_Tek("14", "VD")
        bs142.Value = Sh_Tek("15", "VD")
        bs143.Value = Sh_Tek("16", "VD")
        bs144.Value = Sh_Tek("17", "VD")
        ' The eight codes 190 to 197 are added together, while 198 stays on its own in bs146.
        bs145.Value = Sh_Tek("190", "VD") + Sh_Tek("191", "VD") + Sh_Tek("192", "VD") + Sh_Tek("193", "VD") + Sh_Tek("194", "VD") + Sh_Tek("195", "VD") + Sh_Tek("196", "VD") + Sh_Tek("197", "VD")
        bs146.Value = Sh_Tek("198", "VD")
        bs148.Value = Sh_Tek("31", "VD")
        bs149.Value = Sh_Tek("32", "VD")
        bs150.Value = Sh_Tek("36", "VD")
        bs151.Value = Sh_Tek("60", "VD")
        bs152.Value = Sh_Tek("63", "VD")
        bs153.Value = Sh_Tek("65", "VD") + Sh_Tek("66", "VD") + Sh_Tek("67", "VD")
        bs155.Value = Sh_Tek("090", "VD")
        bs156.Value = Sh_Tek("092", "VD")
        bs157.Value = Sh_Tek("095", "VD")
        bs158.Value = Sh_Tek("08", "VD")
        bs160.Value = Sh_Tek("990", "VD") + Sh_Tek("991", "VD") + Sh_Tek("992", "VD") + Sh_Tek("993", "VD") + Sh_Tek("994", "VD")
        ' The zero only holds until the totals step below, where bs161 is replaced by bs162 +
        ' bs163.
        bs161.Value = 0
        ' From here on the lookups use the "VP" flag; these controls feed bs200, which is checked
        ' against the "VD" total bs159.
        bs162.Value = Sh_Tek("900", "VP")
        bs163.Value = Sh_Tek("901", "VP")
        bs164.Value = Sh_Tek("91", "VP")
        bs166.Value = Sh_Tek("920", "VP")
        bs167.Value = Sh_Tek("922", "VP")
        bs168.Value = Sh_Tek("923", "VP")
        bs169.Value = Sh_Tek("924", "VP")
        bs170.Value = Sh_Tek("925", "VP")
        bs171.Value = Sh_Tek("927", "VP")
        bs172.Value = Sh_Tek("928", "VP")
        bs174.Value = Sh_Tek("21", "VP")
        ' Like bs161, this zero is overwritten later by the sum of bs176 to bs179.
        bs175.Value = 0
        bs176.Value = Sh_Tek("220", "VP")
        bs177.Value = Sh_Tek("221", "VP")
        bs178.Value = Sh_Tek("224", "VP")
        bs179.Value = Sh_Tek("225", "VP")
        bs180.Value = Sh_Tek("23", "VP")
        bs182.Value = Sh_Tek("240", "VP")
        bs183.Value = Sh_Tek("241", "VP")
        bs184.Value = Sh_Tek("242", "VP")
        bs185.Value = Sh_Tek("243", "VP")
        bs186.Value = Sh_Tek("245", "VP")
        bs187.Value = Sh_Tek("246", "VP")
        bs188.Value = Sh_Tek("247", "VP")
        bs190.Value = Sh_Tek("250", "VP")
        bs191.Value = Sh_Tek("251", "VP")
        bs192.Value = Sh_Tek("252", "VP")
        bs193.Value = Sh_Tek("253", "VP")
        bs194.Value = Sh_Tek("255", "VP")
        bs195.Value = Sh_Tek("26", "VP")
        bs196.Value = Sh_Tek("27", "VP")
        bs197.Value = Sh_Tek("28", "VP")
        bs198.Value = Sh_Tek("29", "VP")
        bs199.Value = Sh_Tek("98", "VP")
        bs201.Value = Sh_Tek("955", "VP") + Sh_Tek("956", "VP") + Sh_Tek("957 ", "VP") + Sh_Tek("958", "VP") + Sh_Tek("959", "VP") + Sh_Tek("960", "VP") + Sh_Tek("999", "VP")
        ' Totals start here and read the Values written above, so their order matters: bs114 must
        ' be set before bs111 on the next line, which adds it in.
        bs114.Value = bs115.Value + bs116.Value + bs117.Value + bs118.Value + bs119.Value + bs120.Value + bs121.Value
        bs111.Value = bs112.Value + bs113.Value + bs114.Value + bs122.Value + bs123.Value
        bs125.Value = bs126.Value + bs127.Value + bs128.Value + bs129.Value + bs130.Value + bs131.Value + bs132.Value + bs133.Value
        bs135.Value = bs136.Value + bs137.Value + bs138.Value + bs139.Value
        ' Relies on bs125 and bs135 from the two lines above; moving this line earlier would add
        ' stale subtotals.
        bs124.Value = bs125.Value + bs134.Value + bs135.Value + bs140.Value + bs141.Value + bs142.Value + bs143.Value + bs144.Value + bs145.Value + bs146.Value
        bs147.Value = bs148.Value + bs149.Value + bs150.Value + bs151.Value + bs152.Value + bs153.Value
        bs154.Value = bs155.Value + bs156.Value + bs157.Value
        ' Grand total of the "VD" side, for example bs111 400 + bs124 300 + bs147 200 + bs154 50 +
        ' bs158 50 gives 1000.
        bs159.Value = bs111.Value + bs124.Value + bs147.Value + bs154.Value + bs158.Value
        bs161.Value = bs162.Value + bs163.Value
        bs165.Value = bs166.Value + bs167.Value + bs168.Value + bs169.Value + bs170.Value + bs171.Value + bs172.Value
        bs175.Value = bs176.Value + bs177.Value + bs178.Value + bs179.Value
        bs181.Value = bs182.Value + bs183.Value + bs184.Value + bs185.Value + bs186.Value + bs187.Value + bs188.Value
        bs189.Value = bs190.Value + bs191.Value + bs192.Value + bs193.Value + bs194.Value
        ' Needs bs175, bs181 and bs189 from the three lines above it.
        bs173.Value = bs174.Value + bs175.Value + bs180.Value + bs181.Value + bs189.Value + bs195.Value + bs196.Value + bs197.Value + bs198.Value
        ' Grand total of the "VP" side, built from bs161, bs164, bs165, bs173 and bs199.
        bs200.Value = bs161.Value + bs164.Value + bs165.Value + bs173.Value + bs199.Value

        tvkupaktiva.Value = bs159.Value
        tvkuppas.Value = bs200.Value
        ' With totals of 1000 and 990 the difference is 10; any nonzero value, negative included,
        ' triggers the warning below.
        trazlika.Value = bs159.Value - bs200.Value

        ' Only a warning is shown; the computed controls keep their values and nothing is undone.
        If trazlika.Value <> 0 Then
            MsgBox("Вкупна АКТИВА и ПАСИВА има разлика - Ве молиме Проверете податоци", MsgBoxStyle.Critical)
            Exit Sub
        End If


    End Sub
    ''' <summary>
    ''' Mirrors Mbush_BS_Tek line for line, using Sh_Pred and the pbs controls, with totals in
    ''' pvkupakt, pvkuppas and pvkupraz; a change to the code list or the totals in one method has
    ''' to be copied into the other to keep the two sets aligned.
    ''' </summary>
    Sub Mbush_BS_Pred()

        pbs112.Value = Sh_Pred("00", "VD")
        pbs113.Value = Sh_Pred("010", "VD") + Sh_Pred("011", "VD") + Sh_Pred("012", "VD") + Sh_Pred("015", "VD")
        ' Same pairing as the bs side: the first lookup minus its paired lookup, for example 500 -
        ' 120 gives 380.
        pbs115.Value = Sh_Pred("020", "VD") - Sh_Pred("0290", "VD")
        pbs116.Value = Sh_Pred("021", "VD") - Sh_Pred("0291", "VD")
        pbs117.Value = Sh_Pred("022", "VD") - Sh_Pred("0292", "VD")
        pbs118.Value = Sh_Pred("023", "VD") - Sh_Pred("0293", "VD")
        pbs119.Value = Sh_Pred("024", "VD") - Sh_Pred("0294", "VD")
        pbs120.Value = Sh_Pred("025", "VD") - Sh_Pred("0295", "VD")
        pbs121.Value = Sh_Pred("026", "VD") - Sh_Pred("0296", "VD")
        pbs122.Value = Sh_Pred("030", "VD")
        pbs123.Value = Sh_Pred("04", "VD")
        pbs126.Value = Sh_Pred("100", "VD")
        pbs127.Value = Sh_Pred("101", "VD")
        pbs128.Value = Sh_Pred("102", "VD")
        pbs129.Value = Sh_Pred("103", "VD")
        pbs130.Value = Sh_Pred("104", "VD")
        pbs131.Value = Sh_Pred("105", "VD")
        pbs132.Value = Sh_Pred("106", "VD")
        pbs133.Value = Sh_Pred("108", "VD")
        pbs134.Value = Sh_Pred("11", "VD")
        pbs136.Value = Sh_Pred("120", "VD")
        pbs137.Value = Sh_Pred("121", "VD")
        pbs138.Value = Sh_Pred("122", "VD")
        pbs139.Value = Sh_Pred("123", "VD")
        pbs140.Value = Sh_Pred("13", "VD")
        pbs141.Value = Sh_Pred("14", "VD")
        pbs142.Value = Sh_Pred("15", "VD")
        pbs143.Value = Sh_Pred("16", "VD")
        pbs144.Value = Sh_Pred("17", "VD")
        pbs145.Value = Sh_Pred("190", "VD") + Sh_Pred("191", "VD") + Sh_Pred("192", "VD") + Sh_Pred("193", "VD") + Sh_Pred("194", "VD") + Sh_Pred("195", "VD") + Sh_Pred("196", "VD") + Sh_Pred("197", "VD")
        pbs146.Value = Sh_Pred("198", "VD")
        pbs148.Value = Sh_Pred("31", "VD")
        pbs149.Value = Sh_Pred("32", "VD")
        pbs150.Value = Sh_Pred("36", "VD")
        pbs151.Value = Sh_Pred("60", "VD")
        pbs152.Value = Sh_Pred("63", "VD")
        pbs153.Value = Sh_Pred("65", "VD") + Sh_Pred("66", "VD") + Sh_Pred("67", "VD")
        pbs155.Value = Sh_Pred("090", "VD")
        pbs156.Value = Sh_Pred("092", "VD")
        pbs157.Value = Sh_Pred("095", "VD")
        pbs158.Value = Sh_Pred("08", "VD")
        pbs160.Value = Sh_Pred("990", "VD") + Sh_Pred("991", "VD") + Sh_Pred("992", "VD") + Sh_Pred("993", "VD") + Sh_Pred("994", "VD")
        ' Zeroed here and replaced later by pbs162 + pbs163 in the totals step.
        pbs161.Value = 0
        ' From here the lookups switch to the "VP" flag and feed pbs200.
        pbs162.Value = Sh_Pred("900", "VP")
        pbs163.Value = Sh_Pred("901", "VP")
        pbs164.Value = Sh_Pred("91", "VP")
        pbs166.Value = Sh_Pred("920", "VP")
        pbs167.Value = Sh_Pred("922", "VP")
        pbs168.Value = Sh_Pred("923", "VP")
        pbs169.Value = Sh_Pred("924", "VP")
        pbs170.Value = Sh_Pred("925", "VP")
        pbs171.Value = Sh_Pred("927", "VP")
        pbs172.Value = Sh_Pred("928", "VP")
        pbs174.Value = Sh_Pred("21", "VP")
        ' Overwritten later by the sum of pbs176 to pbs179.
        pbs175.Value = 0
        pbs176.Value = Sh_Pred("220", "VP")
        pbs177.Value = Sh_Pred("221", "VP")
        pbs178.Value = Sh_Pred("224", "VP")
        pbs179.Value = Sh_Pred("225", "VP")
        pbs180.Value = Sh_Pred("23", "VP")
        pbs182.Value = Sh_Pred("240", "VP")
        pbs183.Value = Sh_Pred("241", "VP")
        pbs184.Value = Sh_Pred("242", "VP")
        pbs185.Value = Sh_Pred("243", "VP")
        pbs186.Value = Sh_Pred("245", "VP")
        pbs187.Value = Sh_Pred("246", "VP")
        pbs188.Value = Sh_Pred("247", "VP")
        pbs190.Value = Sh_Pred("250", "VP")
        pbs191.Value = Sh_Pred("251", "VP")
        pbs192.Value = Sh_Pred("252", "VP")
        pbs193.Value = Sh_Pred("253", "VP")
        pbs194.Value = Sh_Pred("255", "VP")
        pbs195.Value = Sh_Pred("26", "VP")
        pbs196.Value = Sh_Pred("27", "VP")
        pbs197.Value = Sh_Pred("28", "VP")
        pbs198.Value = Sh_Pred("29", "VP")
        pbs199.Value = Sh_Pred("98", "VP")
        pbs201.Value = Sh_Pred("955", "VP") + Sh_Pred("956", "VP") + Sh_Pred("957 ", "VP") + Sh_Pred("958", "VP") + Sh_Pred("959", "VP") + Sh_Pred("960", "VP") + Sh_Pred("999", "VP")
        ' pbs114 has to be computed before pbs111, which adds it on the next line.
        pbs114.Value = pbs115.Value + pbs116.Value + pbs117.Value + pbs118.Value + pbs119.Value + pbs120.Value + pbs121.Value
        pbs111.Value = pbs112.Value + pbs113.Value + pbs114.Value + pbs122.Value + pbs123.Value
        pbs125.Value = pbs126.Value + pbs127.Value + pbs128.Value + pbs129.Value + pbs130.Value + pbs131.Value + pbs132.Value + pbs133.Value
        pbs135.Value = pbs136.Value + pbs137.Value + pbs138.Value + pbs139.Value
        ' Depends on pbs125 and pbs135, set on the two lines above.
        pbs124.Value = pbs125.Value + pbs134.Value + pbs135.Value + pbs140.Value + pbs141.Value + pbs142.Value + pbs143.Value + pbs144.Value + pbs145.Value + pbs146.Value
        pbs147.Value = pbs148.Value + pbs149.Value + pbs150.Value + pbs151.Value + pbs152.Value + pbs153.Value
        pbs154.Value = pbs155.Value + pbs156.Value + pbs157.Value
        ' Grand total of the "VD" side for the pbs set, compared below with pbs200.
        pbs159.Value = pbs111.Value + pbs124.Value + pbs147.Value + pbs154.Value + pbs158.Value
        pbs161.Value = pbs162.Value + pbs163.Value
        pbs165.Value = pbs166.Value + pbs167.Value + pbs168.Value + pbs169.Value + pbs170.Value + pbs171.Value + pbs172.Value
        pbs175.Value = pbs176.Value + pbs177.Value + pbs178.Value + pbs179.Value
        pbs181.Value = pbs182.Value + pbs183.Value + pbs184.Value + pbs185.Value + pbs186.Value + pbs187.Value + pbs188.Value
        pbs189.Value = pbs190.Value + pbs191.Value + pbs192.Value + pbs193.Value + pbs194.Value
        ' Needs pbs175, pbs181 and pbs189 from the three lines above it.
        pbs173.Value = pbs174.Value + pbs175.Value + pbs180.Value + pbs181.Value + pbs189.Value + pbs195.Value + pbs196.Value + pbs197.Value + pbs198.Value
        pbs200.Value = pbs161.Value + pbs164.Value + pbs165.Value + pbs173.Value + pbs199.Value

        pvkupakt.Value = pbs159.Value
        pvkuppas.Value = pbs200.Value
        ' A nonzero difference, positive or negative, triggers the same critical warning as the bs
        ' side.
        pvkupraz.Value = pbs159.Value - pbs200.Value

        If pvkupraz.Value <> 0 Then
            MsgBox("Вкупна АКТИВА и ПАСИВА има разлика - Ве молиме Проверете податоци", MsgBoxStyle.Critical)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Runs when the form loads and fills only the bs set; the pbs controls are left untouched
    ''' until Mbush_BS_Pred is called.
    ''' </summary>
    Private Sub Bilans_Budget_Folmurari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Mbush_BS_Tek()
    End Sub


End Class
