' Looks up one article by its internal number, writes its data into the current row of the DG
' grid, and shows a grid row's figures in the summary controls. ArtID_Kerko reads the article
' joined to its tax type. It then picks which fields go into which cells from two inputs: the
' DDVMK flag and the first three characters of txt_PR1_konto ("663", "660" or anything else). Each
' branch ends by computing a percentage margin into column 16. Grup_Art_Change reads back columns
' that the lookup writes (3, 4, 5, 8, 9, 13, 16, 18, 19, 21, 27), so calling it for the same row
' afterwards shows the new values. Under Option Compare Text, the string equality tests here
' compare as text, not binary.
Option Compare Text

Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Enumerations
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient


Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs one query and fills the grid's current row only when at least one article matches; with
    ''' no match the grid is left as it was. If several articles share the internal number, only the
    ''' first returned row is used. Result indexes are 0 Art_ID, 1 Art_NrIntern, 2 Art_Emri, 4
    ''' Art_Njesia, 5 and 6 Art_Cmimi_Pakic and its _DDV field, 7 and 8 Art_Cmimi_Furnizues and its
    ''' _DDV field, 11 Tatim_Perqin, and 12 and 13 Art_Cmimi_Shumic and its _DDV field.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)

        Dim Cnn As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable
        ' Each call builds its own connection from My.Settings.DBConnStr and closes it before any
        ' grid cell is written.
        Cnn.ConnectionString = My.Settings.DBConnStr

        Dim stConnStr As String

        ' The comma join with the Tatim_ID condition drops any article whose Art_Tatim_ID has no
        ' row in llojtatimesh, so such an article is treated like no match. The field order fixes
        ' every dt.Rows(0).Item(n) index below, so adding or reordering a field shifts them all.
        Dim SEL_1 As String = _
        " SELECT " & _
        "art.Art_ID, " & _
        "art.Art_NrIntern, " & _
        "art.Art_Emri, " & _
        "art.Art_Tatim_ID, " & _
        "art.Art_Njesia, " & _
        "art.Art_Cmimi_Pakic,  " & _
        "art.Art_Cmimi_Pakic_DDV, " & _
        "art.Art_Cmimi_Furnizues, " & _
        "art.Art_Cmimi_Furnizues_DDV,  " & _
        "art.Art_MK, " & _
        "art.Art_Sherbim, " & _
        "llojtatimesh.Tatim_Perqin, " & _
        "art.Art_Cmimi_Shumic,  " & _
        "art.Art_Cmimi_Shumic_DDV " & _
        "FROM " & _
        "	art, " & _
        "	llojtatimesh " & _
        "WHERE " & _
        "	art.Art_NrIntern = @artikulli_id " & _
        " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"

        ' Open is outside the Try, so a failure to connect leaves the method with the grid
        ' untouched. Once the connection is open, the Finally closes it even if Fill throws.
        Cnn.Open()
        Try
        da = New MySqlDataAdapter(SEL_1, Cnn)
        ' The looked-up value goes in as a command parameter and is not pasted into the SQL text.
        da.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        da.Fill(dt)
        Finally
        Cnn.Close()
        End Try

        ' Up to the first three characters of the account text are taken; shorter text is used
        ' whole. This runs after the query, so the grid is still untouched at that point.
        stConnStr = Microsoft.VisualBasic.Left(txt_PR1_konto.Text, 3)

        ' Two outer branches by DDVMK, each split three ways by account prefix. With DDVMK set,
        ' the _DDV fields (8, and 6 or 13) feed cells 6, 10, 19, 29 and 31. Without it, those
        ' cells repeat the plain price, so both cells of each price pair hold the same number.
        If DDVMK = True Then
            If (dt.Rows.Count <> 0) Then
                Dim Row As Integer
                ' The grid must have a current row here, because .Index on Nothing throws; this
                ' one index is used for every cell written below.
                Row = DG.CurrentRow.Index

                ' For "663", and for the final Else of this DDVMK branch, which writes the same
                ' cells, sale prices come from Art_Cmimi_Pakic, fields 5 and 6.
                If stConnStr = "663" Then

                    DG.Item(1, Row).Value = dt.Rows(0).Item(1)
                    DG.Item(2, Row).Value = dt.Rows(0).Item(2)
                    DG.Item(3, Row).Value = dt.Rows(0).Item(4)
                    ' Quantity starts at 1, which is why the line amounts in columns 9 and 10 can
                    ' simply copy the unit prices written to 5 and 6.
                    DG.Item(4, Row).Value = 1  '"Sasija"  'kolicina
                    DG.Item(5, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV
                    DG.Item(6, Row).Value = dt.Rows(0).Item(8)  'nabavna CenaSoDDV
                    ' Rabat starts at zero in columns 7 and 8; Grup_Art_Change later divides
                    ' column 8 by the quantity in column 4.
                    DG.Item(7, Row).Value = 0   'rabat
                    DG.Item(8, Row).Value = 0
                    DG.Item(9, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV * Kolicina
                    DG.Item(10, Row).Value = dt.Rows(0).Item(8)  'nabavna CenaSoDDV * Kolicina
                    DG.Item(11, Row).Value = 0  'TarifaDDV

                    ' Column 15 takes Tatim_Perqin when DDVMK is set, otherwise 0; the same test
                    ' is repeated in every branch.
                    If DDVMK = True Then
                        DG.Item(15, Row).Value = dt.Rows(0).Item(11) '11=Tatim_Perqin
                    Else
                        DG.Item(15, Row).Value = 0
                    End If
                    DG.Item(13, Row).Value = 0   'Iznosi DDV r2 * R 15
                    DG.Item(14, Row).Value = 0       'CenaSoDDV+IznosDDV
                    ' Column 16 is cleared here and overwritten by the margin at the end of the
                    ' branch; if that step throws, the 0 stays.
                    DG.Item(16, Row).Value = 0    'Marzha
                    DG.Item(18, Row).Value = dt.Rows(0).Item(5)    'ProdCenaBezDDV
                    DG.Item(19, Row).Value = dt.Rows(0).Item(6)    'ProdCenaSoDDV
                    DG.Item(20, Row).Value = 0    'ProdCenaBezDDV
                    DG.Item(21, Row).Value = 0     'ProdIznosDDV
                    DG.Item(22, Row).Value = 0      'Prodagna Vrednost
                    ' Columns 27 to 31 hold Art_ID and a second copy of the purchase and sale
                    ' prices just written to 5, 6, 18 and 19. Grup_Art_Change shows column 27
                    ' after "BarCode: ".
                    DG.Item(27, Row).Value = dt.Rows(0).Item(0)
                    DG.Item(28, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(29, Row).Value = dt.Rows(0).Item(8)
                    DG.Item(30, Row).Value = dt.Rows(0).Item(5)
                    DG.Item(31, Row).Value = dt.Rows(0).Item(6)

                    Dim iMarzha As Double
                    Dim Cena1, Cena2 As Double
                    ' Cena1 is the sale price that went into column 18, and Cena2 the purchase
                    ' price that went into column 5, both read through NotNull with 0.
                    Cena1 = NotNull(dt.Rows(0).Item(5), 0)
                    Cena2 = NotNull(dt.Rows(0).Item(7), 0)

                    ' Any exception from the margin step is shown in a message box with its full
                    ' text, and the method carries on; the cells already written keep their
                    ' values.
                    Try
                        ' Markup as a percentage of the purchase price: a sale price of 120
                        ' against a purchase price of 100 gives (12000 - 10000) / 100 = 20. This
                        ' is Double division, so a purchase price of 0 gives Infinity (NaN when
                        ' both are 0) rather than an exception, and that value is what gets
                        ' written.
                        iMarzha = (100 * Cena1 - 100 * Cena2) / Cena2
                        DG.Item(16, Row).Value = iMarzha 'Marzha
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try

                ElseIf stConnStr = "660" Then

                    ' The "660" case differs from the other prefixes only in taking sale prices
                    ' from Art_Cmimi_Shumic (fields 12 and 13) instead of Art_Cmimi_Pakic. This
                    ' applies to columns 18, 19, 30 and 31 and to the margin.
                    DG.Item(1, Row).Value = dt.Rows(0).Item(1)
                    DG.Item(2, Row).Value = dt.Rows(0).Item(2)
                    DG.Item(3, Row).Value = dt.Rows(0).Item(4)
                    DG.Item(4, Row).Value = 1  '"Sasija"  'kolicina
                    DG.Item(5, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV
                    DG.Item(6, Row).Value = dt.Rows(0).Item(8)  'nabavna CenaSoDDV
                    DG.Item(7, Row).Value = 0   'rabat
                    DG.Item(8, Row).Value = 0
                    DG.Item(9, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV * Kolicina
                    DG.Item(10, Row).Value = dt.Rows(0).Item(8)  'nabavna CenaSoDDV * Kolicina
                    DG.Item(11, Row).Value = 0  'TarifaDDV

                    If DDVMK = True Then
                        DG.Item(15, Row).Value = dt.Rows(0).Item(11) '11=Tatim_Perqin
                    Else
                        DG.Item(15, Row).Value = 0
                    End If

                    DG.Item(13, Row).Value = 0   'Iznosi DDV r2 * R 15
                    DG.Item(14, Row).Value = 0       'CenaSoDDV+IznosDDV
                    DG.Item(16, Row).Value = 0    'Marzha
                    DG.Item(18, Row).Value = dt.Rows(0).Item(12)    'ProdCenaBezDDV
                    DG.Item(19, Row).Value = dt.Rows(0).Item(13)    'ProdCenaSoDDV
                    DG.Item(20, Row).Value = 0    'ProdCenaBezDDV
                    DG.Item(21, Row).Value = 0     'ProdIznosDDV
                    DG.Item(22, Row).Value = 0      'Prodagna Vrednost
                    DG.Item(27, Row).Value = dt.Rows(0).Item(0)
                    DG.Item(28, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(29, Row).Value = dt.Rows(0).Item(8)
                    DG.Item(30, Row).Value = dt.Rows(0).Item(12)
                    DG.Item(31, Row).Value = dt.Rows(0).Item(13)

                    Dim iMarzha As Double
                    Dim Cena1, Cena2 As Double
                    Cena1 = NotNull(dt.Rows(0).Item(12), 0)
                    Cena2 = NotNull(dt.Rows(0).Item(7), 0)

                    Try
                        ' Here the margin is measured against the Art_Cmimi_Shumic price; for
                        ' example, 150 against a purchase price of 100 gives 50.
                        iMarzha = (100 * Cena1 - 100 * Cena2) / Cena2
                        DG.Item(16, Row).Value = iMarzha 'Marzha
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try

                Else
                    ' Any other prefix lands here, including account text shorter than three
                    ' characters or empty. It fills exactly the same cells with the same fields as
                    ' the "663" case.
                    DG.Item(1, Row).Value = dt.Rows(0).Item(1)
                    DG.Item(2, Row).Value = dt.Rows(0).Item(2)
                    DG.Item(3, Row).Value = dt.Rows(0).Item(4)
                    DG.Item(4, Row).Value = 1  '"Sasija"  'kolicina
                    DG.Item(5, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV
                    DG.Item(6, Row).Value = dt.Rows(0).Item(8)  'nabavna CenaSoDDV
                    DG.Item(7, Row).Value = 0   'rabat
                    DG.Item(8, Row).Value = 0
                    DG.Item(9, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV * Kolicina
                    DG.Item(10, Row).Value = dt.Rows(0).Item(8)  'nabavna CenaSoDDV * Kolicina
                    DG.Item(11, Row).Value = 0  'TarifaDDV

                    If DDVMK = True Then
                        DG.Item(15, Row).Value = dt.Rows(0).Item(11) '11=Tatim_Perqin
                    Else
                        DG.Item(15, Row).Value = 0
                    End If
                    DG.Item(13, Row).Value = 0   'Iznosi DDV r2 * R 15
                    DG.Item(14, Row).Value = 0       'CenaSoDDV+IznosDDV
                    DG.Item(16, Row).Value = 0    'Marzha
                    DG.Item(18, Row).Value = dt.Rows(0).Item(5)    'ProdCenaBezDDV
                    DG.Item(19, Row).Value = dt.Rows(0).Item(6)    'ProdCenaSoDDV
                    DG.Item(20, Row).Value = 0    'ProdCenaBezDDV
                    DG.Item(21, Row).Value = 0     'ProdIznosDDV
                    DG.Item(22, Row).Value = 0      'Prodagna Vrednost
                    DG.Item(27, Row).Value = dt.Rows(0).Item(0)
                    DG.Item(28, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(29, Row).Value = dt.Rows(0).Item(8)
                    DG.Item(30, Row).Value = dt.Rows(0).Item(5)
                    DG.Item(31, Row).Value = dt.Rows(0).Item(6)

                    Dim iMarzha As Double
                    Dim Cena1, Cena2 As Double
                    Cena1 = NotNull(dt.Rows(0).Item(5), 0)
                    Cena2 = NotNull(dt.Rows(0).Item(7), 0)

                    Try
                        iMarzha = (100 * Cena1 - 100 * Cena2) / Cena2
                        DG.Item(16, Row).Value = iMarzha 'Marzha
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try

                End If
            End If

        Else

            ' Without DDVMK no _DDV field is read, and each paired price cell repeats its plain
            ' price. Columns 12, 17 and 20 are also written here; the DDVMK branch leaves 12 and
            ' 17 alone and zeroes 20.
            If (dt.Rows.Count <> 0) Then

                Dim Row As Integer
                Row = DG.CurrentRow.Index

                If stConnStr = "663" Then

                    ' Within this branch, only "663" also puts the purchase price (field 7) into
                    ' column 11; the other two prefixes write 0 there.
                    DG.Item(1, Row).Value = dt.Rows(0).Item(1)
                    DG.Item(2, Row).Value = dt.Rows(0).Item(2)
                    DG.Item(3, Row).Value = dt.Rows(0).Item(4)
                    DG.Item(4, Row).Value = 1   '"Sasija"  'kolicina
                    DG.Item(5, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV
                    DG.Item(6, Row).Value = dt.Rows(0).Item(7)  'nabavna CenaSoDDV
                    DG.Item(7, Row).Value = 0   'rabat
                    DG.Item(8, Row).Value = 0
                    DG.Item(9, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV * Kolicina
                    DG.Item(10, Row).Value = dt.Rows(0).Item(7)  'nabavna CenaSoDDV * Kolicina
                    DG.Item(11, Row).Value = dt.Rows(0).Item(7)  'Cena

                    If DDVMK = True Then
                        DG.Item(15, Row).Value = dt.Rows(0).Item(11)  '11=Tatim_Perqin
                    Else
                        DG.Item(15, Row).Value = 0
                    End If
                    ' Column 12 repeats the purchase price, field 7.
                    DG.Item(12, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(13, Row).Value = 0   'Iznosi DDV r2 * R 15
                    DG.Item(14, Row).Value = 0       'CenaSoDDV+IznosDDV
                    DG.Item(16, Row).Value = 0    'Marzha
                    DG.Item(17, Row).Value = 0  'TarifaDDV
                    ' Columns 18, 19 and 20, and the copies in 30 and 31, all get Art_Cmimi_Pakic
                    ' (field 5) in this case.
                    DG.Item(18, Row).Value = dt.Rows(0).Item(5)    'ProdCenaBezDDV
                    DG.Item(19, Row).Value = dt.Rows(0).Item(5)    'ProdCenaSoDDV
                    DG.Item(20, Row).Value = dt.Rows(0).Item(5)    'ProdCenaBezDDV
                    DG.Item(21, Row).Value = 0     'ProdIznosDDV
                    DG.Item(22, Row).Value = 0      'Prodagna Vrednost
                    DG.Item(27, Row).Value = dt.Rows(0).Item(0)
                    DG.Item(28, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(29, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(30, Row).Value = dt.Rows(0).Item(5)
                    DG.Item(31, Row).Value = dt.Rows(0).Item(5)

                    Dim iMarzha As Double
                    Dim Cena1, Cena2 As Double
                    Cena1 = NotNull(dt.Rows(0).Item(5), 0)
                    Cena2 = NotNull(dt.Rows(0).Item(7), 0)

                    Try
                        iMarzha = (100 * Cena1 - 100 * Cena2) / Cena2
                        DG.Item(16, Row).Value = iMarzha 'Marzha
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try


                ElseIf stConnStr = "660" Then

                    ' As in the DDVMK branch, "660" switches sale columns 18 to 20, 30, 31 and the
                    ' margin to Art_Cmimi_Shumic (field 12), and column 11 stays 0.
                    DG.Item(1, Row).Value = dt.Rows(0).Item(1)
                    DG.Item(2, Row).Value = dt.Rows(0).Item(2)
                    DG.Item(3, Row).Value = dt.Rows(0).Item(4)
                    DG.Item(4, Row).Value = 1  '"Sasija"  'kolicina
                    DG.Item(5, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV
                    DG.Item(6, Row).Value = dt.Rows(0).Item(7)  'nabavna CenaSoDDV
                    DG.Item(7, Row).Value = 0   'rabat
                    DG.Item(8, Row).Value = 0
                    DG.Item(9, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV * Kolicina
                    DG.Item(10, Row).Value = dt.Rows(0).Item(7)  'nabavna CenaSoDDV * Kolicina
                    DG.Item(11, Row).Value = 0  'Cena

                    If DDVMK = True Then
                        DG.Item(15, Row).Value = dt.Rows(0).Item(11)  '11=Tatim_Perqin
                    Else
                        DG.Item(15, Row).Value = 0
                    End If

                    DG.Item(12, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(13, Row).Value = 0   'Iznosi DDV r2 * R 15
                    DG.Item(14, Row).Value = 0       'CenaSoDDV+IznosDDV
                    DG.Item(16, Row).Value = 0    'Marzha
                    DG.Item(17, Row).Value = 0  'TarifaDDV
                    DG.Item(18, Row).Value = dt.Rows(0).Item(12)    'ProdCenaBezDDV
                    DG.Item(19, Row).Value = dt.Rows(0).Item(12)    'ProdCenaSoDDV
                    DG.Item(20, Row).Value = dt.Rows(0).Item(12)    'ProdCenaBezDDV
                    DG.Item(21, Row).Value = 0     'ProdIznosDDV
                    DG.Item(22, Row).Value = 0      'Prodagna Vrednost
                    DG.Item(27, Row).Value = dt.Rows(0).Item(0)
                    DG.Item(28, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(29, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(30, Row).Value = dt.Rows(0).Item(12)
                    DG.Item(31, Row).Value = dt.Rows(0).Item(12)

                    Dim iMarzha As Double
                    Dim Cena1, Cena2 As Double
                    Cena1 = NotNull(dt.Rows(0).Item(12), 0)
                    Cena2 = NotNull(dt.Rows(0).Item(7), 0)

                    Try
                        iMarzha = (100 * Cena1 - 100 * Cena2) / Cena2
                        DG.Item(16, Row).Value = iMarzha 'Marzha
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try

                Else

                    ' This is the fallback for any other prefix. It writes the same cells as "663"
                    ' in this branch, except that column 11 is 0.
                    DG.Item(1, Row).Value = dt.Rows(0).Item(1)
                    DG.Item(2, Row).Value = dt.Rows(0).Item(2)
                    DG.Item(3, Row).Value = dt.Rows(0).Item(4)
                    DG.Item(4, Row).Value = 1  '"Sasija"  'kolicina
                    DG.Item(5, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV
                    DG.Item(6, Row).Value = dt.Rows(0).Item(7)  'nabavna CenaSoDDV
                    DG.Item(7, Row).Value = 0   'rabat
                    DG.Item(8, Row).Value = 0
                    DG.Item(9, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaBezDDV * Kolicina
                    DG.Item(10, Row).Value = dt.Rows(0).Item(7)  'nabavna CenaSoDDV * Kolicina
                    DG.Item(11, Row).Value = 0  'Cena

                    If DDVMK = True Then
                        DG.Item(15, Row).Value = dt.Rows(0).Item(11) '11=Tatim_Perqin
                    Else
                        DG.Item(15, Row).Value = 0
                    End If

                    DG.Item(12, Row).Value = dt.Rows(0).Item(7)   'nabavna CenaSoDDV * Kolicina
                    DG.Item(13, Row).Value = 0   'Iznosi DDV r2 * R 15
                    DG.Item(14, Row).Value = 0       'CenaSoDDV+IznosDDV
                    DG.Item(16, Row).Value = 0    'Marzha
                    DG.Item(17, Row).Value = 0  'TarifaDDV
                    DG.Item(18, Row).Value = dt.Rows(0).Item(5)    'ProdCenaBezDDV
                    DG.Item(19, Row).Value = dt.Rows(0).Item(5)    'ProdCenaSoDDV
                    DG.Item(20, Row).Value = dt.Rows(0).Item(5)    'ProdCenaBezDDV
                    DG.Item(21, Row).Value = 0     'ProdIznosDDV
                    DG.Item(22, Row).Value = 0      'Prodagna Vrednost
                    DG.Item(27, Row).Value = dt.Rows(0).Item(0)
                    DG.Item(28, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(29, Row).Value = dt.Rows(0).Item(7)
                    DG.Item(30, Row).Value = dt.Rows(0).Item(5)
                    DG.Item(31, Row).Value = dt.Rows(0).Item(5)

                    Dim iMarzha As Double
                    Dim Cena1, Cena2 As Double
                    Cena1 = NotNull(dt.Rows(0).Item(5), 0)
                    Cena2 = NotNull(dt.Rows(0).Item(7), 0)

                    Try
                        iMarzha = (100 * Cena1 - 100 * Cena2) / Cena2
                        DG.Item(16, Row).Value = iMarzha 'Marzha
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try

                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Copies one grid row's values into the summary controls, or zeroes them all when the grid has
    ''' no rows. Row is not checked against DG.Rows.Count. A bad index, or a value a control
    ''' rejects, throws inside the Try and is discarded silently. The controls set before the
    ''' failure then keep their new values, and the later ones keep their old ones.
    ''' </summary>
    Public Sub Grup_Art_Change(ByVal Row As Integer)
        If DG.Rows.Count > 0 Then
            Try
                ' The caption joins column 27 (Art_ID after a lookup) and column 3 (Art_Njesia).
                GRP_BOX.Text = "BarCode: " & DG.Item(27, Row).Value & " Един. Мера:" & DG.Item(3, Row).Value
                A_Cena.Value = DG.Item(5, Row).Value
                ' Per-unit rabat is column 8 divided by the quantity in column 4; for example, 30
                ' over 3 gives 10. A zero, empty or non-numeric quantity shows 0.
                If IsNumeric(DG.Item(4, Row).Value) AndAlso DG.Item(4, Row).Value <> 0 Then
                    A_Rabat.Value = DG.Item(8, Row).Value / DG.Item(4, Row).Value
                Else
                    A_Rabat.Value = 0
                End If
                ' a_CenaBezDDV shows the line amount from column 9, while A_Cena above shows the
                ' unit price from column 5. Right after a lookup the quantity is 1, so both hold
                ' the same number.
                a_CenaBezDDV.Value = DG.Item(9, Row).Value
                A_IznosDDV.Value = DG.Item(13, Row).Value
                ' Cell values are Object, so + here is late-bound and adds two numbers, for
                ' example 100 and 18 to give 118. Right after ArtID_Kerko, column 13 is 0, so both
                ' totals equal column 9.
                A_CenaSoDDV.Value = DG.Item(9, Row).Value + DG.Item(13, Row).Value
                A_CenaSoDDV2.Value = DG.Item(9, Row).Value + DG.Item(13, Row).Value
                A_Marzha_Per.Value = DG.Item(16, Row).Value
                ' The sale-side controls read columns 18, 21 and 19; a lookup leaves column 21 at
                ' 0.
                A_Prod_cenabezDDV.Value = DG.Item(18, Row).Value
                A_Prod_IznosDDV.Value = DG.Item(21, Row).Value
                A_Prod_Iznos_SoDDV.Value = DG.Item(19, Row).Value
            Catch ex As Exception
            End Try
        Else
            ' With an empty grid, the caption is cleared and every value control is set to 0, so
            ' no figures from an earlier row stay visible.
            GRP_BOX.Text = ""
            A_Cena.Value = 0
            A_Rabat.Value = 0
            a_CenaBezDDV.Value = 0
            A_IznosDDV.Value = 0
            A_CenaSoDDV.Value = 0
            A_CenaSoDDV2.Value = 0
            A_Marzha_Per.Value = 0
            A_Prod_cenabezDDV.Value = 0
            A_Prod_IznosDDV.Value = 0
            A_Prod_Iznos_SoDDV.Value = 0
        End If
    End Sub


End Class
