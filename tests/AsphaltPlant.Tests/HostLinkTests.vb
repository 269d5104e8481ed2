<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The Host Link rules that every exchange with the PLC rests on.</summary>
Public Class HostLinkTests
    <Fact>
    Public Sub ChecksumIsTheXorOfTheFrameAsTwoUpperCaseHexDigits()
        Assert.Equal("40", tinhchecksum("@00"))
        Assert.Equal("5C", tinhchecksum("@00RD00380001"))
        ' A single hex digit is padded: "@A" gives &H40 Xor &H41 = 1.
        Assert.Equal("01", tinhchecksum("@A"))
    End Sub

    <Fact>
    Public Sub HexToDecReadsFourUpperCaseHexDigits()
        Assert.Equal(500L, HexToDec("01F4"))
        Assert.Equal(65535L, HexToDec("FFFF"))
        Assert.Equal(32L, HexToDec("0020"))
        ' A shorter reply reads as if padded with zeros on the right.
        Assert.Equal(16L, HexToDec("001"))
        Assert.Equal(0L, HexToDec(""))
    End Sub
End Class
