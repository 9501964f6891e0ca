''' <summary>
''' A RichTextBox whose Find selects the match, as the Windows control does; Mono's Find returns
''' where the match is but leaves the selection as it was, so Color Code coloured nothing there.
''' An empty string finds nothing here, as on Windows; Mono's Find throws IndexOutOfRangeException for it.
''' </summary>
Public Class SelectingRichTextBox
    Inherits RichTextBox

    Public Shadows Function Find(ByVal str As String, ByVal options As RichTextBoxFinds) As Integer
        If str = "" Then
            Return -1
        End If
        Dim at As Integer = MyBase.Find(str, options)
        If at >= 0 Then
            [Select](at, str.Length)
        End If
        Return at
    End Function
End Class
