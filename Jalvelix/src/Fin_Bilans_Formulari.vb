' Fills a set of bs-numbered form controls with balance figures in one call to mbush_BS. Each leaf
' control gets a signed sum of rumb applied to ShumaACT, ShumaPAS or ShumaPTS results for fixed
' code strings. The parent controls are then totalled from the leaves' Value properties. The
' method keeps no state beyond those control values, so each total reflects only what was written
' earlier in the same call. The order of the total lines matters because each one reads values
' that must already be assigned above it.
Partial Public Class Fin_Bilans_Formulari
    Inherits Form

    ''' <summary>
    ''' Runs in two phases: every leaf is computed from code strings first, then totals are built
    ''' bottom-up from the leaves. rumb wraps each term separately, so whatever it does applies to
    ''' each code's figure and not to the net result.
    ''' </summary>
    Public Sub mbush_BS()

        ' Worked example: if rumb gives 1000 for ACT "000", 300 for ACT "0080" and 50 for PAS
        ' "0090", bs003 becomes 1000 - 300 - 50 = 650.
        bs003.Value = rumb(ShumaACT("000")) - rumb(ShumaACT("0080")) - rumb(ShumaPAS("0090"))

        ' Two ACT codes are added first, then two ACT and two PAS deduction codes are subtracted,
        ' each through its own rumb call.
        bs004.Value = rumb(ShumaACT("002")) + rumb(ShumaACT("003")) - rumb(ShumaACT("0085")) - rumb(ShumaPAS("0095")) - _
            rumb(ShumaACT("0086")) - rumb(ShumaPAS("0096"))

        bs005.Value = rumb(ShumaACT("001")) - rumb(ShumaACT("0087")) - rumb(ShumaPAS("0097"))

        bs006.Value = rumb(ShumaACT("005")) - rumb(ShumaACT("0088")) - rumb(ShumaPAS("0098"))

        bs007.Value = rumb(ShumaACT("006")) - rumb(ShumaACT("00890")) - rumb(ShumaPAS("00990"))

        bs008.Value = rumb(ShumaACT("007")) - rumb(ShumaACT("00891")) - rumb(ShumaPAS("00991"))

        ' Only a PAS code is deducted here, with no matching ACT deduction as in the lines around
        ' it.
        bs011.Value = rumb(ShumaACT("010")) - rumb(ShumaPAS("01811"))

        bs012.Value = rumb(ShumaACT("011")) - rumb(ShumaACT("01810")) - rumb(ShumaACT("0182")) - rumb(ShumaACT("0183")) - _
            rumb(ShumaPAS("0191")) - rumb(ShumaPAS("0192")) - rumb(ShumaPAS("0193"))

        bs013.Value = rumb(ShumaACT("0120")) + rumb(ShumaACT("0121")) + rumb(ShumaACT("0122")) + rumb(ShumaACT("0123")) + _
            rumb(ShumaACT("0124")) + rumb(ShumaACT("0125")) - rumb(ShumaACT("0189")) - rumb(ShumaACT("0184")) - _
            rumb(ShumaACT("0185")) - rumb(ShumaPAS("0199")) - rumb(ShumaPAS("0194")) - rumb(ShumaPAS("0195"))

        bs014.Value = rumb(ShumaACT("0136")) - rumb(ShumaACT("01800")) - rumb(ShumaPAS("01900")) - rumb(ShumaACT("01803")) - _
            rumb(ShumaPAS("01903"))

        bs015.Value = rumb(ShumaACT("0130")) + rumb(ShumaACT("0131")) + rumb(ShumaACT("0132")) + rumb(ShumaACT("0133")) + _
            rumb(ShumaACT("0134")) + rumb(ShumaACT("0135")) - rumb(ShumaACT("01801")) - rumb(ShumaPAS("01901")) - _
            rumb(ShumaACT("01802")) - rumb(ShumaPAS("01902"))

        bs016.Value = rumb(ShumaACT("014"))

        ' From bs017 through bs034 the PAS figures are added to the ACT figures rather than
        ' deducted, except where a line subtracts them explicitly.
        bs017.Value = rumb(ShumaACT("017")) + rumb(ShumaPAS("0188"))

        ' The parentheses net PAS "0186" against "0187" before adding it. Example: ACT "016" =
        ' 100, PAS "0186" = 40 and PAS "0187" = 15 give 100 + 25 = 125.
        bs018.Value = rumb(ShumaACT("016")) + (rumb(ShumaPAS("0186")) - rumb(ShumaPAS("0187")))

        bs019.Value = rumb(ShumaACT("015"))

        bs020.Value = rumb(ShumaACT("02"))

        bs022.Value = rumb(ShumaACT("030")) + rumb(ShumaPAS("0390"))

        bs023.Value = rumb(ShumaACT("031")) + rumb(ShumaPAS("0391"))

        bs024.Value = rumb(ShumaACT("032")) + rumb(ShumaPAS("0392"))

        bs025.Value = rumb(ShumaACT("033")) + rumb(ShumaPAS("0393"))

        bs027.Value = rumb(ShumaACT("034")) + rumb(ShumaPAS("0394"))

        bs028.Value = rumb(ShumaACT("035")) + rumb(ShumaPAS("0395"))

        bs029.Value = rumb(ShumaACT("036")) + rumb(ShumaPAS("0396"))

        ' Unlike its neighbours, this line subtracts its two PAS codes instead of adding them.
        bs030.Value = rumb(ShumaACT("037")) + rumb(ShumaACT("038")) - rumb(ShumaPAS("0397")) - rumb(ShumaPAS("0398"))

        bs032.Value = rumb(ShumaACT("040")) + rumb(ShumaPAS("0490"))

        bs033.Value = rumb(ShumaACT("041")) + rumb(ShumaPAS("0491"))

        bs034.Value = rumb(ShumaACT("042")) + rumb(ShumaACT("043")) + rumb(ShumaACT("044")) + rumb(ShumaACT("045")) + _
            rumb(ShumaACT("046")) + rumb(ShumaACT("047")) + (rumb(ShumaPAS("0492")) + rumb(ShumaPAS("0493")) + _
            rumb(ShumaPAS("0494")) + rumb(ShumaPAS("0495")) + rumb(ShumaPAS("0496")) + rumb(ShumaPAS("0497")))

        bs035.Value = rumb(ShumaACT("05"))

        ' The minus applies to the whole parenthesised group, so all six "318x"/"319x" ACT figures
        ' are deducted from the three added codes.
        bs038.Value = rumb(ShumaACT("310")) + rumb(ShumaACT("311")) + rumb(ShumaACT("316")) - (rumb(ShumaACT("3180")) + _
            rumb(ShumaACT("3181")) + rumb(ShumaACT("3186")) + rumb(ShumaACT("3190")) + rumb(ShumaACT("3191")) + _
            rumb(ShumaACT("3196")))

        bs039.Value = rumb(ShumaACT("32")) + rumb(ShumaACT("35"))

        bs040.Value = rumb(ShumaACT("60"))

        bs041.Value = rumb(ShumaACT("63")) - rumb(ShumaPAS("634")) - rumb(ShumaPAS("639"))

        bs042.Value = rumb(ShumaACT("66")) - rumb(ShumaPAS("664")) - rumb(ShumaPAS("669"))

        bs043.Value = rumb(ShumaACT("61"))

        bs044.Value = rumb(ShumaACT("67"))

        bs046.Value = rumb(ShumaACT("110")) + rumb(ShumaACT("111")) + rumb(ShumaACT("112")) + rumb(ShumaACT("113")) + _
            rumb(ShumaACT("114")) + rumb(ShumaACT("115")) + rumb(ShumaACT("116")) + rumb(ShumaACT("117")) + _
            rumb(ShumaACT("118")) - rumb(ShumaACT("119"))

        ' The same six codes are taken from ACT and subtracted back from PAS, with PAS "1290"
        ' deducted separately before the group.
        bs047.Value = rumb(ShumaACT("120")) + rumb(ShumaACT("121")) + rumb(ShumaACT("124")) + rumb(ShumaACT("125")) + _
            rumb(ShumaACT("126")) + rumb(ShumaACT("127")) - rumb(ShumaPAS("1290")) - (rumb(ShumaPAS("120")) + _
            rumb(ShumaPAS("121")) + rumb(ShumaPAS("124")) + rumb(ShumaPAS("125")) + rumb(ShumaPAS("126")) + _
            rumb(ShumaPAS("127")))

        bs048.Value = rumb(ShumaACT("122")) + rumb(ShumaACT("123")) - rumb(ShumaPAS("1291"))

        bs049.Value = rumb(ShumaACT("13"))

        bs050.Value = rumb(ShumaACT("14"))

        bs051.Value = rumb(ShumaACT("15"))

        ' bs054 through bs058 deduct only ACT codes, never PAS ones.
        bs054.Value = rumb(ShumaACT("164")) - rumb(ShumaACT("1694"))

        bs055.Value = rumb(ShumaACT("165")) - rumb(ShumaACT("1695"))

        bs056.Value = rumb(ShumaACT("160")) + rumb(ShumaACT("161")) - rumb(ShumaACT("1690")) - rumb(ShumaACT("1691"))

        bs057.Value = rumb(ShumaACT("162")) + rumb(ShumaACT("163")) - rumb(ShumaACT("1692")) - rumb(ShumaACT("1693"))

        bs058.Value = rumb(ShumaACT("166")) + rumb(ShumaACT("167")) + rumb(ShumaACT("168")) - rumb(ShumaACT("1696")) - _
            rumb(ShumaACT("1697")) - rumb(ShumaACT("1698"))

        bs060.Value = rumb(ShumaACT("100")) + rumb(ShumaACT("101")) + rumb(ShumaACT("102")) + rumb(ShumaACT("103")) + _
            rumb(ShumaACT("104")) + rumb(ShumaACT("105")) + rumb(ShumaACT("108"))

        bs061.Value = rumb(ShumaACT("106")) + rumb(ShumaACT("107")) - rumb(ShumaACT("109"))

        bs062.Value = rumb(ShumaACT("19"))

        ' From here to bs112 the sign convention flips: each line takes the PAS figure minus the
        ' ACT figure for the same code.
        bs066.Value = rumb(ShumaPAS("900")) - rumb(ShumaACT("900"))

        bs067.Value = rumb(ShumaPAS("91")) - rumb(ShumaACT("91"))

        bs068.Value = rumb(ShumaPAS("902")) - rumb(ShumaACT("902"))

        bs069.Value = rumb(ShumaPAS("901")) - rumb(ShumaACT("901"))

        bs070.Value = rumb(ShumaPAS("93")) - rumb(ShumaACT("93"))

        bs072.Value = rumb(ShumaPAS("940")) - rumb(ShumaACT("940"))

        bs073.Value = rumb(ShumaPAS("941")) - rumb(ShumaACT("941"))

        bs074.Value = rumb(ShumaPAS("942")) - rumb(ShumaACT("942"))

        bs075.Value = rumb(ShumaPAS("950")) - rumb(ShumaACT("950"))

        ' This line and bs078 keep ACT minus PAS. bs065 later subtracts both, so an ACT figure of
        ' 500 and a PAS figure of 200 on "960" give bs076 = 300, which lowers bs065 by 300.
        bs076.Value = rumb(ShumaACT("960")) - rumb(ShumaPAS("960"))

        bs077.Value = rumb(ShumaPAS("951")) - rumb(ShumaACT("951"))

        bs078.Value = rumb(ShumaACT("961")) - rumb(ShumaPAS("961"))

        bs080.Value = rumb(ShumaPAS("97")) - rumb(ShumaACT("97"))

        bs083.Value = rumb(ShumaPAS("273")) - rumb(ShumaACT("273"))

        ' All four PAS codes are summed before the parenthesised ACT sum is subtracted as a block.
        bs084.Value = rumb(ShumaPAS("270")) + rumb(ShumaPAS("271")) + rumb(ShumaPAS("272")) + rumb(ShumaPAS("279")) - _
            (rumb(ShumaACT("270")) + rumb(ShumaACT("271")) + rumb(ShumaACT("272")) + rumb(ShumaACT("279")))

        bs086.Value = rumb(ShumaPAS("280")) + rumb(ShumaPAS("281")) - (rumb(ShumaACT("280")) + rumb(ShumaACT("281")))

        bs087.Value = rumb(ShumaPAS("282")) + rumb(ShumaPAS("283")) - (rumb(ShumaACT("282")) + rumb(ShumaACT("283")))

        bs088.Value = rumb(ShumaPAS("284")) - rumb(ShumaACT("284"))

        bs089.Value = rumb(ShumaPAS("285")) - rumb(ShumaACT("285"))

        bs090.Value = rumb(ShumaPAS("286")) - rumb(ShumaACT("286"))

        bs091.Value = rumb(ShumaPAS("287")) - rumb(ShumaACT("287"))

        bs092.Value = rumb(ShumaPAS("2880")) - rumb(ShumaACT("2880"))

        bs093.Value = rumb(ShumaPAS("2881")) - rumb(ShumaACT("2881"))

        bs094.Value = rumb(ShumaPAS("289")) - rumb(ShumaACT("289"))

        bs096.Value = rumb(ShumaPAS("21")) - rumb(ShumaACT("21"))

        bs097.Value = rumb(ShumaPAS("220")) + rumb(ShumaPAS("221")) + rumb(ShumaPAS("224")) + rumb(ShumaPAS("225")) + _
            rumb(ShumaPAS("229")) - (rumb(ShumaACT("220")) + rumb(ShumaACT("221")) + rumb(ShumaACT("224")) + _
            rumb(ShumaACT("225")) + rumb(ShumaACT("229")))

        bs098.Value = rumb(ShumaPAS("222")) + rumb(ShumaPAS("223")) - (rumb(ShumaACT("222")) + rumb(ShumaACT("223")))

        bs099.Value = rumb(ShumaPAS("234")) - rumb(ShumaACT("234"))

        bs100.Value = rumb(ShumaPAS("24")) - rumb(ShumaACT("24"))

        bs101.Value = rumb(ShumaPAS("230")) + rumb(ShumaPAS("231")) + rumb(ShumaPAS("233")) + rumb(ShumaPAS("235")) + _
            rumb(ShumaPAS("236")) - (rumb(ShumaACT("230")) + rumb(ShumaACT("231")) + rumb(ShumaACT("233")) + _
            rumb(ShumaACT("235")) + rumb(ShumaACT("236")))

        bs102.Value = rumb(ShumaPAS("256")) - rumb(ShumaACT("256"))

        bs103.Value = rumb(ShumaPAS("260")) + rumb(ShumaPAS("261")) - (rumb(ShumaACT("260")) + rumb(ShumaACT("261")))

        bs104.Value = rumb(ShumaPAS("262")) + rumb(ShumaPAS("263")) - (rumb(ShumaACT("262")) + rumb(ShumaACT("263")))

        bs105.Value = rumb(ShumaPAS("264")) - rumb(ShumaACT("264"))

        bs106.Value = rumb(ShumaPAS("254")) - rumb(ShumaACT("254"))

        bs107.Value = rumb(ShumaPAS("265")) + rumb(ShumaPAS("266")) + rumb(ShumaPAS("269")) - (rumb(ShumaACT("265")) + _
            rumb(ShumaACT("266")) + rumb(ShumaACT("269")))

        bs108.Value = rumb(ShumaPAS("232")) + rumb(ShumaPAS("237")) + rumb(ShumaPAS("239")) + rumb(ShumaPAS("250")) + _
            rumb(ShumaPAS("251")) + rumb(ShumaPAS("252")) + rumb(ShumaPAS("253")) + rumb(ShumaPAS("255")) + _
            rumb(ShumaPAS("259")) - (rumb(ShumaACT("232")) + rumb(ShumaACT("237")) + rumb(ShumaACT("239")) + _
            rumb(ShumaACT("250")) + rumb(ShumaACT("251")) + rumb(ShumaACT("252")) + rumb(ShumaACT("253")) + _
            rumb(ShumaACT("255")) + rumb(ShumaACT("259")))

        bs109.Value = rumb(ShumaPAS("29")) - rumb(ShumaACT("29"))

        bs110.Value = rumb(ShumaPAS("267")) - rumb(ShumaACT("267"))

        bs112.Value = rumb(ShumaPAS("995")) + rumb(ShumaPAS("996")) + rumb(ShumaPAS("997")) + rumb(ShumaPAS("998")) + _
            rumb(ShumaPAS("999")) - (rumb(ShumaACT("995")) + rumb(ShumaACT("996")) + rumb(ShumaACT("997")) + _
            rumb(ShumaACT("998")) + rumb(ShumaACT("999")))

        ' This is the only leaf read through ShumaPTS with the extra "SD" argument, rather than
        ' through ShumaACT or ShumaPAS.
        bs064.Value = rumb(ShumaPTS("994", "SD"))

        ' The totals phase starts here. Each total must come after every control it reads, or it
        ' would sum values left from a previous call.
        bs002.Value = bs003.Value + bs004.Value + bs005.Value + bs006.Value + bs007.Value + bs008.Value

        bs031.Value = bs032.Value + bs033.Value + bs034.Value

        ' bs026 has to be filled before bs021, which includes it.
        bs026.Value = bs027.Value + bs028.Value + bs029.Value

        bs021.Value = bs022.Value + bs023.Value + bs024.Value + bs025.Value + bs026.Value + bs030.Value

        ' bs010 is needed by bs009 on the next statement.
        bs010.Value = bs011.Value + bs012.Value

        bs009.Value = bs010.Value + bs013.Value + bs014.Value + bs015.Value + bs016.Value + bs017.Value + bs018.Value + bs019.Value

        ' Relies on bs002, bs009, bs021 and bs031 already being totalled. bs020 is a leaf taken
        ' straight from ACT "02".
        bs001.Value = bs002.Value + bs009.Value + bs020.Value + bs021.Value + bs031.Value

        bs053.Value = bs054.Value + bs055.Value

        bs059.Value = bs060.Value + bs061.Value

        ' Reads bs053 from two lines up. bs059 is not part of this total; it joins bs052 in bs036
        ' instead.
        bs052.Value = bs053.Value + bs056.Value + bs057.Value + bs058.Value

        bs045.Value = bs046.Value + bs047.Value + bs048.Value + bs049.Value + bs050.Value + bs051.Value

        bs037.Value = bs038.Value + bs039.Value + bs040.Value + bs041.Value + bs042.Value + bs043.Value

        bs036.Value = bs037.Value + bs045.Value + bs052.Value + bs059.Value

        bs071.Value = bs072.Value + bs073.Value + bs074.Value

        ' bs068, bs069, bs076 and bs078 enter with a minus sign. Example: 100 + 50 - 20 - 10 + 0 +
        ' 30 + 0 - 5 + 0 - 0 = 145.
        bs065.Value = bs066.Value + bs067.Value - bs068.Value - bs069.Value + bs070.Value + bs071.Value + bs075.Value - _
            bs076.Value + bs077.Value - bs078.Value

        ' Combines bs001 and bs036, which are already totalled, with the leaves bs035, bs044 and
        ' bs062.
        bs063.Value = bs001.Value + bs035.Value + bs036.Value + bs044.Value + bs062.Value

        ' Reset to zero on every call, whatever the source figures are, and not read by any total
        ' that follows.
        bs079.Value = 0

        ' Thirteen leaves, bs096 through bs108, are summed directly, since none of them has its
        ' own subtotal.
        bs095.Value = bs096.Value + bs097.Value + bs098.Value + bs099.Value + bs100.Value + bs101.Value + bs102.Value + _
            bs103.Value + bs104.Value + bs105.Value + bs106.Value + bs107.Value + bs108.Value

        bs082.Value = bs083.Value + bs084.Value

        ' Stops at bs093, so bs094 is left out of this total.
        bs085.Value = bs086.Value + bs087.Value + bs088.Value + bs089.Value + bs090.Value + bs091.Value + bs092.Value + _
            bs093.Value

        ' Must follow bs082, bs085 and bs095, all assigned just above.
        bs081.Value = bs082.Value + bs085.Value + bs095.Value

        ' The final total takes bs094 directly, since bs085 leaves it out, and also adds bs109 and
        ' bs110, which belong to no subtotal.
        bs111.Value = bs065.Value + bs081.Value + bs094.Value + bs109.Value + bs110.Value
    End Sub


End Class
