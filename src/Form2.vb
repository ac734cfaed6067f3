Public Class Form2

    ''' <summary>
    ''' One line per symbol level: growth needed to level up (L*L+11), arc at that level
    ''' (10*(L+2)) and the cost of the next upgrade, with the first region's rate and the shared one.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim table As String = vbNewLine
        For lv = 1 To 20
            If lv = 20 Then
                table = table & "   " & lv & " 레벨 : 성장치 MAX, 아케인포스 " & 10 * (lv + 2) & vbNewLine
            Else
                table = table & "   " & lv & " 레벨 : 성장치 " & lv * lv + 11 & ", 아케인포스 " & 10 * (lv + 2) & ", 강화비용 : 여로 " & (2370000 + 7130000 * lv).ToString("###,###") & "메소 / 그 외 " & (12440000 + 6600000 * lv).ToString("###,###") & "메소" & vbNewLine & vbNewLine
            End If
        Next
        TextBox1.Text = table
        ' Resets the caret to the start so no text appears selected.
        TextBox1.Select(0, 0)
    End Sub
End Class
