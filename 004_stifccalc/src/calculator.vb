Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>
''' The calculator's main window. = evaluates the expression with Number's own operations; the
''' memory window beside it keeps results under nine letters.
''' </summary>
Public Class calculator

    ''' <summary>The last result; memory stores, adds or subtracts it.</summary>
    Public prvAns As New Number(0)
    ''' <summary>0 after a good evaluation, 1 when it failed.</summary>
    Public inv As Integer
    ''' <summary>Nonzero while expression shows a result.</summary>
    Public s As Integer

    ' The text being evaluated and the position reached in it.
    Private src As String
    Private pos As Integer

    Private Sub calculator_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Angle.SelectedIndex = 0
        memory.Show()
    End Sub

    Private Sub expression_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles expression.TextChanged
        s = 0
    End Sub

    Private Sub L_Click(ByVal sender As Object, ByVal e As EventArgs) Handles L.Click
        expression.Paste(L.Text)
        expression.Select()
    End Sub

    ''' <summary>
    ''' On success the result replaces the expression and goes to prvAns; a malformed expression
    ''' sets inv and says what is wrong in comment.
    ''' </summary>
    Private Sub eqls_Click(ByVal sender As Object, ByVal e As EventArgs) Handles eqls.Click
        Dim r As Number
        comment.Text = ""
        src = expression.Text
        pos = 0
        Try
            r = sum()
            If more() Then Throw New FormatException("""" & src(pos) & """ at position " & (pos + 1) & " is not understood.")
        Catch ex As FormatException
            inv = 1
            comment.Text = ex.Message
            Return
        End Try
        prvAns = r
        expression.Text = r.ToString()
        s = 1
        inv = 0
    End Sub

#Region "evaluation"

    ' Lowest precedence first: + and -, then * / Mod, then the polar sign, then unary minus,
    ' then ^, then numbers, i, memory letters and parentheses.
    Private Function sum() As Number
        Dim a As Number = product()
        Do
            If take("+") Then
                a = a + product()
            ElseIf take("-") Then
                a = a - product()
            Else
                Return a
            End If
        Loop
    End Function

    Private Function product() As Number
        Dim a As Number = polar()
        Do
            If take("*") Then
                a = a * polar()
            ElseIf take("/") Then
                a = a / polar()
            ElseIf take("Mod") Then
                a = a Mod polar()
            Else
                Return a
            End If
        Loop
    End Function

    Private Function polar() As Number
        Dim a As Number = signed()
        If take(L.Text) Then
            a = a.polarise(signed())
        End If
        Return a
    End Function

    Private Function signed() As Number
        If take("-") Then
            Return -signed()
        End If
        Dim a As Number = primary()
        If take("^") Then
            a = a ^ signed()
        End If
        Return a
    End Function

    Private Function primary() As Number
        If Not more() Then
            Throw New FormatException("The expression ends where a number is expected.")
        End If
        If take("(") Then
            Dim a As Number = sum()
            If Not take(")") Then
                Throw New FormatException("A closing parenthesis is missing.")
            End If
            Return a
        End If
        If take("i") Then
            Return Number.i
        End If
        Dim letters() As Button = {memory.A, memory.B, memory.C, memory.D, memory.E, memory.F, memory.M, memory.X, memory.Y}
        Dim slots() As Number = {memory.vala, memory.valb, memory.valc, memory.vald, memory.vale, memory.valf, memory.valm, memory.valx, memory.valy}
        For k As Integer = 0 To letters.Length - 1
            If take(letters(k).Text) Then
                Return slots(k)
            End If
        Next
        Dim m As Match = Regex.Match(src.Substring(pos), "^(\d+\.?\d*|\.\d+)(E[+-]?\d+)?", RegexOptions.IgnoreCase)
        If Not m.Success Then
            Throw New FormatException("""" & src(pos) & """ at position " & (pos + 1) & " is not a number.")
        End If
        pos += m.Length
        Dim n As New Number(Double.Parse(m.Value, CultureInfo.InvariantCulture))
        ' A number written just before i multiplies it, as in 2i.
        If take("i") Then
            Return n * Number.i
        End If
        Return n
    End Function

    ''' <summary>Skips blanks; True when text is left.</summary>
    Private Function more() As Boolean
        While pos < src.Length AndAlso Char.IsWhiteSpace(src(pos))
            pos += 1
        End While
        Return pos < src.Length
    End Function

    ''' <summary>Moves past token when it comes next.</summary>
    Private Function take(ByVal token As String) As Boolean
        If more() AndAlso String.Compare(src, pos, token, 0, token.Length, StringComparison.OrdinalIgnoreCase) = 0 Then
            pos += token.Length
            Return True
        End If
        Return False
    End Function

#End Region

End Class
