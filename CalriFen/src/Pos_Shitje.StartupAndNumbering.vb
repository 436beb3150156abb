' Sets up a point-of-sale form from application settings and a MySQL database. fillimi_Formes sets
' the buttons, logo, date, cashier and till. It then calls mer_ProdMesto to fill the work-unit
' fields and Krijo_BrojDok to show the next receipt number. Krijo_BrojDok takes the highest saved
' number for a document type, save flag and till, and adds one. Option Compare Text makes string
' comparisons such as the program-type check case-insensitive.
Option Compare Text
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports CalriFen.GlobalFunctions
Imports System
Imports System.Data
Imports System.Management
Imports System.Threading
Imports ecr
Imports DunaComputers.Fiscal.Razvigorec
Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

#Region "ENUMS"

#End Region

#Region "VARIABLAT"


    ''' <summary>
    ''' Declared WithEvents so Handles clauses on this form can receive the scanner object's events.
    ''' </summary>
    Public WithEvents cCoreScannerClass As CoreScanner.CCoreScanner

#End Region

#Region "Pritja_parametrave"

    Public Property Par_PrejIspratnice() As Byte
        Get
            Return _Par_PrejIspratnice
        End Get
        Set(ByVal value As Byte)
            ' Save the value.
            _Par_PrejIspratnice = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the DataTable reference it is given, so the caller and this form share the
    ''' same table.
    ''' </summary>
    Public Property Par_TeDhenat() As DataTable
        Get
            Return _Par_TeDhenat
        End Get
        Set(ByVal Value As DataTable)
            ' Save the value.
            _Par_TeDhenat = Value
        End Set
    End Property




#End Region

    Private Sub fillimi_Formes()

        ' Because of Option Compare Text, "dic" also matches and disables the three buttons.
        If My.Settings.Prg_llojProgrami = "DIC" Then
            btn_F6.Enabled() = False
            btn_F9.Enabled() = False
            btn_F11.Enabled() = False
        End If


        ' Image.FromFile throws if AppStartup\<firm name>.jpg is missing, and this call has no
        ' Try. The file stays locked while the image is in use.
        pic_logo.Image = System.Drawing.Image.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")

        ' The value is a string in day.month.year, 24-hour time format.
        t_data.Value = String.Format("{0:dd.MM.yyyy HH:mm:ss}", Now)
        t_arketari.Text = My.Settings.App_User_login

        t_nrarkes.Text = My.Settings.Firma_Arka

        t_gjithsejt.Value = 0

        mer_ProdMesto(My.Settings.Firma_NjesiPune)

        If My.Settings.Fiskalna_tip = 0 Then
            btn_F5.Visible = False
        Else
            btn_F5.Visible = True
        End If

        ' The till text is converted implicitly to Integer here. Non-numeric text throws before
        ' Krijo_BrojDok's own error handling runs.
        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)

        'Shfaq kollonen e rabatit ne datagrid
        If My.Settings.Prg_Opt_Maloprodazba = 1 Then
            ' Assumes the grid has at least 19 columns. Column 17 is moved to display position 2.
            DG.Columns(17).Visible = True
            DG.Columns(18).Visible = True
            DG.Columns(17).DisplayIndex = 2
        End If

        txt_KlientEmri.Text = ""
        ' The default customer ID is looked up through kthe_Klient_ID right after it is set.
        txt_KlientID.Text = "120999"
        kthe_Klient_ID(txt_KlientID.Text)

        txt_rabat_Vkupno.Value = 0
        t_rabat_komplet.Value = 0


        If My.Settings.Prg_Work_Local_Server = 0 Then
            btn_refresh_Art.Enabled = False
            btn_refresh_Art.Visible = False
        Else
            btn_refresh_Art.Enabled = True
            btn_refresh_Art.Visible = True
        End If

        DG.Select()
        ' Needs at least one grid row; otherwise Rows(0) throws.
        DG.CurrentCell = DG.Rows(0).Cells(1)
        DG.Focus()

    End Sub

    Public Sub mer_ProdMesto(njesia As String)
        Dim mer_ProdMesto_sql As String
        Dim mer_ProdMesto_Dt As DataTable
        Dim Da As MySqlDataAdapter
        Dim DBConn As MySqlConnection
        Dim DBCmd As MySqlCommand
        Dim DBConnStr As String
        Try
            ' firma is cross-joined, so each matching unit row repeats once per firma row. The
            ' result is used only when exactly one row returns.
            mer_ProdMesto_sql = "SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri FROM  firma ," & _
           "  njesia_pune" & _
           " WHERE njesia_pune.NjesiaPune_Konto = @njesia; "

            mer_ProdMesto_Dt = New DataTable
            Try
                DBConnStr = My.Settings.DBConnStr

                DBConn = New MySqlConnection(DBConnStr)
                DBConn.Open()
                DBCmd = New MySqlCommand
                mer_ProdMesto_Dt.Clear()

                Da = New MySqlDataAdapter(mer_ProdMesto_sql, DBConn)
                Da.SelectCommand.Parameters.AddWithValue("@njesia", njesia)
                Da.Fill(mer_ProdMesto_Dt)

                DBConn.Close()
            Catch myerror As Exception
                ' On failure the table stays empty, so the work-unit text boxes keep their
                ' previous values.
                If DBConn IsNot Nothing Then DBConn.Close()
                MsgBox(myerror.ToString)

            End Try

            If mer_ProdMesto_Dt.Rows.Count = 1 Then
                t_ProdMesto.Text = mer_ProdMesto_Dt.Rows(0).Item(0)
                t_ProdMestoEmri.Text = mer_ProdMesto_Dt.Rows(0).Item(1)
            End If
        Catch myerror As Exception

            MsgBox(myerror.ToString)

        End Try
    End Sub

    Public Function Krijo_BrojDok(ByVal tipdok As String, ByVal tipsave As Integer, ByVal Arka_BR As Integer) As Integer
        Dim str_CDoc As DataTable
        Dim sql_str As String
        Dim Da As MySqlDataAdapter
        Dim DBConn As MySqlConnection
        Dim DBCmd As MySqlCommand


        Try
            ' MAX without GROUP BY always returns one row, and its value is NULL when nothing
            ' matches. tipsave and Arka_BR are concatenated into the SQL as numbers, while tipdok
            ' is a parameter.
            sql_str = " SELECT 0 as OE, MAX(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok ) FROM mat_stavki_out_kasa" & _
                " WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_TipDok = @tipdok AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = " & tipsave & _
                "  AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrKasa = " & Arka_BR & " ;"

            str_CDoc = New DataTable
            Try

                DBConn = New MySqlConnection(My.Settings.DBConnStr)
                DBConn.Open()
                DBCmd = New MySqlCommand
                str_CDoc.Clear()

                Da = New MySqlDataAdapter(sql_str, DBConn)
                Da.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)
                Da.Fill(str_CDoc)

                DBConn.Close()
            Catch myerror As Exception
                If DBConn IsNot Nothing Then DBConn.Close()
                MsgBox(myerror.ToString)

            End Try

            ' Example: a highest number of 41 gives 42, and no saved documents gives NULL and then
            ' 1. A count other than one only happens after a failed Fill, where Rows(0) throws and
            ' the outer Catch returns 1.
            If str_CDoc.Rows.Count = 1 Then

                If IsDBNull(str_CDoc.Rows(0).Item(1)) Then
                    Return 1
                Else
                    Return CInt(str_CDoc.Rows(0).Item(1)) + 1
                End If

            Else

                Return CInt(str_CDoc.Rows(0).Item(1)) + 1

            End If

        Catch myerror As Exception
            MsgBox(myerror.ToString)

            ' Any error shows a message and restarts numbering at 1.
            Return 1


        End Try

    End Function

End Class
