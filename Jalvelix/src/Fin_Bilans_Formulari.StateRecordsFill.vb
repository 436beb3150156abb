' Fills the pp fields of Fin_Bilans_Formulari in a single pass. mbush_DE_Tek gives each field one
' of three values: a fixed number, the value of Variables.Bilans_Br_Rabotnici, or a combination of
' ShumaPTS results, each passed through rumb. Each ShumaPTS call takes an account code and a
' two-letter argument. Codes are passed as strings, so leading zeros are part of the argument, and
' 0160 and 160 are separate calls. Within the method, only pp604 reads fields assigned earlier in
' it (pp601 to pp603); every other line takes its inputs from calls and constants alone.
Imports Telerik.WinControls.UI.Docking
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.Localization
Imports Telerik.WinControls.UI.Localization
Imports Telerik.WinControls.Themes

Partial Public Class Fin_Bilans_Formulari
    Inherits Form

    ''' <summary>
    ''' Every pp field is overwritten on each call, so values typed into these fields beforehand are
    ''' lost. Each term goes through rumb on its own before the terms are added or subtracted. A
    ''' field is therefore the sum of processed terms, not rumb of the summed raw amounts.
    ''' </summary>
    Sub mbush_DE_Tek()
        ' pp601 to pp603 each take one code. Their Values are read again by pp604, so changing how
        ' any of them is computed also changes pp604.
        pp601.Value = rumb(ShumaPTS("0000", "SD"))
        pp602.Value = rumb(ShumaPTS("0001", "SD"))
        pp603.Value = rumb(ShumaPTS("0002", "SD"))
        ' Reads pp601 to pp603, so those three must be assigned above this line. Example: 100 + 50
        ' + 25 - (30 - 10) gives 155. The parentheses make the 00090 term add back rather than
        ' subtract.
        pp604.Value = pp601.Value + pp602.Value + pp603.Value - (rumb(ShumaPTS("00080", "SD")) - rumb(ShumaPTS("00090", "SP")))
        ' The two codes are rounded separately and then added, so 70 and 30 give 100.
        pp605.Value = rumb(ShumaPTS("00300", "SD")) + rumb(ShumaPTS("00301", "SD"))
        ' Fields set to 0 are fixed here and never taken from ShumaPTS.
        pp606.Value = 0
        pp607.Value = 0
        ' Sums the six codes 0100 through 0105, all with SD, one rumb term per code.
        pp608.Value = rumb(ShumaPTS("0100", "SD")) + rumb(ShumaPTS("0101", "SD")) + rumb(ShumaPTS("0102", "SD")) + rumb(ShumaPTS("0103", "SD")) + rumb(ShumaPTS("0104", "SD")) + rumb(ShumaPTS("0105", "SD"))
        pp609.Value = rumb(ShumaPTS("01400", "SD"))
        pp610.Value = 0
        pp611.Value = 0
        pp612.Value = 0
        pp613.Value = 0
        pp614.Value = 0
        ' Adds two SD terms and subtracts one SP term, so 200 + 50 - 30 gives 220.
        pp615.Value = rumb(ShumaPTS("01213", "SD")) + rumb(ShumaPTS("01823", "SD")) - rumb(ShumaPTS("01923", "SP"))
        pp616.Value = 0
        pp617.Value = 0
        pp618.Value = rumb(ShumaPTS("0150", "SD"))
        pp619.Value = rumb(ShumaPTS("0154", "SD"))
        pp620.Value = rumb(ShumaPTS("0152", "SD"))
        pp621.Value = rumb(ShumaPTS("0155", "SD"))
        pp622.Value = rumb(ShumaPTS("0159", "SD"))
        pp623.Value = rumb(ShumaPTS("0160", "SD"))
        pp624.Value = rumb(ShumaPTS("0161", "SD"))
        ' The three-digit codes 160 and 162 are different string arguments from the four-digit
        ' 0160 used for pp623, so the two fields come from separate calls.
        pp625.Value = rumb(ShumaPTS("160", "SD")) + rumb(ShumaPTS("162", "SD"))
        pp626.Value = rumb(ShumaPTS("110", "SD")) + rumb(ShumaPTS("112", "SD"))
        pp627.Value = 0
        pp628.Value = 0
        ' Adds the nine codes 130 through 138, each with SD and each rounded before summing.
        pp629.Value = rumb(ShumaPTS("130", "SD")) + rumb(ShumaPTS("131", "SD")) + rumb(ShumaPTS("132", "SD")) + rumb(ShumaPTS("133", "SD")) + rumb(ShumaPTS("134", "SD")) + rumb(ShumaPTS("135", "SD")) + rumb(ShumaPTS("136", "SD")) + rumb(ShumaPTS("137", "SD")) + rumb(ShumaPTS("138", "SD"))
        ' Each parenthesised pair takes one code's figure less that of a longer code. For example,
        ' 11 minus 119 gives 500 - 40 = 460 for that term.
        pp630.Value = rumb(ShumaPTS("005", "SD")) + rumb(ShumaPTS("017", "SD")) + rumb(ShumaPTS("037", "SD")) + rumb(ShumaPTS("047", "SD")) + rumb(ShumaPTS("05", "SD")) + (rumb(ShumaPTS("11", "SD")) - rumb(ShumaPTS("119", "SD"))) + (rumb(ShumaPTS("12", "SD")) - rumb(ShumaPTS("129", "SD"))) + (rumb(ShumaPTS("13", "SD")) - rumb(ShumaPTS("139", "SD"))) + (rumb(ShumaPTS("14", "SD")) - rumb(ShumaPTS("149", "SD"))) + (rumb(ShumaPTS("15", "SD")) - rumb(ShumaPTS("159", "SD"))) + rumb(ShumaPTS("19", "SD"))
        ' pp631 to pp633 share one pattern: first code minus second plus third. The last digit of
        ' every code steps 0, 1, 2 across the three fields. For example, 1000 - 200 + 50 gives
        ' 850.
        pp631.Value = rumb(ShumaPTS("9000", "SD")) - rumb(ShumaPTS("9010", "SD")) + rumb(ShumaPTS("9100", "SD"))
        pp632.Value = rumb(ShumaPTS("9001", "SD")) - rumb(ShumaPTS("9011", "SD")) + rumb(ShumaPTS("9101", "SD"))
        pp633.Value = rumb(ShumaPTS("9002", "SD")) - rumb(ShumaPTS("9012", "SD")) + rumb(ShumaPTS("9102", "SD"))
        pp634.Value = rumb(ShumaPTS("2140", "SD")) + rumb(ShumaPTS("2250", "SD")) + rumb(ShumaPTS("2600", "SD")) + rumb(ShumaPTS("2620", "SD")) + rumb(ShumaPTS("2801", "SD")) + rumb(ShumaPTS("2840", "SD"))
        ' Code 2141 appears here and again in pp636, so its figure is counted in both fields.
        pp635.Value = rumb(ShumaPTS("2100", "SD")) + rumb(ShumaPTS("212", "SD")) + rumb(ShumaPTS("2141", "SD")) + rumb(ShumaPTS("2160", "SD")) + rumb(ShumaPTS("2180", "SD")) + rumb(ShumaPTS("2200", "SD")) + rumb(ShumaPTS("2201", "SD")) + rumb(ShumaPTS("2202", "SD")) + rumb(ShumaPTS("2203", "SD")) + rumb(ShumaPTS("2204", "SD")) + rumb(ShumaPTS("2205", "SD")) + rumb(ShumaPTS("2206", "SD")) + rumb(ShumaPTS("2220", "SD"))
        pp636.Value = rumb(ShumaPTS("2141", "SD")) + rumb(ShumaPTS("2207", "SD")) + rumb(ShumaPTS("2208", "SD")) + rumb(ShumaPTS("2209", "SD")) + rumb(ShumaPTS("2221", "SD"))
        pp637.Value = rumb(ShumaPTS("218", "SD")) + rumb(ShumaPTS("254", "SD")) + rumb(ShumaPTS("255", "SD"))
        ' Codes 23 and 269 also appear in pp639, so both fields include their figures.
        pp638.Value = rumb(ShumaPTS("23", "SD")) + rumb(ShumaPTS("259", "SD")) + rumb(ShumaPTS("269", "SD")) + rumb(ShumaPTS("28800", "SD")) + rumb(ShumaPTS("28801", "SD")) + rumb(ShumaPTS("28802", "SD"))
        ' Only the 256 term is subtracted; the other nine are added. With 25 at 400 and 256 at 60,
        ' those two terms contribute 340.
        pp639.Value = rumb(ShumaPTS("21", "SD")) + rumb(ShumaPTS("22", "SD")) + rumb(ShumaPTS("23", "SD")) + rumb(ShumaPTS("24", "SD")) + rumb(ShumaPTS("25", "SD")) - rumb(ShumaPTS("256", "SD")) + rumb(ShumaPTS("269", "SD")) + rumb(ShumaPTS("288", "SD")) + rumb(ShumaPTS("289", "SD")) + rumb(ShumaPTS("29", "SD"))
        ' The second argument is SD or SP above, VP from here and VD from pp668 onward. A field's
        ' figure depends on that argument as well as the account code, so keep it unchanged when
        ' moving or copying a line.
        pp640.Value = rumb(ShumaPTS("73001", "VP")) + rumb(ShumaPTS("741001", "VP")) + rumb(ShumaPTS("73002", "VP")) + rumb(ShumaPTS("74002", "VP"))
        ' The same two terms also feed pp640, so pp641's figure is contained in pp640's.
        pp641.Value = rumb(ShumaPTS("73001", "VP")) + rumb(ShumaPTS("741001", "VP"))
        ' Code 7402 is a separate argument from 74002, which feeds pp640.
        pp642.Value = rumb(ShumaPTS("7402", "VP"))
        ' Adds the three VP codes 730, 740 and 741, each rounded on its own first.
        pp643.Value = rumb(ShumaPTS("730", "VP")) + rumb(ShumaPTS("740", "VP")) + rumb(ShumaPTS("741", "VP"))
        pp644.Value = rumb(ShumaPTS("731", "VP")) + rumb(ShumaPTS("742", "VP"))
        pp645.Value = rumb(ShumaPTS("7310", "VP")) + rumb(ShumaPTS("7420", "VP"))
        pp646.Value = rumb(ShumaPTS("7500", "VP"))
        pp647.Value = rumb(ShumaPTS("747", "VP"))
        pp648.Value = rumb(ShumaPTS("7470", "VP"))
        pp649.Value = rumb(ShumaPTS("748", "VP"))
        pp650.Value = rumb(ShumaPTS("760", "VP"))
        pp651.Value = rumb(ShumaPTS("761", "VP"))
        pp652.Value = rumb(ShumaPTS("762", "VP"))
        pp653.Value = rumb(ShumaPTS("763", "VP"))
        pp654.Value = rumb(ShumaPTS("764", "VP"))
        pp655.Value = rumb(ShumaPTS("765", "VP"))
        pp656.Value = rumb(ShumaPTS("766", "VP"))
        pp657.Value = rumb(ShumaPTS("767", "VP"))
        pp658.Value = rumb(ShumaPTS("7671", "VP"))
        pp659.Value = rumb(ShumaPTS("7672", "VP"))
        pp660.Value = rumb(ShumaPTS("768", "VP"))
        pp661.Value = rumb(ShumaPTS("769", "VP"))
        pp662.Value = rumb(ShumaPTS("7691", "VP"))
        pp663.Value = rumb(ShumaPTS("76991", "VP"))
        pp664.Value = rumb(ShumaPTS("7695", "VP"))
        pp665.Value = rumb(ShumaPTS("76994", "VP"))
        ' Adds the two VP codes 773 and 7760.
        pp666.Value = rumb(ShumaPTS("773", "VP")) + rumb(ShumaPTS("7760", "VP"))
        pp667.Value = rumb(ShumaPTS("700", "VP"))
        pp668.Value = rumb(ShumaPTS("4000", "VD"))
        pp669.Value = rumb(ShumaPTS("4001", "VD"))
        pp670.Value = rumb(ShumaPTS("4002", "VD"))
        pp671.Value = rumb(ShumaPTS("4003", "VD"))
        pp672.Value = rumb(ShumaPTS("4004", "VD"))
        pp673.Value = rumb(ShumaPTS("4005", "VD"))
        pp674.Value = rumb(ShumaPTS("4006", "VD"))
        pp675.Value = rumb(ShumaPTS("4007", "VD"))
        ' pp676 and pp677 follow the same pairing: 4020 with 4030, and 4021 with 4031.
        pp676.Value = rumb(ShumaPTS("4020", "VD")) + rumb(ShumaPTS("4030", "VD"))
        pp677.Value = rumb(ShumaPTS("4021", "VD")) + rumb(ShumaPTS("4031", "VD"))
        pp678.Value = rumb(ShumaPTS("404", "VD"))
        pp679.Value = rumb(ShumaPTS("407", "VD"))
        pp680.Value = rumb(ShumaPTS("4100", "VD"))
        pp681.Value = rumb(ShumaPTS("4101", "VD"))
        pp682.Value = rumb(ShumaPTS("4110", "VD"))
        pp683.Value = rumb(ShumaPTS("4111", "VD"))
        pp684.Value = rumb(ShumaPTS("4120", "VD"))
        pp685.Value = rumb(ShumaPTS("4121", "VD"))
        pp686.Value = rumb(ShumaPTS("4140", "VD"))
        pp687.Value = rumb(ShumaPTS("4141", "VD"))
        pp688.Value = rumb(ShumaPTS("4142", "VD"))
        pp689.Value = rumb(ShumaPTS("4160", "VD"))
        pp690.Value = rumb(ShumaPTS("4161", "VD"))
        ' Adds two VD codes. The remaining VD fields up to pp720 each take a single code.
        pp691.Value = rumb(ShumaPTS("4209", "VD")) + rumb(ShumaPTS("4219", "VD"))
        pp692.Value = rumb(ShumaPTS("4220", "VD"))
        pp693.Value = rumb(ShumaPTS("4221", "VD"))
        pp694.Value = rumb(ShumaPTS("4222", "VD"))
        pp695.Value = rumb(ShumaPTS("4223", "VD"))
        pp696.Value = rumb(ShumaPTS("4224", "VD"))
        ' pp697 to pp706 take their codes in the order 4419, 440, 4400, 441, then 4418 down to
        ' 4412, so field numbers do not follow code order. Match a field to its code by reading
        ' its own line.
        pp697.Value = rumb(ShumaPTS("4419", "VD"))
        pp698.Value = rumb(ShumaPTS("440", "VD"))
        pp699.Value = rumb(ShumaPTS("4400", "VD"))
        pp700.Value = rumb(ShumaPTS("441", "VD"))
        pp701.Value = rumb(ShumaPTS("4418", "VD"))
        pp702.Value = rumb(ShumaPTS("4417", "VD"))
        pp703.Value = rumb(ShumaPTS("4416", "VD"))
        pp704.Value = rumb(ShumaPTS("4415", "VD"))
        pp705.Value = rumb(ShumaPTS("4413", "VD"))
        pp706.Value = rumb(ShumaPTS("4412", "VD"))
        pp707.Value = rumb(ShumaPTS("442", "VD"))
        pp708.Value = rumb(ShumaPTS("443", "VD"))
        pp709.Value = rumb(ShumaPTS("444", "VD"))
        pp710.Value = rumb(ShumaPTS("4451", "VD"))
        pp711.Value = rumb(ShumaPTS("446", "VD"))
        pp712.Value = rumb(ShumaPTS("4471", "VD"))
        pp713.Value = rumb(ShumaPTS("4472", "VD"))
        pp714.Value = rumb(ShumaPTS("4473", "VD"))
        pp715.Value = rumb(ShumaPTS("4490", "VD"))
        pp716.Value = rumb(ShumaPTS("4491", "VD"))
        ' Code 449 is used on its own here, while the four-digit 4490 and 4491 feed pp715 and
        ' pp716.
        pp717.Value = rumb(ShumaPTS("449", "VD"))
        pp718.Value = rumb(ShumaPTS("4680", "VD"))
        pp719.Value = rumb(ShumaPTS("4681", "VD"))
        pp720.Value = rumb(ShumaPTS("476", "VD"))
        pp721.Value = 0
        ' pp722 and pp723 both take Variables.Bilans_Br_Rabotnici as it stands when this runs, so
        ' it has to be set before the call.
        pp722.Value = Variables.Bilans_Br_Rabotnici
        pp723.Value = Variables.Bilans_Br_Rabotnici
        ' Fixed value, not derived from ShumaPTS.
        pp724.Value = 1
    End Sub

End Class
