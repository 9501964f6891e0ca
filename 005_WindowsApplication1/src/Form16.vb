''' <summary>
''' The PDF Viewer: the PDF reader control fills the window, and File > Open hands it the chosen
''' file.
''' </summary>
Public Class Form16

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            AxFoxitReaderOCX1.OpenFile(OpenFileDialog1.FileName)
        End If
    End Sub
End Class
