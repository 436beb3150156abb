' Edits a set of text fields, two numeric sizes and an optional image that are kept in
' My.Settings. On load, lexo copies the stored values into the controls. The save button first
' stores the picture as a 200x100 PNG in an images folder named by a timestamp from Krijo_FID and
' records its path, then incizo writes the controls back and persists them before a backup call
' and close. Closing any other way leaves the settings untouched.
Option Compare Text

Public Class Par_Llogaria_Forma

    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click
        ' Nothing is written back to My.Settings on this path, so any edits made on the form are
        ' discarded.
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub lexo()

        t_titulli1.Text = My.Settings.llog_titulli1
        t_titulli2.Text = My.Settings.llog_titulli2

        t_nentitulli1.Text = My.Settings.llog_nentitulli1
        T_nentitulli2.Text = My.Settings.llog_nentitulli2

        t_llogaria.Text = My.Settings.llog_lognr
        t_perdoruesi.Text = My.Settings.llog_perdoruesi

        t_data.Text = My.Settings.llog_data
        t_ora.Text = My.Settings.llog_ora
        t_nr.Text = My.Settings.llog_nr
        t_art.Text = My.Settings.llog_artikulli
        t_sasia.Text = My.Settings.llog_sasia
        t_cmimi.Text = My.Settings.llog_cmimi
        t_Shuma.Text = My.Settings.llog_shuma
        T_arka.Text = My.Settings.llog_arka
        t_shumagjith.Text = My.Settings.llog_shumagjith

        t_lloggjat.Value = My.Settings.llog_gjatsia
        t_lloggjersi.Value = My.Settings.llog_gjeresia


        ' An empty or missing stored path clears the picture instead of letting Image.FromFile
        ' throw on a file that no longer exists.
        If My.Settings.Llog_PicBox = Nothing OrElse Not System.IO.File.Exists(My.Settings.Llog_PicBox) Then
            Pic_Box.Image = Nothing
        Else
            Pic_Box.Image = Image.FromFile(My.Settings.Llog_PicBox)
        End If
    End Sub

    Private Sub incizo()

        My.Settings.llog_titulli1 = t_titulli1.Text
        My.Settings.llog_titulli2 = t_titulli2.Text

        My.Settings.llog_nentitulli1 = t_nentitulli1.Text
        My.Settings.llog_nentitulli2 = T_nentitulli2.Text

        My.Settings.llog_lognr = t_llogaria.Text
        My.Settings.llog_perdoruesi = t_perdoruesi.Text

        My.Settings.llog_data = t_data.Text
        My.Settings.llog_ora = t_ora.Text
        My.Settings.llog_nr = t_nr.Text
        My.Settings.llog_artikulli = t_art.Text
        My.Settings.llog_sasia = t_sasia.Text
        My.Settings.llog_cmimi = t_cmimi.Text
        My.Settings.llog_shuma = t_Shuma.Text
        My.Settings.llog_arka = T_arka.Text
        My.Settings.llog_shumagjith = t_shumagjith.Text

        ' CInt rounds half to even, so a length of 80.5 is stored as 80 and 81.5 as 82, while the
        ' width keeps its fraction as a Double.
        My.Settings.llog_gjatsia = CInt(t_lloggjat.Value)
        My.Settings.llog_gjeresia = CDbl(t_lloggjersi.Value)
        ' Without Save the assignments above would last only for the current run.
        My.Settings.Save()

    End Sub

    Private Sub Par_Llogaria_Forma_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call lexo()
    End Sub
    Public Sub OpenImage()
        Me.OpenFileDialog1.FileName = ""
        ' Cancelling the dialog leaves both the current picture and the path label unchanged.
        If OpenFileDialog1.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim fullPathName As String = OpenFileDialog1.FileName
        ' The new image is assigned before the old one is disposed, so the picture box never shows
        ' a disposed image, and if FromFile throws the old picture stays.
        Dim oldImage As Image = Me.Pic_Box.Image
        Me.Pic_Box.Image = Image.FromFile(fullPathName)
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Me.lbl_PicSelect.Text = fullPathName

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Clearing the picture makes the save button store Nothing as the image path.
        Pic_Box.Image = Nothing
    End Sub

    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        If Pic_Box.Image Is Nothing Then
            My.Settings.Llog_PicBox = Nothing
        Else

            If System.IO.Directory.Exists(Variables.AppStartup & "\images\") = False Then
                System.IO.Directory.CreateDirectory(Variables.AppStartup & "\images\")
            End If

            Dim sourceFile As String, strFID As String
            Dim myString As String

            Try

                ' The name has one-second resolution, so two saves within the same second write to
                ' the same file.
                strFID = Krijo_FID()

                sourceFile = lbl_PicSelect.Text
                myString = Variables.AppStartup & "\images\" & strFID & ".png"


                Using img As System.Drawing.Image = ResizeImage(Pic_Box.Image, 200, 100)

                img.Save(myString, Drawing.Imaging.ImageFormat.Png)
                End Using

                ' Reached only if the PNG was written; any exception is swallowed by the empty
                ' Catch, and the previously stored path is kept.
                My.Settings.Llog_PicBox = myString

            Catch ex As Exception
            End Try

        End If

        ' This runs after the image path is set so that the Save inside incizo persists the new
        ' path too.
        Call incizo()
        Call Settings_Krijo_Beckup()

        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call OpenImage()
    End Sub

    ''' <summary>
    ''' Stretches the source to exactly the given size without keeping its aspect ratio; the caller
    ''' owns the returned bitmap and must dispose it.
    ''' </summary>
    Private Function ResizeImage(ByVal sourceImage As Image, ByVal newWidth As Integer, ByVal newHeight As Integer) As System.Drawing.Bitmap
        ' make a new empty bitmap
        Dim bitmap As New Bitmap(newWidth, newHeight)
        Using graphic As Graphics = Graphics.FromImage(bitmap)

            ' set the scaling method
            graphic.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

            ' copy the old one into the new one, scaling as appropriate
            graphic.DrawImage(sourceImage, 0, 0, newWidth, newHeight)
        End Using

        ' return the new image
        Return bitmap
    End Function
    ''' <summary>
    ''' Builds a fourteen-digit local timestamp in yyyyMMddHHmmss order by formatting the current
    ''' time and stripping the dashes, space and colons.
    ''' </summary>
    Function Krijo_FID() As String
        Dim fileId As String

        fileId = Now.ToString("yyyy-MM-dd HH:mm:ss")

        fileId = fileId.Replace("-", "")
        fileId = fileId.Replace(" ", "")
        fileId = fileId.Replace(":", "")

        Krijo_FID = fileId

    End Function
End Class
