Imports System.Drawing.Imaging
Public Class Form9

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the primary monitor is captured; other screens are left out.
        Dim ScreenSize As Rectangle = Screen.PrimaryScreen.Bounds

        ' One 32-bit pixel per screen pixel: 1920x1080 needs about 8 MB.
        Dim Bitmap As New Bitmap(ScreenSize.Width, ScreenSize.Height, PixelFormat.Format32bppArgb)

        Dim Combiner As Graphics = Graphics.FromImage(Bitmap)

        ' Copies from the screen's own origin to the bitmap's top-left corner.
        Combiner.CopyFromScreen(ScreenSize.X, ScreenSize.Y, 0, 0, ScreenSize.Size, _
                                CopyPixelOperation.SourceCopy)

        PictureBox1.Image = Bitmap
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        Dim ScreenSize As Rectangle = Screen.PrimaryScreen.Bounds

        Dim Bitmap As New Bitmap(ScreenSize.Width, ScreenSize.Height, PixelFormat.Format32bppArgb)

        Dim Combiner As Graphics = Graphics.FromImage(Bitmap)

        Combiner.CopyFromScreen(ScreenSize.X, ScreenSize.Y, 0, 0, ScreenSize.Size, _
                                CopyPixelOperation.SourceCopy)

        PictureBox1.Image = Bitmap
        ' Forces an immediate repaint with the new capture.
        PictureBox1.Refresh()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            ' Saving runs in Form10.
            Form10.Show()

        Catch ex As Exception
            MsgBox("An error occured when performing the action [Save Screenshot]. Her is the discription of the error [" & ex.Message & "]", MsgBoxStyle.Exclamation, "Save Error")
        End Try
    End Sub
End Class
