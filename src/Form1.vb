' Form that estimates, for six symbol regions, the growth still needed to go from a current level
' to a goal level, the days that takes at a given daily gain, the currency cost of the level-ups
' and the finish date. Form1_Load puts all six regions into a default, unchecked, disabled state.
' mb_Click reads every text box into shared fields, validates them, then computes per-region
' results and a grand total and enables each computed region's detail button. The requirement for
' level n is n*n+11 throughout. Key and text handlers on J_grow and J_take keep those boxes
' numeric, and J_grow's handler caps growth at its level's requirement, restoring the last
' accepted values when it is exceeded.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        total_m.Text = "0 메소"
        dtp.Value = Now
        txt_ag.Text = "0"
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
        chk_all.Checked = False

        chkJ.Checked = False
        ' These defaults are one level step with nonzero growth and gain, so they pass the zero
        ' checks in mb_Click even when the region stays unchecked.
        J_level.Text = 1
        J_grow.Text = 1
        J_take.Text = 1
        J_goal.Text = 2
        J_detail.Enabled = False
        J_level.Enabled = False
        J_grow.Enabled = False
        J_take.Enabled = False
        J_goal.Enabled = False
        J_reset.Enabled = False
        Jgroup.ForeColor = SystemColors.ControlDark
        chkJ.ForeColor = SystemColors.ControlText
        lbl_jmeso.Text = "0 메소"
        lbl_jtime.Text = "0 일"
        ' Shows growth against the level requirement n*n+11 from the stored fields, not from the
        ' boxes just set; level 1 with growth 1 reads 1/12 (8.3%). The +11 keeps the divisor
        ' nonzero for any level.
        lbl_jgrow.Text = J_arc_G & "/" & J_arc_L * J_arc_L + 11 & " (" & Math.Round(J_arc_G / (J_arc_L * J_arc_L + 11) * 100, 1) & "%)"
        chkc.Checked = False
        C_level.Text = 1
        C_grow.Text = 1
        C_take.Text = 1
        C_goal.Text = 2
        C_detail.Enabled = False
        C_level.Enabled = False
        C_grow.Enabled = False
        C_take.Enabled = False
        C_goal.Enabled = False
        C_reset.Enabled = False
        Cgroup.ForeColor = SystemColors.ControlDark
        chkc.ForeColor = SystemColors.ControlText
        lbl_cmeso.Text = "0 메소"
        lbl_ctime.Text = "0 일"
        ' Same growth/requirement text for this region; regions C through E repeat J's layout with
        ' their own controls.
        lbl_cgrow.Text = C_arc_G & "/" & C_arc_L * C_arc_L + 11 & " (" & Math.Round(C_arc_G / (C_arc_L * C_arc_L + 11) * 100, 1) & "%)"
        chkl.Checked = False
        L_level.Text = 1
        L_grow.Text = 1
        L_take.Text = 1
        L_goal.Text = 2
        L_detail.Enabled = False
        L_level.Enabled = False
        L_grow.Enabled = False
        L_take.Enabled = False
        L_goal.Enabled = False
        L_reset.Enabled = False
        Lgroup.ForeColor = SystemColors.ControlDark
        chkl.ForeColor = SystemColors.ControlText
        lbl_lmeso.Text = "0 메소"
        lbl_ltime.Text = "0 일"
        lbl_lgrow.Text = L_arc_G & "/" & L_arc_L * L_arc_L + 11 & " (" & Math.Round(L_arc_G / (L_arc_L * L_arc_L + 11) * 100, 1) & "%)"
        chka.Checked = False
        A_level.Text = 1
        A_grow.Text = 1
        A_take.Text = 1
        A_goal.Text = 2
        A_detail.Enabled = False
        A_level.Enabled = False
        A_grow.Enabled = False
        A_take.Enabled = False
        A_goal.Enabled = False
        A_reset.Enabled = False
        Agroup.ForeColor = SystemColors.ControlDark
        chka.ForeColor = SystemColors.ControlText
        lbl_ameso.Text = "0 메소"
        lbl_atime.Text = "0 일"
        lbl_agrow.Text = A_arc_G & "/" & A_arc_L * A_arc_L + 11 & " (" & Math.Round(A_arc_G / (A_arc_L * A_arc_L + 11) * 100, 1) & "%)"
        chkm.Checked = False
        M_level.Text = 1
        M_grow.Text = 1
        M_take.Text = 1
        M_goal.Text = 2
        M_detail.Enabled = False
        M_level.Enabled = False
        M_grow.Enabled = False
        M_take.Enabled = False
        M_goal.Enabled = False
        M_reset.Enabled = False
        Mgroup.ForeColor = SystemColors.ControlDark
        chkm.ForeColor = SystemColors.ControlText
        lbl_mmeso.Text = "0 메소"
        lbl_mtime.Text = "0 일"
        lbl_mgrow.Text = M_arc_G & "/" & M_arc_L * M_arc_L + 11 & " (" & Math.Round(M_arc_G / (M_arc_L * M_arc_L + 11) * 100, 1) & "%)"
        chke.Checked = False
        E_level.Text = 1
        E_grow.Text = 1
        E_take.Text = 1
        E_goal.Text = 2
        E_detail.Enabled = False
        E_level.Enabled = False
        E_grow.Enabled = False
        E_take.Enabled = False
        E_goal.Enabled = False
        E_reset.Enabled = False
        Egroup.ForeColor = SystemColors.ControlDark
        chke.ForeColor = SystemColors.ControlText
        lbl_emeso.Text = "0 메소"
        lbl_etime.Text = "0 일"
        lbl_egrow.Text = E_arc_G & "/" & E_arc_L * E_arc_L + 11 & " (" & Math.Round(E_arc_G / (E_arc_L * E_arc_L + 11) * 100, 1) & "%)"
        arc_now.Text = "0 arc"
    End Sub

    ''' <summary>
    ''' Reads all inputs into the shared fields, refuses bad input with a message box, then fills
    ''' results only for checked regions below level 20.
    ''' </summary>
    Private Sub mb_Click(sender As Object, e As EventArgs) Handles mb.Click
        ' nDate is the start date from which the finish dates at the end are counted.
        nDate = dtp.Value
        ' CInt raises an exception for text that is not a whole number, while Val returns 0 for
        ' text with no leading number, so bad growth or gain text ends up in the zero checks below
        ' instead.
        J_arc_L = CInt(J_level.Text)
        J_arc_G = Val(J_grow.Text)
        J_arc_T = Val(J_take.Text)
        J_arc_Goal = CInt(J_goal.Text)

        C_arc_L = CInt(C_level.Text)
        C_arc_G = Val(C_grow.Text)
        C_arc_T = Val(C_take.Text)
        C_arc_Goal = CInt(C_goal.Text)

        L_arc_L = CInt(L_level.Text)
        L_arc_G = Val(L_grow.Text)
        L_arc_T = Val(L_take.Text)
        L_arc_Goal = CInt(L_goal.Text)

        A_arc_L = CInt(A_level.Text)
        A_arc_G = Val(A_grow.Text)
        A_arc_T = Val(A_take.Text)
        A_arc_Goal = CInt(A_goal.Text)

        M_arc_L = CInt(M_level.Text)
        M_arc_G = Val(M_grow.Text)
        M_arc_T = Val(M_take.Text)
        M_arc_Goal = CInt(M_goal.Text)

        E_arc_L = CInt(E_level.Text)
        E_arc_G = Val(E_grow.Text)
        E_arc_T = Val(E_take.Text)
        E_arc_Goal = CInt(E_goal.Text)

        ' Growth is checked for all six regions, checked or not, and the first zero ends the click
        ' before any field or label is recalculated.
        If J_arc_G = 0 Then
            MsgBox("여로 심볼 성장치를 정확히 입력해주세요.", , "다시 입력해주세요")
            Exit Sub
        End If

        If C_arc_G = 0 Then
            MsgBox("츄츄 심볼 성장치를 정확히 입력해주세요.", , "다시 입력해주세요")
            Exit Sub
        End If

        If L_arc_G = 0 Then
            MsgBox("레헬른 심볼 성장치를 정확히 입력해주세요.", , "다시 입력해주세요")
            Exit Sub
        End If

        If A_arc_G = 0 Then
            MsgBox("아르카나 심볼 성장치를 정확히 입력해주세요.", , "다시 입력해주세요")
            Exit Sub
        End If

        If M_arc_G = 0 Then
            MsgBox("모라스 심볼 성장치를 정확히 입력해주세요.", , "다시 입력해주세요")
            Exit Sub
        End If

        If E_arc_G = 0 Then
            MsgBox("에스페라 심볼 성장치를 정확히 입력해주세요.", , "다시 입력해주세요")
            Exit Sub
        End If

        ' Only the first checked region whose goal is not above its level is reported, and level
        ' 20 is exempt since it is skipped later. There is no Exit Sub here, but the Else below is
        ' skipped, so no result changes.
        If chkJ.Checked And (J_arc_Goal <= J_arc_L And J_arc_L < 20) Then
            MsgBox("여로 심볼의 현재 레벨과 목표 레벨을 정확히 입력해주세요.", , "아케인포스 계산기")
        ElseIf chkc.Checked And (C_arc_Goal <= C_arc_L And C_arc_L < 20) Then
            MsgBox("츄츄 심볼의 현재 레벨과 목표 레벨을 정확히 입력해주세요.", , "아케인포스 계산기")
        ElseIf chkl.Checked And (L_arc_Goal <= L_arc_L And L_arc_L < 20) Then
            MsgBox("레헬른 심볼의 현재 레벨과 목표 레벨을 정확히 입력해주세요.", , "아케인포스 계산기")
        ElseIf chka.Checked And (A_arc_Goal <= A_arc_L And A_arc_L < 20) Then
            MsgBox("아르카나 심볼의 현재 레벨과 목표 레벨을 정확히 입력해주세요.", , "아케인포스 계산기")
        ElseIf chkm.Checked And (M_arc_Goal <= M_arc_L And M_arc_L < 20) Then
            MsgBox("모라스 심볼의 현재 레벨과 목표 레벨을 정확히 입력해주세요.", , "아케인포스 계산기")
        ElseIf chke.Checked And (E_arc_Goal <= E_arc_L And E_arc_L < 20) Then
            MsgBox("에스페라 심볼의 현재 레벨과 목표 레벨을 정확히 입력해주세요.", , "아케인포스 계산기")
        Else

            ' A daily gain of zero or less cannot give a day count, so it is refused for checked
            ' regions below level 20.
            If chkJ.Checked And (J_arc_T <= 0 And J_arc_L < 20) Then
                MsgBox("여로 심볼의 1일 획득량을 정확히 입력해주세요.", , "아케인포스 계산기")
                Exit Sub
            ElseIf chkc.Checked And (C_arc_T <= 0 And C_arc_L < 20) Then
                MsgBox("츄츄 심볼의 1일 획득량을 정확히 입력해주세요.", , "아케인포스 계산기")
                Exit Sub
            ElseIf chkl.Checked And (L_arc_T <= 0 And L_arc_L < 20) Then
                MsgBox("레헬른 심볼의 1일 획득량을 정확히 입력해주세요.", , "아케인포스 계산기")
                Exit Sub
            ElseIf chka.Checked And (A_arc_T <= 0 And A_arc_L < 20) Then
                MsgBox("아르카나 심볼의 1일 획득량을 정확히 입력해주세요.", , "아케인포스 계산기")
                Exit Sub
            ElseIf chkm.Checked And (M_arc_T <= 0 And M_arc_L < 20) Then
                MsgBox("모라스 심볼의 1일 획득량을 정확히 입력해주세요.", , "아케인포스 계산기")
                Exit Sub
            ElseIf chke.Checked And (E_arc_T <= 0 And E_arc_L < 20) Then
                MsgBox("에스페라 심볼의 1일 획득량을 정확히 입력해주세요.", , "아케인포스 계산기")
                Exit Sub
            Else
                ' Totals restart at zero on every click that gets this far, so repeated clicks do
                ' not pile up and a refused click keeps the last result. Only regions computed in
                ' this click add to the total.
                jm = 0
                cm = 0
                lm = 0
                am = 0
                mm = 0
                em = 0
                tm = 0

                ' jag is the growth still missing: the rest of the current level plus the full
                ' requirement of each level from L+1 up to Goal-1. Example: level 1, growth 1,
                ' goal 3 gives 12-1 = 11, plus 2*2+11 = 15, so 26; at a gain of 8 a day that is
                ' 3.25, shown as 4 days. A region skipped here keeps whatever its labels showed
                ' before.
                If chkJ.Checked And J_arc_L < 20 Then
                    ja = J_arc_L
                    jag = J_arc_L * J_arc_L + 11 - J_arc_G
                    ja += 1
                    While J_arc_Goal > ja
                        jag += ja * ja + 11
                        ja += 1
                    End While
                    ' Resets the counter to the start level so the cost loop below walks the same
                    ' levels.
                    ja = J_arc_L

                    ' Rounded up here, before the Integer field would round it to the nearest day,
                    ' so a partial day counts as a full day.
                    jday = Math.Ceiling(jag / J_arc_T)
                    ' One charge per level step from L to Goal-1, with this region's own base and
                    ' step; from level 1 to goal 3 it is 9,500,000 + 16,630,000 = 26,130,000.
                    While J_arc_Goal > ja
                        jm += 2370000 + 7130000 * ja
                        ja += 1
                    End While
                    ja = J_arc_L
                    lbl_jmeso.Text = String.Format("{0:#,0}", jm) & " 메소"
                    lbl_jtime.Text = jday & " 일"
                    ' jrd records that this region now has a result, and its detail button becomes
                    ' usable only from here.
                    jrd = 1
                    J_detail.Enabled = True
                End If
                ' Same steps as above, but each level costs 12,440,000 + 6,600,000 times the
                ' level; from level 1 to goal 2 that is 19,040,000.
                If chkc.Checked And C_arc_L < 20 Then
                    ca = C_arc_L
                    cag = C_arc_L * C_arc_L + 11 - C_arc_G
                    ca += 1
                    While C_arc_Goal > ca
                        cag += ca * ca + 11
                        ca += 1
                    End While
                    ca = C_arc_L

                    ' Rounded up like jday, so a partial day still counts as one.
                    cday = Math.Ceiling(cag / C_arc_T)
                    While C_arc_Goal > ca
                        cm += 12440000 + 6600000 * ca
                        ca += 1
                    End While
                    ca = C_arc_L
                    lbl_cmeso.Text = String.Format("{0:#,0}", cm) & " 메소"
                    lbl_ctime.Text = cday & " 일"
                    crd = 1
                    C_detail.Enabled = True
                End If
                If chkl.Checked And L_arc_L < 20 Then
                    la = L_arc_L
                    lag = L_arc_L * L_arc_L + 11 - L_arc_G
                    la += 1
                    While L_arc_Goal > la
                        lag += la * la + 11
                        la += 1
                    End While
                    la = L_arc_L

                    lday = Math.Ceiling(lag / L_arc_T)
                    While L_arc_Goal > la
                        lm += 12440000 + 6600000 * la
                        la += 1
                    End While
                    la = L_arc_L
                    lbl_lmeso.Text = String.Format("{0:#,0}", lm) & " 메소"
                    lbl_ltime.Text = lday & " 일"
                    lrd = 1
                    L_detail.Enabled = True
                End If
                If chka.Checked And A_arc_L < 20 Then
                    aa = A_arc_L
                    aag = A_arc_L * A_arc_L + 11 - A_arc_G
                    aa += 1
                    While A_arc_Goal > aa
                        aag += aa * aa + 11
                        aa += 1
                    End While
                    aa = A_arc_L

                    aday = Math.Ceiling(aag / A_arc_T)
                    While A_arc_Goal > aa
                        am += 12440000 + 6600000 * aa
                        aa += 1
                    End While
                    aa = A_arc_L
                    lbl_ameso.Text = String.Format("{0:#,0}", am) & " 메소"
                    lbl_atime.Text = aday & " 일"
                    ard = 1
                    A_detail.Enabled = True
                End If
                If chkm.Checked And M_arc_L < 20 Then
                    ma = M_arc_L
                    mag = M_arc_L * M_arc_L + 11 - M_arc_G
                    ma += 1
                    While M_arc_Goal > ma
                        mag += ma * ma + 11
                        ma += 1
                    End While
                    ma = M_arc_L

                    mday = Math.Ceiling(mag / M_arc_T)
                    While M_arc_Goal > ma
                        mm += 12440000 + 6600000 * ma
                        ma += 1
                    End While
                    ma = M_arc_L
                    lbl_mmeso.Text = String.Format("{0:#,0}", mm) & " 메소"
                    lbl_mtime.Text = mday & " 일"
                    mrd = 1
                    M_detail.Enabled = True
                End If
                If chke.Checked And E_arc_L < 20 Then
                    ea = E_arc_L
                    eag = E_arc_L * E_arc_L + 11 - E_arc_G
                    ea += 1
                    While E_arc_Goal > ea
                        eag += ea * ea + 11
                        ea += 1
                    End While
                    ea = E_arc_L

                    eday = Math.Ceiling(eag / E_arc_T)
                    While E_arc_Goal > ea
                        em += 12440000 + 6600000 * ea
                        ea += 1
                    End While
                    ea = E_arc_L
                    lbl_emeso.Text = String.Format("{0:#,0}", em) & " 메소"
                    lbl_etime.Text = eday & " 일"
                    erd = 1
                    E_detail.Enabled = True
                End If
            End If
            ' Reached only through the computing branch, since every refusal in the inner chain
            ' exits first.
            tm = jm + cm + lm + am + mm + em
            ' The "###,###" format prints nothing for zero, so zero gets its own text.
            If tm = 0 Then
                total_m.Text = "0 메소"
            Else
                total_m.Text = tm.ToString("###,###") & " 메소"
            End If

            ' A region at level 20 was skipped above and has no day count, so it gets no date.
            If chkJ.Checked And J_arc_L < 20 Then
                ' The start date counts as day one, so a 4-day result finishes 3 calendar days
                ' after nDate.
                jDate = DateAdd("d", jday - 1, nDate)
                lbl_jday.Text = jDate.ToString("yyyy년 MM월 dd일")
            End If
            If chkc.Checked And C_arc_L < 20 Then
                c_Date = DateAdd("d", cday - 1, nDate)
                lbl_cday.Text = c_Date.ToString("yyyy년 MM월 dd일")
            End If
            If chkl.Checked And L_arc_L < 20 Then
                lDate = DateAdd("d", lday - 1, nDate)
                lbl_lday.Text = lDate.ToString("yyyy년 MM월 dd일")
            End If
            If chka.Checked And A_arc_L < 20 Then
                aDate = DateAdd("d", aday - 1, nDate)
                lbl_aday.Text = aDate.ToString("yyyy년 MM월 dd일")
            End If
            If chkm.Checked And M_arc_L < 20 Then
                mDate = DateAdd("d", mday - 1, nDate)
                lbl_mday.Text = mDate.ToString("yyyy년 MM월 dd일")
            End If
            If chke.Checked And E_arc_L < 20 Then
                eDate = DateAdd("d", eday - 1, nDate)
                lbl_eday.Text = eDate.ToString("yyyy년 MM월 dd일")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Drops every key that is neither a digit nor a control character such as Backspace, so growth
    ''' is typed as digits only.
    ''' </summary>
    Private Sub J_grow_KeyPress(sender As Object, e As KeyPressEventArgs) Handles J_grow.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only filter for the daily gain box.
    ''' </summary>
    Private Sub J_take_KeyPress(sender As Object, e As KeyPressEventArgs) Handles J_take.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps growth within the requirement of the current level and refreshes the progress label
    ''' after each edit.
    ''' </summary>
    Private Sub J_grow_TextChanged(sender As Object, e As EventArgs) Handles J_grow.TextChanged
        J_arc_L = Val(J_level.Text)
        J_arc_G = Val(J_grow.Text)
        ' An emptied box becomes "0", so Val and the label always get a number.
        If Len(J_grow.Text) = 0 Then
            J_grow.Text = "0"
        End If
        ' Writing the Val result back normalises the text, e.g. "007" becomes "7".
        J_grow.Text = Val(J_grow.Text)
        ' Growth above n*n+11 is refused: at level 2 the cap is 15, so typing 16 brings back the
        ' last accepted pair Jgs and Jls.
        If J_arc_G > J_arc_L * J_arc_L + 11 Then
            MsgBox("여로 심볼의 성장치를 정확히 입력해주세요.", , "아케인 심볼 계산기")
            J_grow.Text = Jgs
            J_level.Text = Jls
        Else
            ' Only accepted values are stored, so the restore above always goes back to a valid
            ' growth and level.
            Jls = J_arc_L
            Jgs = J_arc_G
        End If
        ' Re-reads both boxes because their text may have just been restored, keeping the fields
        ' and label in step with what is shown.
        J_arc_L = Val(J_level.Text)
        J_arc_G = Val(J_grow.Text)
        lbl_jgrow.Text = J_arc_G & "/" & J_arc_L * J_arc_L + 11 & " (" & Math.Round(J_arc_G / (J_arc_L * J_arc_L + 11) * 100, 1) & "%)"
    End Sub


End Class
