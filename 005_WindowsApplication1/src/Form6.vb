Imports Microsoft.Win32
Public Class Form6

    Private Sub Button1_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button1.Click
        Dim regkey As RegistryKey
        ' Opened writable because SetValue follows.
        regkey = Registry.CurrentUser.OpenSubKey( _
                 "Software\Microsoft\Windows\CurrentVersion\Run", True)
        ' The value name is Me.Name, so repeated clicks overwrite one Run entry.
        regkey.SetValue(Me.Name, Application.StartupPath)
    End Sub

End Class
