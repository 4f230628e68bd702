Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Start i koniec "
    ''' <summary>
    ''' Startup runs in a fixed order: the splash is shown, then the editor, display and ROM
    ''' character data are built. Next the display memories are cleared and labelled, and only after
    ''' that is LCD_ready raised. The timers start last, so no tick can reach matrix before it
    ''' exists.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        STARTER.Show()
        ' DoEvents lets the splash form paint before the blocking work that follows.
        Application.DoEvents()
        matrix = New matryca
        matrix.RAM()
        matrix.TXT()
        symulatorCG.LCD()
        ROM.wczytaj()
        ' Each PROGRESS call moves the splash bar one step, up to its Maximum of 40, and pumps
        ' messages.
        PROGRESS()
        DDRAMclr()
        DDRAMlbl()
        CGRAMclrAll()
        baza.LCD_ready = True
        ' The handler is called directly with Me and empty args, so the current display option is
        ' applied once without a user click.
        rad_LCD_CheckedChanged(Me, EventArgs.Empty)
        ' język z folderu programu
        fileJęzyk.Path = AppDomain.CurrentDomain.BaseDirectory
        załadujJęzyk()
        ' GetPathRoot reduces the working directory to its root, e.g. "C:\work" gives "C:\".
        Drive.Drive = IO.Path.GetPathRoot(CurDir())
        Folder.Path = CurDir()
        ' ile = 0 means only frame 0 is visible in the editor. Its picture and label are shown by
        ' hand, and index selects it.
        ile = 0
        matrix.picRAM(0).Visible = True
        matrix.lblRAM(0).Visible = True
        index = 0
        matrix.wybierz_fonta()
        matrix.remember0()
        przeładuj()
        STARTER.Close()
        ' Every leaf of the CPU menu, at any depth, gets TC_Click through the recursive
        ' dołącz_CPU.
        For Each pozycja As ToolStripMenuItem In TC.DropDownItems
            dołącz_CPU(pozycja)
        Next
        ' The 10 ms timer both samples the mouse for drawing and repaints the matrix.
        timMatrix.Interval = 10
        timMatrix.Enabled = True
        ' Reopening the last project is left to a one-shot timer, so it happens after Load has
        ' returned and the form is up. It only happens when chkPamięć is checked.
        timWczytajLCT.Enabled = chkPamięć.Checked
    End Sub

    ''' <summary>Każdy procesor (pozycja bez podmenu) menu CPU wybiera się kliknięciem.</summary>
    Private Sub dołącz_CPU(ByVal pozycja As ToolStripMenuItem)
        ' The recursion stops at items whose DropDownItems is empty, and those leaves are the only
        ' items that get a handler.
        If pozycja.DropDownItems.Count = 0 Then AddHandler pozycja.Click, AddressOf TC_Click
        For Each podpozycja As ToolStripMenuItem In pozycja.DropDownItems
            dołącz_CPU(podpozycja)
        Next
    End Sub

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        baza.koniec = True
        ' Bez chkPamięć ostatni projekt jest zapominany i nie otwiera się przy następnym starcie.
        If Not chkPamięć.Checked Then My.Settings.ostatni_projekt = ""
    End Sub

    Private Sub Main_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        kursor_off()
    End Sub
#End Region

#Region " Matryca w timMatrix_Tick "
    ''' <summary>
    ''' Drawing polls the mouse on each tick instead of using mouse events, so a drag with the left
    ''' button held paints across cells of PicMatryca.
    ''' </summary>
    Private Sub timMatrix_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timMatrix.Tick
        If Control.MouseButtons = MouseButtons.Left Then
            Dim p As Point = PicMatryca.PointToClient(Control.MousePosition)
            ' Cells are 25 px squares in a 5 x 8 grid, e.g. p = (60, 190) gives cell (2, 7). The
            ' Math.Min clamps keep points past the last full cell inside column 4 and row 7.
            Dim komórka As New Point(Math.Min(p.X \ 25, 4), Math.Min(p.Y \ 25, 7))
            ' Trzymany przycisk przełącza każdą komórkę tylko raz.
            If PicMatryca.ClientRectangle.Contains(p) AndAlso komórka <> mouseOffset Then
                mouseOffset = komórka
                matrix.Kliknij(p)
            End If
        Else
            ' Releasing the button forgets the last cell, so the next press toggles even the cell
            ' that was toggled last.
            mouseOffset = New Point(-1, -1)
        End If
        ' Repainting happens on every tick, whether or not a button is held.
        matrix.maluj()
    End Sub
