Public Class Form7

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each click replaces the box text with a fresh seven-character code.
        TextBox1.Text = GenerateCode()
    End Sub
End Class
