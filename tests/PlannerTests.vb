''' <summary>
''' Drives the target planner through the form. Prepare ticks two regions and turns the planner on,
''' Plan types a target and clicks the plan button, and each test then checks the result label, the
''' growth labels, the detail boxes and which buttons are on. Every expected day and cost follows
''' from btn_ag_Click's growth rule L*L+11 and its two cost rates, so a change to either rule
''' changes these numbers.
''' </summary>
Public Class PlannerTests
    Inherits Window

    ''' <summary>소멸의 여로 and 츄츄 아일랜드 at level 1, growth 1, 5 a day (60 arc), planner on.</summary>
    Private Sub Prepare()
        Check(Form.chkJ, Form.chkc)
        Form.J_take.Text = "5"
        Form.C_take.Text = "5"
        Click(Form.chkag)
    End Sub

    Private Sub Plan(target As String)
        Form.txt_ag.Text = target
        Form.btn_ag.PerformClick()
    End Sub

    <Fact>
    Public Sub Plan_gives_days_cost_growth_and_details_per_region()
        Prepare()
        ' Both symbols reach 16 growth on day 3 (1+5*3), passing the 12 needed. The two upgrades
        ' cost 9,500,000 and 19,040,000 and lift the starting 60 arc to 80, leaving 4 of the 15
        ' needed at level 2.
        Plan("80")
        Assert.Equal("목표 아케인포스까지 3 일 남았습니다." & vbCrLf & "총 강화비용 : 28,540,000 메소", Form.lbl_ag.Text)
        Assert.Equal("성장 레벨 : 2" & vbCrLf & "성장치 : 4/15", Form.lbl_jac.Text)
        Assert.Equal("성장 레벨 : 2" & vbCrLf & "성장치 : 4/15", Form.lbl_cac.Text)
        ' 레헬른 was never ticked, so its detail button stays off.
        Assert.False(Form.btn_ld.Enabled)

        Dim shown = Answer(Sub() Form.btn_cd.PerformClick())
        Assert.StartsWith("자세히|-츄츄 아일랜드", shown)
        Assert.Contains("3 일째 2 레벨로 업그레이드. 강화비용 : 19,040,000메소", shown)

        Form.btn_agd.PerformClick()
        Dim all = Application.OpenForms.OfType(Of Form3)().Single().TextBox1.Text
        Assert.Contains("3 일째 소멸의 여로 2 레벨로 업그레이드. 강화비용 : 9,500,000메소", all)
        Assert.True(all.IndexOf("소멸의 여로") < all.IndexOf("츄츄 아일랜드"))
        Assert.Contains("총 강화비용 : 28,540,000메소", all)

        ' The plan stops at the upgrade that reaches the target, before the next region's turn.
        Plan("70")
        Assert.Equal("목표 아케인포스까지 3 일 남았습니다." & vbCrLf & "총 강화비용 : 9,500,000 메소", Form.lbl_ag.Text)
        ' 츄츄 아일랜드 never gets its day-3 gain, so its growth stops at 1+5*2=11.
        Assert.Equal("성장 레벨 : 1" & vbCrLf & "성장치 : 11/12", Form.lbl_cac.Text)
    End Sub

    <Fact>
    Public Sub Plan_refuses_an_unreachable_target_and_no_daily_gain()
        Prepare()
        Dim before = Form.lbl_ag.Text
        ' 60 is not above the current arc and 450 is over 440, the most two regions can give, so
        ' both are refused before any planning.
        Assert.Equal("아케인포스 계산기|목표 아케인포스를 정확히 입력해주세요.", Answer(Sub() Plan("60")))
        Assert.Equal("아케인포스 계산기|목표 아케인포스를 정확히 입력해주세요.", Answer(Sub() Plan("450")))
        Form.C_take.Text = "0"
        Assert.Equal("아케인포스 계산기|츄츄 심볼의 1일 획득량을 정확히 입력해주세요.", Answer(Sub() Plan("440")))
        Assert.Equal(before, Form.lbl_ag.Text)
        ' No plan ever set tad to 1, so the full-plan button stays off.
        Assert.False(Form.btn_agd.Enabled)
    End Sub

    <Fact>
    Public Sub Planner_switch_trades_places_with_the_goal_boxes()
        Check(Form.chkJ, Form.chkc)
        Form.C_level.Text = "20"
        Click(Form.chkag)
        Assert.True(Form.txt_ag.Enabled)
        ' Turning the planner on enables the full-plan button only when tad is 1, and no plan has
        ' run yet.
        Assert.False(Form.btn_agd.Enabled)
        Assert.False(Form.J_goal.Enabled)
        Form.J_take.Text = "5"
        Plan("260")

        Click(Form.chkag)
        Assert.False(Form.btn_ag.Enabled)
        Assert.False(Form.btn_jd.Enabled)
        ' Turning the planner off gives 소멸의 여로 its goal box back, but not 츄츄 아일랜드 at level 20 or
        ' the unticked 레헬른.
        Assert.True(Form.J_goal.Enabled)
        Assert.False(Form.C_goal.Enabled)
        Assert.False(Form.L_goal.Enabled)

        Click(Form.chkag)
        Assert.True(Form.btn_agd.Enabled)
        ' The plan set cad to 1 for the ticked 츄츄 아일랜드 even at level 20, so its detail button
        ' returns.
        Assert.True(Form.btn_cd.Enabled)
        Assert.False(Form.btn_ld.Enabled)
        Assert.False(Form.J_goal.Enabled)
    End Sub

    <Fact>
    Public Sub Target_box_takes_digits_only()
        Dim letter As New KeyPressEventArgs("a"c)
        Dim digit As New KeyPressEventArgs("7"c)
        Dim press = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' OnKeyPress raises KeyPress, and the handler marks a key handled when it is neither a
        ' digit nor a control key.
        press.Invoke(Form.txt_ag, {letter})
        press.Invoke(Form.txt_ag, {digit})
        Assert.True(letter.Handled)
        Assert.False(digit.Handled)
    End Sub

    <Fact>
    Public Sub All_reset_clears_the_plan()
        Prepare()
        Plan("80")
        Form.all_reset.PerformClick()
        Assert.Equal("목표 아케인포스까지 0 일 남았습니다." & vbCrLf & "총 강화비용 : 0 메소", Form.lbl_ag.Text)
        Assert.Equal("성장 레벨 : " & vbCrLf & "성장치 : ", Form.lbl_jac.Text)
        Assert.False(Form.btn_jd.Enabled)
        Click(Form.chkag)
        ' Turning the planner off and on re-enables a button only where its flag is 1, so these
        ' staying off shows that 전체 초기화 cleared the flags.
        Click(Form.chkag)
        Assert.False(Form.btn_agd.Enabled)
        Assert.False(Form.btn_jd.Enabled)
    End Sub
End Class
