' Runs the calculator's memory panel, which holds nine Number registers, one per lettered button.
' Clicking a register button normally pastes its letter into the calculator's expression. When the
' store, add or subtract toggle is checked, the click instead evaluates the expression through the
' calculator's equals button and applies the result to that register via performop. Clicking any
' one toggle unchecks the other two. The panel docks beside the calculator and hands focus back to
' it after most clicks.
Imports System
Imports System.Resources
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Public Class memory
    Public vala As New Number(0), valb As New Number(0), valc As New Number(0), vald As New Number(0)
    Public vale As New Number(0), valf As New Number(0), valm As New Number(0), valx As New Number(0)
    Public valy As New Number(0)
    Public Enum operation
        opstore
        opadd
        opsub
    End Enum

    ''' <summary>
    ''' Because a is ByRef, the assignment writes straight into the caller's register field. The
    ''' operand is always calculator.prvAns, and c is only used in the status message. For example,
    ''' with C holding 5, prvAns 2 and opsub, C becomes 3 and the comment ends "Now,C=3.".
    ''' </summary>
    Public Sub performop(ByRef a As Number, ByVal op As memory.operation, ByVal c As Char)
        Select Case op
            Case operation.opstore
                a = calculator.prvAns
                calculator.comment.Text = "Value stored in " & c & "."
            Case operation.opadd
                a = a + calculator.prvAns
                calculator.comment.Text = "Value added to " & c & "." & Environment.NewLine & "Now," & c & "=" & Convert.ToString(a) & "."
            Case operation.opsub
                a = a - calculator.prvAns
                calculator.comment.Text = "Value subtracted from " & c & "." & Environment.NewLine & "Now," & c & "=" & Convert.ToString(a) & "."
        End Select
    End Sub
    Private Sub memory_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles MyBase.Click
        calculator.trigfn.inv.Checked = False
        calculator.Select()
    End Sub

    Public Sub memory_Load(ByVal sender As Object, ByVal args As EventArgs) Handles MyBase.Load
        ' Puts the panel's left edge at the calculator's right edge and lines up the two bottom
        ' edges.
        Location = New Point(calculator.Right, calculator.Bottom - Me.Height)
        Owner = calculator
        BackColor = calculator.BackColor
    End Sub

    Private Sub memory_Paint(ByVal sender As Object, ByVal args As PaintEventArgs) Handles MyBase.Paint
        ' Repeating the placement on every paint keeps the panel next to the calculator after it
        ' moves or resizes.
        Location = New Point(calculator.Right, calculator.Bottom - Me.Height)
    End Sub

    Private Sub memory_MouseDown(ByVal sender As Object, ByVal args As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        calculator.Select()
    End Sub

    Private Sub sel(ByVal sender As Object, ByVal args As EventArgs) Handles MyBase.Click, A.Click, B.Click, C.Click, D.Click, E.Click, F.Click, M.Click, X.Click, Y.Click, Clear.Click, viewall.Click
        ' The expression box gets focus only while calculator.s is 0.
        If (calculator.s = 0) Then
            calculator.expression.Select()
        End If
    End Sub
    Private Sub memorybut_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles A.Click, B.Click, C.Click, D.Click, E.Click, F.Click, M.Click, X.Click, Y.Click
        calculator.Select()
        calculator.comment.Text = ""
        If (memsto.Checked Or memsub.Checked Or memadd.Checked) Then
            ' With an empty expression there is nothing to evaluate, so the register is left as it
            ' was.
            If calculator.expression.TextLength = 0 Then
                Exit Sub
            End If
            ' Evaluating first makes calculator.prvAns hold the current expression's result before
            ' performop reads it.
            calculator.eqls.PerformClick()
            ' Registers change only when calculator.inv is 0; any other value skips the update.
            If calculator.inv = 0 Then
                Dim op As memory.operation

                If memsto.Checked Then
                    op = operation.opstore
                ElseIf memadd.Checked Then
                    op = operation.opadd
                Else
                    op = operation.opsub
                End If
                ' The button's text converts to the Char parameter by its first character, so
                ' button A yields 'A' for the message.
                If sender Is A Then
                    Call performop(vala, op, sender.text)
                ElseIf sender Is B Then
                    Call performop(valb, op, sender.text)
                ElseIf sender Is C Then
                    Call performop(valc, op, sender.text)
                ElseIf sender Is D Then
                    Call performop(vald, op, sender.text)
                ElseIf sender Is E Then
                    Call performop(vale, op, sender.text)
                ElseIf sender Is F Then
                    Call performop(valf, op, sender.text)
                ElseIf sender Is M Then
                    Call performop(valm, op, sender.text)
                ElseIf sender Is X Then
                    Call performop(valx, op, sender.text)
                ElseIf sender Is Y Then
                    Call performop(valy, op, sender.text)
                End If
            End If
        Else
            ' When calculator.s is set, the expression is cleared and s is reset before the letter
            ' is inserted.
            If calculator.s Then
                calculator.s = 0
                calculator.expression.Clear()
                calculator.expression.Select()
            End If
            ' Inserts the button's letter at the caret, so the register can be referred to by name
            ' in the expression.
            calculator.expression.Paste(sender.text)
            If calculator.trigfn.inv.Checked Then
                calculator.trigfn.inv.Checked = False
            End If
        End If
    End Sub

    Private Sub memsub_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles memsub.Click
        calculator.comment.Text = ""
        ' Unchecking the other two modes means the next register click applies subtraction.
        memadd.Checked = False
        memsto.Checked = False
        calculator.Select()
    End Sub
    Private Sub memadd_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles memadd.Click
        calculator.comment.Text = ""
        memsub.Checked = False
        memsto.Checked = False
        calculator.Select()
    End Sub

    Private Sub memsto_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles memsto.Click
        calculator.comment.Text = ""
        memadd.Checked = False
        memsub.Checked = False
        calculator.Select()
    End Sub

    Private Sub viewall_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles viewall.Click
        calculator.comment.Text = ""
        ' Shows each of the nine registers on its own line, labelled with its button's text.
        MsgBox(A.Text & "=" & Convert.ToString(vala) & Environment.NewLine & B.Text & "=" & Convert.ToString(valb) & Environment.NewLine & C.Text & "=" & Convert.ToString(valc) & Environment.NewLine & D.Text & "=" & Convert.ToString(vald) & Environment.NewLine & E.Text & "=" & Convert.ToString(vale) & Environment.NewLine & F.Text & "=" & Convert.ToString(valf) & Environment.NewLine & M.Text & "=" & Convert.ToString(valm) & Environment.NewLine & X.Text & "=" & Convert.ToString(valx) & Environment.NewLine & Y.Text & "=" & Convert.ToString(valy) & Environment.NewLine)
    End Sub

    Private Sub Clear_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles Clear.Click
        calculator.comment.Text = ""
        ' Every register is reset to zero.
        vala = 0 : valb = 0 : valc = 0 : vald = 0 : vale = 0 : valf = 0 : valm = 0 : valx = 0 : valy = 0
    End Sub
End Class