#End Region

#Region " Rodziny przycisków: podpowiedzi i powiększenie "
    ''' <summary>Numer podpowiedzi: TEe 200+n, TGm 210+n, TPm 220+n, TPg 250+n, TPc 242, TPe 243.</summary>
    Private Function podpowiedź(ByVal nazwa As String) As Integer
        ' Val reads the digits after the three-letter prefix, and non-numeric text gives 0. For
        ' example, "TGm7" gives 217, "TPm10" gives 230 and "TPg3" gives 253. TPc ignores n, and
        ' every other prefix, TPe included, falls to 243.
        Dim n As Integer = Val(Mid(nazwa, 4))
        Select Case Strings.Left(nazwa, 3)
            Case "TEe" : Return 200 + n
            Case "TGm" : Return 210 + n
            Case "TPm" : Return 220 + n
            Case "TPg" : Return 250 + n
            Case "TPc" : Return 242
            Case Else : Return 243
        End Select
    End Function

    ''' <summary>
    ''' TPg0 is hooked through Enter (focus) rather than MouseEnter. sender is Object, so Name and
    ''' Size are resolved late at run time.
    ''' </summary>
    Private Sub przycisk_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles TEe0.MouseEnter, TEe1.MouseEnter, TEe2.MouseEnter, TEe3.MouseEnter, TEe4.MouseEnter, TEe5.MouseEnter, TEe6.MouseEnter,
            TGm0.MouseEnter, TGm1.MouseEnter, TGm2.MouseEnter, TGm3.MouseEnter, TGm4.MouseEnter, TGm5.MouseEnter, TGm6.MouseEnter, TGm7.MouseEnter, TGm8.MouseEnter,
            TPm1.MouseEnter, TPm10.MouseEnter, TPm5.MouseEnter, TPg0.Enter, TPg1.MouseEnter, TPg2.MouseEnter, TPg3.MouseEnter, TPg4.MouseEnter, TPg5.MouseEnter,
            TPc0.MouseEnter, TPc1.MouseEnter, TPc2.MouseEnter, TPc3.MouseEnter, TPc4.MouseEnter, TPc5.MouseEnter, TPc6.MouseEnter, TPc7.MouseEnter,
            TPe0.MouseEnter, TPe1.MouseEnter, TPe2.MouseEnter, TPe3.MouseEnter, TPe4.MouseEnter, TPe5.MouseEnter, TPe6.MouseEnter, TPe7.MouseEnter
        ' Rosną tylko obrazki 16x16 (TGm, TPm1, TPm10); pozostałe zachowują swój rozmiar.
        If TypeOf sender Is PictureBox AndAlso sender.Name Like "T[GP]m*" Then sender.Size = New Size(20, 20)
        ' The hint text comes from the tekst table filled by wczytajJĘZYK, at the index chosen by
        ' podpowiedź.
        lblStatus.Text = tekst(podpowiedź(sender.Name))
    End Sub

    Private Sub przycisk_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles TEe0.MouseLeave, TEe1.MouseLeave, TEe2.MouseLeave, TEe3.MouseLeave, TEe4.MouseLeave, TEe5.MouseLeave, TEe6.MouseLeave,
            TGm0.MouseLeave, TGm1.MouseLeave, TGm2.MouseLeave, TGm3.MouseLeave, TGm4.MouseLeave, TGm5.MouseLeave, TGm6.MouseLeave, TGm7.MouseLeave, TGm8.MouseLeave,
            TPm1.MouseLeave, TPg0.Leave, TPg1.MouseLeave, TPg2.MouseLeave, TPg3.MouseLeave, TPg4.MouseLeave, TPg5.MouseLeave,
            TPc0.MouseLeave, TPc1.MouseLeave, TPc2.MouseLeave, TPc3.MouseLeave, TPc4.MouseLeave, TPc5.MouseLeave, TPc6.MouseLeave, TPc7.MouseLeave,
            TPe0.MouseLeave, TPe1.MouseLeave, TPe2.MouseLeave, TPe3.MouseLeave, TPe4.MouseLeave, TPe5.MouseLeave, TPe6.MouseLeave, TPe7.MouseLeave
        ' The same name pattern as in przycisk_MouseEnter returns the enlarged images to 16x16.
        If TypeOf sender Is PictureBox AndAlso sender.Name Like "T[GP]m*" Then sender.Size = New Size(16, 16)
        lblStatus.Text = ""
    End Sub

    Private Sub Menu_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCPU.MouseEnter, MenuF.MouseEnter, Panel5.MouseEnter
        ' MenuCPU shows text 260, MenuF shows 261, and any other sender (Panel5) shows 262.
        lblStatus.Text = tekst(If(sender Is MenuCPU, 260, If(sender Is MenuF, 261, 262)))
    End Sub

    Private Sub Menu_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCPU.MouseLeave, MenuF.MouseLeave
        lblStatus.Text = ""
    End Sub
#End Region

#Region " Edytor: TEe i TGm "
    Private Sub TEe_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TEe0.MouseDown, TEe1.MouseDown, TEe2.MouseDown, TEe3.MouseDown, TEe4.MouseDown, TEe5.MouseDown, TEe6.MouseDown
        pik()
        ' The key number is the digit after "TEe", e.g. "TEe3" gives 3 (move down).
        klawisz = Val(Mid(sender.name, 4))
        ' Only the four move keys clear memoryBlokada; the undo and redo keys 5 and 6 leave it as
        ' it is.
        If klawisz >= 1 And klawisz <= 4 Then memoryBlokada = False
        Select Case klawisz
            Case 0
                ' chkBlokada: przesuwanie z zawijaniem (Move*) albo z kropkami poza krawędzią (Move*_)
                chkBlokada.Checked = Not chkBlokada.Checked
                ' The button image mirrors the new chkBlokada state, so the active move mode stays
                ' visible.
                TEe0.Image = If(chkBlokada.Checked, My.Resources.m, My.Resources.m_)
            Case 1 : If chkBlokada.Checked Then matrix.MoveUp() Else matrix.MoveUp_()
            Case 2 : If chkBlokada.Checked Then matrix.MoveRight() Else matrix.MoveRight_()
            Case 3 : If chkBlokada.Checked Then matrix.MoveDown() Else matrix.MoveDown_()
            Case 4 : If chkBlokada.Checked Then matrix.MoveLeft() Else matrix.MoveLeft_()
            Case 5 : matrix.remindUndo()
            Case 6 : matrix.remindRedo()
        End Select
    End Sub

    Private Sub TGm_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TGm1.MouseDown, TGm2.MouseDown, TGm4.MouseDown, TGm5.MouseDown, TGm6.MouseDown, TGm7.MouseDown, TGm8.MouseDown
        pik()
        ' The image is shrunk back to 16x16 on press, undoing the enlargement from
        ' przycisk_MouseEnter.
        sender.Size = New Size(16, 16)
        Select Case Val(Mid(sender.name, 4))
            Case 1 : zapisz_plik()
            Case 2
                ' With no file selected in the list there is nothing to delete.
                If File.FileName = "" Then Exit Sub
                Dim plik As String = IO.Path.Combine(File.Path, File.FileName)
                If MsgBox(tekst(105) & Chr(10) & File.FileName, MsgBoxStyle.YesNo, " LCD") = MsgBoxResult.Yes Then
                    IO.File.Delete(plik)
                    ' The list is reread after the delete, so the count shown beside text 11
                    ' matches the folder.
                    File.Refresh()
                    lblFileFound.Text = File.Items.Count & " " & language.tekst(11)
                End If
            Case 4
                ' czy_zapisać_lcd leaves its answer in rezultat. Cancel is only possible when the
                ' prompt was actually shown.
                czy_zapisać_lcd()
                If rezultat = MsgBoxResult.Cancel Then Exit Sub
                ' Clearing adres detaches the frames from any .lcd file. The editor then returns
                ' to a single empty frame 0, as at startup.
                adres = ""
                matrix.wyczyść_fonty()
                ile = 0
                matrix.picRAM(0).Visible = True
                matrix.lblRAM(0).Visible = True
                matrix.remember0()
            ' Buttons 5 to 8 reuse the toolstrip handlers and pass the same sender and args along.
            Case 5 : TSbtnOdejmij_Click(sender, e)
            Case 6 : TSbtnDodaj_Click(sender, e)
            Case 7 : TSbtnWLewo_Click(sender, e)
            Case 8 : TSbtnWPrawo_Click(sender, e)
        End Select
    End Sub

    Private Sub TGm0_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TGm0.TextChanged
        ' Any edit of the name marks it changed; nazwa_pliku clears the flag when it writes the
        ' name itself.
        zmiany_nazwy = True
    End Sub
#End Region

#Region " Projekt: TPm, TPg, TPc, TPe "
    Private Sub TPm_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TPm1.MouseDown, TPm10.MouseDown
        pik()
        sender.Size = New Size(16, 16)
        ' TPm1 saves to the current project file; TPm10 always asks for a new name.
        If sender Is TPm1 Then zapisz_projekt() Else zapisz_projekt_jako()
    End Sub

    Private Sub TPm0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TPm0.Click
        zakończ()
        ' czy_zapisać_lct returns 0 when nothing is unsaved, which never equals Cancel, so only an
        ' explicit Cancel stops the open.
        If czy_zapisać_lct() = MsgBoxResult.Cancel Then Exit Sub
        OpenFile.Filter = "(*.lct)|*.lct"
        If OpenFile.ShowDialog() = DialogResult.OK Then wczytaj_projekt(OpenFile.FileName)
    End Sub

    Private Sub TPm2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TPm2.Click
        zakończ()
        NowyS()
    End Sub

    ''' <summary>TPm3 / TPm4: wybrany wpis zamienia się miejscem z lewym / prawym sąsiadem.</summary>
    Private Sub TPm34_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TPm3.Click, TPm4.Click
        ' indexE is the position inside the 32-entry page, so moving left from 0 or right from 31
        ' does nothing.
        Dim krok As Integer = If(sender Is TPm3, -1, 1)
        If indexE + krok < 0 Or indexE + krok > 31 Then Exit Sub
        zakończ()
        ' Pending LCD or CG edits are first written back into S, so the swap moves the current
        ' content.
        If edycjaLCD Or edycjaCG Then LCDnaS()
        ' pozycja_rad is the page start. For example, page 32 with indexE 5 and TPm4 swaps entries
        ' 37 and 38.
        Dim a As Integer = indexE + pozycja_rad
        Dim tmp As String = S(a) : S(a) = S(a + krok) : S(a + krok) = tmp
        ' S_CG is swapped together with S, so each text keeps its CG data.
        tmp = S_CG(a) : S_CG(a) = S_CG(a + krok) : S_CG(a + krok) = tmp
        If krok < 0 Then matrix.picTXTup() Else matrix.picTXTdown()
        ' indexE follows the moved entry, so the selection stays on it.
        indexE += krok
        chkSave.Checked = True
        matrix.wybierz_TXT()
    End Sub

    Private Sub TPg_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TPg1.MouseDown, TPg2.MouseDown, TPg3.MouseDown, TPg4.MouseDown, TPg5.MouseDown
        pik()
        ' The cursor is turned off before any generator or shift action runs.
        kursor_off()
        Select Case Val(Mid(sender.name, 4))
            Case 1 : Generator_on_off()
            Case 2 : ShiftL_on_off()
            Case 3 : ShiftR_on_off()
            Case 4 : taktSL()
            Case 5 : taktSR()
        End Select
    End Sub

    ''' <summary>TPe(j): klatki edytora 0..ile stają się znakiem CG j; TPc(j): czyści znak j.</summary>
    Private Sub TPce_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TPc0.MouseDown, TPc1.MouseDown, TPc2.MouseDown, TPc3.MouseDown, TPc4.MouseDown, TPc5.MouseDown, TPc6.MouseDown, TPc7.MouseDown,
            TPe0.MouseDown, TPe1.MouseDown, TPe2.MouseDown, TPe3.MouseDown, TPe4.MouseDown, TPe5.MouseDown, TPe6.MouseDown, TPe7.MouseDown
        pik()
        zakończ()
        Dim j As Integer = Val(Mid(sender.name, 4))
        ' j is the digit after the prefix. TPe copies editor frames into character j; TPc only
        ' clears it.
        Dim edytor As Boolean = sender.name.StartsWith("TPe")
        Dim b(10) As Byte
        For k = 0 To 31
            ' Every one of the 32 frame slots is rewritten. For example, with ile = 2 slots 0..2
            ' get the editor images and 3..31 are zeroed, so frames from a longer earlier
            ' character cannot remain.
            If edytor And k <= ile Then FontNaBajty(b, matrix.picRAM(k).Image) Else Array.Clear(b, 0, 11)
            For r = 0 To 10
                CG(j, k, r) = b(r)
            Next
        Next
        ' ile is the last frame index, so the frame count is ile + 1; a cleared character has 0
        ' frames.
        ile_CG(j) = If(edytor, ile + 1, 0)
        poz_CG(j) = 1
        pokaż_CG(j)
        If Not edytor Then CGRAMszarak(j)
        CGRAMlbl()
        ' Setting edycjaCG makes later saves and swaps call LCDnaS before they touch S.
        edycjaCG = True
        chkSave.Checked = True
    End Sub

    Private Sub timWczytajLCT_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timWczytajLCT.Tick
        ' The timer disables itself first, so the load runs at most once. A missing or empty path
        ' does nothing.
        timWczytajLCT.Enabled = False
        If My.Settings.ostatni_projekt <> "" AndAlso IO.File.Exists(My.Settings.ostatni_projekt) Then wczytaj_projekt(My.Settings.ostatni_projekt)
    End Sub
#End Region

#Region " Plik projektu (.lct) "
    ''' <summary>Linia 1 = format(); potem n TAB S(n) TAB S_CG(n) dla każdego niepustego wpisu.</summary>
    Public Sub zapisz_projekt()
        ' Without a file name this goes to save-as, which sets plik_S and calls back here once. If
        ' that dialog is cancelled, nothing is written.
        If plik_S = "" Then zapisz_projekt_jako() : Exit Sub
        ' In this one-line If both statements after Then run only when the condition holds.
        If edycjaLCD Or edycjaCG Then LCDnaS() : matrix.oznacz_TXT(indexE)
        Dim linie As New List(Of String) From {format()}
        For n = 0 To 255
            ' Empty entries are skipped and each line carries its index, e.g. entry 37 is written
            ' as "37", TAB, text, TAB, CG data, so loading can restore entries with gaps between
            ' them.
            If S(n) <> "" Then linie.Add(n & vbTab & S(n) & vbTab & S_CG(n))
        Next
        ' WriteAllLines replaces the whole file.
        IO.File.WriteAllLines(plik_S, linie)
        chkSave.Checked = False
        ' The saved path is what timWczytajLCT reopens on the next start.
        My.Settings.ostatni_projekt = plik_S
    End Sub

    Public Sub zapisz_projekt_jako()
        SaveFile.Filter = "(*.lct)|*.lct"
        SaveFile.DefaultExt = "lct"
        ' A cancelled dialog leaves plik_S and the title unchanged.
        If SaveFile.ShowDialog() <> DialogResult.OK Then Exit Sub
        plik_S = SaveFile.FileName
        Me.Text = " LCD  [" & IO.Path.GetFileName(plik_S) & "]"
        zapisz_projekt()
    End Sub

    Public Sub wczytaj_projekt(ByVal plik As String)
        Dim linie() As String = IO.File.ReadAllLines(plik)
        ' All 256 entries are emptied first, so entries missing from the file end up empty.
        For n = 0 To 255
            S(n) = "" : S_CG(n) = ""
        Next
        ' An empty file has no linie(0), and that index throws.
        ustaw_format(linie(0))
        For Each linia In linie.Skip(1)
            Dim pola() As String = linia.Split(vbTab)
            ' Lines with fewer than two TAB fields, such as a blank last line, are skipped.
            If pola.Length < 2 Then Continue For
            ' CInt throws on a non-numeric index field, and the exception leaves this method.
            S(CInt(pola(0))) = pola(1)
            If pola.Length > 2 Then S_CG(CInt(pola(0))) = pola(2)
        Next
        plik_S = plik
        ' Edit flags are cleared so no stale LCD or CG edit is written back over the loaded data.
        edycjaLCD = False
        edycjaCG = False
        rad0.Checked = True
        pozycja_rad = 0
        oznacz()
        zeruj()
        ' The project view is rebuilt only when its tab is the one on screen.
        If TabControl.SelectedTab Is TabPage3Projekt Then schowaj() : pokarz()
        Me.Text = " LCD  [" & IO.Path.GetFileName(plik) & "]"
        ' The loaded content matches the file, so it counts as saved.
        chkSave.Checked = False
        My.Settings.ostatni_projekt = plik
    End Sub
