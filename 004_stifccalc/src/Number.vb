' Represents a complex number that keeps its rectangular parts (rval, ival) and its polar parts
' (modulus, amplitude in radians) side by side, so operations must leave the four fields
' consistent. Constructors and the Long and Double casts build real values. The binary operators
' work in whichever form is easiest, and each ends with adjust, which clears tiny imaginary noise
' and rebuilds the other form. Formatting and polarise read the calculator's polar menu and angle
' unit, so their results depend on that setting. fw and fr write and read the four fields as a
' '*'-separated string in a fixed order.
Imports System.Math

Public Class Number

    Public rval As realnum
    Public ival As realnum
    Public modulus As realnum
    ''' <summary>
    ''' Angle in radians; findamp keeps it above -pi and up to pi, but * and / add or subtract
    ''' angles without wrapping them.
    ''' </summary>
    Public amplitude As realnum

    ''constructor and copy constructor
    Public Sub New()
        rval = New realnum
        ival = New realnum
        modulus = New realnum
        amplitude = New realnum
    End Sub

    Public Sub New(ByVal x As Number)
        rval = x.rval
        ival = x.ival
        modulus = x.modulus
        amplitude = x.amplitude
    End Sub

    ''' <summary>
    ''' A negative whole number gets a positive modulus and angle pi, e.g. -3 gives modulus 3,
    ''' amplitude pi, rval -3, ival 0.
    ''' </summary>
    Public Sub New(ByVal x As Integer)
        modulus = Math.Abs(x)
        If x < 0 Then
            amplitude = Math.PI
        Else
            amplitude = 0
        End If
        rval = x
        ival = 0
    End Sub

    Public Sub New(ByVal x As Double)
        rval = x
        modulus = Math.Abs(x)
        If x < 0 Then
            amplitude = Math.PI
        Else
            amplitude = 0
        End If
        ival = 0
    End Sub


    Public Function real() As Boolean
        ' Decides only on the imaginary part; adjust zeroes tiny ival after arithmetic, so results
        ' lying near the real axis still count as real.
        If ival = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    '' used to find numerator and denomenator
    ''of fractional part of a real number
    Public Shared Sub findfract(ByVal val As Double, ByRef f As Boolean, ByRef num As Long, ByRef den As Long)
        Dim i As Integer
        ' Tries denominators 1 to 999 in order, so the first hit is the smallest; rounding to 15
        ' places absorbs float noise. E.g. 0.75 fails for 1, 2 and 3, and at 4 gives 3, so num is
        ' 3 and den is 4.
        For i = 1 To 999
            Dim j As Double
            j = i * val
            j = Math.Round(j, 15)

            If j = Math.Truncate(j) Then
                f = True
                ''these values are valid
                num = Math.Round(j)
                den = i
                Return
            End If
        Next    ''find fraction completely

        ' Reached when no denominator up to 999 works; num and den are then left untouched.
        f = False
        ''all values of i have been 
        ''tested and fraction not found
    End Sub

    ''finds the amplitude of the complex number
    Public Sub findamp()
        ' The origin is handled first because its angle is undefined.
        If ival = 0 And rval = 0 Then
            amplitude = 0
            Return
        End If
        ' Atan of the ratio gives only the reference angle; its sign is dropped and the quadrant
        ' restored below. E.g. rval -1, ival 1 gives pi - pi/4 = 3pi/4; rval -1, ival -1 gives
        ' -3pi/4; rval 1, ival -1 gives -pi/4.
        amplitude = Math.Abs(Math.Atan(ival / rval))

        ''first quadrant
        If (ival = 0 Or ival > 0) And _
            (rval = 0 Or rval > 0) Then
            Return
        End If

        ''second quadrant
        If rval < 0 Then
            amplitude = Math.PI - amplitude
            If ival < 0 Then
                amplitude = -amplitude
                Return
            End If
        Else
            ''third and fourth quadrant
            amplitude = -amplitude
        End If
    End Sub
