' The fields behind MatEX__Proizvod_Presm_Stavki's properties, the VAT
' switch that Lexo_Fillim_Insert/_Update set from Firma_EdbMK, and the FID of the loaded lines that saving deletes by.
Partial Class MatEX__Proizvod_Presm_Stavki

    Private _Par_Old_FID As String
    Private _Par_TransportIznos As Double
    Private _Par_TransportIznos_DDV5 As Double
    Private _Par_TransportIznos_DDV18 As Double
    Private _Par_OsigIznos As Double
    Private _Par_OsigIznos_DDV18 As Double
    Private _Par_OsigIznos_DDV5 As Double
    Private _Par_TroshokIznos As Double
    Private _Par_DrugoIznos As Double
    Private _Par_DrugoIznos_DDV18 As Double
    Private _Par_DrugoIznos_DDV5 As Double
    Private _Par_TransportKonto As String
    Private _Par_TransportBrdok As String
    Private _Par_OsigKonto As String
    Private _Par_OsigBrdok As String
    Private _Par_DrugoBrDok As String
    Private _Par_DrugoKonto As String
    Private _BrDok As Integer
    Private _TipDok As String
    Private _dobavuvac As String
    Private _llojForme As String
    Private _FakturaBr As String
    Private _Datanal As Date
    Private _Usluga As String
    Private DDVMK As Boolean
    Dim Stavki_FID As String
End Class
