''' <summary>
''' Values that a dialog of the catalogues and cooperants hands back to the form that opened it: the cost of an
''' article's normative (Mat_Kat_Art_Normativ to Mat_Kat_Art_NewPar, _Iznos) and the charge that
''' Kooperant_Shto_shpenzime_all gives Kooperant_main to book for every cooperant (_Obrazlozenie, _Iznos, and the
''' date in Variables' _Datum, which the payment dialogs hand back too).
''' The opener resets them before ShowDialog, so a dialog closed without a choice hands back nothing.
''' Art_Kon_Select is the list of articles (Kthe_Art_Tabelen: barcode, code, name, quantity, price, model) that a
''' calculation hands to the label print (Mat_Kat_Art_Barcode) and the scales (Mat_Kat_Vaga).
''' </summary>
Module Mod_Kat_Vrednosti
    Friend _Iznos As Double
    Friend _Obrazlozenie As String
    Friend Art_Kon_Select As DataTable
End Module
