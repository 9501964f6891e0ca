''' <summary>
''' The editor's own folder is Application.StartupPath, which under the test host is the host's
''' folder: this puts there what the build puts beside the editor (an empty atrec.rfd, and the
''' programs that the menus start), and takes away what it put there afterwards.
''' </summary>
Public Class EditorFolder
    Implements IDisposable

    Private Shared ReadOnly Built() As String = {"sfmode.exe", "sfmode.exe.config", "System.Resources.Extensions.dll", "calc.exe", "vbplyr.exe", "Chat/chat.exe", "Downloader/exfdown.exe"}
    Private ReadOnly made As New List(Of String)

    Public Sub New()
        ' The build's shared output folder, bin/ at the root.
        Dim output = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../bin"))
        For Each name In Built
            Dim target = Path.Combine(Application.StartupPath, name)
            If Not File.Exists(target) Then
                Directory.CreateDirectory(Path.GetDirectoryName(target))
                File.Copy(Path.Combine(output, name), target)
                made.Add(target)
            End If
        Next
        Write("atrec.rfd", "")
        made.AddRange({Place("atrec.rfd"), Place("fsrun.dim"), Path.Combine(Application.StartupPath, "Chat"), Path.Combine(Application.StartupPath, "Downloader")})
    End Sub

    Public Shared Function Place(ByVal name As String) As String
        Return Application.StartupPath & "/" & name
    End Function

    Public Shared Sub Write(ByVal name As String, ByVal text As String)
        File.WriteAllText(Place(name), text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p In made
            If File.Exists(p) Then File.Delete(p)
            If Directory.Exists(p) AndAlso Not Directory.EnumerateFileSystemEntries(p).Any() Then Directory.Delete(p)
        Next
    End Sub

End Class
