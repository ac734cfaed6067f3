''' <summary>
''' Checks the per-region calculation, the reset buttons, region ticking, input limits and quitting.
''' Calculate sets 소멸의 여로 to gain 5 a day up to goal 3, fixes the start date and clicks the
''' calculate button; most tests start from that result. Expected costs follow the two rates Form2
''' lists, and arc values follow 10*(L+2). A refused input is checked through the message text
''' Answer returns and through the box going back to its earlier value.
''' </summary>
Public Class RegionTests
    Inherits Window

    ''' <summary>소멸의 여로 at level 1, growth 1, 5 a day, goal 3; 츄츄 아일랜드 left at its defaults.</summary>
    Private Sub Calculate()
        Check(Form.chkJ, Form.chkc)
        Form.J_take.Text = "5"
        Form.J_goal.Text = "3"
        Form.dtp.Value = New Date(2026, 1, 1)
        Form.mb.PerformClick()
    End Sub

    <Fact>
    Public Sub Calculate_gives_cost_days_and_finish_date_per_region_and_the_total()
        Calculate()
        ' 26 growth at 5 a day takes 6 days (5 days give only 25); day 1 is the start date.
        Assert.Equal("26,130,000 메소", Form.lbl_jmeso.Text)
        Assert.Equal("6 일", Form.lbl_jtime.Text)
        Assert.Equal("2026년 01월 06일", Form.lbl_jday.Text)
        Assert.Equal("19,040,000 메소", Form.lbl_cmeso.Text)
        ' 츄츄 아일랜드 needs 11 more growth to reach its goal 2. The 11 days match that at 1 a day,
        ' with 1 January as day 1.
        Assert.Equal("11 일", Form.lbl_ctime.Text)
        Assert.Equal("2026년 01월 11일", Form.lbl_cday.Text)
        ' The total adds 26,130,000 for 소멸의 여로 (9,500,000 to level 2 plus 16,630,000 to level 3)
        ' and 19,040,000 for 츄츄 아일랜드.
        Assert.Equal("45,170,000 메소", Form.total_m.Text)
        ' 레헬른 is unticked, so its finish date keeps the placeholder.
        Assert.Equal("XXXX년 XX월 XX일", Form.lbl_lday.Text)
        Assert.True(Form.J_detail.Enabled)
    End Sub

    <Fact>
    Public Sub Detail_lists_each_upgrade_day_and_cost()
        Calculate()
        Dim shown = Answer(Sub() Form.J_detail.PerformClick())
        Assert.StartsWith("자세히|-소멸의 여로", shown)
        ' Growth reaches 16 on day 3, since day 2 gives only 11. The 4 left over, plus 5 a day,
        ' passes the 15 needed at level 2 on day 6.
        Assert.Contains("3 일째 2 레벨로 업그레이드. 강화비용 : 9,500,000메소", shown)
        Assert.Contains("6 일째 3 레벨로 업그레이드. 강화비용 : 16,630,000메소", shown)
        Assert.Contains("총 강화비용 : 26,130,000메소", shown)
    End Sub

    <Fact>
    Public Sub Region_reset_and_all_reset_clear_results()
        Calculate()
        Form.J_reset.PerformClick()
        Assert.Equal("0 메소", Form.lbl_jmeso.Text)
        Assert.Equal("XXXX년 XX월 XX일", Form.lbl_jday.Text)
        ' J_reset puts the goal back to 2 and leaves only 츄츄 아일랜드's cost in the total.
        Assert.Equal("2", Form.J_goal.Text)
        Assert.False(Form.J_detail.Enabled)
        Assert.Equal("19,040,000 메소", Form.total_m.Text)
        ' A goal of 2 is worth 10*(2+2)=40 arc, so two regions give 80.
        Assert.Equal("80 arc", Form.arc_after.Text)

        Form.C_level.Text = "3"
        Form.all_reset.PerformClick()
        Assert.Equal("0 메소", Form.total_m.Text)
        Assert.Equal("0 메소", Form.lbl_cmeso.Text)
        Assert.Equal("XXXX년 XX월 XX일", Form.lbl_cday.Text)
        Assert.Equal("1", Form.C_level.Text)
        ' Two ticked regions back at level 1 give 30 arc each.
        Assert.Equal("60 arc", Form.arc_now.Text)
        Assert.False(Form.C_detail.Enabled)
        ' Ticking a region again after 전체 초기화 brings back none of its old cost.
        Check(Form.chkc, Form.chkc)
        Assert.Equal("0 메소", Form.total_m.Text)
    End Sub

    <Fact>
    Public Sub Selecting_regions_counts_their_arc_and_cost()
        Click(Form.chk_all)
        Assert.True(Form.chke.Checked)
        Assert.True(Form.M_take.Enabled)
        ' Six regions at level 1 give 6*30 arc, and at their default goal 2 they give 6*40.
        Assert.Equal("180 arc", Form.arc_now.Text)
        Assert.Equal("240 arc", Form.arc_after.Text)

        Form.mb.PerformClick()
        ' One 소멸의 여로 upgrade at 9,500,000 plus five others at 19,040,000 each.
        Assert.Equal("104,700,000 메소", Form.total_m.Text)
        Click(Form.chkl)
        Assert.False(Form.chk_all.Checked)
        Assert.False(Form.L_take.Enabled)
        ' Unticking 레헬른 removes one 19,040,000 and 30 arc.
        Assert.Equal("85,660,000 메소", Form.total_m.Text)
        Assert.Equal("150 arc", Form.arc_now.Text)
        ' A region's 초기화 keeps the unticked 레헬른's cost out of the total.
        Form.J_reset.PerformClick()
        Assert.Equal("76,160,000 메소", Form.total_m.Text)
        Form.E_reset.PerformClick()
        ' 57,120,000 is three times 19,040,000, for 츄츄, 아르카나 and 모라스.
        Assert.Equal("57,120,000 메소", Form.total_m.Text)
        Click(Form.chkl)
        ' Ticking the last region back checks the select-all box again.
        Assert.True(Form.chk_all.Checked)

        Click(Form.chk_all)
        Assert.False(Form.chkJ.Checked)
        Assert.False(Form.J_level.Enabled)
        Assert.Equal("0 arc", Form.arc_now.Text)
        Assert.Equal("0 arc", Form.arc_after.Text)
        Assert.Equal("0 메소", Form.total_m.Text)
    End Sub

    <Fact>
    Public Sub Goal_change_updates_the_arc_after_the_goal()
        Check(Form.chkJ)
        Assert.Equal("40 arc", Form.arc_after.Text)
        Form.J_goal.Text = "5"
        ' Arc after the goal is 10*(goal+2): 40 for the default 2, and 70 for 5.
        Assert.Equal("70 arc", Form.arc_after.Text)
    End Sub

    <Fact>
    Public Sub Growth_and_daily_gain_beyond_their_limits_are_refused()
        Check(Form.chkJ, Form.chkc)
        ' At level 1 a growth of 13 is not below the 12 needed to level up, so it is refused and
        ' the box goes back to 1.
        Assert.Equal("아케인 심볼 계산기|여로 심볼의 성장치를 정확히 입력해주세요.", Answer(Sub() Form.J_grow.Text = "13"))
        Assert.Equal("1", Form.J_grow.Text)

        Form.J_level.Text = "5"
        Form.J_grow.Text = "30"
        ' At level 2, a growth of 30 would already pass the 15 needed to level up, so the level
        ' change is refused and 5 is kept.
        Assert.Equal("아케인 심볼 계산기|여로 심볼의 레벨을 정확히 입력해주세요.", Answer(Sub() Form.J_level.Text = "2"))
        Assert.Equal("5", Form.J_level.Text)
        ' 30 of the 36 needed at level 5 is 83.3%.
        Assert.Equal("30/36 (83.3%)", Form.lbl_jgrow.Text)

        Form.C_take.Text = "7"
        ' The messages show different daily ranges: 1 to 19 for 츄츄 아일랜드 and 1 to 14 for 소멸의 여로.
        Assert.Equal("아케인 심볼 계산기|1~19 사이의 숫자를 입력해주세요.", Answer(Sub() Form.C_take.Text = "20"))
        Assert.Equal("7", Form.C_take.Text)
        Assert.Null(Answer(Sub() Form.C_take.Text = "19"))
        ' A pasted negative gain is refused too: the detail's day loop would never reach the goal.
        Assert.Equal("아케인 심볼 계산기|1~14 사이의 숫자를 입력해주세요.", Answer(Sub() Form.J_take.Text = "-3"))
        Assert.Equal("1", Form.J_take.Text)
    End Sub

    <Fact>
    Public Sub Level_twenty_shows_max_and_locks_the_inputs()
        Check(Form.chkJ)
        Form.dtp.Value = New Date(2026, 1, 1)
        Form.mb.PerformClick()
        Form.J_level.Text = "20"
        ' At level 20 the growth label shows MAX and no finish date is given, even after a new
        ' calculation.
        Assert.Equal("MAX", Form.lbl_jgrow.Text)
        Assert.Equal("XXXX년 XX월 XX일", Form.lbl_jday.Text)
        Form.mb.PerformClick()
        Assert.Equal("XXXX년 XX월 XX일", Form.lbl_jday.Text)
        ' The goal is forced to 20 and the inputs are locked; 220 is 10*(20+2), both now and after
        ' the goal.
        Assert.Equal("20", Form.J_goal.Text)
        Assert.False(Form.J_goal.Enabled)
        Assert.False(Form.J_grow.Enabled)
        Assert.Equal("220 arc", Form.arc_now.Text)
        Assert.Equal("220 arc", Form.arc_after.Text)
    End Sub

    <Fact>
    Public Sub Calculate_refuses_zero_growth_a_goal_not_above_the_level_and_no_daily_gain()
        Check(Form.chkJ, Form.chkc)
        Form.E_grow.Text = "0"
        ' The growth check covers 에스페라 even though only 소멸의 여로 and 츄츄 아일랜드 are ticked.
        Assert.Equal("다시 입력해주세요|에스페라 심볼 성장치를 정확히 입력해주세요.", Answer(Sub() Form.mb.PerformClick()))
        Form.E_grow.Text = "1"

        Form.C_level.Text = "2"
        ' 츄츄 아일랜드 at level 2 with its default goal 2 is refused until the goal is raised to 3.
        Assert.Equal("아케인포스 계산기|츄츄 심볼의 현재 레벨과 목표 레벨을 정확히 입력해주세요.", Answer(Sub() Form.mb.PerformClick()))
        Form.C_goal.Text = "3"

        Form.J_take.Text = "0"
        Assert.Equal("아케인포스 계산기|여로 심볼의 1일 획득량을 정확히 입력해주세요.", Answer(Sub() Form.mb.PerformClick()))
        Assert.Equal("0 메소", Form.lbl_cmeso.Text)
        Assert.Equal("0 메소", Form.total_m.Text)

        ' A refused click keeps the last result, also when a region is ticked again afterwards.
        Form.J_take.Text = "1"
        Form.mb.PerformClick()
        Form.E_grow.Text = "0"
        Answer(Sub() Form.mb.PerformClick())
        Check(Form.chkc, Form.chkc)
        ' 35,140,000 is 9,500,000 for 소멸의 여로 to its goal 2 plus 25,640,000
        ' (12,440,000+6,600,000*2) for 츄츄 아일랜드 from level 2 to 3.
        Assert.Equal("35,140,000 메소", Form.total_m.Text)
    End Sub

    <Fact>
    Public Sub Quit_asks_first()
        ' Answering No leaves the form open, and answering Yes closes and disposes it.
        Assert.Equal("아케인 심볼 계산기|정말 종료하시겠습니까?", Answer(Sub() Form.pend.PerformClick(), DialogResult.No))
        Assert.True(Form.Visible)
        Answer(Sub() Form.pend.PerformClick(), DialogResult.Yes)
        Assert.True(Form.IsDisposed)
    End Sub
End Class
