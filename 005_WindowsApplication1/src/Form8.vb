Public Class Form8

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Thank you for your interest in TextFlow. TextFlow will now restart for the necessary changes to take place.", MsgBoxStyle.Information, "Restart")
        ' If the marker file is absent, DeleteFile throws and the restart never runs.
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/fsrun.dim")
        Application.Restart()
    End Sub

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The main window stays disabled until the restart.
        Form1.Enabled = False
    End Sub
End Class