#End Region

#Region " AVR, INFO "
    Private Sub TC_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The clicked menu item's text becomes the CPU name, and the listing is rebuilt for it.
        lblCPU.Text = sender.Text
        asm_test()
    End Sub

    ''' <summary>Listing asemblera AVR dla HD44780 z zasobów: CPU, port, zegar, wpisy bieżącej strony.</summary>
    Private Sub asm_test()
        ' Stripping CR lets CRLF and LF text split alike. The template below needs at least two
        ' port lines.
        Dim port() As String = Split(txtPort.Text.Replace(vbCr, ""), vbLf)
        Dim dane As New Text.StringBuilder
        For n = pozycja_rad To pozycja_rad + 31
            If S(n) = "" Then Continue For
            ' The data is the text after "dd{" with the closing "}" removed. For example,
            ' "dd{41,42}" gives "41,42", which becomes "0F,01,0F,41,42" and is written as ".db
            ' 5,$0F,$01,$0F,$41,$42" followed by "; n".
            Dim t As String = Mid(S(n), InStr(S(n), "dd{") + 3).TrimEnd("}"c)
            ' bez 0F na początku: wyczyść wyświetlacz (0F,01), pierwszy bajt to adres
            If Not t.StartsWith("0F") Then t = "0F,01,0F," & t
            Dim bajty() As String = t.Split(","c)
            dane.AppendLine(vbTab & ".db " & bajty.Length & ",$" & String.Join(",$", bajty) & vbTab & "; " & n)
        Next
        ' The table ends with a record whose length byte is 0.
        dane.AppendLine(vbTab & ".db 0,0")
        Dim cpu As String = lblCPU.Text
        ' For example, "ATmega8" gives "m8def.inc" and "AT90S2313" gives "2313def.inc".
        Dim inc As String = LCase(cpu).Replace("atmega", "m").Replace("attiny", "tn").Replace("at90s", "") & "def.inc"
        ' The port fields come from fixed character positions, e.g. a first line "PB0" gives "B"
        ' and "0". The clock in MHz becomes Hz, e.g. "8" gives 8000000. Val reads only a period as
        ' the decimal point.
        txtASM.Text = String.Format(My.Resources.head, cpu, inc) & vbCrLf &
            String.Format(My.Resources.defines, Mid(port(0), 2, 1), Mid(port(0), 3), Mid(port(1), 3)) & vbCrLf &
            String.Format(My.Resources.frequency, CLng(Val(txtF.Text) * 1000000)) & vbCrLf &
            My.Resources.delay & vbCrLf & My.Resources.HD44780 & vbCrLf & My.Resources.demo & vbCrLf &
            My.Resources.data & vbCrLf & dane.ToString()
    End Sub

    ''' <summary>
    ''' The labels are refreshed from the assembly info on every paint of the tab.
    ''' </summary>
    Private Sub TabPage6Info_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles TabPage6Info.Paint
        lblProductName.Text = My.Application.Info.ProductName
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub
#End Region
End Class
