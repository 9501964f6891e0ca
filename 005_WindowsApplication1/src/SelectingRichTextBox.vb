''' <summary>
''' A RichTextBox whose Find selects the match, as the Windows control does; Mono's Find returns
''' where the match is but leaves the selection as it was, so Color Code coloured nothing there.
''' </summary>
Public Class SelectingRichTextBox
    Inherits RichTextBox

    Public Shadows Function Find(ByVal str As String, ByVal options As RichTextBoxFinds) As Integer
        Dim at As Integer = MyBase.Find(str, options)
        If at >= 0 Then
            [Select](at, str.Length)
        End If
        Return at
    End Function
End Class
