' Lists every record of plt_firma in grid DG and, when a cell is clicked, loads that record's full
' details into text editors and four lookup combo boxes. Each routine builds its own MySQL
' connection string from My.Settings against the jalvelix_system database, fills a DataTable or
' DataSet through a MySqlDataAdapter, and closes the connection in Finally. On Load the combo
' lists are bound before the grid is filled, so IDs later written to the combos' Value can match
' an entry. Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Plt_Buxhet_Firma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These editors hold the last part of a firm record: mbush_Fushat writes result columns 25
    ''' through 32 into them, and DG_CellClick blanks them when the clicked row has no key.
    ''' </summary>
    Friend WithEvents t_razdel As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_trzorsmetka As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Ziro1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_Deponent1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel40 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel41 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_ziro2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_deponent2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel42 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel43 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_ziro3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_deponent3 As Infragistics.Win.UltraWinEditors.UltraTextEditor


    ''' <summary>
    ''' Rebuilds the grid from scratch on each call; clearing first keeps repeated calls from
    ''' stacking duplicate rows. Only cells 0 to 2 are written, so DG must define at least three
    ''' columns.
    ''' </summary>
    Public Sub mbush_DG()

        DG.Rows.Clear()

        Dim sSQL As String

        ' There is no WHERE or ORDER BY, so every firm appears, in the order the server returns
        ' them.
        sSQL = " SELECT plt_firma.Firma_ID, plt_firma.Firma_Emri, plt_firma.Firma_DB FROM plt_firma "


        '' lidhja me databaz

        Dim LidhjaMysql As String = "server=" & My.Settings.Prg_Server & _
                                    ";User Id=" & My.Settings.Prg_Username & _
                                    ";password=" & My.Settings.Prg_Password & _
                                    "; Persist Security Info=True;database=jalvelix_system;"

        ' Created outside the Try so the Finally block can always reach it; the extra Close calls
        ' on an already closed connection do nothing.
        Dim cn As New MySqlConnection(LidhjaMysql)
        Try
            '' ekzekutimi i komandes SQL

            Dim dt As New DataTable
            cn.Open()
            dt.Clear()

            Dim command As New MySqlCommand

            Dim da As New MySqlDataAdapter(sSQL, cn)
            da.Fill(dt)

            cn.Close()

            ' An empty result leaves the grid with no data rows, since it was already cleared
            ' above.
            If dt.Rows.Count > 0 Then

                For j As Integer = 0 To dt.Rows.Count - 1 Step 1

                    ' Row j takes result row j, so the grid keeps the query's order; for example,
                    ' the third record (j = 2) gets its Firma_ID, Firma_Emri and Firma_DB in cells
                    ' 0, 1 and 2 of grid row 2.
                    DG.Rows.Insert(j)

                    DG(0, j).Value = dt.Rows(j).Item(0)
                    DG(1, j).Value = dt.Rows(j).Item(1)
                    DG(2, j).Value = dt.Rows(j).Item(2)

                Next
            End If
            DG.Focus()

        Catch ex As Exception

            ' Any failure, including a refused connection, shows the full exception text and
            ' leaves the grid empty.
            MsgBox(ex.ToString)

        Finally
            cn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' The combo lists are loaded first so that the IDs mbush_Fushat later assigns to each combo's
    ''' Value can match a loaded item.
    ''' </summary>
    Private Sub Plt_Buxhet_Firma_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call mbush_c_opstina()
        Call mbush_c_oznakazo()
        Call mbush_c_povikuvanje()
        Call mbush_c_vidobvrznik()

        Call mbush_DG()


    End Sub

    ''' <summary>
    ''' The key comes from column 0 of the grid's current row rather than from e.RowIndex. Any
    ''' exception raised here, such as CurrentRow being Nothing, is caught and ignored, so the
    ''' editors keep whatever they showed before.
    ''' </summary>
    Private Sub DG_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellClick


        Try


            If DG.Rows.Count > 0 Then


                ' A DBNull or unset key cell, as on a fresh grid row, blanks every editor and
                ' clears all four combos instead of querying. Or evaluates both tests, which is
                ' harmless here.
                If IsDBNull(DG.Item(0, DG.CurrentRow.Index).Value) = True Or DG.Item(0, DG.CurrentRow.Index).Value = Nothing Then


                    t_sifra.Text = ""
                    t_naziv.Text = ""
                    t_adresa.Text = ""
                    t_adresabr.Text = ""
                    t_posta.Text = ""
                    t_tel.Text = ""
                    t_edb.Text = ""
                    t_email.Text = ""
                    t_faks.Text = ""
                    t_grad.Text = ""
                    T_kontakt.Text = ""
                    t_matbr.Text = ""
                    t_TelKontakt.Text = ""

                    ' Setting Value to Nothing removes the combo's current selection.
                    c_opstina.Value = Nothing
                    c_OznakaZO.Value = Nothing
                    c_povbr.Value = Nothing
                    c_vidObvrz.Value = Nothing

                    t_rkb.Text = ""
                    t_identifikator.Text = ""
                    t_Programa.Text = ""
                    t_razdel.Text = ""
                    t_trzorsmetka.Text = ""
                    t_Ziro1.Text = ""
                    t_Deponent1.Text = ""
                    t_ziro2.Text = ""
                    t_deponent2.Text = ""
                    t_ziro3.Text = ""
                    t_deponent3.Text = ""

                Else

                    ' The cell's Object value is converted to Integer when passed as firmaid; a
                    ' key that cannot convert throws and is swallowed by the Catch below.
                    Call mbush_Fushat(DG.Item(0, DG.CurrentRow.Index).Value)

                End If


            End If

        Catch ex As Exception
        End Try



    End Sub

    Private Sub DG_RowEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter

    End Sub


    ''' <summary>
    ''' Reads one firm by ID and copies columns to controls by ordinal position, so the indexes
    ''' depend on the SELECT order: Item(9) is Firma_Tel and Item(10) is Firma_TelFax. Adding or
    ''' removing a column in the list shifts every later index.
    ''' </summary>
    Public Sub mbush_Fushat(ByVal firmaid As Integer)

        Dim sSQL As String

        ' firmaid is an Integer, so it is concatenated as a plain number; an ID of 7 produces
        ' "WHERE plt_firma.Firma_ID = 7".
        sSQL = " SELECT plt_firma.Firma_ID, plt_firma.Firma_Emri, plt_firma.Firma_Adresa, plt_firma.Firma_AdresaBr, plt_firma.Firma_zip, plt_firma.Firma_Mesto," & _
               " plt_firma.Firma_VidSop, plt_firma.Firma_email, plt_firma.Firma_web,  plt_firma.Firma_Tel, plt_firma.Firma_TelFax, plt_firma.Firma_EDB," & _
               " plt_firma.Firma_Maticen, plt_firma.Firma_NjesiPune, plt_firma.Firma_Delete, plt_firma.Firma_DB, plt_firma.Firma_OznakaZO, plt_firma.Firma_Pov_Br, " & _
               " plt_firma.Firma_KontaktLice, plt_firma.Firma_VidObvrznik, plt_firma.Firma_SifOpstina, plt_firma.Firma_KontaktLiceTel, plt_firma.Firma_G_RKB, " & _
               " plt_firma.Firma_G_Identif, plt_firma.Firma_G_Programa, Firma_G_Razdel, Firma_G_TrzorSmetka, Firma_Ziro1, Firma_Depo1, Firma_Ziro2, Firma_Depo2, Firma_Ziro3, Firma_Depo3 " & _
               " FROM plt_firma WHERE plt_firma.Firma_ID = " & (firmaid)

        '' lidhja me databaz

        Dim LidhjaMysql As String = "server=" & My.Settings.Prg_Server & _
                                    ";User Id=" & My.Settings.Prg_Username & _
                                    ";password=" & My.Settings.Prg_Password & _
                                    "; Persist Security Info=True;database=jalvelix_system;"

        ' A NULL column read below leaves its text field empty.
        Dim cn As New MySqlConnection(LidhjaMysql)
        Try
            '' ekzekutimi i komandes SQL

            Dim dt As New DataTable
            cn.Open()
            dt.Clear()

            Dim command As New MySqlCommand

            Dim da As New MySqlDataAdapter(sSQL, cn)
            da.Fill(dt)

            cn.Close()

            ' Only an exact single match fills the form; if the firm no longer exists, the editors
            ' keep the previous firm's values.
            If dt.Rows.Count = 1 Then

                t_sifra.Text = dt.Rows(0).Item(0) & ""
                t_naziv.Text = dt.Rows(0).Item(1) & ""
                t_adresa.Text = dt.Rows(0).Item(2) & ""
                t_adresabr.Text = dt.Rows(0).Item(3) & ""
                t_posta.Text = dt.Rows(0).Item(4) & ""
                t_tel.Text = dt.Rows(0).Item(9) & ""
                t_edb.Text = dt.Rows(0).Item(11) & ""
                t_email.Text = dt.Rows(0).Item(7) & ""
                t_faks.Text = dt.Rows(0).Item(10) & ""
                t_grad.Text = dt.Rows(0).Item(5) & ""
                T_kontakt.Text = dt.Rows(0).Item(18) & ""
                t_matbr.Text = dt.Rows(0).Item(12) & ""
                t_TelKontakt.Text = dt.Rows(0).Item(21) & ""

                ' The combos receive raw column values without the & "" conversion, and each value
                ' must equal a ValueMember entry; for example, Firma_SifOpstina is matched against
                ' Opstina_ID in the list bound by mbush_c_opstina.
                c_opstina.Value = dt.Rows(0).Item(20)
                c_OznakaZO.Value = dt.Rows(0).Item(16)
                c_povbr.Value = dt.Rows(0).Item(17)
                c_vidObvrz.Value = dt.Rows(0).Item(19)

                t_rkb.Text = dt.Rows(0).Item(22) & ""
                t_identifikator.Text = dt.Rows(0).Item(23) & ""
                t_Programa.Text = dt.Rows(0).Item(24) & ""
                t_razdel.Text = dt.Rows(0).Item(25) & ""
                t_trzorsmetka.Text = dt.Rows(0).Item(26) & ""
                t_Ziro1.Text = dt.Rows(0).Item(27) & ""
                t_Deponent1.Text = dt.Rows(0).Item(28) & ""
                t_ziro2.Text = dt.Rows(0).Item(29) & ""
                t_deponent2.Text = dt.Rows(0).Item(30) & ""
                t_ziro3.Text = dt.Rows(0).Item(31) & ""
                t_deponent3.Text = dt.Rows(0).Item(32) & ""

            End If

            ' Focus goes back to the grid so keyboard navigation continues there after the fields
            ' are filled.
            DG.Focus()
        Catch ex As Exception

        Finally
            cn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Loads the plt_povikuvanje lookup into table "TABELA" of a new DataSet and binds it to
    ''' c_povbr. Each entry stores plt_Povik_ID as its value and shows the EMRI text built by
    ''' CONCAT; an ID of 3 with name X is shown as "3 - X".
    ''' </summary>
    Sub mbush_c_povikuvanje()

        Dim ds As New DataSet

        Dim sSQL As String

        sSQL = " SELECT plt_povikuvanje.plt_Povik_ID, plt_povikuvanje.plt_Povik_Ime , CONCAT(plt_povikuvanje.plt_Povik_ID, ' - ',plt_povikuvanje.plt_Povik_Ime) as EMRI " & _
               " FROM plt_povikuvanje ORDER BY plt_povikuvanje.plt_Povik_ID ASC "

        Dim LidhjaMysql As String = "server=" & My.Settings.Prg_Server & _
                                        ";User Id=" & My.Settings.Prg_Username & _
                                        ";password=" & My.Settings.Prg_Password & _
                                        "; Persist Security Info=True;database=jalvelix_system;"

        Dim sqlDa As MySqlDataAdapter

        Dim cn As New MySqlConnection(LidhjaMysql)
        Try

            cn.Open()

            Dim command As New MySqlCommand
            ds.Clear()

            sqlDa = New MySqlDataAdapter(sSQL, cn)
            sqlDa.Fill(ds, "TABELA")

            cn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Exit Sub still runs the Finally block, but it skips the binding below, so after a
            ' failed load c_povbr keeps whatever data source it had.
            Exit Sub
        Finally
            cn.Close()
        End Try


        'për databindin 
        c_povbr.DataSource = ds
        c_povbr.DataMember = ""
        c_povbr.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        c_povbr.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        c_povbr.ValueMember = "plt_Povik_ID"
        c_povbr.DisplayMember = "EMRI"
        c_povbr.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' Columns 0 and 1 are hidden so the drop-down shows only the combined EMRI column, while
        ' ValueMember still reads the hidden ID column.
        c_povbr.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_povbr.DisplayLayout.Bands(0).Columns(1).Hidden = True
        ' A single visible column at width 450 leaves room for the ID and a long name in the
        ' combined text.
        c_povbr.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_povbr.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        ' At most 20 entries show before the list scrolls.
        c_povbr.MaxDropDownItems = 20


    End Sub

    ''' <summary>
    ''' Follows the same pattern as mbush_c_povikuvanje for c_opstina, with its own copy of the
    ''' connection and layout code, so a change made to one routine must be repeated in the other.
    ''' </summary>
    Sub mbush_c_opstina()

        Dim ds As New DataSet

        Dim sSQL As String

        ' Sorting by Opstina_ID keeps the drop-down in ID order, which matches the ID prefix shown
        ' in each EMRI entry.
        sSQL = "SELECT plt_opstina.Opstina_ID, plt_opstina.Opstina_Ime , CONCAT(plt_opstina.Opstina_ID, ' - ',plt_opstina.Opstina_Ime) as EMRI " & _
               "FROM plt_opstina ORDER BY plt_opstina.Opstina_ID ASC "

        Dim LidhjaMysql As String = "server=" & My.Settings.Prg_Server & _
                                        ";User Id=" & My.Settings.Prg_Username & _
                                        ";password=" & My.Settings.Prg_Password & _
                                        "; Persist Security Info=True;database=jalvelix_system;"

        Dim sqlDa As MySqlDataAdapter

        Dim cn As New MySqlConnection(LidhjaMysql)
        Try

            cn.Open()

            Dim command As New MySqlCommand
            ds.Clear()

            sqlDa = New MySqlDataAdapter(sSQL, cn)
            sqlDa.Fill(ds, "TABELA")

            cn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            cn.Close()
        End Try


        'për databindin 
        c_opstina.DataSource = ds
        c_opstina.DataMember = ""
        c_opstina.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        c_opstina.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        c_opstina.ValueMember = "Opstina_ID"
        c_opstina.DisplayMember = "EMRI"
        c_opstina.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' As with c_povbr, only the combined EMRI column stays visible, while Opstina_ID remains
        ' the value the combo returns and accepts.
        c_opstina.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_opstina.DisplayLayout.Bands(0).Columns(1).Hidden = True
        c_opstina.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_opstina.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        c_opstina.MaxDropDownItems = 20

    End Sub

End Class
