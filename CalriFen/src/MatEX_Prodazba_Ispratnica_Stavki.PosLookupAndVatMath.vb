' Fills and recalculates one line of the sales grid DG, addressing every value by fixed column
' index. ArtID_Kerko_POS looks an article up in MySQL by its internal number. It splits the row's
' gross price into net and VAT using the article's tax rate, then writes prices, discount, totals,
' stock, package count and the article's guaranteed price into the row. Art_ID_Nuk_Egziston and
' Art_Emri_Nuk_Egziston turn a typed code or name into an article code; when there is no single
' match they open a browse dialog, and the shared field AABrowse carries the chosen code into
' column 1 of the current row. The three Matematika_DDVMK methods recompute a row from column 5,
' column 6, or either of them, using class-level M_ fields as scratch space. They read columns 15,
' 17, 19 and 34, which ArtID_Kerko_POS fills.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Queries one article by Art_NrIntern and fills row i. Columns 4, 6 and 7 (quantity, gross
    ''' price, discount percent) must already hold numbers, because they are read as inputs rather
    ''' than taken from the database.
    ''' </summary>
    Private Sub ArtID_Kerko_POS(ByVal artikulli_id As String, ByVal i As Integer)

        Dim NabavnaCena As Double
        Dim ProdaznaCena As Double
        Dim rabatPosto As Double
        Dim rabatDen As Double

        Dim con As New MySqlConnection
        Dim adp As MySqlDataAdapter
        Dim dt As New DataTable
        Dim sql As String

        con.ConnectionString = My.Settings.DBConnStr

        ' Result column positions used below: 0 Art_ID, 1 Art_NrIntern, 2 name plus model, 4 unit,
        ' 7 and 8 supplier prices, 9 Art_MK, 10 Art_Sherbim, 11 tax percent, 14 package quantity,
        ' 15 guaranteed price. The inner join on Tatim_ID means an article whose tax id has no
        ' llojtatimesh row is not found at all.
        sql = " SELECT " & _
              "art.Art_ID, " & _
              "art.Art_NrIntern, " & _
              "CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), " & _
              "art.Art_Tatim_ID, " & _
              "art.Art_Njesia, " & _
              "art.Art_Cmimi_Pakic, " & _
              "art.Art_Cmimi_Pakic_DDV, " & _
              "art.Art_Cmimi_Furnizues, " & _
              "art.Art_Cmimi_Furnizues_DDV, " & _
              " art.Art_MK, " & _
              "art.Art_Sherbim, " & _
              "llojtatimesh.Tatim_Perqin, " & _
              "art.Art_Cmimi_Shumic, " & _
              "art.Art_Cmimi_Shumic_DDV, " & _
              "Art_Paket_Sasia, " & _
              "Art_Cmim_Shites_Gar " & _
              "FROM " & _
              "	art, " & _
              "	llojtatimesh " & _
              "  WHERE " & _
              "	art.Art_NrIntern = @artikulli_id " & _
              " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        con.Open()
        adp = New MySqlDataAdapter(sql, con)
        adp.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        adp.Fill(dt)
        con.Close()

        Dim vleraDDV As Double
        Dim vleraDDVPosto As Double
        ' When nothing matches, the method returns without touching the row.
        If dt.Rows.Count <> 0 Then
            vleraDDV = DG.Item(6, i).Value
            If DDVMK = True Then
                ' With DDVMK set, the gross price is divided back to net. For example, 118 at a
                ' rate of 18 gives 118 / 1.18 = 100. Without DDVMK, the net equals the gross and
                ' the rate is treated as 0.
                NabavnaCena = vleraDDV / (dt.Rows.Item(0).Item(11) / 100 + 1)
                vleraDDVPosto = dt.Rows.Item(0).Item(11)
            Else
                NabavnaCena = vleraDDV
                vleraDDVPosto = 0
            End If
            rabatPosto = DG.Item(7, i).Value
            ' ProdaznaCena is read from column 4, which the recalculation methods treat as
            ' quantity, so here it acts as the multiplier for the line totals.
            ProdaznaCena = DG.Item(4, i).Value

            DG.Item(1, i).Value = dt.Rows.Item(0).Item(1)
            DG.Item(2, i).Value = dt.Rows.Item(0).Item(2)
            DG.Item(3, i).Value = dt.Rows.Item(0).Item(4)

            DG.Item(5, i).Value = NabavnaCena
            DG.Item(6, i).Value = vleraDDV


            DG.Item(7, i).Value = rabatPosto
            DG.Item(7, i).Value = rabatPosto
            ' Worked row with net 100, rate 18, quantity 2 and discount 10%: column 8 =
            ' 100*2*10/100 = 20, column 9 = (200-20)/2 = 90, column 10 = 90*1.18 = 106.2, column
            ' 11 = 180, column 12 = 212.4, and column 13 = 212.4-180 = 32.4.
            rabatDen = (NabavnaCena * ProdaznaCena * rabatPosto) / 100
            DG.Item(8, i).Value = rabatDen
            ' Algebraically this is the net unit price reduced by the discount percent, the same
            ' value Matematika_DDVMK_5 computes as net - net*pct/100.
            DG.Item(9, i).Value = (NabavnaCena * ProdaznaCena - rabatDen) / ProdaznaCena
            DG.Item(10, i).Value = ((NabavnaCena * ProdaznaCena - rabatDen) / ProdaznaCena) * (vleraDDVPosto / 100 + 1)
            DG.Item(11, i).Value = ((NabavnaCena * ProdaznaCena - rabatDen) / ProdaznaCena) * ProdaznaCena
            DG.Item(12, i).Value = (((NabavnaCena * ProdaznaCena - rabatDen) / ProdaznaCena) * (vleraDDVPosto / 100 + 1)) * ProdaznaCena
            DG.Item(13, i).Value = ((((NabavnaCena * ProdaznaCena - rabatDen) / ProdaznaCena) * (vleraDDVPosto / 100 + 1)) * ProdaznaCena) - (((NabavnaCena * ProdaznaCena - rabatDen) / ProdaznaCena) * ProdaznaCena)

            ' Column 14 starts False here. The recalculation methods later set it from column 19
            ' (Art_Sherbim), where a value of 1 means True.
            DG.Item(14, i).Value = False

            ' Column 15 is the rate the Matematika_DDVMK methods read back. It is 0 when DDVMK is
            ' off, which makes those methods treat gross and net as equal.
            If DDVMK = True Then
                DG.Item(15, i).Value = dt.Rows.Item(0).Item(11)
            Else
                DG.Item(15, i).Value = 0
            End If

            DG.Item(16, i).Value = dt.Rows.Item(0).Item(0)
            ' Column 17 holds the article's supplier price. The recalculation methods colour the
            ' row LightSalmon when the net sale price drops below it.
            DG.Item(17, i).Value = dt.Rows.Item(0).Item(7)

            DG.Item(18, i).Value = dt.Rows.Item(0).Item(8)
            DG.Item(19, i).Value = dt.Rows.Item(0).Item(10)

            DG.Item(21, i).Value = dt.Rows.Item(0).Item(9)
            ' Current stock of the article for the account in txt_PR1_konto. Column 31 below
            ' divides this value by the package quantity.
            DG.Item(20, i).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, CStr(dt.Rows.Item(0).Item(1)))
            DG.Item(23, i).Value = 0
            DG.Item(24, i).Value = dt.Rows.Item(0).Item(14)
            ' A zero exchange rate yields zeros instead of dividing. Otherwise column 25 is the
            ' gross price in the other currency, and column 26 is that value times column 4.
            If Par_Kurs = 0 Then
                DG.Item(25, i).Value = 0
                DG.Item(26, i).Value = 0
            Else

                DG.Item(25, i).Value = vleraDDV / Par_Kurs
                DG.Item(26, i).Value = ProdaznaCena * (vleraDDV / Par_Kurs)

            End If

            DG.Item(27, i).Value = vleraDDV
            DG.Item(28, i).Value = NabavnaCena
            ' Column 31 is stock expressed in packages, rounded to 2 decimals. For example, stock
            ' 25 with package size 10 gives 2.5. A non-numeric or zero package size gives 0.
            If IsNumeric(DG.Item(24, i).Value) = True Then
                If DG.Item(24, i).Value = 0 Then
                    DG.Item(31, i).Value = 0
                Else
                    DG.Item(31, i).Value = NUmDec2(NotNull(DG.Item(20, i).Value, 0) / (NotNull(DG.Item(24, i).Value, 0)), 2)
                End If
            Else
                DG.Item(31, i).Value = 0
            End If

            ' Column 34 is the guaranteed minimum gross selling price that every Matematika_DDVMK
            ' method enforces when it is not 0.
            DG.Item(34, i).Value = dt.Rows.Item(0).Item(15)



        End If


    End Sub

    ''' <summary>
    ''' Left-pads the number with zeros to six characters by counting its magnitude. For example, 7
    ''' gives "000007" and 4521 gives "004521". Values above 99999 are returned as their plain text.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim newID As String = ""

        If vlera <= 9 Then
            newID = "00000" & vlera
        ElseIf vlera <= 99 Then
            newID = "0000" & vlera
        ElseIf vlera <= 999 Then
            newID = "000" & vlera
        ElseIf vlera <= 9999 Then
            newID = "00" & vlera
        ElseIf vlera <= 99999 Then
            newID = "0" & vlera
        Else
            newID = vlera.ToString
        End If
        Return newID
    End Function

    ''' <summary>
    ''' Confirms that an article with this internal number exists. If it does, AABrowse receives the
    ''' number. If not, the browse dialog opens, seeded with column 1 of the current row, and column
    ''' 1 then takes whatever AABrowse holds after the dialog closes.
    ''' </summary>
    Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)

        Dim con As New MySqlConnection
        Dim adp As MySqlDataAdapter
        Dim dt As New DataTable
        Dim sql As String

        con.ConnectionString = My.Settings.DBConnStr
        sql = " SELECT art.Art_ID, art.Art_NrIntern FROM art WHERE art.Art_NrIntern = @artikulli_id ;"

        con.Open()
        adp = New MySqlDataAdapter(sql, con)
        adp.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        adp.Fill(dt)
        con.Close()

        'por ske rehistrim egzistues ne rast se duam ta rishikojme
        If dt.Rows.Count = 0 Then
            ' This works on DG.CurrentRow, so a current row must exist before the method is
            ' called.
            Dim Brw As New Mat_VlezniFakturi_Art_Browse
            Brw.T_Art = DG(1, DG.CurrentRow.Index).Value
            Brw.ShowDialog()

            'ketu date rekodin e davjes ne grid.
            DG(1, DG.CurrentRow.Index).Value = AABrowse
        Else

            'ketu date rekodin e davjes ne grid.
            AABrowse = artikulli_id

        End If

    End Sub

    ''' <summary>
    ''' Prefix search on article name. Exactly one match writes its Art_NrIntern into column 1 of
    ''' the current row and into AABrowse. Zero matches or several matches both open the browse
    ''' dialog, seeded with the typed text.
    ''' </summary>
    Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)

        Dim con As New MySqlConnection
        Dim adp As MySqlDataAdapter
        Dim dt As New DataTable
        Dim sql As String

        con.ConnectionString = My.Settings.DBConnStr
        sql = " SELECT " & _
              "	art.Art_ID, " & _
              "art.Art_NrIntern, " & _
              "art.Art_Emri " & _
              "FROM " & _
              "art " & _
              "WHERE art.Art_Emri LIKE @artikulli_emri ;"
        con.Open()
        dt.Clear()
        adp = New MySqlDataAdapter(sql, con)
        ' The "%" appended to the parameter makes LIKE match any name that starts with the typed
        ' text. For example, "Mle" matches every name beginning with "Mle". Any % or _ typed by
        ' the user also acts as a wildcard.
        adp.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri & "%")
        adp.Fill(dt)
        con.Close()

        'ketu kur te kemi rehistrim egzistues kur nuk eshte rishikojme ate
        If dt.Rows.Count = 0 Then
            'ketu kur nuk kemi rehistrim egzistues
            Dim Brw As New Mat_VlezniFakturi_Art_Browse
            Brw.T_Art = artikulli_emri
            Brw.ShowDialog()

            'ketu date rekodin e davjes ne grid.
            DG(1, DG.CurrentRow.Index).Value = AABrowse

        ElseIf dt.Rows.Count = 1 Then
            'ketu date rekodin e davjes ne grid.
            DG(1, DG.CurrentRow.Index).Value = dt.Rows.Item(0).Item(1)
            AABrowse = dt.Rows.Item(0).Item(1)
        Else
            Dim Brw As New Mat_VlezniFakturi_Art_Browse
            Brw.T_Art = artikulli_emri
            Brw.ShowDialog()

            'ketu date rekodin e davjes ne grid.
            DG(1, DG.CurrentRow.Index).Value = AABrowse


        End If


    End Sub

    ''' <summary>
    ''' Recalculates a row starting from column 5 when chk_clen32 is checked and from column 6
    ''' otherwise. The guaranteed price is enforced on the discounted sale price, and the discount
    ''' is reduced to reach it.
    ''' </summary>
    Public Sub Matematika_DDVMK_4(ByVal Row As Integer)

        ' Any exception, such as a cell value that cannot convert to Double, ends the method
        ' silently. Cells already written keep their new values, and later cells stay as they
        ' were.
        Try
            'DDV vs. Bez DDV

            If chk_clen32.Checked Then
                M_cena_soDDV = DG.Item(5, Row).Value
            Else
                M_cena_soDDV = DG.Item(6, Row).Value
            End If

            ' A Prg_Odluka_NabCeni setting of 3 forces a zero rate regardless of column 15, so
            ' every net and gross pair below comes out equal.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If

            If chk_clen32.Checked Then
                M_cena_bezDDV = M_cena_soDDV
            Else
                M_cena_bezDDV = M_cena_soDDV / (M_DDVStapka / 100 + 1)
            End If


            M_Gar_Cena = DG.Item(34, Row).Value

            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = DG.Item(7, Row).Value

            M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100

            ' The discounted net unit price. For example, net 100 with a 20% discount gives 80.
            M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100

            If chk_clen32.Checked Then
                M_ProdCena_soDDV = M_ProdCena_bezDDV
            Else
                M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
            End If

            ' If the discounted gross price falls below a nonzero guarantee, the gross price is
            ' raised to the guarantee. Net and discount are then derived back from it, always
            ' dividing by the rate even when chk_clen32 is checked.
            If M_Gar_Cena <> 0 AndAlso M_ProdCena_soDDV < M_Gar_Cena Then
                M_ProdCena_soDDV = M_Gar_Cena
                M_ProdCena_bezDDV = M_ProdCena_soDDV / (M_DDVStapka / 100 + 1)
                M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                ' Worked case: net 100, rate 18, discount 20 gives a gross of 94.4, below a
                ' guarantee of 100. The gross becomes 100, the net 100/1.18 ≈ 84.75, and the
                ' discount ≈ 15.25%. The discount amount becomes 15.25 times the quantity.
                M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
            End If

            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            ' Column 19 holds the Art_Sherbim value copied by ArtID_Kerko_POS. Only the value 1
            ' sets the flag.
            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

            DG.Item(4, Row).Value = M_kolicina 'Kolicina
            DG.Item(5, Row).Value = M_cena_bezDDV 'Cena Bez DDV
            DG.Item(6, Row).Value = M_cena_soDDV 'Cena So DDV
            DG.Item(7, Row).Value = M_RabatPosto
            DG.Item(8, Row).Value = M_Rabat_den 'Vrednost na Rabat
            DG.Item(9, Row).Value = M_ProdCena_bezDDV 'Proda Cena Bez DDV
            DG.Item(10, Row).Value = M_ProdCena_soDDV 'Proda Cena So DDV
            DG.Item(11, Row).Value = M_Iznos_bezDDV 'Iznos Bez DDV
            DG.Item(12, Row).Value = M_Iznos_soDDV 'Iznos So DDV
            DG.Item(13, Row).Value = M_DDV 'Iznos na DDV

            ' The foreign-currency unit and line amounts come from txt_kurs and are rounded to 4
            ' decimals. This differs from ArtID_Kerko_POS, which uses Par_Kurs and the
            ' undiscounted gross price.
            DG.Item(25, Row).Value = NUmDec2((M_ProdCena_soDDV / txt_kurs.Value), 4)
            DG.Item(26, Row).Value = NUmDec2(((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina), 4)

            Dim VL As Double
            VL = DG.Item(17, Row).Value
            ' The colour is applied to DG.CurrentRow, so it lands on Row only when Row is the
            ' current row.
            If M_ProdCena_bezDDV < VL Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.White
            End If


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Recalculates a row starting from the net price in column 5. The guarantee is applied to the
    ''' list price before discount, and the discount percent is kept, so the final sale price can
    ''' still end up below the guarantee.
    ''' </summary>
    Public Sub Matematika_DDVMK_5(ByVal Row As Integer)

        Try
            'DDV vs. Bez DDV

            M_cena_bezDDV = DG.Item(5, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = DG.Item(7, Row).Value
            M_Gar_Cena = DG.Item(34, Row).Value

            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If

            If M_Gar_Cena <> 0 Then

                ' The guarantee is converted to a net floor rounded to 4 decimals, and the
                ' comparison uses that rounded value. This keeps a net price entered at the floor
                ' from being raised by a rounding difference.
                If M_cena_bezDDV < (NUmDec2(M_Gar_Cena / (M_DDVStapka / 100 + 1), 4)) Then

                    ' Example: a guarantee of 118 at 18% gives a floor of 100. A net of 90 is
                    ' raised to 100, and with a 10% discount the sale price becomes net 90 and
                    ' gross 106.2.
                    M_cena_bezDDV = NUmDec2(M_Gar_Cena / (M_DDVStapka / 100 + 1), 4)
                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100

                    If chk_clen32.Checked Then
                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If

                    M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100

                    If chk_clen32.Checked Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If

                Else

                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100

                    If chk_clen32.Checked Then
                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If

                    M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100

                    If chk_clen32.Checked Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV


                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If

                End If


            Else

                ' With no guarantee, this branch computes the same values as the branch that keeps
                ' the entered net price.
                M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100

                If chk_clen32.Checked Then
                    M_cena_soDDV = M_cena_bezDDV
                Else
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                End If

                M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100

                If chk_clen32.Checked Then
                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                Else
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                End If

                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV


                If DG.Item(19, Row).Value = 1 Then
                    DG.Item(14, Row).Value = True
                Else
                    DG.Item(14, Row).Value = False
                End If

            End If


            DG.Item(4, Row).Value = M_kolicina 'Kolicina
            DG.Item(5, Row).Value = M_cena_bezDDV 'Cena Bez DDV
            DG.Item(6, Row).Value = M_cena_soDDV 'Cena So DDV
            DG.Item(7, Row).Value = M_RabatPosto
            DG.Item(8, Row).Value = M_Rabat_den 'Vrednost na Rabat
            DG.Item(9, Row).Value = M_ProdCena_bezDDV 'Proda Cena Bez DDV
            DG.Item(10, Row).Value = M_ProdCena_soDDV 'Proda Cena So DDV
            DG.Item(11, Row).Value = M_Iznos_bezDDV 'Iznos Bez DDV
            DG.Item(12, Row).Value = M_Iznos_soDDV 'Iznos So DDV
            DG.Item(13, Row).Value = M_DDV 'Iznos na DDV

            DG.Item(25, Row).Value = NUmDec2((M_ProdCena_soDDV / txt_kurs.Value), 4)
            DG.Item(26, Row).Value = NUmDec2(((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina), 4)

            Dim VL As Double
            VL = DG.Item(17, Row).Value
            If M_ProdCena_bezDDV < VL Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.White
            End If

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Recalculates a row starting from the gross price in column 6. Like Matematika_DDVMK_5, it
    ''' raises only the list price to the guarantee and leaves the discount percent unchanged.
    ''' </summary>
    Public Sub Matematika_DDVMK_6(ByVal Row As Integer)

        Try

            'DDV vs. Bez DDV

            M_cena_soDDV = DG.Item(6, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = DG.Item(7, Row).Value
            M_Gar_Cena = DG.Item(34, Row).Value

            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If

            ' A guarantee of 0 disables the minimum-price check entirely.
            If M_Gar_Cena <> 0 Then

                If M_cena_soDDV < M_Gar_Cena Then

                    M_cena_soDDV = M_Gar_Cena

                    ' A price raised to the guarantee gives its net by dividing by the rate, even
                    ' when chk_clen32 is checked. The next step then sets gross equal to that net.
                    ' Example: 118 at 18% with the box checked leaves both columns at 100.
                    M_cena_bezDDV = M_cena_soDDV / (M_DDVStapka / 100 + 1)
                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100

                    If chk_clen32.Checked Then
                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If

                    M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100

                    If chk_clen32.Checked Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If

                Else
                    ' When the gross price is at or above the guarantee, it is converted to net
                    ' and then back to gross. Unchecked, the gross returns to its entered value
                    ' apart from floating-point drift; checked, it is set equal to the net.
                    If chk_clen32.Checked Then
                        M_cena_bezDDV = M_cena_soDDV
                    Else
                        M_cena_bezDDV = M_cena_soDDV / (M_DDVStapka / 100 + 1)
                    End If
                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100

                    ' Gross is always rebuilt from net, so column 6 stays consistent with column 5
                    ' and column 15 after every recalculation.
                    If chk_clen32.Checked Then
                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If

                    M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100

                    If chk_clen32.Checked Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If

                End If

            Else

                ' This branch repeats the non-raised path for rows without a guarantee, so the two
                ' paths must be changed together.
                If chk_clen32.Checked Then
                    M_cena_bezDDV = M_cena_soDDV
                Else
                    M_cena_bezDDV = M_cena_soDDV / (M_DDVStapka / 100 + 1)
                End If
                M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100

                If chk_clen32.Checked Then
                    M_cena_soDDV = M_cena_bezDDV
                Else
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                End If

                M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100

                If chk_clen32.Checked Then
                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                Else
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                End If

                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                If DG.Item(19, Row).Value = 1 Then
                    DG.Item(14, Row).Value = True
                Else
                    DG.Item(14, Row).Value = False
                End If

            End If

            DG.Item(4, Row).Value = M_kolicina 'Kolicina
            DG.Item(5, Row).Value = M_cena_bezDDV 'Cena Bez DDV
            DG.Item(6, Row).Value = M_cena_soDDV 'Cena So DDV
            DG.Item(7, Row).Value = M_RabatPosto
            DG.Item(8, Row).Value = M_Rabat_den 'Vrednost na Rabat
            DG.Item(9, Row).Value = M_ProdCena_bezDDV 'Proda Cena Bez DDV
            DG.Item(10, Row).Value = M_ProdCena_soDDV 'Proda Cena So DDV
            DG.Item(11, Row).Value = M_Iznos_bezDDV 'Iznos Bez DDV
            DG.Item(12, Row).Value = M_Iznos_soDDV 'Iznos So DDV
            DG.Item(13, Row).Value = M_DDV 'Iznos na DDV

            DG.Item(25, Row).Value = NUmDec2((M_ProdCena_soDDV / txt_kurs.Value), 4)
            DG.Item(26, Row).Value = NUmDec2(((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina), 4)

            Dim VL As Double
            VL = DG.Item(17, Row).Value
            If M_ProdCena_bezDDV < VL Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Drawing.Color.White
            End If


        Catch ex As Exception
        End Try


    End Sub

End Class
