' Test helper, linked into every VB test project: answers the modal windows that a handler opens
' (message boxes and file dialogs), so that a test can go through the handler as a user would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Dialogs

    ''' <summary>
    ''' Runs action; each modal window that it opens is answered by answer, or else closed with
    ''' result. Returns the titles of the windows answered, in order.
    ''' </summary>
    Public Function Answer(ByVal action As Action, Optional ByVal result As DialogResult = DialogResult.OK, Optional ByVal answerWith As Action(Of Form) = Nothing) As List(Of String)
        ' Mono's file dialogs fall back to this folder when the one they remember is gone, and ask about it where it is missing too.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim titles As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       titles.Add(f.Text)
                                       If answerWith Is Nothing Then f.DialogResult = result Else answerWith(f)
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

    ''' <summary>Types path into a file dialog's name box and presses its Open or Save button.</summary>
    Public Function ChooseFile(ByVal path As String) As Action(Of Form)
        Return Sub(d)
                   d.Controls.OfType(Of ComboBox)()(1).Text = path
                   d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" Or b.Text = "Save").PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Application.Exit, which some handlers call, leaves a quit message for this thread that
    ''' would end the next modal window at once: a message loop of its own takes it.
    ''' </summary>
    Public Sub TakeQuitMessage()
        Dim loopOfItsOwn As New ApplicationContext
        Using t As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler t.Tick, Sub() loopOfItsOwn.ExitThread()
            Application.Run(loopOfItsOwn)
        End Using
    End Sub

    ''' <summary>Lets the message loop run until done is True, for at most seconds.</summary>
    Public Function Pump(ByVal done As Func(Of Boolean), ByVal seconds As Double) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        While Not done() And Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return done()
    End Function

End Module
