' Builds and stores a financial document record for this form and totals grid columns for it.
' incizo_Fin_Dok_ writes one row to the mat_findok table, filling it from its arguments, from the
' Usluga and Kamata properties, from the form's controls and from Par_ members, so all of these
' must be set before it is called. Kolona_Shuma_Kolona and Kolona_Shuma total columns of the grid
' DG. krijo_Dita_Fund gives the last day of a month. Option Compare Text makes string comparisons
' in this file ignore case.
Option Compare Text
Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read only when incizo_Fin_Dok_ runs, where it is stored in Mat_FinDok_Kamata_Konto, so it
    ''' must be assigned before that call.
    ''' </summary>
    Public Property Usluga As String
    ''' <summary>
    ''' Stored in Mat_FinDok_Kamata_Suma by incizo_Fin_Dok_.
    ''' </summary>
    Public Property Kamata As Double

    ''' <summary>
    ''' Inserts one mat_findok row. Any exception is shown in a message box and is not rethrown, so
    ''' the caller carries on whether or not the row was written. The pro3 argument is not used in
    ''' the statement.
    ''' </summary>
    Public Sub incizo_Fin_Dok_(ByVal pro3 As String, ByVal NrDok As Integer, ByVal VlezIzlez As String, ByVal FIDB As String, ByVal Stavkii As Integer, ByVal dobddvmk As Integer)
        ' Declared before the Try so that the Finally block can still dispose the connection when
        ' the constructor or Open throws.
        Dim Baza1 As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try
            Baza1 = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim comboCmd As New MySql.Data.MySqlClient.MySqlCommand
            ' Parameters are bound by name, so every column in this list needs a matching @ name
            ' in VALUES and a matching AddWithValue call below. A name with no value makes the
            ' command fail.
            Dim strsql As String = "INSERT INTO mat_findok ( Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Stavki, " & _
                " Mat_FinDok_KontoPr2, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, " & _
                " Mat_FinDok_Dena, " & _
                " Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos18DDV, " & _
                " Mat_FinDok_IznosBezDDV, " & _
                "  Mat_FinDok_FID, Mat_FinDok_VlezIzlez, Mat_FinDok_Kamata_Konto, Mat_FinDok_Kamata_Suma, " & _
                " Mat_FinDok_DevTransFra, Mat_FinDok_DevTransKonto, Mat_FinDok_DevTransIznos," & _
                " Mat_FinDok_DevOsigFra, Mat_FinDok_DevOsigKonto, Mat_FinDok_DevOsigIznos, " & _
                " Mat_FinDok_DevDrugoFra, Mat_FinDok_DevDrugoKonto, Mat_FinDok_DevDrugoIznos, " & _
                " Mat_FinDok_Trans_DDV5, Mat_FinDok_Trans_DDV18, Mat_FinDok_Orig_DDV5, Mat_FinDok_Orig_DDV18, Mat_FinDok_Drugo_DDV5, Mat_FinDok_Drugo_DDV18, " & _
                " Mat_FinDok_Osn5, Mat_FinDok_Osn18, Mat_FinDok_DobDDVMK , Mat_FinDok_Analitika, Mat_FinDok_PlatenoKesh, Mat_FinDok_Iznos10DDV, Mat_FinDok_Osn0, Mat_FinDok_Osn10 " & _
                " )  VALUES ( " & _
                " @Mat_FinDok_TipDok, @Mat_FinDok_BrDok, @Mat_FinDok_DataDok, @Mat_FinDok_Stavki, " & _
                " @Mat_FinDok_KontoPr2, @Mat_FinDok_Dobavuvac, @Mat_FinDok_BrFakturaVlez, " & _
                " @Mat_FinDok_Dena, " & _
                " @Mat_FinDok_IznosSoDDV, @Mat_FinDok_Iznos5DDV, @Mat_FinDok_Iznos18DDV, " & _
                " @Mat_FinDok_IznosBezDDV,   " & _
                " @Mat_FinDok_FID, @Mat_FinDok_VlezIzlez, @Mat_FinDok_Kamata_Konto, @Mat_FinDok_Kamata_Suma, " & _
                " @Mat_FinDok_DevTransFra, @Mat_FinDok_DevTransKonto, @Mat_FinDok_DevTransIznos," & _
                " @Mat_FinDok_DevOsigFra, @Mat_FinDok_DevOsigKonto, @Mat_FinDok_DevOsigIznos, " & _
                " @Mat_FinDok_DevDrugoFra, @Mat_FinDok_DevDrugoKonto, @Mat_FinDok_DevDrugoIznos, " & _
                " @Mat_FinDok_Trans_DDV5, @Mat_FinDok_Trans_DDV18, @Mat_FinDok_Orig_DDV5, @Mat_FinDok_Orig_DDV18, @Mat_FinDok_Drugo_DDV5, @Mat_FinDok_Drugo_DDV18, " & _
                " @Mat_FinDok_Osn5, @Mat_FinDok_Osn18, @Mat_FinDok_DobDDVMK, @Mat_FinDok_Analitika, @Mat_FinDok_PlatenoKesh, @Mat_FinDok_Iznos10DDV, @Mat_FinDok_Osn0, @Mat_FinDok_Osn10  " & _
                " ) "


            Baza1.Open()

            With comboCmd
                .CommandText = strsql
                .Connection = Baza1


                ' Every row this method writes gets this fixed document type.
                .Parameters.AddWithValue("@Mat_FinDok_TipDok", "000005")
                .Parameters.AddWithValue("@Mat_FinDok_BrDok", NrDok)
                ' Only the date part of the picker's value is sent, as year-month-day text, so any
                ' time of day is lost.
                .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(cmb_Data.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_FinDok_Stavki", Stavkii)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2", txt_PR1_konto.Text)

                .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", txt_Dob_Konto.Text)
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", txt_Faktura_BR.Text)
                ' This value and the other Par_ members are read from the class's state as it is
                ' at this moment.
                .Parameters.AddWithValue("@Mat_FinDok_Dena", Par_Rok)
                ' These amounts come straight from the form's numeric controls. Nothing here
                ' checks that the base and tax fields add up to the total.
                .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", txt_Iznos_Faktura_SoDDB.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", txt_Vlezen_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", txt_Vlezen_18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", txt_Iznos_faktura_Bez_DDV.Value)
                .Parameters.AddWithValue("@Mat_FinDok_FID", FIDB)
                .Parameters.AddWithValue("@Mat_FinDok_VlezIzlez", VlezIzlez)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Konto", Usluga)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Suma", Kamata)
                .Parameters.AddWithValue("@Mat_FinDok_Osn5", txt_Osnovica5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn18", txt_Osnovica18.Value)

                .Parameters.AddWithValue("@Mat_FinDok_DevTransFra", Par_TransportBrdok)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransKonto", Par_TransportKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransIznos", Par_TransportIznos)

                .Parameters.AddWithValue("@Mat_FinDok_DevOsigFra", Par_OsigBrdok)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigKonto", Par_OsigKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigIznos", Par_OsigIznos)

                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoFra", Par_DrugoBrDok)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoKonto", Par_DrugoKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoIznos", Par_DrugoIznos)

                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV5", Par_TransportIznos_DDV5)
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV18", Par_TransportIznos_DDV18)

                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV5", Par_OsigIznos_DDV5)
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV18", Par_OsigIznos_DDV18)

                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV5", Par_DrugoIznos_DDV5)
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV18", Par_DrugoIznos_DDV18)

                ' Comes straight from the caller's dobddvmk argument.
                .Parameters.AddWithValue("@Mat_FinDok_DobDDVMK", dobddvmk)
                .Parameters.AddWithValue("@Mat_FinDok_Analitika", Par_Analitika)
                .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", Par_PlatenoKesh)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos10DDV", V_Vkup_DDV10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn0", Vkup_osn_0.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn10", Vkup_Osn10.Value)

                ' The count of affected rows is ignored.
                .ExecuteNonQuery()
            End With

            Baza1.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If Baza1 IsNot Nothing Then Baza1.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Adds the cell in column kolona across every row of DG, converting each one with CDbl, and
    ''' then passes the total to rumb. For example, cells 2.5 and 3 give 5.5 before rumb. An empty
    ''' grid returns rumb(0). A cell that CDbl cannot convert throws out of this function.
    ''' </summary>
    Function Kolona_Shuma_Kolona(ByVal kolona As Byte) As Double
        Dim iznos As Double = 0
        If DG.Rows.Count > 0 Then
            For i = 0 To DG.Rows.Count - 1
                iznos += CDbl(DG.Item(kolona, i).Value)
            Next
        End If
        Return rumb(iznos)
    End Function

    ''' <summary>
    ''' Uses DaysInMonth to build the last day of MyDate's month, so leap years are handled. For
    ''' example, any day in a 29-day February returns the 29th. The result is at midnight, so the
    ''' input's time of day is dropped.
    ''' </summary>
    Function krijo_Dita_Fund(ByVal MyDate As DateTime) As Date
        Dim y As Integer = DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim d As New DateTime(MyDate.Year, MyDate.Month, y)
        Return d
    End Function
    ''' <summary>
    ''' Adds column kolona times column 4 only for rows whose column 14 equals tatimi, then passes
    ''' the total to rumb. For example, with tatimi 18, a row with column 14 = 18, kolona = 10 and
    ''' column 4 = 3 adds 30, and a row with column 14 = 5 adds nothing.
    ''' </summary>
    Function Kolona_Shuma(ByVal kolona As Byte, ByVal tatimi As Double) As Double
        Dim iznos As Double = 0
        If DG.Rows.Count > 0 Then
            For i = 0 To DG.Rows.Count - 1
                ' The cell is an Object, so this is a late-bound comparison against a Double. A
                ' value in the cell that cannot be converted to a number throws.
                If DG.Item(14, i).Value = tatimi Then
                    iznos += CDbl(DG.Item(kolona, i).Value) * CDbl(DG.Item(4, i).Value)
                End If

            Next
        End If
        Return rumb(iznos)
    End Function

End Class
