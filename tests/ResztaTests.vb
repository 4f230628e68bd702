''' <summary>AVR, OPCJE (kolory, pasek stanu, język, dźwięki), INFO, przeładuj.</summary>
Public Class ResztaTests
    Private ReadOnly o As Main = Program.okno

    <Fact>
    Public Sub AVR_listing_idzie_za_wyborem_CPU_portem_zegarem_i_stroną()
        ' All 256 S values are cleared and only S(0), S(1) and S(40) are set. Picking TC121 copies
        ' its text to lblCPU and rebuilds txtASM.
        Program.W(Sub()
                      For n = 0 To 255 : S(n) = "" : Next
                      S(0) = "dd{80,41}"
                      S(1) = "dd{0F,C0,42}"
                      S(40) = "dd{80,43}"
                      o.TabControl.SelectedTab = o.TabPage4AVR
                  End Sub)
        Program.W(Sub() o.TC121.PerformClick())
        Dim listing As String = Program.W(Function() o.txtASM.Text)
        Assert.Equal(o.TC121.Text, Program.W(Function() o.lblCPU.Text))
        Assert.Contains("; HD44780 - ATmega8", listing)
        Assert.Contains(".include ""m8def.inc""", listing)
        Assert.Contains(".equ LCD_PORT = PORTC", listing)
        Assert.Contains(".equ LCD_E    = 1", listing)
        Assert.Contains(".equ F_CPU = 8000000", listing)
        Assert.Contains("rcall lcd_init", listing)
        ' Each .db line is a byte count followed by the bytes. S(0) gains 0F,01 in front of
        ' 0F,80,41, making 5 bytes, while S(1) keeps its 3. The data: label comes first, and S(40)
        ' must not appear.
        Assert.Contains(".db 5,$0F,$01,$0F,$80,$41", listing)
        Assert.Contains(".db 3,$0F,$C0,$42", listing)
        Assert.DoesNotContain("$43", listing)
        Assert.True(listing.IndexOf("data:") < listing.IndexOf(".db 5"))
        Program.W(Sub() o.TabControl.SelectedTab = o.TabPage2Edytor)
    End Sub

    <Fact>
    Public Sub Kolory_własne_albo_stałe_przemalowują_znaki()
        Program.W(Sub()
                      ' With chkKolory set, the chosen colours go to picK0 and picK1 and the ROM
                      ' glyph for 41h is repainted, so pixel (4, 1) turns red. Clearing chkKolory
                      ' brings back LightSkyBlue, Black and a LightBlue LCD panel.
                      o.picKolor0.BackColor = Color.White
                      o.picKolor1.BackColor = Color.Red
                      o.chkKolory.Checked = True
                  End Sub)
        Assert.Equal({Color.White.ToArgb, Color.Red.ToArgb}, Program.W(Function() {o.picK0.BackColor.ToArgb, o.picK1.BackColor.ToArgb}))
        Dim b(10) As Byte
        ' ROM.picROM starts at code 32, so index 41h − 32 is the "A" glyph. FontNaBajty reads its
        ' eight row bytes.
        Program.W(Sub() FontNaBajty(b, ROM.picROM(&H41 - 32).Image))
        Assert.Equal(New Byte() {14, 17, 17, 17, 31, 17, 17, 0}, b.Take(8).ToArray)
        Assert.Equal(Color.Red.ToArgb, Program.W(Function() CType(ROM.picROM(&H41 - 32).Image, Bitmap).GetPixel(4, 1).ToArgb))
        Program.W(Sub() o.chkKolory.Checked = False)
        Assert.Equal({Color.LightSkyBlue.ToArgb, Color.Black.ToArgb}, Program.W(Function() {o.picK0.BackColor.ToArgb, o.picK1.BackColor.ToArgb}))
        Assert.Equal(Color.Black.ToArgb, Program.W(Function() CType(ROM.picROM(&H41 - 32).Image, Bitmap).GetPixel(4, 1).ToArgb))
        Assert.Equal(Color.LightBlue.ToArgb, Program.W(Function() Global.LCD.My.MyProject.Forms._2x16.tblLCD.BackColor.ToArgb))
    End Sub

    <Fact>
    Public Sub Pasek_stanu_i_podpowiedzi()
        ' Entering TGm1 shows text 211 and widens it from 16 to 20. Leaving clears the text and
        ' restores the width of 16.
        Program.zdarzenie(o.TGm1, "MouseEnter")
        Assert.Equal({tekst(211), "20"}, Program.W(Function() {o.lblStatus.Text, o.TGm1.Width.ToString}))
        Program.zdarzenie(o.TGm1, "MouseLeave")
        Assert.Equal({"", "16"}, Program.W(Function() {o.lblStatus.Text, o.TGm1.Width.ToString}))
        Program.zdarzenie(o.TGm0, "MouseEnter")
        Assert.Equal(tekst(210), Program.W(Function() o.lblStatus.Text))
        Program.zdarzenie(o.MenuCPU, "MouseEnter")
        Assert.Equal(tekst(260), Program.W(Function() o.lblStatus.Text))
        ' chkStatus shows or hides the status bar.
        Program.W(Sub() o.chkStatus.Checked = False)
        Assert.False(Program.W(Function() o.Status.Visible))
        Program.W(Sub() o.chkStatus.Checked = True)
        Assert.True(Program.W(Function() o.Status.Visible))
    End Sub

    <Fact>
    Public Sub Język_z_listy_zmienia_teksty_a_inny_zostawia()
        ' Pressing the box fills in three items. English turns text 11 into "files". "other..."
        ' gives a "not found" message and keeps English, and Polski brings back "plików".
        Program.wciśnij(o.cbJęzyk)
        Assert.Equal({"English", "Polski", "other..."}, Program.W(Function() o.cbJęzyk.Items.Cast(Of String).ToArray))
        Program.W(Sub() o.cbJęzyk.SelectedItem = "English")
        Assert.Equal("files", Program.W(Function() tekst(11)))
        Assert.Contains("not found", Program.komunikat(Sub() o.cbJęzyk.SelectedItem = "other..."))
        Assert.Equal("files", Program.W(Function() tekst(11)))
        Program.W(Sub() o.cbJęzyk.SelectedItem = "Polski")
        Assert.Equal("plików", Program.W(Function() tekst(11)))
    End Sub

    <Fact>
    Public Sub wczytajJĘZYK_zwraca_0_2_albo_inny_błąd()
        ' wczytajJĘZYK returns 0 for a file that loads, 2 for a missing file and 1 for a text
        ' number outside the array. Finally removes the bad file from the language folder.
        Dim folder = Program.W(Function() o.fileJęzyk.Path)
        ' numer tekstu poza tablicą
        Dim zły = IO.Path.Combine(folder, "zły.ini")
        IO.File.WriteAllText(zły, "99999=x")
        Try
            Assert.Equal({0, 2, 1}, Program.W(Function() {CInt(wczytajJĘZYK("Polski")), CInt(wczytajJĘZYK("brak")), CInt(wczytajJĘZYK("zły"))}))
        Finally
            IO.File.Delete(zły)
        End Try
    End Sub

    <Fact>
    Public Sub INFO_pokazuje_dane_programu_a_odnośniki_idą_do_pulpitu()
        ' Painting the info page fills the labels from the assembly data.
        Program.zdarzenie(o.TabPage6Info, "Paint", New PaintEventArgs(o.CreateGraphics, Rectangle.Empty))
        Assert.Equal({"LCD", "Version 2.1.0.0", "Copyright © LCD developers"}, Program.W(Function() {o.lblProductName.Text, o.lblVersion.Text, o.lblCopyright.Text}))
        ' zastępczy xdg-open zapisuje, co dostał
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim otwarte = IO.Path.Combine(folder, "otwarte.txt")
        IO.File.WriteAllText(IO.Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$*"" >> " & otwarte & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "xdg-open")).WaitForExit()
        Dim ścieżka = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & ścieżka)
        Try
            Program.zdarzenie(o.lblWWW, "Click")
            Program.zdarzenie(o.lblEmail, "Click")
            ' Polls up to 100 times at 50 ms, about 5 s, until both clicks have written a line.
            For i = 1 To 100
                If IO.File.Exists(otwarte) AndAlso IO.File.ReadAllLines(otwarte).Length = 2 Then Exit For
                Thread.Sleep(50)
            Next
            Dim linie = IO.File.ReadAllLines(otwarte)
            Assert.Contains("http://www.lcdtools.example/info/update.html", linie)
            Assert.Contains(linie, Function(l) l.StartsWith("mailto:info@lcdtools.example?subject=Lcd_Express"))
        Finally
            ' PATH is restored even if an assertion fails.
            Environment.SetEnvironmentVariable("PATH", ścieżka)
        End Try
        ' naciśnięcie na samym oknie wyłącza kursor
        Program.W(Sub() kursor = True)
        Program.wciśnij(o)
        Assert.False(Program.W(Function() kursor))
    End Sub

    <Fact>
    Public Sub CRC32_pliku()
        Dim plik = IO.Path.GetTempFileName()
        IO.File.WriteAllText(plik, "123456789")
        ' "123456789" is the standard CRC-32 check string, whose result is CBF43926. An empty
        ' temporary file gives 0.
        Assert.Equal(&HCBF43926UI, New C_CRC32().GetFileCrc32(New bFileStream With {.File = plik}))
        Assert.Equal(0UI, New C_CRC32().GetFileCrc32(New bFileStream With {.File = IO.Path.GetTempFileName()}))
    End Sub
End Class
