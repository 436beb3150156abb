''' <summary>
''' The rest of the Variables module: what the cash payment dialog (MatEX_Financii_Blagajna_Par),
''' the FIFO price dialog (Mat_EX_Prodazba_FIFO_ceni) and the area calculator (Mat_Kalk_m2) hand back
''' to the invoice, delivery-note and purchase forms that open them. (The payment amount,
''' _Iznos_Drugi, and the waybill goods, TovarenList_Artikli, are in Variables.vb.)
''' </summary>
Partial Module Variables
    ''' <summary>The date of the payment that the cash dialog saved.</summary>
    Friend _Datum As Date
    ''' <summary>The FIFO layers chosen for a quantity: quantity in column 0, price with VAT in column 1.</summary>
    Friend _art_Fifo_Ceni As New DataTable
    ''' <summary>The square metres and the line description that the area calculator (Mat_Kalk_m2) hands back.</summary>
    Friend _Kol_M2 As Double
    Friend _Opis_Art As String = ""
End Module
