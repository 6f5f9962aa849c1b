Namespace Global.PesComplete
    ''' <summary>
    ''' The checksum of the save file: the standard CRC-32 (the one zip uses), computed by the
    ''' System.IO.Hashing package.
    ''' </summary>
    Public Class CRC32
        ''' <summary>
        ''' Returns the CRC-32 of the stream's bytes from its position to its end, with the same 32
        ''' bits as an Integer.
        ''' </summary>
        Public Function GetCrc32(ByVal stream As System.IO.Stream) As Integer
            Dim crc As New System.IO.Hashing.Crc32()
            crc.Append(stream)
            Return BitConverter.ToInt32(crc.GetCurrentHash(), 0)
        End Function
    End Class
End Namespace
