''' <summary>
''' The Expression Evaluator: DataTable.Compute evaluates the expression typed into TextBox1.
''' </summary>
Public Class Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            TextBox2.Text = Convert.ToString(New DataTable().Compute(TextBox1.Text, ""))
        Catch ex As Exception
            MsgBox("Sorry but the expression could not be evaluated. Here is the discription of the error [" & ex.Message & "]", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub
End Class
