' Stores product images and builds product barcodes for this form. Each of the four setpicture
' methods either encodes its PictureBox image as a 42x42 PNG thumbnail and writes it to the
' matching Art_DekFoto column of the Art row with the given Art_ID, or binds Nothing to that
' column when the box is empty. Each call opens and closes its own MySqlConnection, so the methods
' share no database state and may run in any order. Leaving the code box pads the code to five
' digits, looks it up, and joins it with kon_boja, the size and the group into the barcode shown
' in txt_Bkode. Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Kat_Art_NewPar_Butik
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Held at form level because t_kon_Sifra_Leave puts it into the barcode between the fixed "1"
    ''' and the padded size. Its text is inserted as it stands, without padding.
    ''' </summary>
    Dim kon_boja As String

    ''' <summary>
    ''' The branch depends only on whether PictureBox1 holds an image. Exceptions outside the two
    ''' MySqlException handlers, such as from resizing or encoding, reach the outer Try, which does
    ''' nothing with them, so the caller sees a normal return.
    ''' </summary>
    Public Sub setpicture1(ByVal Art_ID As String)
        Try
            Dim strSQL As String
            Dim comm As MySqlCommand

            Dim con As New MySqlConnection(My.Settings.DBConnStr)
            If PictureBox1.Image Is Nothing Then
                Try
                    ' The parameter is bound to Nothing rather than to bytes, so this branch
                    ' writes no image data to Art_DekFoto1.
                    Dim bytes As String = Nothing
                    con.Open()

                    strSQL = "UPDATE Art SET Art_DekFoto1=@Art_DekFoto1  WHERE Art_ID=@Art_ID"
                    comm = New MySqlCommand(strSQL, con)
                    comm.Parameters.AddWithValue("@Art_DekFoto1", bytes)
                    comm.Parameters.AddWithValue("@Art_ID", Art_ID)
                    comm.ExecuteNonQuery()
                    con.Close()

                Catch ex As MySqlException
                    ' The database error is shown to the user, and the method then returns
                    ' normally.
                    MsgBox(ex.Message & "1")
                Finally
                    ' Finally closes the connection even when ExecuteNonQuery throws. An ADO.NET
                    ' connection may be closed again after the Close above, so the success path
                    ' runs both without error.
                    con.Close()
                End Try
            Else
                Dim ms As New System.IO.MemoryStream
                ' Only the 42 by 42 thumbnail is stored, never the full image. It is disposed
                ' right after Save because its PNG bytes are now in ms.
                Dim ThumbNail1 As Image = ResizeImage(PictureBox1.Image, 42, 42)
                ThumbNail1.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                ThumbNail1.Dispose()
                ' ToArray returns the whole PNG written to ms as a byte array. That array is bound
                ' as the column value, so ms can be closed before the upload.
                Dim bytes() As Byte = ms.ToArray()
                Dim fileSize As UInteger
                fileSize = ms.Length()
                ms.Close()

                Try
                    con.Open()

                    ' The UPDATE matches on Art_ID. If no row has that ID, nothing changes and no
                    ' error is raised.
                    strSQL = "UPDATE Art SET Art_DekFoto1=@Art_DekFoto1  WHERE Art_ID=@Art_ID"
                    comm = New MySqlCommand(strSQL, con)
                    comm.Parameters.AddWithValue("@Art_DekFoto1", bytes)
                    comm.Parameters.AddWithValue("@Art_ID", Art_ID)
                    comm.ExecuteNonQuery()
                    con.Close()

                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                Finally
                    con.Close()
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works the same as setpicture1, but uses PictureBox2 and the Art_DekFoto2 column.
    ''' </summary>
    Public Sub setpicture2(ByVal Art_ID As String)
        Try
            Dim strSQL As String
            Dim comm As MySqlCommand

            Dim con As New MySqlConnection(My.Settings.DBConnStr)
            If PictureBox2.Image Is Nothing Then
                Try
                    Dim bytes As String = Nothing
                    con.Open()

                    strSQL = "UPDATE Art SET Art_DekFoto2=@Art_DekFoto2  WHERE Art_ID=@Art_ID"
                    comm = New MySqlCommand(strSQL, con)
                    comm.Parameters.AddWithValue("@Art_DekFoto2", bytes)
                    comm.Parameters.AddWithValue("@Art_ID", Art_ID)
                    comm.ExecuteNonQuery()
                    con.Close()

                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                Finally
                    con.Close()
                End Try
            Else
                Dim ms As New System.IO.MemoryStream
                Dim ThumbNail1 As Image = ResizeImage(PictureBox2.Image, 42, 42)
                ThumbNail1.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                ThumbNail1.Dispose()
                Dim bytes() As Byte = ms.ToArray()
                Dim fileSize As UInteger
                fileSize = ms.Length()
                ms.Close()

                Try
                    con.Open()

                    strSQL = "UPDATE Art SET Art_DekFoto2=@Art_DekFoto2  WHERE Art_ID=@Art_ID"
                    comm = New MySqlCommand(strSQL, con)
                    comm.Parameters.AddWithValue("@Art_DekFoto2", bytes)
                    comm.Parameters.AddWithValue("@Art_ID", Art_ID)
                    comm.ExecuteNonQuery()
                    con.Close()

                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                Finally
                    con.Close()
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works the same as setpicture1, but uses PictureBox3 and the Art_DekFoto3 column.
    ''' </summary>
    Public Sub setpicture3(ByVal Art_ID As String)
        Try
            Dim strSQL As String
            Dim comm As MySqlCommand

            Dim con As New MySqlConnection(My.Settings.DBConnStr)
            If PictureBox3.Image Is Nothing Then
                Try
                    Dim bytes As String = Nothing
                    con.Open()

                    strSQL = "UPDATE Art SET Art_DekFoto3=@Art_DekFoto3  WHERE Art_ID=@Art_ID"
                    comm = New MySqlCommand(strSQL, con)
                    comm.Parameters.AddWithValue("@Art_DekFoto3", bytes)
                    comm.Parameters.AddWithValue("@Art_ID", Art_ID)
                    comm.ExecuteNonQuery()
                    con.Close()

                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                Finally
                    con.Close()
                End Try
            Else
                Dim ms As New System.IO.MemoryStream
                Dim ThumbNail1 As Image = ResizeImage(PictureBox3.Image, 42, 42)
                ThumbNail1.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                ThumbNail1.Dispose()
                Dim bytes() As Byte = ms.ToArray()
                Dim fileSize As UInteger
                fileSize = ms.Length()
                ms.Close()

                Try
                    con.Open()

                    strSQL = "UPDATE Art SET Art_DekFoto3=@Art_DekFoto3  WHERE Art_ID=@Art_ID"
                    comm = New MySqlCommand(strSQL, con)
                    comm.Parameters.AddWithValue("@Art_DekFoto3", bytes)
                    comm.Parameters.AddWithValue("@Art_ID", Art_ID)
                    comm.ExecuteNonQuery()
                    con.Close()

                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                Finally
                    con.Close()
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works the same as setpicture1, but uses PictureBox4 and the Art_DekFoto4 column.
    ''' </summary>
    Public Sub setpicture4(ByVal Art_ID As String)
        Try
            Dim strSQL As String
            Dim comm As MySqlCommand

            Dim con As New MySqlConnection(My.Settings.DBConnStr)
            If PictureBox4.Image Is Nothing Then
                Try
                    Dim bytes As String = Nothing
                    con.Open()

                    strSQL = "UPDATE Art SET Art_DekFoto4=@Art_DekFoto4  WHERE Art_ID=@Art_ID"
                    comm = New MySqlCommand(strSQL, con)
                    comm.Parameters.AddWithValue("@Art_DekFoto4", bytes)
                    comm.Parameters.AddWithValue("@Art_ID", Art_ID)
                    comm.ExecuteNonQuery()
                    con.Close()

                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                Finally
                    con.Close()
                End Try
            Else
                Dim ms As New System.IO.MemoryStream
                Dim ThumbNail1 As Image = ResizeImage(PictureBox4.Image, 42, 42)
                ThumbNail1.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                ThumbNail1.Dispose()
                Dim bytes() As Byte = ms.ToArray()
                Dim fileSize As UInteger
                fileSize = ms.Length()
                ms.Close()

                Try
                    con.Open()

                    strSQL = "UPDATE Art SET Art_DekFoto4=@Art_DekFoto4  WHERE Art_ID=@Art_ID"
                    comm = New MySqlCommand(strSQL, con)
                    comm.Parameters.AddWithValue("@Art_DekFoto4", bytes)
                    comm.Parameters.AddWithValue("@Art_ID", Art_ID)
                    comm.ExecuteNonQuery()
                    con.Close()

                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                Finally
                    con.Close()
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs every time focus leaves the group control, even when the value has not changed. The
    ''' value is converted with CInt before it is passed on.
    ''' </summary>
    Private Sub t_kon_grupa_Leave(sender As Object, e As EventArgs) Handles t_kon_grupa.Leave
        Kthe_NUmrat_Sipas_Grupes(CInt(t_kon_grupa.Value))
    End Sub

    Private Sub t_kon_Sifra_Leave(sender As Object, e As EventArgs) Handles t_kon_Sifra.Leave
        ' Only numeric text is padded, looked up and turned into a barcode. Any other text leaves
        ' kon_Sifra and txt_Bkode unchanged.
        If IsNumeric(t_kon_Sifra.Text) = True Then
            ' Pads to at least five digits, so "42" becomes "00042". Longer codes are kept as they
            ' are.
            t_kon_Sifra.Text = t_kon_Sifra.Text.PadLeft(5, "0"c)
            ' The lookup runs after padding, so it always receives the five-digit form of the
            ' code, the same value stored in kon_Sifra.
            kerko_egz_Sifr_Kon_New(t_kon_Sifra.Text)
            kon_Sifra = t_kon_Sifra.Text
            ' Barcode layout: code, then "1", then kon_boja, then the size padded to three digits,
            ' then the group padded to two. For example, code "00042", kon_boja "07", size "5" and
            ' group 3 give "00042"+"1"+"07"+"005"+"03" = "0004210700503".
            kon_barkod_ID = kon_Sifra & "1" & kon_boja & t_kon_golemina.Text.ToString.PadLeft(3, "0"c) & t_kon_grupa.Value.ToString.PadLeft(2, "0"c)
            txt_Bkode.Text = kon_barkod_ID
        Else
            ' Focus is sent back to the code box so the entry can be corrected; nothing is looked
            ' up or rebuilt for non-numeric text.
            t_kon_Sifra.Focus()
            t_kon_Sifra.Select()
        End If
    End Sub

    Private Sub UltraLabel13_Click(sender As Object, e As EventArgs) Handles UltraLabel13.Click

    End Sub
End Class
