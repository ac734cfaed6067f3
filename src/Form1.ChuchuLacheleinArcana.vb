' Keeps the C, L and A region panels and the E reset button in step with the form-wide arc and
' meso totals. Each region follows one path: a KeyPress handler lets only digits through,
' TextChanged on the growth and count boxes checks the value and puts back the last accepted one,
' the level combo box recomputes the region's arc and growth label, and the goal combo box
' recomputes its after-arc part. arc_total, af and tm are shared fields, so a handler that changes
' one region's part re-sums all six regions and rewrites arc_now, arc_after or total_m. A region
' checkbox switches its controls on or off, sets its arc parts and cost multiplier from stored
' values or to zero, and rebuilds tm over the checked regions.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the E region back to level 1 and growth 1 and rebuilds the shared totals. The goal box
    ''' text is set to 2, but eaf at the end is computed from the stored E_arc_Goal value.
    ''' </summary>
    Private Sub E_reset_Click(sender As Object, e As EventArgs) Handles E_reset.Click
        '에테르넬 리셋 버튼
        E_arc_G = 1 'text
        E_arc_L = 1 'text
        ' The cost is cleared before the total is rebuilt, so this region adds nothing to it, and
        ' jc .. ec (1 only while checked) leave out the unchecked regions.
        em = 0 'label
        tm = jm * jc + cm * cc + lm * lc + am * ac + mm * mc + em * ec 'label
        ' The "###,###" format prints nothing for 0, so a zero total gets its own text. A total of
        ' 1234567 shows as "1,234,567 메소".
        If tm = 0 Then
            total_m.Text = "0 메소"
        Else
            total_m.Text = tm.ToString("###,###") + " 메소"
        End If
        E_grow.Text = 1
        E_level.Text = 1
        E_take.Text = 1
        E_goal.Text = 2
        ' Clearing erd follows the checkbox handlers' rule, which turn a region's detail button
        ' back on only when its rd flag is 1.
        E_detail.Enabled = False
        E_grow.Enabled = True
        E_take.Enabled = True
        edetail = " "
        erd = 0

        '라벨 초기화
        lbl_emeso.Text = "0 메소"
        lbl_etime.Text = "0 일"
        lbl_eday.Text = "XXXX년 XX월 XX일"

        ' At level 1 the cap is 1*1+11 = 12, so this label reads "1/12 (8.3%)".
        lbl_egrow.Text = E_arc_G & "/" & (E_arc_L * E_arc_L + 11) & " (" & Math.Round(E_arc_G / (E_arc_L * E_arc_L + 11) * 100, 1) & "%)"


        ' Arc is 10*(level+2), so level 1 gives 30. arc_total then re-sums all six regions.
        E_arc = 10 * (E_arc_L + 2)
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"
        eaf = 10 * (E_arc_Goal + 2)
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

    ''' <summary>
    ''' Typed characters other than digits and control keys such as Backspace are swallowed by
    ''' setting Handled, so keystrokes can only put digits into the box.
    ''' </summary>
    Private Sub C_take_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C_take.KeyPress
        '츄츄 소비개수 입력
        If Not (Char.IsDigit(e.KeyChar)) And Not (Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same digit-only filter as C_take_KeyPress.
    ''' </summary>
    Private Sub C_grow_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C_grow.KeyPress
        '츄츄 성장도 입력

        If Not (Char.IsDigit(e.KeyChar)) And Not (Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Checks the growth against the cap for the current level. When the growth is too high, it
    ''' restores the last accepted level and growth (Cls, Cgs), then redraws lbl_cgrow.
    ''' </summary>
    Private Sub C_grow_TextChanged(sender As Object, e As EventArgs) Handles C_grow.TextChanged
        C_arc_L = Val(C_level.Text)
        C_arc_G = Val(C_grow.Text)
        ' An emptied box becomes "0", so Val and the label always see a number. This assignment
        ' and the next one can raise TextChanged again, which runs this handler once more on the
        ' normalized text.
        If Len(C_grow.Text) = 0 Then
            C_grow.Text = 0
        End If
        ' Val drops leading zeros, so "007" becomes "7".
        C_grow.Text = Val(C_grow.Text)

        ' The cap is level squared plus 11. At level 3 it is 20, so growth 21 is refused and 20 is
        ' accepted.
        If C_arc_G > C_arc_L * C_arc_L + 11 Then
            MsgBox("츄츄 심볼의 성장치를 정확히 입력해주세요.", vbOKOnly, "아케인 심볼 계산기")
            C_grow.Text = Cgs
            C_level.Text = Cls
        Else
            Cls = C_arc_L
            Cgs = C_arc_G
        End If
        ' Both values are reread because the boxes may have just been put back to Cls and Cgs.
        C_arc_L = Val(C_level.Text)
        C_arc_G = Val(C_grow.Text)
        lbl_cgrow.Text = C_arc_G & "/" & (C_arc_L * C_arc_L + 11) & " (" & Math.Round(C_arc_G / (C_arc_L * C_arc_L + 11) * 100, 1) & "%)"


    End Sub

    Private Sub C_take_TextChanged(sender As Object, e As EventArgs) Handles C_take.TextChanged
        ' Val reads an empty box as 0 before the box is refilled with "0".
        C_arc_T = Val(C_take.Text)
        If Len(C_take.Text) = 0 Then
            C_take.Text = 0
        End If
        ' Counts above 19 or below 0 are refused and the last accepted count Cts is put back.
        If C_arc_T > 19 Or C_arc_T < 0 Then
            MsgBox("1~19 사이의 숫자를 입력해주세요.", vbOKOnly, "아케인 심볼 계산기")
            C_take.Text = Cts
        Else
            Cts = C_arc_T
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the C region's arc from the chosen level and re-enables the inputs below level
    ''' 20. It checks the growth against the new level's cap, and at level 20 it locks the panel
    ''' into its maxed state.
    ''' </summary>
    Private Sub C_level_SelectedIndexChanged(sender As Object, e As EventArgs) Handles C_level.SelectedIndexChanged
        '츄츄 콤보박스 변경시
        C_arc_L = Val(C_level.Text)
        C_arc_G = Val(C_grow.Text)
        ' C_arc is updated only while the region is checked. While unchecked it stays 0 from
        ' chkc_CheckedChanged, so arc_total leaves it out.
        If chkc.Checked = True Then
            C_arc = 10 * (C_arc_L + 2)
        End If
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        If C_arc_L < 20 Then
            C_grow.Enabled = True
            C_take.Enabled = True
        End If
        ' The goal box stays disabled while chkag is checked.
        If C_arc_L < 20 And chkag.Checked = False Then
            C_goal.Enabled = True
        End If

        If Len(C_grow.Text) = 0 Then
            C_grow.Text = 0
        End If
        C_grow.Text = Val(C_grow.Text)
        ' Lowering the level can push the stored growth over the new cap. For example, growth 25
        ' at level 4 (cap 27) is refused when level 3 (cap 20) is chosen, and both boxes get their
        ' last accepted values back.
        If C_arc_G > C_arc_L * C_arc_L + 11 Then 'IF 조건문
            MsgBox("츄츄 심볼의 레벨을 정확히 입력해주세요.", vbOKOnly, "아케인 심볼 계산기")
            C_grow.Text = Cgs
            C_level.Text = Cls
        Else
            Cls = C_arc_L
            Cgs = C_arc_G
        End If
        ' Reread in case the previous level and growth were just restored.
        C_arc_L = Val(C_level.Text)
        C_arc_G = Val(C_grow.Text)
        ' Level 20 counts as maxed: the goal is pinned to 20, growth and count are reset to 1 and
        ' disabled, and the cost, time and date labels are cleared.
        If C_arc_L = 20 Then
            lbl_cgrow.Text = "MAX"
            C_goal.Enabled = False
            C_goal.Text = 20
            C_grow.Text = 1
            C_take.Text = 1
            ' Set again because assigning C_grow.Text above can run C_grow_TextChanged, which
            ' rewrites the label as a fraction such as "1/411 (0.2%)".
            lbl_cgrow.Text = "MAX"
            lbl_cmeso.Text = "0 메소"
            lbl_ctime.Text = "0 일"
            lbl_cday.Text = "XXXX년 XX월 XX일"
            C_grow.Enabled = False
            C_take.Enabled = False

        Else
            lbl_cgrow.Text = C_arc_G & "/" & (C_arc_L * C_arc_L + 11) & " (" & Math.Round(C_arc_G / (C_arc_L * C_arc_L + 11) * 100, 1) & "%)"
        End If
    End Sub

    ''' <summary>
    ''' This follows the same steps as J_goal_SelectedIndexChanged, for the C controls.
    ''' </summary>
    Private Sub C_goal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles C_goal.SelectedIndexChanged
        ' Goal 5 gives caf = 10*(5+2) = 70. While the region is unchecked, caf stays 0, so af
        ' leaves the region out.
        C_arc_Goal = Val(C_goal.Text)
        If chkc.Checked Then
            caf = 10 * (C_arc_Goal + 2)
        End If
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

    ''' <summary>
    ''' Checking restores the C region's controls, arc, goal arc and cost share from the stored
    ''' level, goal and cm. Unchecking disables them and zeroes C_arc, caf and cc, while the stored
    ''' values are kept for the next check.
    ''' </summary>
    Private Sub chkc_CheckedChanged(sender As Object, e As EventArgs) Handles chkc.CheckedChanged

        If chkc.Checked = True Then
            C_level.Enabled = True
            C_grow.Enabled = True
            C_take.Enabled = True
            C_reset.Enabled = True
            Cgroup.ForeColor = SystemColors.ControlText
            If chkag.Checked = False Then
                C_goal.Enabled = True
            End If
            ' The detail button comes back only if crd is 1.
            If crd = 1 Then
                C_detail.Enabled = True
            End If
            ' chk_all follows the six region boxes: it is set when this check completes the set
            ' and cleared by any uncheck below.
            If chkJ.Checked = True And chkl.Checked = True And chka.Checked = True And chkm.Checked = True And chke.Checked = True Then
                chk_all.Checked = True
            End If

            C_arc = 10 * (C_arc_L + 2)
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"

            caf = 10 * (C_arc_Goal + 2)
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"

            ' cc is set back to 1, and tm is rebuilt from cm plus the cost of each other region
            ' whose box is checked.
            cc = 1
            tm = 0
            tm = tm + cm
            If chkJ.Checked Then
                tm = tm + jm
            End If
            If chkl.Checked Then
                tm = tm + lm
            End If
            If chka.Checked Then
                tm = tm + am
            End If
            If chkm.Checked Then
                tm = tm + mm
            End If
            If chke.Checked Then
                tm = tm + em
            End If
            ' Zero needs its own text because "###,###" prints nothing for 0.
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") + " 메소"
            End If

        Else
            C_level.Enabled = False
            C_grow.Enabled = False
            C_take.Enabled = False
            C_goal.Enabled = False
            C_reset.Enabled = False
            Cgroup.ForeColor = SystemColors.ControlDark
            chkc.ForeColor = SystemColors.ControlText
            ' When crd is 1, the detail button is left as it was.
            If crd = 0 Then
                C_detail.Enabled = False
            End If
            chk_all.Checked = False

            ' Zeroing C_arc and caf takes this region out of both arc sums, while C_arc_L and
            ' C_arc_Goal stay stored for the next check.
            C_arc = 0
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"
            caf = 0
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"

            ' cm is left out of the sum but keeps its value.
            cc = 0
            tm = 0

            If chkJ.Checked Then
                tm = tm + jm
            End If
            If chkl.Checked Then
                tm = tm + lm
            End If
            If chka.Checked Then
                tm = tm + am
            End If
            If chkm.Checked Then
                tm = tm + mm
            End If
            If chke.Checked Then
                tm = tm + em

            End If
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") + " 메소"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as chkc_CheckedChanged for the L controls, using lrd, lm, L_arc and laf.
    ''' </summary>
    Private Sub chkl_CheckedChanged(sender As Object, e As EventArgs) Handles chkl.CheckedChanged
        If chkl.Checked = True Then
            L_level.Enabled = True
            L_grow.Enabled = True
            L_take.Enabled = True
            L_reset.Enabled = True
            Lgroup.ForeColor = SystemColors.ControlText
            If chkag.Checked = False Then
                L_goal.Enabled = True
            End If
            If lrd = 1 Then
                L_detail.Enabled = True
            End If
            If chkJ.Checked = True And chkc.Checked = True And chka.Checked = True And chkm.Checked = True And chke.Checked = True Then
                chk_all.Checked = True
            End If

            ' Level 10 gives L_arc = 10*(10+2) = 120.
            L_arc = 10 * (L_arc_L + 2)
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"
            laf = 10 * (L_arc_Goal + 2)
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"

            lc = 1
            tm = 0
            tm = tm + lm
            If chkJ.Checked Then
                tm = tm + jm
            End If
            If chkc.Checked Then
                tm = tm + cm
            End If
            If chka.Checked Then
                tm = tm + am
            End If
            If chkm.Checked Then
                tm = tm + mm
            End If
            If chke.Checked Then
                tm = tm + em
            End If
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") + " 메소"
            End If

        Else
            L_level.Enabled = False
            L_grow.Enabled = False
            L_take.Enabled = False
            L_goal.Enabled = False
            L_reset.Enabled = False
            Lgroup.ForeColor = SystemColors.ControlDark
            chkl.ForeColor = SystemColors.ControlText
            If lrd = 0 Then
                L_detail.Enabled = False
            End If
            chk_all.Checked = False

            L_arc = 0
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"
            laf = 0
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"

            lc = 0
            ' The rebuilt sum skips lm, because only the other checked regions are added.
            tm = 0

            If chkJ.Checked Then
                tm = tm + jm
            End If
            If chkc.Checked Then
                tm = tm + cm
            End If
            If chka.Checked Then
                tm = tm + am
            End If
            If chkm.Checked Then
                tm = tm + mm
            End If
            If chke.Checked Then
                tm = tm + em
            End If
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") + " 메소"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same flow as C_level_SelectedIndexChanged for the L controls, with Lls and Lgs as the last
    ''' accepted level and growth.
    ''' </summary>
    Private Sub L_level_SelectedIndexChanged(sender As Object, e As EventArgs) Handles L_level.SelectedIndexChanged
        L_arc_L = Val(L_level.Text)
        L_arc_G = Val(L_grow.Text)
        If chkl.Checked = True Then
            L_arc = 10 * (L_arc_L + 2)
        End If
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        If L_arc_L < 20 Then
            L_grow.Enabled = True
            L_take.Enabled = True
        End If
        If L_arc_L < 20 And chkag.Checked = False Then
            L_goal.Enabled = True
        End If


        If Len(L_grow.Text) = 0 Then
            L_grow.Text = 0
        End If
        L_grow.Text = Val(L_grow.Text)
        If L_arc_G > L_arc_L * L_arc_L + 11 Then 'IF 조건문
            MsgBox("레헬른 심볼의 레벨을 정확히 입력해주세요.", vbOKOnly, "아케인 심볼 계산기")
            L_grow.Text = Lgs
            L_level.Text = Lls
        Else
            Lls = L_arc_L
            Lgs = L_arc_G
        End If
        L_arc_L = Val(L_level.Text)
        L_arc_G = Val(L_grow.Text)
        ' Level 20 locks the L panel the same way as the C panel: goal pinned to 20, inputs reset
        ' and disabled, labels cleared.
        If L_arc_L = 20 Then
            lbl_lgrow.Text = "MAX"
            L_goal.Enabled = False
            L_goal.Text = 20
            L_grow.Text = 1
            L_take.Text = 1
            ' Set again because assigning L_grow.Text above can run L_grow_TextChanged, which
            ' overwrites the label with a fraction.
            lbl_lgrow.Text = "MAX"
            lbl_lmeso.Text = "0 메소"
            lbl_ltime.Text = "0 일"
            lbl_lday.Text = "XXXX년 XX월 XX일"
            L_grow.Enabled = False
            L_take.Enabled = False
        Else
            lbl_lgrow.Text = L_arc_G & "/" & (L_arc_L * L_arc_L + 11) & " (" & Math.Round(L_arc_G / (L_arc_L * L_arc_L + 11) * 100, 1) & "%)"
        End If
    End Sub

    ''' <summary>
    ''' This follows the same steps as J_goal_SelectedIndexChanged, for the L controls.
    ''' </summary>
    Private Sub L_goal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles L_goal.SelectedIndexChanged
        ' Goal 20 gives laf = 10*(20+2) = 220.
        L_arc_Goal = Val(L_goal.Text)
        If chkl.Checked Then
            laf = 10 * (L_arc_Goal + 2)
        End If
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

    ''' <summary>
    ''' Same validation as C_grow_TextChanged: growth above the level's cap restores Lls and Lgs.
    ''' </summary>
    Private Sub L_grow_TextChanged(sender As Object, e As EventArgs) Handles L_grow.TextChanged
        L_arc_L = Val(L_level.Text)
        L_arc_G = Val(L_grow.Text)
        If Len(L_grow.Text) = 0 Then
            L_grow.Text = 0
        End If
        L_grow.Text = Val(L_grow.Text)

        ' At level 1 the cap is 12, so 13 is refused.
        If L_arc_G > L_arc_L * L_arc_L + 11 Then
            MsgBox("레헬른 심볼의 성장치를 정확히 입력해주세요.", vbOKOnly, "아케인 심볼 계산기")
            L_grow.Text = Lgs
            L_level.Text = Lls
        Else
            Lls = L_arc_L
            Lgs = L_arc_G
        End If
        L_arc_L = Val(L_level.Text)
        L_arc_G = Val(L_grow.Text)
        lbl_lgrow.Text = L_arc_G & "/" & (L_arc_L * L_arc_L + 11) & " (" & Math.Round(L_arc_G / (L_arc_L * L_arc_L + 11) * 100, 1) & "%)"

    End Sub

    ''' <summary>
    ''' Counts from 0 to 22 are stored in Lts. Anything outside that range puts the last accepted
    ''' count back.
    ''' </summary>
    Private Sub L_take_TextChanged(sender As Object, e As EventArgs) Handles L_take.TextChanged
        L_arc_T = Val(L_take.Text)
        If Len(L_take.Text) = 0 Then
            L_take.Text = 0
        End If

        If L_arc_T > 22 Or L_arc_T < 0 Then
            MsgBox("1~22 사이의 숫자를 입력해주세요.", vbOKOnly, "아케인 심볼 계산기")
            L_take.Text = Lts
        Else
            Lts = L_arc_T
        End If

    End Sub


    ''' <summary>
    ''' Same steps as chkc_CheckedChanged for the A controls, using ard, am, A_arc and aaf.
    ''' </summary>
    Private Sub chka_CheckedChanged(sender As Object, e As EventArgs) Handles chka.CheckedChanged
        If chka.Checked = True Then
            A_level.Enabled = True
            A_grow.Enabled = True
            A_take.Enabled = True
            A_reset.Enabled = True
            Agroup.ForeColor = SystemColors.ControlText
            If chkag.Checked = False Then
                A_goal.Enabled = True
            End If
            If ard = 1 Then
                A_detail.Enabled = True
            End If
            If chkJ.Checked = True And chkc.Checked = True And chkl.Checked = True And chkm.Checked = True And chke.Checked = True Then
                chk_all.Checked = True
            End If

            A_arc = 10 * (A_arc_L + 2)
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"

            aaf = 10 * (A_arc_Goal + 2)
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"

            ' ac is set to 1, so am counts in the multiplier sum that E_reset_Click uses to
            ' rebuild tm.
            ac = 1
            tm = 0
            tm = tm + am

            If chkJ.Checked Then
                tm = tm + jm
            End If
            If chkc.Checked Then
                tm = tm + cm
            End If
            If chkl.Checked Then
                tm = tm + lm
            End If
            If chkm.Checked Then
                tm = tm + mm
            End If
            If chke.Checked Then
                tm = tm + em
            End If
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") + " 메소"
            End If

        Else
            A_level.Enabled = False
            A_grow.Enabled = False
            A_take.Enabled = False
            A_goal.Enabled = False
            A_reset.Enabled = False
            Agroup.ForeColor = SystemColors.ControlDark
            chka.ForeColor = SystemColors.ControlText
            If ard = 0 Then
                A_detail.Enabled = False
            End If
            chk_all.Checked = False

            A_arc = 0
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"
            aaf = 0
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"

            ac = 0
            tm = 0

            If chkJ.Checked Then
                tm = tm + jm
            End If
            If chkc.Checked Then
                tm = tm + cm
            End If
            If chkl.Checked Then
                tm = tm + lm
            End If
            If chkm.Checked Then
                tm = tm + mm
            End If
            If chke.Checked Then
                tm = tm + em
            End If
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") + " 메소"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as C_level_SelectedIndexChanged for the A controls, with Als and Ags as the last
    ''' accepted level and growth.
    ''' </summary>
    Private Sub A_level_SelectedIndexChanged(sender As Object, e As EventArgs) Handles A_level.SelectedIndexChanged
        A_arc_L = Val(A_level.Text)
        A_arc_G = Val(A_grow.Text)
        If chka.Checked = True Then
            A_arc = 10 * (A_arc_L + 2)
        End If
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        If A_arc_L < 20 Then
            A_grow.Enabled = True
            A_take.Enabled = True
        End If
        If A_arc_L < 20 And chkag.Checked = False Then
            A_goal.Enabled = True
        End If

        If Len(A_grow.Text) = 0 Then
            A_grow.Text = 0
        End If
        A_grow.Text = Val(A_grow.Text)
        ' Growth above the new level's cap is refused. For example, growth 15 is refused when
        ' level 1 (cap 12) is chosen.
        If A_arc_G > A_arc_L * A_arc_L + 11 Then 'IF 조건문
            MsgBox("아르카나 심볼의 레벨을 정확히 입력해주세요.", vbOKOnly, "아케인 심볼 계산기")
            A_grow.Text = Ags
            A_level.Text = Als
        Else
            Als = A_arc_L
            Ags = A_arc_G
        End If
        A_arc_L = Val(A_level.Text)
        A_arc_G = Val(A_grow.Text)
        If A_arc_L = 20 Then
            lbl_agrow.Text = "MAX"
            A_goal.Enabled = False
            A_goal.Text = 20
            A_grow.Text = 1
            A_take.Text = 1
            ' Set again because assigning A_grow.Text above can rewrite the label through the
            ' growth box's change handling.
            lbl_agrow.Text = "MAX"
            lbl_ameso.Text = "0 메소"
            lbl_atime.Text = "0 일"
            lbl_aday.Text = "XXXX년 XX월 XX일"
            A_grow.Enabled = False
            A_take.Enabled = False
        Else
            lbl_agrow.Text = A_arc_G & "/" & (A_arc_L * A_arc_L + 11) & " (" & Math.Round(A_arc_G / (A_arc_L * A_arc_L + 11) * 100, 1) & "%)"
        End If
    End Sub

    ''' <summary>
    ''' This follows the same steps as J_goal_SelectedIndexChanged, for the A controls.
    ''' </summary>
    Private Sub A_goal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles A_goal.SelectedIndexChanged
        ' Goal 20 gives aaf = 220. af adds all six parts, and the C, L and A parts are 0 while
        ' their boxes are unchecked.
        A_arc_Goal = Val(A_goal.Text)
        If chka.Checked Then
            aaf = 10 * (A_arc_Goal + 2)
        End If
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

End Class
