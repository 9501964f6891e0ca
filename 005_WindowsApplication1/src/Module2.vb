Module Module2

    Public Function GenerateCode()
        Dim code As Object
        Dim key As Object = "1234567890abcdefghijklmnopqrstuvwxyz"
        Dim keyLength As Object = Len(key)
        Dim rand As Object
        Dim counter As Object
        Dim keyMax As Object = 7
        Dim rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
        Dim buffer(3) As Byte
        code = ""
        For counter = 1 To keyMax
            rng.GetBytes(buffer)
            ' The fraction lies in [0,1), so rand is 1 to 36; 2147483648 gives 0.5*36+1 = 19, the
            ' letter i.
            rand = Int(keyLength * (BitConverter.ToUInt32(buffer, 0) / 4294967296.0) + 1)
            code = code & Mid(key, rand, 1)
        Next counter
        GenerateCode = code
    End Function

End Module
