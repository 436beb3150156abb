''' <summary>
''' The rest of the Variables module: what the cash and customer payment dialogs
''' (MatEX_Financii_Blagajna_Par, MatEX_Financii_Kupuvaci_Par) and the FIFO price dialog
''' (Mat_EX_Prodazba_FIFО_ceni) hand back to the invoice, delivery-note and purchase forms that
''' open them.
''' </summary>
Partial Module Variables
    ''' <summary>The amount that the payment dialog saved, 0 when it was closed without saving.</summary>
    Friend _Iznos_Drugi As Double
    ''' <summary>The date of that payment.</summary>
    Friend _Datum As Date
    ''' <summary>The FIFO layers chosen for a quantity: quantity in column 0, price with VAT in column 1.</summary>
    Friend _art_Fifo_Ceni As New DataTable
End Module