#Region "mathematical operations"


    '' following the code for mathematical operations
    Public Shared Operator +(ByVal a As Number, ByVal b As Number) As Number
        Dim c As New Number
        c.rval = a.rval + b.rval
        c.ival = a.ival + b.ival

        ' The sum is formed on the parts, and the polar form is then derived from them.
        c.modulus = Math.Sqrt((c.rval ^ 2) + _
                                (c.ival ^ 2))
        c.findamp()     ''find the new amplitude

        c.adjust()
        Return c
    End Operator

    Public Shared Operator -(ByVal a As Number, ByVal b As Number) As Number
        Dim c As New Number
        c.rval = a.rval - b.rval
        c.ival = a.ival - b.ival
        c.modulus = Math.Sqrt((c.rval ^ 2) + (c.ival ^ 2))
        c.findamp()
        c.adjust()

        Return c
    End Operator

    ''unary minus operator
    Public Shared Operator -(ByVal a As Number) As Number
        Dim b As New Number(a)

        b.rval = -a.rval
        b.ival = -a.ival
        b.modulus = a.modulus
        ' Negation is a half turn, so pi is subtracted and the angle wrapped back above -pi, e.g.
        ' -pi/2 becomes -3pi/2 and then pi/2. Unlike the binary operators, this does not call
        ' adjust.
        b.amplitude -= Math.PI

        If b.amplitude < -Math.PI Then
            b.amplitude += 2 * Math.PI
        End If
        Return b
    End Operator

    Public Shared Operator *(ByVal a As Number, _
            ByVal b As Number) As Number
        Dim c As New Number

        c.rval = (a.rval * b.rval) - _
                    (a.ival * b.ival)
        c.ival = (a.rval * b.ival) + _
                    (a.ival * b.rval)

        ' Moduli multiply and angles add, with no wrapping, so the sum can fall outside -pi to pi.
        c.modulus = a.modulus * b.modulus
        c.amplitude = a.amplitude + b.amplitude
        c.adjust()
        Return c
    End Operator

    Public Shared Operator /(ByVal a As Number, ByVal b As Number) As Number
        Dim x As realnum
        Dim c As New Number

        ' x is the squared modulus of b. Multiplying by b's conjugate and dividing by x gives the
        ' quotient's parts.
        x = (b.rval ^ 2) + (b.ival ^ 2)

        c.rval = ((a.rval * b.rval) + (a.ival * b.ival)) / x
        c.ival = ((a.ival * b.rval) - (a.rval * b.ival)) / x

        c.modulus = a.modulus / b.modulus
        c.amplitude = a.amplitude - b.amplitude

        c.adjust()
        Return c
    End Operator

    ''mod function is only for real values
    Public Shared Operator Mod(ByVal a As Number, ByVal b As Number) As Number
        Dim c As New Number
        If a.real And b.real Then
            c.rval = a.rval Mod b.rval
            c.modulus = Math.Abs(c.rval)
            If c.rval < 0 Then
                c.amplitude = Math.PI
            End If
        Else
            ' Non-real operands give NaN through the widening Double cast.
            c = Double.NaN
        End If
        c.adjust()
        Return c
    End Operator


    '' ^ is used for raising power
    Public Shared Operator ^(ByVal a As Number, ByVal b As Number) As Number
        Dim c As New Number
        Dim A1 As realnum
        ' The base's angle is taken again from its parts, above -pi and up to pi, so that the
        ' power is the principal one, e.g. (-1 * -1)^0.5 is 1 and not -1.
        a = New Number(a)
        a.findamp()

        ' With a = R at angle p and b = r at angle t, a^b = exp(b ln a). This gives modulus R^(r
        ' cos t) * e^(-p r sin t) and angle r sin t ln R + p r cos t. E.g. -1 ^ 0.5 has R 1, p pi,
        ' r 0.5, t 0, giving modulus 1 and angle pi/2, which is i.
        A1 = Math.Cos(b.amplitude)

        c.modulus = (a.modulus ^ (b.modulus * A1)) * _
        (Math.E ^ ((-a.amplitude) * _
        b.modulus * Math.Sin(b.amplitude)))
        c.amplitude = _
            (b.modulus * _
            Math.Sin(b.amplitude) * _
            Math.Log(a.modulus)) + _
            (a.amplitude * b.modulus * A1)
        If a.modulus = 0 Then
            ' Zero has no angle; Log(0) would make the amplitude NaN, e.g. for zero squared.
            c.amplitude = 0
        End If

        ' VB Mod keeps the dividend's sign, so the angle lands between -2pi and 2pi before the
        ' parts are rebuilt from it.
        c.amplitude = c.amplitude Mod (2 * Math.PI)
        c.rval = c.modulus * Math.Cos(c.amplitude)
        c.ival = c.modulus * Math.Sin(c.amplitude)
        c.adjust()
        Return c
    End Operator
#End Region

#Region "type casting"

    Public Shared Widening Operator CType(ByVal x As Long) As Number
        ''widening casts are handled automatically
        Dim c As New Number(CDbl(x))
        Return c
    End Operator

    Public Shared Widening Operator CType(ByVal x As Double) As Number
        ''widening casts are handled automatically
        Dim c As New Number(x)
        Return c
    End Operator

    ''casting from complex number to string
    Public Shared Narrowing Operator CType(ByVal x As Number) As String
        ' A real value prints its real part only; otherwise the polar menu chooses the format.
        If x.real Then
            Return x.rval
        End If
        Dim s As String

        ' Polar output is the modulus, then the text of calculator.L, then the angle in degrees or
        ' grads, or in radians for any other unit.
        If calculator.PolarToolStripMenuItem.Checked Then
            s = x.modulus
            s &= calculator.L.Text

            Dim a As realnum
            Select Case calculator.Angle.SelectedItem
                Case "degree"
                    a = x.amplitude * 180 / Math.PI
                    s &= a
                    Return s
                Case "grade"
                    a = x.amplitude * 200 / Math.PI
                    s &= a
                    Return s
            End Select
            s &= x.amplitude
            Return s
        End If

        s = x.rval
        ' ival is non-zero here, so "-" covers only negative parts, and the magnitude follows it,
        ' e.g. 3-4i.
        If x.ival > 0 Then
            s &= "+"
        Else
            s &= "-"
        End If
        Dim t As realnum
        t = x.ival
        If t < 0 Then
            t = t * (-1)
        End If
        s &= t & "i"
        Return s
    End Operator


    Public Overrides Function ToString() As String
        Return CType(Me, String)
    End Function

