' Recomputes the pricing of one row of the grid DG after one of its cells is edited, each method
' treating a different cell as the given value: quantity (cell 4) in Matematika_DDVMK_7, net sale
' price (cell 9) in _9, sale price with the rate (cell 10) in _10, net line amount (cell 11) in
' _11 and gross line amount (cell 12) in _12. Each method reads the row into the form's shared M_
' fields, derives the rest from them and writes cells 4 to 13 back, so after a call those fields
' hold that row's values. All five also set cell 14 from cell 19, fill cells 25 and 26 from the
' price with the rate divided by txt_kurs, and tint the current row when the net sale price falls
' under cell 17. The rate is forced to 0 when My.Settings.Prg_Odluka_NabCeni is 3, and a checked
' chk_clen32 makes the with-rate prices equal the net ones, except that _10 still divides the
' entered gross price by the rate. Any exception is swallowed, leaving whatever cells were already
' written.
Option Compare Text
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinEditors
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports System.Windows.Forms
Imports System
Imports System.Xml.Serialization
Imports System.Drawing.Printing
Imports GemBox.Email
Imports GemBox.Email.Smtp
Imports System.Data.SqlClient
Imports System.Threading.Thread
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Quantity entered: list price (cell 5), quantity (cell 4) and discount percent (cell 7) are
    ''' taken as given, and the discount amount, sale prices, amounts and rate part are rebuilt from
    ''' them; the cells it reads are written back unchanged.
    ''' </summary>
    Sub Matematika_DDVMK_7(ByVal Row As Integer) 'kolicina
        Try
            M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
            M_kolicina = DG.Rows(Row).Cells(4).Value
            M_RabatPosto = DG.Rows(Row).Cells(7).Value
            ' Setting 3 zeroes the rate, so each with-rate value equals its net value and cell 13
            ' comes out 0.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Rows(Row).Cells(15).Value 'od frmMagAvansZapis_Robna 25.5.2018
            End If
            '09.2015 TRGOVIJA DENOVI
            M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
            ' Cell 6 is the list price with the rate; with chk_clen32 checked no rate is added, so
            ' cells 6 and 10 copy cells 5 and 9 and cell 13 ends up 0.
            If chk_clen32.Checked = True Then
                M_cena_soDDV = M_cena_bezDDV
            Else
                M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
            End If
            ' Here Rabat_den is the discount on the whole line, while the sale price per unit takes
            ' the percent off the list price, so a zero quantity gives no 0/0. Price 100, quantity 4
            ' and 10% give Rabat_den 40 and a sale price of 90. At 18% VAT the price with VAT is
            ' 106.2, the totals are 360 and 424.8, and VAT is 64.8.
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
            If chk_clen32.Checked = True Then
                M_ProdCena_soDDV = M_ProdCena_bezDDV
            Else
                M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
            End If
            ' Amounts multiply the per-unit sale prices by quantity, so cell 13 is the rate part
            ' of the whole line, not of one unit.
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            ' Cell 14 is True only when cell 19 equals 1, and False for any other value.
            If DG.Rows(Row).Cells(19).Value = 1 Then
                DG.Rows(Row).Cells(14).Value = True
            Else
                DG.Rows(Row).Cells(14).Value = False
            End If
            ' Writing the inputs back along with the results keeps the row in step with the
            ' fields; in this method the values go in as computed, with no NumDec2 pass, unlike _9
            ' and _10.
            DG.Rows(Row).Cells(4).Value = M_kolicina
            DG.Rows(Row).Cells(5).Value = M_cena_bezDDV
            DG.Rows(Row).Cells(6).Value = M_cena_soDDV
            DG.Rows(Row).Cells(7).Value = M_RabatPosto
            DG.Rows(Row).Cells(8).Value = M_Rabat_den
            DG.Rows(Row).Cells(9).Value = M_ProdCena_bezDDV
            DG.Rows(Row).Cells(10).Value = M_ProdCena_soDDV
            DG.Rows(Row).Cells(11).Value = M_Iznos_bezDDV
            DG.Rows(Row).Cells(12).Value = M_Iznos_soDDV
            DG.Rows(Row).Cells(13).Value = M_DDV
            'KOMINTENTEN
            DG.Rows(Row).Cells(25).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            ' Cell 25 is the sale price with the rate divided by txt_kurs and cell 26 is that
            ' times quantity: 106.2 a unit, 4 units and txt_kurs 2 give 53.1 and 212.4, each
            ' through NumDec2 with 4.
            DG.Rows(Row).Cells(26).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value * M_kolicina, 4)

            '------09.2015 TRGOVIJA ---KOLER--------
            Dim PCAV As Double
            ' Cell 17 is the value the net sale price is checked against: a net sale price of 90
            ' under a cell 17 value of 95 tints the row LightSalmon, while 95 or more gives White.
            PCAV = DG.Rows(Row).Cells(17).Value
            If M_ProdCena_bezDDV < PCAV Then
                ' The color goes to DG.CurrentRow rather than to Row, so it lands on the edited
                ' row only when that row is the current one.
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If
            '--
            '--09.2015 TRGOVIJA
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Net sale price entered: cells 4 and 5 are kept, and the discount amount and percent are
    ''' worked back from cell 9, with a nonzero cell 34 able to raise the entered price first.
    ''' </summary>
    Sub Matematika_DDVMK_9(ByVal Row As Integer) ' Cena bez ddv 
        Try
            M_ProdCena_bezDDV = DG.Rows(Row).Cells(9).Value
            M_kolicina = DG.Rows(Row).Cells(4).Value
            M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
            ' A nonzero cell 34 is a price with the rate that the sale may not go under; zero
            ' skips the check and the outer Else does the plain calculation.
            M_Gar_Cena = DG.Rows(Row).Cells(34).Value
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Rows(Row).Cells(15).Value 'od frmMagAvansZapis_Robna 25.5.2018
            End If
            If chk_clen32.Checked = True Then
                M_cena_soDDV = M_cena_bezDDV
            Else
                M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
            End If
            'GARANTNA CENA ZA BUTIKI I PRODAVNICI
            If M_Gar_Cena <> 0 Then
                ' The floor is cell 34 taken net of the rate: 118 at 18% gives 100, so an entered
                ' 90 is raised to 100 and the discount is measured from that. This division uses
                ' the rate even when chk_clen32 is checked.
                If M_ProdCena_bezDDV < NumDec2(M_Gar_Cena / (M_DDVStapka / 100 + 1), 4) Then
                    M_ProdCena_bezDDV = NumDec2(M_Gar_Cena / (M_DDVStapka / 100 + 1), 4)
                    ' With list price 125, floor 100 and quantity 2 the line discount is 50.
                    M_Rabat_den = (M_cena_bezDDV - NumDec2(M_Gar_Cena / (M_DDVStapka / 100 + 1), 4)) * M_kolicina
                    ' The discount percent is measured against the list price: list price 125
                    ' against a floor of 100 gives 25 a unit and 20%.
                    M_RabatPosto = (M_cena_bezDDV - NumDec2(M_Gar_Cena / (M_DDVStapka / 100 + 1), 4)) / M_cena_bezDDV * 100
                    If chk_clen32.Checked = True Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Rows(Row).Cells(19).Value = 1 Then
                        DG.Rows(Row).Cells(14).Value = True
                    Else
                        DG.Rows(Row).Cells(14).Value = False
                    End If
                Else
                    ' The discount amount is for the whole line, as in Matematika_DDVMK_7: a list
                    ' price of 100, an entered net price of 90 and quantity 4 give Rabat_den 40 and 10%.
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    ' A net price above the list price gives a negative discount: 110 against a
                    ' list price of 100 gives -10%.
                    M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                    If chk_clen32.Checked = True Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Rows(Row).Cells(19).Value = 1 Then
                        DG.Rows(Row).Cells(14).Value = True
                    Else
                        DG.Rows(Row).Cells(14).Value = False
                    End If
                End If
            Else
                ' Without a floor the entered net price is used as it stands, by the same steps as
                ' the inner Else branch.
                M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                If chk_clen32.Checked = True Then
                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                Else
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                End If
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                If DG.Rows(Row).Cells(19).Value = 1 Then
                    DG.Rows(Row).Cells(14).Value = True
                Else
                    DG.Rows(Row).Cells(14).Value = False
                End If
            End If
            ' Here each value except cell 13 passes through NumDec2 with 4 before it goes back
            ' into the row.
            DG.Rows(Row).Cells(4).Value = NumDec2(M_kolicina, 4) 'k
            DG.Rows(Row).Cells(5).Value = NumDec2(M_cena_bezDDV, 4) 'ss
            DG.Rows(Row).Cells(6).Value = NumDec2(M_cena_soDDV, 4) 'tt
            DG.Rows(Row).Cells(7).Value = NumDec2(M_RabatPosto, 4) 'lj
            DG.Rows(Row).Cells(8).Value = NumDec2(M_Rabat_den, 4) 'oo
            DG.Rows(Row).Cells(9).Value = NumDec2(M_ProdCena_bezDDV, 4) 'nj
            DG.Rows(Row).Cells(10).Value = NumDec2(M_ProdCena_soDDV, 4) 'uu
            DG.Rows(Row).Cells(11).Value = NumDec2(M_Iznos_bezDDV, 4) 'tu
            DG.Rows(Row).Cells(12).Value = NumDec2(M_Iznos_soDDV, 4) 'to
            DG.Rows(Row).Cells(13).Value = M_DDV

            'KOMINTENTEN
            DG.Rows(Row).Cells(25).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Rows(Row).Cells(26).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value * M_kolicina, 4)
            '------09.2015 TRGOVIJA ---KOLER--------
            Dim PCAV As Double
            PCAV = DG.Rows(Row).Cells(17).Value
            If M_ProdCena_bezDDV < PCAV Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If
            '--
            '--09.2015 TRGOVIJA
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sale price with the rate entered: the list price comes from cell 5, the net sale price is
    ''' the entered value divided by 1 plus the rate, and the discount is the gap from the list
    ''' price; a nonzero cell 34 can raise the entered price.
    ''' </summary>
    Sub Matematika_DDVMK_10(ByVal Row As Integer) ' Prodazna cena so ddv
        Try
            M_ProdCena_soDDV = DG.Rows(Row).Cells(10).Value
            M_kolicina = DG.Rows(Row).Cells(4).Value
            M_Gar_Cena = DG.Rows(Row).Cells(34).Value
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Rows(Row).Cells(15).Value 'od frmMagAvansZapis_Robna 25.5.2018
            End If
            'GARANTNA CENA ZA BUTIKI I PRODAVNICI
            If M_Gar_Cena <> 0 Then
                ' Here cell 34 is compared with the gross price directly: an entered 100 against a
                ' floor of 118 is raised to 118, giving net 100 at 18%; list price 125 and
                ' quantity 2 then give a discount of 50 and 20%.
                If M_ProdCena_soDDV < M_Gar_Cena Then
                    M_ProdCena_soDDV = M_Gar_Cena
                    M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
                    ' The net sale price divides out the rate whatever chk_clen32 says; the
                    ' checkbox only decides whether cell 6 adds the rate to the list price.
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / (M_DDVStapka / 100 + 1)
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                    If chk_clen32.Checked = True Then
                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Rows(Row).Cells(19).Value = 1 Then
                        DG.Rows(Row).Cells(14).Value = True
                    Else
                        DG.Rows(Row).Cells(14).Value = False
                    End If
                Else
                    M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / (M_DDVStapka / 100 + 1)
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                    If chk_clen32.Checked = True Then
                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Rows(Row).Cells(19).Value = 1 Then
                        DG.Rows(Row).Cells(14).Value = True
                    Else
                        DG.Rows(Row).Cells(14).Value = False
                    End If
                End If
            Else
                ' No floor: the same steps run with the entered gross price kept.
                M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
                M_ProdCena_bezDDV = M_ProdCena_soDDV / (M_DDVStapka / 100 + 1)
                M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                If chk_clen32.Checked = True Then
                    M_cena_soDDV = M_cena_bezDDV
                Else
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                End If
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                If DG.Rows(Row).Cells(19).Value = 1 Then
                    DG.Rows(Row).Cells(14).Value = True
                Else
                    DG.Rows(Row).Cells(14).Value = False
                End If
            End If
            ' As in _9, every value except cell 13 passes through NumDec2 with 4.
            DG.Rows(Row).Cells(4).Value = NumDec2(M_kolicina, 4) 'k
            DG.Rows(Row).Cells(5).Value = NumDec2(M_cena_bezDDV, 4) 'ss
            DG.Rows(Row).Cells(6).Value = NumDec2(M_cena_soDDV, 4) 'tt
            DG.Rows(Row).Cells(7).Value = NumDec2(M_RabatPosto, 4) 'lj
            DG.Rows(Row).Cells(8).Value = NumDec2(M_Rabat_den, 4) 'oo
            DG.Rows(Row).Cells(9).Value = NumDec2(M_ProdCena_bezDDV, 4) 'nj
            DG.Rows(Row).Cells(10).Value = NumDec2(M_ProdCena_soDDV, 4) 'uu
            DG.Rows(Row).Cells(11).Value = NumDec2(M_Iznos_bezDDV, 4) 'tu
            DG.Rows(Row).Cells(12).Value = NumDec2(M_Iznos_soDDV, 4) 'to
            DG.Rows(Row).Cells(13).Value = M_DDV
            'KOMINTENTEN
            DG.Rows(Row).Cells(25).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Rows(Row).Cells(26).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value * M_kolicina, 4)

            '------09.2015 TRGOVIJA ---KOLER--------
            Dim PCAV As Double
            PCAV = DG.Rows(Row).Cells(17).Value
            If M_ProdCena_bezDDV < PCAV Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If
            '--
            '--09.2015 TRGOVIJA
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Net line amount entered: the discount is cleared and the list and sale prices are all set to
    ''' the amount divided by quantity, so the line is priced with no discount.
    ''' </summary>
    Sub Matematika_DDVMK_11(ByVal Row As Integer) 'Iznos bez ddv
        Try
            M_Iznos_bezDDV = DG.Rows(Row).Cells(11).Value
            M_kolicina = DG.Rows(Row).Cells(4).Value
            M_RabatPosto = 0
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Rows(Row).Cells(15).Value 'od frmMagAvansZapis_Robna 25.5.2018
            End If
            M_Rabat_den = 0
            ' Worked: 360 over quantity 4 gives 90; at 18% cells 6 and 10 get 106.2, cell 12 gets
            ' 424.8 and cell 13 gets 64.8. The division needs a nonzero quantity.
            M_cena_bezDDV = M_Iznos_bezDDV / M_kolicina
            If chk_clen32.Checked = True Then
                M_cena_soDDV = M_cena_bezDDV
            Else
                M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
            End If
            M_ProdCena_bezDDV = M_cena_bezDDV
            M_ProdCena_soDDV = M_cena_soDDV
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            ' The rate part is the recomputed gross amount minus the amount as entered, so cell 11
            ' keeps the typed value.
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            'oznaci so V
            If DG.Rows(Row).Cells(19).Value = 1 Then
                DG.Rows(Row).Cells(14).Value = True
            Else
                DG.Rows(Row).Cells(14).Value = False
            End If
            ' Quantity and the entered amount go back unchanged, and the derived prices are
            ' written as computed, with no NumDec2 pass.
            DG.Rows(Row).Cells(4).Value = M_kolicina
            DG.Rows(Row).Cells(5).Value = M_cena_bezDDV
            DG.Rows(Row).Cells(6).Value = M_cena_soDDV
            DG.Rows(Row).Cells(7).Value = M_RabatPosto
            DG.Rows(Row).Cells(8).Value = M_Rabat_den
            DG.Rows(Row).Cells(9).Value = M_ProdCena_bezDDV
            DG.Rows(Row).Cells(10).Value = M_ProdCena_soDDV
            DG.Rows(Row).Cells(11).Value = M_Iznos_bezDDV
            DG.Rows(Row).Cells(12).Value = M_Iznos_soDDV
            DG.Rows(Row).Cells(13).Value = M_DDV
            'KOMINTENTEN
            DG.Rows(Row).Cells(25).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Rows(Row).Cells(26).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value * M_kolicina, 4)

            '------09.2015 TRGOVIJA ---KOLER--------
            Dim PCAV As Double
            PCAV = DG.Rows(Row).Cells(17).Value
            If M_ProdCena_bezDDV < PCAV Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If
            '--
            '--09.2015 TRGOVIJA
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Gross line amount entered: the reverse of _11, working from cell 12 back to the net prices,
    ''' with no discount.
    ''' </summary>
    Sub Matematika_DDVMK_12(ByVal Row As Integer) 'Iznos so ddv
        Try
            M_Iznos_soDDV = DG.Rows(Row).Cells(12).Value
            M_kolicina = DG.Rows(Row).Cells(4).Value
            M_RabatPosto = 0
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Rows(Row).Cells(15).Value 'od frmMagAvansZapis_Robna 25.5.2018
            End If
            M_Rabat_den = 0
            ' Worked: 424.8 over quantity 4 gives 106.2, which is net 90 at 18%, so cell 11 gets
            ' 360 and cell 13 gets 64.8.
            M_cena_soDDV = M_Iznos_soDDV / M_kolicina
            If chk_clen32.Checked = True Then
                M_cena_bezDDV = M_cena_soDDV
            Else
                ' With chk_clen32 checked the gross and net prices match and cell 13 is 0.
                M_cena_bezDDV = M_cena_soDDV / (M_DDVStapka / 100 + 1)
            End If
            M_ProdCena_bezDDV = M_cena_bezDDV
            M_ProdCena_soDDV = M_cena_soDDV
            ' Cell 12 keeps the entered amount and only the net amount is derived, so cell 13
            ' takes whatever is left after dividing out the rate.
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            If DG.Rows(Row).Cells(19).Value = 1 Then
                DG.Rows(Row).Cells(14).Value = True
            Else
                DG.Rows(Row).Cells(14).Value = False
            End If
            DG.Rows(Row).Cells(4).Value = M_kolicina
            DG.Rows(Row).Cells(5).Value = M_cena_bezDDV
            DG.Rows(Row).Cells(6).Value = M_cena_soDDV
            DG.Rows(Row).Cells(7).Value = M_RabatPosto
            DG.Rows(Row).Cells(8).Value = M_Rabat_den
            DG.Rows(Row).Cells(9).Value = M_ProdCena_bezDDV
            DG.Rows(Row).Cells(10).Value = M_ProdCena_soDDV
            DG.Rows(Row).Cells(11).Value = M_Iznos_bezDDV
            DG.Rows(Row).Cells(12).Value = M_Iznos_soDDV
            DG.Rows(Row).Cells(13).Value = M_DDV
            'KOMINTENTEN
            DG.Rows(Row).Cells(25).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Rows(Row).Cells(26).Value = NumDec2(M_ProdCena_soDDV / txt_kurs.Value * M_kolicina, 4)

            '------09.2015 TRGOVIJA ---KOLER--------
            Dim PCAV As Double
            ' The same check against cell 17 as in the other methods, here on the net price
            ' derived from the gross amount.
            PCAV = DG.Rows(Row).Cells(17).Value
            If M_ProdCena_bezDDV < PCAV Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If
            '--
            '--09.2015 TRGOVIJA
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub
End Class
