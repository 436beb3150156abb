' Writes one row into the mat_findok table from this form's fields and its grid DG, and provides
' three helpers that total grid rows by a rate value. Two insert variants exist, and they differ
' only in whether Mat_FinDok_Dob_NEDDV is written. Each insert method builds a parameterized
' INSERT and takes the 0, 5, 10 and 18 rate splits partly from form controls and partly from
' Kolona_Shuma over grid column 17. It then runs the statement on a connection opened from
' My.Settings.DBConnStr. The helpers scan every row of DG, select rows by the flags in columns 23
' and 24 and the value in column 15, and sum a product that uses column 4. Option Compare Text
' makes any String-to-String comparison in this file case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must be within 0..255. Both insert methods convert it with CByte before opening the
    ''' connection, so any other value throws before anything is written.
    ''' </summary>
    ''' <summary>
    ''' Written to Mat_FinDok_Analitika by both insert methods.
    ''' </summary>
    ''' <summary>
    ''' Written to Mat_FinDok_Dena.
    ''' </summary>


    Sub incizo_Fin_Dok_DDVMK(ByVal Pro1 As String, ByVal pro2 As String, ByVal pro3 As String, ByVal NrDok As Integer,
                       ByVal VlezIzlez As String, ByVal FIDB As String, ByVal Stavkii As Integer)
        ' Every exception raised inside this block is shown in full in a message box and then
        ' swallowed. That covers the CByte conversion, opening the connection, the Kolona_Shuma
        ' grid reads and the INSERT itself. The caller gets no return value or exception telling
        ' it whether the row was written.
        Try

            ' ''''BARANJE E DOKUMENTIT VO FINANSISKO

            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            ' The command is bound to the connection only inside the With block below, after the
            ' connection has been opened.
            Dim comm As New MySqlCommand

            Dim nPlatenoKesh As Byte
            nPlatenoKesh = CByte(Par_PlatenoKesh)
            Dim cmdText As String

            ' The column list and the VALUES list are matched by position, not by name. A column
            ' added to one list needs its placeholder at the same position in the other. In this
            ' variant Mat_FinDok_Dob_NEDDV is the last pair.
            cmdText = "INSERT INTO mat_findok ( Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Stavki, " &
            "Mat_FinDok_KontoPr1, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, Mat_FinDok_Dena, " &
            " Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos10DDV, " &
            " Mat_FinDok_Iznos18DDV, Mat_FinDok_IznosBezDDV, Mat_FinDok_Opis, Mat_FinDok_Marza, " &
            "Mat_FinDok_Osn0, Mat_FinDok_Osn5, Mat_FinDok_Osn10, " &
            " Mat_FinDok_Osn18,  Mat_FinDok_5_Marza, Mat_FinDok_5_ProdVred, Mat_FinDok_5_DDV, " &
            "Mat_FinDok_5_Vkupno, Mat_FinDok_10_Marza, Mat_FinDok_10_ProdVred, Mat_FinDok_10_DDV, " &
            "Mat_FinDok_10_Vkupno, Mat_FinDok_0_Marza, Mat_FinDok_0_ProdVred, Mat_FinDok_0_DDV, " &
            "Mat_FinDok_0_Vkupno, Mat_FinDok_18_Marza, Mat_FinDok_18_ProdVred, " &
            " Mat_FinDok_18_DDV, Mat_FinDok_18_Vkupno,  Mat_FinDok_660, Mat_FinDok_663, Mat_FinDok_669, " &
            "Mat_FinDok_669_Konto, Mat_FinDok_664005, Mat_FinDok_664010, Mat_FinDok_664018, " &
            "Mat_FinDok_FID, Mat_FinDok_VlezIzlez, Mat_FinDok_PlatenoKesh, Mat_FinDok_Analitika, Mat_FinDok_Arhiv_Br, Mat_FinDok_Dob_NEDDV  )  " &
            "VALUES (  @Mat_FinDok_TipDok, @Mat_FinDok_BrDok, @Mat_FinDok_DataDok, @Mat_FinDok_Stavki, @Mat_FinDok_KontoPr1, " &
            "@Mat_FinDok_Dobavuvac, @Mat_FinDok_BrFakturaVlez, @Mat_FinDok_Dena, " &
            " @Mat_FinDok_IznosSoDDV, @Mat_FinDok_Iznos5DDV, @Mat_FinDok_Iznos10DDV, " &
            " @Mat_FinDok_Iznos18DDV, @Mat_FinDok_IznosBezDDV, @Mat_FinDok_Opis, @Mat_FinDok_Marza, " &
            "@Mat_FinDok_Osn0, @Mat_FinDok_Osn5, @Mat_FinDok_Osn10, " &
            " @Mat_FinDok_Osn18,  @Mat_FinDok_5_Marza, @Mat_FinDok_5_ProdVred, @Mat_FinDok_5_DDV, " &
            "@Mat_FinDok_5_Vkupno, @Mat_FinDok_10_Marza, @Mat_FinDok_10_ProdVred, @Mat_FinDok_10_DDV, " &
            "@Mat_FinDok_10_Vkupno, @Mat_FinDok_0_Marza, @Mat_FinDok_0_ProdVred, @Mat_FinDok_0_DDV, " &
            "@Mat_FinDok_0_Vkupno, @Mat_FinDok_18_Marza, @Mat_FinDok_18_ProdVred, " &
            " @Mat_FinDok_18_DDV, @Mat_FinDok_18_Vkupno,  @Mat_FinDok_660, @Mat_FinDok_663, " &
            "@Mat_FinDok_669, @Mat_FinDok_669_Konto, @Mat_FinDok_664005, @Mat_FinDok_664010, " &
            "@Mat_FinDok_664018, @Mat_FinDok_FID, @Mat_FinDok_VlezIzlez, @Mat_FinDok_PlatenoKesh, @Mat_FinDok_Analitika, @Mat_FinDok_Arhiv_Br, @Mat_FinDok_Dob_NEDDV  ) "

            ' The connection is opened only after the command text is built and Par_PlatenoKesh
            ' has passed its Byte conversion. The Using block closes it whether or not
            ' ExecuteNonQuery succeeds.
            conn.Open()
            With comm
                .CommandText = cmdText
                .Connection = conn
                .Parameters.AddWithValue("@Mat_FinDok_TipDok", TipDok)
                .Parameters.AddWithValue("@Mat_FinDok_BrDok", NrDok)
                ' The date is sent as text in yyyy-MM-dd form rather than as a DateTime value, so
                ' the server receives an ISO-style date string regardless of the client's culture
                ' settings.
                .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(cmb_Data.Value, "yyyy-MM-dd"))
                ' Stavkii and NrDok come from the caller. The supplier account and invoice number
                ' are read directly from the form's text boxes.
                .Parameters.AddWithValue("@Mat_FinDok_Stavki", Stavkii)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr1", Pro1)
                .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", txt_Dob_Konto.Text)
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", txt_Faktura_BR.Text)
                .Parameters.AddWithValue("@Mat_FinDok_Dena", Par_Rok)
                .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", txt_Iznos_Faktura_SoDDB.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", txt_Vlezen_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos10DDV", txt_Vlezen_10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", txt_Vlezen_18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", txt_Iznos_faktura_Bez_DDV.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Opis", "")
                .Parameters.AddWithValue("@Mat_FinDok_Marza", 0)
                .Parameters.AddWithValue("@Mat_FinDok_Osn0", Vkup_Osn0.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn5", Vkup_Osn5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn10", Vkup_Osn10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn18", vkup_Osn18.Value)
                ' For each rate, Marza is Kolona_Shuma(17, rate), ProdVred is Marza plus that
                ' rate's Osn total, and Vkupno is ProdVred plus that rate's Vkalk total. For
                ' example, a margin of 10 with Vkup_Osn5 at 100 and V_Vkalk5 at 5.5 gives ProdVred
                ' 110 and Vkupno 115.5. Each call rescans the whole grid, so DG must not change
                ' while these parameters are being built.
                .Parameters.AddWithValue("@Mat_FinDok_5_Marza", Kolona_Shuma(17, 5))
                .Parameters.AddWithValue("@Mat_FinDok_5_ProdVred", Kolona_Shuma(17, 5) + Vkup_Osn5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_5_DDV", V_Vkalk5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_5_Vkupno", Kolona_Shuma(17, 5) + Vkup_Osn5.Value + V_Vkalk5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_10_Marza", Kolona_Shuma(17, 10))
                .Parameters.AddWithValue("@Mat_FinDok_10_ProdVred", Kolona_Shuma(17, 10) + Vkup_Osn10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_10_DDV", V_Vkalk10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_10_Vkupno", Kolona_Shuma(17, 10) + Vkup_Osn10.Value + V_Vkalk10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_18_Marza", Kolona_Shuma(17, 18))
                .Parameters.AddWithValue("@Mat_FinDok_18_ProdVred", Kolona_Shuma(17, 18) + vkup_Osn18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_18_DDV", V_Vkalk18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_18_Vkupno", Kolona_Shuma(17, 18) + vkup_Osn18.Value + V_Vkalk18.Value)
                ' The 0 rate has no Vkalk control. Its DDV is a fixed 0, so its Vkupno is simply
                ' Marza plus Vkup_Osn0.
                .Parameters.AddWithValue("@Mat_FinDok_0_Marza", Kolona_Shuma(17, 0))
                .Parameters.AddWithValue("@Mat_FinDok_0_ProdVred", Kolona_Shuma(17, 0) + Vkup_Osn0.Value)
                .Parameters.AddWithValue("@Mat_FinDok_0_DDV", 0)
                .Parameters.AddWithValue("@Mat_FinDok_0_Vkupno", Kolona_Shuma(17, 0) + Vkup_Osn0.Value)
                ' Mat_FinDok_660 and Mat_FinDok_663 both receive V_Vkupno.
                .Parameters.AddWithValue("@Mat_FinDok_660", V_Vkupno.Value)
                .Parameters.AddWithValue("@Mat_FinDok_663", V_Vkupno.Value)
                .Parameters.AddWithValue("@Mat_FinDok_669", V_Marza.Value)
                .Parameters.AddWithValue("@Mat_FinDok_669_Konto", Par_669Konto)
                ' The three 6640xx columns repeat the same V_Vkalk5, V_Vkalk10 and V_Vkalk18
                ' values already sent as the per-rate DDV amounts above.
                .Parameters.AddWithValue("@Mat_FinDok_664005", V_Vkalk5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_664010", V_Vkalk10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_664018", V_Vkalk18.Value)
                ' This name and the KontoPr3 names below have no matching placeholder in the
                ' command text.
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2Vkupno", "")
                .Parameters.AddWithValue("@Mat_FinDok_FID", FIDB)
                .Parameters.AddWithValue("@Mat_FinDok_VlezIzlez", VlezIzlez)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3", "")
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3Vkupno", 0)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_5", 0)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_18", 0)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_0", 0)
                ' The value sent is Par_PlatenoKesh itself, not the converted Byte held in
                ' nPlatenoKesh.
                .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", Par_PlatenoKesh)
                .Parameters.AddWithValue("@Mat_FinDok_Analitika", Par_Analitika)
                .Parameters.AddWithValue("@Mat_FinDok_Arhiv_Br", "")
                ' Mat_FinDok_Dob_NEDDV stores the inverse of the option. Opt_Dob_ddv equal to 0
                ' writes 1, and any other value writes 0.
                If Opt_Dob_ddv.Value = 0 Then
                    .Parameters.AddWithValue("@Mat_FinDok_Dob_NEDDV", 1)
                Else
                    .Parameters.AddWithValue("@Mat_FinDok_Dob_NEDDV", 0)

                End If

                ' Exactly one row is inserted per call. Nothing here reads back a generated key or
                ' checks the affected-row count.
                .ExecuteNonQuery()

            End With
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Performs the same insert as incizo_Fin_Dok_DDVMK with identical parameter values, except
    ''' that Mat_FinDok_Dob_NEDDV is left out of both the column list and the parameters, so
    ''' Opt_Dob_ddv is never read. Changes to the shared columns need to be made in both methods to
    ''' keep the two variants consistent.
    ''' </summary>
    Sub incizo_Fin_Dok_NO_DDVMK(ByVal Pro1 As String, ByVal pro2 As String, ByVal pro3 As String, ByVal NrDok As Integer,
                       ByVal VlezIzlez As String, ByVal FIDB As String, ByVal Stavkii As Integer)
        ' As in the first variant, failures are only reported through a message box and are not
        ' rethrown.
        Try

            ' ''''BARANJE E DOKUMENTIT VO FINANSISKO

            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim comm As New MySqlCommand

            Dim nPlatenoKesh As Byte
            nPlatenoKesh = CByte(Par_PlatenoKesh)
            Dim cmdText As String

            ' Column and placeholder lists must stay in the same order. This variant ends at
            ' Mat_FinDok_Arhiv_Br.
            cmdText = "INSERT INTO mat_findok ( Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Stavki, " &
            "Mat_FinDok_KontoPr1, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, Mat_FinDok_Dena, " &
            " Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos10DDV, " &
            " Mat_FinDok_Iznos18DDV, Mat_FinDok_IznosBezDDV, Mat_FinDok_Opis, Mat_FinDok_Marza, " &
            "Mat_FinDok_Osn0, Mat_FinDok_Osn5, Mat_FinDok_Osn10, " &
            " Mat_FinDok_Osn18,  Mat_FinDok_5_Marza, Mat_FinDok_5_ProdVred, Mat_FinDok_5_DDV, " &
            "Mat_FinDok_5_Vkupno, Mat_FinDok_10_Marza, Mat_FinDok_10_ProdVred, Mat_FinDok_10_DDV, " &
            "Mat_FinDok_10_Vkupno, Mat_FinDok_0_Marza, Mat_FinDok_0_ProdVred, Mat_FinDok_0_DDV, " &
            "Mat_FinDok_0_Vkupno, Mat_FinDok_18_Marza, Mat_FinDok_18_ProdVred, " &
            " Mat_FinDok_18_DDV, Mat_FinDok_18_Vkupno,  Mat_FinDok_660, Mat_FinDok_663, Mat_FinDok_669, " &
            "Mat_FinDok_669_Konto, Mat_FinDok_664005, Mat_FinDok_664010, Mat_FinDok_664018, " &
            "Mat_FinDok_FID, Mat_FinDok_VlezIzlez, Mat_FinDok_PlatenoKesh, Mat_FinDok_Analitika, Mat_FinDok_Arhiv_Br  )  " &
            "VALUES (  @Mat_FinDok_TipDok, @Mat_FinDok_BrDok, @Mat_FinDok_DataDok, @Mat_FinDok_Stavki, @Mat_FinDok_KontoPr1, " &
            "@Mat_FinDok_Dobavuvac, @Mat_FinDok_BrFakturaVlez, @Mat_FinDok_Dena, " &
            " @Mat_FinDok_IznosSoDDV, @Mat_FinDok_Iznos5DDV, @Mat_FinDok_Iznos10DDV, " &
            " @Mat_FinDok_Iznos18DDV, @Mat_FinDok_IznosBezDDV, @Mat_FinDok_Opis, @Mat_FinDok_Marza, " &
            "@Mat_FinDok_Osn0, @Mat_FinDok_Osn5, @Mat_FinDok_Osn10, " &
            " @Mat_FinDok_Osn18,  @Mat_FinDok_5_Marza, @Mat_FinDok_5_ProdVred, @Mat_FinDok_5_DDV, " &
            "@Mat_FinDok_5_Vkupno, @Mat_FinDok_10_Marza, @Mat_FinDok_10_ProdVred, @Mat_FinDok_10_DDV, " &
            "@Mat_FinDok_10_Vkupno, @Mat_FinDok_0_Marza, @Mat_FinDok_0_ProdVred, @Mat_FinDok_0_DDV, " &
            "@Mat_FinDok_0_Vkupno, @Mat_FinDok_18_Marza, @Mat_FinDok_18_ProdVred, " &
            " @Mat_FinDok_18_DDV, @Mat_FinDok_18_Vkupno,  @Mat_FinDok_660, @Mat_FinDok_663, " &
            "@Mat_FinDok_669, @Mat_FinDok_669_Konto, @Mat_FinDok_664005, @Mat_FinDok_664010, " &
            "@Mat_FinDok_664018, @Mat_FinDok_FID, @Mat_FinDok_VlezIzlez, @Mat_FinDok_PlatenoKesh, @Mat_FinDok_Analitika, @Mat_FinDok_Arhiv_Br  ) "

            ' Opening happens after the Byte conversion of Par_PlatenoKesh. A value outside 0..255
            ' therefore fails before any connection is made.
            conn.Open()
            With comm
                .CommandText = cmdText
                .Connection = conn
                .Parameters.AddWithValue("@Mat_FinDok_TipDok", TipDok)
                .Parameters.AddWithValue("@Mat_FinDok_BrDok", NrDok)
                ' The document date is sent as a yyyy-MM-dd string, the same as in the other
                ' variant.
                .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(cmb_Data.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_FinDok_Stavki", Stavkii)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr1", Pro1)
                .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", txt_Dob_Konto.Text)
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", txt_Faktura_BR.Text)
                .Parameters.AddWithValue("@Mat_FinDok_Dena", Par_Rok)
                .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", txt_Iznos_Faktura_SoDDB.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", txt_Vlezen_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos10DDV", txt_Vlezen_10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", txt_Vlezen_18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", txt_Iznos_faktura_Bez_DDV.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Opis", "")
                .Parameters.AddWithValue("@Mat_FinDok_Marza", 0)
                .Parameters.AddWithValue("@Mat_FinDok_Osn0", Vkup_Osn0.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn5", Vkup_Osn5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn10", Vkup_Osn10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn18", vkup_Osn18.Value)
                ' The same Marza, ProdVred and Vkupno derivations are used as in the first
                ' variant, each rescanning DG through Kolona_Shuma.
                .Parameters.AddWithValue("@Mat_FinDok_5_Marza", Kolona_Shuma(17, 5))
                .Parameters.AddWithValue("@Mat_FinDok_5_ProdVred", Kolona_Shuma(17, 5) + Vkup_Osn5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_5_DDV", V_Vkalk5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_5_Vkupno", Kolona_Shuma(17, 5) + Vkup_Osn5.Value + V_Vkalk5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_10_Marza", Kolona_Shuma(17, 10))
                .Parameters.AddWithValue("@Mat_FinDok_10_ProdVred", Kolona_Shuma(17, 10) + Vkup_Osn10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_10_DDV", V_Vkalk10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_10_Vkupno", Kolona_Shuma(17, 10) + Vkup_Osn10.Value + V_Vkalk10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_18_Marza", Kolona_Shuma(17, 18))
                .Parameters.AddWithValue("@Mat_FinDok_18_ProdVred", Kolona_Shuma(17, 18) + vkup_Osn18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_18_DDV", V_Vkalk18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_18_Vkupno", Kolona_Shuma(17, 18) + vkup_Osn18.Value + V_Vkalk18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_0_Marza", Kolona_Shuma(17, 0))
                .Parameters.AddWithValue("@Mat_FinDok_0_ProdVred", Kolona_Shuma(17, 0) + Vkup_Osn0.Value)
                ' The 0 rate again carries a fixed DDV of 0.
                .Parameters.AddWithValue("@Mat_FinDok_0_DDV", 0)
                .Parameters.AddWithValue("@Mat_FinDok_0_Vkupno", Kolona_Shuma(17, 0) + Vkup_Osn0.Value)
                .Parameters.AddWithValue("@Mat_FinDok_660", V_Vkupno.Value)
                .Parameters.AddWithValue("@Mat_FinDok_663", V_Vkupno.Value)
                .Parameters.AddWithValue("@Mat_FinDok_669", V_Marza.Value)
                .Parameters.AddWithValue("@Mat_FinDok_669_Konto", Par_669Konto)
                .Parameters.AddWithValue("@Mat_FinDok_664005", V_Vkalk5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_664010", V_Vkalk10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_664018", V_Vkalk18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2Vkupno", "")
                .Parameters.AddWithValue("@Mat_FinDok_FID", FIDB)
                .Parameters.AddWithValue("@Mat_FinDok_VlezIzlez", VlezIzlez)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3", "")
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3Vkupno", 0)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_5", 0)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_18", 0)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_0", 0)
                .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", Par_PlatenoKesh)
                .Parameters.AddWithValue("@Mat_FinDok_Analitika", Par_Analitika)
                .Parameters.AddWithValue("@Mat_FinDok_Arhiv_Br", "")
                ' This runs the single INSERT without the supplier flag column.
                .ExecuteNonQuery()

            End With
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Sums column kolona times column 4 over rows whose flags in columns 23 and 24 are both False
    ''' and whose column 15 equals tatimi, then passes the total through rumb. The insert methods
    ''' always pass kolona 17 and tatimi 0, 5, 10 or 18. For example, rows (17=2.5, 4=4, 15=5) and
    ''' (17=3, 4=2, 15=18) give 10 for tatimi 5 and 6 for tatimi 18. The return type is undeclared,
    ''' so callers receive Object.
    ''' </summary>
    Public Function Kolona_Shuma(ByVal kolona As Byte, ByVal tatimi As Double)
        Dim l As Double = 0
        ' With no rows the loop is skipped and rumb receives 0.
        If DG.Rows.Count > 0 Then
            For X As Integer = 0 To DG.Rows.Count - 1
                ' The cell values are compared late-bound. AndAlso stops at the first failing
                ' test, so the rate cell is read only for rows that are unflagged in both columns.
                If DG.Item(23, X).Value = False AndAlso DG.Item(24, X).Value = False AndAlso DG.Item(15, X).Value = tatimi Then
                    ' CDbl throws on a cell that cannot be converted, such as an empty string.
                    ' Called from the insert methods, that exception lands in their Catch and the
                    ' insert is not run.
                    l += CDbl(DG.Item(kolona, X).Value) * CDbl(DG.Item(4, X).Value)
                End If
            Next
        End If
        ' The raw sum is not returned; the result always goes through rumb.
        Return rumb(l)
    End Function
    ''' <summary>
    ''' Totals column 4 times column 9 over rows flagged True in column 23 at the given rate,
    ''' ignoring column 24. Rows skipped by Kolona_Shuma because of column 23 are counted here.
    ''' </summary>
    Public Function Kolona_Shuma_010(ByVal tatimi As Double)
        Dim l As Double = 0
        If DG.Rows.Count > 0 Then
            For X As Integer = 0 To DG.Rows.Count - 1
                If DG.Item(23, X).Value = True AndAlso DG.Item(15, X).Value = tatimi Then
                    ' Unlike the other two helpers, this multiplies the cell values late-bound
                    ' without CDbl, so the runtime decides how the cell types are converted.
                    l += DG.Item(4, X).Value * DG.Item(9, X).Value
                End If
            Next
        End If
        ' The result goes through rumb like the other helpers.
        Return rumb(l)
    End Function
    ''' <summary>
    ''' Totals column 4 times column 9 over rows flagged True in column 24 at the given rate,
    ''' ignoring column 23. A row flagged in both 23 and 24 is counted here and in Kolona_Shuma_010.
    ''' </summary>
    Public Function Kolona_Shuma_Usl(ByVal tatimi As Double)
        Dim l As Double = 0
        If DG.Rows.Count > 0 Then
            For X As Integer = 0 To DG.Rows.Count - 1
                If DG.Item(24, X).Value = True AndAlso DG.Item(15, X).Value = tatimi Then
                    ' Both factors are converted with CDbl, so a non-numeric cell in a selected
                    ' row throws.
                    l += CDbl(DG.Item(4, X).Value) * CDbl(DG.Item(9, X).Value)
                End If
            Next
        End If
        ' The result goes through rumb like the other helpers.
        Return rumb(l)
    End Function

End Class
