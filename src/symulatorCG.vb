Module symulatorCG
#Region " Dane symulatora "
    Public pic_LCD(79) As PictureBox, lbl_LCD(79) As Label, lblAdres(79) As Label
    Public picCGRAM(7) As PictureBox, lblCG(7) As Label
    Public fontTEMP As New Bitmap(15, 24)
    Public CG(7, 31, 10) As Byte, ile_CG(7) As Byte, poz_CG(7) As Byte, edycjaCG As Boolean
    Public kursor_poz As Integer
#End Region

#Region " Tworzenie komórek LCD i CG RAM "
    ''' <summary>80 komórek LCD z etykietami kodu i adresu DDRAM (80..A7, C0..E7).</summary>
    Sub LCD()
        For i = 0 To 79
            pic_LCD(i) = New PictureBox With {.Size = New Size(15, 24), .Margin = New Padding(1), .Image = New Bitmap(15, 24), .Name = i.ToString}
            lbl_LCD(i) = New Label With {.Size = New Size(17, 12), .Margin = New Padding(0), .Font = New Font("Arial", 6), .Text = "20"}
            lblAdres(i) = New Label With {.Size = New Size(17, 12), .Margin = New Padding(0), .Font = New Font("Arial", 6), .ForeColor = Color.Gray,
                                          .Text = (If(i < 40, 128, 152) + i).ToString("X2")}
            AddHandler pic_LCD(i).MouseDown, AddressOf LCD_MouseDown
        Next
        For j = 0 To 7
            picCGRAM(j) = New PictureBox With {.Size = New Size(15, 24), .Image = New Bitmap(15, 24), .Name = j.ToString, .Anchor = AnchorStyles.None}
            Main.TpanCGRAM.Controls.Add(picCGRAM(j), j, 0)
            AddHandler picCGRAM(j).MouseDown, AddressOf CGRAM_MouseDown
            lblCG(j) = New Label With {.AutoSize = False, .Dock = DockStyle.Fill, .Font = New Font("Arial", 6), .TextAlign = ContentAlignment.MiddleCenter, .Margin = New Padding(0)}
            Main.tpanCG_wsk.Controls.Add(lblCG(j), j, 0)
        Next
    End Sub
#End Region

#Region " Znak <-> bajty "
    ''' <summary>Rysuje wiersze b (bit 4 = lewa kropka) jako 5x8 kropek po 3 px.</summary>
    Private Sub rysuj(ByVal img As Image, ByVal b() As Byte, ByVal kolor0 As Color, ByVal kolor1 As Color)
        Using g = Graphics.FromImage(img), pędzel0 As New SolidBrush(kolor0), pędzel1 As New SolidBrush(kolor1)
            For r = 0 To 7
                For kol = 0 To 4
                    g.FillRectangle(If((b(r) And (16 >> kol)) <> 0, pędzel1, pędzel0), kol * 3, r * 3, 3, 3)
                Next
            Next
        End Using
    End Sub

    Function BajtyNaFont(ByVal img As Image) As Image
        rysuj(img, bajt, Main.picK0.BackColor, Main.picK1.BackColor)
        Return img
    End Function

    Sub K2_BajtyNaFont(ByVal img As Image)
        rysuj(img, bajt, Main.picK_0.BackColor, Main.picK_1.BackColor)
    End Sub

    Sub FontNaBajty(ByVal b() As Byte, ByVal img As Image)
        Dim bmp As Bitmap = img
        Dim włączona As Integer = Main.picK1.BackColor.ToArgb
        For r = 0 To 7
            b(r) = 0
            For kol = 0 To 4
                If bmp.GetPixel(kol * 3 + 1, r * 3 + 1).ToArgb = włączona Then b(r) = b(r) Or CByte(16 >> kol)
            Next
        Next
    End Sub

    Sub fontTEMPclr()
        rysuj(fontTEMP, New Byte(10) {}, Main.picK0.BackColor, Main.picK1.BackColor)
    End Sub

    Sub Copy_bitmap(ByVal Picture As PictureBox, ByVal bitmapa As Bitmap)
        Dim bmp As Bitmap = Picture.Image
        For x = 0 To bitmapa.Width - 1
            For y = 0 To bitmapa.Height - 1
                bmp.SetPixel(x, y, bitmapa.GetPixel(x, y))
            Next
        Next
        Picture.Image = Picture.Image
    End Sub
#End Region

