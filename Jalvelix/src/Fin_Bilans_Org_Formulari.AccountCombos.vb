' Fills the form's account combos from the konplan_anal table. mbush_cmb reads the analytic
' accounts whose code starts with a given prefix into a new DataSet, then binds that set to the
' one combo named by a three-digit code and gives it a fixed code-and-name column layout. Data
' moves from MySQL into memory first and the connection is closed, and only then is a combo
' touched, so a query failure never reaches the binding. Once a combo is bound, its Text is the
' account code, which the cNNN_ValueChanged handlers in this class pass to Shuma to set the
' matching ppNNN amount. Option Compare Text makes every string comparison in this file
' text-based, including the Select Case on cmb.
Option Compare Text

Partial Public Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills one account combo with the analytic accounts whose code begins with konto. cmb picks
    ''' the combo by its three-digit suffix, so cmb "615" fills c615. konto and cmb are independent:
    ''' the prefix queried need not equal the suffix, so a caller can fill c612 with any account
    ''' range. The query runs on every call, even when cmb matches no branch, in which case the rows
    ''' are read and then dropped.
    ''' </summary>
    Sub mbush_cmb(ByVal konto As String, ByVal cmb As String)
        ' A new DataSet on each call gives every combo its own data, so refilling one combo never
        ' changes the rows behind another.
        Dim myData As New DataSet
        ' Column order matters here. Anal_konto comes back as column 0 and Anal_Emri as column 1,
        ' and the width and caption settings below address them only by index. Reordering the
        ' SELECT would put the narrow code width and the code caption on the name column.
        Dim mySQL As String = "SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto LIKE @konto"
        ' The Try covers opening the connection, building the adapter and filling the set. A bad
        ' connection string, an unreachable server or a SQL error therefore all reach the Catch,
        ' and the Using block disposes the connection on either path.
        Try
            ' The connection string comes from application settings, and each call opens its own
            ' connection for this one query.
            Using mysqlconn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ' The adapter is created only after the connection is open, from the SQL text and that
            ' connection. This gives it the SelectCommand that the parameter line below adds to.
            Dim myAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
            ' Open comes before the adapter is built, so the adapter is handed a connection that
            ' is already open for its Fill.
            mysqlconn.Open()
            Dim mysqlcomm As New MySql.Data.MySqlClient.MySqlCommand
            myData.Clear()
            ' The @konto placeholder inside mySQL and the name given to AddWithValue below must
            ' stay identical for the prefix to reach the query.
            myAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(mySQL, mysqlconn)
            ' The prefix is passed as a parameter, so konto is never spliced into the SQL text.
            ' Only a trailing wildcard is added, so konto "612" matches 612, 6120 and 612001 but
            ' not 1612. A % or _ inside konto still acts as a LIKE wildcard. A konto of Nothing or
            ' empty becomes "%" and matches every account.
            myAdapter.SelectCommand.Parameters.AddWithValue("@konto", konto & "%")
            ' Fill puts the rows into a table named SQLDATASET, the only table in the set. When no
            ' account matches, the table exists but has no rows, and the combo opens on an empty
            ' list.
            myAdapter.Fill(myData, "SQLDATASET")
            ' On success the connection is closed here, and on an exception the Using block closes
            ' it instead. The filled rows stay in myData after the close, and the binding below
            ' works only from that in-memory copy.
            mysqlconn.Close()
            End Using
        Catch ex As Exception
            ' A failure is only reported with the full exception text. The method then returns
            ' without going on to the binding below.
            MsgBox(ex.ToString)
            ' Because Exit Sub skips the Select Case, a failed query leaves the target combo bound
            ' to whatever list it had before, and the combo is not emptied.
            Exit Sub
        End Try
        ' With Option Compare Text the case labels compare as text rather than binary. For these
        ' digit codes that makes no difference, but cmb must still equal a code exactly, with no
        ' surrounding spaces. Any other value leaves every combo untouched.
        Select Case cmb
            ' Every branch applies the same settings to a different combo. A layout change made in
            ' one branch has to be repeated in all of them, or the combos will look and behave
            ' differently.
            Case "612"
                ' DataSource is set before any layout setting because the band and its columns
                ' come from the bound data. Columns(0) and Columns(1) can only be addressed after
                ' binding.
                c612.DataSource = myData
                ' With an empty DataMember the combo binds to the DataSet as a whole. The set
                ' holds only SQLDATASET, so that table supplies band 0.
                c612.DataMember = ""
                ' SingleBand shows the rows as one flat list with no child bands.
                c612.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                ' These layout lines run outside the Try above, so an exception raised while
                ' binding or sizing goes to the caller instead of the message box.
                c612.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                ' Value and displayed text are both the account code, so anything that reads the
                ' combo's Value or Text gets the code. The account name is visible only in the
                ' open list.
                c612.ValueMember = "Anal_konto"
                ' c612_ValueChanged passes c612.Text to Shuma and writes the result to pp612.
                ' Switching DisplayMember to Anal_Emri would therefore hand Shuma an account name
                ' instead of a code.
                c612.DisplayMember = "Anal_konto"
                ' This style only changes how the combo is drawn. The SPD_EMRI pickers in this
                ' class use VisualStudio2005, so the account combos and those pickers are drawn
                ' differently.
                c612.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                ' The code column gets 60 and the name column 450, matching columns 0 and 1 of the
                ' SELECT.
                c612.DisplayLayout.Bands(0).Columns(0).Width = 60
                c612.DisplayLayout.Bands(0).Columns(1).Width = 450
                ' The captions read code and name, in the same order as the SELECT columns.
                c612.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c612.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                ' At most 20 rows show at once, and a longer list scrolls.
                c612.MaxDropDownItems = 20
            ' cmb "613" binds c613. Later, c613_ValueChanged takes c613.Text, which is now an
            ' account code from this list, passes it to Shuma and puts the result in pp613, so the
            ' list bound here decides which codes can reach that amount.
            Case "613"
                c613.DataSource = myData
                c613.DataMember = ""
                c613.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c613.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c613.ValueMember = "Anal_konto"
                c613.DisplayMember = "Anal_konto"
                c613.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c613.DisplayLayout.Bands(0).Columns(0).Width = 60
                ' This Columns(1) line, like its twin in every branch, depends on the SELECT
                ' returning a second column. A one-column query would leave no column at index 1
                ' to size.
                c613.DisplayLayout.Bands(0).Columns(1).Width = 450
                c613.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c613.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c613.MaxDropDownItems = 20
            ' A second call with cmb "614" builds a new DataSet and sets it as c614's DataSource,
            ' so the earlier list is replaced rather than merged. c614 then shows only the rows of
            ' the latest konto.
            Case "614"
                c614.DataSource = myData
                c614.DataMember = ""
                c614.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c614.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c614.ValueMember = "Anal_konto"
                c614.DisplayMember = "Anal_konto"
                c614.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c614.DisplayLayout.Bands(0).Columns(0).Width = 60
                c614.DisplayLayout.Bands(0).Columns(1).Width = 450
                c614.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c614.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c614.MaxDropDownItems = 20
            ' Example: mbush_cmb("61", "615") queries LIKE '61%' and binds to c615 every account
            ' whose code starts with 61, such as 6150 or 6190, because only cmb picks the branch.
            Case "615"
                c615.DataSource = myData
                c615.DataMember = ""
                c615.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c615.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c615.ValueMember = "Anal_konto"
                c615.DisplayMember = "Anal_konto"
                c615.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c615.DisplayLayout.Bands(0).Columns(0).Width = 60
                c615.DisplayLayout.Bands(0).Columns(1).Width = 450
                c615.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c615.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c615.MaxDropDownItems = 20
            ' cmb "616" lands here. This method writes no amount. pp616 is set by
            ' c616_ValueChanged when c616's value changes to a non-empty text.
            Case "616"
                c616.DataSource = myData
                c616.DataMember = ""
                c616.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c616.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c616.ValueMember = "Anal_konto"
                c616.DisplayMember = "Anal_konto"
                c616.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c616.DisplayLayout.Bands(0).Columns(0).Width = 60
                c616.DisplayLayout.Bands(0).Columns(1).Width = 450
                c616.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c616.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c616.MaxDropDownItems = 20
            ' The labels are literal strings, so cmb must be exactly "617". Values such as "0617"
            ' or "617.0" reach no branch, even under Option Compare Text.
            Case "617"
                c617.DataSource = myData
                c617.DataMember = ""
                c617.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c617.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c617.ValueMember = "Anal_konto"
                c617.DisplayMember = "Anal_konto"
                c617.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c617.DisplayLayout.Bands(0).Columns(0).Width = 60
                c617.DisplayLayout.Bands(0).Columns(1).Width = 450
                c617.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c617.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c617.MaxDropDownItems = 20
            ' Each label appears once in this Select Case and the first match ends it, so each
            ' call binds at most one combo, here c618 for "618".
            Case "618"
                c618.DataSource = myData
                c618.DataMember = ""
                c618.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c618.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c618.ValueMember = "Anal_konto"
                c618.DisplayMember = "Anal_konto"
                c618.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c618.DisplayLayout.Bands(0).Columns(0).Width = 60
                c618.DisplayLayout.Bands(0).Columns(1).Width = 450
                c618.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c618.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c618.MaxDropDownItems = 20
            ' cmb "619" binds c619. The code later chosen from it flows through c619_ValueChanged
            ' and Shuma into pp619.
            Case "619"
                c619.DataSource = myData
                c619.DataMember = ""
                c619.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c619.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c619.ValueMember = "Anal_konto"
                c619.DisplayMember = "Anal_konto"
                c619.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c619.DisplayLayout.Bands(0).Columns(0).Width = 60
                c619.DisplayLayout.Bands(0).Columns(1).Width = 450
                c619.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c619.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c619.MaxDropDownItems = 20

            ' Example: mbush_cmb("62", "620") lists in c620 every account starting with 62,
            ' including codes that begin 621 or 629, because LIKE '62%' places no limit on the
            ' third digit.
            Case "620"
                c620.DataSource = myData
                c620.DataMember = ""
                c620.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c620.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c620.ValueMember = "Anal_konto"
                c620.DisplayMember = "Anal_konto"
                c620.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c620.DisplayLayout.Bands(0).Columns(0).Width = 60
                c620.DisplayLayout.Bands(0).Columns(1).Width = 450
                c620.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c620.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c620.MaxDropDownItems = 20
            ' cmb "621" binds c621, which pairs with pp621 through c621_ValueChanged. Adding
            ' another account line to this pattern means adding a new Case here, plus a matching
            ' handler and amount field under the same number.
            Case "621"
                c621.DataSource = myData
                c621.DataMember = ""
                c621.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c621.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c621.ValueMember = "Anal_konto"
                c621.DisplayMember = "Anal_konto"
                c621.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c621.DisplayLayout.Bands(0).Columns(0).Width = 60
                c621.DisplayLayout.Bands(0).Columns(1).Width = 450
                c621.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c621.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c621.MaxDropDownItems = 20
            ' cmb "622" binds c622. The code a user picks from it becomes the argument Shuma
            ' receives in c622_ValueChanged, and the result fills pp622.
            Case "622"
                c622.DataSource = myData
                c622.DataMember = ""
                c622.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c622.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c622.ValueMember = "Anal_konto"
                c622.DisplayMember = "Anal_konto"
                c622.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c622.DisplayLayout.Bands(0).Columns(0).Width = 60
                c622.DisplayLayout.Bands(0).Columns(1).Width = 450
                c622.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c622.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c622.MaxDropDownItems = 20
            ' cmb "623" binds c623. If the query matched nothing, c623 is still bound, to a table
            ' with no rows, and offers no code to choose.
            Case "623"
                c623.DataSource = myData
                c623.DataMember = ""
                c623.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c623.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c623.ValueMember = "Anal_konto"
                c623.DisplayMember = "Anal_konto"
                c623.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c623.DisplayLayout.Bands(0).Columns(0).Width = 60
                c623.DisplayLayout.Bands(0).Columns(1).Width = 450
                c623.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c623.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c623.MaxDropDownItems = 20
            ' cmb "624" binds c624 to the rows of this call. The code picked from it later reaches
            ' pp624 through c624_ValueChanged.
            Case "624"
                c624.DataSource = myData
                c624.DataMember = ""
                c624.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c624.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c624.ValueMember = "Anal_konto"
                c624.DisplayMember = "Anal_konto"
                c624.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c624.DisplayLayout.Bands(0).Columns(0).Width = 60
                c624.DisplayLayout.Bands(0).Columns(1).Width = 450
                c624.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c624.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c624.MaxDropDownItems = 20
            ' cmb "625" binds c625. The steps run in the same order as in every branch: data
            ' first, then band layout, member names, style, widths, captions and list height.
            Case "625"
                c625.DataSource = myData
                c625.DataMember = ""
                c625.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c625.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c625.ValueMember = "Anal_konto"
                c625.DisplayMember = "Anal_konto"
                c625.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c625.DisplayLayout.Bands(0).Columns(0).Width = 60
                c625.DisplayLayout.Bands(0).Columns(1).Width = 450
                c625.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c625.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c625.MaxDropDownItems = 20
            ' cmb "626" binds c626. The code chosen in it feeds pp626 through c626_ValueChanged
            ' and Shuma.
            Case "626"
                c626.DataSource = myData
                c626.DataMember = ""
                c626.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c626.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c626.ValueMember = "Anal_konto"
                c626.DisplayMember = "Anal_konto"
                c626.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c626.DisplayLayout.Bands(0).Columns(0).Width = 60
                c626.DisplayLayout.Bands(0).Columns(1).Width = 450
                c626.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c626.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c626.MaxDropDownItems = 20

            ' cmb "627" binds c627. With konto "627" the list holds codes such as 627, 6270 and
            ' 627001, each shown by its code with the name beside it in the open list.
            Case "627"
                c627.DataSource = myData
                c627.DataMember = ""
                c627.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c627.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c627.ValueMember = "Anal_konto"
                c627.DisplayMember = "Anal_konto"
                c627.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c627.DisplayLayout.Bands(0).Columns(0).Width = 60
                c627.DisplayLayout.Bands(0).Columns(1).Width = 450
                c627.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c627.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c627.MaxDropDownItems = 20

            ' cmb "628" binds c628. c628_ValueChanged reads it back and writes Shuma(c628.Text)
            ' into pp628.
            Case "628"
                c628.DataSource = myData
                c628.DataMember = ""
                c628.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c628.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c628.ValueMember = "Anal_konto"
                c628.DisplayMember = "Anal_konto"
                c628.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c628.DisplayLayout.Bands(0).Columns(0).Width = 60
                c628.DisplayLayout.Bands(0).Columns(1).Width = 450
                c628.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c628.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c628.MaxDropDownItems = 20
            ' cmb "629" binds c629, and pp629 follows its selection through c629_ValueChanged.
            Case "629"
                c629.DataSource = myData
                c629.DataMember = ""
                c629.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c629.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c629.ValueMember = "Anal_konto"
                c629.DisplayMember = "Anal_konto"
                c629.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c629.DisplayLayout.Bands(0).Columns(0).Width = 60
                c629.DisplayLayout.Bands(0).Columns(1).Width = 450
                c629.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c629.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c629.MaxDropDownItems = 20
            ' cmb "630" is the last label of the unbroken run that starts at 612. The code chosen
            ' in c630 feeds pp630 through c630_ValueChanged.
            Case "630"
                c630.DataSource = myData
                c630.DataMember = ""
                c630.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c630.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c630.ValueMember = "Anal_konto"
                c630.DisplayMember = "Anal_konto"
                c630.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c630.DisplayLayout.Bands(0).Columns(0).Width = 60
                c630.DisplayLayout.Bands(0).Columns(1).Width = 450
                c630.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c630.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c630.MaxDropDownItems = 20

            ' After 630 the labels jump to 633, so cmb "631" or "632" matches no case. Those calls
            ' only run the query and then drop its rows. cmb "633" binds c633, which feeds pp633.
            Case "633"
                c633.DataSource = myData
                c633.DataMember = ""
                c633.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c633.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c633.ValueMember = "Anal_konto"
                c633.DisplayMember = "Anal_konto"
                c633.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c633.DisplayLayout.Bands(0).Columns(0).Width = 60
                c633.DisplayLayout.Bands(0).Columns(1).Width = 450
                c633.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c633.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c633.MaxDropDownItems = 20
            ' cmb "634" binds c634, which pairs with pp634 through c634_ValueChanged.
            Case "634"
                c634.DataSource = myData
                c634.DataMember = ""
                c634.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c634.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c634.ValueMember = "Anal_konto"
                c634.DisplayMember = "Anal_konto"
                c634.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c634.DisplayLayout.Bands(0).Columns(0).Width = 60
                c634.DisplayLayout.Bands(0).Columns(1).Width = 450
                c634.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c634.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c634.MaxDropDownItems = 20
            ' cmb "635" binds c635. Its Value and Text both give the account code, and
            ' c635_ValueChanged hands that code to Shuma for pp635.
            Case "635"
                c635.DataSource = myData
                c635.DataMember = ""
                c635.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c635.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c635.ValueMember = "Anal_konto"
                c635.DisplayMember = "Anal_konto"
                c635.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c635.DisplayLayout.Bands(0).Columns(0).Width = 60
                c635.DisplayLayout.Bands(0).Columns(1).Width = 450
                c635.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c635.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c635.MaxDropDownItems = 20
            ' cmb "636" binds c636, which pairs with pp636 through c636_ValueChanged.
            Case "636"
                c636.DataSource = myData
                c636.DataMember = ""
                c636.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c636.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c636.ValueMember = "Anal_konto"
                c636.DisplayMember = "Anal_konto"
                c636.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c636.DisplayLayout.Bands(0).Columns(0).Width = 60
                c636.DisplayLayout.Bands(0).Columns(1).Width = 450
                c636.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c636.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c636.MaxDropDownItems = 20
            ' The labels skip 637, so cmb "637" matches no case, and the query still runs with its
            ' rows discarded. cmb "638" binds c638, and c638_ValueChanged reads it into pp638.
            Case "638"
                c638.DataSource = myData
                c638.DataMember = ""
                c638.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c638.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c638.ValueMember = "Anal_konto"
                c638.DisplayMember = "Anal_konto"
                c638.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c638.DisplayLayout.Bands(0).Columns(0).Width = 60
                c638.DisplayLayout.Bands(0).Columns(1).Width = 450
                c638.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c638.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c638.MaxDropDownItems = 20
            ' cmb "639" is the last label and there is no Case Else, so any other cmb leaves the
            ' Select Case with myData unused and every combo as it was. c639 feeds pp639 through
            ' c639_ValueChanged.
            Case "639"
                c639.DataSource = myData
                c639.DataMember = ""
                c639.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
                c639.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
                c639.ValueMember = "Anal_konto"
                c639.DisplayMember = "Anal_konto"
                c639.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeLiveCaptionByCell
                c639.DisplayLayout.Bands(0).Columns(0).Width = 60
                c639.DisplayLayout.Bands(0).Columns(1).Width = 450
                c639.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
                c639.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
                c639.MaxDropDownItems = 20


        End Select
    End Sub

End Class
