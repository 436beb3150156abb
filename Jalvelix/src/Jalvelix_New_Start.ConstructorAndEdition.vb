' Configures the main ribbon form for the installed program edition and keeps the MySQL connection
' string it uses. Lloj_Programi reads the edition code from My.Settings.Prg_llojProgrami and, for
' each known code, shows or hides ribbon tabs, picks a starting tab, and may reveal one side list
' and caption RadButtonElement96 in the current language. After the Select Case it calls
' loj_Niveli, so anything that call changes applies on top of the edition layout. The controls it
' touches are created by InitializeComponent in the constructor, so Lloj_Programi can only run on
' a constructed form. Option Compare Text makes the = and Select Case string tests in this file
' ignore case.
Option Compare Text

Imports System.Xml.Serialization
Imports Infragistics.Win
Imports System.Drawing.Printing
Imports System.Resources
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms

Partial Public Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

    ''' <summary>
    ''' The connection string is built once, when the form instance is created, from the server,
    ''' user name and password in My.Settings. Changing those settings later has no effect on an
    ''' existing form. The port (3306), the database name (jalvelix_system) and the SSL mode are
    ''' fixed here and cannot be set from the settings.
    ''' </summary>
    Private konstr As String = "server=" + My.Settings.Prg_Server +
        ";Port=3306;User Id=" + My.Settings.Prg_Username +
        ";password=" + My.Settings.Prg_Password +
        ";database=jalvelix_system;respect binary flags=false;Persist Security Info=True;SslMode=Preferred"

    ''' <summary>
    ''' InitializeComponent creates the ribbon tabs, buttons and side lists. Lloj_Programi
    ''' dereferences those controls, so it must not be called before this constructor has finished.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Procedurat"

    ''' <summary>
    ''' Applies the edition layout in one pass. Each matched Case only sets properties. It never
    ''' restores what another Case set, so controls that one edition disables or hides keep their
    ''' designer defaults in the other editions. An unmatched or empty edition code changes nothing
    ''' and falls straight through to loj_Niveli.
    ''' </summary>
    Sub Lloj_Programi()
        ' The setting is read fresh on every call, so calling the method again after the setting
        ' changes applies the new edition's settings over the old ones.
        Dim korrpiktmp As String = My.Settings.Prg_llojProgrami

        ' Matching ignores case because of Option Compare Text. A stored value of "knig" takes the
        ' same branch as "KNIG".
        Select Case korrpiktmp
            ' KNIG is the only branch that shows LBFin and the only one that calls kontrollo_Sint.
            ' Tabs 5 and 10 are hidden and tab 2 becomes the selected tab.
            Case "KNIG"
                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
                ' kontrollo_Sint runs before LBFin is made visible. Any effect it has on the form
                ' therefore happens while the list is still hidden.
                kontrollo_Sint("764")
                LBFin.Visible = True
                ' Item(0) requires the list to have at least one group. With an empty Groups
                ' collection this indexer would fail and abort the rest of the method, including
                ' loj_Niveli.
                LBFin.Groups.Item(0).Selected = True
                RibbonTab2.IsSelected = True
            ' In Visual Basic an empty Case does not fall through to the next one. MAT therefore
            ' matches, does nothing, and goes straight to loj_Niveli, leaving the ribbon exactly
            ' as the designer built it.
            Case "MAT"
            ' DIC and DICX produce the same visible layout: tabs 2, 6, 7, 8 and 11, group 20
            ' hidden, LBMat shown. They differ only in how tab 2 is selected, IsSelected = True
            ' here and Select() in DICX.
            Case "DIC"
                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RadRibbonBarGroup20.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab2.IsSelected = True
                LBMat.Visible = True
                LBMat.Groups.Item(0).Selected = True
                ' _gjuha() is evaluated up to three times, once per test. The caption is chosen by
                ' language code. For example, "sq" gives "Porosija" and "tr" gives "sipariş".
                ' "mk", and any other value including an empty string, gives "Нарачка". The button
                ' is enabled in all four outcomes. The same block is repeated in every branch
                ' except MAT and PLTB.
                If _gjuha() = "mk" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                ElseIf _gjuha() = "sq" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Porosija"
                ElseIf _gjuha() = "tr" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "sipariş"
                Else
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                End If

            ' Same tab layout as DIC. Tab 2 is activated through Select() rather than by setting
            ' IsSelected.
            Case "DICX"
                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RadRibbonBarGroup20.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab2.Select()
                LBMat.Visible = True
                LBMat.Groups.Item(0).Selected = True
                If _gjuha() = "mk" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                ElseIf _gjuha() = "sq" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Porosija"
                ElseIf _gjuha() = "tr" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "sipariş"
                Else
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                End If


            ' KON shows only tabs 2, 7, 8 and 11. It also hides group 20 and disables eleven
            ' buttons. Nothing in this method re-enables them, so they stay disabled for the life
            ' of the form unless other code changes them.
            Case "KON"
                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RadRibbonBarGroup20.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                ' The same eleven buttons are disabled in KONX, so any change to this list has to
                ' be made in both branches to keep the two editions alike.
                RadButtonElement22.Enabled = False
                RadButtonElement128.Enabled = False
                RadButtonElement129.Enabled = False
                RadButtonElement141.Enabled = False
                RadButtonElement127.Enabled = False
                RadButtonElement130.Enabled = False
                RadButtonElement112.Enabled = False
                RadButtonElement114.Enabled = False
                RadButtonElement142.Enabled = False
                RadButtonElement145.Enabled = False
                RadButtonElement35.Enabled = False
                RibbonTab2.IsSelected = True
                LBMat.Visible = True
                LBMat.Groups.Item(0).Selected = True
                If _gjuha() = "mk" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                ElseIf _gjuha() = "sq" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Porosija"
                ElseIf _gjuha() = "tr" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "sipariş"
                Else
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                End If
            ' KONX matches KON in tabs, hidden group and disabled buttons. It differs in the order
            ' of these steps and in selecting tab 2 with Select(). The end state is the same set
            ' of properties.
            Case "KONX"
                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RadButtonElement22.Enabled = False
                RadButtonElement128.Enabled = False
                RadButtonElement129.Enabled = False
                RadButtonElement141.Enabled = False
                RadButtonElement127.Enabled = False
                RadButtonElement130.Enabled = False
                RadButtonElement112.Enabled = False
                RadButtonElement114.Enabled = False
                RadButtonElement142.Enabled = False
                RadButtonElement145.Enabled = False
                RadButtonElement35.Enabled = False
                RadRibbonBarGroup20.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab2.Select()
                LBMat.Visible = True
                LBMat.Groups.Item(0).Selected = True
                If _gjuha() = "mk" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                ElseIf _gjuha() = "sq" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Porosija"
                ElseIf _gjuha() = "tr" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "sipariş"
                Else
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                End If
            ' RES is the only branch that hides tab 2. It makes tab 10 the starting tab and shows
            ' LBRest with its first group selected. That indexer has the same non-empty
            ' requirement as the other lists.
            Case "RES"
                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RadRibbonBarGroup20.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab10.IsSelected = True
                LBRest.Visible = True
                LBRest.Groups.Item(0).Selected = True
                If _gjuha() = "mk" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                ElseIf _gjuha() = "sq" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Porosija"
                ElseIf _gjuha() = "tr" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "sipariş"
                Else
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                End If
            ' PLTB shows tabs 3, 5, 7 and 8 and starts on tab 5. It hides tab 11, which every
            ' other matched edition except MAT leaves visible. It shows no side list and does not
            ' touch RadButtonElement96, which keeps its designer caption and enabled state.
            Case "PLTB"
                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab5.IsSelected = True
            ' KNIGMAT gives KNIG's tab set but shows LBMat instead of LBFin. It does not call
            ' kontrollo_Sint and leaves group 20 as designed. Tab 2 is activated with Select().
            Case "KNIGMAT"
                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab2.Select()
                LBMat.Visible = True
                LBMat.Groups.Item(0).Selected = True
                If _gjuha() = "mk" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                ElseIf _gjuha() = "sq" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Porosija"
                ElseIf _gjuha() = "tr" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "sipariş"
                Else
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                End If

            ' ALL makes tabs 2 through 8, 10 and 11 visible but selects no tab and shows no side
            ' list. The ribbon therefore opens on whichever tab the designer or previous state
            ' left selected.
            Case "ALL"
                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
                If _gjuha() = "mk" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                ElseIf _gjuha() = "sq" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Porosija"
                ElseIf _gjuha() = "tr" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "sipariş"
                Else
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                End If
            ' BUTIK's tab set, hidden group and LBMat list are the same as DIC's. Unlike KON, it
            ' disables no buttons.
            Case "BUTIK"

                RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
                RadRibbonBarGroup20.Visibility = Telerik.WinControls.ElementVisibility.Hidden
                RibbonTab2.Select()
                LBMat.Visible = True
                LBMat.Groups.Item(0).Selected = True
                If _gjuha() = "mk" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                ElseIf _gjuha() = "sq" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Porosija"
                ElseIf _gjuha() = "tr" Then
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "sipariş"
                Else
                    RadButtonElement96.Enabled = True
                    RadButtonElement96.Text = "Нарачка"
                End If

        End Select

        ' Runs after every edition branch, whether or not one matched, so any visibility or
        ' enabled state it sets takes precedence over the values assigned above.
        loj_Niveli()
    End Sub

#End Region


End Class
