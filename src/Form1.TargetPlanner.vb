Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the target planner on or off. While it is on the target takes the place of the goal
    ''' boxes, and the detail buttons come back only where a plan was made (tad, jad ... = 1).
    ''' </summary>
    Private Sub chkag_CheckedChanged(sender As Object, e As EventArgs) Handles chkag.CheckedChanged
        If chkag.Checked = True Then
            txt_ag.Enabled = True
            btn_ag.Enabled = True
            arc_group.ForeColor = SystemColors.ControlText
            arcd_group.ForeColor = SystemColors.ControlText
            J_goal.Enabled = False
            C_goal.Enabled = False
            L_goal.Enabled = False
            A_goal.Enabled = False
            M_goal.Enabled = False
            E_goal.Enabled = False
            If tad = 1 Then btn_agd.Enabled = True
            If jad = 1 Then btn_jd.Enabled = True
            If cad = 1 Then btn_cd.Enabled = True
            If lad = 1 Then btn_ld.Enabled = True
            If aad = 1 Then btn_ad.Enabled = True
            If mad = 1 Then btn_md.Enabled = True
            If ead = 1 Then btn_ed.Enabled = True
        Else
            txt_ag.Enabled = False
            btn_ag.Enabled = False
            btn_agd.Enabled = False
            btn_jd.Enabled = False
            btn_cd.Enabled = False
            btn_ld.Enabled = False
            btn_ad.Enabled = False
            btn_md.Enabled = False
            btn_ed.Enabled = False
            arc_group.ForeColor = SystemColors.ControlDark
            arcd_group.ForeColor = SystemColors.ControlDark
            chkag.ForeColor = SystemColors.ControlText
            ' The goal boxes come back only for checked regions below level 20.
            If chkJ.Checked And J_arc_L < 20 Then J_goal.Enabled = True
            If chkc.Checked And C_arc_L < 20 Then C_goal.Enabled = True
            If chkl.Checked And L_arc_L < 20 Then L_goal.Enabled = True
            If chka.Checked And A_arc_L < 20 Then A_goal.Enabled = True
            If chkm.Checked And M_arc_L < 20 Then M_goal.Enabled = True
            If chke.Checked And E_arc_L < 20 Then E_goal.Enabled = True
        End If
    End Sub

    Private Sub txt_ag_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_ag.KeyPress
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Plans the days and cost to reach the target arc with the checked regions. Day by day from
    ''' today (day 1), every checked region below level 20 gains its daily amount, in the order J, C,
    ''' L, A, M, E. A symbol levels up when its growth reaches L*L+11, the rest carrying over, and
    ''' each upgrade adds 10 arc. The plan stops at the upgrade that reaches the target.
    ''' </summary>
    Private Sub btn_ag_Click(sender As Object, e As EventArgs) Handles btn_ag.Click
        arc_goal = Val(txt_ag.Text)

        Dim chk() As Boolean = {chkJ.Checked, chkc.Checked, chkl.Checked, chka.Checked, chkm.Checked, chke.Checked}
        ' Level, growth and daily gain are read from the boxes, as mb_Click reads them.
        Dim lv() As Integer = {CInt(J_level.Text), CInt(C_level.Text), CInt(L_level.Text), CInt(A_level.Text), CInt(M_level.Text), CInt(E_level.Text)}
        Dim gr() As Integer = {Val(J_grow.Text), Val(C_grow.Text), Val(L_grow.Text), Val(A_grow.Text), Val(M_grow.Text), Val(E_grow.Text)}
        Dim ts() As Integer = {Val(J_take.Text), Val(C_take.Text), Val(L_take.Text), Val(A_take.Text), Val(M_take.Text), Val(E_take.Text)}
        Dim names() As String = {"소멸의 여로", "츄츄 아일랜드", "꿈의 도시 레헬른", "신비의 숲 아르카나", "기억의 늪 모라스", "태초의 바다 에스페라"}
        Dim shortNames() As String = {"여로", "츄츄", "레헬른", "아르카나", "모라스", "에스페라"}
        Dim cost(5) As Long
        Dim detail(5) As String
        Dim tmm As Long
        Dim upgrade As String
        Dim arc As Integer = arc_total
        Dim arcMax As Integer = 0

        ' Each checked region can give at most 220 arc, its value at level 20.
        For i = 0 To 5
            If chk(i) Then arcMax += 220
        Next
        If arc_goal <= arc_total Or arc_goal > arcMax Then
            MsgBox("목표 아케인포스를 정확히 입력해주세요.", , "아케인포스 계산기")
            Exit Sub
        End If
        For i = 0 To 5
            If chk(i) And ts(i) <= 0 And lv(i) < 20 Then
                MsgBox(shortNames(i) & " 심볼의 1일 획득량을 정확히 입력해주세요.", , "아케인포스 계산기")
                Exit Sub
            End If
        Next

        arc_day = 0
        total_detail = ""
        For i = 0 To 5
            detail(i) = "-" & names(i) & vbCrLf & vbCrLf
        Next
        Do While arc < arc_goal
            arc_day += 1
            For i = 0 To 5
                If chk(i) And lv(i) < 20 Then
                    gr(i) += ts(i)
                    Do While lv(i) < 20 And gr(i) >= lv(i) * lv(i) + 11 And arc < arc_goal
                        ' The first region has its own cost rate, the others share one, as in mb_Click.
                        If i = 0 Then
                            tmm = 2370000 + 7130000 * lv(i)
                        Else
                            tmm = 12440000 + 6600000 * lv(i)
                        End If
                        upgrade = lv(i) + 1 & " 레벨로 업그레이드. 강화비용 : " & tmm.ToString("###,###") & "메소" & vbCrLf & vbCrLf
                        detail(i) = detail(i) & "   " & arc_day & " 일째 " & upgrade
                        total_detail = total_detail & "   " & arc_day & " 일째 " & names(i) & " " & upgrade
                        cost(i) += tmm
                        gr(i) -= lv(i) * lv(i) + 11
                        lv(i) += 1
                        arc += 10
                    Loop
                End If
                If arc >= arc_goal Then Exit For
            Next
        Loop

        arc_jm = cost(0)
        arc_cm = cost(1)
        arc_lm = cost(2)
        arc_am = cost(3)
        arc_mm = cost(4)
        arc_em = cost(5)
        arc_tm = arc_jm + arc_cm + arc_lm + arc_am + arc_mm + arc_em
        For i = 0 To 5
            detail(i) = detail(i) & "   총 강화비용 : " & String.Format("{0:#,0}", cost(i)) & "메소" & vbCrLf
        Next
        jtd = detail(0)
        ctd = detail(1)
        ltd = detail(2)
        atd = detail(3)
        mtd = detail(4)
        etd = detail(5)
        total_detail = total_detail & "   총 강화비용 : " & String.Format("{0:#,0}", arc_tm) & "메소" & vbCrLf
        lbl_ag.Text = "목표 아케인포스까지 " & arc_day & " 일 남았습니다." & vbCrLf & "총 강화비용 : " & String.Format("{0:#,0}", arc_tm) & " 메소"

        Dim growthLabels() As Label = {lbl_jac, lbl_cac, lbl_lac, lbl_aac, lbl_mac, lbl_eac}
        Dim detailButtons() As Button = {btn_jd, btn_cd, btn_ld, btn_ad, btn_md, btn_ed}
        For i = 0 To 5
            If chk(i) Then
                growthLabels(i).Text = "성장 레벨 : " & lv(i) & vbCrLf & "성장치 : " & If(lv(i) = 20, "MAX", gr(i) & "/" & lv(i) * lv(i) + 11)
                detailButtons(i).Enabled = True
            End If
        Next
        tad = 1
        If chkJ.Checked Then jad = 1
        If chkc.Checked Then cad = 1
        If chkl.Checked Then lad = 1
        If chka.Checked Then aad = 1
        If chkm.Checked Then mad = 1
        If chke.Checked Then ead = 1
        btn_agd.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the plan of the region whose button was clicked, as J_detail_Click shows its own.
    ''' </summary>
    Private Sub btn_xd_Click(sender As Object, e As EventArgs) Handles btn_jd.Click, btn_cd.Click, btn_ld.Click, btn_ad.Click, btn_md.Click, btn_ed.Click
        Dim plans() As String = {jtd, ctd, ltd, atd, mtd, etd}
        MsgBox(plans(Array.IndexOf({btn_jd, btn_cd, btn_ld, btn_ad, btn_md, btn_ed}, sender)), Buttons:=MsgBoxStyle.OkOnly, Title:="자세히")
    End Sub

    ''' <summary>
    ''' Form3 shows total_detail, every upgrade of the plan in day order.
    ''' </summary>
    Private Sub btn_agd_Click(sender As Object, e As EventArgs) Handles btn_agd.Click
        Form3.Show()
    End Sub
End Class
