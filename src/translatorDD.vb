''' <summary>
''' Translates between the LCD simulator's 80 display cells plus its eight custom-character slots
''' and a compact text form stored in the S and S_CG arrays at index indexE + pozycja_rad. LCDnaS
''' walks the cells and writes a "dd{...}" string of hex bytes, where 0F followed by an address byte
''' moves the write position, then writes each non-empty CGRAM slot as "cN{...}". SnaLCD reverses
''' this: it resets the editing flags, hands each "cN{" body to wczytajCG and the "dd{" body to
''' wczytajDD, which share the module's ins and pozycja state as they decode. format and
''' ustaw_format map the display-size radio buttons to and from text such as "2x16".
''' </summary>
Module translatorDD
    ''' <summary>
    ''' S and S_CG hold one DDRAM and one CGRAM string per slot (0 to 255); L mirrors the hex code
    ''' of each of the 80 cells, and C keeps a "current/count" caption for each CGRAM slot.
    ''' </summary>
    Public S(255) As String, edycjaLCD As Boolean = False, S_memory As String, S_CG(255) As String, S_CG_memory As String, S_ As String, S_CG_ As String, indexE As Integer, L(255) As String, pozycja_rad As Integer, zmianaCLR As Boolean = False, pusty As Boolean, temp As String, C(7) As String, plik_S As String
    ''' <summary>
    ''' ins carries across calls: SnaLCD sets it so wczytajDD reads the first byte as an address,
    ''' and przerwa counts cells since the last non-space one.
    ''' </summary>
    Private przerwa As Byte, dane As String, i As Byte, ins As Boolean, address As Byte, pozycja As Byte
    Public Sub LCDnaS()
        If edycjaLCD Then
            S(indexE + pozycja_rad) = ""
            pusty = True
            address = 128
            For i = 0 To 79
                ' At cell 40 the address has reached A8h, so adding 24 jumps to C0h, the second
                ' row, and przerwa = 10 forces the next character to emit an explicit address.
                If i = 40 Then address = address + 24 : przerwa = 10 '1x16 + 2x24
                temp = symulatorCG.lbl_LCD(i).Text
                temp = "," & temp
                ' Leading spaces are skipped; the first visible character opens the string with
                ' its address, prefixed with 0F when TPm8 is checked so SnaLCD later loads it
                ' without clearing.
                If pusty Then
                    If temp <> ",20" Then
                        pusty = False
                        przerwa = 0
                        If Main.TPm8.Checked Then
                            S(indexE + pozycja_rad) = "dd{0F," & address.ToString("X2") & temp
                        Else
                            S(indexE + pozycja_rad) = "dd{" & address.ToString("X2") & temp
                        End If
                    End If
                Else
                    If temp <> ",20" Then
                        ' przerwa - 1 is the number of spaces since the last character: none
                        ' appends directly, one is kept as an explicit 20, two or more emit 0F
                        ' plus the new address, e.g. 41, three spaces, 42 starting at 80h gives
                        ' dd{80,41,0F,84,42}.
                        Select Case przerwa - 1
                            Case 0
                                S(indexE + pozycja_rad) &= temp
                            Case 1
                                S(indexE + pozycja_rad) &= ",20" & temp
                            Case Else
                                S(indexE + pozycja_rad) &= ",0F," & address.ToString("X2") & temp
                        End Select
                        przerwa = 0
                    End If
                End If
                address += 1
                przerwa += 1
            Next
            If S(indexE + pozycja_rad) <> "" Then S(indexE + pozycja_rad) &= "}"
        End If
        If symulatorCG.edycjaCG And S(indexE + pozycja_rad) <> "" Then
            S_CG(indexE + pozycja_rad) = ""
            ' Slots are walked from 7 down and each block is prepended, so the final string lists
            ' c0 first; each block starts at the slot's current pattern (poz_CG - 1) and wraps
            ' round so all ile_CG patterns of 11 bytes are written.
            For j = 7 To 0 Step -1
                If symulatorCG.ile_CG(j) <> 0 Then 'od 0 do 7 'ostatnio edytowany plik na początku pliku CG
                    temp = ""
                    Dim poz_CG As Byte = symulatorCG.poz_CG(j) - 1
                    For i = 0 To symulatorCG.ile_CG(j) - 1
                        For k = 0 To 10
                            temp &= symulatorCG.CG(j, poz_CG, k).ToString("X2") & ","
                        Next
                        poz_CG += 1
                        If poz_CG = symulatorCG.ile_CG(j) Then poz_CG = 0
                    Next
                    temp = "c" & j.ToString & "{" & Left(temp, Len(temp) - 1) & "} "
                    S_CG(indexE + pozycja_rad) = temp & S_CG(indexE + pozycja_rad)
                End If
            Next
        End If
    End Sub
    Public Sub SnaLCD()
        edycjaLCD = False
        symulatorCG.edycjaCG = False
        symulatorCG.CGRAMszarakAll()
        ' An empty slot resets the display and clears TPm8.
        If S(indexE + pozycja_rad) = "" Then
            symulatorCG.CGRAMlbl()
            DDRAMclr()
            DDRAMlbl()
            Main.TPm8.Checked = False
        Else
            ' A body starting with 0F keeps the current cells and lets wczytajDD overlay them;
            ' otherwise the cells are cleared and ins is set so the first byte is taken as the
            ' start address.
            If Left(Trim(Mid(S(indexE + pozycja_rad), InStr(S(indexE + pozycja_rad), "dd{") + 3)), 2) = "0F" Then
                Main.TPm8.Checked = True
            Else
                ins = True
                Main.TPm8.Checked = False
                DDRAMclr()
            End If
            For j As Byte = 0 To 7
                If InStr(S_CG(indexE + pozycja_rad), "c" & j.ToString & "{") = 0 Then
                Else
                    ' Adding 3 skips the three characters of "cN{", and the body is then cut at
                    ' the first closing brace.
                    temp = Trim(Mid(S_CG(indexE + pozycja_rad), InStr(S_CG(indexE + pozycja_rad), "c" & j.ToString & "{") + 3))
                    temp = Left(temp, InStr(temp, "}") - 1)
                    wczytajCG(j, temp)
                End If
            Next
            symulatorCG.CGRAMlbl()
            temp = Trim(Mid(S(indexE + pozycja_rad), InStr(S(indexE + pozycja_rad), "dd{") + 3))
            temp = Left(temp, InStr(temp, "}") - 1)
            wczytajDD(temp)
        End If
    End Sub
    ''' <summary>
    ''' Parses a hex token; the Int32 is narrowed to Byte, and any failure shows a message box and
    ''' returns 0.
    ''' </summary>
    Public Function STRnaHEX(ByVal S As String) As Byte
        Try
            Return Convert.ToInt32(S, 16)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Lcd Express")
        End Try
    End Function
    ''' <summary>
    ''' Blanks every cell's image and resets its code to space.
    ''' </summary>
    Public Sub DDRAMclr()
        symulatorCG.kursor_off()
        symulatorCG.fontTEMPclr()
        For i = 0 To 79 'wyczyść lcd
            symulatorCG.Copy_bitmap(symulatorCG.pic_LCD(i), symulatorCG.fontTEMP) 'kopiuj czcionke
            L(i) = "20" '20h - spacja
        Next
    End Sub
    Public Sub DDRAMlbl()
        For i = 0 To 79
            symulatorCG.lbl_LCD(i).Text = L(i)
        Next
    End Sub
    ''' <summary>
    ''' Reads groups of 11 hex bytes into CG, one pattern per group, counting them in poz_CG; the
    ''' loop ends only when the eleventh token of a group has no comma after it, so the body should
    ''' hold a multiple of 11 values.
    ''' </summary>
    Public Sub wczytajCG(ByVal index_CGRAM As Byte, ByVal s As String)
        Dim j As Byte, poz As Integer, tmp As Byte
        If s = "" Then Exit Sub
        symulatorCG.poz_CG(index_CGRAM) = 0
        Do
            j += 1
            symulatorCG.poz_CG(index_CGRAM) += 1
            For k = 0 To 10
                poz = InStr(s, ",")
                If poz = 0 Then
                    tmp = STRnaHEX(Left(s, Len(s)))
                Else
                    tmp = STRnaHEX(Left(s, poz - 1))
                End If
                symulatorCG.CG(index_CGRAM, symulatorCG.poz_CG(index_CGRAM) - 1, k) = tmp
                s = Trim(Mid(s, poz + 1))
            Next
            If poz = 0 Then Exit Do
        Loop
        ' After loading, ile_CG is the pattern count and the first pattern is drawn into the
        ' slot's picture; 22 values give C = "1/2".
        symulatorCG.ile_CG(index_CGRAM) = symulatorCG.poz_CG(index_CGRAM)
        symulatorCG.poz_CG(index_CGRAM) = 1
        For j = 0 To 10
            baza.bajt(j) = symulatorCG.CG(index_CGRAM, symulatorCG.poz_CG(index_CGRAM) - 1, j)
        Next
        symulatorCG.BajtyNaFont(symulatorCG.fontTEMP)
        symulatorCG.Copy_bitmap(symulatorCG.picCGRAM(index_CGRAM), symulatorCG.fontTEMP) 'kopiuj czcionke
        C(index_CGRAM) = symulatorCG.poz_CG(index_CGRAM).ToString & "/" & symulatorCG.ile_CG(index_CGRAM).ToString
    End Sub
    Public Sub wczytajDD(ByVal s As String)
        Dim poz As Integer, tmp As Byte
        ' In TPm8 mode the existing cells are kept, so cells holding codes 0 to 7 are redrawn from
        ' the current CGRAM images first.
        If Main.TPm8.Checked Then
            For i = 0 To 79
                Dim j As Byte = Convert.ToInt32(symulatorCG.lbl_LCD(i).Text, 16)
                If j < 8 Then
                    symulatorCG.FontNaBajty(baza.bajt, symulatorCG.picCGRAM(j).Image)
                    symulatorCG.BajtyNaFont(symulatorCG.pic_LCD(i).Image)
                    symulatorCG.pic_LCD(i).Image = symulatorCG.pic_LCD(i).Image
                End If
            Next
        End If
        Do

            poz = InStr(s, ",")
            If poz = 0 Then
                tmp = STRnaHEX(Left(s, Len(s)))
            Else
                tmp = STRnaHEX(Left(s, poz - 1))
            End If

            ' 15 (0F) marks the next token as an address.
            If tmp = 15 Then 'czy rozkaz
                ins = True
            ElseIf ins Then
                ins = False
                ' For example 85h (133) gives cell 5 and C5h (197) gives 197 - 152 = 45, since the
                ' second row starts at cell 40.
                If tmp < 192 Then 'pozycja DDRAM 80h..BFh - pierwszy wiersz, C0h..FFh - drugi wiersz
                    pozycja = tmp - 128
                Else
                    pozycja = tmp - 152
                End If
            Else
                If tmp < 8 Then 'czy plik
                    symulatorCG.FontNaBajty(baza.bajt, symulatorCG.picCGRAM(tmp).Image)
                    symulatorCG.BajtyNaFont(symulatorCG.pic_LCD(pozycja).Image)
                    symulatorCG.pic_LCD(pozycja).Image = symulatorCG.pic_LCD(pozycja).Image
                    L(pozycja) = tmp.ToString("X2")
                Else
                    ' Other codes copy the ROM glyph at index code - 32, so 41h uses picROM(33),
                    ' and L takes the code from that glyph's Name.
                    symulatorCG.Copy_bitmap(symulatorCG.pic_LCD(pozycja), ROM.picROM(tmp - 32).Image)
                    L(pozycja) = CType(ROM.picROM(tmp - 32).Name, Byte).ToString("X2")
                End If
                ' Each character advances the write position by one cell.
                pozycja += 1
            End If
            If poz = 0 Then Exit Do
            s = Trim(Mid(s, poz + 1))
        Loop
        DDRAMlbl()
    End Sub
    ''' <summary>
    ''' Returns "" when no size button is checked; ustaw_format likewise ignores unknown strings.
    ''' </summary>
    Public Function format() As String
        format = ""
        If Main.rad1x16.Checked Then format = "1x16"
        If Main.rad1x20.Checked Then format = "1x20"
        If Main.rad2x8.Checked Then format = "2x8"
        If Main.rad2x16.Checked Then format = "2x16"
        If Main.rad2x20.Checked Then format = "2x20"
        If Main.rad2x40.Checked Then format = "2x40"
        If Main.rad4x16.Checked Then format = "4x16"
        If Main.rad4x20.Checked Then format = "4x20"
    End Function
    Public Sub ustaw_format(ByVal s As String)
        If s = "1x16" Then Main.rad1x16.Checked = True
        If s = "1x20" Then Main.rad1x20.Checked = True
        If s = "2x8" Then Main.rad2x8.Checked = True
        If s = "2x16" Then Main.rad2x16.Checked = True
        If s = "2x20" Then Main.rad2x20.Checked = True
        If s = "2x40" Then Main.rad2x40.Checked = True
        If s = "4x16" Then Main.rad4x16.Checked = True
        If s = "4x20" Then Main.rad4x20.Checked = True
    End Sub
End Module
