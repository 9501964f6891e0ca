Imports Microsoft.Win32
Imports WindowsApplication1

''' <summary>
''' Through Form1's own handlers and the windows as the program joins them; the editor's folder
''' is set up by EditorFolder.
''' </summary>
Public Class EditorTests
    Implements IClassFixture(Of EditorFolder), IDisposable

    Private Shared ReadOnly Forms As WindowsApplication1.My.MyProject.MyForms = WindowsApplication1.My.MyProject.Forms

    ''' <summary>Starts the editor with atrec.rfd holding recovered.</summary>
    Private Shared Function Editor(Optional ByVal recovered As String = "") As Form1
        EditorFolder.Write("atrec.rfd", recovered)
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    Private Shared Function Rtf(ByVal text As String) As String
        Return New RichTextBox With {.Text = text}.Rtf
    End Function

    Private Shared Function ReadRtf(ByVal path As String) As String
        Dim box As New RichTextBox
        Try
            box.LoadFile(path, RichTextBoxStreamType.RichText)
        Catch ex As IOException
        End Try
        Return box.Text.TrimEnd()
    End Function

    Private Shared Function NewPath(ByVal extension As String) As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & extension)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Windows.Forms.Form)().ToList()
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub EmptyRecoveryFileStartsWithTheEditorAlone()
        Dim f = Editor()
        Assert.False(f.Panel1.Visible)
        Assert.Equal(DockStyle.Fill, f.RichTextBox1.Dock)
    End Sub

    <Fact>
    Public Sub LeftRecoveryFileIsOfferedWithItsDetails()
        Dim f = Editor(Rtf("left over"))
        Assert.True(f.Panel1.Visible)
        Assert.Equal("Name : atrec.rfd", f.ListBox1.Items(0))
        Assert.Equal("Length : " & Rtf("left over").Length & " Chars", f.ListBox1.Items(4))
    End Sub

    <Fact>
    Public Sub YesLoadsTheRecoveryFile()
        Dim f = Editor(Rtf("left over"))
        f.Button1.PerformClick()
        Assert.True(Pump(Function() Not f.Panel1.Visible, 8))
        Assert.Equal("left over", f.RichTextBox1.Text.TrimEnd())
        Assert.Equal(DockStyle.Fill, f.RichTextBox1.Dock)
    End Sub

    <Fact>
    Public Sub NoHidesTheRecoveryPanel()
        Dim f = Editor(Rtf("left over"))
        f.Button2.PerformClick()
        Assert.False(f.Panel1.Visible)
        Assert.Equal("", f.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub ExitKeepsUnsavedTextForTheNextStart()
        Dim f = Editor()
        f.RichTextBox1.Text = "unsaved"
        f.ExitToolStripMenuItem.PerformClick()
        TakeQuitMessage()
        Assert.Equal("unsaved", ReadRtf(EditorFolder.Place("atrec.rfd")))
        Assert.True(Editor(File.ReadAllText(EditorFolder.Place("atrec.rfd"))).Panel1.Visible)
    End Sub

    <Fact>
    Public Sub SaveWritesTheFileAndTimer4KeepsItUpToDateUntilAnotherIsOpened()
        Dim target = NewPath(".ctf")
        Dim f = Editor()
        f.RichTextBox1.Text = "first"
        Assert.Equal({"Save File"}, Answer(Sub() f.SaveToolStripMenuItem.PerformClick(), answerWith:=ChooseFile(target)))
        Assert.Equal("first", ReadRtf(target))
        Assert.Equal(0, New FileInfo(EditorFolder.Place("atrec.rfd")).Length)
        File.WriteAllText(EditorFolder.Place("atrec.rfd"), "")
        f.RichTextBox1.Text = "second"
        Assert.True(Pump(Function() ReadRtf(target) = "second", 4))
        Dim other = NewPath(".rtf")
        File.WriteAllText(other, Rtf("other"))
        Answer(Sub() f.OpenToolStripMenuItem.PerformClick(), answerWith:=ChooseFile(other))
        Pump(Function() False, 2)
        Assert.Equal("second", ReadRtf(target))
        File.Delete(target)
        File.Delete(other)
    End Sub

    <Fact>
    Public Sub OpenLoadsTheChosenFile()
        Dim source = NewPath(".rtf")
        File.WriteAllText(source, Rtf("opened"))
        Dim f = Editor()
        Answer(Sub() f.OpenToolStripMenuItem.PerformClick(), answerWith:=ChooseFile(source))
        Assert.Equal("opened", f.RichTextBox1.Text.TrimEnd())
        Assert.StartsWith(source, f.Text)
        File.Delete(source)
    End Sub

    <Theory>
    <InlineData("#env /s", "Panel4", True)>
    <InlineData("#env /h", "Panel4", False)>
    <InlineData("#hlp /s", "Panel3", True)>
    <InlineData("#hlp /h", "Panel3", False)>
    Public Sub EditorCommandsShowAndHideTheirPanels(ByVal command As String, ByVal panel As String, ByVal visible As Boolean)
        Dim f = Editor()
        Dim p As Control = f.Controls(panel)
        p.Visible = Not visible
        f.RichTextBox1.Text = command
        Assert.Equal(visible, p.Visible)
    End Sub

    <Fact>
    Public Sub FindSelectsTheWordAndFindBoxEmptiedThenHideHidesTheFindPanel()
        Dim f = Editor()
        f.RichTextBox1.Text = "Hello world"
        f.FindToolStripMenuItem.PerformClick()
        f.TextBox1.Text = "world"
        Assert.Equal({6, 5}, {f.RichTextBox1.SelectionStart, f.RichTextBox1.SelectionLength})
        f.TextBox1.Text = ""
        f.TextBox1.Text = "#hid"
        Assert.Equal("To Hide Find", f.Label9.Text)
        Assert.True(f.Panel2.Visible)
        f.TextBox1.Text = "#hide"
        Assert.False(f.Panel2.Visible)
    End Sub

    <Fact>
    Public Sub ColorCodeLeavesAKeywordBlue()
        Dim f = Editor()
        f.RichTextBox1.Text = "Debug it"
        f.ColorCodeToolStripMenuItem.PerformClick()
        f.RichTextBox1.Select(0, 5)
        Assert.Equal(Color.Blue.ToArgb(), f.RichTextBox1.SelectionColor.ToArgb())
        Assert.Equal("Debug it", f.RichTextBox1.Text.TrimEnd())
    End Sub

    <Fact>
    Public Sub BinaryTextConvertsBothWays()
        Dim f As New Form5
        f.Show()
        f.ComboBox1.SelectedItem = "Text -> Binary"
        f.TextBox1.Text = "Hi"
        f.Button1.PerformClick()
        Assert.Equal("01001000 01101001", f.TextBox2.Text)
        f.ComboBox1.SelectedItem = "Binary -> Text"
        f.TextBox1.Text = f.TextBox2.Text
        f.Button1.PerformClick()
        Assert.Equal("Hi", f.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub BinaryTextReportsInputThatIsNotBinary()
        Dim f As New Form5
        f.Show()
        f.ComboBox1.SelectedItem = "Binary -> Text"
        f.TextBox1.Text = "0102"
        Assert.Equal({"Error"}, Answer(Sub() f.Button1.PerformClick()))
        Assert.Equal("", f.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub RandomizerGivesSevenCharactersOfItsKey()
        Dim f As New Form7
        f.Show()
        f.Button1.PerformClick()
        Assert.Matches("^[0-9a-z]{7}$", f.TextBox1.Text)
    End Sub

    <Theory>
    <InlineData(1, ".jpg", &HFF, &HD8)>
    <InlineData(2, ".bmp", &H42, &H4D)>
    Public Sub ScreenshotViewerCapturesAndSavesAfterTheFilter(ByVal filter As Integer, ByVal extension As String, ByVal first As Byte, ByVal second As Byte)
        Dim viewer = Forms.Form9
        viewer.Show()
        Assert.Equal(Screen.PrimaryScreen.Bounds.Size, viewer.PictureBox1.Image.Size)
        Dim target = NewPath(extension)
        viewer.SaveFileDialog1.FilterIndex = filter
        Answer(Sub() viewer.SaveToolStripMenuItem.PerformClick(), answerWith:=ChooseFile(target))
        Assert.Equal({first, second}, File.ReadAllBytes(target).Take(2))
        File.Delete(target)
    End Sub

    <Fact>
    Public Sub SettingsWritesTheProgramsRunEntry()
        ' Every Windows has the Run key; a new Mono registry does not.
        Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run").Dispose()
        Dim f As New Form6
        f.Show()
        f.Button1.PerformClick()
        Using run = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            Assert.Equal(Application.StartupPath, run.GetValue("Form6"))
            run.DeleteValue("Form6")
        End Using
    End Sub

    <Fact>
    Public Sub ExpressionEvaluatorComputes()
        Dim f As New WindowsApplication1.Form
        f.Show()
        f.TextBox1.Text = "2*(3+4)"
        f.Button1.PerformClick()
        Assert.Equal("14", f.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub ExpressionEvaluatorReportsAMalformedExpression()
        Dim f As New WindowsApplication1.Form
        f.Show()
        f.TextBox1.Text = "2*("
        Assert.Equal({"Error"}, Answer(Sub() f.Button1.PerformClick()))
    End Sub

    <Fact>
    Public Sub FirstRunNoticeDeletesItsMarker()
        EditorFolder.Write("fsrun.dim", "")
        EditorFolder.Write("atrec.rfd", "")
        Forms.Form1.Show()
        Assert.True(Forms.Form8.Visible)
        Assert.False(Forms.Form1.Enabled)
        ' The test host is no program that Application.Restart can start again.
        Assert.Throws(Of NotSupportedException)(Sub() Answer(Sub() Forms.Form8.Button1.PerformClick()))
        Assert.False(File.Exists(EditorFolder.Place("fsrun.dim")))
    End Sub

    <Theory>
    <InlineData("SafeModeToolStripMenuItem", "sfmode.exe -start")>
    <InlineData("ScientificCalculatorToolStripMenuItem", "calc.exe")>
    <InlineData("VideoPlayerToolStripMenuItem", "vbplyr.exe")>
    <InlineData("ChatServiceToolStripMenuItem", "Chat/chat.exe")>
    <InlineData("FileDownloaderToolStripMenuItem", "Downloader/exfdown.exe")>
    Public Sub MenuStartsItsProgramFromTheEditorsFolder(ByVal item As String, ByVal command As String)
        Dim f = Editor()
        Dim menu = CType(GetType(Form1).GetProperty(item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ToolStripMenuItem)
        Answer(Sub() menu.PerformClick())
        TakeQuitMessage()
        Dim program As Process = Nothing
        Assert.True(Pump(Function() Started(EditorFolder.Place(command), program), 10))
        program.Kill()
    End Sub

    ''' <summary>Finds the process whose command line ends with command.</summary>
    Private Shared Function Started(ByVal command As String, ByRef found As Process) As Boolean
        For Each entry As String In Directory.GetDirectories("/proc")
            Try
                If File.ReadAllText(entry & "/cmdline").Replace(vbNullChar, " ").TrimEnd().EndsWith(command) Then
                    found = Process.GetProcessById(CInt(Path.GetFileName(entry)))
                    Return True
                End If
            Catch ex As Exception
            End Try
        Next
        Return False
    End Function

End Class
