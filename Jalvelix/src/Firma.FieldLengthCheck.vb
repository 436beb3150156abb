Partial Public Class Firma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the text boxes in a fixed order against per-field maximum lengths. The first box over
    ''' its limit turns light salmon and False is returned at once, so boxes after it keep whatever
    ''' colour they had before; boxes already passed are reset to white.
    ''' </summary>
    Public Function kontrollo() As Boolean


        ' The limit is inclusive: 25 characters pass and 26 fail. Empty text has length 0 and
        ' passes.
        If txt_llog1.Text.Length > 25 Then
            txt_llog1.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_llog1.Appearance.BackColor = Color.White
        End If

        If txt_llog2.Text.Length > 25 Then
            txt_llog2.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_llog2.Appearance.BackColor = Color.White
        End If

        ' For example, a 14-character value here fails even when the first two boxes passed, and
        ' the boxes below it are not recoloured.
        If txt_numTatimor.Text.Length > 13 Then
            txt_numTatimor.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_numTatimor.Appearance.BackColor = Color.White
        End If

        If txt_nrAmz.Text.Length > 10 Then
            txt_nrAmz.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_nrAmz.Appearance.BackColor = Color.White
        End If

        If txt_dep1.Text.Length > 30 Then
            txt_dep1.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_dep1.Appearance.BackColor = Color.White
        End If

        If txt_dep2.Text.Length > 30 Then
            txt_dep2.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_dep2.Appearance.BackColor = Color.White
        End If

        If txt_log3.Text.Length > 30 Then
            txt_log3.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_log3.Appearance.BackColor = Color.White
        End If

        If txt_llog4.Text.Length > 30 Then
            txt_llog4.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_llog4.Appearance.BackColor = Color.White
        End If

        If txt_emrishkurt.Text.Length > 45 Then
            txt_emrishkurt.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_emrishkurt.Appearance.BackColor = Color.White
        End If

        ' Reached only when all nine boxes are within their limits, so each of them is now white.
        Return True
    End Function



End Class
