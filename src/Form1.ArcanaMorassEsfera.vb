' Keeps a calculator form's symbol inputs (level, growth, daily gain, goal) consistent, and
' recomputes the combined totals whenever one of them changes, for the A, M and E symbols, plus a
' form-wide reset and digit-only key filters. Each change handler reads control text with Val and
' checks it against a limit; growth may not exceed level squared plus 11. When a check fails, the
' handler shows a message and writes back the last accepted values kept in fields such as Als/Ags
' or Mts; when it passes, it stores the new values as the fallback. The check boxes enable or dim
' a symbol's controls and add or remove its share of the current and goal totals, which are always
' re-summed from all six per-symbol fields, so those fields must be current. Writing a control's
' Text inside a handler raises that control's change handler again, so several handlers run
' nested.
Partial Public Class Form1
    Inherits Form

    Private Sub A_grow_TextChanged(sender As Object, e As EventArgs) Handles A_grow.TextChanged
        ' Val turns blank or non-numeric text into 0, so these reads never throw.
        A_arc_L = Val(A_level.Text)
        A_arc_G = Val(A_grow.Text)
        ' Writing 0 into an empty box raises this handler again with "0"; that nested run
        ' validates it, and this outer run continues with the 0 it already read.
        If Len(A_grow.Text) = 0 Then A_grow.Text = 0
        ' Rewrites the text as the value Val parsed, so "007" becomes "7".
        A_grow.Text = Val(A_grow.Text)
        ' The growth cap is level squared plus 11: level 3 allows at most 20, so growth 21 at
        ' level 3 is refused.
        If A_arc_G > A_arc_L * A_arc_L + 11 Then
            MsgBox("아르카나 심볼의 성장치를 정확히 입력해주세요.", , "아케인 심볼 계산기")
            ' Restores both boxes to the last accepted pair; these writes raise their change
            ' handlers again, and the restored pair passes the check there.
            A_grow.Text = Ags
            A_level.Text = Als
        Else
            ' Only a pair that passed the cap becomes the fallback for the next refusal.
            Als = A_arc_L
            Ags = A_arc_G
        End If

        ' Read again because the restore above may have replaced the text, and the label must
        ' match what the boxes now show.
        A_arc_L = Val(A_level.Text)
        A_arc_G = Val(A_grow.Text)

        ' Shows growth over cap with a one-decimal percentage: growth 5 at level 3 gives "5/20
        ' (25%)".
        lbl_agrow.Text = A_arc_G & "/" & A_arc_L * A_arc_L + 11 & " (" & Math.Round(A_arc_G / (A_arc_L * A_arc_L + 11) * 100, 1) & "%)"
    End Sub

    ''' <summary>
    ''' A daily gain above 18 or below 0 is refused and the last accepted value in Ats is restored.
    ''' </summary>
    Private Sub A_take_TextChanged(sender As Object, e As EventArgs) Handles A_take.TextChanged
        ' Val reads blank text as 0, so clearing the box never shows the range message.
        A_arc_T = Val(A_take.Text)

        ' Filling the blank box raises this handler again with "0", which is in range and is
        ' stored in Ats.
        If Len(A_take.Text) = 0 Then A_take.Text = 0
        If A_arc_T > 18 Or A_arc_T < 0 Then
            MsgBox("1~18 사이의 숫자를 입력해주세요.", , "아케인 심볼 계산기")
            A_take.Text = Ats
        Else
            Ats = A_arc_T
        End If

    End Sub

    ''' <summary>
    ''' Both branches rebuild every total from the per-symbol fields instead of adjusting by a
    ''' difference, so the other symbols' fields must already be up to date.
    ''' </summary>
    Private Sub chkm_CheckedChanged(sender As Object, e As EventArgs) Handles chkm.CheckedChanged
        If chkm.Checked = True Then
            M_level.Enabled = True
            M_grow.Enabled = True
            M_take.Enabled = True
            M_reset.Enabled = True

            Mgroup.ForeColor = SystemColors.ControlText

            ' The goal box stays disabled while chkag is ticked, and the detail button is enabled
            ' only when mrd is 1.
            If Not chkag.Checked Then
                M_goal.Enabled = True
            End If
            If mrd = 1 Then
                M_detail.Enabled = True
            End If
            ' Ticks chk_all only when the five other symbols are already on, so turning on the
            ' last missing one completes the set.
            If chkJ.Checked = True And chkc.Checked = True And chkl.Checked = True And chka.Checked = True And chke.Checked = True Then

                chk_all.Checked = True
            End If

            ' A symbol's share is 10 times its level plus 2: level 1 gives 30, and level 20 gives
            ' 220.
            M_arc = 10 * (M_arc_L + 2)
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"
            ' The goal share uses the same formula with the goal level, so goal 5 gives 70.
            maf = 10 * (M_arc_Goal + 2)
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"
            mc = 1
            ' tm is rebuilt from zero as mm plus the values of the other ticked symbols.
            tm = 0
            tm = tm + mm
            If chkJ.Checked = True Then tm = tm + jm
            If chkc.Checked = True Then tm = tm + cm
            If chkl.Checked = True Then tm = tm + lm
            If chka.Checked = True Then tm = tm + am
            If chke.Checked = True Then tm = tm + em
            ' The "###,###" pattern prints nothing for zero, so zero gets its own text.
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") & " 메소"
            End If
        Else
            M_level.Enabled = False
            M_grow.Enabled = False
            M_take.Enabled = False
            M_goal.Enabled = False
            M_reset.Enabled = False

            ' The group is dimmed, but the check box is set back to the normal text colour so it
            ' stays readable for ticking again.
            Mgroup.ForeColor = SystemColors.ControlDark
            chkm.ForeColor = SystemColors.ControlText
            ' The detail button is disabled only when mrd is 0; any other value leaves it as it
            ' was.
            If mrd = 0 Then
                M_detail.Enabled = False
            End If
            chk_all.Checked = False


            ' Zeroing the current and goal shares drops this symbol from both sums. M_arc_L and
            ' M_arc_Goal keep their values, so ticking again restores the same shares.
            M_arc = 0
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"
            maf = 0
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"
            mc = 0
            ' Rebuilt without mm, so an unticked symbol adds nothing.
            tm = 0
            If chkJ.Checked = True Then tm = tm + jm
            If chkc.Checked = True Then tm = tm + cm
            If chkl.Checked = True Then tm = tm + lm
            If chka.Checked = True Then tm = tm + am
            If chke.Checked = True Then tm = tm + em
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") & " 메소"
            End If
        End If
    End Sub

    ''' <summary>
    ''' On a level change, this updates the current total, re-opens inputs below level 20, checks
    ''' the existing growth against the new level's cap, and switches to the MAX display at 20.
    ''' </summary>
    Private Sub M_level_SelectedIndexChanged(sender As Object, e As EventArgs) Handles M_level.SelectedIndexChanged
        M_arc_L = Val(M_level.Text)
        M_arc_G = Val(M_grow.Text)

        ' The share changes only while chkm is ticked; unticked, it stays 0, yet arc_total is
        ' re-summed either way.
        If chkm.Checked = True Then M_arc = 10 * (M_arc_L + 2)
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        ' Below 20, the growth and daily boxes are re-enabled, undoing the lock that level 20 sets
        ' further down.
        If M_arc_L < 20 Then
            M_grow.Enabled = True
            M_take.Enabled = True
        End If
        If M_arc_L < 20 And Not chkag.Checked Then
            M_goal.Enabled = True
        End If

        If Len(M_grow.Text) = 0 Then M_grow.Text = 0
        M_grow.Text = Val(M_grow.Text)
        ' A lower level can make the current growth too large: growth 30 fits level 5 (cap 36) but
        ' not level 4 (cap 27), so that level change is rolled back.
        If M_arc_G > M_arc_L * M_arc_L + 11 Then
            MsgBox("모라스 심볼의 레벨을 정확히 입력해주세요.", , "아케인 심볼 계산기")
            M_grow.Text = Mgs
            ' Setting the level back raises this handler again for the restored level.
            M_level.Text = Mls
        Else
            Mls = M_arc_L
            Mgs = M_arc_G
        End If

        ' Read again so the MAX test and the label use the level that is now shown, which may have
        ' been restored.
        M_arc_L = Val(M_level.Text)
        M_arc_G = Val(M_grow.Text)

        ' Level 20 is treated as maxed out: the goal is fixed at 20, growth and daily gain are
        ' forced to 1 and locked, and the cost, time and date labels are reset.
        If M_arc_L = 20 Then

            lbl_mgrow.Text = "MAX"
            M_goal.Enabled = False
            M_goal.Text = 20
            ' This write raises M_grow_TextChanged, which overwrites lbl_mgrow with "1/411 (0.2%)"
            ' (20*20+11 = 411), so "MAX" is written again two lines below.
            M_grow.Text = 1
            M_take.Text = 1
            lbl_mgrow.Text = "MAX"
            lbl_mmeso.Text = "0 메소"
            lbl_mtime.Text = "0 일"
            lbl_mday.Text = "XXXX년 XX월 XX일"
            M_grow.Enabled = False
            M_take.Enabled = False


        Else
            ' Growth 10 at level 2 shows "10/15 (66.7%)".
            lbl_mgrow.Text = M_arc_G & "/" & M_arc_L * M_arc_L + 11 & " (" & Math.Round(M_arc_G / (M_arc_L * M_arc_L + 11) * 100, 1) & "%)"

        End If
    End Sub

    ''' <summary>
    ''' This follows the same steps as J_goal_SelectedIndexChanged, for the M controls.
    ''' </summary>
    Private Sub M_goal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles M_goal.SelectedIndexChanged
        ' M_arc_Goal is stored even while unticked, but maf keeps the 0 set by chkm_CheckedChanged
        ' until the box is ticked again, which then reads M_arc_Goal.
        M_arc_Goal = Val(M_goal.Text)
        If chkm.Checked Then
            maf = 10 * (M_arc_Goal + 2)
        End If
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

    ''' <summary>
    ''' These are the same steps as A_grow_TextChanged, using the M fields and the fallbacks
    ''' Mls/Mgs; for example, level 2 allows growth up to 15.
    ''' </summary>
    Private Sub M_grow_TextChanged(sender As Object, e As EventArgs) Handles M_grow.TextChanged
        M_arc_L = Val(M_level.Text)
        M_arc_G = Val(M_grow.Text)

        If Len(M_grow.Text) = 0 Then M_grow.Text = 0
        M_grow.Text = Val(M_grow.Text)
        If M_arc_G > M_arc_L * M_arc_L + 11 Then
            MsgBox("모라스 심볼의 성장치를 정확히 입력해주세요.", , "아케인 심볼 계산기")
            M_grow.Text = Mgs
            M_level.Text = Mls
        Else
            Mls = M_arc_L
            Mgs = M_arc_G
        End If

        M_arc_L = Val(M_level.Text)
        M_arc_G = Val(M_grow.Text)

        lbl_mgrow.Text = M_arc_G & "/" & M_arc_L * M_arc_L + 11 & " (" & Math.Round(M_arc_G / (M_arc_L * M_arc_L + 11) * 100, 1) & "%)"
    End Sub

    ''' <summary>
    ''' A daily gain above 8 or below 0 is refused and the last accepted value in Mts is restored.
    ''' </summary>
    Private Sub M_take_TextChanged(sender As Object, e As EventArgs) Handles M_take.TextChanged
        ' Val reads blank as 0, which passes the range check and becomes Mts.
        M_arc_T = Val(M_take.Text)

        If Len(M_take.Text) = 0 Then M_take.Text = 0
        If M_arc_T > 8 Or M_arc_T < 0 Then
            MsgBox("1~8 사이의 숫자를 입력해주세요.", , "아케인 심볼 계산기")
            M_take.Text = Mts
        Else
            Mts = M_arc_T
        End If

    End Sub

    ''' <summary>
    ''' Mirrors chkm_CheckedChanged for the E symbol, setting ec to 1 or 0 where that handler sets
    ''' mc.
    ''' </summary>
    Private Sub chke_CheckedChanged(sender As Object, e As EventArgs) Handles chke.CheckedChanged
        If chke.Checked = True Then
            E_level.Enabled = True
            E_grow.Enabled = True
            E_take.Enabled = True
            E_reset.Enabled = True

            Egroup.ForeColor = SystemColors.ControlText

            If Not chkag.Checked Then
                E_goal.Enabled = True
            End If
            If erd = 1 Then
                E_detail.Enabled = True
            End If
            If chkJ.Checked = True And chkc.Checked = True And chkl.Checked = True And chka.Checked = True And chkm.Checked = True Then

                chk_all.Checked = True
            End If

            ' Level 4 gives an E share of 10 * (4 + 2) = 60.
            E_arc = 10 * (E_arc_L + 2)
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"
            eaf = 10 * (E_arc_Goal + 2)
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"
            ec = 1
            tm = 0
            tm = tm + em
            If chkJ.Checked = True Then tm = tm + jm
            If chkc.Checked = True Then tm = tm + cm
            If chkl.Checked = True Then tm = tm + lm
            If chka.Checked = True Then tm = tm + am
            If chkm.Checked = True Then tm = tm + mm
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") & " 메소"
            End If
        Else
            E_level.Enabled = False
            E_grow.Enabled = False
            E_take.Enabled = False
            E_goal.Enabled = False
            E_reset.Enabled = False

            Egroup.ForeColor = SystemColors.ControlDark
            chke.ForeColor = SystemColors.ControlText
            If erd = 0 Then
                E_detail.Enabled = False
            End If
            chk_all.Checked = False


            ' Only the shares are cleared; E_arc_L and E_arc_Goal stay, so ticking again restores
            ' 10 * (level + 2).
            E_arc = 0
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"
            eaf = 0
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"
            ec = 0
            tm = 0
            If chkJ.Checked = True Then tm = tm + jm
            If chkc.Checked = True Then tm = tm + cm
            If chkl.Checked = True Then tm = tm + lm
            If chka.Checked = True Then tm = tm + am
            If chkm.Checked = True Then tm = tm + mm
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") & " 메소"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as M_level_SelectedIndexChanged, using the E controls and the fallbacks Els/Egs.
    ''' </summary>
    Private Sub E_level_SelectedIndexChanged(sender As Object, e As EventArgs) Handles E_level.SelectedIndexChanged
        E_arc_L = Val(E_level.Text)
        E_arc_G = Val(E_grow.Text)

        If chke.Checked = True Then E_arc = 10 * (E_arc_L + 2)
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        If E_arc_L < 20 Then
            E_grow.Enabled = True
            E_take.Enabled = True
        End If
        If E_arc_L < 20 And Not chkag.Checked Then
            E_goal.Enabled = True
        End If

        If Len(E_grow.Text) = 0 Then E_grow.Text = 0
        E_grow.Text = Val(E_grow.Text)
        ' Growth 20 at level 3 (cap 20) is accepted, but moving to level 2 (cap 15) is refused and
        ' restores the last accepted level.
        If E_arc_G > E_arc_L * E_arc_L + 11 Then
            MsgBox("에스페라 심볼의 레벨을 정확히 입력해주세요.", , "아케인 심볼 계산기")
            E_grow.Text = Egs
            E_level.Text = Els
        Else
            Els = E_arc_L
            Egs = E_arc_G
        End If

        E_arc_L = Val(E_level.Text)
        E_arc_G = Val(E_grow.Text)

        If E_arc_L = 20 Then

            lbl_egrow.Text = "MAX"
            E_goal.Enabled = False
            E_goal.Text = 20
            ' This write raises E_grow_TextChanged, which replaces the label with the 1/411 ratio,
            ' so "MAX" is written again two lines below.
            E_grow.Text = 1
            E_take.Text = 1
            lbl_egrow.Text = "MAX"
            lbl_emeso.Text = "0 메소"
            lbl_etime.Text = "0 일"
            lbl_eday.Text = "XXXX년 XX월 XX일"
            E_grow.Enabled = False
            E_take.Enabled = False
        Else


            lbl_egrow.Text = E_arc_G & "/" & E_arc_L * E_arc_L + 11 & " (" & Math.Round(E_arc_G / (E_arc_L * E_arc_L + 11) * 100, 1) & "%)"

        End If
    End Sub

    ''' <summary>
    ''' This follows the same steps as J_goal_SelectedIndexChanged, for the E controls.
    ''' </summary>
    Private Sub E_goal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles E_goal.SelectedIndexChanged
        ' The goal is stored even while unticked; chke_CheckedChanged later reads E_arc_Goal to
        ' compute eaf.
        E_arc_Goal = Val(E_goal.Text)
        If chke.Checked Then
            eaf = 10 * (E_arc_Goal + 2)
        End If
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

    Private Sub E_grow_TextChanged(sender As Object, e As EventArgs) Handles E_grow.TextChanged
        E_arc_L = Val(E_level.Text)
        E_arc_G = Val(E_grow.Text)

        If Len(E_grow.Text) = 0 Then E_grow.Text = 0
        E_grow.Text = Val(E_grow.Text)
        ' The cap at level 4 is 27, so growth 28 is refused.
        If E_arc_G > E_arc_L * E_arc_L + 11 Then
            MsgBox("에스페라 심볼의 성장치를 정확히 입력해주세요.", , "아케인 심볼 계산기")
            E_grow.Text = Egs
            E_level.Text = Els
        Else
            Els = E_arc_L
            Egs = E_arc_G
        End If

        E_arc_L = Val(E_level.Text)
        E_arc_G = Val(E_grow.Text)

        lbl_egrow.Text = E_arc_G & "/" & E_arc_L * E_arc_L + 11 & " (" & Math.Round(E_arc_G / (E_arc_L * E_arc_L + 11) * 100, 1) & "%)"
    End Sub

    ''' <summary>
    ''' A daily gain above 8 or below 0 is refused and the last accepted value in Ets is restored.
    ''' </summary>
    Private Sub E_take_TextChanged(sender As Object, e As EventArgs) Handles E_take.TextChanged
        ' Same check as M_take_TextChanged, with Ets as the fallback.
        E_arc_T = Val(E_take.Text)

        If Len(E_take.Text) = 0 Then E_take.Text = 0
        If E_arc_T > 8 Or E_arc_T < 0 Then
            MsgBox("1~8 사이의 숫자를 입력해주세요.", , "아케인 심볼 계산기")
            E_take.Text = Ets
        Else
            Ets = E_arc_T
        End If

    End Sub

    ''' <summary>
    ''' Resets every symbol to level 1, growth 1, daily gain 1 and goal 2. It also clears the
    ''' goal-days result, the detail buttons and the per-symbol values, then rebuilds the current
    ''' total from the ticked boxes alone.
    ''' </summary>
    Private Sub all_reset_Click(sender As Object, e As EventArgs) Handles all_reset.Click
        ' Growth is set to 1 before any level drops to 1, so the level handlers' cap check (level
        ' 1 allows 12) cannot refuse the lower level because of an old, larger growth.
        J_grow.Text = 1
        C_grow.Text = 1
        L_grow.Text = 1
        A_grow.Text = 1
        M_grow.Text = 1
        E_grow.Text = 1
        txt_ag.Text = 0
        lbl_ag.Text = "목표 아케인포스까지 0 일 남았습니다." & vbCrLf & "총 강화비용 : 0 메소"


        lbl_jac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        lbl_cac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        lbl_lac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        lbl_aac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        lbl_mac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        lbl_eac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "

        tad = 0
        jad = 0
        cad = 0
        lad = 0
        aad = 0
        mad = 0
        ead = 0

        btn_agd.Enabled = False
        btn_jd.Enabled = False
        btn_cd.Enabled = False
        btn_ld.Enabled = False
        btn_ad.Enabled = False
        btn_md.Enabled = False
        btn_ed.Enabled = False


        ' Both the field and the box are set to level 1, and the goal to 2, one level above it.
        J_arc_L = 1
        J_level.Text = 1
        J_take.Text = 1
        J_goal.Text = 2
        ' Written directly as the level-1 ratio: 1/(1*1 + 11) is 8.3%.
        lbl_jgrow.Text = "1/12 (8.3%)"
        lbl_jmeso.Text = "0 메소"
        lbl_jtime.Text = "0 일"
        J_detail.Enabled = False

        If chkJ.Checked = True Then
            J_grow.Enabled = True
            J_take.Enabled = True
        End If


        C_arc_L = 1
        C_level.Text = 1
        C_take.Text = 1
        C_goal.Text = 2
        lbl_cgrow.Text = "1/12 (8.3%)"
        lbl_cmeso.Text = "0 메소"
        lbl_ctime.Text = "0 일"
        C_detail.Enabled = False

        If chkc.Checked = True Then
            C_grow.Enabled = True
            C_take.Enabled = True
        End If


        L_arc_L = 1
        L_level.Text = 1
        L_take.Text = 1
        L_goal.Text = 2
        lbl_lgrow.Text = "1/12 (8.3%)"
        lbl_lmeso.Text = "0 메소"
        lbl_ltime.Text = "0 일"
        L_detail.Enabled = False

        If chkl.Checked = True Then
            L_grow.Enabled = True
            L_take.Enabled = True
        End If

        A_arc_L = 1
        A_level.Text = 1
        A_take.Text = 1
        A_goal.Text = 2
        lbl_agrow.Text = "1/12 (8.3%)"
        lbl_ameso.Text = "0 메소"
        lbl_atime.Text = "0 일"
        A_detail.Enabled = False

        If chka.Checked = True Then
            A_grow.Enabled = True
            A_take.Enabled = True
        End If

        M_arc_L = 1
        M_level.Text = 1
        M_take.Text = 1
        M_goal.Text = 2
        lbl_mgrow.Text = "1/12 (8.3%)"
        lbl_mmeso.Text = "0 메소"
        lbl_mtime.Text = "0 일"
        M_detail.Enabled = False

        ' For M, M_level_SelectedIndexChanged has already re-enabled both boxes when the level
        ' text became 1, since it does so for any level below 20.
        If chkm.Checked = True Then
            M_grow.Enabled = True
            M_take.Enabled = True
        End If

        E_arc_L = 1
        E_level.Text = 1
        E_take.Text = 1
        E_goal.Text = 2
        lbl_egrow.Text = "1/12 (8.3%)"
        lbl_emeso.Text = "0 메소"
        lbl_etime.Text = "0 일"
        E_detail.Enabled = False

        If chke.Checked = True Then
            E_grow.Enabled = True
            E_take.Enabled = True
        End If

        ' With the rd flags at 0, a later untick also disables that symbol's detail button, as
        ' chkm_CheckedChanged shows.
        jrd = 0
        crd = 0
        lrd = 0
        ard = 0
        mrd = 0
        erd = 0

        ' The costs go with the total, so ticking a symbol again adds none of the old ones back.
        jm = 0
        cm = 0
        lm = 0
        am = 0
        mm = 0
        em = 0
        tm = 0
        total_m.Text = "0 메소"

        ' Each ticked symbol is back at level 1, worth 10 * (1 + 2) = 30, so six ticked boxes give
        ' 180.
        arc_total = 0

        If chkJ.Checked = True Then
            arc_total = arc_total + 30
        End If
        If chkc.Checked = True Then
            arc_total = arc_total + 30
        End If
        If chkl.Checked = True Then
            arc_total = arc_total + 30
        End If
        If chka.Checked = True Then
            arc_total = arc_total + 30
        End If
        If chkm.Checked = True Then
            arc_total = arc_total + 30
        End If
        If chke.Checked = True Then
            arc_total = arc_total + 30
        End If
        arc_now.Text = arc_total & " arc"

        lbl_jday.Text = "XXXX년 XX월 XX일"
        lbl_cday.Text = "XXXX년 XX월 XX일"
        lbl_lday.Text = "XXXX년 XX월 XX일"
        lbl_aday.Text = "XXXX년 XX월 XX일"
        lbl_mday.Text = "XXXX년 XX월 XX일"
        lbl_eday.Text = "XXXX년 XX월 XX일"
    End Sub

    ''' <summary>
    ''' Lets only digits and control keys such as Backspace into the box; marking the event handled
    ''' drops any other typed character, so signs and decimal points cannot be typed.
    ''' </summary>
    Private Sub L_take_KeyPress(sender As Object, e As KeyPressEventArgs) Handles L_take.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub A_grow_KeyPress(sender As Object, e As KeyPressEventArgs) Handles A_grow.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub A_take_KeyPress(sender As Object, e As KeyPressEventArgs) Handles A_take.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub M_grow_KeyPress(sender As Object, e As KeyPressEventArgs) Handles M_grow.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub M_take_KeyPress(sender As Object, e As KeyPressEventArgs) Handles M_take.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub E_grow_KeyPress(sender As Object, e As KeyPressEventArgs) Handles E_grow.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub E_take_KeyPress(sender As Object, e As KeyPressEventArgs) Handles E_take.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same filter as L_take_KeyPress. Pasted text does not pass through KeyPress, and the change
    ''' handlers still parse whatever arrives with Val.
    ''' </summary>
    Private Sub L_grow_KeyPress(sender As Object, e As KeyPressEventArgs) Handles L_grow.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
End Class
