' Pushes price changes from the document's rows into the ART article table, and also deletes a
' document's stored rows and starts printing. Art_Ndrim_Cmim walks the rows and compares each
' price with a second value held in another column. Only when the two differ does it call
' ART_NdoCmimin_Furnizues, ART_NdoCmimin_Shites or ART_NdoCmimin_Shites_Shumic, or
' ART_NdroCmimin_Garant. Art_Ndrim_Cmim_Kant_Beelska instead writes one value into all six price
' columns through ART_NdoCmimin_Kant_Beleshka. Each update opens its own connection from
' My.Settings.DBConnStr and runs one parameterised statement with no shared transaction. Option
' Compare Text makes the string tests here case-insensitive, including those against "BUTIK",
' "Insert" and "663".
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinEditors
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

#Region "Properties"
#End Region

    ''' <summary>
    ''' Removes every mat_stavki_in row whose Mat_ST_IN_FID equals the given id. If nothing matches,
    ''' it deletes nothing and raises no error.
    ''' </summary>
    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)

        Dim DeleteQuery As String = " " & _
            "DELETE FROM mat_stavki_in WHERE Mat_ST_IN_FID=@Mat_ST_IN_FID"
        Dim DeleteCmd As New MySqlCommand
        ' Any failure, including a failed Open, is shown in a message box and then swallowed, so
        ' the caller carries on as if the delete had succeeded.
        Try
            Using MyConn2 As New MySqlConnection(My.Settings.DBConnStr)
            MyConn2.Open()
            With DeleteCmd
                .CommandText = DeleteQuery
                .Connection = MyConn2
                .Parameters.AddWithValue("@Mat_ST_IN_FID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            End Using
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try

    End Sub

    Public Sub Art_Ndrim_Cmim()
        ' Only PLT and PriemOE forms touch article prices; any other Par_llojFormulari value
        ' leaves the method without doing anything.
        If Par_llojFormulari = "PLT" Or Par_llojFormulari = "PriemOE" Then
            ' In Insert mode the catalogue is updated without asking. In every other mode the user
            ' must first confirm with a Yes/No prompt.
            If Par_llojforme = "Insert" Then
                ' The first three characters of the account text choose which sale-price routine
                ' runs below. The text must hold at least three characters, or Substring throws.
                Dim Konto_VA_pr As String = txt_PR1_konto.Text.Substring(0, 3)
                Dim Cmimi_Fur_plt As Double
                Dim Cmimi_shites_plt As Double
                If DG.Rows.Count > 0 Then
                    For i As Integer = 0 To DG.Rows.Count - 1
                        ' Rows whose cell in column 5 is not numeric are skipped entirely, so none
                        ' of their three price comparisons run.
                        If IsNumeric(DG(5, i).Value) Then
                            ' The values in columns 29 and 31 are what the edited prices in
                            ' columns 10 and 19 are compared against. A price is written only when
                            ' it differs from its comparison value after both pass through NUmDec2
                            ' with 3.
                            Cmimi_Fur_plt = NUmDec2(DG(29, i).Value, 3) 'Cmimi Fur val 
                            Cmimi_shites_plt = NUmDec2(DG(31, i).Value, 3)

                            Dim Cmimi_Fur As Double = NUmDec2(DG(10, i).Value, 3)
                            Dim Cmimi_Shites_MP As Double = NUmDec2(DG(19, i).Value, 3)

                            Dim ART_sifra As String
                            ' In BUTIK mode the key comes from column 32, otherwise from column 1.
                            ' The called routines then match that key in BUTIK mode against the
                            ' first five characters of art_ID, and otherwise against Art_NrIntern.
                            If My.Settings.Prg_llojProgrami = "BUTIK" Then
                                ART_sifra = DG(32, i).Value
                            Else
                                ART_sifra = DG(1, i).Value
                            End If

                            'kontrola na menlivi ceni
                            If Cmimi_Fur <> Cmimi_Fur_plt Then
                                ' Column 15 supplies the tatimi percentage that the called routine
                                ' uses to derive the net price from the gross price.
                                ART_NdoCmimin_Furnizues(Cmimi_Fur, ART_sifra, DG(15, i).Value)
                            End If
                            If Cmimi_Shites_MP <> Cmimi_shites_plt Then
                                ' An account starting with 660 routes to
                                ' ART_NdoCmimin_Shites_Shumic. An account starting with 663, or
                                ' with anything else, routes to ART_NdoCmimin_Shites.
                                If Konto_VA_pr = "663" Then
                                    ART_NdoCmimin_Shites(Cmimi_Shites_MP, ART_sifra, DG(15, i).Value)
                                ElseIf Konto_VA_pr = "660" Then
                                    ART_NdoCmimin_Shites_Shumic(Cmimi_Shites_MP, ART_sifra, DG(15, i).Value)
                                Else
                                    ART_NdoCmimin_Shites(Cmimi_Shites_MP, ART_sifra, DG(15, i).Value)
                                End If

                            End If

                            ' The third comparison uses its own pair of columns, 42 and 43. It is
                            ' independent of the first two, so one row can trigger up to three
                            ' separate updates.
                            Dim Cmimi_Shites_VP As Double = NUmDec2(DG(42, i).Value, 3)
                            Dim Cmimi_Shites_VP2 As Double = NUmDec2(DG(43, i).Value, 3)

                            If Cmimi_Shites_VP <> Cmimi_Shites_VP2 Then
                                ART_NdroCmimin_Garant(Cmimi_Shites_VP, ART_sifra)
                            End If

                        End If
                    Next
                End If
            Else
                Dim MessageResult As Integer
                Dim msg6 As String = ""
                ' The "mk" text and the fallback text are identical, so every language code except
                ' "sq" gets the same prompt.
                If _gjuha() = "mk" Then
                    msg6 = "Дали да направиме промена на цени во каталог на Артикли, " & vbCrLf & vbCrLf & " YES - ДА    -    No - НЕ"
                ElseIf _gjuha() = "sq" Then
                    msg6 = "Të ndrojmë çmimet në Katalogun e Artikujve, " & vbCrLf & vbCrLf & " YES - PO    -    No - JO"
                Else
                    msg6 = "Дали да направиме промена на цени во каталог на Артикли, " & vbCrLf & vbCrLf & " YES - ДА    -    No - НЕ"
                End If
                MessageResult = MessageBox.Show(msg6, "", MessageBoxButtons.YesNo)
                ' Only DialogResult.No and DialogResult.Yes can come from a YesNo box. On No the
                ' method returns before any row is read.
                If MessageResult = DialogResult.No Then
                    Return
                ElseIf MessageResult = DialogResult.Yes Then
                    Dim Konto_VA_pr As String = txt_PR1_konto.Text.Substring(0, 3)
                    Dim Cmimi_Fur_plt As Double
                    Dim Cmimi_shites_plt As Double
                    If DG.Rows.Count > 0 Then
                        For i As Integer = 0 To DG.Rows.Count - 1
                            ' This branch tests column 4 for a numeric value before handling a
                            ' row, while the Insert branch above tests column 5. The rest of the
                            ' per-row work matches the Insert branch.
                            If IsNumeric(DG(4, i).Value) Then
                                Cmimi_Fur_plt = NUmDec2(DG(29, i).Value, 3) 'Cmimi Fur val 
                                Cmimi_shites_plt = NUmDec2(DG(31, i).Value, 3)

                                Dim Cmimi_Fur As Double = NUmDec2(DG(10, i).Value, 3)
                                Dim Cmimi_Shites_MP As Double = NUmDec2(DG(19, i).Value, 3)

                                Dim ART_sifra As String
                                If My.Settings.Prg_llojProgrami = "BUTIK" Then
                                    ART_sifra = DG(32, i).Value
                                Else
                                    ART_sifra = DG(1, i).Value
                                End If


                                'kontrola na menlivi ceni
                                If Cmimi_Fur <> Cmimi_Fur_plt Then
                                    ART_NdoCmimin_Furnizues(Cmimi_Fur, ART_sifra, DG(15, i).Value)
                                End If
                                If Cmimi_Shites_MP <> Cmimi_shites_plt Then
                                    If Konto_VA_pr = "663" Then
                                        ART_NdoCmimin_Shites(Cmimi_Shites_MP, ART_sifra, DG(15, i).Value)
                                    ElseIf Konto_VA_pr = "660" Then
                                        ART_NdoCmimin_Shites_Shumic(Cmimi_Shites_MP, ART_sifra, DG(15, i).Value)
                                    Else
                                        ART_NdoCmimin_Shites(Cmimi_Shites_MP, ART_sifra, DG(15, i).Value)
                                    End If

                                End If


                                Dim Cmimi_Shites_VP As Double = NUmDec2(DG(42, i).Value, 3)
                                Dim Cmimi_Shites_VP2 As Double = NUmDec2(DG(43, i).Value, 3)

                                If Cmimi_Shites_VP <> Cmimi_Shites_VP2 Then
                                    ART_NdroCmimin_Garant(Cmimi_Shites_VP, ART_sifra)
                                End If

                            End If
                        Next
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes one value per row straight into ART, with no comparison against a previous price and
    ''' no prompt.
    ''' </summary>
    Public Sub Art_Ndrim_Cmim_Kant_Beelska()

        If DG.Rows.Count > 0 Then
            Dim Cmimi_Shites As Double
            For i As Integer = 0 To DG.Rows.Count - 1
                ' Only rows with a numeric value in column 4 are used. The price is read from
                ' column 6 and the key from column 1.
                If IsNumeric(DG(4, i).Value) Then
                    Cmimi_Shites = NUmDec2(DG(6, i).Value, 3) ' cmimi shites tatimi
                    ART_NdoCmimin_Kant_Beleshka(Cmimi_Shites, NotNull(DG(1, i).Value, ""))

                End If


            Next
        End If

    End Sub

    ''' <summary>
    ''' Every price column, the net and the DDV variants alike, gets the same value, rounded by
    ''' NUmDec2 with 4. The row is matched only on Art_NrIntern, whatever Prg_llojProgrami is set
    ''' to.
    ''' </summary>
    Public Sub ART_NdoCmimin_Kant_Beleshka(ByVal CmimiShitesDDV As Double, ByVal SHIFRA As String)
        Dim UpdStateART As String = " " &
            "UPDATE ART SET Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV, Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV = @Art_Cmimi_Furnizues_DDV WHERE Art_NrIntern=@Art_NrIntern; "

        Dim UpdCmdART As New MySqlCommand
        Try
            ' This connection is closed explicitly after the update rather than through a Using
            ' block as in the other routines.
            Dim MyConn3 As New MySqlConnection(My.Settings.DBConnStr)
            MyConn3.Open()
            With UpdCmdART
                .CommandText = UpdStateART
                .Connection = MyConn3
                .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(CmimiShitesDDV, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(CmimiShitesDDV, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(CmimiShitesDDV, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(CmimiShitesDDV, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(CmimiShitesDDV, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(CmimiShitesDDV, 4))
                .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                .ExecuteNonQuery()
            End With
            MyConn3.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Updates only the guaranteed sale price, matched on Art_NrIntern, or in BUTIK mode on the first five characters of art_ID.
    ''' </summary>
    Public Sub ART_NdroCmimin_Garant(ByVal Cmimi As Double, ByVal SHIFRA As String)
        ' In BUTIK mode the WHERE clause compares the first five characters of art_ID with the
        ' key, so a single call updates every ART row that shares that prefix.
        Dim UpdStateART As String = " " &
                                "UPDATE ART SET Art_Cmim_Shites_Gar=@Art_Cmim_Shites_Gar WHERE " &
                                If(My.Settings.Prg_llojProgrami = "BUTIK", "SUBSTR(art_ID FROM 1 FOR 5)=@Art_NrIntern; ", "Art_NrIntern=@Art_NrIntern; ")

        Dim UpdCmdART As New MySqlCommand
        Try
            Using MyConn3 As New MySqlConnection(My.Settings.DBConnStr)
            MyConn3.Open()
            With UpdCmdART
                .CommandText = UpdStateART
                .Connection = MyConn3
                .Parameters.AddWithValue("@Art_Cmim_Shites_Gar", NUmDec2(Cmimi, 4))
                .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                .ExecuteNonQuery()
            End With
            End Using
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the Shumic prices from a gross price. When Prg_Odluka_Zadolzenie is 2, it also copies
    ''' the same values into the Pakic columns.
    ''' </summary>
    Public Sub ART_NdoCmimin_Shites_Shumic(ByVal CmimiShitesDDV As Double, ByVal SHIFRA As String, ByVal tatimi As Double)

        ' The net price is the gross price divided by 1 + tatimi/100. For example, a gross price
        ' of 118 with tatimi 18 gives 118 / 1.18 = 100, so the net columns get 100 and the DDV
        ' columns get 118.
        Dim Cmimi_pa_DDV As Double = CmimiShitesDDV / ((tatimi / 100) + 1)

        If My.Settings.Prg_Odluka_Zadolzenie = 2 Then

            Dim UpdStateART As String = " " &
            "UPDATE ART SET Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV, Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV WHERE " &
            If(My.Settings.Prg_llojProgrami = "BUTIK", "SUBSTR(art_ID FROM 1 FOR 5)=@Art_NrIntern; ", "Art_NrIntern=@Art_NrIntern; ")

            Dim UpdCmdART As New MySqlCommand
            Try
                Using MyConn3 As New MySqlConnection(My.Settings.DBConnStr)
                MyConn3.Open()
                With UpdCmdART
                    .CommandText = UpdStateART
                    .Connection = MyConn3
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(Cmimi_pa_DDV, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(CmimiShitesDDV, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(Cmimi_pa_DDV, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(CmimiShitesDDV, 4))
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                End Using
            Catch myerror As Exception
                MsgBox(myerror.ToString)
            End Try

        Else

            ' In this branch only the two Shumic columns change, and the Pakic columns keep their
            ' current values.
            Dim UpdStateART As String = " " &
            "UPDATE ART SET Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV WHERE " &
            If(My.Settings.Prg_llojProgrami = "BUTIK", "SUBSTR(art_ID FROM 1 FOR 5)=@Art_NrIntern; ", "Art_NrIntern=@Art_NrIntern; ")

            Dim UpdCmdART As New MySqlCommand
            Try
                Using MyConn3 As New MySqlConnection(My.Settings.DBConnStr)
                MyConn3.Open()
                With UpdCmdART
                    .CommandText = UpdStateART
                    .Connection = MyConn3
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(Cmimi_pa_DDV, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(CmimiShitesDDV, 4))
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                End Using
            Catch myerror As Exception
                MsgBox(myerror.ToString)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Writes both the net and the gross supplier price. The net value is derived the same way as
    ''' for sale prices: a gross price of 120 with tatimi 20 gives 100.
    ''' </summary>
    Public Sub ART_NdoCmimin_Furnizues(ByVal CmimiFurnizuesDDV As Double, ByVal SHIFRA As String, ByVal tatimi As Double)

        Dim Cmimi_pa_DDV As Double = CmimiFurnizuesDDV / ((tatimi / 100) + 1)

        ' The two statements differ only in how the row is matched: a five-character art_ID prefix
        ' in BUTIK mode, the exact Art_NrIntern otherwise.
        If My.Settings.Prg_llojProgrami = "BUTIK" Then
            Dim UpdStateART As String = " " &
                "UPDATE ART SET Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV WHERE SUBSTR(art_ID FROM 1 FOR 5)=@Art_NrIntern; "

            Dim UpdCmdART As New MySqlCommand
            Try
                Using MyConn3 As New MySqlConnection(My.Settings.DBConnStr)
                MyConn3.Open()
                With UpdCmdART
                    .CommandText = UpdStateART
                    .Connection = MyConn3
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(Cmimi_pa_DDV, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(CmimiFurnizuesDDV, 4))
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                End Using
            Catch myerror As Exception
                MsgBox(myerror.ToString)
            End Try

        Else
            Dim UpdStateART As String = " " &
                "UPDATE ART SET Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV WHERE Art_NrIntern=@Art_NrIntern; "

            Dim UpdCmdART As New MySqlCommand
            Try
                Using MyConn3 As New MySqlConnection(My.Settings.DBConnStr)
                MyConn3.Open()
                With UpdCmdART
                    .CommandText = UpdStateART
                    .Connection = MyConn3
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(Cmimi_pa_DDV, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(CmimiFurnizuesDDV, 4))
                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                End Using
            Catch myerror As Exception
                MsgBox(myerror.ToString)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Prg_Cena_Org_ED chooses the destination. A value of 0 writes into ART itself. Any other
    ''' value stores the gross price per account through the MultiOE routines, and tatimi is not
    ''' used there.
    ''' </summary>
    Public Sub ART_NdoCmimin_Shites(ByVal CmimiShitesDDV As Double, ByVal SHIFRA As String, ByVal tatimi As Double)

        If My.Settings.Prg_Cena_Org_ED = 0 Then

            Dim Cmimi_pa_DDV As Double = CmimiShitesDDV / ((tatimi / 100) + 1)
            ' When Prg_Odluka_Zadolzenie is 2, the Shumic columns receive the same net and gross
            ' values as the Pakic columns. Otherwise only the Pakic pair is written.
            If My.Settings.Prg_Odluka_Zadolzenie = 2 Then

                Dim UpdStateART As String
                If My.Settings.Prg_llojProgrami = "BUTIK" Then


                    UpdStateART = " " &
                        "UPDATE ART SET Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV, Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV WHERE SUBSTR(art_ID FROM 1 FOR 5)=@Art_NrIntern; "

                Else

                    UpdStateART = " " &
                        "UPDATE ART SET Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV, Art_Cmimi_Shumic=@Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

                End If

                Dim UpdCmdART As New MySqlCommand
                Try
                    Using MyConn3 As New MySqlConnection(My.Settings.DBConnStr)
                    MyConn3.Open()
                    With UpdCmdART
                        .CommandText = UpdStateART
                        .Connection = MyConn3
                        .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(Cmimi_pa_DDV, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(CmimiShitesDDV, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(Cmimi_pa_DDV, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(CmimiShitesDDV, 4))
                        .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                        .ExecuteNonQuery()
                    End With
                    End Using
                Catch myerror As Exception
                    MsgBox(myerror.ToString)
                End Try
            Else

                Dim UpdStateART As String

                If My.Settings.Prg_llojProgrami = "BUTIK" Then
                    UpdStateART = " " &
                        "UPDATE ART SET Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV WHERE SUBSTR(art_ID FROM 1 FOR 5)=@Art_NrIntern; "

                Else

                    UpdStateART = " " &
                        "UPDATE ART SET Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

                End If


                Dim UpdCmdART As New MySqlCommand
                Try
                    Using MyConn3 As New MySqlConnection(My.Settings.DBConnStr)
                    MyConn3.Open()
                    With UpdCmdART
                        .CommandText = UpdStateART
                        .Connection = MyConn3
                        .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(Cmimi_pa_DDV, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(CmimiShitesDDV, 4))
                        .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                        .ExecuteNonQuery()
                    End With
                    End Using
                Catch myerror As Exception
                    MsgBox(myerror.ToString)
                End Try
            End If
        Else

            ' The full account text is the second key alongside SHIFRA. If the check finds an
            ' existing entry for the pair, its price is updated; if not, a new entry is inserted
            ' with the gross price.
            If Kontrollo_a_egziston_Art_MultiOE(SHIFRA, txt_PR1_konto.Text) = True Then

                MultiOE_Art_update_CENA_ByOeShifra(txt_PR1_konto.Text, SHIFRA, CmimiShitesDDV)

            Else
                'INSERT
                MultiOE_Art_Insert(txt_PR1_konto.Text, SHIFRA, CmimiShitesDDV)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Validates the form, then calls Incizo_BTN_F9_Prenos_Online before anything is printed. If
    ''' validation fails, nothing is saved and nothing is printed.
    ''' </summary>
    Public Sub Print_Online()
        If Kontrollo() = False Then
            MsgBox("Проверетеги податоците / Kontrollonı të dhënat / Bilgileri kontrol edin .. ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!! KUJDES  !!! Dikkat !!!")
            Exit Sub
        End If
        Incizo_BTN_F9_Prenos_Online()

        ' With no rows the method ends after the save and shows no print form.
        If DG.Rows.Count > 0 Then
            Dim frm As New MatEX_Prodazba_Print
            ' The print form is keyed by NewFID, so NewFID must already hold the document id when
            ' this runs. The other parameters set the print kind, the document type, the unit and
            ' the supplier account.
            frm.Par_llojPrint = "OnlinePrenosMeCmime"
            frm.Par_OE = Par_Pr1
            frm.par_Konto = Par_dobavuvac
            frm.Par_LlojDokumenti = "PRENOS"
            frm.Par_FID = NewFID
            ' ShowDialog blocks until the print form is closed. Only after that does this form
            ' close itself, and print_Stavki runs after the Close call.
            frm.ShowDialog()
            Me.Close()
            print_Stavki()
        End If
    End Sub

End Class
