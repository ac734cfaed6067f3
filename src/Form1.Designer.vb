<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Jgroup = New System.Windows.Forms.GroupBox()
        Me.chkJ = New System.Windows.Forms.CheckBox()
        Me.J_detail = New System.Windows.Forms.Button()
        Me.J_reset = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.J_level = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.J_goal = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.J_grow = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.J_take = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_jgrow = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_jmeso = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_jtime = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lbl_jday = New System.Windows.Forms.Label()
        Me.Cgroup = New System.Windows.Forms.GroupBox()
        Me.chkc = New System.Windows.Forms.CheckBox()
        Me.C_detail = New System.Windows.Forms.Button()
        Me.C_reset = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.C_level = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.C_goal = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.C_grow = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.C_take = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_cgrow = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbl_cmeso = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl_ctime = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lbl_cday = New System.Windows.Forms.Label()
        Me.Lgroup = New System.Windows.Forms.GroupBox()
        Me.chkl = New System.Windows.Forms.CheckBox()
        Me.L_detail = New System.Windows.Forms.Button()
        Me.L_reset = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.L_level = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.L_goal = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.L_grow = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.L_take = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lbl_lgrow = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lbl_lmeso = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lbl_ltime = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lbl_lday = New System.Windows.Forms.Label()
        Me.Agroup = New System.Windows.Forms.GroupBox()
        Me.chka = New System.Windows.Forms.CheckBox()
        Me.A_detail = New System.Windows.Forms.Button()
        Me.A_reset = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.A_level = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.A_goal = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.A_grow = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.A_take = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lbl_agrow = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lbl_ameso = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lbl_atime = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lbl_aday = New System.Windows.Forms.Label()
        Me.Mgroup = New System.Windows.Forms.GroupBox()
        Me.chkm = New System.Windows.Forms.CheckBox()
        Me.M_detail = New System.Windows.Forms.Button()
        Me.M_reset = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.M_level = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.M_goal = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.M_grow = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.M_take = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lbl_mgrow = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lbl_mmeso = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lbl_mtime = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lbl_mday = New System.Windows.Forms.Label()
        Me.Egroup = New System.Windows.Forms.GroupBox()
        Me.chke = New System.Windows.Forms.CheckBox()
        Me.E_detail = New System.Windows.Forms.Button()
        Me.E_reset = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.E_level = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.E_goal = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.E_grow = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.E_take = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lbl_egrow = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lbl_emeso = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lbl_etime = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lbl_eday = New System.Windows.Forms.Label()
        Me.chk_all = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.dtp = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.total_m = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.arc_now = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.arc_after = New System.Windows.Forms.Label()
        Me.mb = New System.Windows.Forms.Button()
        Me.akc = New System.Windows.Forms.Button()
        Me.all_reset = New System.Windows.Forms.Button()
        Me.pend = New System.Windows.Forms.Button()
        Me.arc_group = New System.Windows.Forms.GroupBox()
        Me.chkag = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_ag = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btn_ag = New System.Windows.Forms.Button()
        Me.btn_agd = New System.Windows.Forms.Button()
        Me.lbl_ag = New System.Windows.Forms.Label()
        Me.arcd_group = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_jac = New System.Windows.Forms.Label()
        Me.btn_jd = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_cac = New System.Windows.Forms.Label()
        Me.btn_cd = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_lac = New System.Windows.Forms.Label()
        Me.btn_ld = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_aac = New System.Windows.Forms.Label()
        Me.btn_ad = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lbl_mac = New System.Windows.Forms.Label()
        Me.btn_md = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lbl_eac = New System.Windows.Forms.Label()
        Me.btn_ed = New System.Windows.Forms.Button()
        Me.Jgroup.SuspendLayout()
        Me.Cgroup.SuspendLayout()
        Me.Lgroup.SuspendLayout()
        Me.Agroup.SuspendLayout()
        Me.Mgroup.SuspendLayout()
        Me.Egroup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.arc_group.SuspendLayout()
        Me.arcd_group.SuspendLayout()
        Me.SuspendLayout()
        '
        'Jgroup
        '
        Me.Jgroup.Controls.Add(Me.chkJ)
        Me.Jgroup.Controls.Add(Me.J_detail)
        Me.Jgroup.Controls.Add(Me.J_reset)
        Me.Jgroup.Controls.Add(Me.Label1)
        Me.Jgroup.Controls.Add(Me.J_level)
        Me.Jgroup.Controls.Add(Me.Label4)
        Me.Jgroup.Controls.Add(Me.J_goal)
        Me.Jgroup.Controls.Add(Me.Label2)
        Me.Jgroup.Controls.Add(Me.J_grow)
        Me.Jgroup.Controls.Add(Me.Label3)
        Me.Jgroup.Controls.Add(Me.J_take)
        Me.Jgroup.Controls.Add(Me.Label5)
        Me.Jgroup.Controls.Add(Me.lbl_jgrow)
        Me.Jgroup.Controls.Add(Me.Label6)
        Me.Jgroup.Controls.Add(Me.lbl_jmeso)
        Me.Jgroup.Controls.Add(Me.Label7)
        Me.Jgroup.Controls.Add(Me.lbl_jtime)
        Me.Jgroup.Controls.Add(Me.Label31)
        Me.Jgroup.Controls.Add(Me.lbl_jday)
        Me.Jgroup.Location = New System.Drawing.Point(12, 12)
        Me.Jgroup.Name = "Jgroup"
        Me.Jgroup.Size = New System.Drawing.Size(290, 225)
        Me.Jgroup.Text = "소멸의 여로"
        '
        'chkJ
        '
        Me.chkJ.AutoSize = True
        Me.chkJ.Location = New System.Drawing.Point(12, 22)
        Me.chkJ.Name = "chkJ"
        Me.chkJ.Text = "선택"
        '
        'J_detail
        '
        Me.J_detail.Location = New System.Drawing.Point(132, 18)
        Me.J_detail.Name = "J_detail"
        Me.J_detail.Size = New System.Drawing.Size(70, 26)
        Me.J_detail.Text = "자세히"
        '
        'J_reset
        '
        Me.J_reset.Location = New System.Drawing.Point(208, 18)
        Me.J_reset.Name = "J_reset"
        Me.J_reset.Size = New System.Drawing.Size(70, 26)
        Me.J_reset.Text = "초기화"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "현재 레벨"
        '
        'J_level
        '
        Me.J_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.J_level.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.J_level.Location = New System.Drawing.Point(80, 55)
        Me.J_level.Name = "J_level"
        Me.J_level.Size = New System.Drawing.Size(58, 21)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(150, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "목표 레벨"
        '
        'J_goal
        '
        Me.J_goal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.J_goal.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.J_goal.Location = New System.Drawing.Point(220, 55)
        Me.J_goal.Name = "J_goal"
        Me.J_goal.Size = New System.Drawing.Size(58, 21)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "성장치"
        '
        'J_grow
        '
        Me.J_grow.Location = New System.Drawing.Point(80, 85)
        Me.J_grow.Name = "J_grow"
        Me.J_grow.Size = New System.Drawing.Size(58, 21)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(150, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "1일 획득량"
        '
        'J_take
        '
        Me.J_take.Location = New System.Drawing.Point(220, 85)
        Me.J_take.Name = "J_take"
        Me.J_take.Size = New System.Drawing.Size(58, 21)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "성장도"
        '
        'lbl_jgrow
        '
        Me.lbl_jgrow.AutoSize = True
        Me.lbl_jgrow.Location = New System.Drawing.Point(80, 118)
        Me.lbl_jgrow.Name = "lbl_jgrow"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "강화비용"
        '
        'lbl_jmeso
        '
        Me.lbl_jmeso.AutoSize = True
        Me.lbl_jmeso.Location = New System.Drawing.Point(80, 143)
        Me.lbl_jmeso.Name = "lbl_jmeso"
        Me.lbl_jmeso.Text = "0 메소"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "소요 기간"
        '
        'lbl_jtime
        '
        Me.lbl_jtime.AutoSize = True
        Me.lbl_jtime.Location = New System.Drawing.Point(80, 168)
        Me.lbl_jtime.Name = "lbl_jtime"
        Me.lbl_jtime.Text = "0 일"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(12, 193)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "완료 예정일"
        '
        'lbl_jday
        '
        Me.lbl_jday.AutoSize = True
        Me.lbl_jday.Location = New System.Drawing.Point(80, 193)
        Me.lbl_jday.Name = "lbl_jday"
        Me.lbl_jday.Text = "XXXX년 XX월 XX일"
        '
        'Cgroup
        '
        Me.Cgroup.Controls.Add(Me.chkc)
        Me.Cgroup.Controls.Add(Me.C_detail)
        Me.Cgroup.Controls.Add(Me.C_reset)
        Me.Cgroup.Controls.Add(Me.Label14)
        Me.Cgroup.Controls.Add(Me.C_level)
        Me.Cgroup.Controls.Add(Me.Label17)
        Me.Cgroup.Controls.Add(Me.C_goal)
        Me.Cgroup.Controls.Add(Me.Label15)
        Me.Cgroup.Controls.Add(Me.C_grow)
        Me.Cgroup.Controls.Add(Me.Label16)
        Me.Cgroup.Controls.Add(Me.C_take)
        Me.Cgroup.Controls.Add(Me.Label18)
        Me.Cgroup.Controls.Add(Me.lbl_cgrow)
        Me.Cgroup.Controls.Add(Me.Label19)
        Me.Cgroup.Controls.Add(Me.lbl_cmeso)
        Me.Cgroup.Controls.Add(Me.Label20)
        Me.Cgroup.Controls.Add(Me.lbl_ctime)
        Me.Cgroup.Controls.Add(Me.Label32)
        Me.Cgroup.Controls.Add(Me.lbl_cday)
        Me.Cgroup.Location = New System.Drawing.Point(308, 12)
        Me.Cgroup.Name = "Cgroup"
        Me.Cgroup.Size = New System.Drawing.Size(290, 225)
        Me.Cgroup.Text = "츄츄 아일랜드"
        '
        'chkc
        '
        Me.chkc.AutoSize = True
        Me.chkc.Location = New System.Drawing.Point(12, 22)
        Me.chkc.Name = "chkc"
        Me.chkc.Text = "선택"
        '
        'C_detail
        '
        Me.C_detail.Location = New System.Drawing.Point(132, 18)
        Me.C_detail.Name = "C_detail"
        Me.C_detail.Size = New System.Drawing.Size(70, 26)
        Me.C_detail.Text = "자세히"
        '
        'C_reset
        '
        Me.C_reset.Location = New System.Drawing.Point(208, 18)
        Me.C_reset.Name = "C_reset"
        Me.C_reset.Size = New System.Drawing.Size(70, 26)
        Me.C_reset.Text = "초기화"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "현재 레벨"
        '
        'C_level
        '
        Me.C_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C_level.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.C_level.Location = New System.Drawing.Point(80, 55)
        Me.C_level.Name = "C_level"
        Me.C_level.Size = New System.Drawing.Size(58, 21)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(150, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "목표 레벨"
        '
        'C_goal
        '
        Me.C_goal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C_goal.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.C_goal.Location = New System.Drawing.Point(220, 55)
        Me.C_goal.Name = "C_goal"
        Me.C_goal.Size = New System.Drawing.Size(58, 21)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "성장치"
        '
        'C_grow
        '
        Me.C_grow.Location = New System.Drawing.Point(80, 85)
        Me.C_grow.Name = "C_grow"
        Me.C_grow.Size = New System.Drawing.Size(58, 21)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(150, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "1일 획득량"
        '
        'C_take
        '
        Me.C_take.Location = New System.Drawing.Point(220, 85)
        Me.C_take.Name = "C_take"
        Me.C_take.Size = New System.Drawing.Size(58, 21)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 118)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "성장도"
        '
        'lbl_cgrow
        '
        Me.lbl_cgrow.AutoSize = True
        Me.lbl_cgrow.Location = New System.Drawing.Point(80, 118)
        Me.lbl_cgrow.Name = "lbl_cgrow"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 143)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "강화비용"
        '
        'lbl_cmeso
        '
        Me.lbl_cmeso.AutoSize = True
        Me.lbl_cmeso.Location = New System.Drawing.Point(80, 143)
        Me.lbl_cmeso.Name = "lbl_cmeso"
        Me.lbl_cmeso.Text = "0 메소"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 168)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "소요 기간"
        '
        'lbl_ctime
        '
        Me.lbl_ctime.AutoSize = True
        Me.lbl_ctime.Location = New System.Drawing.Point(80, 168)
        Me.lbl_ctime.Name = "lbl_ctime"
        Me.lbl_ctime.Text = "0 일"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(12, 193)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "완료 예정일"
        '
        'lbl_cday
        '
        Me.lbl_cday.AutoSize = True
        Me.lbl_cday.Location = New System.Drawing.Point(80, 193)
        Me.lbl_cday.Name = "lbl_cday"
        Me.lbl_cday.Text = "XXXX년 XX월 XX일"
        '
        'Lgroup
        '
        Me.Lgroup.Controls.Add(Me.chkl)
        Me.Lgroup.Controls.Add(Me.L_detail)
        Me.Lgroup.Controls.Add(Me.L_reset)
        Me.Lgroup.Controls.Add(Me.Label24)
        Me.Lgroup.Controls.Add(Me.L_level)
        Me.Lgroup.Controls.Add(Me.Label27)
        Me.Lgroup.Controls.Add(Me.L_goal)
        Me.Lgroup.Controls.Add(Me.Label25)
        Me.Lgroup.Controls.Add(Me.L_grow)
        Me.Lgroup.Controls.Add(Me.Label26)
        Me.Lgroup.Controls.Add(Me.L_take)
        Me.Lgroup.Controls.Add(Me.Label28)
        Me.Lgroup.Controls.Add(Me.lbl_lgrow)
        Me.Lgroup.Controls.Add(Me.Label29)
        Me.Lgroup.Controls.Add(Me.lbl_lmeso)
        Me.Lgroup.Controls.Add(Me.Label30)
        Me.Lgroup.Controls.Add(Me.lbl_ltime)
        Me.Lgroup.Controls.Add(Me.Label33)
        Me.Lgroup.Controls.Add(Me.lbl_lday)
        Me.Lgroup.Location = New System.Drawing.Point(604, 12)
        Me.Lgroup.Name = "Lgroup"
        Me.Lgroup.Size = New System.Drawing.Size(290, 225)
        Me.Lgroup.Text = "꿈의 도시 레헬른"
        '
        'chkl
        '
        Me.chkl.AutoSize = True
        Me.chkl.Location = New System.Drawing.Point(12, 22)
        Me.chkl.Name = "chkl"
        Me.chkl.Text = "선택"
        '
        'L_detail
        '
        Me.L_detail.Location = New System.Drawing.Point(132, 18)
        Me.L_detail.Name = "L_detail"
        Me.L_detail.Size = New System.Drawing.Size(70, 26)
        Me.L_detail.Text = "자세히"
        '
        'L_reset
        '
        Me.L_reset.Location = New System.Drawing.Point(208, 18)
        Me.L_reset.Name = "L_reset"
        Me.L_reset.Size = New System.Drawing.Size(70, 26)
        Me.L_reset.Text = "초기화"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 58)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "현재 레벨"
        '
        'L_level
        '
        Me.L_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.L_level.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.L_level.Location = New System.Drawing.Point(80, 55)
        Me.L_level.Name = "L_level"
        Me.L_level.Size = New System.Drawing.Size(58, 21)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(150, 58)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "목표 레벨"
        '
        'L_goal
        '
        Me.L_goal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.L_goal.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.L_goal.Location = New System.Drawing.Point(220, 55)
        Me.L_goal.Name = "L_goal"
        Me.L_goal.Size = New System.Drawing.Size(58, 21)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "성장치"
        '
        'L_grow
        '
        Me.L_grow.Location = New System.Drawing.Point(80, 85)
        Me.L_grow.Name = "L_grow"
        Me.L_grow.Size = New System.Drawing.Size(58, 21)
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(150, 88)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "1일 획득량"
        '
        'L_take
        '
        Me.L_take.Location = New System.Drawing.Point(220, 85)
        Me.L_take.Name = "L_take"
        Me.L_take.Size = New System.Drawing.Size(58, 21)
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(12, 118)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "성장도"
        '
        'lbl_lgrow
        '
        Me.lbl_lgrow.AutoSize = True
        Me.lbl_lgrow.Location = New System.Drawing.Point(80, 118)
        Me.lbl_lgrow.Name = "lbl_lgrow"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(12, 143)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "강화비용"
        '
        'lbl_lmeso
        '
        Me.lbl_lmeso.AutoSize = True
        Me.lbl_lmeso.Location = New System.Drawing.Point(80, 143)
        Me.lbl_lmeso.Name = "lbl_lmeso"
        Me.lbl_lmeso.Text = "0 메소"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 168)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "소요 기간"
        '
        'lbl_ltime
        '
        Me.lbl_ltime.AutoSize = True
        Me.lbl_ltime.Location = New System.Drawing.Point(80, 168)
        Me.lbl_ltime.Name = "lbl_ltime"
        Me.lbl_ltime.Text = "0 일"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(12, 193)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "완료 예정일"
        '
        'lbl_lday
        '
        Me.lbl_lday.AutoSize = True
        Me.lbl_lday.Location = New System.Drawing.Point(80, 193)
        Me.lbl_lday.Name = "lbl_lday"
        Me.lbl_lday.Text = "XXXX년 XX월 XX일"
        '
        'Agroup
        '
        Me.Agroup.Controls.Add(Me.chka)
        Me.Agroup.Controls.Add(Me.A_detail)
        Me.Agroup.Controls.Add(Me.A_reset)
        Me.Agroup.Controls.Add(Me.Label34)
        Me.Agroup.Controls.Add(Me.A_level)
        Me.Agroup.Controls.Add(Me.Label37)
        Me.Agroup.Controls.Add(Me.A_goal)
        Me.Agroup.Controls.Add(Me.Label35)
        Me.Agroup.Controls.Add(Me.A_grow)
        Me.Agroup.Controls.Add(Me.Label36)
        Me.Agroup.Controls.Add(Me.A_take)
        Me.Agroup.Controls.Add(Me.Label38)
        Me.Agroup.Controls.Add(Me.lbl_agrow)
        Me.Agroup.Controls.Add(Me.Label39)
        Me.Agroup.Controls.Add(Me.lbl_ameso)
        Me.Agroup.Controls.Add(Me.Label40)
        Me.Agroup.Controls.Add(Me.lbl_atime)
        Me.Agroup.Controls.Add(Me.Label41)
        Me.Agroup.Controls.Add(Me.lbl_aday)
        Me.Agroup.Location = New System.Drawing.Point(12, 245)
        Me.Agroup.Name = "Agroup"
        Me.Agroup.Size = New System.Drawing.Size(290, 225)
        Me.Agroup.Text = "신비의 숲 아르카나"
        '
        'chka
        '
        Me.chka.AutoSize = True
        Me.chka.Location = New System.Drawing.Point(12, 22)
        Me.chka.Name = "chka"
        Me.chka.Text = "선택"
        '
        'A_detail
        '
        Me.A_detail.Location = New System.Drawing.Point(132, 18)
        Me.A_detail.Name = "A_detail"
        Me.A_detail.Size = New System.Drawing.Size(70, 26)
        Me.A_detail.Text = "자세히"
        '
        'A_reset
        '
        Me.A_reset.Location = New System.Drawing.Point(208, 18)
        Me.A_reset.Name = "A_reset"
        Me.A_reset.Size = New System.Drawing.Size(70, 26)
        Me.A_reset.Text = "초기화"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(12, 58)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "현재 레벨"
        '
        'A_level
        '
        Me.A_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_level.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.A_level.Location = New System.Drawing.Point(80, 55)
        Me.A_level.Name = "A_level"
        Me.A_level.Size = New System.Drawing.Size(58, 21)
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(150, 58)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "목표 레벨"
        '
        'A_goal
        '
        Me.A_goal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_goal.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.A_goal.Location = New System.Drawing.Point(220, 55)
        Me.A_goal.Name = "A_goal"
        Me.A_goal.Size = New System.Drawing.Size(58, 21)
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(12, 88)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "성장치"
        '
        'A_grow
        '
        Me.A_grow.Location = New System.Drawing.Point(80, 85)
        Me.A_grow.Name = "A_grow"
        Me.A_grow.Size = New System.Drawing.Size(58, 21)
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(150, 88)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "1일 획득량"
        '
        'A_take
        '
        Me.A_take.Location = New System.Drawing.Point(220, 85)
        Me.A_take.Name = "A_take"
        Me.A_take.Size = New System.Drawing.Size(58, 21)
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(12, 118)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "성장도"
        '
        'lbl_agrow
        '
        Me.lbl_agrow.AutoSize = True
        Me.lbl_agrow.Location = New System.Drawing.Point(80, 118)
        Me.lbl_agrow.Name = "lbl_agrow"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(12, 143)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "강화비용"
        '
        'lbl_ameso
        '
        Me.lbl_ameso.AutoSize = True
        Me.lbl_ameso.Location = New System.Drawing.Point(80, 143)
        Me.lbl_ameso.Name = "lbl_ameso"
        Me.lbl_ameso.Text = "0 메소"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 168)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "소요 기간"
        '
        'lbl_atime
        '
        Me.lbl_atime.AutoSize = True
        Me.lbl_atime.Location = New System.Drawing.Point(80, 168)
        Me.lbl_atime.Name = "lbl_atime"
        Me.lbl_atime.Text = "0 일"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(12, 193)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "완료 예정일"
        '
        'lbl_aday
        '
        Me.lbl_aday.AutoSize = True
        Me.lbl_aday.Location = New System.Drawing.Point(80, 193)
        Me.lbl_aday.Name = "lbl_aday"
        Me.lbl_aday.Text = "XXXX년 XX월 XX일"
        '
        'Mgroup
        '
        Me.Mgroup.Controls.Add(Me.chkm)
        Me.Mgroup.Controls.Add(Me.M_detail)
        Me.Mgroup.Controls.Add(Me.M_reset)
        Me.Mgroup.Controls.Add(Me.Label44)
        Me.Mgroup.Controls.Add(Me.M_level)
        Me.Mgroup.Controls.Add(Me.Label47)
        Me.Mgroup.Controls.Add(Me.M_goal)
        Me.Mgroup.Controls.Add(Me.Label45)
        Me.Mgroup.Controls.Add(Me.M_grow)
        Me.Mgroup.Controls.Add(Me.Label46)
        Me.Mgroup.Controls.Add(Me.M_take)
        Me.Mgroup.Controls.Add(Me.Label48)
        Me.Mgroup.Controls.Add(Me.lbl_mgrow)
        Me.Mgroup.Controls.Add(Me.Label49)
        Me.Mgroup.Controls.Add(Me.lbl_mmeso)
        Me.Mgroup.Controls.Add(Me.Label50)
        Me.Mgroup.Controls.Add(Me.lbl_mtime)
        Me.Mgroup.Controls.Add(Me.Label42)
        Me.Mgroup.Controls.Add(Me.lbl_mday)
        Me.Mgroup.Location = New System.Drawing.Point(308, 245)
        Me.Mgroup.Name = "Mgroup"
        Me.Mgroup.Size = New System.Drawing.Size(290, 225)
        Me.Mgroup.Text = "기억의 늪 모라스"
        '
        'chkm
        '
        Me.chkm.AutoSize = True
        Me.chkm.Location = New System.Drawing.Point(12, 22)
        Me.chkm.Name = "chkm"
        Me.chkm.Text = "선택"
        '
        'M_detail
        '
        Me.M_detail.Location = New System.Drawing.Point(132, 18)
        Me.M_detail.Name = "M_detail"
        Me.M_detail.Size = New System.Drawing.Size(70, 26)
        Me.M_detail.Text = "자세히"
        '
        'M_reset
        '
        Me.M_reset.Location = New System.Drawing.Point(208, 18)
        Me.M_reset.Name = "M_reset"
        Me.M_reset.Size = New System.Drawing.Size(70, 26)
        Me.M_reset.Text = "초기화"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 58)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "현재 레벨"
        '
        'M_level
        '
        Me.M_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_level.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.M_level.Location = New System.Drawing.Point(80, 55)
        Me.M_level.Name = "M_level"
        Me.M_level.Size = New System.Drawing.Size(58, 21)
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(150, 58)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "목표 레벨"
        '
        'M_goal
        '
        Me.M_goal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_goal.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.M_goal.Location = New System.Drawing.Point(220, 55)
        Me.M_goal.Name = "M_goal"
        Me.M_goal.Size = New System.Drawing.Size(58, 21)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(12, 88)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "성장치"
        '
        'M_grow
        '
        Me.M_grow.Location = New System.Drawing.Point(80, 85)
        Me.M_grow.Name = "M_grow"
        Me.M_grow.Size = New System.Drawing.Size(58, 21)
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(150, 88)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "1일 획득량"
        '
        'M_take
        '
        Me.M_take.Location = New System.Drawing.Point(220, 85)
        Me.M_take.Name = "M_take"
        Me.M_take.Size = New System.Drawing.Size(58, 21)
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(12, 118)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "성장도"
        '
        'lbl_mgrow
        '
        Me.lbl_mgrow.AutoSize = True
        Me.lbl_mgrow.Location = New System.Drawing.Point(80, 118)
        Me.lbl_mgrow.Name = "lbl_mgrow"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(12, 143)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "강화비용"
        '
        'lbl_mmeso
        '
        Me.lbl_mmeso.AutoSize = True
        Me.lbl_mmeso.Location = New System.Drawing.Point(80, 143)
        Me.lbl_mmeso.Name = "lbl_mmeso"
        Me.lbl_mmeso.Text = "0 메소"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(12, 168)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "소요 기간"
        '
        'lbl_mtime
        '
        Me.lbl_mtime.AutoSize = True
        Me.lbl_mtime.Location = New System.Drawing.Point(80, 168)
        Me.lbl_mtime.Name = "lbl_mtime"
        Me.lbl_mtime.Text = "0 일"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(12, 193)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "완료 예정일"
        '
        'lbl_mday
        '
        Me.lbl_mday.AutoSize = True
        Me.lbl_mday.Location = New System.Drawing.Point(80, 193)
        Me.lbl_mday.Name = "lbl_mday"
        Me.lbl_mday.Text = "XXXX년 XX월 XX일"
        '
        'Egroup
        '
        Me.Egroup.Controls.Add(Me.chke)
        Me.Egroup.Controls.Add(Me.E_detail)
        Me.Egroup.Controls.Add(Me.E_reset)
        Me.Egroup.Controls.Add(Me.Label54)
        Me.Egroup.Controls.Add(Me.E_level)
        Me.Egroup.Controls.Add(Me.Label57)
        Me.Egroup.Controls.Add(Me.E_goal)
        Me.Egroup.Controls.Add(Me.Label55)
        Me.Egroup.Controls.Add(Me.E_grow)
        Me.Egroup.Controls.Add(Me.Label56)
        Me.Egroup.Controls.Add(Me.E_take)
        Me.Egroup.Controls.Add(Me.Label58)
        Me.Egroup.Controls.Add(Me.lbl_egrow)
        Me.Egroup.Controls.Add(Me.Label59)
        Me.Egroup.Controls.Add(Me.lbl_emeso)
        Me.Egroup.Controls.Add(Me.Label60)
        Me.Egroup.Controls.Add(Me.lbl_etime)
        Me.Egroup.Controls.Add(Me.Label43)
        Me.Egroup.Controls.Add(Me.lbl_eday)
        Me.Egroup.Location = New System.Drawing.Point(604, 245)
        Me.Egroup.Name = "Egroup"
        Me.Egroup.Size = New System.Drawing.Size(290, 225)
        Me.Egroup.Text = "태초의 바다 에스페라"
        '
        'chke
        '
        Me.chke.AutoSize = True
        Me.chke.Location = New System.Drawing.Point(12, 22)
        Me.chke.Name = "chke"
        Me.chke.Text = "선택"
        '
        'E_detail
        '
        Me.E_detail.Location = New System.Drawing.Point(132, 18)
        Me.E_detail.Name = "E_detail"
        Me.E_detail.Size = New System.Drawing.Size(70, 26)
        Me.E_detail.Text = "자세히"
        '
        'E_reset
        '
        Me.E_reset.Location = New System.Drawing.Point(208, 18)
        Me.E_reset.Name = "E_reset"
        Me.E_reset.Size = New System.Drawing.Size(70, 26)
        Me.E_reset.Text = "초기화"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(12, 58)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "현재 레벨"
        '
        'E_level
        '
        Me.E_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.E_level.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.E_level.Location = New System.Drawing.Point(80, 55)
        Me.E_level.Name = "E_level"
        Me.E_level.Size = New System.Drawing.Size(58, 21)
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(150, 58)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "목표 레벨"
        '
        'E_goal
        '
        Me.E_goal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.E_goal.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.E_goal.Location = New System.Drawing.Point(220, 55)
        Me.E_goal.Name = "E_goal"
        Me.E_goal.Size = New System.Drawing.Size(58, 21)
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(12, 88)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "성장치"
        '
        'E_grow
        '
        Me.E_grow.Location = New System.Drawing.Point(80, 85)
        Me.E_grow.Name = "E_grow"
        Me.E_grow.Size = New System.Drawing.Size(58, 21)
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(150, 88)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "1일 획득량"
        '
        'E_take
        '
        Me.E_take.Location = New System.Drawing.Point(220, 85)
        Me.E_take.Name = "E_take"
        Me.E_take.Size = New System.Drawing.Size(58, 21)
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(12, 118)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "성장도"
        '
        'lbl_egrow
        '
        Me.lbl_egrow.AutoSize = True
        Me.lbl_egrow.Location = New System.Drawing.Point(80, 118)
        Me.lbl_egrow.Name = "lbl_egrow"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(12, 143)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "강화비용"
        '
        'lbl_emeso
        '
        Me.lbl_emeso.AutoSize = True
        Me.lbl_emeso.Location = New System.Drawing.Point(80, 143)
        Me.lbl_emeso.Name = "lbl_emeso"
        Me.lbl_emeso.Text = "0 메소"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(12, 168)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "소요 기간"
        '
        'lbl_etime
        '
        Me.lbl_etime.AutoSize = True
        Me.lbl_etime.Location = New System.Drawing.Point(80, 168)
        Me.lbl_etime.Name = "lbl_etime"
        Me.lbl_etime.Text = "0 일"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(12, 193)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "완료 예정일"
        '
        'lbl_eday
        '
        Me.lbl_eday.AutoSize = True
        Me.lbl_eday.Location = New System.Drawing.Point(80, 193)
        Me.lbl_eday.Name = "lbl_eday"
        Me.lbl_eday.Text = "XXXX년 XX월 XX일"
        '
        'chk_all
        '
        Me.chk_all.AutoSize = True
        Me.chk_all.Location = New System.Drawing.Point(902, 18)
        Me.chk_all.Name = "chk_all"
        Me.chk_all.Text = "전체 선택"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(902, 50)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "시작 날짜"
        '
        'dtp
        '
        Me.dtp.Location = New System.Drawing.Point(980, 46)
        Me.dtp.Name = "dtp"
        Me.dtp.Size = New System.Drawing.Size(210, 21)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.total_m)
        Me.GroupBox1.Location = New System.Drawing.Point(900, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(290, 50)
        Me.GroupBox1.Text = "총 강화비용"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "합계"
        '
        'total_m
        '
        Me.total_m.AutoSize = True
        Me.total_m.Location = New System.Drawing.Point(60, 24)
        Me.total_m.Name = "total_m"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.arc_now)
        Me.GroupBox2.Location = New System.Drawing.Point(900, 136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(290, 50)
        Me.GroupBox2.Text = "현재 아케인포스"
        '
        'arc_now
        '
        Me.arc_now.AutoSize = True
        Me.arc_now.Location = New System.Drawing.Point(12, 24)
        Me.arc_now.Name = "arc_now"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.arc_after)
        Me.GroupBox3.Location = New System.Drawing.Point(900, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(290, 50)
        Me.GroupBox3.Text = "목표 달성 후 아케인포스"
        '
        'arc_after
        '
        Me.arc_after.AutoSize = True
        Me.arc_after.Location = New System.Drawing.Point(12, 24)
        Me.arc_after.Name = "arc_after"
        '
        'mb
        '
        Me.mb.Location = New System.Drawing.Point(900, 250)
        Me.mb.Name = "mb"
        Me.mb.Size = New System.Drawing.Size(142, 34)
        Me.mb.Text = "계산"
        '
        'akc
        '
        Me.akc.Location = New System.Drawing.Point(1048, 250)
        Me.akc.Name = "akc"
        Me.akc.Size = New System.Drawing.Size(142, 34)
        Me.akc.Text = "심볼 표"
        '
        'all_reset
        '
        Me.all_reset.Location = New System.Drawing.Point(900, 290)
        Me.all_reset.Name = "all_reset"
        Me.all_reset.Size = New System.Drawing.Size(142, 34)
        Me.all_reset.Text = "전체 초기화"
        '
        'pend
        '
        Me.pend.Location = New System.Drawing.Point(1048, 290)
        Me.pend.Name = "pend"
        Me.pend.Size = New System.Drawing.Size(142, 34)
        Me.pend.Text = "종료"
        '
        'arc_group
        '
        Me.arc_group.Controls.Add(Me.chkag)
        Me.arc_group.Controls.Add(Me.Label9)
        Me.arc_group.Controls.Add(Me.txt_ag)
        Me.arc_group.Controls.Add(Me.Label11)
        Me.arc_group.Controls.Add(Me.btn_ag)
        Me.arc_group.Controls.Add(Me.btn_agd)
        Me.arc_group.Controls.Add(Me.lbl_ag)
        Me.arc_group.Location = New System.Drawing.Point(900, 335)
        Me.arc_group.Name = "arc_group"
        Me.arc_group.Size = New System.Drawing.Size(290, 122)
        Me.arc_group.Text = "목표 아케인포스"
        '
        'chkag
        '
        Me.chkag.AutoSize = True
        Me.chkag.Location = New System.Drawing.Point(12, 22)
        Me.chkag.Name = "chkag"
        Me.chkag.Text = "목표 아케인포스 계산"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "목표"
        '
        'txt_ag
        '
        Me.txt_ag.Location = New System.Drawing.Point(50, 51)
        Me.txt_ag.Name = "txt_ag"
        Me.txt_ag.Size = New System.Drawing.Size(60, 21)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(114, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "arc"
        '
        'btn_ag
        '
        Me.btn_ag.Location = New System.Drawing.Point(150, 48)
        Me.btn_ag.Name = "btn_ag"
        Me.btn_ag.Size = New System.Drawing.Size(60, 26)
        Me.btn_ag.Text = "계산"
        '
        'btn_agd
        '
        Me.btn_agd.Location = New System.Drawing.Point(216, 48)
        Me.btn_agd.Name = "btn_agd"
        Me.btn_agd.Size = New System.Drawing.Size(62, 26)
        Me.btn_agd.Text = "자세히"
        '
        'lbl_ag
        '
        Me.lbl_ag.AutoSize = True
        Me.lbl_ag.Location = New System.Drawing.Point(12, 84)
        Me.lbl_ag.Name = "lbl_ag"
        Me.lbl_ag.Text = "목표 아케인포스까지 0 일 남았습니다." & vbCrLf & "총 강화비용 : 0 메소"
        '
        'arcd_group
        '
        Me.arcd_group.Controls.Add(Me.Label10)
        Me.arcd_group.Controls.Add(Me.lbl_jac)
        Me.arcd_group.Controls.Add(Me.btn_jd)
        Me.arcd_group.Controls.Add(Me.Label12)
        Me.arcd_group.Controls.Add(Me.lbl_cac)
        Me.arcd_group.Controls.Add(Me.btn_cd)
        Me.arcd_group.Controls.Add(Me.Label13)
        Me.arcd_group.Controls.Add(Me.lbl_lac)
        Me.arcd_group.Controls.Add(Me.btn_ld)
        Me.arcd_group.Controls.Add(Me.Label21)
        Me.arcd_group.Controls.Add(Me.lbl_aac)
        Me.arcd_group.Controls.Add(Me.btn_ad)
        Me.arcd_group.Controls.Add(Me.Label22)
        Me.arcd_group.Controls.Add(Me.lbl_mac)
        Me.arcd_group.Controls.Add(Me.btn_md)
        Me.arcd_group.Controls.Add(Me.Label23)
        Me.arcd_group.Controls.Add(Me.lbl_eac)
        Me.arcd_group.Controls.Add(Me.btn_ed)
        Me.arcd_group.Location = New System.Drawing.Point(12, 478)
        Me.arcd_group.Name = "arcd_group"
        Me.arcd_group.Size = New System.Drawing.Size(882, 132)
        Me.arcd_group.Text = "심볼별 성장"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "소멸의 여로"
        '
        'lbl_jac
        '
        Me.lbl_jac.AutoSize = True
        Me.lbl_jac.Location = New System.Drawing.Point(132, 22)
        Me.lbl_jac.Name = "lbl_jac"
        Me.lbl_jac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        '
        'btn_jd
        '
        Me.btn_jd.Location = New System.Drawing.Point(312, 24)
        Me.btn_jd.Name = "btn_jd"
        Me.btn_jd.Size = New System.Drawing.Size(70, 26)
        Me.btn_jd.Text = "자세히"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "츄츄 아일랜드"
        '
        'lbl_cac
        '
        Me.lbl_cac.AutoSize = True
        Me.lbl_cac.Location = New System.Drawing.Point(132, 58)
        Me.lbl_cac.Name = "lbl_cac"
        Me.lbl_cac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        '
        'btn_cd
        '
        Me.btn_cd.Location = New System.Drawing.Point(312, 60)
        Me.btn_cd.Name = "btn_cd"
        Me.btn_cd.Size = New System.Drawing.Size(70, 26)
        Me.btn_cd.Text = "자세히"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "레헬른"
        '
        'lbl_lac
        '
        Me.lbl_lac.AutoSize = True
        Me.lbl_lac.Location = New System.Drawing.Point(132, 94)
        Me.lbl_lac.Name = "lbl_lac"
        Me.lbl_lac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        '
        'btn_ld
        '
        Me.btn_ld.Location = New System.Drawing.Point(312, 96)
        Me.btn_ld.Name = "btn_ld"
        Me.btn_ld.Size = New System.Drawing.Size(70, 26)
        Me.btn_ld.Text = "자세히"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(452, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "아르카나"
        '
        'lbl_aac
        '
        Me.lbl_aac.AutoSize = True
        Me.lbl_aac.Location = New System.Drawing.Point(572, 22)
        Me.lbl_aac.Name = "lbl_aac"
        Me.lbl_aac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        '
        'btn_ad
        '
        Me.btn_ad.Location = New System.Drawing.Point(752, 24)
        Me.btn_ad.Name = "btn_ad"
        Me.btn_ad.Size = New System.Drawing.Size(70, 26)
        Me.btn_ad.Text = "자세히"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(452, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "모라스"
        '
        'lbl_mac
        '
        Me.lbl_mac.AutoSize = True
        Me.lbl_mac.Location = New System.Drawing.Point(572, 58)
        Me.lbl_mac.Name = "lbl_mac"
        Me.lbl_mac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        '
        'btn_md
        '
        Me.btn_md.Location = New System.Drawing.Point(752, 60)
        Me.btn_md.Name = "btn_md"
        Me.btn_md.Size = New System.Drawing.Size(70, 26)
        Me.btn_md.Text = "자세히"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(452, 102)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "에스페라"
        '
        'lbl_eac
        '
        Me.lbl_eac.AutoSize = True
        Me.lbl_eac.Location = New System.Drawing.Point(572, 94)
        Me.lbl_eac.Name = "lbl_eac"
        Me.lbl_eac.Text = "성장 레벨 : " & vbCrLf & "성장치 : "
        '
        'btn_ed
        '
        Me.btn_ed.Location = New System.Drawing.Point(752, 96)
        Me.btn_ed.Name = "btn_ed"
        Me.btn_ed.Size = New System.Drawing.Size(70, 26)
        Me.btn_ed.Text = "자세히"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1202, 622)
        Me.Controls.Add(Me.Jgroup)
        Me.Controls.Add(Me.Cgroup)
        Me.Controls.Add(Me.Lgroup)
        Me.Controls.Add(Me.Agroup)
        Me.Controls.Add(Me.Mgroup)
        Me.Controls.Add(Me.Egroup)
        Me.Controls.Add(Me.chk_all)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.dtp)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.mb)
        Me.Controls.Add(Me.akc)
        Me.Controls.Add(Me.all_reset)
        Me.Controls.Add(Me.pend)
        Me.Controls.Add(Me.arc_group)
        Me.Controls.Add(Me.arcd_group)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "아케인 심볼 계산기"
        Me.Jgroup.ResumeLayout(False)
        Me.Jgroup.PerformLayout()
        Me.Cgroup.ResumeLayout(False)
        Me.Cgroup.PerformLayout()
        Me.Lgroup.ResumeLayout(False)
        Me.Lgroup.PerformLayout()
        Me.Agroup.ResumeLayout(False)
        Me.Agroup.PerformLayout()
        Me.Mgroup.ResumeLayout(False)
        Me.Mgroup.PerformLayout()
        Me.Egroup.ResumeLayout(False)
        Me.Egroup.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.arc_group.ResumeLayout(False)
        Me.arc_group.PerformLayout()
        Me.arcd_group.ResumeLayout(False)
        Me.arcd_group.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Jgroup As GroupBox
    Friend WithEvents lbl_jmeso As Label
    Friend WithEvents chkJ As CheckBox
    Friend WithEvents lbl_jgrow As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents J_goal As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents J_level As ComboBox
    Friend WithEvents J_detail As Button
    Friend WithEvents J_take As TextBox
    Friend WithEvents J_reset As Button
    Friend WithEvents J_grow As TextBox
    Friend WithEvents lbl_jtime As Label
    Friend WithEvents mb As Button
    Friend WithEvents akc As Button
    Friend WithEvents pend As Button
    Friend WithEvents Cgroup As GroupBox
    Friend WithEvents lbl_ctime As Label
    Friend WithEvents lbl_cmeso As Label
    Friend WithEvents chkc As CheckBox
    Friend WithEvents lbl_cgrow As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents C_goal As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents C_level As ComboBox
    Friend WithEvents C_detail As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents C_take As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents C_reset As Button
    Friend WithEvents C_grow As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Lgroup As GroupBox
    Friend WithEvents lbl_ltime As Label
    Friend WithEvents lbl_lmeso As Label
    Friend WithEvents chkl As CheckBox
    Friend WithEvents lbl_lgrow As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents L_goal As ComboBox
    Friend WithEvents Label26 As Label
    Friend WithEvents L_level As ComboBox
    Friend WithEvents L_detail As Button
    Friend WithEvents Label27 As Label
    Friend WithEvents L_take As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents L_reset As Button
    Friend WithEvents L_grow As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Agroup As GroupBox
    Friend WithEvents lbl_atime As Label
    Friend WithEvents lbl_ameso As Label
    Friend WithEvents chka As CheckBox
    Friend WithEvents lbl_agrow As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents A_goal As ComboBox
    Friend WithEvents Label36 As Label
    Friend WithEvents A_level As ComboBox
    Friend WithEvents A_detail As Button
    Friend WithEvents Label37 As Label
    Friend WithEvents A_take As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents A_reset As Button
    Friend WithEvents A_grow As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Mgroup As GroupBox
    Friend WithEvents lbl_mtime As Label
    Friend WithEvents lbl_mmeso As Label
    Friend WithEvents chkm As CheckBox
    Friend WithEvents lbl_mgrow As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents M_goal As ComboBox
    Friend WithEvents Label46 As Label
    Friend WithEvents M_level As ComboBox
    Friend WithEvents M_detail As Button
    Friend WithEvents Label47 As Label
    Friend WithEvents M_take As TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents M_reset As Button
    Friend WithEvents M_grow As TextBox
    Friend WithEvents Label50 As Label
    Friend WithEvents Egroup As GroupBox
    Friend WithEvents lbl_etime As Label
    Friend WithEvents lbl_emeso As Label
    Friend WithEvents chke As CheckBox
    Friend WithEvents lbl_egrow As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents E_goal As ComboBox
    Friend WithEvents Label56 As Label
    Friend WithEvents E_level As ComboBox
    Friend WithEvents E_detail As Button
    Friend WithEvents Label57 As Label
    Friend WithEvents E_take As TextBox
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents E_reset As Button
    Friend WithEvents E_grow As TextBox
    Friend WithEvents Label60 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents total_m As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents all_reset As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents arc_now As Label
    Friend WithEvents arc_group As GroupBox
    Friend WithEvents txt_ag As TextBox
    Friend WithEvents chkag As CheckBox
    Friend WithEvents btn_ag As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents btn_agd As Button
    Friend WithEvents lbl_ag As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents arcd_group As GroupBox
    Friend WithEvents lbl_eac As Label
    Friend WithEvents lbl_mac As Label
    Friend WithEvents lbl_aac As Label
    Friend WithEvents lbl_lac As Label
    Friend WithEvents lbl_cac As Label
    Friend WithEvents lbl_jac As Label
    Friend WithEvents btn_jd As Button
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents btn_ed As Button
    Friend WithEvents btn_md As Button
    Friend WithEvents btn_ad As Button
    Friend WithEvents btn_ld As Button
    Friend WithEvents btn_cd As Button
    Friend WithEvents chk_all As CheckBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents arc_after As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents dtp As DateTimePicker
    Friend WithEvents lbl_jday As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents lbl_cday As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents lbl_lday As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents lbl_aday As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents lbl_mday As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents lbl_eday As Label
    Friend WithEvents Label43 As Label
End Class
