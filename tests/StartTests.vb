''' <summary>
''' Checks Form1 as it first opens, and the symbol table that Form2 builds when akc is clicked.
''' </summary>
Public Class StartTests
    Inherits Window

    <Fact>
    Public Sub Starts_with_every_region_off_and_at_level_one()
        Assert.Equal("아케인 심볼 계산기", Form.Text)
        ' Growth 1 of the 12 needed at level 1 is 8.3%.
        Assert.Equal("1/12 (8.3%)", Form.lbl_jgrow.Text)
        Assert.Equal("0 메소", Form.total_m.Text)
        Assert.Equal("0 arc", Form.arc_now.Text)
        Assert.Equal(Date.Today, Form.dtp.Value.Date)
        Assert.False(Form.J_level.Enabled)
        Assert.False(Form.E_take.Enabled)
        Assert.False(Form.txt_ag.Enabled)
    End Sub

    <Fact>
    Public Sub Symbol_table_shows_growth_arc_and_costs_per_level()
        Form.akc.PerformClick()
        Dim table = Application.OpenForms.OfType(Of Form2)().Single()
        Assert.Equal("아케인 심볼 표", table.Text)
        Dim lines = table.TextBox1.Lines
        Assert.Contains("   1 레벨 : 성장치 12, 아케인포스 30, 강화비용 : 여로 9,500,000메소 / 그 외 19,040,000메소", lines)
        ' At level 19 the two rates meet: 2,370,000+7,130,000*19 and 12,440,000+6,600,000*19 both
        ' give 137,840,000.
        Assert.Contains("   19 레벨 : 성장치 372, 아케인포스 210, 강화비용 : 여로 137,840,000메소 / 그 외 137,840,000메소", lines)
        Assert.Contains("   20 레벨 : 성장치 MAX, 아케인포스 220", lines)
    End Sub
End Class
