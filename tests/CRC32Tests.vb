''' <summary>
''' Checks GetCrc32 against the standard CRC-32 check value of "123456789", hashed from a mid-stream
''' position.
''' </summary>
Public Class CRC32Tests
    <Fact>
    Public Sub GetCrc32_GivesTheZipChecksumFromTheStreamPosition()
        Dim bytes() As Byte = System.Text.Encoding.ASCII.GetBytes("xx123456789")
        Dim stream As New System.IO.MemoryStream(bytes)
        ' Skipping the two "x" bytes proves the hash starts at the stream's current position, not
        ' at offset zero.
        stream.Position = 2
        Assert.Equal(&HCBF43926, New PesComplete.CRC32().GetCrc32(stream))
    End Sub
End Class
