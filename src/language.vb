''' <summary>
''' Holds the numbered UI texts that status hints and prompts read by index, filled from a language
''' file of "number=text" lines.
''' </summary>
Module language
    Public tekst(300) As String
    Public język As String = "Polski"

    ''' <summary>Wczytuje teksty z pliku nazwa.ini z folderu fileJęzyk: 0 = ok, 2 = brak pliku, 1 = inny błąd.</summary>
    Function wczytajJĘZYK(ByVal nazwa As String) As Byte
        Dim plik As String = IO.Path.Combine(Main.fileJęzyk.Path, nazwa & ".ini")
        If Not IO.File.Exists(plik) Then Return 2
        Try
            For Each linia In IO.File.ReadAllLines(plik, Text.Encoding.UTF8)
                Dim n = InStr(linia, "=")
                ' Lines without a numeric key before "=" are ignored; e.g. "105=text" sets
                ' tekst(105).
                If n > 1 AndAlso IsNumeric(Left(linia, n - 1)) Then tekst(CInt(Left(linia, n - 1))) = Mid(linia, n + 1)
            Next
        Catch
            Return 1
        End Try
        Return 0
    End Function
End Module
