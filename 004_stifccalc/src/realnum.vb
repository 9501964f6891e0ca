Imports System.Globalization

''' <summary>
''' A real value as Number keeps it: a Double with the operators that Number applies to its parts,
''' since Visual Basic does not take a conversion to Double into its intrinsic operators.
''' </summary>
Public Structure realnum

    Private v As Double

    Public Shared Widening Operator CType(ByVal x As Double) As realnum
        Dim r As realnum
        r.v = x
        Return r
    End Operator

    Public Shared Widening Operator CType(ByVal x As realnum) As Double
        Return x.v
    End Operator

    Public Shared Operator +(ByVal a As realnum, ByVal b As realnum) As realnum
        Return a.v + b.v
    End Operator

    Public Shared Operator -(ByVal a As realnum, ByVal b As realnum) As realnum
        Return a.v - b.v
    End Operator

    Public Shared Operator -(ByVal a As realnum) As realnum
        Return -a.v
    End Operator

    Public Shared Operator *(ByVal a As realnum, ByVal b As realnum) As realnum
        Return a.v * b.v
    End Operator

    Public Shared Operator /(ByVal a As realnum, ByVal b As realnum) As realnum
        Return a.v / b.v
    End Operator

    Public Shared Operator ^(ByVal a As realnum, ByVal b As realnum) As realnum
        Return a.v ^ b.v
    End Operator

    Public Shared Operator Mod(ByVal a As realnum, ByVal b As realnum) As realnum
        Return a.v Mod b.v
    End Operator

    Public Shared Operator =(ByVal a As realnum, ByVal b As Double) As Boolean
        Return a.v = b
    End Operator

    Public Shared Operator <>(ByVal a As realnum, ByVal b As Double) As Boolean
        Return a.v <> b
    End Operator

    Public Shared Operator <(ByVal a As realnum, ByVal b As Double) As Boolean
        Return a.v < b
    End Operator

    Public Shared Operator >(ByVal a As realnum, ByVal b As Double) As Boolean
        Return a.v > b
    End Operator

    Public Shared Operator &(ByVal a As realnum, ByVal b As String) As String
        Return CStr(a.v) & b
    End Operator

    Public Shared Operator &(ByVal a As String, ByVal b As realnum) As String
        Return a & CStr(b.v)
    End Operator

    ''' <summary>True for a finite value, one that adjust can build the other form from.</summary>
    Public Function validfr() As Boolean
        Return Not (Double.IsNaN(v) Or Double.IsInfinity(v))
    End Function

    ''' <summary>The value as text without "*", exact, for fr to read back.</summary>
    Public Function fw() As String
        Return v.ToString("R", CultureInfo.InvariantCulture)
    End Function

    Public Sub fr(ByVal s As String)
        v = Double.Parse(s, CultureInfo.InvariantCulture)
    End Sub

End Structure
