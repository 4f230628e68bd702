''' <summary>Zakładka PROJEKT: okno LCD, plik .lct, wpisy, znaki CG, CLR, generator i przesuwanie.</summary>
Public Class ProjektTests
    Private ReadOnly o As Main = Program.okno

    Private Function okno2x16() As Form
        Return Global.LCD.My.MyProject.Forms._2x16
    End Function

    ''' <summary>
    ''' Joins the texts of lbl_LCD cells od to od+ile-1 with commas, so kody(0, 3) reads cells 0, 1
    ''' and 2 and gives, for example, "48,69,20".
    ''' </summary>
    Private Function kody(ByVal od As Integer, ByVal ile As Integer) As String
        Return Program.W(Function() String.Join(",", Enumerable.Range(od, ile).Select(Function(i) lbl_LCD(i).Text)))
    End Function

    ''' <summary>Projekt z pliku napisanego ręcznie.</summary>
    Private Function projekt(ParamArray linie() As String) As String
        ' A new GUID name on every call keeps tests from sharing a project file. The path is
        ' returned so a test can read the saved file back or compare it with the remembered last
        ' project.
        Dim plik = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".lct")
        IO.File.WriteAllLines(plik, linie)
        Program.W(Sub()
                      o.chkSave.Checked = False
                      o.wczytaj_projekt(plik)
                  End Sub)
        Return plik
    End Function

    Private Sub karta(ByVal strona As TabPage)
        Program.W(Sub() o.TabControl.SelectedTab = strona)
    End Sub

    <Fact>
    Public Sub Okno_LCD_pokazuje_się_przy_karcie_idzie_za_oknem_i_zmienia_rozmiar()
        ' The LCD window must appear with the project tab and sit flush left of the main window:
        ' its X equals the main X minus its own width. It must keep that place after the main
        ' window moves.
        karta(o.TabPage3Projekt)
        Assert.True(Program.W(Function() okno2x16().Visible))
        Assert.Equal(Program.W(Function() o.Location.X - okno2x16().Width), Program.W(Function() okno2x16().Location.X))
        Program.W(Sub() o.Location = New Point(o.Location.X + 30, o.Location.Y + 10))
        Assert.Equal(Program.W(Function() New Point(o.Location.X - okno2x16().Width, o.Location.Y)), Program.W(Function() okno2x16().Location))
        ' Choosing 2x40 must give 80 picture cells and 80 address labels inside the 2x40 form. The
        ' test then switches back to 2x16 and leaves the tab, so the small window hides again.
        Program.W(Sub() o.rad2x40.Checked = True)
        Assert.Equal(80, Program.W(Function() pic_LCD.Count(Function(p) p.Parent Is Global.LCD.My.MyProject.Forms._2x40.tblLCD)))
        Assert.Equal(80, Program.W(Function() lblAdres.Count(Function(p) p.Parent IsNot Nothing AndAlso p.Parent.Parent.Parent Is Global.LCD.My.MyProject.Forms._2x40)))
        Program.W(Sub() o.rad2x16.Checked = True)
        karta(o.TabPage2Edytor)
        Assert.False(Program.W(Function() okno2x16().Visible))
    End Sub

    <Fact>
    Public Sub Plik_lct_otwiera_zapisuje_i_wraca_sam_przy_starcie()
        ' The first line picks the display size. Each entry line is a number, a tab, the text, a
        ' tab and an optional CG block. The trailing tab and space must survive saving, because
        ' the file is compared line for line afterwards.
        Dim linie = {"2x20", "0" & vbTab & "dd{80,48,69,0F,C0,57}" & vbTab, "40" & vbTab & "dd{0F,85,41}" & vbTab & "c1{1F,00,00,00,00,00,00,00,00,00,00} "}
        Dim plik = projekt(linie)
        Assert.True(Program.W(Function() o.rad2x20.Checked))
        ' Entry 0 is shown on load. Its bytes after 80 fill cells 0 and 1, and cell 2 stays blank
        ' (20). After 0F,C0 the next byte lands in cell 40.
        Assert.Equal("48,69,20", kody(0, 3))
        Assert.Equal("57,20", kody(40, 2))
        Assert.Contains(IO.Path.GetFileName(plik), Program.W(Function() o.Text))
        Program.W(Sub() o.chkSave.Checked = True)
        ' With chkSave set, TPm1 rewrites the same file, clears chkSave and stores the path as
        ' ostatni_projekt.
        Program.wciśnij(o.TPm1)
        Assert.Equal(linie, IO.File.ReadAllLines(plik))
        Assert.False(Program.W(Function() o.chkSave.Checked))
        ' chkPamięć: ostatni projekt otwiera się sam
        Assert.Equal(plik, Program.W(Function() Global.LCD.My.MySettings.Default.ostatni_projekt))
        ' Blanking S(0) and starting timWczytajLCT imitates a start-up. The 500 ms wait gives the
        ' timer time to load the remembered file and restore S(0).
        Program.W(Sub()
                      S(0) = ""
                      o.timWczytajLCT.Enabled = True
                  End Sub)
        Thread.Sleep(500)
        Assert.Equal("dd{80,48,69,0F,C0,57}", Program.W(Function() S(0)))
        Program.W(Sub() o.rad2x16.Checked = True)
    End Sub

    <Fact>
    Public Sub Nowy_projekt_pyta_o_zmiany_i_czyści_wpisy()
        projekt("2x16", "3" & vbTab & "dd{80,41}" & vbTab)
        Program.W(Sub() o.chkSave.Checked = True)
        ' Cancel on the unsaved-changes prompt keeps the entry. Answering No discards the changes,
        ' clears the entries and puts "[new]" in the title.
        Assert.Contains(tekst(102), Program.komunikat(Sub() Program.zdarzenie(o.TPm2, "Click"), "Cancel"))
        Assert.Equal("dd{80,41}", Program.W(Function() S(3)))
        Program.komunikat(Sub() Program.zdarzenie(o.TPm2, "Click"), "No")
        Assert.Equal("", Program.W(Function() S(3)))
        Assert.Equal(" LCD EXPRESS  [new]", Program.W(Function() o.Text))
        karta(o.TabPage2Edytor)
    End Sub

    <Fact>
    Public Sub Wpisy_strony_przesuwanie_i_wklejanie()
        projekt("2x16", "0" & vbTab & "dd{80,41}" & vbTab, "1" & vbTab & "dd{80,42}" & vbTab, "69" & vbTab & "dd{0F,81,43}" & vbTab)
        ' TPm4 swaps entries 0 and 1 and moves indexE to 1. Pressing TPm3 twice brings the order
        ' back, and these moves set chkSave.
        Program.zdarzenie(o.TPm4, "Click")
        Assert.Equal({"dd{80,42}", "dd{80,41}"}, Program.W(Function() {S(0), S(1)}))
        Assert.Equal(1, Program.W(Function() indexE))
        Program.zdarzenie(o.TPm3, "Click")
        Program.zdarzenie(o.TPm3, "Click")
        Assert.Equal({"dd{80,41}", "dd{80,42}"}, Program.W(Function() {S(0), S(1)}))
        Assert.True(Program.W(Function() o.chkSave.Checked))
        ' przeciągnięcie wpisu na wpis 7
        Program.zdarzenie(Program.matrix.picTXT(7), "DragDrop", New DragEventArgs(New DataObject(DataFormats.Text, "dd{80,45}"), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        Assert.Equal({"dd{80,45}", "7"}, Program.W(Function() {S(7), CStr(indexE)}))
        ' prawy przycisk wkleja wpis wzięty ostatnio
        Program.W(Sub() S_ = "dd{80,44}")
        ' A right click pastes S_ into S(5) and also shows it on the LCD, so cell 0 reads 44.
        Program.wciśnij(Program.matrix.picTXT(5), MouseButtons.Right)
        Assert.Equal("dd{80,44}", Program.W(Function() S(5)))
        Assert.Equal("44,20", kody(0, 2))
        ' strona 64: etykiety i wpis 69 na LCD
        Program.W(Sub()
                      o.rad64.Checked = True
                      o.rad64.PerformClick()
                  End Sub)
        Assert.Equal({"64", "69"}, Program.W(Function() {CStr(pozycja_rad), Program.matrix.lblTXT(5).Text}))
        Program.W(Sub()
                      indexE = 5
                      SnaLCD()
                  End Sub)
        Assert.Equal("20,43", kody(0, 2))
        ' Going back to page 0 keeps later tests on the first page.
        Program.W(Sub() o.rad0.PerformClick())
    End Sub

    <Fact>
    Public Sub Znak_CG_z_klatek_edytora_i_jego_czyszczenie()
        ' A pixel is set at (5, 5), then, after the TGm6 and picRAM(1) steps, another at (105, 5).
        ' TPe0 turns the edited frames into CG character 0, giving a count of 2, the label "1/2"
        ' and a pending change.
        projekt("2x16", "0" & vbTab & "dd{80,00,41}" & vbTab)
        Program.nowy_zestaw()
        Program.W(Sub() Program.matrix.Kliknij(New Point(5, 5)))
        Program.wciśnij(o.TGm6)
        Program.wciśnij(Program.matrix.picRAM(1), MouseButtons.Right)
        Program.W(Sub() Program.matrix.Kliknij(New Point(105, 5)))
        karta(o.TabPage3Projekt)
        Program.wciśnij(o.TPe0)
        Assert.Equal({"2", "1/2", "True"}, Program.W(Function() {ile_CG(0).ToString, lblCG(0).Text, o.chkSave.Checked.ToString}))
        Dim b(10) As Byte
        ' Cell 0 shows the first frame, whose first byte is 16, written 10 hex in the c0 block.
        ' Each frame takes 11 bytes, so the second frame's first byte, 11, follows ten zeros.
        Program.W(Sub() FontNaBajty(b, pic_LCD(0).Image))
        Assert.Equal(16, b(0))
        Program.W(Sub() LCDnaS())
        Assert.StartsWith("c0{10,00,00,00,00,00,00,00,00,00,00,11,00", Program.W(Function() S_CG(0)))
        ' TPc0 empties CG character 0, leaving a frame count of 0 and a blank label.
        Program.wciśnij(o.TPc0)
        Assert.Equal({"0", ""}, Program.W(Function() {ile_CG(0).ToString, lblCG(0).Text}))
        karta(o.TabPage2Edytor)
    End Sub

    <Fact>
    Public Sub Kursor_na_LCD_wpisuje_tekst_i_znak_CG_a_inny_wpis_je_zapisuje()
        projekt("2x16")
        Program.nowy_zestaw()
        Program.W(Sub() Program.matrix.Kliknij(New Point(5, 5)))
        karta(o.TabPage3Projekt)
        Program.wciśnij(o.TPe0)
        ' Clicking a cell turns the cursor on. "Hi" lands as 48 and 69, and after the backspace
        ' and ą, cell 2 still reads 20.
        Program.wciśnij(pic_LCD(0))
        For Each znak In "Hi" & ChrW(8) & ChrW(&H105)
            Program.zdarzenie(okno2x16(), "KeyPress", New KeyPressEventArgs(znak))
        Next
        ' With the cursor moved to cell 40, clicking picCGRAM(0) writes CG code 00 there.
        Program.wciśnij(pic_LCD(40))
        Program.wciśnij(picCGRAM(0))
        Assert.Equal({"48,69,20", "00,20", "True"}, {kody(0, 3), kody(40, 2), Program.W(Function() o.chkSave.Checked.ToString)})
        ' Selecting another entry stores the LCD into S(0), with cell 40 as 0F,C0,00, and the CG
        ' data into S_CG(0), then turns the cursor off. Selecting entry 0 again shows the same
        ' cells.
        Program.kliknij_wpis(Program.matrix.picTXT(1))
        Assert.Equal({"dd{80,48,69,0F,C0,00}", "c0{10,00,00,00,00,00,00,00,00,00,00} "}, Program.W(Function() {S(0), S_CG(0)}))
        Assert.False(Program.W(Function() baza.kursor))
        Program.kliknij_wpis(Program.matrix.picTXT(0))
        Assert.Equal({"48,69,20", "00"}, {kody(0, 3), kody(40, 1)})
        ' kursor z komórki 79 wraca do 0; bez kursora klik CG RAM nic nie wpisuje
        Program.wciśnij(pic_LCD(79))
        Program.zdarzenie(okno2x16(), "KeyPress", New KeyPressEventArgs("A"c))
        Program.zdarzenie(okno2x16(), "KeyPress", New KeyPressEventArgs("B"c))
        ' With the cursor off, the picCGRAM(0) click must change nothing, so cell 0 keeps 42.
        Program.W(Sub() kursor_off())
        Program.wciśnij(picCGRAM(0))
        Assert.Equal({"42,69", "41"}, {kody(0, 2), kody(79, 1)})
        karta(o.TabPage2Edytor)
    End Sub

    <Fact>
    Public Sub CLR_przełącza_postać_z_0F()
        projekt("2x16", "0" & vbTab & "dd{80,41}" & vbTab)
        ' With TPm8 checked, a click puts 0F before the entry's first byte. With TPm8 unchecked,
        ' the next click takes it away again.
        Program.W(Sub() o.TPm8.Checked = True)
        Program.zdarzenie(o.TPm8, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
        Assert.Equal("dd{0F,80,41}", Program.W(Function() S(0)))
        Program.W(Sub()
                      edycjaLCD = False
                      o.TPm8.Checked = False
                  End Sub)
        Program.zdarzenie(o.TPm8, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
        Assert.Equal("dd{80,41}", Program.W(Function() S(0)))
    End Sub

    <Fact>
    Public Sub Generator_animuje_a_przesuwanie_obraca_linie()
        ' Cell 0 shows CG character 0, followed by 41. The c0 block holds two 11-byte frames,
        ' starting with 01 and 02.
        projekt("2x16", "0" & vbTab & "dd{80,00,41}" & vbTab & "c0{01,00,00,00,00,00,00,00,00,00,00,02,00,00,00,00,00,00,00,00,00,00} ")
        karta(o.TabPage3Projekt)
        ' TPg0 becomes timRun.Interval in milliseconds. A click on the tab control stops the
        ' animation.
        Program.W(Sub() o.TPg0.Text = "20")
        Program.wciśnij(o.TPg1)
        Assert.Equal({"True", "20"}, Program.W(Function() {o.timRun.Enabled.ToString, o.timRun.Interval.ToString}))
        Thread.Sleep(300)
        Program.zdarzenie(o.TabControl, "Click")
        Assert.False(Program.W(Function() o.timRun.Enabled))
        ' Each takt steps the CG frame, so one more takt shows the other frame. If poz_CG(0) read
        ' 1, the first image byte is 2; otherwise it is 1.
        Program.W(Sub() takt())
        Dim b(10) As Byte
        Dim pierwsza = Program.W(Function() poz_CG(0))
        Program.W(Sub() takt())
        Program.W(Sub() FontNaBajty(b, pic_LCD(0).Image))
        Assert.Equal(If(pierwsza = 1, 2, 1), b(0))
        ' TPg4 rotates the first line left: 00,41 becomes 41,20, and the 00 from cell 0 wraps to
        ' cell 39. Two TPg5 presses rotate it right twice: 41,20…00 becomes 00,41,20 and then
        ' 20,00,41.
        Program.wciśnij(o.TPg4)
        Assert.Equal("41,20", kody(0, 2))
        Assert.Equal("00", kody(39, 1))
        Program.wciśnij(o.TPg5)
        Program.wciśnij(o.TPg5)
        Assert.Equal("20,00,41", kody(0, 3))
        ' TPg2 starts timShiftL, and a second press stops it.
        Program.wciśnij(o.TPg2)
        Assert.True(Program.W(Function() o.timShiftL.Enabled))
        Program.wciśnij(o.TPg2)
        ' A negative TPg0 value shows text 107 and leaves timShiftR off. TPg0 is then set back to
        ' 100.
        Program.W(Sub() o.TPg0.Text = "-5")
        Assert.Contains(tekst(107), Program.komunikat(Sub() Program.wciśnij(o.TPg3)))
        Assert.False(Program.W(Function() o.timShiftR.Enabled))
        Program.W(Sub() o.TPg0.Text = "100")
        karta(o.TabPage2Edytor)
    End Sub

    <Fact>
    Public Sub LCDnaS_koduje_przerwy_i_adresy_a_SnaLCD_czyta_je_z_powrotem()
        projekt("2x16")
        ' Cells 0, 1, 3, 6 and 40 get 40, 41, 43, 46 and 40. LCDnaS opens with 80 and writes a
        ' one-cell gap as 20. A longer gap becomes a new address (0F,86 for cell 6), and the
        ' second line becomes 0F,C0. SnaLCD reverses this and fills blanks with 20.
        Program.W(Sub()
                      For Each i In {0, 1, 3, 6, 40}
                          lbl_LCD(i).Text = "4" & (i Mod 10)
                      Next
                      edycjaLCD = True
                      LCDnaS()
                  End Sub)
        Assert.Equal("dd{80,40,41,20,43,0F,86,46,0F,C0,40}", Program.W(Function() S(0)))
        Program.W(Sub() SnaLCD())
        Assert.Equal("40,41,20,43,20,20,46", kody(0, 7))
        Assert.Equal("40", kody(40, 1))
        ' pusty wyświetlacz: pusty wpis
        Program.W(Sub()
                      DDRAMclr() : DDRAMlbl()
                      edycjaLCD = True
                      LCDnaS()
                  End Sub)
        Assert.Equal("", Program.W(Function() S(0)))
    End Sub

    <Fact>
    Public Sub wczytajCG_czyta_klatki_po_11_bajtów()
        ' The text splits into frames of 11 bytes, so 33 bytes give 3 frames, position 1 and the
        ' label "1/3". CG(3,0,10) is the last byte of frame 0, and the space before 11 does not
        ' stop the third frame.
        Program.W(Sub() wczytajCG(3, "01,02,03,04,05,06,07,08,09,0A,0B,1F,00,00,00,00,00,00,00,00,00,00, 11,00,00,00,00,00,00,00,00,00,00"))
        Assert.Equal({"3", "1", "1/3"}, Program.W(Function() {ile_CG(3).ToString, poz_CG(3).ToString, C(3)}))
        Assert.Equal({&HB, &H1F, &H11}, Program.W(Function() {CInt(CG(3, 0, 10)), CInt(CG(3, 1, 0)), CInt(CG(3, 2, 0))}))
    End Sub

    <Fact>
    Public Sub CLR_zmienia_projekt_a_bez_chkPamięć_ostatni_projekt_jest_zapominany()
        Dim plik = projekt("2x16", "0" & vbTab & "dd{80,41}" & vbTab)
        ' CLR on a loaded entry marks the project changed.
        Program.W(Sub() o.TPm8.Checked = True)
        Program.zdarzenie(o.TPm8, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
        Assert.True(Program.W(Function() o.chkSave.Checked))
        ' zamknięcie programu: z chkPamięć projekt zostaje, bez niej jest zapominany
        Dim zamknij = Sub() Program.zdarzenie(o, "FormClosing", New FormClosingEventArgs(CloseReason.UserClosing, False))
        zamknij()
        Assert.Equal(plik, Program.W(Function() Global.LCD.My.MySettings.Default.ostatni_projekt))
        Program.W(Sub() o.chkPamięć.Checked = False)
        zamknij()
        Assert.Equal("", Program.W(Function() Global.LCD.My.MySettings.Default.ostatni_projekt))
        ' Restores chkPamięć and clears chkSave and baza.koniec, so later tests find the form as
        ' before.
        Program.W(Sub()
                      o.chkPamięć.Checked = True
                      o.chkSave.Checked = False
                      baza.koniec = False
                  End Sub)
    End Sub
End Class
