' Sets up the report's captions and company header when it is created. After the designer builds
' the controls, a "MKSQ" print-language setting replaces many caption values with the _MKSQ_
' texts. The company name, place, EDB and an optional logo then come from settings in every case.
Option Compare Text
Partial Public Class Rpt_MatEX_Priemnici_Stavki


  Sub New()

    ' This call is required by the designer.
    InitializeComponent()

    ' Option Compare Text makes this match case-insensitive. "MK" and any unmatched value keep the
    ' designer's captions.
    Select Case My.Settings.Prg_Print_Jazik
      Case "MK"
        ' Add any initialization after the InitializeComponent() call.
      Case "MKSQ"
        t_J_EDB.Value = _MKSQ_EDB : t_J_Mesto.Value = _MKSQ_Mesto
        T_J_Dobavuvac.Value = _MKSQ_dobavuvac : t_J_ImeDobavuvac.Value = _MKSQ_dobavuvac
        T_J_BrDok.Value = _MKSQ_Brdok
        t_J_BrFakt.Value = _MKSQ_Fakturа : t_J_datum.Value = _MKSQ_DataLine
        T_J_Org_Edinica.Value = _MKSQ_Org_EdLine
        t_J_Rbr.Value = _MKSQ_Rbr
        t_J_Artikal.Value = _MKSQ_Ime2Line
        t_J_Edmera.Value = _MKSQ_Edmera2Line : t_J_Kolicina.Value = _MKSQ_Kolicina
        t_J_nab_Cena_Bez_DDV.Value = _MKSQ_CenaBezDDV
        t_J_Nab_Iznos_Bez_DDV.Value = _MKSQ_Iznos2Line : t_J_Nab_DDV.Value = _MKSQ_DDV2Line
        t_J_DDV.Value = _MKSQ_DDV2Line
        t_J_Pro_CenaSODDV.Value = _MKSQ_CenaSoDDV : T_j_Prod_Iznos_so_DDV.Value = _MKSQ_IznosSoDDV2Line
        t_J_Prod_DDV.Value = _MKSQ_DDV2Line
        T_j_vKUPNO.Value = _MKSQ_VkupnoLine
        t_J_TarifaDDV.Value = _MKSQ_DDVPosto
    End Select
    t_Emri.Value = My.Settings.Firma_Emri
    If System.IO.File.Exists(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg") Then
      ' Copying into a new Bitmap lets the Using block dispose the loaded image, which releases
      ' the file lock that Image.FromFile holds.
      Using img As Image = Image.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
        pictureBox1.Value = New Bitmap(img)
      End Using
    End If
    t_mesto.Value = My.Settings.Firma_Mesto
    t_edb.Value = My.Settings.Firma_EDB
  End Sub

End Class
