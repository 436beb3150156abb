' What Kooperant_main's files use and none declares: the charge that Kooperant_Shto_shpenzime_all hands back to
' b_shto_ndales_Click (date, reason, amount), which then books it for every cooperant in the grid.
Partial Class Kooperant_main

    Friend Shared _Datum As DateTime
    Friend Shared _Obrazlozenie As String
    Friend Shared _Iznos As Double
End Class
