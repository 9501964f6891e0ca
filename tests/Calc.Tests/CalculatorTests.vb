Imports stifc_calc

''' <summary>
''' Through the calculator and memory windows as the program shows them: Number and memory use
''' their default instances.
''' </summary>
Public Class CalculatorTests

    Private ReadOnly calc As calculator = stifc_calc.My.MyProject.Forms.calculator
    Private ReadOnly mem As memory = stifc_calc.My.MyProject.Forms.memory

    Public Sub New()
        calc.Show()
        calc.PolarToolStripMenuItem.Checked = False
        calc.Angle.SelectedItem = "radian"
        mem.Clear.PerformClick()
        mem.memsto.Checked = False
        mem.memadd.Checked = False
        mem.memsub.Checked = False
    End Sub

    Private Function Evaluate(ByVal text As String) As String
        calc.expression.Text = text
        calc.eqls.PerformClick()
        Return calc.expression.Text
    End Function

    Private Shared Function Parts(ByVal n As Number) As Double()
        Return {Math.Round(CDbl(n.rval), 12), Math.Round(CDbl(n.ival), 12), Math.Round(CDbl(n.modulus), 12), Math.Round(CDbl(n.amplitude), 12)}
    End Function

    <Fact>
    Public Sub EqualsEvaluatesAComplexExpression()
        Assert.Equal("5+5i", Evaluate("(1+2i)*(3-i)"))
        Assert.Equal(0, calc.inv)
        Assert.Equal(1, calc.s)
        Assert.Equal("5+5i", calc.prvAns.ToString())
    End Sub

    <Fact>
    Public Sub PrecedenceUnaryMinusAndModFollowTheUsualRules()
        Assert.Equal("7", Evaluate("1+2*3"))
        Assert.Equal("-4", Evaluate("-2^2"))
        Assert.Equal("0.5", Evaluate("2^-1"))
        Assert.Equal("1", Evaluate("7 Mod 3"))
        Assert.Equal("-1", Evaluate("i^2"))
        Assert.Equal("1E-05", Evaluate("1E-05"))
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("2+")>
    <InlineData("(1+2")>
    <InlineData("2 3")>
    <InlineData("2$")>
    Public Sub MalformedExpressionSetsInvAndSaysWhy(ByVal text As String)
        Evaluate("1")
        Assert.Equal(text, Evaluate(text))
        Assert.Equal(1, calc.inv)
        Assert.NotEqual("", calc.comment.Text)
        Assert.Equal("1", calc.prvAns.ToString())
    End Sub

    <Fact>
    Public Sub StoreThenReadASlotByItsLetter()
        Evaluate("(1+2i)*(3-i)")
        mem.memsto.Checked = True
        mem.A.PerformClick()
        Assert.Equal("5+5i", mem.vala.ToString())
        mem.memsto.Checked = False
        mem.A.PerformClick()
        Assert.Equal(mem.A.Text, calc.expression.Text)
        calc.expression.AppendText("/5")
        calc.eqls.PerformClick()
        Assert.Equal("1+1i", calc.expression.Text)
    End Sub

    <Fact>
    Public Sub AddAndSubChangeTheSlotAndClearEmptiesIt()
        calc.expression.Text = "2"
        mem.memadd.Checked = True
        mem.B.PerformClick()
        mem.B.PerformClick()
        Assert.Equal("4", mem.valb.ToString())
        mem.memadd.Checked = False
        calc.expression.Text = "1+i"
        mem.memsub.Checked = True
        mem.B.PerformClick()
        Assert.Equal("3-1i", mem.valb.ToString())
        mem.Clear.PerformClick()
        Assert.Equal("0", mem.valb.ToString())
    End Sub

    <Fact>
    Public Sub FailedEvaluationLeavesTheSlots()
        calc.expression.Text = "2+"
        mem.memsto.Checked = True
        mem.C.PerformClick()
        Assert.Equal("0", mem.valc.ToString())
        Assert.NotEqual("", calc.comment.Text)
    End Sub

    <Fact>
    Public Sub LetterReplacesAShownResultButJoinsTypedText()
        Evaluate("2")
        mem.D.PerformClick()
        Assert.Equal(mem.D.Text, calc.expression.Text)
        calc.expression.Text = "3*"
        calc.expression.SelectionStart = 2
        mem.D.PerformClick()
        Assert.Equal("3*" & mem.D.Text, calc.expression.Text)
    End Sub

    <Fact>
    Public Sub PolarDisplayReadsBackInDegreeAndGrade()
        calc.PolarToolStripMenuItem.Checked = True
        calc.Angle.SelectedItem = "degree"
        Dim shown = Evaluate("1+1i")
        Assert.Equal("1.4142135623731" & calc.L.Text & "45", shown)
        calc.Angle.SelectedItem = "grade"
        Assert.Equal("2" & calc.L.Text & "100", Evaluate("2i"))
        calc.PolarToolStripMenuItem.Checked = False
        calc.Angle.SelectedItem = "degree"
        Assert.Equal("1+1i", Evaluate(shown))
    End Sub

    <Fact>
    Public Sub PolarEntryTakesTheChosenUnit()
        calc.Angle.SelectedItem = "degree"
        Assert.Equal("0+2i", Evaluate("2" & calc.L.Text & "90"))
        calc.Angle.SelectedItem = "grade"
        Assert.Equal("0-2i", Evaluate("2" & calc.L.Text & "-100"))
        ' A negative modulus flips the angle.
        Assert.Equal("0+2i", Evaluate("-2" & calc.L.Text & "-100"))
        calc.Angle.SelectedItem = "radian"
        Assert.Equal("-1", Evaluate("1" & calc.L.Text & Math.PI.ToString("R")))
    End Sub

    <Fact>
    Public Sub AmplitudeFollowsTheQuadrant()
        Dim one As New Number(1)
        Assert.Equal(Math.Round(3 * Math.PI / 4, 12), Parts(-one + Number.i)(3))
        Assert.Equal(Math.Round(-3 * Math.PI / 4, 12), Parts(-one - Number.i)(3))
        Assert.Equal(Math.Round(-Math.PI / 4, 12), Parts(one - Number.i)(3))
        Assert.Equal(Math.Round(Math.PI / 4, 12), Parts(one + Number.i)(3))
    End Sub

    <Fact>
    Public Sub OnAnAxisTheModulusIsTheExactSize()
        Dim zero As New Number(0)
        Assert.Equal({-5.0, 0, 5, Math.Round(Math.PI, 12)}, Parts(zero - New Number(5)))
        Assert.Equal({0.0, -3, 3, Math.Round(-Math.PI / 2, 12)}, Parts(zero - New Number(3) * Number.i))
    End Sub

    <Fact>
    Public Sub DivisionAndPower()
        Dim a As Number = New Number(1) + New Number(2) * Number.i
        Dim b As Number = New Number(1) + Number.i
        Dim q = Parts(a / b)
        Assert.Equal({1.5, 0.5}, {q(0), q(1)})
        Assert.Equal({-1.0, 0}, Parts(Number.i ^ New Number(2)).Take(2).ToArray())
        Dim root As Double = Math.Round(Math.Sqrt(0.5), 12)
        Assert.Equal({root, root}, Parts(Number.i ^ New Number(0.5)).Take(2).ToArray())
        Assert.Equal({2.0, 0}, Parts((-New Number(2) * -New Number(2)) ^ New Number(0.5)).Take(2).ToArray())
        Assert.Equal({0.0, 0}, Parts(New Number(0) ^ New Number(2)).Take(2).ToArray())
    End Sub

    <Fact>
    Public Sub ModOfComplexOperandsIsNaN()
        Dim c As Number = (New Number(1) + Number.i) Mod New Number(2)
        Assert.True(Double.IsNaN(c.rval))
        Assert.Equal("1", (New Number(7) Mod New Number(3)).ToString())
    End Sub

    <Fact>
    Public Sub WrittenPartsReadBackToTheSameValue()
        Dim n As Number = (New Number(1) + New Number(2) * Number.i) / New Number(3)
        Dim m As New Number
        m.fr(n.fw())
        Assert.Equal(Of Double)({n.rval, n.ival, n.modulus, n.amplitude}, {m.rval, m.ival, m.modulus, m.amplitude})
        Assert.DoesNotContain("*", n.rval.fw())
    End Sub

End Class
