' Keeps a Windows Forms calculator for six regions in step, each with level, growth, daily-growth
' and goal inputs. The handlers rebuild the shared totals from per-region fields whenever one
' region changes: arc_total, af and tm. A region's arc is 10 * (level + 2), and leaving level L
' needs L * L + 11 growth. The detail handlers replay growth day by day from fields the input
' handlers fill, and the reset handlers return a region to level 1, goal 2 before rebuilding the
' totals.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads level and growth, then refreshes this region's share of the arc total. It checks
    ''' growth against the level's requirement and rolls both boxes back to the last accepted pair,
    ''' Jls and Jgs, when growth is too large.
    ''' </summary>
    Private Sub J_level_SelectedIndexChanged(sender As Object, e As EventArgs) Handles J_level.SelectedIndexChanged
        J_arc_L = Val(J_level.Text)
        J_arc_G = Val(J_grow.Text)
        If (chkJ.Checked) Then
            ' Level 5 gives 70. When the region is unchecked, J_arc keeps its value, which the
            ' chkJ handler sets to 0 on uncheck.
            J_arc = 10 * (J_arc_L + 2)
        End If
        ' The other five terms are whatever their own region handlers last stored.
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        ' This only re-enables, which undoes a locked level-20 state. Disabling at 20 happens
        ' further down.
        If J_arc_L < 20 Then
            J_grow.Enabled = True
            J_take.Enabled = True

        End If
        ' The goal box stays locked while chkag is checked.
        If J_arc_L < 20 And chkag.Checked = False Then
            J_goal.Enabled = True
        End If
        ' An empty growth box becomes 0, so the check below and the label arithmetic see a number.
        If Len(J_grow.Text) = 0 Then
            J_grow.Text = 0
        End If

        ' Writes the box back in numeric form, so "07" becomes "7".
        J_grow.Text = Val(J_grow.Text)
        ' J_arc_G was read before the box was normalised. At level 3 the requirement is 3 * 3 + 11
        ' = 20, so growth 21 is rejected and 20 is kept.
        If J_arc_G > J_arc_L * J_arc_L + 11 Then
            MsgBox("여로 심볼의 레벨을 정확히 입력해주세요.", Buttons:=MsgBoxStyle.OkOnly, Title:="아케인 심볼 계산기")
            J_grow.Text = Jgs
            J_level.Text = Jls
        Else
            Jls = J_arc_L
            Jgs = J_arc_G
        End If
        ' Re-read, because the rejection branch may have put older values back into both boxes.
        J_arc_L = Val(J_level.Text)
        J_arc_G = Val(J_grow.Text)

        ' Level 20 is the cap. With nothing left to grow, the goal is pinned to 20, the inputs are
        ' locked, cost and time are zeroed and the finish date is cleared.
        If J_arc_L = 20 Then
            lbl_jgrow.Text = "MAX"
            J_goal.Enabled = False
            J_goal.Text = 20
            J_grow.Text = 1
            J_take.Text = 1
            lbl_jgrow.Text = "MAX"
            lbl_jmeso.Text = "0 메소"
            lbl_jtime.Text = "0 일"
            lbl_jday.Text = "XXXX년 XX월 XX일"
            J_grow.Enabled = False
            J_take.Enabled = False
        Else

            ' Level 3 with growth 5 shows "5/20 (25%)". The ratio is rounded to one decimal place.
            lbl_jgrow.Text = J_arc_G & "/" & J_arc_L * J_arc_L + 11 & " (" & Math.Round(J_arc_G / (J_arc_L * J_arc_L + 11) * 100, 1) & "%)"
        End If
    End Sub

    ''' <summary>
    ''' Keeps J_arc_Goal in step with the goal box. While the region is checked, its goal arc is
    ''' 10 * (goal + 2), so goal 2 gives 40.
    ''' </summary>
    Private Sub J_goal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles J_goal.SelectedIndexChanged
        J_arc_Goal = Val(J_goal.Text)
        ' An unchecked region's jaf is left alone here, and the chkJ handler recomputes it when
        ' the box is checked again.
        If chkJ.Checked Then
            jaf = 10 * (J_arc_Goal + 2)
        End If
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

    ''' <summary>
    ''' Daily growth must be 0 to 14. A larger or negative value is replaced with the last accepted
    ''' one kept in Jts.
    ''' </summary>
    Private Sub J_take_TextChanged(sender As Object, e As EventArgs) Handles J_take.TextChanged
        J_arc_T = Val(J_take.Text)
        ' J_arc_T was already read, and Val of an empty string is 0, so it matches the 0 written
        ' back here.
        If Len(J_take.Text) = 0 Then
            J_take.Text = 0
        End If
        If J_arc_T > 14 Or J_arc_T < 0 Then
            MsgBox("1~14 사이의 숫자를 입력해주세요.", Buttons:=MsgBoxStyle.OkOnly, Title:="아케인 심볼 계산기")
            J_take.Text = Jts
        Else
            Jts = J_arc_T
        End If
    End Sub

    ''' <summary>
    ''' Returns the region to level 1, growth 1, one growth a day, goal 2. It zeroes its cost jm,
    ''' clears the stored detail text and the jrd flag, and rebuilds all three totals.
    ''' </summary>
    Private Sub J_reset_Click(sender As Object, e As EventArgs) Handles J_reset.Click
        J_arc_G = 1
        J_arc_L = 1
        jm = 0
        ' jc .. ec are 1 for a checked region and 0 otherwise, so only checked regions count.
        tm = jm * jc + cm * cc + lm * lc + am * ac + mm * mc + em * ec
        If tm = 0 Then
            total_m.Text = "0 메소"
        Else
            total_m.Text = tm.ToString("###,###") & " 메소"
        End If

        ' Written after tm is rebuilt, so the total above uses jm = 0 whatever these boxes' own
        ' handlers do.
        J_grow.Text = 1
        J_level.Text = 1
        J_take.Text = 1
        J_goal.Text = 2
        J_detail.Enabled = False
        J_grow.Enabled = True
        J_take.Enabled = True
        jdetail = " "
        jrd = 0
        lbl_jmeso.Text = "0 메소"
        lbl_jtime.Text = "0 일"
        lbl_jday.Text = "XXXX년 XX월 XX일"
        ' With level 1 and growth 1 this shows "1/12 (8.3%)".
        lbl_jgrow.Text = J_arc_G & "/" & J_arc_L * J_arc_L + 11 & " (" & Math.Round(J_arc_G / (J_arc_L * J_arc_L + 11) * 100, 1) & "%)"

        ' Level 1 gives 30.
        J_arc = 10 * (J_arc_L + 2)
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        ' J_arc_Goal is read as it stands. In this file only the goal box handler assigns it.
        jaf = 10 * (J_arc_Goal + 2)
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"

    End Sub


    ''' <summary>
    ''' Bound to both CheckedChanged and Click, so one click can run it twice. The body rebuilds
    ''' everything from current state, so a second run gives the same result.
    ''' </summary>
    Private Sub chkJ_CheckedChanged(sender As Object, e As EventArgs) Handles chkJ.CheckedChanged, chkJ.Click
        If chkJ.Checked = True Then
            J_level.Enabled = True
            J_grow.Enabled = True
            J_take.Enabled = True
            J_reset.Enabled = True

            Jgroup.ForeColor = Color.FromKnownColor(KnownColor.ControlText)
            If chkag.Checked = False Then
                J_goal.Enabled = True
            End If
            ' The detail button returns only if jrd marks results as present. Each reset sets jrd
            ' to 0.
            If jrd = 1 Then
                J_detail.Enabled = True
            End If
            ' Checking this region sets chk_all once the other five are checked too.
            If chkc.Checked = True And chkl.Checked = True And chka.Checked = True And chkm.Checked = True And chke.Checked = True Then
                chk_all.Checked = True
            End If
            J_arc = 10 * (J_arc_L + 2)
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"


            jaf = 10 * (J_arc_Goal + 2)
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"

            ' jc = 1 lets the reset handlers' weighted sum count jm.
            jc = 1
            ' tm is rebuilt from zero. jm is added unconditionally because this region is now
            ' checked, and the other regions are added only if their boxes are checked.
            tm = 0
            tm = tm + jm
            If chkc.Checked = True Then
                tm = tm + cm
            End If
            If chkl.Checked = True Then
                tm = tm + lm
            End If
            If chka.Checked = True Then
                tm = tm + am
            End If
            If chkm.Checked = True Then
                tm = tm + mm
            End If
            If chke.Checked = True Then
                tm = tm + em
            End If
            ' Formatting 0 with "###,###" gives an empty string, so zero needs its own branch.
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") & " 메소"
            End If

        Else
            ' Unchecking locks the inputs, greys the group and removes the region's arc, goal arc
            ' and cost from all three totals.
            J_level.Enabled = False
            J_grow.Enabled = False
            J_take.Enabled = False
            J_goal.Enabled = False
            J_reset.Enabled = False

            Jgroup.ForeColor = Color.FromKnownColor(KnownColor.ControlDark)
            chkJ.ForeColor = Color.FromKnownColor(KnownColor.ControlText)
            ' The detail button stays enabled when jrd shows results exist.
            If jrd = 0 Then
                J_detail.Enabled = False
            End If
            ' Any unchecked region clears chk_all.
            chk_all.Checked = False

            J_arc = 0
            arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
            arc_now.Text = arc_total & " arc"


            jaf = 0
            af = jaf + caf + laf + aaf + maf + eaf
            arc_after.Text = af & " arc"

            ' jc = 0 drops jm from the reset handlers' weighted sum while leaving jm itself
            ' intact.
            jc = 0

            ' Same rebuild as the checked branch, but without jm.
            tm = 0
            If chkc.Checked = True Then
                tm = tm + cm
            End If
            If chkl.Checked = True Then
                tm = tm + lm
            End If
            If chka.Checked = True Then
                tm = tm + am
            End If
            If chkm.Checked = True Then
                tm = tm + mm
            End If
            If chke.Checked = True Then
                tm = tm + em
            End If
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") & " 메소"
            End If


        End If

    End Sub

    ''' <summary>
    ''' Checks or unchecks every region at once. Click, not CheckedChanged, because the region
    ''' handlers set chk_all.Checked themselves.
    ''' </summary>
    Private Sub chk_all_Click(sender As Object, e As EventArgs) Handles chk_all.Click
        ' Setting Checked raises each region's CheckedChanged only where the value actually
        ' changes, and those handlers rebuild the totals.
        chkJ.Checked = chk_all.Checked
        chkc.Checked = chk_all.Checked
        chkl.Checked = chk_all.Checked
        chka.Checked = chk_all.Checked
        chkm.Checked = chk_all.Checked
        chke.Checked = chk_all.Checked
    End Sub

    Private Sub akc_Click(sender As Object, e As EventArgs) Handles akc.Click
        Form2.Show()
    End Sub

    Private Sub pend_Click(sender As Object, e As EventArgs) Handles pend.Click
        ' Closes only on Yes, and any other answer leaves the form open.
        If MsgBox("정말 종료하시겠습니까?", Buttons:=MsgBoxStyle.YesNo + MsgBoxStyle.Question, Title:="아케인 심볼 계산기") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Replays growth day by day from the current level and growth up to the goal. It lists the day
    ''' and cost of each upgrade, then shows jm as the total, a value it does not compute itself.
    ''' </summary>
    Private Sub J_detail_Click(sender As Object, e As EventArgs) Handles J_detail.Click
        Dim lv, gr, goal, ts As Integer
        Dim upgrades As Integer
        Dim tmm As Integer
        Dim day As Integer
        lv = J_arc_L
        gr = J_arc_G
        goal = J_arc_Goal
        ts = J_arc_T
        upgrades = goal - lv
        ' With zero daily growth the inner loop would never reach the requirement, so the handler
        ' stops with a blank message.
        If J_arc_T = 0 Then
            MsgBox("   ", Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
            Exit Sub
        End If
        jdetail = "-소멸의 여로" & vbCrLf & vbCrLf
        ' upgrades is goal minus level. When the goal is not above the level, the loop runs zero
        ' times and only the header and total are shown.
        For repe = 1 To upgrades
            ' day is not reset between upgrades, so it counts days from the start. Take level 1,
            ' growth 1, 5 a day and goal 3. Reaching 12 takes growth 6, 11, 16, so the upgrade
            ' comes on day 3. The 4 left over then reaches 15 on day 6.
            Do Until lv * lv + 11 <= gr
                gr = gr + ts
                day = day + 1
            Loop
            ' Cost grows linearly with the level being left. Level 1 costs 9,500,000 and level 2
            ' costs 16,630,000.
            tmm = 2370000 + 7130000 * lv
            jdetail = jdetail & "   " & day & " 일째 " & lv + 1 & " 레벨로 업그레이드. 강화비용 : " & tmm.ToString("###,###") & "메소" & vbCrLf & vbCrLf
            ' Growth above the requirement carries into the next level.
            gr = gr - (lv * lv + 11)
            lv = lv + 1
        Next repe
        ' The total shown is jm, which is not a sum of the tmm lines listed above.
        jdetail = jdetail & "   총 강화비용 : " & jm.ToString("###,###") & "메소" & vbCrLf
        MsgBox(jdetail, Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
    End Sub

    ''' <summary>
    ''' Same replay as J_detail over the C fields, with cost 12440000 + 6600000 * lv, so leaving
    ''' level 1 costs 19,040,000. The closing total is cm.
    ''' </summary>
    Private Sub C_detail_Click(sender As Object, e As EventArgs) Handles C_detail.Click
        Dim lv, gr, goal, ts As Integer
        Dim upgrades As Integer
        Dim tmm As Integer
        Dim day As Integer
        lv = C_arc_L
        gr = C_arc_G
        goal = C_arc_Goal
        ts = C_arc_T
        upgrades = goal - lv
        ' Zero daily growth exits early here too, because the loop below could not finish.
        If C_arc_T = 0 Then
            MsgBox("   ", Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
            Exit Sub
        End If
        cdetail = "-츄츄 아일랜드" & vbCrLf & vbCrLf
        For repe = 1 To upgrades
            Do Until lv * lv + 11 <= gr
                gr = gr + ts
                day = day + 1
            Loop
            tmm = 12440000 + 6600000 * lv
            cdetail = cdetail & "   " & day & " 일째 " & lv + 1 & " 레벨로 업그레이드. 강화비용 : " & tmm.ToString("###,###") & "메소" & vbCrLf & vbCrLf
            gr = gr - (lv * lv + 11)
            lv = lv + 1
        Next repe
        cdetail = cdetail & "   총 강화비용 : " & cm.ToString("###,###") & "메소" & vbCrLf
        MsgBox(cdetail, Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
    End Sub

    ''' <summary>
    ''' Same replay and cost formula as C_detail over the L fields, closing with lm.
    ''' </summary>
    Private Sub L_detail_Click(sender As Object, e As EventArgs) Handles L_detail.Click
        Dim lv, gr, goal, ts As Integer
        Dim upgrades As Integer
        Dim tmm As Integer
        Dim day As Integer
        lv = L_arc_L
        gr = L_arc_G
        goal = L_arc_Goal
        ts = L_arc_T
        upgrades = goal - lv
        If L_arc_T = 0 Then
            MsgBox("   ", Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
            Exit Sub
        End If
        ldetail = "-꿈의 도시 레헬른" & vbCrLf & vbCrLf
        For repe = 1 To upgrades
            ' day carries across upgrades, so each line shows a cumulative day count.
            Do Until lv * lv + 11 <= gr
                gr = gr + ts
                day = day + 1
            Loop
            tmm = 12440000 + 6600000 * lv
            ldetail = ldetail & "   " & day & " 일째 " & lv + 1 & " 레벨로 업그레이드. 강화비용 : " & tmm.ToString("###,###") & "메소" & vbCrLf & vbCrLf
            gr = gr - (lv * lv + 11)
            lv = lv + 1
        Next repe
        ldetail = ldetail & "   총 강화비용 : " & lm.ToString("###,###") & "메소" & vbCrLf
        MsgBox(ldetail, Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
    End Sub

    ''' <summary>
    ''' Same replay and cost formula as C_detail over the A fields, closing with am.
    ''' </summary>
    Private Sub A_detail_Click(sender As Object, e As EventArgs) Handles A_detail.Click
        Dim lv, gr, goal, ts As Integer
        Dim upgrades As Integer
        Dim tmm As Integer
        Dim day As Integer
        lv = A_arc_L
        gr = A_arc_G
        goal = A_arc_Goal
        ts = A_arc_T
        upgrades = goal - lv
        If A_arc_T = 0 Then
            MsgBox("   ", Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
            Exit Sub
        End If
        adetail = "-신비의 숲 아르카나" & vbCrLf & vbCrLf
        For repe = 1 To upgrades
            ' Each pass adds ts once per day until growth meets lv * lv + 11, and the excess is
            ' carried over below.
            Do Until lv * lv + 11 <= gr
                gr = gr + ts
                day = day + 1
            Loop
            tmm = 12440000 + 6600000 * lv
            adetail = adetail & "   " & day & " 일째 " & lv + 1 & " 레벨로 업그레이드. 강화비용 : " & tmm.ToString("###,###") & "메소" & vbCrLf & vbCrLf
            gr = gr - (lv * lv + 11)
            lv = lv + 1
        Next repe
        adetail = adetail & "   총 강화비용 : " & am.ToString("###,###") & "메소" & vbCrLf
        MsgBox(adetail, Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
    End Sub

    ''' <summary>
    ''' Same replay and cost formula as C_detail over the M fields, closing with mm.
    ''' </summary>
    Private Sub M_detail_Click(sender As Object, e As EventArgs) Handles M_detail.Click
        Dim lv, gr, goal, ts As Integer
        Dim upgrades As Integer
        Dim tmm As Integer
        Dim day As Integer
        lv = M_arc_L
        gr = M_arc_G
        goal = M_arc_Goal
        ts = M_arc_T
        upgrades = goal - lv
        If M_arc_T = 0 Then
            MsgBox("   ", Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
            Exit Sub
        End If
        mdetail = "-기억의 늪 모라스" & vbCrLf & vbCrLf
        For repe = 1 To upgrades
            Do Until lv * lv + 11 <= gr
                gr = gr + ts
                day = day + 1
            Loop
            tmm = 12440000 + 6600000 * lv
            mdetail = mdetail & "   " & day & " 일째 " & lv + 1 & " 레벨로 업그레이드. 강화비용 : " & tmm.ToString("###,###") & "메소" & vbCrLf & vbCrLf
            ' The leftover growth starts the next level's count.
            gr = gr - (lv * lv + 11)
            lv = lv + 1
        Next repe
        mdetail = mdetail & "   총 강화비용 : " & mm.ToString("###,###") & "메소" & vbCrLf
        MsgBox(mdetail, Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
    End Sub

    ''' <summary>
    ''' Same replay and cost formula as C_detail over the E fields, closing with em.
    ''' </summary>
    Private Sub E_detail_Click(sender As Object, e As EventArgs) Handles E_detail.Click
        Dim lv, gr, goal, ts As Integer
        Dim upgrades As Integer
        Dim tmm As Integer
        Dim day As Integer
        lv = E_arc_L
        gr = E_arc_G
        goal = E_arc_Goal
        ts = E_arc_T
        upgrades = goal - lv
        If E_arc_T = 0 Then
            MsgBox("   ", Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
            Exit Sub
        End If
        edetail = "-태초의 바다 에스페라" & vbCrLf & vbCrLf
        For repe = 1 To upgrades
            Do Until lv * lv + 11 <= gr
                gr = gr + ts
                day = day + 1
            Loop
            ' At level 19, the largest level still below the cap of 20, the cost is 137,840,000,
            ' which still fits in an Integer.
            tmm = 12440000 + 6600000 * lv
            edetail = edetail & "   " & day & " 일째 " & lv + 1 & " 레벨로 업그레이드. 강화비용 : " & tmm.ToString("###,###") & "메소" & vbCrLf & vbCrLf
            gr = gr - (lv * lv + 11)
            lv = lv + 1
        Next repe
        edetail = edetail & "   총 강화비용 : " & em.ToString("###,###") & "메소" & vbCrLf
        MsgBox(edetail, Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
    End Sub

    ''' <summary>
    ''' Same reset as J_reset applied to the C fields. cm is zeroed before tm is rebuilt, so cc
    ''' weights a zero cost.
    ''' </summary>
    Private Sub C_reset_Click(sender As Object, e As EventArgs) Handles C_reset.Click
        C_arc_G = 1
        C_arc_L = 1
        cm = 0
        tm = jm * jc + cm * cc + lm * lc + am * ac + mm * mc + em * ec
        If tm = 0 Then
            total_m.Text = "0 메소"
        Else
            total_m.Text = tm.ToString("###,###") & " 메소"
        End If
        C_grow.Text = 1
        C_level.Text = 1
        C_take.Text = 1
        C_goal.Text = 2
        C_detail.Enabled = False
        C_grow.Enabled = True
        C_take.Enabled = True
        cdetail = " "
        crd = 0
        lbl_cmeso.Text = "0 메소"
        lbl_ctime.Text = "0 일"
        lbl_cday.Text = "XXXX년 XX월 XX일"
        ' Shows "1/12 (8.3%)" after the reset.
        lbl_cgrow.Text = C_arc_G & "/" & C_arc_L * C_arc_L + 11 & " (" & Math.Round(C_arc_G / (C_arc_L * C_arc_L + 11) * 100, 1) & "%)"

        C_arc = 10 * (C_arc_L + 2)
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        ' C_arc_Goal is read as it stands and is not reset here.
        caf = 10 * (C_arc_Goal + 2)
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

    ''' <summary>
    ''' Same reset as J_reset for the L fields. lm is zeroed first so the weighted tm drops it.
    ''' </summary>
    Private Sub L_reset_Click(sender As Object, e As EventArgs) Handles L_reset.Click
        L_arc_G = 1
        L_arc_L = 1
        lm = 0
        tm = jm * jc + cm * cc + lm * lc + am * ac + mm * mc + em * ec
        If tm = 0 Then
            total_m.Text = "0 메소"
        Else
            total_m.Text = tm.ToString("###,###") & " 메소"
        End If
        L_grow.Text = 1
        L_level.Text = 1
        L_take.Text = 1
        L_goal.Text = 2
        L_detail.Enabled = False
        L_grow.Enabled = True
        L_take.Enabled = True
        ldetail = " "
        lrd = 0
        lbl_lmeso.Text = "0 메소"
        lbl_ltime.Text = "0 일"
        lbl_lday.Text = "XXXX년 XX월 XX일"
        lbl_lgrow.Text = L_arc_G & "/" & L_arc_L * L_arc_L + 11 & " (" & Math.Round(L_arc_G / (L_arc_L * L_arc_L + 11) * 100, 1) & "%)"

        ' Level 1 gives 30 arc.
        L_arc = 10 * (L_arc_L + 2)
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        laf = 10 * (L_arc_Goal + 2)
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

    ''' <summary>
    ''' Same reset as J_reset for the A fields. am is zeroed before tm is rebuilt.
    ''' </summary>
    Private Sub A_reset_Click(sender As Object, e As EventArgs) Handles A_reset.Click
        A_arc_G = 1
        A_arc_L = 1
        am = 0
        tm = jm * jc + cm * cc + lm * lc + am * ac + mm * mc + em * ec
        If tm = 0 Then
            total_m.Text = "0 메소"
        Else
            total_m.Text = tm.ToString("###,###") & " 메소"
        End If
        A_grow.Text = 1
        A_level.Text = 1
        A_take.Text = 1
        A_goal.Text = 2
        A_detail.Enabled = False
        A_grow.Enabled = True
        A_take.Enabled = True
        adetail = " "
        ard = 0
        lbl_ameso.Text = "0 메소"
        lbl_atime.Text = "0 일"
        lbl_aday.Text = "XXXX년 XX월 XX일"
        lbl_agrow.Text = A_arc_G & "/" & A_arc_L * A_arc_L + 11 & " (" & Math.Round(A_arc_G / (A_arc_L * A_arc_L + 11) * 100, 1) & "%)"
        ' Level 1 gives 30 arc.
        A_arc = 10 * (A_arc_L + 2)
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"

        aaf = 10 * (A_arc_Goal + 2)
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

    ''' <summary>
    ''' Same reset as J_reset for the M fields. mm is zeroed before tm is rebuilt.
    ''' </summary>
    Private Sub M_reset_Click(sender As Object, e As EventArgs) Handles M_reset.Click
        M_arc_G = 1
        M_arc_L = 1
        mm = 0
        tm = jm * jc + cm * cc + lm * lc + am * ac + mm * mc + em * ec
        If tm = 0 Then
            total_m.Text = "0 메소"
        Else
            total_m.Text = tm.ToString("###,###") & " 메소"
        End If
        M_grow.Text = 1
        M_level.Text = 1
        M_take.Text = 1
        M_goal.Text = 2
        M_detail.Enabled = False
        M_grow.Enabled = True
        M_take.Enabled = True
        mdetail = " "
        mrd = 0
        lbl_mmeso.Text = "0 메소"
        lbl_mtime.Text = "0 일"
        lbl_mday.Text = "XXXX년 XX월 XX일"
        lbl_mgrow.Text = M_arc_G & "/" & M_arc_L * M_arc_L + 11 & " (" & Math.Round(M_arc_G / (M_arc_L * M_arc_L + 11) * 100, 1) & "%)"

        M_arc = 10 * (M_arc_L + 2)
        arc_total = J_arc + C_arc + L_arc + A_arc + M_arc + E_arc
        arc_now.Text = arc_total & " arc"
        ' M_arc_Goal is not reset here, so maf uses the goal as it stands.
        maf = 10 * (M_arc_Goal + 2)
        af = jaf + caf + laf + aaf + maf + eaf
        arc_after.Text = af & " arc"
    End Sub

End Class
