Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;database=2019_demo_web;respect binary flags=false;Persist Security Info=True;SslMode=none")>  _
        Public Property DBConnStr() As String
            Get
                Return CType(Me("DBConnStr"),String)
            End Get
            Set
                Me("DBConnStr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Emri")>  _
        Public Property Firma_Emri() As String
            Get
                Return CType(Me("Firma_Emri"),String)
            End Get
            Set
                Me("Firma_Emri") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Emri i Shkurte i Firmes")>  _
        Public Property Firma_EmriShkurt() As String
            Get
                Return CType(Me("Firma_EmriShkurt"),String)
            End Get
            Set
                Me("Firma_EmriShkurt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("000000000")>  _
        Public Property Firma_EDB() As String
            Get
                Return CType(Me("Firma_EDB"),String)
            End Get
            Set
                Me("Firma_EDB") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Firma_EdbMK() As String
            Get
                Return CType(Me("Firma_EdbMK"),String)
            End Get
            Set
                Me("Firma_EdbMK") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ADRESA e FIRMES")>  _
        Public Property Firma_Adresa() As String
            Get
                Return CType(Me("Firma_Adresa"),String)
            End Get
            Set
                Me("Firma_Adresa") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00")>  _
        Public Property Firma_AdresaBr() As String
            Get
                Return CType(Me("Firma_AdresaBr"),String)
            End Get
            Set
                Me("Firma_AdresaBr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0000")>  _
        Public Property Firma_Zip() As String
            Get
                Return CType(Me("Firma_Zip"),String)
            End Get
            Set
                Me("Firma_Zip") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("QYTETI")>  _
        Public Property Firma_Mesto() As String
            Get
                Return CType(Me("Firma_Mesto"),String)
            End Get
            Set
                Me("Firma_Mesto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("+389 XX XXX XXX")>  _
        Public Property Firma_Tel() As String
            Get
                Return CType(Me("Firma_Tel"),String)
            End Get
            Set
                Me("Firma_Tel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("+389 XX XXX XXX")>  _
        Public Property Firma_TelFax() As String
            Get
                Return CType(Me("Firma_TelFax"),String)
            End Get
            Set
                Me("Firma_TelFax") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("email@domain.com")>  _
        Public Property Firma_email() As String
            Get
                Return CType(Me("Firma_email"),String)
            End Get
            Set
                Me("Firma_email") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("www.webaddress.com.mk")>  _
        Public Property Firma_web() As String
            Get
                Return CType(Me("Firma_web"),String)
            End Get
            Set
                Me("Firma_web") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0000000000")>  _
        Public Property Firma_Ziro1() As String
            Get
                Return CType(Me("Firma_Ziro1"),String)
            End Get
            Set
                Me("Firma_Ziro1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("BANKA")>  _
        Public Property Firma_Depo1() As String
            Get
                Return CType(Me("Firma_Depo1"),String)
            End Get
            Set
                Me("Firma_Depo1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0000")>  _
        Public Property Firma_NrAmz() As String
            Get
                Return CType(Me("Firma_NrAmz"),String)
            End Get
            Set
                Me("Firma_NrAmz") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("663000")>  _
        Public Property Firma_NjesiPune() As String
            Get
                Return CType(Me("Firma_NjesiPune"),String)
            End Get
            Set
                Me("Firma_NjesiPune") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Firma_Arka() As Integer
            Get
                Return CType(Me("Firma_Arka"),Integer)
            End Get
            Set
                Me("Firma_Arka") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("                ZALSATEC")>  _
        Public Property llog_titulli2() As String
            Get
                Return CType(Me("llog_titulli2"),String)
            End Get
            Set
                Me("llog_titulli2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Ju Falemenderit për Vizitën")>  _
        Public Property llog_nentitulli1() As String
            Get
                Return CType(Me("llog_nentitulli1"),String)
            End Get
            Set
                Me("llog_nentitulli1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("         Thanks")>  _
        Public Property llog_nentitulli2() As String
            Get
                Return CType(Me("llog_nentitulli2"),String)
            End Get
            Set
                Me("llog_nentitulli2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Llogaria Nr.")>  _
        Public Property llog_lognr() As String
            Get
                Return CType(Me("llog_lognr"),String)
            End Get
            Set
                Me("llog_lognr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("XXXX")>  _
        Public Property llog_perdoruesi() As String
            Get
                Return CType(Me("llog_perdoruesi"),String)
            End Get
            Set
                Me("llog_perdoruesi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("01.01.2019")>  _
        Public Property llog_data() As String
            Get
                Return CType(Me("llog_data"),String)
            End Get
            Set
                Me("llog_data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("13:50")>  _
        Public Property llog_ora() As String
            Get
                Return CType(Me("llog_ora"),String)
            End Get
            Set
                Me("llog_ora") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Nr.")>  _
        Public Property llog_nr() As String
            Get
                Return CType(Me("llog_nr"),String)
            End Get
            Set
                Me("llog_nr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Artikulli")>  _
        Public Property llog_artikulli() As String
            Get
                Return CType(Me("llog_artikulli"),String)
            End Get
            Set
                Me("llog_artikulli") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sasia")>  _
        Public Property llog_sasia() As String
            Get
                Return CType(Me("llog_sasia"),String)
            End Get
            Set
                Me("llog_sasia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Cmimi")>  _
        Public Property llog_cmimi() As String
            Get
                Return CType(Me("llog_cmimi"),String)
            End Get
            Set
                Me("llog_cmimi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shuma")>  _
        Public Property llog_shuma() As String
            Get
                Return CType(Me("llog_shuma"),String)
            End Get
            Set
                Me("llog_shuma") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arka :")>  _
        Public Property llog_arka() As String
            Get
                Return CType(Me("llog_arka"),String)
            End Get
            Set
                Me("llog_arka") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gjithsejt :")>  _
        Public Property llog_shumagjith() As String
            Get
                Return CType(Me("llog_shumagjith"),String)
            End Get
            Set
                Me("llog_shumagjith") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property llog_gjatsia() As Integer
            Get
                Return CType(Me("llog_gjatsia"),Integer)
            End Get
            Set
                Me("llog_gjatsia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7.3")>  _
        Public Property llog_gjeresia() As Double
            Get
                Return CType(Me("llog_gjeresia"),Double)
            End Get
            Set
                Me("llog_gjeresia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Shites në Arkë")>  _
        Public Property App_User_login() As String
            Get
                Return CType(Me("App_User_login"),String)
            End Get
            Set
                Me("App_User_login") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property App_user_id() As String
            Get
                Return CType(Me("App_user_id"),String)
            End Get
            Set
                Me("App_user_id") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Fiskalna_tip() As Byte
            Get
                Return CType(Me("Fiskalna_tip"),Byte)
            End Get
            Set
                Me("Fiskalna_tip") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Fiskalna_ComPort() As Byte
            Get
                Return CType(Me("Fiskalna_ComPort"),Byte)
            End Get
            Set
                Me("Fiskalna_ComPort") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("38400")>  _
        Public Property Fiskalna_Speed() As Integer
            Get
                Return CType(Me("Fiskalna_Speed"),Integer)
            End Get
            Set
                Me("Fiskalna_Speed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("F")>  _
        Public Property Firma_Tip() As String
            Get
                Return CType(Me("Firma_Tip"),String)
            End Get
            Set
                Me("Firma_Tip") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>  _
        Public Property Prg_Server() As String
            Get
                Return CType(Me("Prg_Server"),String)
            End Get
            Set
                Me("Prg_Server") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("appuser")>  _
        Public Property Prg_Username() As String
            Get
                Return CType(Me("Prg_Username"),String)
            End Get
            Set
                Me("Prg_Username") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("jalvelix")>  _
        Public Property Prg_Password() As String
            Get
                Return CType(Me("Prg_Password"),String)
            End Get
            Set
                Me("Prg_Password") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2019_demo_web")>  _
        Public Property Prg_Database() As String
            Get
                Return CType(Me("Prg_Database"),String)
            End Get
            Set
                Me("Prg_Database") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2019")>  _
        Public Property Prg_Rabotna_Godina() As String
            Get
                Return CType(Me("Prg_Rabotna_Godina"),String)
            End Get
            Set
                Me("Prg_Rabotna_Godina") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DICX")>  _
        Public Property Prg_llojProgrami() As String
            Get
                Return CType(Me("Prg_llojProgrami"),String)
            End Get
            Set
                Me("Prg_llojProgrami") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Prg_SystemAktivFirma() As Integer
            Get
                Return CType(Me("Prg_SystemAktivFirma"),Integer)
            End Get
            Set
                Me("Prg_SystemAktivFirma") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0001")>  _
        Public Property Fiskalna_Lozinka() As String
            Get
                Return CType(Me("Fiskalna_Lozinka"),String)
            End Get
            Set
                Me("Fiskalna_Lozinka") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("mk")>  _
        Public Property Prg_Jazik() As String
            Get
                Return CType(Me("Prg_Jazik"),String)
            End Get
            Set
                Me("Prg_Jazik") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DA")>  _
        Public Property Prg_Login() As String
            Get
                Return CType(Me("Prg_Login"),String)
            End Get
            Set
                Me("Prg_Login") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2019-01-01")>  _
        Public Property Prg_Rabot_Den() As Date
            Get
                Return CType(Me("Prg_Rabot_Den"),Date)
            End Get
            Set
                Me("Prg_Rabot_Den") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DA")>  _
        Public Property Prg_Prom_Cena() As String
            Get
                Return CType(Me("Prg_Prom_Cena"),String)
            End Get
            Set
                Me("Prg_Prom_Cena") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property Prg_Nivo() As Byte
            Get
                Return CType(Me("Prg_Nivo"),Byte)
            End Get
            Set
                Me("Prg_Nivo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Llog_PicBox() As String
            Get
                Return CType(Me("Llog_PicBox"),String)
            End Get
            Set
                Me("Llog_PicBox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property llog_Print_POJO() As Byte
            Get
                Return CType(Me("llog_Print_POJO"),Byte)
            End Get
            Set
                Me("llog_Print_POJO") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("POSPRINTER")>  _
        Public Property llog_Print_Emri() As String
            Get
                Return CType(Me("llog_Print_Emri"),String)
            End Get
            Set
                Me("llog_Print_Emri") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property llog_Print_Bold() As String
            Get
                Return CType(Me("llog_Print_Bold"),String)
            End Get
            Set
                Me("llog_Print_Bold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("XXX")>  _
        Public Property app_GUI() As String
            Get
                Return CType(Me("app_GUI"),String)
            End Get
            Set
                Me("app_GUI") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Prg_MadhsiaFont() As String
            Get
                Return CType(Me("Prg_MadhsiaFont"),String)
            End Get
            Set
                Me("Prg_MadhsiaFont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\JalvelixMAT\beckwallpaper.jpg")>  _
        Public Property App_Beckground() As String
            Get
                Return CType(Me("App_Beckground"),String)
            End Get
            Set
                Me("App_Beckground") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Zaliha_Kasa() As Byte
            Get
                Return CType(Me("Prg_Zaliha_Kasa"),Byte)
            End Get
            Set
                Me("Prg_Zaliha_Kasa") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("19.06.10.0")>  _
        Public Property Prg_Version() As String
            Get
                Return CType(Me("Prg_Version"),String)
            End Get
            Set
                Me("Prg_Version") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Odluka_VidDDV() As Byte
            Get
                Return CType(Me("Prg_Odluka_VidDDV"),Byte)
            End Get
            Set
                Me("Prg_Odluka_VidDDV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Odluka_NabCeni() As Byte
            Get
                Return CType(Me("Prg_Odluka_NabCeni"),Byte)
            End Get
            Set
                Me("Prg_Odluka_NabCeni") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Fin_Subanalitika() As Byte
            Get
                Return CType(Me("Prg_Fin_Subanalitika"),Byte)
            End Get
            Set
                Me("Prg_Fin_Subanalitika") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Firma_IBAN1() As String
            Get
                Return CType(Me("Firma_IBAN1"),String)
            End Get
            Set
                Me("Firma_IBAN1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Firma_SWIFT1() As String
            Get
                Return CType(Me("Firma_SWIFT1"),String)
            End Get
            Set
                Me("Firma_SWIFT1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Fin_Nalozi() As Byte
            Get
                Return CType(Me("Prg_Fin_Nalozi"),Byte)
            End Get
            Set
                Me("Prg_Fin_Nalozi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Fakt_Barcode() As Byte
            Get
                Return CType(Me("Prg_Fakt_Barcode"),Byte)
            End Get
            Set
                Me("Prg_Fakt_Barcode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_Maloprodazba() As String
            Get
                Return CType(Me("Prg_Opt_Maloprodazba"),String)
            End Get
            Set
                Me("Prg_Opt_Maloprodazba") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_PLT_FolioBr() As String
            Get
                Return CType(Me("Prg_PLT_FolioBr"),String)
            End Get
            Set
                Me("Prg_PLT_FolioBr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("demo")>  _
        Public Property Prg_LlojProgrami_Online() As String
            Get
                Return CType(Me("Prg_LlojProgrami_Online"),String)
            End Get
            Set
                Me("Prg_LlojProgrami_Online") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property Prg_Print_Madhesia() As Integer
            Get
                Return CType(Me("Prg_Print_Madhesia"),Integer)
            End Get
            Set
                Me("Prg_Print_Madhesia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opr_Art_Opis() As String
            Get
                Return CType(Me("Prg_Opr_Art_Opis"),String)
            End Get
            Set
                Me("Prg_Opr_Art_Opis") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("MK")>  _
        Public Property Prg_Print_Jazik() As String
            Get
                Return CType(Me("Prg_Print_Jazik"),String)
            End Get
            Set
                Me("Prg_Print_Jazik") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Print_Text_Faktura() As String
            Get
                Return CType(Me("Prg_Print_Text_Faktura"),String)
            End Get
            Set
                Me("Prg_Print_Text_Faktura") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Print_Text_Ispratnica() As String
            Get
                Return CType(Me("Prg_Print_Text_Ispratnica"),String)
            End Get
            Set
                Me("Prg_Print_Text_Ispratnica") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Prg_Print_Text_ZaostanatDolg() As Integer
            Get
                Return CType(Me("Prg_Print_Text_ZaostanatDolg"),Integer)
            End Get
            Set
                Me("Prg_Print_Text_ZaostanatDolg") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("61.5")>  _
        Public Property Prg_Dev_Kurs() As Double
            Get
                Return CType(Me("Prg_Dev_Kurs"),Double)
            End Get
            Set
                Me("Prg_Dev_Kurs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("EUR")>  _
        Public Property Prg_Dev_Valuta() As String
            Get
                Return CType(Me("Prg_Dev_Valuta"),String)
            End Get
            Set
                Me("Prg_Dev_Valuta") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Prg_POS_Kusur() As Byte
            Get
                Return CType(Me("Prg_POS_Kusur"),Byte)
            End Get
            Set
                Me("Prg_POS_Kusur") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_Club_Card_Vkupno() As String
            Get
                Return CType(Me("Prg_Opt_Club_Card_Vkupno"),String)
            End Get
            Set
                Me("Prg_Opt_Club_Card_Vkupno") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_Isp_Slika() As Byte
            Get
                Return CType(Me("Prg_Opt_Isp_Slika"),Byte)
            End Get
            Set
                Me("Prg_Opt_Isp_Slika") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_PromPostDok() As String
            Get
                Return CType(Me("Prg_Opt_PromPostDok"),String)
            End Get
            Set
                Me("Prg_Opt_PromPostDok") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_Art_Barcode_Char() As String
            Get
                Return CType(Me("Prg_Opt_Art_Barcode_Char"),String)
            End Get
            Set
                Me("Prg_Opt_Art_Barcode_Char") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Prg_Fin_Zavrshna() As String
            Get
                Return CType(Me("Prg_Fin_Zavrshna"),String)
            End Get
            Set
                Me("Prg_Fin_Zavrshna") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_MemoFakt() As String
            Get
                Return CType(Me("Prg_Opt_MemoFakt"),String)
            End Get
            Set
                Me("Prg_Opt_MemoFakt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Print_Text_Faktura2() As String
            Get
                Return CType(Me("Prg_Print_Text_Faktura2"),String)
            End Get
            Set
                Me("Prg_Print_Text_Faktura2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Print_Text_Ispratnica2() As String
            Get
                Return CType(Me("Prg_Print_Text_Ispratnica2"),String)
            End Get
            Set
                Me("Prg_Print_Text_Ispratnica2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("D")>  _
        Public Property Prg_Print_Klient_Pozita() As String
            Get
                Return CType(Me("Prg_Print_Klient_Pozita"),String)
            End Get
            Set
                Me("Prg_Print_Klient_Pozita") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Firma_Ziro2() As String
            Get
                Return CType(Me("Firma_Ziro2"),String)
            End Get
            Set
                Me("Firma_Ziro2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Firma_Depo2() As String
            Get
                Return CType(Me("Firma_Depo2"),String)
            End Get
            Set
                Me("Firma_Depo2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_Ispratnica_Cena() As String
            Get
                Return CType(Me("Prg_Opt_Ispratnica_Cena"),String)
            End Get
            Set
                Me("Prg_Opt_Ispratnica_Cena") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_FinStavki_DolziPobaruva() As String
            Get
                Return CType(Me("Prg_Opt_FinStavki_DolziPobaruva"),String)
            End Get
            Set
                Me("Prg_Opt_FinStavki_DolziPobaruva") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_SMTP_Server() As String
            Get
                Return CType(Me("Prg_SMTP_Server"),String)
            End Get
            Set
                Me("Prg_SMTP_Server") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_SMTP_Email() As String
            Get
                Return CType(Me("Prg_SMTP_Email"),String)
            End Get
            Set
                Me("Prg_SMTP_Email") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_SMTP_User() As String
            Get
                Return CType(Me("Prg_SMTP_User"),String)
            End Get
            Set
                Me("Prg_SMTP_User") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_SMTP_Pass() As String
            Get
                Return CType(Me("Prg_SMTP_Pass"),String)
            End Get
            Set
                Me("Prg_SMTP_Pass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_DB_Version() As String
            Get
                Return CType(Me("Prg_DB_Version"),String)
            End Get
            Set
                Me("Prg_DB_Version") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Default_Login() As String
            Get
                Return CType(Me("Prg_Default_Login"),String)
            End Get
            Set
                Me("Prg_Default_Login") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Pos_Kursor_Kol() As Byte
            Get
                Return CType(Me("Prg_Pos_Kursor_Kol"),Byte)
            End Get
            Set
                Me("Prg_Pos_Kursor_Kol") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Prg_Kasa_Art_Model() As String
            Get
                Return CType(Me("Prg_Kasa_Art_Model"),String)
            End Get
            Set
                Me("Prg_Kasa_Art_Model") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Prg_Kasa_Nivelacija() As String
            Get
                Return CType(Me("Prg_Kasa_Nivelacija"),String)
            End Get
            Set
                Me("Prg_Kasa_Nivelacija") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Kasa_GrupaArt() As String
            Get
                Return CType(Me("Prg_Kasa_GrupaArt"),String)
            End Get
            Set
                Me("Prg_Kasa_GrupaArt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Prg_Kasa_0() As String
            Get
                Return CType(Me("Prg_Kasa_0"),String)
            End Get
            Set
                Me("Prg_Kasa_0") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Predupred_Zaliha() As String
            Get
                Return CType(Me("Prg_Predupred_Zaliha"),String)
            End Get
            Set
                Me("Prg_Predupred_Zaliha") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Email_Info() As String
            Get
                Return CType(Me("Prg_Email_Info"),String)
            End Get
            Set
                Me("Prg_Email_Info") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property Prg_Print_Memo_Fakt_Cm() As Double
            Get
                Return CType(Me("Prg_Print_Memo_Fakt_Cm"),Double)
            End Get
            Set
                Me("Prg_Print_Memo_Fakt_Cm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property Prg_Print_Memo_Isp_Cm() As Double
            Get
                Return CType(Me("Prg_Print_Memo_Isp_Cm"),Double)
            End Get
            Set
                Me("Prg_Print_Memo_Isp_Cm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Client_Tablet_Display() As String
            Get
                Return CType(Me("Prg_Client_Tablet_Display"),String)
            End Get
            Set
                Me("Prg_Client_Tablet_Display") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("180000")>  _
        Public Property Prg_Fiscal_limit() As String
            Get
                Return CType(Me("Prg_Fiscal_limit"),String)
            End Get
            Set
                Me("Prg_Fiscal_limit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Print_Footer() As String
            Get
                Return CType(Me("Prg_Print_Footer"),String)
            End Get
            Set
                Me("Prg_Print_Footer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DEN")>  _
        Public Property Prg_Valuta() As String
            Get
                Return CType(Me("Prg_Valuta"),String)
            End Get
            Set
                Me("Prg_Valuta") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Cena_Org_ED() As String
            Get
                Return CType(Me("Prg_Cena_Org_ED"),String)
            End Get
            Set
                Me("Prg_Cena_Org_ED") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_RabNal_Zaliha() As String
            Get
                Return CType(Me("Prg_RabNal_Zaliha"),String)
            End Get
            Set
                Me("Prg_RabNal_Zaliha") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Firma_MultiOE() As String
            Get
                Return CType(Me("Firma_MultiOE"),String)
            End Get
            Set
                Me("Firma_MultiOE") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Firma_RumbDec() As String
            Get
                Return CType(Me("Firma_RumbDec"),String)
            End Get
            Set
                Me("Firma_RumbDec") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Firma_Smet_Ime() As String
            Get
                Return CType(Me("Firma_Smet_Ime"),String)
            End Get
            Set
                Me("Firma_Smet_Ime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Firma_Smet_Prezime() As String
            Get
                Return CType(Me("Firma_Smet_Prezime"),String)
            End Get
            Set
                Me("Firma_Smet_Prezime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Firma_Smet_EMBG() As String
            Get
                Return CType(Me("Firma_Smet_EMBG"),String)
            End Get
            Set
                Me("Firma_Smet_EMBG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Firma_Smet_Svojstvo() As String
            Get
                Return CType(Me("Firma_Smet_Svojstvo"),String)
            End Get
            Set
                Me("Firma_Smet_Svojstvo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_IspToFakt_Grup() As String
            Get
                Return CType(Me("Prg_IspToFakt_Grup"),String)
            End Get
            Set
                Me("Prg_IspToFakt_Grup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Print_Grup_Art_Fakt() As String
            Get
                Return CType(Me("Prg_Print_Grup_Art_Fakt"),String)
            End Get
            Set
                Me("Prg_Print_Grup_Art_Fakt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Prg_arka_kusur() As String
            Get
                Return CType(Me("Prg_arka_kusur"),String)
            End Get
            Set
                Me("Prg_arka_kusur") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property Prg_arka_vlera() As String
            Get
                Return CType(Me("Prg_arka_vlera"),String)
            End Get
            Set
                Me("Prg_arka_vlera") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Print_Label_tip() As String
            Get
                Return CType(Me("Prg_Print_Label_tip"),String)
            End Get
            Set
                Me("Prg_Print_Label_tip") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Print_Label_Printer() As String
            Get
                Return CType(Me("Prg_Print_Label_Printer"),String)
            End Get
            Set
                Me("Prg_Print_Label_Printer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Print_Label_Etiketa() As String
            Get
                Return CType(Me("Prg_Print_Label_Etiketa"),String)
            End Get
            Set
                Me("Prg_Print_Label_Etiketa") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Kasa_F7() As String
            Get
                Return CType(Me("Prg_Kasa_F7"),String)
            End Get
            Set
                Me("Prg_Kasa_F7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Prg_Vaga_Department() As String
            Get
                Return CType(Me("Prg_Vaga_Department"),String)
            End Get
            Set
                Me("Prg_Vaga_Department") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("17")>  _
        Public Property Prg_Vaga_BarcodeType() As String
            Get
                Return CType(Me("Prg_Vaga_BarcodeType"),String)
            End Get
            Set
                Me("Prg_Vaga_BarcodeType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property PRg_Vaga_UnitWhieght() As String
            Get
                Return CType(Me("PRg_Vaga_UnitWhieght"),String)
            End Get
            Set
                Me("PRg_Vaga_UnitWhieght") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("                Mir"& _ 
            "eseerdhet")>  _
        Public Property llog_titulli1() As String
            Get
                Return CType(Me("llog_titulli1"),String)
            End Get
            Set
                Me("llog_titulli1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_Fakr_Br_Int() As String
            Get
                Return CType(Me("Prg_Opt_Fakr_Br_Int"),String)
            End Get
            Set
                Me("Prg_Opt_Fakr_Br_Int") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Work_Local_Server() As String
            Get
                Return CType(Me("Prg_Work_Local_Server"),String)
            End Get
            Set
                Me("Prg_Work_Local_Server") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Local_Server() As String
            Get
                Return CType(Me("Prg_Local_Server"),String)
            End Get
            Set
                Me("Prg_Local_Server") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Local_User() As String
            Get
                Return CType(Me("Prg_Local_User"),String)
            End Get
            Set
                Me("Prg_Local_User") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prg_Local_Pass() As String
            Get
                Return CType(Me("Prg_Local_Pass"),String)
            End Get
            Set
                Me("Prg_Local_Pass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_OnLine_Server() As Byte
            Get
                Return CType(Me("Prg_OnLine_Server"),Byte)
            End Get
            Set
                Me("Prg_OnLine_Server") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Beckup_15() As Byte
            Get
                Return CType(Me("Prg_Beckup_15"),Byte)
            End Get
            Set
                Me("Prg_Beckup_15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2000-01-01")>  _
        Public Property Prg_BeckupData() As Date
            Get
                Return CType(Me("Prg_BeckupData"),Date)
            End Get
            Set
                Me("Prg_BeckupData") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("G")>  _
        Public Property Prg_Browse_Sot() As String
            Get
                Return CType(Me("Prg_Browse_Sot"),String)
            End Get
            Set
                Me("Prg_Browse_Sot") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Odluka_Zadolzenie() As Byte
            Get
                Return CType(Me("Prg_Odluka_Zadolzenie"),Byte)
            End Get
            Set
                Me("Prg_Odluka_Zadolzenie") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_Art_Paket() As String
            Get
                Return CType(Me("Prg_Opt_Art_Paket"),String)
            End Get
            Set
                Me("Prg_Opt_Art_Paket") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_FI_Rok() As String
            Get
                Return CType(Me("Prg_Opt_FI_Rok"),String)
            End Get
            Set
                Me("Prg_Opt_FI_Rok") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Prg_Opt_FI_Serija() As String
            Get
                Return CType(Me("Prg_Opt_FI_Serija"),String)
            End Get
            Set
                Me("Prg_Opt_FI_Serija") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property Prg_SMTP_Port() As String
            Get
                Return CType(Me("Prg_SMTP_Port"),String)
            End Get
            Set
                Me("Prg_SMTP_Port") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Prg_SMTP_SSL() As Boolean
            Get
                Return CType(Me("Prg_SMTP_SSL"),Boolean)
            End Get
            Set
                Me("Prg_SMTP_SSL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Firma_Ist_Knig() As String
            Get
                Return CType(Me("Firma_Ist_Knig"),String)
            End Get
            Set
                Me("Firma_Ist_Knig") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property Firma_AnalitikaBrKar() As String
            Get
                Return CType(Me("Firma_AnalitikaBrKar"),String)
            End Get
            Set
                Me("Firma_AnalitikaBrKar") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;database=2019_demo_web;respect binary flags=false;Persist Security Info=True;SslMode=none")>  _
        Public ReadOnly Property Lokal_Test_Firma() As String
            Get
                Return CType(Me("Lokal_Test_Firma"),String)
            End Get
        End Property
    End Class
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Jalvelix.My.MySettings
            Get
                Return Global.Jalvelix.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
