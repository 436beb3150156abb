' Option Compare Text makes every string "=" here case-insensitive. The partial form class does
' two jobs for outgoing invoice items. _Kthej_Shumat_Multi_Sipas_PRMESTO sums mat_stavki_out rows
' of the current PrintFID for one sale-point prefix, DDVStapka value and Usluga flag, and leaves
' the sums in three shared fields. _NoKnig_FinStavki runs only when the Prg_Fin_Nalozi setting is
' 1. It fills dt_nalog_Fin_Mat through one of three builders, writes each row as a ledger line
' with a D or P side, then writes the document record from the Fin_/fin_ fields, which nothing in
' this file assigns.
Option Compare Text

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Written only by _Kthej_Shumat_Multi_Sipas_PRMESTO. Each call overwrites this field and the
    ''' two below, so a caller must read them before the next call.
    ''' </summary>
    Dim _Nab_Iznos_Bez_DDV As Double
    Dim _Nab_Iznos_So_DDV As Double
    Dim _Plan_Iznos As Double
    ''' <summary>
    ''' Only read in this file, as arguments to _incizo_Fin_Dok_OUT_Faktura. Whatever they hold when
    ''' _NoKnig_FinStavki runs is what gets posted, and they stay 0 if never set.
    ''' </summary>
    Dim Fin_IznosFaktura, Fin_DDV5, Fin_DDV10, Fin_DDV18 As Double
    Dim fin_Prodvr0, fin_Prodvr5, fin_Prodvr10, Fin_ProdVred18 As Double
    Dim fin_uslvr0, fin_uslvr5, fin_uslvr10, fin_uslvr18, fin_uslddv5, fin_uslddv10, fin_uslddv18 As Double ' pomosni varijabli za vo fin_dok usluga ddv
    ''' <summary>
    ''' The account strings are passed unchanged in both the normal and the storno call; only the
    ''' amount fields are negated.
    ''' </summary>
    Dim fin_konto0, fin_Konto5, fin_Konto10, fin_konto18 As String ' pomosni varijabli za vo fin_dok  
    Dim fin_usl0konto, fin_usl5konto, fin_usl10konto, fin_usl18konto As String ' prodazba usluga prometna rez. so ddv
    'POLINJA

    Public Sub _Kthej_Shumat_Multi_Sipas_PRMESTO(_PrMesto As String, _DDVStapka As Integer, _Usluga As Integer)
        ' Reset first, so a failed query (reported in the Catch) leaves zeros rather than the
        ' previous call's sums.
        _Nab_Iznos_Bez_DDV = 0
        _Nab_Iznos_So_DDV = 0
        _Plan_Iznos = 0

        Dim FAKTURA_Shuma As String
        ' Both grouped columns are also fixed by equality in WHERE, so the result has at most one
        ' row. No matching items gives zero rows, not a row of NULLs.
        FAKTURA_Shuma = "" &
            "SELECT SUM(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV), SUM(mat_stavki_out.Mat_Stavki_Out_IznosSoDDV),mat_stavki_out.Mat_Stavki_Out_DDVStapka,mat_stavki_out.Mat_Stavki_Out_Usluga,SUM(mat_stavki_out.Mat_Stavki_Out_Plan_Iznos )  FROM 	mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_FID = @FID and Mat_Stavki_Out_ProdMesto like @PrMesto  AND Mat_Stavki_Out_DDVStapka = @DDVStapka AND Mat_Stavki_Out_Usluga = @Usluga GROUP BY mat_stavki_out.Mat_Stavki_Out_DDVStapka, mat_stavki_out.Mat_Stavki_Out_Usluga; "

        Dim dt_FAKTURA As New DataTable
        Dim MyConnection41 As MySql.Data.MySqlClient.MySqlConnection = Nothing

        Try
            Dim MyDataAdapter41 As MySql.Data.MySqlClient.MySqlDataAdapter
            MyConnection41 = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            MyConnection41.Open()
            Dim MyCommand41 As New MySql.Data.MySqlClient.MySqlCommand(FAKTURA_Shuma, MyConnection41)
            MyCommand41.Parameters.AddWithValue("@FID", If(PrintFID, ""))
            ' Appending % turns the filter into a prefix match: "01" also matches "015". Any % or
            ' _ inside _PrMesto stays a LIKE wildcard.
            MyCommand41.Parameters.AddWithValue("@PrMesto", _PrMesto & "%")
            MyCommand41.Parameters.AddWithValue("@DDVStapka", _DDVStapka)
            MyCommand41.Parameters.AddWithValue("@Usluga", _Usluga)

            dt_FAKTURA.Clear()
            MyDataAdapter41 = New MySql.Data.MySqlClient.MySqlDataAdapter(MyCommand41)
            MyDataAdapter41.Fill(dt_FAKTURA)
            ' Close is only reached on success; the Finally block covers the failure path.
            MyConnection41.Close()

            ' Only row 0 is read, which is enough given the single-row grouping above.
            If dt_FAKTURA.Rows.Count > 0 Then

                ' Storno negates both money sums but keeps the plan sum positive: sums 100 and 118
                ' with plan 80 become -100, -118 and 80.
                If Par_TipDok = "663552" Then '  Fakturi Storno
                    ' If every summed value is NULL, SUM returns NULL and CDbl throws on DBNull.
                    ' The Catch then reports it and the fields keep the zeros set at the start.
                    _Nab_Iznos_Bez_DDV = CDbl(dt_FAKTURA.Rows(0).Item(0)) * (-1)
                    _Nab_Iznos_So_DDV = CDbl(dt_FAKTURA.Rows(0).Item(1)) * (-1)
                    _Plan_Iznos = CDbl(dt_FAKTURA.Rows(0).Item(4))

                Else
                    _Nab_Iznos_Bez_DDV = CDbl(dt_FAKTURA.Rows(0).Item(0))
                    _Nab_Iznos_So_DDV = CDbl(dt_FAKTURA.Rows(0).Item(1))
                    _Plan_Iznos = CDbl(dt_FAKTURA.Rows(0).Item(4))

                End If
            Else
                _Nab_Iznos_Bez_DDV = 0
                _Nab_Iznos_So_DDV = 0
                _Plan_Iznos = 0

            End If

        Catch Ex As Exception
            ' The exception is shown and swallowed, so the caller cannot tell a failure from a
            ' real zero sum.
            MsgBox(Ex.ToString)
        Finally
            ' Dispose in Finally releases the connection whether Fill succeeded or threw.
            If MyConnection41 IsNot Nothing Then MyConnection41.Dispose()
        End Try
    End Sub

    Public Sub _NoKnig_FinStavki()

        ' Sent as 1 or 0 to every document writer below, on every path.
        Dim _Celosno_Oscep As Byte
        If chkbox_clen32.Checked = True Then
            _Celosno_Oscep = 1
        Else
            _Celosno_Oscep = 0

        End If

        If My.Settings.Prg_Fin_Nalozi = 1 Then

            ' Multi-unit path: rows come from _Multi_OE_GetDATA, and the document record is
            ' written by different routines than in the single-unit path.
            If Par_MultiOE = 1 Then  ' Multi Org EDinicna
                ' 1. BIRANJE NA LINIJA DALI ZADOLZENJE ILI RAZADOLZENJE

                dt_nalog_Fin_Mat = Krijo_DT_FinStavki_Per_MAT_FIN()
                ' Emptied before the builder runs, so only rows added by this call get posted.
                dt_nalog_Fin_Mat.Rows.Clear()
                _Multi_OE_GetDATA()

                Dim Zaduzenje As Double = 0
                Dim Razaduzenje As Double = 0
                Dim Zad_Raz As String = ""

                Dim Iznos As Double = 0
                Dim _IDFSTavka As Integer = 0
                Dim _RedenBroj As Integer = 0

                ' The clean-up for Par_OldFID runs before any new line is written, so it cannot
                ' remove lines inserted by this run.
                Delete_Nagol_Old(Par_OldFID)
                Delete_Findok_OUT_Old(Par_OldFID)
                'ovde se puni tabelata FinGlavnaKnigaNalogStavki !!!
                For idx As Int32 = 0 To dt_nalog_Fin_Mat.Rows.Count - 1

                    ' Column 4 holds the debit and column 5 the credit of the row, and column 0
                    ' its booking date. Implicit conversion means a non-numeric or non-date cell
                    ' throws here.
                    Zaduzenje = dt_nalog_Fin_Mat.Rows(idx).Item(4)
                    Razaduzenje = dt_nalog_Fin_Mat.Rows(idx).Item(5)

                    Dim DatumKniz As Date = dt_nalog_Fin_Mat.Rows(idx).Item(0)
                    Iznos = 0
                    Zad_Raz = ""

                    ' When debit equals credit neither branch runs, so the row goes out with 0 and
                    ' no side.
                    If Zaduzenje > Razaduzenje Then
                        Iznos = Zaduzenje
                        Zad_Raz = "D" ' dolzi
                    Else
                        If Razaduzenje > Zaduzenje Then
                            Iznos = Razaduzenje
                            Zad_Raz = "P" ' pobaruva
                        End If

                    End If

                    ' Account column values must have at least three characters or Substring
                    ' throws. Accounts starting with 120 get cmb_DatumDO.Value as the last
                    ' argument; all others get "".
                    If dt_nalog_Fin_Mat.Rows(idx).Item(1).Substring(0, 3) = "120" Then

                        ' idx + 1 numbers the lines from 1 in table order. Month and year come
                        ' from each row's own date, not from the form.
                        _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(idx).Item(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(idx).Item(7), dt_nalog_Fin_Mat.Rows(idx).Item(9), (idx + 1), dt_nalog_Fin_Mat.Rows(idx).Item(0), dt_nalog_Fin_Mat.Rows(idx).Item(1), dt_nalog_Fin_Mat.Rows(idx).Item(2), dt_nalog_Fin_Mat.Rows(idx).Item(3), Iznos, Zad_Raz, PrintFID, DatumKniz.Month, DatumKniz.Year, cmb_DatumDO.Value)

                    Else
                        _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(idx).Item(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(idx).Item(7), dt_nalog_Fin_Mat.Rows(idx).Item(9), (idx + 1), dt_nalog_Fin_Mat.Rows(idx).Item(0), dt_nalog_Fin_Mat.Rows(idx).Item(1), dt_nalog_Fin_Mat.Rows(idx).Item(2), dt_nalog_Fin_Mat.Rows(idx).Item(3), Iznos, Zad_Raz, PrintFID, DatumKniz.Month, DatumKniz.Year, "")
                    End If

                Next


                ' Storno always writes its document record. A normal invoice writes one only when
                ' VV_Vkupno is non-zero, but its ledger lines above are written either way.
                If Par_TipDok = "663552" Then '  Fakturi Storno
                    incizo_Fin_Dok_Faktura_Out_Storno(txt_Br_Dok.Value, PrintFID, 1, _Celosno_Oscep)
                Else
                    If VV_Vkupno.Value <> 0 Then
                        incizo_Fin_Dok_Faktura_Out(txt_Br_Dok.Value, PrintFID, 1, _Celosno_Oscep)
                    End If
                End If

                ' Runs after all lines and the document record, for every document type on this
                ' path.
                PrgTemp_KnigStavki(PrintFID)


            Else ' Multi Org EDinicna

                ' Single-unit path with a zero total: the old entries are cleared and nothing new
                ' is written.
                If VV_Vkupno.Value = 0 Then
                    Delete_Nagol_Old(Par_OldFID) ' Сетирај ФИН ДОК STAVKA BROJ 1
                    Delete_Findok_OUT_Old(Par_OldFID) ' Сетирај ФИН ДОК
                Else
                    ' Only 663550 and 663552 post anything here. With a non-zero total, any other
                    ' Par_TipDok skips both blocks and the Par_OldFID clean-up too.
                    If Par_TipDok = "663550" Then '  Fakturi 
                        dt_nalog_Fin_Mat = Krijo_DT_FinStavki_Per_MAT_FIN()
                        dt_nalog_Fin_Mat.Rows.Clear()

                        _Krijo_Fin_Nalog()

                        Dim Zaduzenje As Double = 0
                        Dim Razaduzenje As Double = 0
                        Dim Zad_Raz As String = ""

                        Dim Iznos As Double = 0
                        Dim _IDFSTavka As Integer = 0
                        Dim _RedenBroj As Integer = 0

                        Delete_Nagol_Old(Par_OldFID) ' Сетирај ФИН ДОК STAVKA BROJ 1
                        Delete_Findok_OUT_Old(Par_OldFID) ' Сетирај ФИН ДОК
                        'ovde se puni tabelata FinGlavnaKnigaNalogStavki !!!
                        For idx As Int32 = 0 To dt_nalog_Fin_Mat.Rows.Count - 1

                            Zaduzenje = dt_nalog_Fin_Mat.Rows(idx).Item(4)
                            Razaduzenje = dt_nalog_Fin_Mat.Rows(idx).Item(5)

                            Dim DatumKniz As Date = dt_nalog_Fin_Mat.Rows(idx).Item(0)
                            Iznos = 0
                            Zad_Raz = ""

                            ' Plain signed comparison, fine for positive amounts; the storno block
                            ' below compares absolute values instead.
                            If Zaduzenje > Razaduzenje Then
                                Iznos = Zaduzenje
                                Zad_Raz = "D" ' dolzi
                            Else
                                If Razaduzenje > Zaduzenje Then
                                    Iznos = Razaduzenje
                                    Zad_Raz = "P" ' pobaruva
                                End If
                            End If

                            If dt_nalog_Fin_Mat.Rows(idx).Item(1).Substring(0, 3) = "120" Then
                                _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(idx).Item(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(idx).Item(7), dt_nalog_Fin_Mat.Rows(idx).Item(9), (idx + 1), dt_nalog_Fin_Mat.Rows(idx).Item(0), dt_nalog_Fin_Mat.Rows(idx).Item(1), dt_nalog_Fin_Mat.Rows(idx).Item(2), dt_nalog_Fin_Mat.Rows(idx).Item(3), Iznos, Zad_Raz, PrintFID, DatumKniz.Month, DatumKniz.Year, cmb_DatumDO.Value)
                            Else
                                _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(idx).Item(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(idx).Item(7), dt_nalog_Fin_Mat.Rows(idx).Item(9), (idx + 1), dt_nalog_Fin_Mat.Rows(idx).Item(0), dt_nalog_Fin_Mat.Rows(idx).Item(1), dt_nalog_Fin_Mat.Rows(idx).Item(2), dt_nalog_Fin_Mat.Rows(idx).Item(3), Iznos, Zad_Raz, PrintFID, DatumKniz.Month, DatumKniz.Year, "")
                            End If

                        Next


                        ' The Uslugi call passes 0, 0 and "" where the goods call passes
                        ' fin_Prodvr10, Fin_DDV10 and fin_Konto10. The service 10 amounts go
                        ' through in both calls.
                        If Par_VetUsluga = 0 Then ' Trgovska Roba
                            _incizo_Fin_Dok_OUT_Faktura(txt_Br_Dok.Value, PrintFID, 1, _Celosno_Oscep, 0, txt_PR1_konto.Text, Par_TipDok, cmb_DataOD.Value, txt_Rok_dena.Value, cmb_DatumDO.Value, txt_Kup_Konto.Text, Fin_IznosFaktura, txt_Faktura_BR.Text, Fin_DDV5, Fin_DDV18, fin_Prodvr5, Fin_ProdVred18, fin_Konto5, fin_konto18, fin_uslvr5, fin_uslvr18, fin_usl5konto, fin_usl18konto, fin_uslddv5, fin_uslddv18, "120000", txt_Opis.Text, Par_MultiOE, fin_Prodvr10, Fin_DDV10, fin_Konto10, Par_ArhivBr, fin_Prodvr0, fin_konto0, fin_uslvr0, fin_usl0konto, fin_uslvr10, fin_uslddv10, fin_usl10konto)
                        Else ' Uslugi
                            _incizo_Fin_Dok_OUT_Faktura(txt_Br_Dok.Value, PrintFID, 1, _Celosno_Oscep, 0, txt_PR1_konto.Text, Par_TipDok, cmb_DataOD.Value, txt_Rok_dena.Value, cmb_DatumDO.Value, txt_Kup_Konto.Text, Fin_IznosFaktura, txt_Faktura_BR.Text, Fin_DDV5, Fin_DDV18, fin_Prodvr5, Fin_ProdVred18, fin_Konto5, fin_konto18, fin_uslvr5, fin_uslvr18, fin_usl5konto, fin_usl18konto, fin_uslddv5, fin_uslddv18, "120000", txt_Opis.Text, Par_MultiOE, 0, 0, "", Par_ArhivBr, fin_Prodvr0, fin_konto0, fin_uslvr0, fin_usl0konto, fin_uslvr10, fin_uslddv10, fin_usl10konto)
                        End If

                    End If


                    ' A separate If rather than Else, but Par_TipDok cannot equal both codes, so
                    ' at most one of the two blocks runs.
                    If Par_TipDok = "663552" Then '  Fakturi Storno
                        dt_nalog_Fin_Mat = Krijo_DT_FinStavki_Per_MAT_FIN()
                        dt_nalog_Fin_Mat.Rows.Clear()

                        ' Same line-writing loop as the normal invoice, fed by the storno builder
                        ' instead.
                        _Krijo_Fin_Nalog_Storno()

                        Dim Zaduzenje As Double = 0
                        Dim Razaduzenje As Double = 0
                        Dim Zad_Raz As String = ""

                        Dim Iznos As Double = 0
                        Dim _IDFSTavka As Integer = 0
                        Dim _RedenBroj As Integer = 0

                        Delete_Nagol_Old(Par_OldFID) ' Сетирај ФИН ДОК STAVKA BROJ 1
                        Delete_Findok_OUT_Old(Par_OldFID) ' Сетирај ФИН ДОК
                        'ovde se puni tabelata FinGlavnaKnigaNalogStavki !!!
                        For idx As Int32 = 0 To dt_nalog_Fin_Mat.Rows.Count - 1

                            Zaduzenje = dt_nalog_Fin_Mat.Rows(idx).Item(4)
                            Razaduzenje = dt_nalog_Fin_Mat.Rows(idx).Item(5)

                            Dim DatumKniz As Date = dt_nalog_Fin_Mat.Rows(idx).Item(0)
                            Iznos = 0
                            Zad_Raz = ""

                            ' Storno amounts can be negative. Debit -100 and credit 0: the
                            ' absolute test gives Iznos -100 on side D, with the sign kept. A
                            ' signed test would see 0 > -100 and post 0 on side P.
                            If Math.Abs(Zaduzenje) > Math.Abs(Razaduzenje) Then
                                Iznos = Zaduzenje
                                Zad_Raz = "D" ' dolzi
                            Else
                                If Math.Abs(Razaduzenje) > Math.Abs(Zaduzenje) Then
                                    Iznos = Razaduzenje
                                    Zad_Raz = "P" ' pobaruva
                                End If
                            End If

                            If dt_nalog_Fin_Mat.Rows(idx).Item(1).Substring(0, 3) = "120" Then

                                _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(idx).Item(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(idx).Item(7), dt_nalog_Fin_Mat.Rows(idx).Item(9), (idx + 1), dt_nalog_Fin_Mat.Rows(idx).Item(0), dt_nalog_Fin_Mat.Rows(idx).Item(1), dt_nalog_Fin_Mat.Rows(idx).Item(2), dt_nalog_Fin_Mat.Rows(idx).Item(3), Iznos, Zad_Raz, PrintFID, DatumKniz.Month, DatumKniz.Year, cmb_DatumDO.Value)
                            Else
                                _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(idx).Item(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(idx).Item(7), dt_nalog_Fin_Mat.Rows(idx).Item(9), (idx + 1), dt_nalog_Fin_Mat.Rows(idx).Item(0), dt_nalog_Fin_Mat.Rows(idx).Item(1), dt_nalog_Fin_Mat.Rows(idx).Item(2), dt_nalog_Fin_Mat.Rows(idx).Item(3), Iznos, Zad_Raz, PrintFID, DatumKniz.Month, DatumKniz.Year, "")
                            End If

                        Next

                        If Par_VetUsluga = 0 Then ' Trgovska Roba
                            ' Every amount argument is negated and every account argument passed
                            ' as is, so Fin_IznosFaktura 1180 is posted as -1180.
                            _incizo_Fin_Dok_OUT_Faktura(txt_Br_Dok.Value, PrintFID, 1, _Celosno_Oscep, 0, txt_PR1_konto.Text, Par_TipDok, cmb_DataOD.Value, txt_Rok_dena.Value, cmb_DatumDO.Value, txt_Kup_Konto.Text, Fin_IznosFaktura * (-1), txt_Faktura_BR.Text, Fin_DDV5 * (-1), Fin_DDV18 * (-1), fin_Prodvr5 * (-1), Fin_ProdVred18 * (-1), fin_Konto5, fin_konto18, fin_uslvr5 * (-1), fin_uslvr18 * (-1), fin_usl5konto, fin_usl18konto, fin_uslddv5 * (-1), fin_uslddv18 * (-1), "120000", txt_Opis.Text, Par_MultiOE, fin_Prodvr10 * (-1), Fin_DDV10 * (-1), fin_Konto10, Par_ArhivBr, fin_Prodvr0 * (-1), fin_konto0, fin_uslvr0 * (-1), fin_usl0konto, fin_uslvr10 * (-1), fin_uslddv10 * (-1), fin_usl10konto)
                        Else ' Uslugi
                            ' Same negation as the goods call, with the goods 10 slots again
                            ' replaced by 0, 0 and "".
                            _incizo_Fin_Dok_OUT_Faktura(txt_Br_Dok.Value, PrintFID, 1, _Celosno_Oscep, 0, txt_PR1_konto.Text, Par_TipDok, cmb_DataOD.Value, txt_Rok_dena.Value, cmb_DatumDO.Value, txt_Kup_Konto.Text, Fin_IznosFaktura * (-1), txt_Faktura_BR.Text, Fin_DDV5 * (-1), Fin_DDV18 * (-1), fin_Prodvr5 * (-1), Fin_ProdVred18 * (-1), fin_Konto5, fin_konto18, fin_uslvr5 * (-1), fin_uslvr18 * (-1), fin_usl5konto, fin_usl18konto, fin_uslddv5 * (-1), fin_uslddv18 * (-1), "120000", txt_Opis.Text, Par_MultiOE, 0, 0, "", Par_ArhivBr, fin_Prodvr0 * (-1), fin_konto0, fin_uslvr0 * (-1), fin_usl0konto, fin_uslvr10 * (-1), fin_uslddv10 * (-1), fin_usl10konto)
                        End If

                    End If
                End If
            End If
        End If
    End Sub
End Class
