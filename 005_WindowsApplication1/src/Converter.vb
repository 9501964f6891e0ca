Imports System.Text

''' <summary>
''' Text to binary and back for the Binary &lt;&gt; Text window: each byte of the text's UTF-8 form
''' is a group of eight binary digits.
''' </summary>
Public Module Converter

    Public Function StringToBinary(ByVal text As String) As String
        Return String.Join(" ", Encoding.UTF8.GetBytes(text).Select(Function(b) Convert.ToString(b, 2).PadLeft(8, "0"c)))
    End Function

    ''' <summary>
    ''' Reads groups of binary digits separated by blanks; a group that is not a byte in binary
    ''' throws.
    ''' </summary>
    Public Function BinaryToString(ByVal binary As String) As String
        Dim groups() As String = binary.Split(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        Return Encoding.UTF8.GetString(groups.Select(Function(g) Convert.ToByte(g, 2)).ToArray())
    End Function

End Module
