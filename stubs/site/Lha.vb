' Writes a real LHA archive (level-0 header, method -lh0-, stored) of one file, which Debian's
' lhasa unpacks like any other .lzh.
Module Lha
    Function Crc16(data As Byte()) As Integer
        Dim crc As Integer = 0
        For Each b As Byte In data
            crc = crc Xor b
            For i As Integer = 1 To 8
                crc = If((crc And 1) = 1, (crc >> 1) Xor &HA001, crc >> 1)
            Next
        Next
        Return crc
    End Function

    ''' <summary>
    ''' Holds just one file, stored uncompressed as -lh0- with both sizes equal, where the lha tool
    ''' would normally compress it with -lh5-.
    ''' </summary>
    Function Archive(name As String, data As Byte(), stamp As Date) As Byte()
        Dim nm As Byte() = Text.Encoding.ASCII.GetBytes(name)
        Dim h As New IO.MemoryStream
        Dim w As New IO.BinaryWriter(h)
        w.Write(Text.Encoding.ASCII.GetBytes("-lh0-"))
        w.Write(data.Length)
        w.Write(data.Length)
        Dim dos As Integer = ((stamp.Year - 1980) << 25) Or (stamp.Month << 21) Or (stamp.Day << 16) Or (stamp.Hour << 11) Or (stamp.Minute << 5) Or (stamp.Second \ 2)
        w.Write(dos)
        w.Write(CByte(&H20))
        w.Write(CByte(0))
        w.Write(CByte(nm.Length))
        w.Write(nm)
        w.Write(CUShort(Crc16(data)))
        Dim hd As Byte() = h.ToArray()
        Dim sum As Integer = 0
        For Each b As Byte In hd
            sum = (sum + b) And &HFF
        Next
        Dim o As New IO.MemoryStream
        o.WriteByte(CByte(hd.Length))
        o.WriteByte(CByte(sum))
        o.Write(hd, 0, hd.Length)
        o.Write(data, 0, data.Length)
        o.WriteByte(0)
        Return o.ToArray()
    End Function
End Module
