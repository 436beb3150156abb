' Option Compare Text makes every string comparison in this file case-insensitive. The code loads
' the dejnost code/name list into four SPD_EMRI drop-downs and totals ten bu fields into
' SPD_SHUMA1. A group of cNNN change handlers turns each control's text into its ppNNN value
' through Shuma. The fshi_ routines empty whole bilans tables with TRUNCATE, and the Incizo_
' routines append single (AOP, value) rows, each opening its own connection. A failed insert sets
' the shared Incizo_Greska flag, and the save button reads that flag to decide whether the form
' may close.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Reads the dejnost code/name pairs once into a single DataSet and binds that DataSet to all
   ''' four SPD_EMRI drop-downs. If the load fails, a message box shows the error and the DataSet is
   ''' left with no tables. The binding block is then skipped, but the SPD_SHUMA1 total at the end
   ''' is still computed.
   ''' </summary>
   Public Sub SPD_Mbushformat()
      'EMRI 
      Dim sSQL2 As String
      ' Declared outside the Try so that the Tables.Count check below can tell whether Fill
      ' succeeded.
      Dim ds As New DataSet()
      sSQL2 = " SELECT dejnost.Dejnost_Sifra, dejnost.Dejnost_emri FROM dejnost "
      Try
         Dim sqlD As MySqlDataAdapter
         ' Using disposes the connection even when Fill throws, so the error path leaves no
         ' connection open.
         Using cnSQL As New MySqlConnection(My.Settings.DBConnStr)
         cnSQL.Open()
         Dim cmSql As New MySqlCommand
         ds.Clear()
         sqlD = New MySqlDataAdapter(sSQL2, cnSQL)
         ' Fill names the result table SQLDATASET. A query that returns zero rows still creates
         ' the table, so the drop-downs are bound to an empty list rather than skipped.
         sqlD.Fill(ds, "SQLDATASET")
         cnSQL.Close()
         End Using
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
      ' Guards the Bands(0).Columns(0) and Columns(1) indexing below, which needs the two-column
      ' schema that Fill produces.
      If ds.Tables.Count > 0 Then
      With SPD_EMRI1
         .DataSource = ds
         .DataMember = ""
         .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
         .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

         ' The drop-down shows Dejnost_emri but yields Dejnost_Sifra as its value.
         .ValueMember = "Dejnost_Sifra"
         .DisplayMember = "Dejnost_emri"
         SPD_EMRI1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
         ' Columns(0) and Columns(1) are positional and follow the SELECT order (Dejnost_Sifra,
         ' then Dejnost_emri). Reordering the query would swap these widths and captions.
         .DisplayLayout.Bands(0).Columns(0).Width = 60
         .DisplayLayout.Bands(0).Columns(1).Width = 450
         .DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
         .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
         .MaxDropDownItems = 20
      End With
      ' SPD_EMRI2, 3 and 4 get the same DataSet, value and display members, widths, captions and
      ' 20-item list height as SPD_EMRI1.
      With SPD_EMRI2
         .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
         .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
         .DataSource = ds
         .DataMember = ""
         .ValueMember = "Dejnost_Sifra"
         .DisplayMember = "Dejnost_emri"
         SPD_EMRI2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
         .DisplayLayout.Bands(0).Columns(0).Width = 60
         .DisplayLayout.Bands(0).Columns(1).Width = 450
         .DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
         .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
         .MaxDropDownItems = 20
      End With
      With SPD_EMRI3
         .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
         .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
         .DataSource = ds
         .DataMember = ""
         .ValueMember = "Dejnost_Sifra"
         .DisplayMember = "Dejnost_emri"
         SPD_EMRI3.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
         .DisplayLayout.Bands(0).Columns(0).Width = 60
         .DisplayLayout.Bands(0).Columns(1).Width = 450
         .DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
         .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
         .MaxDropDownItems = 20
      End With
      With SPD_EMRI4
         .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
         .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
         .DataSource = ds
         .DataMember = ""
         .ValueMember = "Dejnost_Sifra"
         .DisplayMember = "Dejnost_emri"
         SPD_EMRI4.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
         .DisplayLayout.Bands(0).Columns(0).Width = 60
         .DisplayLayout.Bands(0).Columns(1).Width = 450
         .DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
         .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"

         .MaxDropDownItems = 20
      End With
      End If
      ' Runs whether or not the dejnost load succeeded. It adds bu241, bu201 and bu242 to bu249.
      ' For example, 100 in bu241, 50 in bu201 and zero elsewhere give 150.
      SPD_SHUMA1.Value = bu241.Value + bu201.Value + bu242.Value + bu243.Value + bu244.Value + bu245.Value + bu246.Value + bu247.Value + bu248.Value + bu249.Value
   End Sub

   ''' <summary>
   ''' Each cNNN handler recomputes ppNNN from the typed text through Shuma on every value change.
   ''' VB compares a String with Nothing as if Nothing were "", so empty text skips the update and
   ''' ppNNN keeps its last value.
   ''' </summary>
   Private Sub c612_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c612.ValueChanged
      '612
      If c612.Text <> Nothing Then
         Me.pp612.Value = Shuma(c612.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c613_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c613.ValueChanged
      '613
      If c613.Text <> Nothing Then
         Me.pp613.Value = Shuma(c613.Text)
         Exit Sub
      Else
      End If
   End Sub

   ''' <summary>
   ''' Tests against "" directly, which behaves the same as the Nothing tests in the neighbouring
   ''' handlers.
   ''' </summary>
   Private Sub c614_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c614.ValueChanged
      '614
      If c614.Text <> "" Then
         Me.pp614.Value = Shuma(c614.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c615_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c615.ValueChanged
      '615
      If c615.Text <> Nothing Then
         Me.pp615.Value = Shuma(c615.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c616_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c616.ValueChanged
      '616
      If c616.Text <> Nothing Then
         Me.pp616.Value = Shuma(c616.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c617_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c617.ValueChanged
      '617
      If c617.Text <> Nothing Then
         Me.pp617.Value = Shuma(c617.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c618_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c618.ValueChanged
      '618
      If c618.Text <> Nothing Then
         Me.pp618.Value = Shuma(c618.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c619_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c619.ValueChanged
      '619
      If c619.Text <> Nothing Then
         Me.pp619.Value = Shuma(c619.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c620_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c620.ValueChanged
      '620
      If c620.Text <> Nothing Then
         Me.pp620.Value = Shuma(c620.Text)
         Exit Sub
      Else
      End If
   End Sub

   ''' <summary>
   ''' Each handler writes only its own pp field. No handler here refreshes a total, so any sum over
   ''' the pp fields has to be recomputed elsewhere.
   ''' </summary>
   Private Sub c621_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c621.ValueChanged
      '621
      If c621.Text <> Nothing Then
         Me.pp621.Value = Shuma(c621.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c622_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c622.ValueChanged
      '622
      If c622.Text <> Nothing Then
         Me.pp622.Value = Shuma(c622.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c623_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c623.ValueChanged
      '623
      If c623.Text <> Nothing Then
         Me.pp623.Value = Shuma(c623.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c624_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c624.ValueChanged
      '624
      If c624.Text <> Nothing Then
         Me.pp624.Value = Shuma(c624.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c625_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c625.ValueChanged
      '625
      If c625.Text <> Nothing Then
         Me.pp625.Value = Shuma(c625.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c626_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c626.ValueChanged
      '626
      If c626.Text <> Nothing Then
         Me.pp626.Value = Shuma(c626.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c627_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c627.ValueChanged
      '627
      If c627.Text <> Nothing Then
         Me.pp627.Value = Shuma(c627.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c628_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c628.ValueChanged
      '628
      If c628.Text <> Nothing Then
         Me.pp628.Value = Shuma(c628.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c629_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c629.ValueChanged
      '629
      If c629.Text <> Nothing Then
         Me.pp629.Value = Shuma(c629.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c630_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c630.ValueChanged
      '630
      If c630.Text <> Nothing Then
         Me.pp630.Value = Shuma(c630.Text)
         Exit Sub
      Else
      End If
   End Sub


   ''' <summary>
   ''' c633 to c636, c638 and c639 follow the same text-to-Shuma pattern, each into the pp field
   ''' with the same number.
   ''' </summary>
   Private Sub c633_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c633.ValueChanged
      '633
      If c633.Text <> Nothing Then
         Me.pp633.Value = Shuma(c633.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c634_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c634.ValueChanged
      '634
      If c634.Text <> Nothing Then
         Me.pp634.Value = Shuma(c634.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c635_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c635.ValueChanged
      '635
      If c635.Text <> Nothing Then
         Me.pp635.Value = Shuma(c635.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c636_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c636.ValueChanged
      '636
      If c636.Text <> Nothing Then
         Me.pp636.Value = Shuma(c636.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c638_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c638.ValueChanged
      '638
      If c638.Text <> Nothing Then
         Me.pp638.Value = Shuma(c638.Text)
         Exit Sub
      Else
      End If
   End Sub

   Private Sub c639_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c639.ValueChanged
      '639
      If c639.Text <> Nothing Then
         Me.pp639.Value = Shuma(c639.Text)
         Exit Sub
      Else
      End If
   End Sub


   ''' <summary>
   ''' TRUNCATE in MySQL removes every row of bilans_pospod, commits implicitly and cannot be rolled
   ''' back. An open or truncate failure goes to the caller, after Finally closes the connection.
   ''' </summary>
   Sub fshi_PP()
      Dim cnSQL As New MySqlConnection(My.Settings.DBConnStr)
      Dim sqlDelete As String = "TRUNCATE TABLE bilans_pospod"
      ' The command is created without a connection and is attached inside the With block before
      ' it executes.
      Dim cmSql As New MySqlCommand
      Try
      cnSQL.Open()
      With cmSql
         .CommandText = sqlDelete
         .Connection = cnSQL
         .ExecuteNonQuery()
      End With
      Finally
      cnSQL.Close()
      End Try
   End Sub

   ''' <summary>
   ''' Empties bilans_BU with the same open, execute and close-in-Finally shape as fshi_PP. An error
   ''' therefore reaches the caller instead of a message box, unlike the Incizo_ inserts.
   ''' </summary>
   Sub fshi_BU()
      Dim cnSQL As New MySqlConnection(My.Settings.DBConnStr)
      Dim sqlDelete As String = "TRUNCATE TABLE bilans_BU"
      Dim cmSql As New MySqlCommand
      Try
      cnSQL.Open()
      With cmSql
         .CommandText = sqlDelete
         .Connection = cnSQL
         .ExecuteNonQuery()
      End With
      Finally
      cnSQL.Close()
      End Try
   End Sub

   ''' <summary>
   ''' Same shape for bilans_BS. After it runs, the table holds no rows until Incizo_BS adds new
   ''' ones.
   ''' </summary>
   Sub fshi_BS()
      Dim cnSQL As New MySqlConnection(My.Settings.DBConnStr)
      Dim sqlDelete As String = "TRUNCATE TABLE bilans_BS"
      Dim cmSql As New MySqlCommand
      Try
      cnSQL.Open()
      With cmSql
         .CommandText = sqlDelete
         .Connection = cnSQL
         .ExecuteNonQuery()
      End With
      Finally
      cnSQL.Close()
      End Try
   End Sub

   ''' <summary>
   ''' Same shape for dan_bilans, which none of the Incizo_ routines in this file write to.
   ''' </summary>
   Sub fshi_DB()
      Dim cnSQL As New MySqlConnection(My.Settings.DBConnStr)
      Dim sqlDelete As String = "TRUNCATE TABLE dan_bilans"
      Dim cmSql As New MySqlCommand
      Try
      cnSQL.Open()
      With cmSql
         .CommandText = sqlDelete
         .Connection = cnSQL
         .ExecuteNonQuery()
      End With
      Finally
      cnSQL.Close()
      End Try
   End Sub

   ''' <summary>
   ''' Appends one (aop, vlera) row to bilans_BU. Nothing here checks for an existing row with the
   ''' same aop before inserting. Every call opens and closes its own connection, so writing n rows
   ''' costs n connection opens.
   ''' </summary>
   Sub Incizo_BU(ByVal aop As Integer, ByVal vlera As Double)

      Dim cnSQL As New MySqlConnection(My.Settings.DBConnStr)
      Try
         ' This Catch swallows any open or insert error: it sets Incizo_Greska and shows the
         ' exception message. The method then returns normally, so a caller looping over rows goes
         ' on to the next one.
         Try
            Dim cmSql As New MySqlCommand
            Dim sqlInsert As String = "INSERT INTO bilans_BU (" & _
              "Bil_BU_AOP, Bil_BU_Vlera_Tek ) VALUES (" & _
              "@Bil_BU_AOP, @Bil_BU_Vlera_Tek) "
            cnSQL.Open()
            With cmSql
               .CommandText = sqlInsert
               .Connection = cnSQL

               ' The values travel as parameters, not as SQL text. For example, Incizo_BU(241,
               ' 1500.5) stores Bil_BU_AOP = 241 and Bil_BU_Vlera_Tek = 1500.5.
               .Parameters.AddWithValue("@Bil_BU_AOP", aop)
               .Parameters.AddWithValue("@Bil_BU_Vlera_Tek", vlera)
               .ExecuteNonQuery()
            End With
         Catch ex As Exception
            Incizo_Greska = True
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
         End Try
      Finally
      End Try
      ' Reached on both the success and the error path. On a connection whose Open failed, Close
      ' does nothing.
      cnSQL.Close()
   End Sub

   ''' <summary>
   ''' Identical to Incizo_BU except that it targets bilans_BS and its Bil_BS_ columns. Failures are
   ''' reported through the same shared flag rather than thrown.
   ''' </summary>
   Sub Incizo_BS(ByVal aop As Integer, ByVal vlera As Double)
      Dim cnSQL As New MySqlConnection(My.Settings.DBConnStr)
      Try
         Try
            Dim cmSql As New MySqlCommand
            Dim sqlInsert As String = "INSERT INTO bilans_BS (" & _
              "Bil_BS_AOP, Bil_BS_Vlera_Tek ) VALUES (" & _
              "@Bil_BS_AOP, @Bil_BS_Vlera_Tek) "
            cnSQL.Open()
            With cmSql
               .CommandText = sqlInsert
               .Connection = cnSQL

               .Parameters.AddWithValue("@Bil_BS_AOP", aop)
               .Parameters.AddWithValue("@Bil_BS_Vlera_Tek", vlera)
               .ExecuteNonQuery()
            End With
         Catch ex As Exception
            ' Once set to True, the flag stays True for every later call until the button handler
            ' clears it again.
            Incizo_Greska = True
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
         End Try
      Finally
      End Try
      cnSQL.Close()
   End Sub

   ''' <summary>
   ''' Writes into bilans_pospod, the table that fshi_PP truncates, with the same swallow-and-flag
   ''' error handling.
   ''' </summary>
   Sub Incizo_PP(ByVal aop As Integer, ByVal vlera As Double)
      Dim cnSQL As New MySqlConnection(My.Settings.DBConnStr)
      Try
         Try
            Dim cmSql As New MySqlCommand
            Dim sqlInsert As String = "INSERT INTO bilans_pospod (" & _
              "Bil_PP_AOP, Bil_PP_Vlera_Tek ) VALUES (" & _
              "@Bil_PP_AOP, @Bil_PP_Vlera_Tek) "
            cnSQL.Open()
            With cmSql
               .CommandText = sqlInsert
               .Connection = cnSQL

               .Parameters.AddWithValue("@Bil_PP_AOP", aop)
               .Parameters.AddWithValue("@Bil_PP_Vlera_Tek", vlera)
               .ExecuteNonQuery()
            End With
         Catch ex As Exception
            Incizo_Greska = True
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
         End Try
      Finally
      End Try
      ' Closing here, outside the Try, also covers the case where Open itself threw.
      cnSQL.Close()
   End Sub

   ''' <summary>
   ''' Shared error flag for the three Incizo_ routines. Any of them sets it to True on a failed
   ''' insert, and UltraButton1_Click clears and reads it.
   ''' </summary>
   Private Incizo_Greska As Boolean
   ''' <summary>
   ''' The form closes only after incizo_DBJAT returns with every line written. If that call throws,
   ''' or a line's insert fails (Incizo_Greska), Me.Close is not reached and the form stays open.
   ''' </summary>
   Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton1.Click
      ' Cleared first, so a failure left over from an earlier click does not keep the form open
      ' after a successful retry.
      Incizo_Greska = False
      incizo_DBJAT()
      ' Any single failed insert during incizo_DBJAT is enough to keep the form open, even if the
      ' other rows were written.
      If Incizo_Greska Then Exit Sub
      Me.Close()
   End Sub

End Class
