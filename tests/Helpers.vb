Imports System.Text

''' <summary>The byte, checksum and address helpers of PosMain.</summary>
Public Class Helpers
    <Fact>
    Public Sub Crc16AndChecksum()
        ' CRC-16 (polynomial A001, start 0) of "123456789" is BB3D; the helper returns its bytes swapped.
        Assert.Equal(CUShort(&H3DBB), PosMain.ComputeCrc16(Encoding.ASCII.GetBytes("123456789"), 0, 0))
        ' Length 9 from offset 2 skips the "xx" prefix and gives the same CRC as the bare string,
        ' so the second argument is a byte count and the third is a start index.
        Assert.Equal(CUShort(&H3DBB), PosMain.ComputeCrc16(Encoding.ASCII.GetBytes("xx123456789"), 9, 2))
        ' A length that runs past the end of a 2-byte array yields 0 rather than an exception.
        Assert.Equal(CUShort(0), PosMain.ComputeCrc16(Encoding.ASCII.GetBytes("12"), 5, 0))

        ' Bytes 1, 2 and 3 from offset 1 sum to 6, and FA is 256 minus 6, the byte that brings the
        ' sum to zero modulo 256.
        Assert.Equal(CByte(&HFA), PosMain.ComputeChecksum8({9, 1, 2, 3}, 3, 1))
        Assert.Equal(CByte(0), PosMain.ComputeChecksum8({1, 2}, 3, 0))
    End Sub

    <Fact>
    Public Sub Utf8FromAnOffset()
        ' Offset and count are in bytes. From byte 2, ç takes two bytes and d and e one each, so 4
        ' bytes decode to three characters.
        Assert.Equal("çde", PosMain.Utf8BytesToString(Encoding.UTF8.GetBytes("abçdef"), 2, 4))
    End Sub

    <Fact>
    Public Sub HexIpAndPortChecks()
        ' Hex digits of either case are accepted, two per byte.
        Assert.Equal(New Byte() {&HA, &H1B, &HFF}, PosMain.HexStringToBytes("0A1bFF"))
        Assert.Null(PosMain.HexStringToBytes(Nothing))

        Assert.True(PosMain.IsValidIpAddress("127.0.0.1"))
        Assert.False(PosMain.IsValidIpAddress("300.1.1.1"))
        Assert.False(PosMain.IsValidIpAddress(Nothing))

        ' Ports from 1024 through 65535 pass, and the neighbours just outside that range fail.
        Assert.True(PosMain.IsValidPortNumber(1024))
        Assert.True(PosMain.IsValidPortNumber(65535))
        Assert.False(PosMain.IsValidPortNumber(1023))
        Assert.False(PosMain.IsValidPortNumber(65536))
    End Sub
End Class
