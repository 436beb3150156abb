' Declares the print form's viewer and E-Mail button, and the parameters a calling form sets
' before showing it. When the form loads, the Par_llojPrint name picks one print routine, and that
' routine fills ReportViewer1. Every parameter is a plain stored value with no checks. Callers
' must set them before Load runs, because the chosen routine reads them then. Option Compare Text
' makes string comparisons in this file ignore case, and that includes the Select Case on the
' layout name.
Option Compare Text
' Members that only CalriFen's copy of MatEX_Prodazba_Print holds, merged into the copy that is built
' (Jalvelix's; the other copy is left out of the build, README).



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MatEX_Prodazba_Print
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component list
        ' throws.
        Try
            ' components stays Nothing when the designer added no components, so the check avoids
            ' a null call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This releases the form and its controls, ReportViewer1 and Button1 among them.
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(797, 556)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Telerik.ReportViewer.WinForms.ZoomMode.FullPage
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(592, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "E-Mail"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MatEX_Prodazba_Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 556)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "MatEX_Prodazba_Print"
        Me.Text = "Print"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class attach to Button1 through Handles clauses.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Until a caller sets them, the string fields are Nothing, the Double is 0 and the Date is
    ''' Date.MinValue. The print routines read them as they are.
    ''' </summary>
    Private _par_Emri As String
    Private _Par_RPT_SQL2 As String
    Private _Par_RPT_SQL3 As String
    Private _par_Email As String
    Private _Par_PrVrednost As Double
    Private _Par_GUI As String
    Private _Par_Datum As Date
    Private _Par_llojPrint As String
    '''Print
    '/////
    Private Sub MatEX_Prodazba_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Chooses the layout by the name the calling form gives; a name no layout has, including
        ' Nothing, leaves the viewer empty, and only the E-Mail button works.
        Select Case Par_llojPrint
            ' Option Compare Text makes these matches case-insensitive, so "ispratnica" or
            ' "ISPRATNICA" also selects this routine.
            Case "Ispratnica"
                Call Print_Ispratnica()
            Case "Faktura"
                Call Print_Faktura()
            Case "FakturaFis"
                Call Print_Faktura_Fiskalna()
            Case "FakturaNgaIspratnica"
                Call Print_Faktura_Nga_Ispratnica()
            Case "FakturaPP30"
                Call Faktura_PP30()
            Case "FakturaPP30Blanco"
                Call Faktura_PP30Blanco()
            ' Both names lead to the same routine, so any difference between the two layouts has
            ' to come from other parameters.
            Case "ProFaktura", "DevProFaktura"
                Call Print_Pro_Faktura()
            Case "StornoFaktura"
                Call Print_PovratFaktura()
            Case "Presmetka-Faktura"
                Call Print_Mat_Presmetka_Faktura()
            Case "DeviznaFaktura"
                Call Print_DeviznaFaktura()
            Case "IspratnicaBezPopust"
                Call Print_IspratnicaBezPopust()
            Case "Mat_Ispratnici_Print"
                Call Print_Mat_Ispratnica()
            Case "Povratnica"
                Call Print_Povratnica()
            Case "PovratnicaDob"
                Call Print_PovratDobavuvac()
            Case "RabotenNalog"
                Call Print_Raboten_Nalog()
            Case "Proizvok_Kalk_RabNal"
                Call Print_Proizvod_Kalk_RabNal()
            Case "TovarenList"
                Call Print_TovarenList()
            Case "OnlinePrenosMeCmime"
                Call Print_OnLine_Me_Cmime()
            Case "Finansisko"
                Call Print_Finansisko()
            Case "KasaPrimi"
                Call Print_KasaPrimi()
            Case "KasaIsplati"
                Call Print_KasaIsplati()
            Case "KasaPrimiOBVELIX"
                Call Print_KasaPrimiOBVELIX()
            Case "ObveLixFaktura"
                Call Print_ObveLixFaktura()
            Case "ObveLix_DolzPoZgradi"
                Call Print_ObveLix_DolzPoZgradi()
            Case "Art_Promet"
                Call Print_Art_Promet()
            Case "Poracka"
                Call Print_Poracka()
            Case "PorackaKratko"
                Call Print_Poracka_Kratko()
            Case "Priemnica310PLancena"
                Call Print_Priemnica_310_PlanCena()
            Case "Mat_Kalkulacija_Devizna"
                Call Print_Mat_Kalkulacija_Devizna()
            Case "Mat_KantarskaBeleshka"
                Call Print_Kantarska_Beleshka()
            Case "Zaliha_Na_Artikli"
                Call Print_Zaliha_Na_Artikli()
            Case "Zaliha_Na_Artikli_Rest"
                Call Print_Zaliha_Na_Artikli_Rest()
            Case "Katalog_Artikli"
                Call Katalog_artikli_Print()
            Case "Fin_Kartica_Konto"
                Call Print_Kartica_Konto()
            Case "Kooperant_Poedinecno"
                Call Print_Kooperant_Poedinecni()
            Case "Kooperant_Mesecno"
                Call Print_Kooperant_Mesecno()
            Case "Kooperant_Odbitoci"
                Call Print_Kooperant_Odbitoci()
            Case "TiketS"
                Call Print_TiketaS()
            Case "TiketB"
                Call Print_TiketaB()
            Case "ZaklAnalitika"
                Call Print_Zaklucni_Analitika()
            Case "ZaklKlasa"
                Call Print_Zaklucni_Klasa()
            Case "ZaklGrupa"
                Call Print_Zaklucni_Grupa()
            Case "ZaklSintetik"
                Call Print_Zaklucni_Sintetika()
            Case "ZaklAnalSint"
                Call Print_Zaklucni_AnalSint()
            Case "ZaklAnalGrupa"
                Call Print_Zaklucni_AnalGrupa()
            Case "ZaklSintGrupa"
                Call Print_Zaklucni_SintGrupa()
            Case "ZaklKlasaSint"
                Call Print_Zaklucni_KlasaSint()
            ' Exit Select only ends the block. The Load handler still raises Button1 afterwards.
            Case Else
                Exit Select
        End Select
        ' The print routines bring the docked viewer to the front, and it fills the whole form.
        ' The button must be raised again afterwards or the viewer would cover it.
        Button1.BringToFront()
    End Sub
    ''' <summary>
    ''' Like the other Par_ properties, this stores and returns the value unchanged, without
    ''' trimming or checks.
    ''' </summary>
    Public Property par_Emri() As String
        Get
            Return _par_Emri
        End Get
        Set(ByVal value As String)
            _par_Emri = value
        End Set
    End Property
    Public Property Par_RPT_SQL2() As String
        Get
            Return _Par_RPT_SQL2
        End Get
        Set(ByVal value As String)
            _Par_RPT_SQL2 = value
        End Set
    End Property
    Public Property Par_RPT_SQL3() As String
        Get
            Return _Par_RPT_SQL3
        End Get
        Set(ByVal value As String)
            _Par_RPT_SQL3 = value
        End Set
    End Property
    Public Property par_Email() As String
        Get
            Return _par_Email
        End Get
        Set(ByVal value As String)
            _par_Email = value
        End Set
    End Property
    ''' <summary>
    ''' An unset Par_PrVrednost reads as 0, not as missing.
    ''' </summary>
    Public Property Par_PrVrednost() As Double
        Get
            Return _Par_PrVrednost
        End Get
        Set(ByVal value As Double)
            _Par_PrVrednost = value
        End Set
    End Property
    Public Property Par_GUI() As String
        Get
            Return _Par_GUI
        End Get
        Set(ByVal value As String)
            _Par_GUI = value
        End Set
    End Property
    ''' <summary>
    ''' An unset Par_Datum reads as Date.MinValue, so a routine that prints it shows that date and
    ''' not a blank.
    ''' </summary>
    Public Property Par_Datum() As Date
        Get
            Return _Par_Datum
        End Get
        Set(ByVal value As Date)
            _Par_Datum = value
        End Set
    End Property
    ''''''print
    Public Property Par_llojPrint() As String
        Get
            Return _Par_llojPrint
        End Get
        Set(ByVal value As String)
            ' Only the Load handler reads this value, once. Setting it after the form has loaded
            ' does not rebuild or switch the report.
            _Par_llojPrint = value
        End Set
    End Property

End Class
