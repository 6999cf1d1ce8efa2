''' <summary>
''' Reads, sets, clears and toggles one bit of a Byte, using 2^BitNum as the mask, so BitNum counts
''' from 0 at the lowest bit.
''' </summary>
Module BitOperations

    Public Function GetBit(ByVal Expression As Byte, ByVal BitNum As Byte) As Boolean
        ' For 12 (00001100), BitNum 3 gives 12 And 8 = 8, which is nonzero, so the result is True.
        Return ((Expression And Math.Pow(2, BitNum)) <> 0)
    End Function

    Public Sub SetBit(ByRef Expression As Byte, ByVal BitNum As Byte, ByVal Value As Boolean)
        If Value Then
            Expression = CType((Expression Or Math.Pow(2, BitNum)), Byte)
        Else
            ' 255 minus the mask keeps every other bit; BitNum 2 gives 251 (11111011).
            Expression = CType((Expression And (255 - Math.Pow(2, BitNum))), Byte)
        End If
    End Sub

    Public Sub NotBit(ByRef Expression As Byte, ByVal BitNum As Byte)
        Expression = CType((Expression Xor Math.Pow(2, BitNum)), Byte)
    End Sub

End Module
