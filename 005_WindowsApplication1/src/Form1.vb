' Implements the main window of a rich-text editor: menu handlers open, save, edit and colour the
' text in RichTextBox1, and open other forms or programs kept in the startup folder. The shared
' state is a recovery file, atrec.rfd in the startup folder. Timer3 autosaves the editor into it,
' closing the form either fills it or empties it, and Load shows Panel1 with its details whenever
' it is not empty. Button1 restores it by starting Timer1 for the progress bar and Timer2 for a
' one-time reload, while Button2 declines it. After a Save, Timer4 keeps rewriting the chosen file
' from the editor until Open stops it.
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Holds the path of the last file saved through the dialog, for Timer4 to write to; it is
    ''' never placed on the form and stays empty until the first successful Save.
    ''' </summary>
    Dim txt As New TextBox
    'Opens a file from the users computer.
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        'Allows user to Open a new file
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            'Loading selected file to pad; a file that is not RTF, such as a text file, loads as plain text
            Try
                ' LoadFile with RichText throws ArgumentException when the file is not valid RTF,
                ' and the catch then reads the same file again as plain text.
                RichTextBox1.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.RichText)
            Catch ex As ArgumentException
                RichTextBox1.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            End Try
            ' Timer4 would otherwise write this document over the file saved before.
            Timer4.Enabled = False

            'Setting title to selected file name
            Me.Text = OpenFileDialog1.FileName + "- Minx Pad [Beta 1]"

        End If

    End Sub
    'Saves current file using a specified name
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        'Saving current file to the users PC or Network.
        Dim result As Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog()
        ' Either OK or Yes from the dialog counts as confirmation.
        If result = Windows.Forms.DialogResult.OK Or result = Windows.Forms.DialogResult.Yes Then

            ' The editor is always written as RTF, even when the chosen name ends in .txt.
            RichTextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
            ' Autosave stops before the recovery file is emptied, so that a Timer3 tick cannot
            ' refill it afterwards.
            Timer3.Enabled = False
            ' A zero-length recovery file makes the next Load see empty text and skip the recovery
            ' panel.
            My.Computer.FileSystem.WriteAllText(Application.StartupPath & "/atrec.rfd", "", False)

            txt.Text = SaveFileDialog1.FileName

            ' From now on Timer4 rewrites the saved file from the editor on every tick.
            Timer4.Enabled = True
            Timer3.Enabled = False

            ' From here to the end of the sub, any error is skipped silently and the next line
            ' runs.
            On Error Resume Next
            Unlock(Application.StartupPath & "/atrec.rfd")
            ' Deleting and then creating the file leaves it at zero length; Create returns an open
            ' stream, and Close releases it so that later reads and autosaves can open the file.
            System.IO.File.Delete(Application.StartupPath & "/atrec.rfd")
            System.IO.File.Create(Application.StartupPath & "/atrec.rfd").Close()
        End If

    End Sub
    'Exits the application.
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        ' Application.Exit raises FormClosing with CloseReason.ApplicationExitCall, so the closing
        ' handler still decides what goes into the recovery file.
        Application.Exit()

    End Sub
    'Copy all selected text from text area
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click

        RichTextBox1.Copy()

    End Sub
    'Paste previous copies from text area
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click

        RichTextBox1.Paste()

    End Sub
    'Undo the last change in the text area
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click

        RichTextBox1.Undo()

    End Sub
    'Redo the last code your undid
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click

        RichTextBox1.Redo()

    End Sub
    '=Select all characters in text area=
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click

        RichTextBox1.SelectAll()

    End Sub
    'Clear all of the text area
    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click

        ' Clearing the text raises TextChanged, so the line and character counts drop to match.
        RichTextBox1.Clear()

    End Sub
    'Allows the user to change the color of their text they type
    Private Sub ColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorToolStripMenuItem.Click

        ' Cancel leaves the selection's colour as it is.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' With no selection, the colour applies to text typed next at the caret.
            RichTextBox1.SelectionColor = ColorDialog1.Color
        End If
        Exit Sub

    End Sub
    '=NO LONGER USED=

    'Allows the user to change the Font, Font Weight, Style and Size of the text they type.
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' This handler has no Handles clause, so no menu item reaches it; it sets the font of the
        ' selection, or of text typed next when nothing is selected.
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectionFont = FontDialog1.Font
        End If

    End Sub
    'Cut's all of the selected text from the User's text area
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click

        RichTextBox1.Cut()

    End Sub

    ''' <summary>
    ''' Declining recovery hides the panel and turns autosave back on, so the recovery file then
    ''' follows the editor.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel1.Hide()
        ' Filling the form undoes the Left and Top offsets that Load set while the panel was
        ' showing.
        RichTextBox1.Dock = DockStyle.Fill
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' Advances the progress bar once per tick while a restore is pending; Button1 starts this
    ''' timer and Timer2 stops it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Visible = True
        ProgressBar1.PerformStep()

    End Sub

    ''' <summary>
    ''' Restores the recovery file on Timer2's first tick and then disables Timer2, so the reload
    ''' happens once per Button1 click.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim t As New RichTextBox
        t.Text = ""
        Timer1.Enabled = False
        ' The load has to come before the overwrite on the next line, or the recovered text would
        ' be lost.
        RichTextBox1.LoadFile(Application.StartupPath & "/atrec.rfd", RichTextBoxStreamType.RichText)
        ' Saving the empty box t replaces the recovered content in atrec.rfd with an empty
        ' document.
        t.SaveFile(Application.StartupPath & "/atrec.rfd", RichTextBoxStreamType.RichText)
        Panel1.Hide()
        Panel1.Visible = False
        RichTextBox1.Dock = DockStyle.Fill
        ' Autosave resumes only after the restore, so from here on the recovery file follows the
        ' restored editor.
        Timer3.Enabled = True
        Timer2.Enabled = False
    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons so that neither restore nor decline can be clicked again
    ''' while Timer2 is pending.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel1.Enabled = False
        ProgressBar1.Visible = True
        Button1.Enabled = False
        Button2.Enabled = False
        Timer1.Enabled = True
        Timer2.Enabled = True
    End Sub

    'Closes the form using the [x] button using a save file process.
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'If the user hasnt shut down using the atuo recovery file a new one is created.
        If RichTextBox1.Text = "" And Timer3.Enabled = False Then
            ' This branch also runs while the recovery panel is still pending and the editor is
            ' empty, because Timer3 is off in that state, so the waiting recovery file is emptied
            ' too.
            On Error Resume Next
            Unlock(Application.StartupPath & "/atrec.rfd")
            System.IO.File.Delete(Application.StartupPath & "/atrec.rfd")
            System.IO.File.Create(Application.StartupPath & "/atrec.rfd").Close()
            ' Application.Exit closes this form again; that close must not call it once more.
            If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
        Else
            ' Any text in the editor, or autosave still running, writes the editor to the recovery
            ' file, so the next start offers it for recovery.
            On Error Resume Next
            Unlock(Application.StartupPath & "/atrec.rfd")
            RichTextBox1.SaveFile(Application.StartupPath & "/atrec.rfd", RichTextBoxStreamType.RichText)
            If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' Runs before the form is first shown and chooses between the normal layout and the recovery
    ''' layout, based on what atrec.rfd holds.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Reading the temp file - So we can see if we have previously closed.
        Dim dte As Date = DateTime.Now
        ' Month is compared with the string "5", which Visual Basic converts to a number, so this
        ' branch runs in any May of any year; it shows a message, opens a web page and asks the
        ' application to exit, while the rest of Load still runs.
        If dte.Month = "5" Then
            Me.Hide()
            MsgBox("This version of TextFlow has expired.", MsgBoxStyle.Information, "Product Expired")
            Process.Start("http://www.vendor.example")
            Application.Exit()
        End If

        Dim atrec As New RichTextBox
        ' ReadAllText returns the raw file contents, so for a file saved as RTF this holds the RTF
        ' markup rather than the visible text; the Hash and Length lines below describe that
        ' markup.
        atrec.Text = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/atrec.rfd")

        'If We havent closed properly it will show it.
        If atrec.Text = "" Then
            Panel1.Visible = False
            Panel1.Hide()
            RichTextBox1.Dock = DockStyle.Fill
        Else
            ' Autosave is held off while recovery is pending, so the editor cannot overwrite the
            ' recovery file before the user chooses Button1 or Button2.
            Timer3.Enabled = False
            ' 182 places the editor just right of the recovery panel, which is 176 wide.
            Me.RichTextBox1.Left = 182
            Me.RichTextBox1.Top = 27
            Panel1.Show()

            ListBox1.Items.Add("Name : atrec.rfd")
            ' Date keeps only the day part of the last write time, with the time set to midnight.
            ListBox1.Items.Add("Date : " & File.GetLastWriteTime(Application.StartupPath & "/atrec.rfd").Date)
            ' Hour and Minute are joined without padding, so a file written at 09:05 shows "Time :
            ' 9:5".
            ListBox1.Items.Add("Time : " & File.GetLastWriteTime(Application.StartupPath & "/atrec.rfd").Hour & ":" & File.GetLastWriteTime(Application.StartupPath & "/atrec.rfd").Minute)
            ListBox1.Items.Add("Hash : " & atrec.Text.GetHashCode)
            ListBox1.Items.Add("Length : " & atrec.TextLength & " Chars")

        End If

        ' fsrun.dim marks the first start; the notice deletes it and restarts the program.
        If File.Exists(Application.StartupPath & "/fsrun.dim") Then
            Form8.Show()
        End If

    End Sub

    'Saves the file so the program will restore it.
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        'Saving the file.
        RichTextBox1.SaveFile(Application.StartupPath & "/atrec.rfd", RichTextBoxStreamType.RichText)
    End Sub
    'Shows the lines chars ... etc.
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

        ' Refreshes the status labels on every edit; the leading spaces in the strings set the
        ' labels' spacing.
        lines.Text = "Lines : " & RichTextBox1.Lines.Count
        chars.Text = "                  Characters : " & RichTextBox1.TextLength
        ' Caps Lock is read only when the text changes, so the label keeps its old state until the
        ' next edit.
        If My.Computer.Keyboard.CapsLock = True Then
            caps.Text = "                           CAPS LOCK ON"
        Else
            caps.Text = "                           CAPS LOCK OFF"
        End If
        ' The whole editor text must equal the command exactly; Exit Sub skips the checks that
        ' follow.
        If RichTextBox1.Text = "#env /s" Then
            Panel4.Show()
            Exit Sub
        End If
        If RichTextBox1.Text = "#env /h" Then
            Panel4.Hide()
            Exit Sub
        End If

        If RichTextBox1.Text = "#hlp /s" Then
            Panel3.Show()
            Exit Sub
        End If

        If RichTextBox1.Text = "#hlp /h" Then
            Panel3.Hide()
            Exit Sub
        End If

    End Sub


    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' Overwrites the saved file once a second until another file is opened; txt.Text is only
        ' set by a successful Save dialog.
        RichTextBox1.SaveFile(txt.Text, RichTextBoxStreamType.RichText)

    End Sub

    Private Sub RestartApplicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartApplicationToolStripMenuItem.Click
        ' Restart exits first, so FormClosing runs and updates the recovery file before the new
        ' instance reads it in Load.
        Application.Restart()
    End Sub
    'Shows the Activate and lisence info form
    Private Sub ActivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Not wired to any event; ActivateToolStripMenuItem_Click_1 below is the handler the menu
        ' item raises.
        Form2.Show()

    End Sub
    'Shows teh about info
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        Form3.Show()

    End Sub

    Private Sub ActivateToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateToolStripMenuItem.Click
        Form2.Show()

    End Sub
    'Quickly shows you the color change dialog
    Private Sub QuickFindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickFindToolStripMenuItem.Click
        ' Does the same as the Color menu item: Cancel leaves the selection's colour unchanged.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectionColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        ' Shows the find panel; typing into TextBox1 runs the search.
        Panel2.Show()
        Panel2.Visible = True
    End Sub
    'Finds Words while the user types
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Find searches the whole text from the start for a whole-word match and returns its
        ' index, or -1 when there is none; for "cat" found at index 10, characters 10 to 12 are
        ' selected.
        Dim found As Integer = RichTextBox1.Find(TextBox1.Text, RichTextBoxFinds.WholeWord)
        If found >= 0 Then RichTextBox1.Select(found, TextBox1.TextLength)
        Label7.Text = TextBox1.Text

        'Hiding the find panel
        If TextBox1.Text.Contains("#Hid") = True Or TextBox1.Text.Contains("#hid") = True Then
            Label9.Show()
            Label7.Text = "#Hide"
            Label9.Text = "To Hide Find"
        Else
            Label7.Text = TextBox1.Text
            Label9.Text = "Unknown"
        End If

        'Hiding text
        If TextBox1.Text = "#Hide" Or TextBox1.Text = "#hide" Then
            Panel2.Hide()
            Panel2.Visible = False
            RichTextBox1.Dock = DockStyle.Fill
        End If
    End Sub
    'Hides the find program if you decide not to find
    Private Sub HideFindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideFindToolStripMenuItem.Click

        ' Hides only the find panel; the editor's Dock setting is left unchanged.
        Panel2.Hide()

    End Sub

    Private Sub ShowHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHelpToolStripMenuItem.Click
        Panel3.Show()
    End Sub

    Private Sub HideHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideHelpToolStripMenuItem.Click
        Panel3.Hide()
    End Sub

    Private Sub ShowPropsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowPropsToolStripMenuItem.Click
        Panel4.Show()
    End Sub

    Private Sub HidePropsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HidePropsToolStripMenuItem.Click
        Panel4.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' Refreshes the environment panel's fields on every tick.
        TextBox5.Text = "OS : " & Environment.OSVersion.ToString
        ' TimeOfDay is a Date that is converted implicitly to text in the current culture's time
        ' format.
        TextBox3.Text = TimeOfDay
        ' DateTime.Now always has Kind Local, so this line shows "Local".
        TextBox4.Text = "Date & Time Format : " & DateTime.Now.Kind.ToString
        TextBox6.Text = "User Name : " & System.Environment.UserName

    End Sub

    ''' <summary>
    ''' Shows the find, help and environment panels together; HideAll below hides the same three.
    ''' </summary>
    Private Sub ShowAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllToolStripMenuItem.Click

        Panel2.Show()
        Panel3.Show()
        Panel4.Show()

    End Sub

    Private Sub HideAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideAllToolStripMenuItem.Click

        Panel2.Hide()
        Panel3.Hide()
        Panel4.Hide()

    End Sub

    Private Sub Label10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label10.MouseClick

        Panel3.Hide()

    End Sub

    Private Sub Label10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        ' The colour change on hover marks the label as clickable; clicking it hides the help
        ' panel.
        Label10.ForeColor = Color.Orange
    End Sub

    Private Sub Label10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label10.ForeColor = Color.Black
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Panel4.Hide()
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        ' Same hover effect as Label10, but clicking this label hides the environment panel.
        Label11.ForeColor = Color.Orange
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.ForeColor = Color.Black
    End Sub

    'PDF Form Shower
    Private Sub PDFViewerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDFViewerToolStripMenuItem.Click
        Form16.Show()
    End Sub

    Private Sub BinaryTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BinaryTextToolStripMenuItem.Click
        Form5.Show()
    End Sub

    'Shown Randomizer
    Private Sub RandomizerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomizerToolStripMenuItem.Click
        Form7.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Form6.Show()
    End Sub

    Private Sub ExpressionEvaluatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpressionEvaluatorToolStripMenuItem.Click
        Form.Show()
    End Sub

    Private Sub VideoPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoPlayerToolStripMenuItem.Click

        Try
            ' Shell starts a program from the startup folder and raises an exception when the file
            ' is missing, which the catch turns into a message box.
            Shell(Application.StartupPath & "/vbplyr.exe", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            MsgBox("Sorry but an internal error occured. Here is the discription of the error [" & ex.Message & "].", MsgBoxStyle.Exclamation, "Error")
        End Try

    End Sub

    Private Sub ChatServiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatServiceToolStripMenuItem.Click

        Try
            ' The path is relative to the startup folder, in its Chat subfolder; the window starts
            ' minimized.
            Shell(Application.StartupPath & "/Chat/chat.exe", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            MsgBox("Sorry but an error occured while opening [Video Player]. Here is the discription of the error [" & ex.Message & "]", MsgBoxStyle.Exclamation, "Shell Error")
        End Try

    End Sub

    Private Sub FileDownloaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileDownloaderToolStripMenuItem.Click

        Try
            ' Starts exfdown.exe from the Downloader subfolder the same way, and shows any launch
            ' error in a message box.
            Shell(Application.StartupPath & "/Downloader/exfdown.exe", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            MsgBox("Sorry but an error occured while opening [Downloader]. Here is the discription of the error [" & ex.Message & "]", MsgBoxStyle.Exclamation, "Shell Error")
        End Try

    End Sub

    Private Sub ScientificCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScientificCalculatorToolStripMenuItem.Click
        ' Unlike the launchers above, this call has no Try block, so an error from Shell goes to
        ' the caller.
        Shell(Application.StartupPath & "/calc.exe", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub ScreenShotViewerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScreenShotViewerToolStripMenuItem.Click
        'Show the form 9 screenshot viewer
        Form9.Show()
    End Sub

    Private Sub ColorCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorCodeToolStripMenuItem.Click
        Try
            ' Works on a separate control; assigning Text drops all existing formatting, so the
            ' result is plain text plus blue keywords, copied back to the editor in one Rtf
            ' assignment.
            Dim FormatThing As New SelectingRichTextBox
            FormatThing.Text = RichTextBox1.Text

            ' Each Find selects only the first case-sensitive match, searching from the start;
            ' without WholeWord, "as" and "int" also match inside words such as "class" or
            ' "print".
            FormatThing.Find("Debug", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Meta", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Shift", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Break", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Into", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("System", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("int", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Uses", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("as", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Catch", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Free", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Look", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("End", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("IO", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Bound", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            FormatThing.Find("Fault", RichTextBoxFinds.MatchCase)
            FormatThing.SelectionColor = Color.Blue
            ' Replacing Rtf replaces the editor's whole content and formatting with the recoloured
            ' copy.
            RichTextBox1.Rtf = FormatThing.Rtf
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, ex.Source)
        End Try
    End Sub

    Private Sub SafeModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SafeModeToolStripMenuItem.Click

        MsgBox("TextFlow will now exit and start Safe Mode.", MsgBoxStyle.Information, "Entering Safe Mode")
        ' Shell passes "-start" to sfmode.exe as a command-line argument; the editor then exits
        ' and goes through its normal closing steps.
        Shell(Application.StartupPath & "/sfmode.exe -start", AppWinStyle.NormalFocus)
        Application.Exit()


    End Sub

    Private Sub WebBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowserToolStripMenuItem.Click
        MsgBox("Web Browser is disabled in this unfinished version of TextFlow", MsgBoxStyle.Information, "Web Browser Disabled")
    End Sub

    Private Sub TurboHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurboHelpToolStripMenuItem.Click
        Form15.Show()
    End Sub
End Class
