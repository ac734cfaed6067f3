''' <summary>
''' Shows the shared total_detail text in TextBox1 after a leading newline, with the caret placed at
''' the start.
''' </summary>
Public Class Form3


    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = vbNewLine + total_detail
        TextBox1.Select(0, 0)


    End Sub

    Private Sub TextBox1_ReadOnlyChanged(sender As Object, e As EventArgs) Handles TextBox1.ReadOnlyChanged

    End Sub
End Class
