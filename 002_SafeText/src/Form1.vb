''' <summary>
''' Edits a rich-text file named in the toolbar combo box through Open and Save menu commands, and
''' runs only when started with -start.
''' </summary>
Public Class Form1

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            ' Failures such as a missing file or non-RTF content only show a warning.
            RichTextBox1.LoadFile(ToolStripComboBox1.Text, RichTextBoxStreamType.RichText)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            RichTextBox1.SaveFile(ToolStripComboBox1.Text, RichTextBoxStreamType.RichText)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Command() returns the whole argument string, so any extra text fails this match.
        If Command() = "-start" Then
            Me.Show()
        Else
            MsgBox("Wrong Command Line [BaseFloatErr]", MsgBoxStyle.Exclamation, "Command Error")
            Application.Exit()
        End If
    End Sub
End Class
