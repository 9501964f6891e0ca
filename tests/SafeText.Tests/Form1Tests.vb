Imports SafeText

Public Class Form1Tests

    <Fact>
    Public Sub OtherCommandLineShowsTheMessageAndExits()
        ' The test host's own command line is not "-start".
        Dim f As New Form1
        Dim titles = Answer(Sub() f.Show())
        TakeQuitMessage()
        Assert.Equal({"Command Error"}, titles)
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub StartArgumentOpensTheWindow()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sfmode.exe")
        Using p = Process.Start("mono", """" & exe & """ -start")
            Assert.False(p.WaitForExit(4000))
            p.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub SaveThenOpenRoundTripsRtfThroughTheTypedPath()
        Dim path = IO.Path.GetTempFileName()
        Try
            Dim f As New Form1
            f.RichTextBox1.Text = "round trip"
            f.RichTextBox1.SelectAll()
            f.RichTextBox1.SelectionFont = New Drawing.Font(f.RichTextBox1.Font, Drawing.FontStyle.Bold)
            f.ToolStripComboBox1.Text = path
            Assert.Empty(Answer(Sub() f.SaveToolStripMenuItem.PerformClick()))
            Assert.StartsWith("{\rtf", File.ReadAllText(path))

            Dim g As New Form1
            g.ToolStripComboBox1.Text = path
            Assert.Empty(Answer(Sub() g.OpenToolStripMenuItem.PerformClick()))
            Assert.Equal("round trip", g.RichTextBox1.Text.TrimEnd())
            Assert.True(g.RichTextBox1.SelectionFont.Bold)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("/no/such/folder/file.rtf")>
    Public Sub EmptyOrMissingPathIsReported(ByVal path As String)
        Dim f As New Form1
        f.ToolStripComboBox1.Text = path
        Assert.Equal({"Error"}, Answer(Sub() f.OpenToolStripMenuItem.PerformClick()))
        Assert.Equal({"Error"}, Answer(Sub() f.SaveToolStripMenuItem.PerformClick()))
    End Sub

End Class
