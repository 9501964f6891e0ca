' Stand-in for the programs that the editor's Extras menu starts and that are not part of this
' code: the Video Player (vbplyr.exe), the Chat Service (Chat/chat.exe) and the File Downloader
' (Downloader/exfdown.exe). It shows a window titled with its own file name and its arguments.
Module OutsideProgram

    Sub Main(ByVal args() As String)
        Dim window As New Form
        window.Text = Trim(IO.Path.GetFileName(Application.ExecutablePath) & " " & String.Join(" ", args))
        Application.Run(window)
    End Sub

End Module
