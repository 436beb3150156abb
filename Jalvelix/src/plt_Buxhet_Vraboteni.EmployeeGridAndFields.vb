' Lists one company's employees from plt_vraboteni in the grid DG, loads a clicked employee's full
' record into the edit controls, and handles the delete, new-entry and insert-as-new buttons. The
' filter controls C_firma, f_Ime, f_prezime, f_Cmb_Koeficient and f_Aktivni feed mbush_DG. A grid
' click passes the row's Vrb_ID to mbush_Fushat, which always clears the form through pasterfushat
' before filling it. Every write path then reloads the grid with the same filters and clears the
' form. Queries share the sqlserver connection string. Option Compare Text makes the string
' comparisons here, such as the ".." date checks, text-based rather than binary.
Option Compare Text

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Telerik.WinControls
Imports System.ComponentModel.TypeConverter
Imports System.ComponentModel

Partial Public Class plt_Buxhet_Vraboteni
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Rebuilds DG from scratch on each call. The company ID is concatenated into the SQL as an
	''' integer, while the name and coefficient filters are bound as parameters.
	''' </summary>
	Sub mbush_DG(firma As Integer, Emri As String, mbiemri As String, koef As String)
		DG.Rows.Clear()

		Dim filtri_Aktivnost As String

		' When f_Aktivni is ticked, only employees with no termination date are listed.
		If f_Aktivni.Checked = True Then
			filtri_Aktivnost = " AND plt_vraboteni.Vrb_Data_Prestanok is NULL "
		Else
			filtri_Aktivnost = ""
		End If

		Dim pozicija As Integer = 0

		' The comma join with plt_g_koeficient drops any employee whose Vrb_G_Koeficient has no
		' matching Koef_ID. Result column 4 is the coefficient value from that table, not the ID.
		' Column 8 is the correlated sum of plt_g_odbitoci amounts for the same company and EMBG,
		' and it is NULL when the employee has none.
		Dim str As String = " SELECT Vrb_ID, Vrb_Emri, Vrb_Mbiemri, Vrb_EMBG, Koef_Koeficient, Vrb_G_Klas_Rak, Vrb_G_Usl_Rabota, Vrb_Smetka " & _
 					", (SELECT SUM(plt_g_odbitoci.OdbSuma) from plt_g_odbitoci " & _
 					"Where plt_g_odbitoci.OdbFirmaID" & _
 					" = plt_vraboteni.Vrb_Firma and  plt_g_odbitoci.OdbEMGB = plt_vraboteni.Vrb_EMBG) " & _
 					" FROM plt_vraboteni , plt_g_koeficient " & _
 					" WHERE plt_vraboteni.Vrb_G_Koeficient = plt_g_koeficient.Koef_ID AND " & _
 					"  plt_vraboteni.Vrb_Emri like @Emri AND plt_vraboteni.Vrb_Mbiemri like @Mbiemri AND (@Koef = '' OR plt_vraboteni.Vrb_G_Koeficient = @Koef)  " & _
 					" AND plt_vraboteni.Vrb_Firma = " & firma & filtri_Aktivnost & " ORDER BY plt_vraboteni.Vrb_Emri ASC "

		Try
			Using conn As MySqlConnection = New MySqlConnection(sqlserver)
			Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
			Dim dt As DataTable = New DataTable()
			conn.Open()
			dt.Clear()

			Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand()

			da = New MySql.Data.MySqlClient.MySqlDataAdapter(str, conn)
			' Each name filter is wrapped as %text%, so an empty box matches every non-NULL value.
			' An empty coefficient matches every coefficient; otherwise the ID must be equal.
			da.SelectCommand.Parameters.AddWithValue("@Emri", "%" & Emri & "%")
			da.SelectCommand.Parameters.AddWithValue("@Mbiemri", "%" & mbiemri & "%")
			' If turns a Nothing coefficient into "" so the @Koef = '' branch lets every
			' coefficient through. With koef "3", only rows with Vrb_G_Koeficient = 3 are kept.
			da.SelectCommand.Parameters.AddWithValue("@Koef", If(koef, ""))
			da.Fill(dt)
			conn.Close()

			If dt.Rows.Count > 0 Then
				For p As Integer = 0 To dt.Rows.Count - 1
					' The grid was cleared at the start, so inserting at index p appends rows in
					' the query's name order. Result columns 0 to 8 map one to one onto grid
					' columns 0 to 8.
					DG.Rows.Insert(p)

					DG.Item(0, p).Value = dt.Rows(p)(0)
					DG.Item(1, p).Value = dt.Rows(p)(1)
					DG.Item(2, p).Value = dt.Rows(p)(2)
					DG.Item(3, p).Value = dt.Rows(p)(3)
					DG.Item(4, p).Value = dt.Rows(p)(4)
					DG.Item(5, p).Value = dt.Rows(p)(5)
					DG.Item(6, p).Value = dt.Rows(p)(6)
					DG.Item(7, p).Value = dt.Rows(p)(7)
					DG.Item(8, p).Value = dt.Rows(p)(8)

					pozicija = pozicija + 1
					' Column 9 holds a 1-based running number. Three result rows are numbered 1, 2
					' and 3.
					DG.Item(9, p).Value = pozicija
				Next

			End If

			DG.Focus()
			End Using

		Catch ex As Exception
			' Any failure shows the full exception text and leaves the grid with whatever rows
			' were added before it.
			MsgBox(ex.ToString)
		End Try
	End Sub

	''' <summary>
	''' Leaving the company picker stores it as the active company in settings, then reloads the
	''' grid with the current filters.
	''' </summary>
	Private Sub C_firma_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_firma.Leave

		My.Settings.Prg_SystemAktivFirma = C_firma.Value

		mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)

	End Sub

	''' <summary>
	''' BoniReadonly runs before any record is loaded. Exceptions in this handler are caught and
	''' ignored, so a bad click leaves the form as it was.
	''' </summary>
	Private Sub DG_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellClick

		BoniReadonly()

		Try
			If DG.Rows.Count > 0 Then

				' IsDBNull is tested first, and OrElse skips the comparison with Nothing when the
				' cell holds DBNull. An empty key cell clears the form instead of querying.
				If IsDBNull(DG.Item(0, DG.CurrentRow.Index).Value) OrElse DG.Item(0, DG.CurrentRow.Index).Value = Nothing Then
					pasterfushat()
				Else

					mbush_Fushat(C_firma.Value, DG.Item(0, DG.CurrentRow.Index).Value)
				End If
			End If
		Catch ex As Exception
		End Try

	End Sub

	''' <summary>
	''' Resets every edit control to its blank state. Texts become "", numbers 0 and dates Nothing,
	''' while t_deled is "00", C_pol 1, c_nacional "M", C_funkcija "R" and t_Procent 100.
	''' </summary>
	Sub pasterfushat()

		T_sifra.Text = ""
		t_deled.Text = "00"
		t_Ime.Text = ""
		t_prezime.Text = ""
		t_adresa.Text = ""
		t_embg.Text = ""
		C_pol.Value = 1
		c_nacional.Value = "M"
		C_funkcija.Value = "R"
		T_Mesto.Text = ""
		C_opstina.Value = Nothing
		C_Skola.Value = Nothing
		t_RabZadaca.Text = ""
		c_DataVrabot.Text = Nothing
		c_dataPrest.Text = Nothing
		C_vidRabOdnos.Value = Nothing
		c_VidStaz.Value = Nothing
		t_stazGod.Value = 0
		t_StazMeseci.Value = 0
		t_Tel.Text = ""
		t_email.Text = ""
		t_Smetka.Text = ""
		t_deponent.Text = ""
		C_vidRabOdnos.Value = Nothing
		t_Procent.Value = 100


		c_pddOrgan.Value = Nothing
		c_BolDataOD.Text = Nothing
		c_BolDataDO.Text = Nothing
		c_oznakaZO.Value = Nothing
		C_koeficient.Value = Nothing
		t_Klasen.Value = 0
		t_Uslovirab.Value = 0
		t_KomParalel.Value = 0
		t_Procent.Value = 100
		T_sindikat.Value = 0
		t_Sponzorstva.Value = 0
		t_sudzab.Value = 0
		t_osiguruvanje.Value = 0
		t_odbDrugi.Value = 0
		t_nocRabCas.Value = 0
		t_nocRabotaIznos.Value = 0
		t_casa.Value = 0

		c_F1Datum.Value = Nothing
		C_Vid_PromenaF1.Value = Nothing

		c_Vred_Koef.Value = Nothing

	End Sub

	''' <summary>
	''' The ID is concatenated into the query. Fields are filled only when exactly one row comes
	''' back, so an unknown ID leaves the form cleared. Values are read by column position, so
	''' adding a column to the SELECT shifts every index after it.
	''' </summary>
	Sub mbush_Fushat(ByVal firmaid As Integer, ByVal puntorID As Integer)

		pasterfushat()

		Dim str As String = " SELECT Vrb_ID, Vrb_OrgEd, Vrb_Emri, Vrb_Mbiemri, Vrb_Adresa, Vrb_EMBG, Vrb_Pol, Vrb_Nacional, Vrb_Funkcija" &
			", Vrb_Mesto, Vrb_Opstina, Vrb_Skola, Vrb_RabotnaZadaca, Vrb_Data_Vrab, Vrb_Data_Prestanok, Vrb_Vid_Rab_Odnos, Vrb_Vid_Staz," &
			"  Vrb_Staz_God, Vrb_Staz_Mes, Vrb_Tel, Vrb_email, Vrb_Smetka, Vrb_Deponent, Vrb_Proc_Plac, Vrb_F_Osl_PDD, Vrb_F_Osl_PDD_Oznaka," &
			" Vrb_F_Bol_OD, Vrb_F_Bol_DO, Vrb_F_OznZO, Vrb_G_Koeficient, Vrb_G_Usl_Rabota, Vrb_G_Klas_Rak, Vrb_G_Komb_Par, " &
			" Vrb_G_Odb_Sind, Vrb_G_Odb_Sponz, Vrb_G_Odb_SudZabrana, Vrb_G_Odb_Osiguruvanje, Vrb_G_Odb_Drugo, Vrb_G_NocRabCas, Vrb_G_NocRabProc," &
			" Vrb_G_Casa, Vrb_F_Bol_Procent, (SELECT SUM(plt_g_odbitoci.OdbSuma) from plt_g_odbitoci " &
			"Where plt_g_odbitoci.OdbFirmaID" &
			" = plt_vraboteni.Vrb_Firma and  plt_g_odbitoci.OdbEMGB = plt_vraboteni.Vrb_EMBG), Vrb_G_ObrF1, Vrb_G_ObrF1Datum, Vrb_VredKoef FROM plt_vraboteni " &
			" WHERE plt_vraboteni.Vrb_ID = " & puntorID

		Try
			Using conn As MySqlConnection = New MySqlConnection(sqlserver)
			Dim DA As MySql.Data.MySqlClient.MySqlDataAdapter
			Dim Ds As DataTable = New DataTable()
			conn.Open()
			Ds.Clear()
			Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand()

			DA = New MySql.Data.MySqlClient.MySqlDataAdapter(str, conn)
			DA.Fill(Ds)
			conn.Close()

			If Ds.Rows.Count = 1 Then
				' fixdbnull turns NULLs into "" for text and combo values. Columns 15 and 16 are
				' assigned raw, so a NULL there reaches the control as DBNull.
				T_sifra.Text = fixdbnull(Ds.Rows(0)(0))
				t_deled.Text = fixdbnull(Ds.Rows(0)(1))
				t_Ime.Text = fixdbnull(Ds.Rows(0)(2))
				t_prezime.Text = fixdbnull(Ds.Rows(0)(3))
				t_adresa.Text = fixdbnull(Ds.Rows(0)(4))
				t_embg.Text = fixdbnull(Ds.Rows(0)(5))
				C_pol.Value = fixdbnull(Ds.Rows(0)(6))
				c_nacional.Value = fixdbnull(Ds.Rows(0)(7))
				C_funkcija.Value = fixdbnull(Ds.Rows(0)(8))
				T_Mesto.Text = fixdbnull(Ds.Rows(0)(9))
				C_opstina.Value = fixdbnull(Ds.Rows(0)(10))
				C_Skola.Value = fixdbnull(Ds.Rows(0)(11))
				t_RabZadaca.Text = fixdbnull(Ds.Rows(0)(12))
				c_DataVrabot.Text = fixdbnull(Ds.Rows(0)(13))
				c_dataPrest.Text = fixdbnull(Ds.Rows(0)(14))
				C_vidRabOdnos.Value = Ds.Rows(0)(15)
				c_VidStaz.Value = Ds.Rows(0)(16)
				t_stazGod.Value = NotNull(Ds.Rows(0)(17), 0)
				t_StazMeseci.Value = NotNull(Ds.Rows(0)(18), 0)
				t_Tel.Text = NotNull(Ds.Rows(0)(19), "")
				t_email.Text = NotNull(Ds.Rows(0)(20), "")
				t_Smetka.Text = NotNull(Ds.Rows(0)(21), "")
				t_deponent.Text = NotNull(Ds.Rows(0)(22), "")
				t_Procent.Value = NotNull(Ds.Rows(0)(23), 0)
				' c_pddOrgan takes index 25, Vrb_F_Osl_PDD_Oznaka. Index 24 is selected but not
				' read.
				c_pddOrgan.Value = NotNull(Ds.Rows(0)(25), 0)
				c_BolDataOD.Text = fixdbnull(Ds.Rows(0)(26))
				c_BolDataDO.Text = fixdbnull(Ds.Rows(0)(27))
				c_oznakaZO.Value = fixdbnull(Ds.Rows(0)(28))
				C_koeficient.Value = NotNull(Ds.Rows(0)(29), 0)
				t_Uslovirab.Value = NotNull(Ds.Rows(0)(30), 0)
				t_Klasen.Value = NotNull(Ds.Rows(0)(31), 0)
				t_KomParalel.Value = NotNull(Ds.Rows(0)(32), 0)
				T_sindikat.Value = NotNull(Ds.Rows(0)(33), 0)
				t_Sponzorstva.Value = NotNull(Ds.Rows(0)(34), 0)
				t_sudzab.Value = NotNull(Ds.Rows(0)(35), 0)
				t_osiguruvanje.Value = NotNull(Ds.Rows(0)(36), 0)
				' Index 42 is the subquery sum of plt_g_odbitoci amounts, not the Vrb_G_Odb_Drugo
				' column at index 37.
				t_odbDrugi.Value = NotNull(Ds.Rows(0)(42), 0)
				t_nocRabCas.Value = NotNull(Ds.Rows(0)(38), 0)
				t_nocRabotaIznos.Value = NotNull(Ds.Rows(0)(39), 0)
				t_casa.Value = NotNull(Ds.Rows(0)(40), 0)

				' Index 44 is Vrb_G_ObrF1Datum and 43 is Vrb_G_ObrF1, the reverse of the order of
				' these two lines.
				c_F1Datum.Value = fixdbnull(Ds.Rows(0)(44))
				C_Vid_PromenaF1.Value = fixdbnull(Ds.Rows(0)(43))

				c_Vred_Koef.Value = NotNull(Ds.Rows(0)(45), Nothing)

			End If

			DG.Focus()
			End Using

		Catch ex As Exception
			MsgBox(ex.ToString)
		End Try

	End Sub

	''' <summary>
	''' Returns String.Empty for DBNull and the Convert.ToString text for anything else. A Nothing
	''' argument is not DBNull and goes to Convert.ToString, which returns an empty string for it.
	''' </summary>
	Function fixdbnull(ByVal value As Object) As Object
		If value Is DBNull.Value Then
			Return String.Empty
		Else
			Return Convert.ToString(value)
		End If
	End Function

	''' <summary>
	''' This deletes one plt_vraboteni row by Vrb_ID. It builds its own connection string from the
	''' settings for the jalvelix_system database instead of using sqlserver.
	''' </summary>
	Sub Delete_Firma(ByVal ID As Integer)
		Dim str As String

		str = " DELETE FROM plt_vraboteni " & _
						" WHERE Vrb_ID=@Vrb_ID"

		Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand()

		Dim connstring As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password &
			"; Persist Security Info=True;database=jalvelix_system;"

		Try
			Using conn As MySqlConnection = New MySqlConnection(connstring)
			conn.Open()
			With sqlComm
				.CommandText = str
				.Connection = conn

				.Parameters.AddWithValue("@Vrb_ID", ID)

				.ExecuteNonQuery()
			End With
			conn.Close()
			End Using
		Catch ex As Exception
			MsgBox(ex.ToString)
		End Try
	End Sub

	Private Sub btn_Brisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Brisi.Click

		Dim brisi As Integer
		brisi = MessageBox.Show("Дали сте сигурни дека сакате да избришете фирма", "Внимание", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
		If brisi = DialogResult.Yes Then
			' The delete runs only when T_sifra has text, and that text is converted implicitly to
			' Integer for the ID. After Yes, the grid is reloaded and the form cleared even when
			' nothing was deleted. No changes nothing.
			If T_sifra.Text <> "" Then Delete_Firma(T_sifra.Text)
			mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
			pasterfushat()
		ElseIf brisi = DialogResult.No Then

		End If

	End Sub

	''' <summary>
	''' Starts a new entry with blank fields and BoniReadonlyJO instead of the read-only setup that
	''' a grid click applies.
	''' </summary>
	Private Sub btn_NovUpis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_NovUpis.Click

		pasterfushat()
		BoniReadonlyJO()


	End Sub

	Private Sub btn_copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_copy.Click

		Dim DataVrab As String
		Dim datapres As String
		Dim BolDataOD As String
		Dim BolDataDO As String
		Dim datae1 As String

		' A new record is inserted only when kontrollo passes, and the dates are converted only
		' then, as it refuses a date that is partly filled. Otherwise focus returns to t_deled and
		' nothing is written.
		If kontrollo() = True Then
			' The text ".." or "" counts as no date and is passed as Nothing. Any other text goes
			' through CDate, which parses by the current culture, and is rewritten as yyyy-MM-dd
			' for the database.
			If c_DataVrabot.Text = ".." Or c_DataVrabot.Text = "" Then
				DataVrab = Nothing
			Else
				DataVrab = Format(CDate(c_DataVrabot.Text), "yyyy-MM-dd")
			End If
			If c_dataPrest.Text = ".." Or c_dataPrest.Text = "" Then
				datapres = Nothing
			Else
				datapres = Format(CDate(c_dataPrest.Text), "yyyy-MM-dd")
			End If
			Dim datad1 As String = Nothing
			If c_BolDataOD.Text = ".." Or c_BolDataOD.Text = "" Then
				BolDataOD = Nothing
			Else
				BolDataOD = Format(CDate(c_BolDataOD.Text), "yyyy-MM-dd")
			End If
			If c_BolDataDO.Text = ".." Or c_BolDataDO.Text = "" Then
				BolDataDO = Nothing
			Else
				BolDataDO = Format(CDate(c_BolDataDO.Text), "yyyy-MM-dd")
			End If

			If c_F1Datum.Text = ".." Or c_F1Datum.Text = "" Then
				datae1 = Nothing
			Else
				datae1 = Format(CDate(c_F1Datum.Text), "yyyy-MM-dd")
			End If

			' datad1 is never assigned after being declared, so Insert_DB always receives Nothing
			' as its third date.
			Insert_DB(DataVrab, datapres, datad1, BolDataOD, BolDataDO, datae1)

			mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
			pasterfushat()
		Else
			t_deled.Focus()
			t_deled.Select()
		End If

	End Sub

#Region "vid staz"
	''' <summary>
	''' Only codes "0047" and "0041" unlock t_casa, and "0050" zeroes and locks it. Any other value
	''' leaves t_casa as it was.
	''' </summary>
	Private Sub c_VidStaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_VidStaz.Leave

		If c_VidStaz.Value = "0047" Then
			t_casa.ReadOnly = False
		ElseIf c_VidStaz.Value = "0041" Then
			t_casa.ReadOnly = False
		ElseIf c_VidStaz.Value = "0050" Then
			t_casa.Value = 0
			t_casa.ReadOnly = True
		End If

	End Sub

#End Region

	''' <summary>
	''' A double-click switches to BoniReadonlyJO. The click handler has already loaded the row for
	''' the same click.
	''' </summary>
	Private Sub DG_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG.DoubleClick

		BoniReadonlyJO()

	End Sub
End Class
