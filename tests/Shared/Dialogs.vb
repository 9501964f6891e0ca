' Test helper, linked into every VB test project: answers the modal windows that a handler opens
' (message boxes and file dialogs), so that a test can go through the handler as a user would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Dialogs

    ''' <summary>
    ''' Runs action; each modal window that it opens is closed with result, after prepare has had
    ''' it. Returns the titles of the windows closed, in order.
    ''' </summary>
    Public Function Answer(ByVal action As Action, Optional ByVal result As DialogResult = DialogResult.OK, Optional ByVal prepare As Action(Of Form) = Nothing) As List(Of String)
        Dim titles As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       titles.Add(f.Text)
                                       If prepare IsNot Nothing Then prepare(f)
                                       f.DialogResult = result
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Return titles
    End Function

End Module
