Module Variables

    ' The vendor's register (debt check, licence register): app.config's connection string of this
    ' name points it at a database on this machine's server (002_Jalvelix/db/vendor.sql).
    Friend DB_Conn_srv_zalsatec_net_zalsatec As String = Global.System.Configuration.ConfigurationManager.ConnectionStrings("Jalvelix.My.MySettings.DB_Conn_srv_zalsatec_net_zalsatec")?.ConnectionString

    ''' <summary>
    ''' Read once, when the module is first initialised.
    ''' </summary>
    Friend AppStartup As String = Application.StartupPath
    Friend shitje_kerkim_art_ID As String

    'SEKCIONI POS


    Friend _POS_U_Shtyp_Isp_Fak As Integer

    ''' <summary>
    ''' VB array bounds are upper indices, so this holds 201 rows by 4 columns, indexed 0-200 and
    ''' 0-3.
    ''' </summary>
    Friend Pos_Isp_Faktura_Values(200, 3) As Double
    Friend Nacin_Print As String
    Friend Nacin_Print_KontoKup As String
    Friend Nacin_Print_Fid As String
    Friend Nacin_Print_IspratnicaBr As Integer

    Friend AABrowse, AABarkodBrowse As String

    'String Variables
    Friend _OD_Org_Edinica_660 As String
    Friend Fin_Konto As String
    Friend Fin_Konto_Emri As String


    Friend _Server_OK As Boolean
End Module