#End Region

    ''initialises imaginary number i
    Public Shared Function i() As Number
        Dim c As New Number
        c.amplitude = Math.PI / 2
        c.rval = 0
        c.ival = 1
        c.modulus = 1
        Return c
    End Function

    ''' <summary>
    ''' Treats Me as a length and x as an angle in the current unit; both must be real or the result
    ''' is NaN. A non-zero amplitude on Me (a negative length) flips the angle. E.g. 2 with 90 in
    ''' degree gives amplitude pi/2, rval 0, ival 2.
    ''' </summary>
    Public Function polarise(ByVal x As Number) As Number
        Dim c As New Number(x)

        If x.ival = 0 And ival = 0 Then
            c.modulus = modulus
            c.amplitude = x.rval

            ''change to radian 
            If calculator.Angle.SelectedItem = "degree" Then
                c.amplitude = c.amplitude * Math.PI / 180
            ElseIf calculator.Angle.SelectedItem = "grade" Then
                c.amplitude = c.amplitude * Math.PI / 200
            End If

            ''sign of the amplitude
            If Not amplitude = 0 Then
                c.amplitude *= -1
            End If


            '' converting amplitude and modulus
            '' to corresponding values of realnum and
            '' imaginary part for assembly calculations

            c.rval = c.modulus * Cos(c.amplitude)
            ''rounding realnum to avoid nonsense figures
            ''in internal representations
            c.rval = Math.Round(c.rval, 14)
            ''cos(90) and sin(270) do not return exactly 0
            c.ival = c.modulus * Sin(c.amplitude)
            c.ival = Math.Round(c.ival, 14)
        Else
            c = Double.NaN

        End If
        Return c
    End Function

    Public Function fw() As String
        Dim s As String
        ' The field order rval, ival, modulus, amplitude must match the order fr reads them in.
        s = rval.fw() & "*" _
            & ival.fw() & "*" _
            & modulus.fw() & "*" _
            & amplitude.fw()
        Return s
    End Function

    Public Sub fr(ByRef s As String)
        Dim word(4) As String
        ' Split replaces the declared array, and only its first four pieces are read.
        word = s.Split("*")
        rval.fr(word(0))
        ival.fr(word(1))
        modulus.fr(word(2))
        amplitude.fr(word(3))
    End Sub

    ''' <summary>
    ''' Called by each binary operator. Imaginary parts within 1e-15 of zero are cleared first. If
    ''' all four fields pass validfr, nothing else changes. Otherwise a valid polar pair rebuilds
    ''' the parts, rounded to 14 places, or else valid parts rebuild the modulus and angle.
    ''' </summary>
    Private Sub adjust()
        If ival < (1 / 10 ^ 15) And ival > -(1 / 10 ^ 15) Then
            ival = 0
        End If

        If modulus.validfr _
        And amplitude.validfr _
        And rval.validfr _
        And ival.validfr Then
            Return
        End If

        If modulus.validfr And _
        amplitude.validfr Then
            rval = modulus * _
            Math.Cos(amplitude)
            rval = Math.Round(rval, 14)
            ival = modulus * _
                Math.Sin(amplitude)
            ival = Math.Round(ival, 14)
            Return
        End If

        If rval.validfr And ival.validfr Then
            modulus = Math.Sqrt((rval ^ 2) + (ival ^ 2))
            findamp()
            ' On an axis, the modulus is reset from the non-zero part, made positive, and given an
            ' exact angle. E.g. rval -2, ival 0 gives modulus 2, amplitude pi; rval 0, ival -3
            ' gives modulus 3, amplitude -pi/2.
            If (rval = 0) Or (ival = 0) Then
                modulus = ival
                If (ival = 0) Then
                    modulus = rval
                    amplitude = 0
                    If rval < 0 Then
                        modulus *= -1
                        amplitude = Math.PI
                    End If
                Else
                    If (ival < 0) Then
                        modulus *= -1
                        amplitude = -Math.PI / 2
                    End If
                End If
                Return
            End If
        End If

    End Sub
End Class
