' A Windows form that reads a block of numbered values from controls named pp601 to pp724 and
' hands each one, paired with an integer code, to Incizo_PP when the first button is clicked, then
' closes. Before those calls it runs fshi_db and then Kontrollo_Data_PP, so both finish before any
' value is passed on. The codes are passed as literal integers in ascending order. The second
' button asks for a Yes/No confirmation and, on Yes, calls Delete_NalogKnizh on Fin_Bilans_form
' and closes the form.
Partial Public Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Incizo_PP call takes the code from its literal first argument, not from the control's
    ''' name. Renaming or moving a control therefore does not change the code it is stored under.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Call fshi_db()
        Call Kontrollo_Data_PP()
        ' Most codes read the control with the same number. For example, code 601 takes
        ' pp601.Value, and code 649 takes pp649.Value.
        Call Incizo_PP(601, pp601.Value)
        Call Incizo_PP(602, pp602.Value)
        Call Incizo_PP(603, pp603.Value)
        Call Incizo_PP(604, pp604.Value)
        Call Incizo_PP(605, pp605.Value)
        Call Incizo_PP(606, pp606.Value)
        Call Incizo_PP(607, pp607.Value)
        Call Incizo_PP(608, pp608.Value)
        Call Incizo_PP(609, pp609.Value)
        Call Incizo_PP(610, pp610.Value)
        Call Incizo_PP(611, pp611.Value)
        Call Incizo_PP(612, pp612.Value)
        Call Incizo_PP(613, pp613.Value)
        Call Incizo_PP(614, pp614.Value)
        Call Incizo_PP(615, pp615.Value)
        Call Incizo_PP(616, pp616.Value)
        Call Incizo_PP(617, pp617.Value)
        Call Incizo_PP(618, pp618.Value)
        Call Incizo_PP(619, pp619.Value)
        Call Incizo_PP(620, pp620.Value)
        Call Incizo_PP(621, pp621.Value)
        Call Incizo_PP(622, pp622.Value)
        Call Incizo_PP(623, pp623.Value)
        Call Incizo_PP(624, pp624.Value)
        Call Incizo_PP(625, pp625.Value)
        Call Incizo_PP(626, pp626.Value)
        Call Incizo_PP(627, pp627.Value)
        Call Incizo_PP(628, pp628.Value)
        Call Incizo_PP(629, pp629.Value)
        Call Incizo_PP(630, pp630.Value)
        Call Incizo_PP(631, pp631.Value)
        Call Incizo_PP(632, pp632.Value)
        Call Incizo_PP(633, pp633.Value)
        Call Incizo_PP(634, pp634.Value)
        Call Incizo_PP(635, pp635.Value)
        Call Incizo_PP(636, pp636.Value)
        Call Incizo_PP(637, pp637.Value)
        Call Incizo_PP(638, pp638.Value)

        Call Incizo_PP(639, pp639.Value)
        Call Incizo_PP(640, pp640.Value)
        Call Incizo_PP(641, pp641.Value)
        Call Incizo_PP(642, pp642.Value)
        Call Incizo_PP(643, pp643.Value)
        Call Incizo_PP(644, pp644.Value)
        Call Incizo_PP(645, pp645.Value)
        Call Incizo_PP(646, pp646.Value)
        Call Incizo_PP(647, pp647.Value)
        Call Incizo_PP(648, pp648.Value)
        Call Incizo_PP(649, pp649.Value)
        ' From here to code 659 the pairing shifts by one. Code 650 reads pp651, 651 reads pp652,
        ' and so on up to 658, which reads pp659.
        Call Incizo_PP(650, pp651.Value)
        Call Incizo_PP(651, pp652.Value)
        Call Incizo_PP(652, pp653.Value)
        Call Incizo_PP(653, pp654.Value)
        Call Incizo_PP(654, pp655.Value)
        Call Incizo_PP(655, pp656.Value)
        Call Incizo_PP(656, pp657.Value)
        Call Incizo_PP(657, pp658.Value)
        Call Incizo_PP(658, pp659.Value)
        ' This closes the shifted run: code 659 reads pp650. Each control from pp650 to pp659 is
        ' still read exactly once.
        Call Incizo_PP(659, pp650.Value)

        Call Incizo_PP(660, pp660.Value)
        Call Incizo_PP(661, pp661.Value)
        Call Incizo_PP(662, pp662.Value)
        Call Incizo_PP(663, pp663.Value)
        Call Incizo_PP(664, pp664.Value)
        Call Incizo_PP(665, pp665.Value)
        Call Incizo_PP(666, pp666.Value)
        Call Incizo_PP(667, pp667.Value)
        Call Incizo_PP(668, pp668.Value)
        Call Incizo_PP(669, pp669.Value)
        Call Incizo_PP(670, pp670.Value)
        Call Incizo_PP(671, pp671.Value)
        Call Incizo_PP(672, pp672.Value)
        Call Incizo_PP(673, pp673.Value)
        Call Incizo_PP(674, pp674.Value)
        Call Incizo_PP(675, pp675.Value)
        Call Incizo_PP(676, pp676.Value)
        Call Incizo_PP(677, pp677.Value)
        Call Incizo_PP(678, pp678.Value)
        Call Incizo_PP(679, pp679.Value)
        Call Incizo_PP(680, pp680.Value)

        Call Incizo_PP(681, pp681.Value)
        Call Incizo_PP(682, pp682.Value)
        Call Incizo_PP(683, pp683.Value)
        Call Incizo_PP(684, pp684.Value)
        Call Incizo_PP(685, pp685.Value)
        Call Incizo_PP(686, pp686.Value)
        Call Incizo_PP(687, pp687.Value)
        Call Incizo_PP(688, pp688.Value)
        Call Incizo_PP(689, pp689.Value)
        Call Incizo_PP(690, pp690.Value)
        Call Incizo_PP(691, pp691.Value)
        Call Incizo_PP(692, pp692.Value)
        Call Incizo_PP(693, pp693.Value)
        Call Incizo_PP(694, pp694.Value)
        Call Incizo_PP(695, pp695.Value)
        Call Incizo_PP(696, pp696.Value)
        Call Incizo_PP(697, pp697.Value)
        Call Incizo_PP(698, pp698.Value)
        Call Incizo_PP(699, pp699.Value)
        ' Code 700 is never passed. The sequence goes from 699 straight to 701, and no pp700
        ' control is read in this handler.
        Call Incizo_PP(701, pp701.Value)


        Call Incizo_PP(702, pp702.Value)
        Call Incizo_PP(703, pp703.Value)
        Call Incizo_PP(704, pp704.Value)
        Call Incizo_PP(705, pp705.Value)
        Call Incizo_PP(706, pp706.Value)
        Call Incizo_PP(707, pp707.Value)
        Call Incizo_PP(708, pp708.Value)
        Call Incizo_PP(709, pp709.Value)
        Call Incizo_PP(710, pp710.Value)
        Call Incizo_PP(711, pp711.Value)
        Call Incizo_PP(712, pp712.Value)
        Call Incizo_PP(713, pp713.Value)
        Call Incizo_PP(714, pp714.Value)
        Call Incizo_PP(715, pp715.Value)
        Call Incizo_PP(716, pp716.Value)
        Call Incizo_PP(717, pp717.Value)
        Call Incizo_PP(718, pp718.Value)
        Call Incizo_PP(719, pp719.Value)
        Call Incizo_PP(720, pp720.Value)
        Call Incizo_PP(721, pp721.Value)

        Call Incizo_PP(722, pp722.Value)
        Call Incizo_PP(723, pp723.Value)
        Call Incizo_PP(724, pp724.Value)
        ' The form closes only after every Incizo_PP call has returned. If any earlier call
        ' throws, Me.Close is skipped and the form stays open.
        Me.Close()
    End Sub

    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click
        Dim answer As New DialogResult
        ' The value created by New DialogResult is replaced at once by the user's choice. Only Yes
        ' or No can come back from this Yes/No box.
        answer = MessageBox.Show("Дали да се бриши Налогот 998 кои ги има ставките за Затварање на Класа 4 и 7 и заклучните книжења? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)

        If (answer = DialogResult.Yes) Then
            ' The deletion runs before Me.Close. If Delete_NalogKnizh throws, the form is not
            ' closed.
            Call Fin_Bilans_form.Delete_NalogKnizh()
            Me.Close()

        ElseIf (answer = DialogResult.No) Then
            ' Answering No returns without closing, so the user can still use the form.
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Clicking this label runs an empty body and has no effect.
    ''' </summary>
    Private Sub UltraLabel74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraLabel74.Click

    End Sub

    ''' <summary>
    ''' Clicking this label likewise runs an empty body and has no effect.
    ''' </summary>
    Private Sub UltraLabel411_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraLabel411.Click

    End Sub
End Class
