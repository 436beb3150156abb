' Loading fills the four payer fields through Nalozi_Vrednost, each with a My.Settings value
' passed as its third argument. Saving writes all four under the Nalogodavac section of the object
' from Nalozi_Ini, saves that object to Nalozi_Pateka, and closes the form.
Option Compare Text

''' <summary>
''' The payer of the payment orders (name, account, bank, tax number), kept in Nalozi.ini; the
''' firm's own data (My.Settings) until it is changed here.
''' </summary>
Partial Public Class F_Upis
    Inherits System.Windows.Forms.Form

    Private Sub F_Upis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        t_emri.Text = Nalozi_Vrednost("Nalogodavac", "Emri", My.Settings.Firma_Emri)
        t_smetka.Text = Nalozi_Vrednost("Nalogodavac", "Smetka", My.Settings.Firma_Ziro1)
        t_banka.Text = Nalozi_Vrednost("Nalogodavac", "Banka", My.Settings.Firma_Depo1)
        t_edb.Text = Nalozi_Vrednost("Nalogodavac", "EDB", My.Settings.Firma_EDB)
    End Sub

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        ' Only the name and account are required, and whitespace-only input counts as empty. The
        ' bank and tax number may be saved blank.
        If Trim(t_emri.Text) = "" OrElse Trim(t_smetka.Text) = "" Then
            MsgBox("Ве молиме внесете налогодавач и сметка.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Exit Sub
        End If
        Dim Ini As IniFile = Nalozi_Ini()
        Ini.SetKeyValue("Nalogodavac", "Emri", t_emri.Text)
        Ini.SetKeyValue("Nalogodavac", "Smetka", t_smetka.Text)
        Ini.SetKeyValue("Nalogodavac", "Banka", t_banka.Text)
        Ini.SetKeyValue("Nalogodavac", "EDB", t_edb.Text)
        ' The values set above reach disk only here. If Save throws, Me.Close is never reached and
        ' the form stays open.
        Ini.Save(Nalozi_Pateka())
        Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
