' Runs the main form's file panel, language choice, colour options and frame toolbar. The drive,
' folder and file lists are chained: a new drive sets the folder, a new folder refills the file
' list, and picking a file calls wczytaj_plik. That method checks for unsaved work, then reads
' fixed-size records into the RAM frame pictures; zapisz_plik writes frames 0..ile back in the
' same record order. Both share module state: ile (last frame), index (selected frame), the bajt
' buffer, the klatka record and the zmiany_grafiki/zmiany_nazwy flags. Colour changes go through
' malowanie, which redraws every glyph picture, and the options-tab overlays are drawn once per
' paint by the one-shot timKolory.
Partial Public Class Main
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region
    Public WithEvents lblFileFound As System.Windows.Forms.Label
    Public WithEvents File As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Public WithEvents Drive As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Public WithEvents Folder As Microsoft.VisualBasic.Compatibility.VB6.DirListBox


    ''' <summary>
    ''' Keeps the file list on the chosen folder and shows its item count. Errors such as an
    ''' unreadable folder are skipped, so the list and label keep their last state.
    ''' </summary>
    Public Sub Folder_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles Folder.Change
        On Error Resume Next
        File.Path = Folder.Path
        lblFileFound.Text = File.Items.Count & " " & language.tekst(11)
    End Sub

    ''' <summary>
    ''' Setting Folder.Path raises Folder.Change, so a drive change also refreshes the file list. An
    ''' error, for example a drive that is not ready, leaves the folder unchanged.
    ''' </summary>
    Private Sub DRV_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Drive.SelectedIndexChanged
        On Error Resume Next
        Folder.Path = Drive.Drive
    End Sub

    Private Sub FIL_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles File.SelectedIndexChanged
        wczytaj_plik()

    End Sub

    ''' <summary>
    ''' Called on every file selection, including the one zapisz_plik makes after saving.
    ''' </summary>
    Private Sub wczytaj_plik()
        Dim plik As Integer
        ' Errors do not stop the load; the read loop's result is checked through Err.Number after
        ' FileClose.
        On Error Resume Next
        ' The clicked name is kept because czy_zapisać_lcd may save and move the selection to
        ' another file.
        Dim nazwa As String = File.FileName
        czy_zapisać_lcd()
        ' A Cancel in rezultat after czy_zapisać_lcd stops the load while the current frames are
        ' still untouched.
        If rezultat = MsgBoxResult.Cancel Then Exit Sub
        ' zapisz_plik (po odpowiedzi Tak) zaznacza plik zapisany: zaznaczenie wraca na plik
        ' kliknięty, a ponowne wywołanie go wczytuje.
        If File.FileName <> nazwa Then File.SelectedItem = nazwa : Exit Sub
        ' Nothing is selected, for example after the list was emptied, so there is nothing to
        ' read.
        If File.FileName = "" Then Exit Sub
        ' Files are read as fixed 11-byte records. An empty file or any other size is refused here,
        ' before the current frames are cleared and before the file becomes adres.
        If FileLen(File.Path & "\" & File.FileName) Mod 11 <> 0 Or FileLen(File.Path & "\" & File.FileName) = 0 Then
            MsgBox(tekst(106))
            Exit Sub 'rozmiar pliku niewłaściwy
        End If
        adres = File.Path & "\" & File.FileName
        memoryBlokada = True
        Me.Cursor = Cursors.WaitCursor
        ' Existing frames are cleared only after every check above has passed.
        matrix.wyczyść_()
        ' The last frame index comes from the record count. A 44-byte file holds 4 records, so ile
        ' = 44 / 11 - 1 = 3 and frames 0..3 are filled.
        ile = CByte(FileLen(adres) / 11 - 1)
        plik = FreeFile()
        ' Random mode numbers records from 1, which is why frame index is read from record index +
        ' 1.
        FileOpen(plik, adres, OpenMode.Random, , , Len(klatka))
        For index = 0 To ile
            FileGet(plik, klatka, index + 1)
            ' The eight byte fields go into the shared bajt buffer; BajtyNaFont builds fontTEMP
            ' from it, and that bitmap is copied into frame index.
            bajt(0) = klatka.bajt0
            bajt(1) = klatka.bajt1
            bajt(2) = klatka.bajt2
            bajt(3) = klatka.bajt3
            bajt(4) = klatka.bajt4
            bajt(5) = klatka.bajt5
            bajt(6) = klatka.bajt6
            bajt(7) = klatka.bajt7
            BajtyNaFont(matrix.fontTEMP)
            matrix.Copy_bitmap(matrix.picRAM(index), matrix.fontTEMP)
        Next index
        FileClose(plik)
        ' A read error is shown: the frames did not all come from the file.
        If Err.Number <> 0 Then MsgBox(tekst(109))
        ' Only the loaded frames 0..ile are made visible, together with their labels.
        For index = 0 To ile
            matrix.picRAM(index).Visible = True
            matrix.lblRAM(index).Visible = True
        Next index
        ' A freshly loaded set counts as saved, so the next load or new set does not ask to save
        ' it.
        zmiany_grafiki = False
        nazwa_pliku()
        ' The first frame becomes the selected one before wybierz_fonta and remember0 act on it.
        index = 0
        matrix.wybierz_fonta()
        matrix.remember0()
        Me.Cursor = Cursors.Default
    End Sub


    Public Sub zapisz_plik()
        On Error Resume Next
        Dim plik As Integer
        ' Nothing has changed since the last load or save, so no file is written.
        If zmiany_grafiki = False And zmiany_nazwy = False Then Exit Sub
        ' The form's Name holds the target file name: the text of TGm0 plus the ".lcd" extension.
        Me.Name = TGm0.Text & ".lcd"
        If zmiany_nazwy Then
            ' Dir returns the name only when that file exists in the current folder. The overwrite
            ' question is asked only after a rename, and No leaves the file untouched.
            If Dir(File.Path & "\" & Me.Name, FileAttribute.Normal) = Me.Name Then
                If MsgBox(tekst(103) & Chr(10) & tekst(104), MsgBoxStyle.YesNo, " LCD EXPRESS") = MsgBoxResult.No Then Exit Sub
            End If
        End If
        adres = File.Path & "\" & Me.Name
        Me.Cursor = Cursors.WaitCursor
        plik = FreeFile()
        ' The record length matches the one used by wczytaj_plik, so frame index is written to
        ' record index + 1 and the file reloads in the same order. Random mode never shortens a
        ' file, so the old one goes first and exactly frames 0..ile stay.
        IO.File.Delete(adres)
        FileOpen(plik, adres, OpenMode.Random, , , Len(klatka))
        For index = 0 To ile
            ' Each frame picture is turned back into eight bytes in bajt, which are then copied
            ' into the record fields.
            FontNaBajty(bajt, matrix.picRAM(index).Image)
            klatka.bajt0 = bajt(0)
            klatka.bajt1 = bajt(1)
            klatka.bajt2 = bajt(2)
            klatka.bajt3 = bajt(3)
            klatka.bajt4 = bajt(4)
            klatka.bajt5 = bajt(5)
            klatka.bajt6 = bajt(6)
            klatka.bajt7 = bajt(7)
            FilePut(plik, klatka, index + 1) 'zapisz bajty klatki
        Next index
        FileClose(plik)
        Me.Cursor = Cursors.Default
        ' A write error is shown and the changes stay unsaved; rezultat = Cancel stops the load or
        ' the new set that asked for this save.
        If Err.Number <> 0 Then MsgBox(tekst(108)) : rezultat = MsgBoxResult.Cancel : Exit Sub
        ' Only the graphics flag is cleared here.
        zmiany_grafiki = False
        File.Refresh()
        ' Selecting the saved name raises File.SelectedIndexChanged, so wczytaj_plik runs for this
        ' file.
        File.SelectedItem = Me.Name
        lblFileFound.Text = File.Items.Count & " " & language.tekst(11)
    End Sub

    Private Sub MainForm_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        pozycje()
    End Sub

    ''' <summary>
    ''' Computes the CRC32 of the program's own executable and compares its hex form with
    ''' aCRC32.wynik. Only on a match is STARTER's progress bar shifted one pixel to the right.
    ''' </summary>
    Public Sub przeładuj()
        Dim fstream As New bFileStream
        fstream.File = My.Application.Info.DirectoryPath & "\" & Compatibility.VB6.GetEXEName & ".exe"
        Dim aCRC32 As New C_CRC32 : Dim pozycja As New Point
        If Hex(aCRC32.GetFileCrc32(fstream)) = aCRC32.wynik Then
            pozycja.X = STARTER.ProgressBar1.Location.X + 1
            pozycja.Y = STARTER.ProgressBar1.Location.Y
            STARTER.ProgressBar1.Location = pozycja
        End If
    End Sub

    Private Sub cbJęzyk_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbJęzyk.SelectedIndexChanged
        cbJęzyk.Enabled = False
        cbJęzyk.Enabled = True
        ' Picking the language already in use does not reload it.
        If język = cbJęzyk.SelectedItem Then
            Exit Sub
        End If
        język = cbJęzyk.SelectedItem
        załadujJęzyk()
    End Sub

    ''' <summary>
    ''' wczytajJĘZYK returns a status code: 0 loads silently, 2 reports that the language was not
    ''' found, and any other value is shown as a critical error with its number.
    ''' </summary>
    Private Sub załadujJęzyk()
        Dim error_ As Byte = wczytajJĘZYK(język)
        Select Case error_
            Case 0 'ok
            Case 2
                MsgBox("Language: " & język & Chr(10) & "not found!")
            Case Else
                MsgBox(tekst(100) & Chr(10) & "Error " & error_.ToString, MsgBoxStyle.Critical)
        End Select
    End Sub

    ''' <summary>
    ''' The language list is rebuilt from fileJęzyk on every press, so files added since the last
    ''' press appear. The last four characters of each name are cut off, so "English.abc" is shown
    ''' as "English". "other..." is always added as the last entry.
    ''' </summary>
    Private Sub cbJęzyk_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbJęzyk.MouseDown
        Dim index As Byte
        fileJęzyk.Refresh()
        cbJęzyk.Items.Clear()
        If fileJęzyk.Items.Count = 0 Then Exit Sub
        For index = 1 To fileJęzyk.Items.Count
            cbJęzyk.Items.Add(Mid(fileJęzyk.Items.Item(index - 1), 1, Len(fileJęzyk.Items.Item(index - 1)) - 4))
        Next
        cbJęzyk.Items.Add("other...")
        cbJęzyk.Text = ""
    End Sub

    Private Sub TabPage3Projekt_MouseDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3Projekt.MouseDown
        kursor_off()
    End Sub

    ''' <summary>
    ''' Each MouseEnter handler below puts a help text for the control under the pointer into the
    ''' status label.
    ''' </summary>
    Private Sub panRAM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles panRAM.MouseEnter
        lblStatus.Text = tekst(170)
    End Sub

    Private Sub Drive_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Drive.MouseEnter
        lblStatus.Text = tekst(180)
    End Sub

    Private Sub Folder_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Folder.MouseEnter
        lblStatus.Text = tekst(181)
    End Sub

    Private Sub File_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles File.MouseEnter
        lblStatus.Text = tekst(182)
    End Sub

    Private Sub PicMatryca_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicMatryca.MouseEnter
        lblStatus.Text = tekst(208)
    End Sub

    Private Sub panTXT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles panTXT.MouseEnter
        lblStatus.Text = tekst(240)
    End Sub

    Private Sub TpanCGRAM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TpanCGRAM.MouseEnter
        lblStatus.Text = tekst(241)
    End Sub

    ''' <summary>
    ''' One handler serves all eight display-layout radio buttons with the same hint.
    ''' </summary>
    Private Sub rad_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rad1x16.MouseEnter, rad1x20.MouseEnter, rad2x8.MouseEnter, rad2x16.MouseEnter, rad2x20.MouseEnter, rad2x40.MouseEnter, rad4x16.MouseEnter, rad4x20.MouseEnter
        lblStatus.Text = tekst(280)
    End Sub

    Private Sub cbJęzyk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbJęzyk.MouseEnter
        lblStatus.Text = tekst(281)
    End Sub

    Private Sub chkStatus_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPamięć.MouseEnter, chk5x11.MouseEnter, chkDźwięk.MouseEnter, chkModyfikacja.MouseEnter, chkStatus.MouseEnter
        lblStatus.Text = tekst(282)
    End Sub

    Private Sub picKolor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picKolor3.MouseEnter, picKolor2.MouseEnter
        lblStatus.Text = tekst(283)
    End Sub

    Private Sub picLogo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picLogo.MouseEnter
        lblStatus.Text = tekst(290)
    End Sub

    Private Sub TpanCGRAM_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Each tick of timRun runs one step of takt.
    ''' </summary>
    Private Sub timRun_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timRun.Tick
        takt()
    End Sub

    Private Sub TPg0_MouseDown(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) Handles TPg0.MouseDown
        kursor_off()
    End Sub


    ''' <summary>
    ''' Shows one more frame. There are 32 frames (0..31), so at 31 the count stays and the last
    ''' frame is shown again.
    ''' </summary>
    Private Sub TSbtnDodaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ile += 1
        If ile > 31 Then ile = 31
        matrix.picRAM(ile).Visible = True
        matrix.lblRAM(ile).Visible = True
        zmiany_grafiki = True
    End Sub


    Private Sub TSbtnOdejmij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Frame 0 always stays.
        If ile = 0 Then Exit Sub
        ' If the selected frame is the one being removed, the selection first moves one frame
        ' back.
        If index <> 0 AndAlso index = ile Then index -= 1 : matrix.wybierz_fonta()
        ile -= 1
        ' ile is already lowered, so ile + 1 is the frame that was removed.
        matrix.picRAM(ile + 1).Visible = False : matrix.lblRAM(ile + 1).Visible = False
        zmiany_grafiki = True
    End Sub

    ''' <summary>
    ''' Swaps the selected frame with the one to its left: bajt keeps the left frame's bytes, the
    ''' left picture receives the current image, and the current picture is rebuilt from bajt. The
    ''' selection then follows the moved frame.
    ''' </summary>
    Private Sub TSbtnWLewo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If index = 0 Then Exit Sub
        FontNaBajty(bajt, matrix.picRAM(index - 1).Image)
        matrix.Copy_bitmap(matrix.picRAM(index - 1), matrix.picRAM(index).Image)
        matrix.picRAM(index).Image = BajtyNaFont(matrix.picRAM(index).Image)
        index -= 1
        matrix.wybierz_fonta()
    End Sub
    ''' <summary>
    ''' Mirror of TSbtnWLewo: swaps with the frame to the right, but only up to frame ile.
    ''' </summary>
    Private Sub TSbtnWPrawo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If index = ile Then Exit Sub
        FontNaBajty(bajt, matrix.picRAM(index + 1).Image)
        matrix.Copy_bitmap(matrix.picRAM(index + 1), matrix.picRAM(index).Image)
        matrix.picRAM(index).Image = BajtyNaFont(matrix.picRAM(index).Image)
        index += 1
        matrix.wybierz_fonta()
    End Sub

    Private Sub btnLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkBlokada_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBlokada.CheckedChanged
        ' Clearing the lock checkbox calls matrix.MaxCLR.
        If chkBlokada.Checked = False Then matrix.MaxCLR()
    End Sub

    Private Sub picLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLogo.Click
        ' Opens the project's web page through www; lblWWW below does the same.
        www("http://www.lcdtools.example/info/update.html")
    End Sub

    Private Sub lblWWW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWWW.Click
        www("http://www.lcdtools.example/info/update.html")
    End Sub

    Private Sub TabPage5Opcje_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage5Opcje.Paint
        ' Every paint of the options tab arms timKolory, so the overlays are drawn after the tab
        ' has been painted.
        timKolory.Enabled = True
    End Sub

    Private Sub picKolor0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picKolor0.Click
        If ColorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The background colour may not equal the pixel colour in picKolor1, or pixels would
            ' not be visible.
            If picKolor1.BackColor = ColorDialog.Color Then
                MsgBox(tekst(110))
                Exit Sub 'kolor tła nie może być taki sam
            End If
            picKolor0.BackColor = ColorDialog.Color
            ' The colour only reaches the display when custom colours are on. picK_0 is set before
            ' malowanie redraws every glyph, and picK0 afterwards.
            If chkKolory.Checked Then
                kursor_off()
                picK_0.BackColor = ColorDialog.Color
                malowanie()
                picK0.BackColor = ColorDialog.Color
            End If
        End If
    End Sub

    Private Sub picKolor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picKolor1.Click
        If ColorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Same rule as picKolor0_Click: the pixel colour may not equal the background colour.
            If picKolor0.BackColor = ColorDialog.Color Then
                MsgBox(tekst(110))
                Exit Sub
            End If
            picKolor1.BackColor = ColorDialog.Color
            If chkKolory.Checked Then
                kursor_off()
                picK_1.BackColor = ColorDialog.Color
                malowanie()
                picK1.BackColor = ColorDialog.Color
            End If
        End If
    End Sub

    Private Sub picKolor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picKolor2.Click
        If ColorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            picKolor2.BackColor = ColorDialog.Color
            If chkKolory.Checked Then
                picK2.BackColor = ColorDialog.Color
                ' Colour 2 is the background of the eight LCD layout panels.
                przemaluj_panele()
            End If
        End If
    End Sub

    Private Sub picKolor3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picKolor3.Click
        If ColorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            picKolor3.BackColor = ColorDialog.Color
            If chkKolory.Checked Then
                picK3.BackColor = ColorDialog.Color
                ' Re-arms timKolory so the corner overlay on picKolor3 is drawn again, and applies
                ' colour 3 to PicMatryca.
                timKolory.Enabled = True
                PicMatryca.BackColor = picK3.BackColor
            End If
        End If
    End Sub


    ''' <summary>
    ''' Draws on the colour swatches with CreateGraphics. Such drawing is lost when a box repaints,
    ''' which is why timKolory calls this again after paints. picKolor0 and picKolor1 get a 10-pixel
    ''' grid in colour 2: horizontal lines at 10, 20 and 30 (picKolor1 also at 0) and vertical lines
    ''' at 10..40. picKolor3 gets 20-pixel triangles in the form colour at its top-right and
    ''' bottom-left corners.
    ''' </summary>
    Private Sub maluj()
        Dim okno As System.Drawing.Graphics
        Dim pen As Pen
        okno = picKolor0.CreateGraphics
        pen = New Pen(picKolor2.BackColor)
        For index As Integer = 1 To 3
            okno.DrawLine(pen, 0, index * 10, 50, index * 10)
        Next index
        For index As Integer = 1 To 4
            okno.DrawLine(pen, index * 10, 0, index * 10, 40)
        Next index
        okno.Dispose() : pen.Dispose()
        okno = picKolor1.CreateGraphics
        pen = New Pen(picKolor2.BackColor)
        For index As Integer = 0 To 3
            okno.DrawLine(pen, 0, index * 10, 50, index * 10)
        Next index
        For index As Integer = 1 To 4
            okno.DrawLine(pen, index * 10, 0, index * 10, 40)
        Next index
        okno.Dispose() : pen.Dispose()
        okno = picKolor3.CreateGraphics
        pen = New Pen(Me.BackColor)
        For index As Integer = 0 To 20
            okno.DrawLine(pen, picKolor3.Size.Width - 20 + index, index, picKolor3.Size.Width, index)
        Next index
        For index As Integer = 0 To 20
            okno.DrawLine(pen, -1, picKolor3.Size.Height - 20 + index, index, picKolor3.Size.Height - 20 + index)
        Next index
        okno.DrawLine(pen, picKolor3.Size.Width - 20, picKolor3.Size.Height - 20, picKolor3.Size.Width, picKolor3.Size.Height)
        okno.Dispose() : pen.Dispose()
    End Sub

    Private Sub timKolory_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timKolory.Tick
        ' The timer is one-shot: it disables itself so maluj runs once per arming.
        timKolory.Enabled = False
        maluj()
    End Sub

    Private Sub chkKolory_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKolory.CheckedChanged
        kursor_off()
        ' Checked applies the colours chosen in the four swatches. Unchecked restores the fixed
        ' default colours without changing the swatches.
        If chkKolory.Checked Then
            picK_0.BackColor = picKolor0.BackColor
            picK_1.BackColor = picKolor1.BackColor
            malowanie()
            picK0.BackColor = picK_0.BackColor
            picK1.BackColor = picK_1.BackColor
            picK2.BackColor = picKolor2.BackColor
            picK3.BackColor = picKolor3.BackColor
        Else
            picK_0.BackColor = Color.LightSkyBlue
            picK_1.BackColor = Color.Black
            malowanie()
            picK0.BackColor = Color.LightSkyBlue
            picK1.BackColor = Color.Black
            picK2.BackColor = Color.LightBlue
            picK3.BackColor = Color.LightSlateGray
        End If
        ' Panels and matrix background are updated in both cases.
        przemaluj_panele()
        PicMatryca.BackColor = picK3.BackColor

    End Sub

    ''' <summary>
    ''' Sets the table background of all eight display layouts to colour 2.
    ''' </summary>
    Private Sub przemaluj_panele()
        _1x16.tblLCD.BackColor = picK2.BackColor
        _1x20.tblLCD.BackColor = picK2.BackColor
        _2x16.tblLCD.BackColor = picK2.BackColor
        _2x20.tblLCD.BackColor = picK2.BackColor
        _2x40.tblLCD.BackColor = picK2.BackColor
        _2x8.tblLCD.BackColor = picK2.BackColor
        _4x16.tblLCD.BackColor = picK2.BackColor
        _4x20.tblLCD.BackColor = picK2.BackColor
    End Sub

    Private Sub timShiftL_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timShiftL.Tick
        taktSL()
    End Sub

    Private Sub timShiftR_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timShiftR.Tick
        taktSR()
    End Sub

    Private Sub TabControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.Click
        ' Switching tabs stops any running generator or shift timer through its own toggle, then
        ' turns the cursor off.
        If timRun.Enabled Then Generator_on_off()
        If timShiftL.Enabled Then ShiftL_on_off()
        If timShiftR.Enabled Then ShiftR_on_off()
        kursor_off()
    End Sub

    ''' <summary>
    ''' Redraws every glyph picture with the current colours. Each image is turned into bytes in
    ''' bajt and rebuilt by K2_BajtyNaFont. This covers 80 display cells, 8 CG characters and 32 RAM
    ''' frames. For ROM it covers codes 0..95 and 128..223; codes 96..127 and above 223 are not
    ''' touched.
    ''' </summary>
    Private Sub malowanie()
        For index As Byte = 0 To 79
            FontNaBajty(bajt, pic_LCD(index).Image)
            K2_BajtyNaFont(pic_LCD(index).Image)
            pic_LCD(index).Image = pic_LCD(index).Image
        Next index
        '2. 8 znaków CG
        For index As Byte = 0 To 7
            FontNaBajty(bajt, picCGRAM(index).Image)
            K2_BajtyNaFont(picCGRAM(index).Image)
            picCGRAM(index).Image = picCGRAM(index).Image
        Next index
        '3. 32 klatki RAM
        For index As Byte = 0 To 31
            FontNaBajty(bajt, matrix.picRAM(index).Image)
            K2_BajtyNaFont(matrix.picRAM(index).Image)
            matrix.picRAM(index).Image = matrix.picRAM(index).Image
        Next index
        '4. 96+128 ROM
        For index As Byte = 0 To 95
            FontNaBajty(bajt, ROM.picROM(index).Image)
            K2_BajtyNaFont(ROM.picROM(index).Image)
            ROM.picROM(index).Image = ROM.picROM(index).Image
        Next index
        For index As Byte = 128 To 223
            FontNaBajty(bajt, ROM.picROM(index).Image)
            K2_BajtyNaFont(ROM.picROM(index).Image)
            ROM.picROM(index).Image = ROM.picROM(index).Image
        Next index
    End Sub

    Private Sub TLx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click, ToolStripMenuItem18.Click, ToolStripMenuItem19.Click
        ' The label takes the text of whichever of the three menu items was clicked.
        TLL.Text = sender.text
    End Sub
    Private Sub TSx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click, ToolStripMenuItem22.Click, ToolStripMenuItem23.Click, ToolStripMenuItem24.Click
        TSL.Text = sender.text
        ' After a new value is chosen, matrix.Przelicz_ recalculates from it.
        matrix.Przelicz_()
    End Sub

    Private Sub lblEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEmail.Click
        ' Opens a new mail message to the project's contact address with the subject
        ' "Lcd_Express".
        mail("info@lcdtools.example", "Lcd_Express", "")
    End Sub

    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        ' The editor tab runs timMatrix every 10 ms; on any other tab it is stopped.
        If TabControl.SelectedTab.Name = "TabPage2Edytor" Then
            timMatrix.Interval = 10
            timMatrix.Enabled = True
        Else
            timMatrix.Enabled = False
        End If
        If TabControl.SelectedTab.Name = "TabPage3Projekt" Then
            pokarz()
        Else
            ' Every tab other than the project tab ends project mode: the AVR tab first runs
            ' asm_test, then zakończ runs, LCDnaS runs only while LCD or CG editing is active, and
            ' schowaj hides the view.
            If TabControl.SelectedTab.Name = "TabPage4AVR" Then asm_test()
            zakończ()
            If (edycjaLCD Or edycjaCG) Then LCDnaS()
            schowaj()
        End If

    End Sub

End Class
