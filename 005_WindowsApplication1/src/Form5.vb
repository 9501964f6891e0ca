Public Class Form5

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' With no mode chosen neither branch matches, so the output box keeps its previous
            ' text.
            If ComboBox1.SelectedItem = "Text -> Binary" Then
                TextBox2.Text = Converter.StringToBinary(TextBox1.Text)
            ElseIf ComboBox1.SelectedItem = "Binary -> Text" Then
                TextBox2.Text = Converter.BinaryToString(TextBox1.Text)
            End If

        Catch ex As Exception
            ' Conversion failures surface here.
            MsgBox("Sorry but an internal error occured. Here is a discription of the error [" & ex.Message & "]", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub
End Class
