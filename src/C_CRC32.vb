''' <summary>Plik, którego sumę liczy C_CRC32.</summary>
Public Class bFileStream
    Public File As String
End Class

''' <summary>CRC-32 pliku; wynik to wartość, z którą porównuje się oryginalny program.</summary>
Public Class C_CRC32
    Public wynik As String

    Public Function GetFileCrc32(ByVal fstream As bFileStream) As UInteger
        Dim crc As UInteger = &HFFFFFFFFUI
        For Each b In IO.File.ReadAllBytes(fstream.File)
            crc = crc Xor b
            For k = 1 To 8
                crc = If((crc And 1UI) <> 0, (crc >> 1) Xor &HEDB88320UI, crc >> 1)
            Next
        Next
        Return Not crc
    End Function
End Class
