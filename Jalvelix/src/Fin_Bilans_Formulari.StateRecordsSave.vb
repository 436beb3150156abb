' Saves the special-data rows for codes 601 through 724 and checks how many rows the balance-sheet
' tables bilans_bs and bilans_bu hold. incizodb_PP hands each code to Incizo_PP together with the
' values of its two paired controls. The two kontrollo functions each open their own connection
' from My.Settings.DBConnStr and count the rows of their table. When the count is small they call
' a further routine before returning. With Option Compare Text, string comparisons in this file
' ignore case, and Option Strict Off lets each control's .Value pass to Incizo_PP without an
' explicit conversion.
Option Compare Text
Option Strict Off
Option Explicit On
Imports MySql.Data.MySqlClient
Imports System.Math
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms

Partial Public Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the special-data rows (pp601-724, bilans_pospod): fshi_PP runs before any insert,
    ''' so the rows written below stand in place of those already in the table rather than being
    ''' added to them.
    ''' </summary>
    Public Sub incizodb_PP()
        'call the delete function
        fshi_PP()

        'insert into PP
        Incizo_PP(601, pp601.Value, ppp601.Value)
        ' Each call passes the row code, then the pp control's value, then the ppp control's value
        ' for that same code, so the two values must stay in that order. The calls run in
        ' ascending code order with no gaps.
        Incizo_PP(602, pp602.Value, ppp602.Value)
        Incizo_PP(603, pp603.Value, ppp603.Value)
        Incizo_PP(604, pp604.Value, ppp604.Value)
        Incizo_PP(605, pp605.Value, ppp605.Value)
        Incizo_PP(606, pp606.Value, ppp606.Value)
        Incizo_PP(607, pp607.Value, ppp607.Value)
        Incizo_PP(608, pp608.Value, ppp608.Value)
        Incizo_PP(609, pp609.Value, ppp609.Value)
        Incizo_PP(610, pp610.Value, ppp610.Value)
        Incizo_PP(611, pp611.Value, ppp611.Value)
        Incizo_PP(612, pp612.Value, ppp612.Value)
        Incizo_PP(613, pp613.Value, ppp613.Value)
        Incizo_PP(614, pp614.Value, ppp614.Value)
        Incizo_PP(615, pp615.Value, ppp615.Value)
        Incizo_PP(616, pp616.Value, ppp616.Value)
        Incizo_PP(617, pp617.Value, ppp617.Value)
        Incizo_PP(618, pp618.Value, ppp618.Value)
        Incizo_PP(619, pp619.Value, ppp619.Value)
        Incizo_PP(620, pp620.Value, ppp620.Value)
        Incizo_PP(621, pp621.Value, ppp621.Value)
        Incizo_PP(622, pp622.Value, ppp622.Value)
        Incizo_PP(623, pp623.Value, ppp623.Value)
        Incizo_PP(624, pp624.Value, ppp624.Value)
        Incizo_PP(625, pp625.Value, ppp625.Value)
        Incizo_PP(626, pp626.Value, ppp626.Value)
        Incizo_PP(627, pp627.Value, ppp627.Value)
        Incizo_PP(628, pp628.Value, ppp628.Value)
        Incizo_PP(629, pp629.Value, ppp629.Value)
        Incizo_PP(630, pp630.Value, ppp630.Value)
        Incizo_PP(631, pp631.Value, ppp631.Value)
        Incizo_PP(632, pp632.Value, ppp632.Value)
        Incizo_PP(633, pp633.Value, ppp633.Value)
        Incizo_PP(634, pp634.Value, ppp634.Value)
        Incizo_PP(635, pp635.Value, ppp635.Value)
        Incizo_PP(636, pp636.Value, ppp636.Value)
        Incizo_PP(637, pp637.Value, ppp637.Value)
        Incizo_PP(638, pp638.Value, ppp638.Value)
        Incizo_PP(639, pp639.Value, ppp639.Value)
        Incizo_PP(640, pp640.Value, ppp640.Value)
        Incizo_PP(641, pp641.Value, ppp641.Value)
        Incizo_PP(642, pp642.Value, ppp642.Value)
        Incizo_PP(643, pp643.Value, ppp643.Value)
        Incizo_PP(644, pp644.Value, ppp644.Value)
        Incizo_PP(645, pp645.Value, ppp645.Value)
        Incizo_PP(646, pp646.Value, ppp646.Value)
        Incizo_PP(647, pp647.Value, ppp647.Value)
        Incizo_PP(648, pp648.Value, ppp648.Value)
        Incizo_PP(649, pp649.Value, ppp649.Value)
        Incizo_PP(650, pp650.Value, ppp650.Value)
        Incizo_PP(651, pp651.Value, ppp651.Value)
        Incizo_PP(652, pp652.Value, ppp652.Value)
        Incizo_PP(653, pp653.Value, ppp653.Value)
        Incizo_PP(654, pp654.Value, ppp654.Value)
        Incizo_PP(655, pp655.Value, ppp655.Value)
        Incizo_PP(656, pp656.Value, ppp656.Value)
        Incizo_PP(657, pp657.Value, ppp657.Value)
        Incizo_PP(658, pp658.Value, ppp658.Value)
        Incizo_PP(659, pp659.Value, ppp659.Value)
        Incizo_PP(660, pp660.Value, ppp660.Value)
        Incizo_PP(661, pp661.Value, ppp661.Value)
        Incizo_PP(662, pp662.Value, ppp662.Value)
        Incizo_PP(663, pp663.Value, ppp663.Value)
        Incizo_PP(664, pp664.Value, ppp664.Value)
        Incizo_PP(665, pp665.Value, ppp665.Value)
        Incizo_PP(666, pp666.Value, ppp666.Value)
        Incizo_PP(667, pp667.Value, ppp667.Value)
        Incizo_PP(668, pp668.Value, ppp668.Value)
        Incizo_PP(669, pp669.Value, ppp669.Value)
        Incizo_PP(670, pp670.Value, ppp670.Value)
        Incizo_PP(671, pp671.Value, ppp671.Value)
        Incizo_PP(672, pp672.Value, ppp672.Value)
        Incizo_PP(673, pp673.Value, ppp673.Value)
        Incizo_PP(674, pp674.Value, ppp674.Value)
        Incizo_PP(675, pp675.Value, ppp675.Value)
        Incizo_PP(676, pp676.Value, ppp676.Value)
        Incizo_PP(677, pp677.Value, ppp677.Value)
        Incizo_PP(678, pp678.Value, ppp678.Value)
        Incizo_PP(679, pp679.Value, ppp679.Value)
        Incizo_PP(680, pp680.Value, ppp680.Value)
        Incizo_PP(681, pp681.Value, ppp681.Value)
        Incizo_PP(682, pp682.Value, ppp682.Value)
        Incizo_PP(683, pp683.Value, ppp683.Value)
        Incizo_PP(684, pp684.Value, ppp684.Value)
        Incizo_PP(685, pp685.Value, ppp685.Value)
        Incizo_PP(686, pp686.Value, ppp686.Value)
        Incizo_PP(687, pp687.Value, ppp687.Value)
        Incizo_PP(688, pp688.Value, ppp688.Value)
        Incizo_PP(689, pp689.Value, ppp689.Value)
        Incizo_PP(690, pp690.Value, ppp690.Value)
        Incizo_PP(691, pp691.Value, ppp691.Value)
        Incizo_PP(692, pp692.Value, ppp692.Value)
        Incizo_PP(693, pp693.Value, ppp693.Value)
        Incizo_PP(694, pp694.Value, ppp694.Value)
        Incizo_PP(695, pp695.Value, ppp695.Value)
        Incizo_PP(696, pp696.Value, ppp696.Value)
        Incizo_PP(697, pp697.Value, ppp697.Value)
        Incizo_PP(698, pp698.Value, ppp698.Value)
        Incizo_PP(699, pp699.Value, ppp699.Value)
        Incizo_PP(700, pp700.Value, ppp700.Value)
        Incizo_PP(701, pp701.Value, ppp701.Value)
        Incizo_PP(702, pp702.Value, ppp702.Value)
        Incizo_PP(703, pp703.Value, ppp703.Value)
        Incizo_PP(704, pp704.Value, ppp704.Value)
        Incizo_PP(705, pp705.Value, ppp705.Value)
        Incizo_PP(706, pp706.Value, ppp706.Value)
        Incizo_PP(707, pp707.Value, ppp707.Value)
        Incizo_PP(708, pp708.Value, ppp708.Value)
        Incizo_PP(709, pp709.Value, ppp709.Value)
        Incizo_PP(710, pp710.Value, ppp710.Value)
        Incizo_PP(711, pp711.Value, ppp711.Value)
        Incizo_PP(712, pp712.Value, ppp712.Value)
        Incizo_PP(713, pp713.Value, ppp713.Value)
        Incizo_PP(714, pp714.Value, ppp714.Value)
        Incizo_PP(715, pp715.Value, ppp715.Value)
        Incizo_PP(716, pp716.Value, ppp716.Value)
        Incizo_PP(717, pp717.Value, ppp717.Value)
        Incizo_PP(718, pp718.Value, ppp718.Value)
        Incizo_PP(719, pp719.Value, ppp719.Value)
        Incizo_PP(720, pp720.Value, ppp720.Value)
        Incizo_PP(721, pp721.Value, ppp721.Value)
        Incizo_PP(722, pp722.Value, ppp722.Value)
        Incizo_PP(723, pp723.Value, ppp723.Value)
        ' The last of 124 calls (601 to 724 inclusive). A new code needs its own pp/ppp control
        ' pair and its own call here, placed after fshi_PP like the rest.
        Incizo_PP(724, pp724.Value, ppp724.Value)

    End Sub

    '1.4.2012 - kontrollo nqs perditesohet ose insertohet, per BS
    Function kontrollo_UPDINST_bS() As String
        ' Only the number of rows this query returns is used; the Bil_BS_ID values themselves are
        ' never read.
        Dim query As String
        query = "SELECT Bil_BS_ID FROM bilans_bs;"
        Dim msc As MySqlConnection = Nothing
        Try
            Dim msda As MySqlDataAdapter
            Dim sds As New DataTable
            Dim strConnString As String = My.Settings.DBConnStr
            msc = New MySqlConnection(strConnString)
            msc.Open()
            Dim msComm As New MySqlCommand
            ' The DataTable was just created, so Clear leaves it empty exactly as before; Fill
            ' below is what loads the rows.
            sds.Clear()

            msda = New MySqlDataAdapter(query, msc)
            msda.Fill(sds)
            ' The threshold is more than three rows. For example, 4 rows returns "U" straight
            ' away, while 3, 1 or 0 rows first runs krijo_data_BS.
            If sds.Rows.Count > 3 Then
                kontrollo_UPDINST_bS = "U"
            Else
                ' Any exception thrown by krijo_data_BS is caught by the Catch below, and in that
                ' case the function returns no value.
                krijo_data_BS()
                ' Both branches return "U", so a caller that gets "U" back cannot tell whether
                ' krijo_data_BS ran.
                kontrollo_UPDINST_bS = "U"
            End If

        Catch ex As Exception
            ' The return value is assigned only as the last step of each branch, so a failure in
            ' Open, Fill or krijo_data_BS leaves the function returning Nothing after the message
            ' box shows the full exception text.
            MsgBox(ex.ToString)
        Finally
            ' Runs on success and on failure. The IsNot Nothing check covers the case where the
            ' connection constructor threw before msc was assigned.
            If msc IsNot Nothing Then msc.Dispose()
        End Try
    End Function

    '1.4.2012 - nqs ekziston perditesohet ose insertohet (kontrollo per BU)
    Function kontrollo_UPDINST_BU() As String
        Dim query As String
        ' Follows the same pattern as the BS check, but against bilans_bu. Again, only the row
        ' count of this query matters.
        query = "SELECT bilans_bu.Bil_BU_ID FROM bilans_bu;"
        Dim msc As MySqlConnection = Nothing
        Try
            Dim msda As MySqlDataAdapter
            Dim sds As New DataTable
            Dim strConnString As String = My.Settings.DBConnStr
            msc = New MySqlConnection(strConnString)
            msc.Open()
            Dim msComm As New MySqlCommand
            ' Clearing the freshly created DataTable has no effect; Fill loads the rows.
            sds.Clear()

            msda = New MySqlDataAdapter(query, msc)
            msda.Fill(sds)
            ' Uses the same threshold of more than three rows: 4 or more rows returns "U"
            ' directly, and 3 or fewer first calls Kontrollo_Data_BU.
            If sds.Rows.Count > 3 Then
                kontrollo_UPDINST_BU = "U"
            Else
                ' An exception from Kontrollo_Data_BU skips the assignment below and is handled by
                ' the Catch, so the function then returns Nothing.
                Kontrollo_Data_BU()
                ' As in the BS check, "U" is returned whichever branch was taken.
                kontrollo_UPDINST_BU = "U"
            End If

        Catch ex As Exception
            ' If the table read or the call above fails, the exception text is shown in a message
            ' box and the function returns Nothing instead of "U".
            MsgBox(ex.ToString)
        Finally
            ' The connection is released whether the check succeeded or failed. It is skipped only
            ' when the connection object was never created.
            If msc IsNot Nothing Then msc.Dispose()
        End Try
    End Function

End Class
