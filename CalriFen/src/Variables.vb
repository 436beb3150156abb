Module Variables

    ' The vendor's register (debt check, licence register): app.config's connection string of this
    ' name points it at a database on this machine's server (Jalvelix/db/vendor.sql).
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
    ''' <summary>
    ''' The date range that Rregullojdata_browse and the browse windows set (Forma_*) and that the
    ''' reports and postings read (glob*).
    ''' </summary>
    Friend Forma_Prej_date, Forma_Deri_date As Date
    Friend globDataPrej, globDataDeri As Date
    ''' <summary>The preparer's ID for the payroll returns, kept for the session once entered.</summary>
    Friend UJP_EDBG_Knig As String = ""
    ''' <summary>The sub-account that the account search hands to the journal-entry grid, and its name.</summary>
    Friend Fin_Sub_Konto, Fin_Sub_Konto_Emri As String
    ''' <summary>1 when the chosen account must carry a sub-account.</summary>
    Friend fin_Konto_Mora_Sub As Integer
    ''' <summary>1 stops the posting of a journal entry that a check refused.</summary>
    Friend _Global_Nalog_STOP As Integer
    ''' <summary>The report that FRM_Report_Print shows: its name, query and connection.</summary>
    Friend RPT_REPORT, RPT_SQL, RPT_CONNSTR As String
    ''' <summary>The amount of the other payment that the invoice windows compare with the total.</summary>
    Friend _Iznos_Drugi As Double
    ''' <summary>The articles of the waybill (Kthe_Tovaren_Tabelen gives its columns).</summary>
    Friend TovarenList_Artikli As DataTable
    ''' <summary>The organisational unit picked for a document line, and its name.</summary>
    Friend MatEX_Org_Ed, MatEX_Org_Ed_Emri As String
End Module
