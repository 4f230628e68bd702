Module ROM
    ''' <summary>Znaki ROM 20h..FFh: picROM(kod - 32), Name = kod dziesiętnie.</summary>
    Public picROM(223) As PictureBox

    ''' <summary>Rysuje znaki z zasobu ROM (8 bajtów na kod, wiersze jak w bajt).</summary>
    Sub wczytaj()
        Dim dane() As Byte = My.Resources.ROM
        For kod = 0 To 223
            For r = 0 To 7
                bajt(r) = dane(kod * 8 + r)
            Next
            picROM(kod) = New PictureBox With {.Size = New Size(15, 24), .Name = (kod + 32).ToString, .Image = BajtyNaFont(New Bitmap(15, 24))}
        Next
    End Sub
End Module
