''' <summary>
''' Shared state and helpers used by the forms: frame buffers, selection and change flags, and the
''' path of the open .lcd file. Save prompts report their answers through rezultat or a return
''' value. Other helpers handle beeps, the file-name box, opening URLs, splash progress, and
''' one-line character code in the chosen language.
''' </summary>
Module baza
#Region " Dane wspólne "
    Public bajt(10) As Byte             ' wiersze znaku (11 jak w rekordzie klatki)
    Public index As Integer             ' wybrana klatka
    Public ile As Byte                  ' ostatnia widoczna klatka (poniżej 32)
    Public LCD_ready, kursor, koniec As Boolean
    Public memory(99, 10) As Byte, memoryIndex, memoryUp As Integer, memoryBlokada As Boolean
    Public zmiany_grafiki, zmiany_nazwy As Boolean
    Public rezultat As MsgBoxResult     ' odpowiedź MsgBox
    Public adres As String = ""         ' ścieżka pliku .lcd
    Public nr_znaku, indexDrag, etykiety As Integer
    Public kontrola As Point

    ''' <summary>Jeden 11-bajtowy rekord klatki w pliku .lcd.</summary>
    Public Structure rekord
        Public bajt0, bajt1, bajt2, bajt3, bajt4, bajt5, bajt6, bajt7, bajt8, bajt9, bajt10 As Byte
    End Structure
    Public klatka As rekord
#End Region

#Region " Pomocnicze "
    Public Sub pik()
        If Main.chkDźwięk.Checked Then Beep()
    End Sub

    Public Sub nazwa_pliku()
        If adres = "" Then
            Main.TGm0.Text = "new"
        Else
            ' Backslashes become slashes, so the file name is still extracted where "\" is not a
            ' path separator.
            Main.TGm0.Text = IO.Path.GetFileNameWithoutExtension(adres.Replace("\", "/"))
        End If
        zmiany_nazwy = False
    End Sub

    Public Sub czy_zapisać_lcd()
        ' With no graphic changes the answer is No without a prompt. chkModyfikacja turns the
        ' prompt into an automatic Yes.
        rezultat = MsgBoxResult.No
        If Not zmiany_grafiki Then Exit Sub
        If Main.chkModyfikacja.Checked Then
            rezultat = MsgBoxResult.Yes
        Else
            rezultat = MsgBox(tekst(101), MsgBoxStyle.YesNoCancel, " LCD")
        End If
        If rezultat = MsgBoxResult.Yes Then Main.zapisz_plik()
    End Sub

    Public Function czy_zapisać_lct() As Integer
        ' 0 is not a MsgBoxResult value, so callers that test for Cancel simply continue.
        If Not Main.chkSave.Checked Then Return 0
        Dim odp As MsgBoxResult = MsgBox(tekst(102), MsgBoxStyle.YesNoCancel, " LCD")
        If odp = MsgBoxResult.Yes Then Main.zapisz_projekt()
        Return odp
    End Function

    ''' <summary>Adres dla programu pulpitu, który otwiera adresy (xdg-open).</summary>
    Public Sub www(ByVal url As String)
        ' The URL is quoted so it passes as a single argument.
        Process.Start("xdg-open", """" & url & """")
    End Sub

    Public Sub mail(ByVal adres_ As String, ByVal temat As String, ByVal treść As String)
        ' Subject and body are percent-escaped, e.g. a space becomes %20.
        www("mailto:" & adres_ & "?subject=" & Uri.EscapeDataString(temat) & "&body=" & Uri.EscapeDataString(treść))
    End Sub

    Public Sub PROGRESS()
        With STARTER.ProgressBar1
            If .Value < .Maximum Then .Value += 1
        End With
        Application.DoEvents()
    End Sub

    Public Sub pozycje()
        If Main.TabControl.SelectedTab Is Main.TabPage3Projekt Then Main.pokarz()
    End Sub

    ''' <summary>Jedna linia kodu znaku n z txt0..txt7 w języku TLL.</summary>
    Public Function kopiuj_dane(ByVal n As Integer) As String
        Dim v As String = String.Join(",", {Main.txt0.Text, Main.txt1.Text, Main.txt2.Text, Main.txt3.Text, Main.txt4.Text, Main.txt5.Text, Main.txt6.Text, Main.txt7.Text})
        Select Case Trim(Main.TLL.Text)
            ' With n = 3, "C source" gives "const char znak3[8] = {...};", and any unknown choice
            ' falls back to a .db line.
            Case "C source" : Return "const char znak" & n & "[8] = {" & v & "};"
            Case "Pascal/Delphi" : Return "font" & n & " : array[0..7] of byte = (" & v & ");"
            Case Else : Return ".db " & v
        End Select
    End Function
#End Region
End Module
