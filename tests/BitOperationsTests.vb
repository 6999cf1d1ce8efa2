Imports Xunit

Public Class BitOperationsTests

    <Fact>
    Public Sub GetSetAndNotBitWorkOnOneBit()
        ' 5 is binary 101: bit 2 is set and bit 1 is clear.
        Dim value As Byte = 5
        Assert.True(GetBit(value, 2))
        Assert.False(GetBit(value, 1))

        ' 101 with bit 1 set is 111 = 7; clearing bit 0 then gives 110 = 6.
        SetBit(value, 1, True)
        Assert.Equal(CByte(7), value)
        SetBit(value, 0, False)
        Assert.Equal(CByte(6), value)
        ' Bit 8 lies outside a Byte.
        Assert.Throws(Of OverflowException)(Sub() SetBit(value, 8, True))

        value = 5
        NotBit(value, 1)
        Assert.Equal(CByte(7), value)
        NotBit(value, 1)
        Assert.Equal(CByte(5), value)
    End Sub

End Class
