' This partial form class writes and removes rows of two MySQL tables, mat_findok and Fin_Stav,
' for a return document. Two delete routines remove rows by a text match, one on Fin_Stav's
' description column and one on mat_findok's FID. Two insert routines each write one mat_findok
' row from their arguments plus values read straight off the form's controls and from
' Kolona_Shuma: one fills the 5 and 18 columns, the other puts everything in the 0 columns. Every
' routine opens its own connection, runs one statement without a transaction, and reports any
' exception in a message box instead of rethrowing, so callers cannot tell success from failure.
Imports MySql.Data.MySqlClient
Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes every Fin_Stav row whose Fin_Stav_pershkrim equals FistavFID, so all rows sharing
    ''' that text go at once, not just one.
    ''' </summary>
    Public Sub Delete_Nagol_Fin_Old(ByVal FistavFID As String)

        Dim SQL As String = " DELETE FROM Fin_Stav " & _
                                " WHERE Fin_Stav_pershkrim=@Fin_Stav_pershkrim"
        Dim SqlCMD As New MySqlCommand
        Try
            ' The Using block disposes the connection even when ExecuteNonQuery throws, in which
            ' case the explicit Close below is never reached.
            Using OBJConnection = New MySqlConnection(My.Settings.DBConnStr)
            OBJConnection.Open()
            With SqlCMD
                .CommandText = SQL
                .Connection = OBJConnection
                ' The key is bound as a parameter rather than joined into the SQL text, so quotes
                ' in the value do not change the statement.
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", FistavFID)
                .ExecuteNonQuery()
            End With
            OBJConnection.Close()
            End Using
        Catch ex As Exception
            ' The full exception text, stack trace included, is shown to the user and then
            ' swallowed; the caller carries on as if the delete had run.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Removes all mat_findok rows whose Mat_FinDok_FID matches, the same column both insert
    ''' routines fill from their FIDB argument.
    ''' </summary>
    Public Sub Delete_MatFinDok_Fin_Old(ByVal matFinDokOldFID As String)

        Dim SQL As String = " DELETE FROM mat_findok " & _
                                " WHERE Mat_FinDok_FID=@Mat_FinDok_FID"

        Dim SqlCMD As New MySqlCommand
        Try
            Using OBJConnection = New MySqlConnection(My.Settings.DBConnStr)
            OBJConnection.Open()
            With SqlCMD
                .CommandText = SQL
                .Connection = OBJConnection
                .Parameters.AddWithValue("@Mat_FinDok_FID", matFinDokOldFID)
                .ExecuteNonQuery()
            End With
            OBJConnection.Close()
            End Using
        Catch ex As Exception
            ' As in the other delete, failures only reach the user through this message box and
            ' are not passed back.
            MsgBox(ex.ToString)
        End Try
    End Sub

