Imports System.Drawing.Imaging

''' <summary>
''' Saves the Screenshot Viewer's capture to the file chosen in its Save dialog, as JPEG or BMP
''' after the chosen filter, then closes.
''' </summary>
Public Class Form10
    Inherits System.Windows.Forms.Form

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dialog As SaveFileDialog = Form9.SaveFileDialog1
        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The second filter is Bitmap; the first, JPEG.
            Form9.PictureBox1.Image.Save(dialog.FileName, If(dialog.FilterIndex = 2, ImageFormat.Bmp, ImageFormat.Jpeg))
        End If
        Close()
    End Sub
End Class