#Region " CG RAM "
    ''' <summary>Wszystkie 8 znaków nieużywane: wyszarzone.</summary>
    Sub CGRAMszarakAll()
        For j = 0 To 7
            CGRAMszarak(j)
        Next
    End Sub

    Sub CGRAMszarak(ByVal j As Integer)
        Dim b(10) As Byte
        ile_CG(j) = 0 : poz_CG(j) = 0 : C(j) = ""
        FontNaBajty(b, picCGRAM(j).Image)
        rysuj(picCGRAM(j).Image, b, Main.picK0_0.BackColor, Main.picK0_1.BackColor)
        picCGRAM(j).Image = picCGRAM(j).Image
    End Sub

    Sub CGRAMlbl()
        For j = 0 To 7
            lblCG(j).Text = C(j)
        Next
    End Sub

    Sub CGRAMclrAll()
        Array.Clear(CG, 0, CG.Length)
        For j = 0 To 7
            rysuj(picCGRAM(j).Image, New Byte(10) {}, Main.picK0.BackColor, Main.picK1.BackColor)
        Next
        CGRAMszarakAll()
        CGRAMlbl()
    End Sub

    ''' <summary>Pokazuje klatkę poz_CG(j) znaku j w CG RAM i w każdej komórce LCD z kodem j.</summary>
    Sub pokaż_CG(ByVal j As Integer)
        Dim b(10) As Byte
        For k = 0 To 10
            b(k) = CG(j, poz_CG(j) - 1, k)
        Next
        rysuj(picCGRAM(j).Image, b, Main.picK0.BackColor, Main.picK1.BackColor)
        picCGRAM(j).Image = picCGRAM(j).Image
        C(j) = poz_CG(j).ToString & "/" & ile_CG(j).ToString
        For i = 0 To 79
            If lbl_LCD(i).Text = j.ToString("X2") Then
                rysuj(pic_LCD(i).Image, b, Main.picK0.BackColor, Main.picK1.BackColor)
                pic_LCD(i).Image = pic_LCD(i).Image
            End If
        Next
    End Sub
#End Region

#Region " Kursor, generator, przesuwanie "
    ''' <summary>Lewy klik na komórce LCD włącza w niej kursor (komórka w ramce).</summary>
    Private Sub LCD_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button <> MouseButtons.Left Then Exit Sub
        Main.zakończ()
        kursor_on(CInt(sender.Name))
    End Sub

    ''' <summary>Klik na znaku CG RAM przy włączonym kursorze wpisuje jego kod.</summary>
    Private Sub CGRAM_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If baza.kursor Then wpisz(CInt(sender.Name))
    End Sub

    ''' <summary>Kod 0..7 (znak CG, bieżąca klatka) lub 20h..FFh (ROM) w komórce kursora; kursor idzie dalej (0..79 w kółko).</summary>
    Sub wpisz(ByVal kod As Integer)
        Dim i As Integer = kursor_poz
        If kod < 8 Then
            FontNaBajty(bajt, picCGRAM(kod).Image)
            BajtyNaFont(pic_LCD(i).Image)
            pic_LCD(i).Image = pic_LCD(i).Image
        Else
            Copy_bitmap(pic_LCD(i), ROM.picROM(kod - 32).Image)
        End If
        L(i) = kod.ToString("X2") : lbl_LCD(i).Text = L(i)
        edycjaLCD = True
        Main.chkSave.Checked = True
        kursor_on((i + 1) Mod 80)
    End Sub

    Private Sub kursor_on(ByVal i As Integer)
        kursor_off()
        kursor_poz = i
        pic_LCD(i).BorderStyle = BorderStyle.FixedSingle
        baza.kursor = True
    End Sub

    Sub kursor_off()
        baza.kursor = False
        pic_LCD(kursor_poz).BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>Włącza lub wyłącza timer z okresem TPg0 w ms; okres niedodatni odrzuca.</summary>
    Private Sub przełącz(ByVal timer As Timer)
        If timer.Enabled Then timer.Enabled = False : Exit Sub
        Dim okres As Integer
        If Not Integer.TryParse(Main.TPg0.Text, okres) OrElse okres <= 0 Then
            MsgBox(tekst(107))
            Exit Sub
        End If
        timer.Interval = okres
        timer.Enabled = True
    End Sub

    Sub Generator_on_off()
        przełącz(Main.timRun)
    End Sub

    Sub ShiftL_on_off()
        przełącz(Main.timShiftL)
    End Sub

    Sub ShiftR_on_off()
        przełącz(Main.timShiftR)
    End Sub

    ''' <summary>Każdy znak CG z więcej niż jedną klatką przechodzi do następnej.</summary>
    Sub takt()
        For j = 0 To 7
            If ile_CG(j) > 1 Then
                poz_CG(j) = If(poz_CG(j) >= ile_CG(j), 1, poz_CG(j) + 1)
                pokaż_CG(j)
            End If
        Next
        CGRAMlbl()
    End Sub

    ''' <summary>Przesuwa każdą 40-komórkową linię o krok (-1 w lewo, 1 w prawo), z obrotem.</summary>
    Private Sub przesuń(ByVal krok As Integer)
        For linia = 0 To 40 Step 40
            Dim obrazy(39) As Image, kody(39) As String
            For k = 0 To 39
                obrazy(k) = pic_LCD(linia + k).Image : kody(k) = lbl_LCD(linia + k).Text
            Next
            For k = 0 To 39
                Dim z = (k - krok + 40) Mod 40
                pic_LCD(linia + k).Image = obrazy(z) : lbl_LCD(linia + k).Text = kody(z)
            Next
        Next
    End Sub

    Sub taktSL()
        przesuń(-1)
    End Sub

    Sub taktSR()
        przesuń(1)
    End Sub
#End Region
End Module