#Region "incizo"

    ''' <summary>
    ''' Inserts one mat_findok row for the 5 and 18 breakdown. Pro1, pro2 and pro3 go to KontoPr1,
    ''' KontoPr2 and KontoPr3, NrDok to BrDok, Stavkii to Stavki, FIDB to FID and VlezIzlez to its
    ''' column; the date, supplier account, invoice number and all amounts come from the form's
    ''' controls at the moment of the call.
    ''' </summary>
    Public Sub incizo_Fin_Dok_DDVMK(Pro1 As String, pro2 As String, pro3 As String, NrDok As Integer, VlezIzlez As String, FIDB As String, Stavkii As Integer)
        Dim SqlCnn As MySqlConnection
        Dim SQL As String
        Dim SqlCMD As MySqlCommand
        Try
            ' If the constructor throws, SqlCnn stays Nothing and the Finally check skips Dispose.
            SqlCnn = New MySqlConnection(My.Settings.DBConnStr)
            SqlCMD = New MySqlCommand
            ' The column list and the VALUES list must keep the same count and order; a column
            ' added to one but not the other makes the insert fail and the row is not written.
            SQL = "INSERT INTO mat_findok ( " & _
                " Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Stavki, " & _
                " Mat_FinDok_KontoPr1, Mat_FinDok_KontoPr2, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, " & _
                " Mat_FinDok_BrFakturaIzlez, Mat_FinDok_Dena, " & _
                " Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos18DDV, " & _
                " Mat_FinDok_IznosBezDDV, Mat_FinDok_Opis, Mat_FinDok_Plateno, Mat_FinDok_Marza, Mat_FinDok_Osn5, " & _
                " Mat_FinDok_Osn18, Mat_FinDok_Osn0, Mat_FinDok_Osn25, " & _
                " Mat_FinDok_Osn218, Mat_FinDok_OsnVkupno, " & _
                " Mat_FinDok_5_Marza, Mat_FinDok_5_ProdVred, Mat_FinDok_5_DDV, Mat_FinDok_5_Vkupno, Mat_FinDok_18_Marza, " & _
                " Mat_FinDok_18_ProdVred, Mat_FinDok_18_DDV, " & _
                " Mat_FinDok_18_Vkupno, Mat_FinDok_0_Marza, Mat_FinDok_0_ProdVred, " & _
                " Mat_FinDok_0_DDV, Mat_FinDok_0_Vkupno, Mat_FinDok_KontoPr2_5, Mat_FinDok_KontoPr2_18, Mat_FinDok_KontoPr2_0," & _
                " Mat_FinDok_660, Mat_FinDok_663, Mat_FinDok_669, Mat_FinDok_664005, Mat_FinDok_664018, Mat_FinDok_KontoPr2Vkupno, " & _
                " Mat_FinDok_KontoPr3, " & _
                " Mat_FinDok_KontoPr3Vkupno, Mat_FinDok_KontoPr3_5, " & _
                " Mat_FinDok_KontoPr3_18, Mat_FinDok_KontoPr3_0, " & _
                " Mat_FinDok_FID, Mat_FinDok_VlezIzlez " & _
                " ) " & _
                " VALUES ( " & _
                " @Mat_FinDok_TipDok, @Mat_FinDok_BrDok, @Mat_FinDok_DataDok, @Mat_FinDok_Stavki, " & _
                    " @Mat_FinDok_KontoPr1, @Mat_FinDok_KontoPr2, @Mat_FinDok_Dobavuvac, @Mat_FinDok_BrFakturaVlez, " & _
                    " @Mat_FinDok_BrFakturaIzlez, @Mat_FinDok_Dena, " & _
                " @Mat_FinDok_IznosSoDDV, @Mat_FinDok_Iznos5DDV, @Mat_FinDok_Iznos18DDV, " & _
                " @Mat_FinDok_IznosBezDDV, @Mat_FinDok_Opis, @Mat_FinDok_Plateno, @Mat_FinDok_Marza, @Mat_FinDok_Osn5, " & _
                " @Mat_FinDok_Osn18, @Mat_FinDok_Osn0, @Mat_FinDok_Osn25, " & _
                    " @Mat_FinDok_Osn218, @Mat_FinDok_OsnVkupno, " & _
                    " @Mat_FinDok_5_Marza, @Mat_FinDok_5_ProdVred, @Mat_FinDok_5_DDV, @Mat_FinDok_5_Vkupno, @Mat_FinDok_18_Marza, " & _
                    " @Mat_FinDok_18_ProdVred, @Mat_FinDok_18_DDV, " & _
                    " @Mat_FinDok_18_Vkupno, @Mat_FinDok_0_Marza, @Mat_FinDok_0_ProdVred, " & _
                    " @Mat_FinDok_0_DDV, @Mat_FinDok_0_Vkupno, @Mat_FinDok_KontoPr2_5, @Mat_FinDok_KontoPr2_18, @Mat_FinDok_KontoPr2_0," & _
                " @Mat_FinDok_660, @Mat_FinDok_663, @Mat_FinDok_669, @Mat_FinDok_664005, @Mat_FinDok_664018, @Mat_FinDok_KontoPr2Vkupno, " & _
                " @Mat_FinDok_KontoPr3, " & _
                " @Mat_FinDok_KontoPr3Vkupno, @Mat_FinDok_KontoPr3_5, " & _
                    " @Mat_FinDok_KontoPr3_18, @Mat_FinDok_KontoPr3_0, " & _
                " @Mat_FinDok_FID, @Mat_FinDok_VlezIzlez " & _
                " ) "

            With SqlCnn
                .Open()
                With SqlCMD

                    .CommandText = SQL
                    .Connection = SqlCnn
                    ' The document type is a fixed literal, identical in both insert routines;
                    ' only the arguments and form values vary.
                    .Parameters.AddWithValue("@Mat_FinDok_TipDok", "663201")
                    .Parameters.AddWithValue("@Mat_FinDok_BrDok", NrDok)
                    ' The picker's value is sent as yyyy-MM-dd text rather than as a date
                    ' parameter.
                    .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(Me.cmb_Data.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr1", Pro1)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2", pro2)
                    .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", Me.txt_Dob_Konto.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", Me.txt_Faktura_BR.Text)
                    ' Outgoing invoice number, days, paid flag and margin are always zero or empty
                    ' for this row.
                    .Parameters.AddWithValue("@Mat_FinDok_BrFakturaIzlez", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Dena", 0)

                    ' Every amount is stored negated; an invoice total of 1180 on the form is
                    ' written as -1180.
                    .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", Me.txt_Iznos_Faktura_SoDDB.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", Me.txt_Vlezen_5.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", Me.txt_Vlezen_18.Value * (-1))

                    .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", Me.txt_Iznos_faktura_Bez_DDV.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Opis", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Marza", 0)

                    .Parameters.AddWithValue("@Mat_FinDok_Osn5", Me.txt_Osnovica5.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Osn18", Me.txt_Osnovica18.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Osn0", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Osn25", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Osn218", 0)
                    ' The total base is the negated sum of the two bases, since Osn0, Osn25 and
                    ' Osn218 are zero here; bases of 100 and 1000 give -1100.
                    .Parameters.AddWithValue("@Mat_FinDok_OsnVkupno", (Me.txt_Osnovica5.Value + Me.txt_Osnovica18.Value) * (-1))

                    ' Kolona_Shuma is evaluated anew in each expression, three times per rate.
                    ' ProdVred adds the base to that sum and Vkupno adds the V_Vkalk value as
                    ' well; a sum of 20, a base of 100 and V_Vkalk5 of 6 give 5_ProdVred -120 and
                    ' 5_Vkupno -126.
                    .Parameters.AddWithValue("@Mat_FinDok_5_Marza", Kolona_Shuma(17, 5) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_5_ProdVred", (Kolona_Shuma(17, 5) + Me.txt_Osnovica5.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_5_DDV", Me.V_Vkalk5.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_5_Vkupno", (Kolona_Shuma(17, 5) + Me.txt_Osnovica5.Value + Me.V_Vkalk5.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_18_Marza", Kolona_Shuma(17, 18) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_18_ProdVred", (Kolona_Shuma(17, 18) + Me.txt_Osnovica18.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_18_DDV", Me.V_Vkalk18.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_18_Vkupno", (Kolona_Shuma(17, 18) + Me.txt_Osnovica18.Value + Me.V_Vkalk18.Value) * (-1))
                    ' Everything is carried by the 5 and 18 columns, so the 0 columns and the
                    ' KontoPr2 splits are written as zero.
                    .Parameters.AddWithValue("@Mat_FinDok_0_Marza", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_0_ProdVred", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_0_DDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_0_Vkupno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2_5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2_18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2_0", 0)


                    ' Columns 660 and 663 receive the same value, the negated V_Vkupno.
                    .Parameters.AddWithValue("@Mat_FinDok_660", (Me.V_Vkupno.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_663", (Me.V_Vkupno.Value) * (-1))
                    ' 669 is V_Vkupno plus both Vlezen values, minus the invoice total after
                    ' removing both V_Vkalk values, then negated. With V_Vkupno 1300, Vlezen sum
                    ' 185, invoice total 1185 and V_Vkalk sum 234: 1185 - 234 = 951, 1300 + 185 -
                    ' 951 = 534, stored as -534.
                    .Parameters.AddWithValue("@Mat_FinDok_669", (Me.V_Vkupno.Value + (Me.txt_Vlezen_5.Value + Me.txt_Vlezen_18.Value) - (Me.txt_Iznos_Faktura_SoDDB.Value - (Me.V_Vkalk5.Value + Me.V_Vkalk18.Value))) * (-1))
                    ' 664005 and 664018 take the negated V_Vkalk5 and V_Vkalk18, the same values
                    ' written to 5_DDV and 18_DDV above.
                    .Parameters.AddWithValue("@Mat_FinDok_664005", (Me.V_Vkalk5.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_664018", (Me.V_Vkalk18.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2Vkupno", 0)

                    ' This FID is what Delete_MatFinDok_Fin_Old matches on.
                    .Parameters.AddWithValue("@Mat_FinDok_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_VlezIzlez", VlezIzlez)

                    ' MySqlCommand binds parameters by name, so KontoPr3 can be added after FID
                    ' even though it comes earlier in the column list.
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3", pro3)

                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3Vkupno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_0", 0)

                    ' Exactly one row is inserted; nothing checks whether a row with the same FID
                    ' already exists.
                    .ExecuteNonQuery()
                End With
                ' Close runs only on success; on an error the Finally block below still disposes
                ' the connection.
                .Close()
            End With
        Catch ex As Exception
            ' The exception is shown and swallowed, so the caller cannot detect that no row was
            ' written.
            MsgBox(ex.ToString)
        Finally
            If SqlCnn IsNot Nothing Then SqlCnn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the same mat_findok row shape with the same argument mapping as incizo_Fin_Dok_DDVMK,
    ''' but with the 5 and 18 amount, base, margin and VAT columns zeroed and the amounts placed in
    ''' the 0 columns instead.
    ''' </summary>
    Public Sub incizo_Fin_Dok_NO_DDVMK(Pro1 As String, pro2 As String, pro3 As String, NrDok As Integer, VlezIzlez As String, FIDB As String, Stavkii As Integer)
        Dim SqlCnn As MySqlConnection
        Dim SQL As String
        Dim SqlCMD As MySqlCommand
        Try
            SqlCnn = New MySqlConnection(My.Settings.DBConnStr)
            SqlCMD = New MySqlCommand
            SQL = "INSERT INTO mat_findok ( " & _
                " Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Stavki, " & _
                " Mat_FinDok_KontoPr1, Mat_FinDok_KontoPr2, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, " & _
                " Mat_FinDok_BrFakturaIzlez, Mat_FinDok_Dena, " & _
                " Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos18DDV, " & _
                " Mat_FinDok_IznosBezDDV, Mat_FinDok_Opis, Mat_FinDok_Plateno, Mat_FinDok_Marza, Mat_FinDok_Osn5, " & _
                " Mat_FinDok_Osn18, Mat_FinDok_Osn0, Mat_FinDok_Osn25, " & _
                " Mat_FinDok_Osn218, Mat_FinDok_OsnVkupno, " & _
                " Mat_FinDok_5_Marza, Mat_FinDok_5_ProdVred, Mat_FinDok_5_DDV, Mat_FinDok_5_Vkupno, Mat_FinDok_18_Marza, " & _
                " Mat_FinDok_18_ProdVred, Mat_FinDok_18_DDV, " & _
                " Mat_FinDok_18_Vkupno, Mat_FinDok_0_Marza, Mat_FinDok_0_ProdVred, " & _
                " Mat_FinDok_0_DDV, Mat_FinDok_0_Vkupno, Mat_FinDok_KontoPr2_5, Mat_FinDok_KontoPr2_18, Mat_FinDok_KontoPr2_0," & _
                " Mat_FinDok_660, Mat_FinDok_663, Mat_FinDok_669, Mat_FinDok_664005, Mat_FinDok_664018, Mat_FinDok_KontoPr2Vkupno, " & _
                " Mat_FinDok_KontoPr3, " & _
                " Mat_FinDok_KontoPr3Vkupno, Mat_FinDok_KontoPr3_5, " & _
                    " Mat_FinDok_KontoPr3_18, Mat_FinDok_KontoPr3_0, " & _
                    " Mat_FinDok_FID, Mat_FinDok_VlezIzlez " & _
                    " ) " & _
                    " VALUES ( " & _
                    " @Mat_FinDok_TipDok, @Mat_FinDok_BrDok, @Mat_FinDok_DataDok, @Mat_FinDok_Stavki, " & _
                    " @Mat_FinDok_KontoPr1, @Mat_FinDok_KontoPr2, @Mat_FinDok_Dobavuvac, @Mat_FinDok_BrFakturaVlez, " & _
                    " @Mat_FinDok_BrFakturaIzlez, @Mat_FinDok_Dena, " & _
                    " @Mat_FinDok_IznosSoDDV, @Mat_FinDok_Iznos5DDV, @Mat_FinDok_Iznos18DDV, " & _
                    " @Mat_FinDok_IznosBezDDV, @Mat_FinDok_Opis, @Mat_FinDok_Plateno, @Mat_FinDok_Marza, @Mat_FinDok_Osn5, " & _
                    " @Mat_FinDok_Osn18, @Mat_FinDok_Osn0, @Mat_FinDok_Osn25, " & _
                    " @Mat_FinDok_Osn218, @Mat_FinDok_OsnVkupno, " & _
                    " @Mat_FinDok_5_Marza, @Mat_FinDok_5_ProdVred, @Mat_FinDok_5_DDV, @Mat_FinDok_5_Vkupno, @Mat_FinDok_18_Marza, " & _
                    " @Mat_FinDok_18_ProdVred, @Mat_FinDok_18_DDV, " & _
                    " @Mat_FinDok_18_Vkupno, @Mat_FinDok_0_Marza, @Mat_FinDok_0_ProdVred, " & _
                    " @Mat_FinDok_0_DDV, @Mat_FinDok_0_Vkupno, @Mat_FinDok_KontoPr2_5, @Mat_FinDok_KontoPr2_18, @Mat_FinDok_KontoPr2_0," & _
                    " @Mat_FinDok_660, @Mat_FinDok_663, @Mat_FinDok_669, @Mat_FinDok_664005, @Mat_FinDok_664018, @Mat_FinDok_KontoPr2Vkupno, " & _
                    " @Mat_FinDok_KontoPr3, " & _
                    " @Mat_FinDok_KontoPr3Vkupno, @Mat_FinDok_KontoPr3_5, " & _
                    " @Mat_FinDok_KontoPr3_18, @Mat_FinDok_KontoPr3_0, " & _
                    " @Mat_FinDok_FID, @Mat_FinDok_VlezIzlez " & _
                    " ) "

            With SqlCnn
                .Open()
                With SqlCMD

                    .CommandText = SQL
                    .Connection = SqlCnn

                    .Parameters.AddWithValue("@Mat_FinDok_TipDok", "663201")
                    .Parameters.AddWithValue("@Mat_FinDok_BrDok", NrDok)
                    .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(Me.cmb_Data.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr1", Pro1)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2", pro2)
                    .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", Me.txt_Dob_Konto.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", Me.txt_Faktura_BR.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_BrFakturaIzlez", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Dena", 0)

                    .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", Me.txt_Iznos_Faktura_SoDDB.Value * (-1))
                    ' The 5 and 18 VAT amounts are written as zero here regardless of what the
                    ' Vlezen controls hold.
                    .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", 0)


                    .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", Me.txt_Iznos_faktura_Bez_DDV.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Opis", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Marza", 0)


                    .Parameters.AddWithValue("@Mat_FinDok_Osn5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Osn18", 0)
                    ' The no-VAT base is taken from the amount without VAT, and so is OsnVkupno
                    ' below, the sum of the bases.
                    .Parameters.AddWithValue("@Mat_FinDok_Osn0", Me.txt_Iznos_faktura_Bez_DDV.Value * (-1))
                    ' Osn25 and Osn218 stay zero, so OsnVkupno matches Osn0 exactly.
                    .Parameters.AddWithValue("@Mat_FinDok_Osn25", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Osn218", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_OsnVkupno", Me.txt_Iznos_faktura_Bez_DDV.Value * (-1))

                    .Parameters.AddWithValue("@Mat_FinDok_5_Marza", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_5_ProdVred", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_5_DDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_5_Vkupno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_18_Marza", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_18_ProdVred", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_18_DDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_18_Vkupno", 0)

                    ' The 0 margin comes from V_Marza, unlike the other routine, which uses
                    ' Kolona_Shuma. ProdVred and Vkupno are both -V_Vkupno because 0_DDV is zero;
                    ' V_Vkupno of 500 writes -500 to each.
                    .Parameters.AddWithValue("@Mat_FinDok_0_Marza", (Me.V_Marza.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_0_ProdVred", (Me.V_Vkupno.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_0_DDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_0_Vkupno", (Me.V_Vkupno.Value) * (-1))

                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2_5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2_18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2_0", 0)

                    ' 660, 663 and 669 all take -V_Vkupno; here 669 has no VAT terms, unlike in
                    ' incizo_Fin_Dok_DDVMK.
                    .Parameters.AddWithValue("@Mat_FinDok_660", (Me.V_Vkupno.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_663", (Me.V_Vkupno.Value) * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_669", (Me.V_Vkupno.Value) * (-1))
                    ' With no 5 or 18 amounts in this row, the 664005 and 664018 columns are zero.
                    .Parameters.AddWithValue("@Mat_FinDok_664005", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_664018", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr2Vkupno", 0)

                    .Parameters.AddWithValue("@Mat_FinDok_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_VlezIzlez", VlezIzlez)

                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3", pro3)

                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3Vkupno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_0", 0)


                    ' One insert and no transaction, as in the other routine.
                    .ExecuteNonQuery()
                End With
                .Close()
            End With
        Catch ex As Exception
            ' Errors are reported to the user and swallowed, not returned to the caller.
            MsgBox(ex.ToString)
        Finally
            ' Disposal happens here on both the success and failure paths.
            If SqlCnn IsNot Nothing Then SqlCnn.Dispose()
        End Try
    End Sub

#End Region

End Class
