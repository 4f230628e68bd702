' Runs the project tab of the main form of an LCD character-display designer. It chooses the
' display format, moves between 32-entry groups of the S text array, starts a new project and
' builds character-generator export text. rad_LCD_CheckedChanged moves one shared pool of pixel
' boxes and DDRAM labels into the window for the chosen format, and pokarz shows that window next
' to the main form. The TPm8 and group-button handlers call zakończ first and store the edited
' display into S with LCDnaS before any state changes. The S entry in use is S(indexE +
' pozycja_rad), so oznacz and zeruj must run again whenever pozycja_rad changes.
Imports VB = Microsoft.VisualBasic
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub rad_LCD_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rad1x16.CheckedChanged, rad1x20.CheckedChanged, rad2x8.CheckedChanged, rad2x16.CheckedChanged, rad2x20.CheckedChanged, rad2x40.CheckedChanged, rad4x16.CheckedChanged, rad4x20.CheckedChanged
        ' Does nothing until baza.LCD_ready is set, so events raised before then move no controls.
        If Not baza.LCD_ready Then Exit Sub

        Dim i As Byte

        ' A WinForms control has only one parent, so adding pic_LCD(i), lblAdres(i) and lbl_LCD(i)
        ' to this window's tables takes them out of the window that held them before. Each Loop
        ' Until i = N body runs N times, for i = 0 to N-1. The single-line layout puts its pixel
        ' row in table row 2.
        If rad1x16.Checked Then
            i = 0
            Do
                _1x16.tblLCD.Controls.Add(pic_LCD(i), i + 1, 2)
                _1x16.tblDDRAM_1a.Controls.Add(lblAdres(i), i, 0)
                _1x16.tblDDRAM_1.Controls.Add(lbl_LCD(i), i, 0)
                i += 1
            Loop Until i = 16

        End If

        If rad1x20.Checked Then
            i = 0
            Do
                _1x20.tblLCD.Controls.Add(pic_LCD(i), i + 1, 2)
                _1x20.tblDDRAM_1a.Controls.Add(lblAdres(i), i, 0)
                _1x20.tblDDRAM_1.Controls.Add(lbl_LCD(i), i, 0)
                i += 1
            Loop Until i = 20

        End If

        ' Each two-line layout fills row 1 from pool entries 0 onward and row 2 from entries 40
        ' onward. For example, column 3 of row 2 uses entry 43.
        If rad2x8.Checked Then
            i = 0
            Do
                _2x8.tblLCD.Controls.Add(pic_LCD(i), i + 1, 1)
                _2x8.tblDDRAM_1a.Controls.Add(lblAdres(i), i, 0)
                _2x8.tblDDRAM_1.Controls.Add(lbl_LCD(i), i, 0)
                i += 1
            Loop Until i = 8

            i = 0
            Do
                _2x8.tblLCD.Controls.Add(pic_LCD(i + 40), i + 1, 2)
                _2x8.tblDDRAM_2a.Controls.Add(lblAdres(i + 40), i, 0)
                _2x8.tblDDRAM_2.Controls.Add(lbl_LCD(i + 40), i, 0)
                i += 1
            Loop Until i = 8

        End If

        If rad2x16.Checked Then
            i = 0
            Do
                _2x16.tblLCD.Controls.Add(pic_LCD(i), i + 1, 1)
                _2x16.tblDDRAM_1a.Controls.Add(lblAdres(i), i, 0)
                _2x16.tblDDRAM_1.Controls.Add(lbl_LCD(i), i, 0)
                i += 1
            Loop Until i = 16
            i = 0

            Do
                _2x16.tblLCD.Controls.Add(pic_LCD(i + 40), i + 1, 2)
                _2x16.tblDDRAM_2a.Controls.Add(lblAdres(i + 40), i, 0)
                _2x16.tblDDRAM_2.Controls.Add(lbl_LCD(i + 40), i, 0)
                i += 1
            Loop Until i = 16

        End If

        If rad2x20.Checked Then
            i = 0
            Do
                _2x20.tblLCD.Controls.Add(pic_LCD(i), i + 1, 1)
                _2x20.tblDDRAM_1a.Controls.Add(lblAdres(i), i, 0)
                _2x20.tblDDRAM_1.Controls.Add(lbl_LCD(i), i, 0)
                i += 1
            Loop Until i = 20

            i = 0
            Do
                _2x20.tblLCD.Controls.Add(pic_LCD(i + 40), i + 1, 2)
                _2x20.tblDDRAM_2a.Controls.Add(lblAdres(i + 40), i, 0)
                _2x20.tblDDRAM_2.Controls.Add(lbl_LCD(i + 40), i, 0)
                i += 1
            Loop Until i = 20

        End If

        If rad2x40.Checked Then
            i = 0
            Do
                _2x40.tblLCD.Controls.Add(pic_LCD(i), i + 1, 1)
                _2x40.tblDDRAM_1a.Controls.Add(lblAdres(i), i, 0)
                _2x40.tblDDRAM_1.Controls.Add(lbl_LCD(i), i, 0)
                i += 1
            Loop Until i = 40

            i = 0
            Do
                _2x40.tblLCD.Controls.Add(pic_LCD(i + 40), i + 1, 2)
                _2x40.tblDDRAM_2a.Controls.Add(lblAdres(i + 40), i, 0)
                _2x40.tblDDRAM_2.Controls.Add(lbl_LCD(i + 40), i, 0)
                i += 1
            Loop Until i = 40

        End If


        ' Each four-line layout takes its rows from four ranges of the pool. For 4x20 these are
        ' entries 0-19 for row 1, 40-59 for row 2, 20-39 for row 3 and 60-79 for row 4.
        If rad4x16.Checked Then
            i = 0
            Do
                _4x16.tblLCD.Controls.Add(pic_LCD(i), i + 1, 1)
                _4x16.tblDDRAM_1a.Controls.Add(lblAdres(i), i, 0)
                _4x16.tblDDRAM_1.Controls.Add(lbl_LCD(i), i, 0)
                i += 1
            Loop Until i = 16

            i = 0
            Do
                _4x16.tblLCD.Controls.Add(pic_LCD(i + 40), i + 1, 2)
                _4x16.tblDDRAM_2a.Controls.Add(lblAdres(i + 40), i, 0)
                _4x16.tblDDRAM_2.Controls.Add(lbl_LCD(i + 40), i, 0)
                i += 1
            Loop Until i = 16
            i = 0

            Do
                _4x16.tblLCD.Controls.Add(pic_LCD(i + 20), i + 1, 3)
                _4x16.tblDDRAM_3a.Controls.Add(lblAdres(i + 20), i, 0)
                _4x16.tblDDRAM_3.Controls.Add(lbl_LCD(i + 20), i, 0)
                i += 1
            Loop Until i = 16
            i = 0

            Do
                _4x16.tblLCD.Controls.Add(pic_LCD(i + 60), i + 1, 4)
                _4x16.tblDDRAM_4a.Controls.Add(lblAdres(i + 60), i, 0)
                _4x16.tblDDRAM_4.Controls.Add(lbl_LCD(i + 60), i, 0)
                i += 1
            Loop Until i = 16
        End If

        If rad4x20.Checked Then
            i = 0
            Do
                _4x20.tblLCD.Controls.Add(pic_LCD(i), i + 1, 1)
                _4x20.tblDDRAM_1a.Controls.Add(lblAdres(i), i, 0)
                _4x20.tblDDRAM_1.Controls.Add(lbl_LCD(i), i, 0)
                i += 1
            Loop Until i = 20
            i = 0

            Do
                _4x20.tblLCD.Controls.Add(pic_LCD(i + 40), i + 1, 2)
                _4x20.tblDDRAM_2a.Controls.Add(lblAdres(i + 40), i, 0)
                _4x20.tblDDRAM_2.Controls.Add(lbl_LCD(i + 40), i, 0)
                i += 1
            Loop Until i = 20
            i = 0

            Do
                _4x20.tblLCD.Controls.Add(pic_LCD(i + 20), i + 1, 3)
                _4x20.tblDDRAM_3a.Controls.Add(lblAdres(i + 20), i, 0)
                _4x20.tblDDRAM_3.Controls.Add(lbl_LCD(i + 20), i, 0)
                i += 1
            Loop Until i = 20
            i = 0

            Do
                _4x20.tblLCD.Controls.Add(pic_LCD(i + 60), i + 1, 4)
                _4x20.tblDDRAM_4a.Controls.Add(lblAdres(i + 60), i, 0)
                _4x20.tblDDRAM_4.Controls.Add(lbl_LCD(i + 60), i, 0)
                i += 1
            Loop Until i = 20
        End If

    End Sub
    ''' <summary>
    ''' zmianaCLR is held True only while this handler updates the text and display, and it goes
    ''' back to False before the handler returns.
    ''' </summary>
    Private Sub TPm8_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TPm8.MouseClick

        zakończ()

        zmianaCLR = True

        ' Turning TPm8 on starts display editing and stores the display in S. Turning it off while
        ' an edit is pending also only stores it.
        If TPm8.Checked Then
            edycjaLCD = True
            LCDnaS()
        ElseIf edycjaLCD Then
            LCDnaS()
        Else

            Dim pozycja As Integer

            ' Removes the first comma-separated field after "dd{" in the current S entry. For
            ' example, "x dd{A,B}" becomes "x dd{B}". If the rest of the text has no comma, InStr
            ' gives 0, Mid(temp, 1) keeps all of it, and the entry is unchanged.
            pozycja = InStr(S(indexE + pozycja_rad), "dd{")
            temp = Mid(S(indexE + pozycja_rad), pozycja + 3)
            temp = Mid(temp, InStr(temp, ",") + 1)
            S(indexE + pozycja_rad) = Mid(S(indexE + pozycja_rad), 1, pozycja + 2) & temp
            ' Clears the DDRAM view and then redraws it from the shortened S entry.
            DDRAMclr()
            SnaLCD()
        End If

        zmianaCLR = False
        ' Every path through this handler ends with chkSave ticked and the current slot indexE
        ' marked again.
        chkSave.Checked = True

        matrix.oznacz_TXT(indexE)

    End Sub
    Private Sub NowyS()

        ' A Cancel answer abandons the new project and only shows the display window again.
        If czy_zapisać_lct() = MsgBoxResult.Cancel Then pokarz() : Exit Sub

        Dim i As Integer

        ' Resets the 32 text slots to the blank resource image and empties all 256 S entries
        ' (0-255).
        For i = 0 To 31 Step 1
            matrix.picTXT(i).Image = My.Resources._0
        Next
        For i = 0 To 255 Step 1
            S(i) = ""
        Next
        Me.Text = " LCD EXPRESS  [new]"
        plik_S = ""
        chkSave.Checked = False
        edycjaLCD = False
        edycjaCG = False
        ' The editor goes back to entry 0 of group 0. pozycja_rad is set before oznacz, which
        ' writes that value into the slot labels.
        indexE = 0
        CGRAMclrAll()
        DDRAMclr()
        DDRAMlbl()
        rad0.Checked = True
        pozycja_rad = 0
        oznacz()
        zeruj()
        pokarz()

    End Sub
    ''' <summary>
    ''' Calls each toggle only while its timer is enabled or baza.kursor is set. This stops the
    ''' generator, the shift animations and the cursor before the caller changes S or the display.
    ''' </summary>
    Public Sub zakończ()

        If timRun.Enabled Then Generator_on_off()

        If timShiftL.Enabled Then ShiftL_on_off()

        If timShiftR.Enabled Then ShiftR_on_off()

        If baza.kursor Then kursor_off()

    End Sub
    ''' <summary>
    ''' Hides the window of every format, whichever is showing.
    ''' </summary>
    Public Sub schowaj()

        If _1x16.Visible Then _1x16.Visible = False
        If _1x20.Visible Then _1x20.Visible = False
        If _2x8.Visible Then _2x8.Visible = False
        If _2x16.Visible Then _2x16.Visible = False
        If _2x20.Visible Then _2x20.Visible = False
        If _2x40.Visible Then _2x40.Visible = False
        If _4x16.Visible Then _4x16.Visible = False
        If _4x20.Visible Then _4x20.Visible = False

    End Sub
    Public Sub pokarz()

        ' Shows nothing once baza.koniec is set.
        If baza.koniec Then Exit Sub

        Dim poza As Point

        If rad1x16.Checked Then

            _1x16.Show()

            _1x16.WindowState = FormWindowState.Normal
            ' Places the window with its right edge on the main form's left edge and its top level
            ' with the main form's top. For example, a main form at X = 500 and a window 300 wide
            ' gives X = 200.
            poza.X = Me.Location.X - _1x16.Size.Width
            poza.Y = Me.Location.Y
            _1x16.Location = poza

        End If

        If rad1x20.Checked Then

            _1x20.Show()

            _1x20.WindowState = FormWindowState.Normal
            poza.X = Me.Location.X - _1x20.Size.Width
            poza.Y = Me.Location.Y
            _1x20.Location = poza

        End If

        If rad2x8.Checked Then

            _2x8.Show()

            _2x8.WindowState = FormWindowState.Normal
            poza.X = Me.Location.X - _2x8.Size.Width
            poza.Y = Me.Location.Y
            _2x8.Location = poza

        End If

        If rad2x16.Checked Then

            _2x16.Show()

            _2x16.WindowState = FormWindowState.Normal
            poza.X = Me.Location.X - _2x16.Size.Width
            poza.Y = Me.Location.Y
            _2x16.Location = poza

        End If

        If rad2x20.Checked Then

            _2x20.Show()

            _2x20.WindowState = FormWindowState.Normal
            poza.X = Me.Location.X - _2x20.Size.Width
            poza.Y = Me.Location.Y
            _2x20.Location = poza

        End If

        If rad2x40.Checked Then

            _2x40.Show()

            _2x40.WindowState = FormWindowState.Normal
            ' The wide 2x40 window goes below the main form instead, with both right edges lined
            ' up: X = main X + main width - window width, Y = main Y + main height.
            poza.X = Me.Location.X + Me.Size.Width - _2x40.Size.Width
            poza.Y = Me.Location.Y + Me.Size.Height
            _2x40.Location = poza

        End If

        If rad4x16.Checked Then

            _4x16.Show()

            _4x16.WindowState = FormWindowState.Normal
            poza.X = Me.Location.X - _4x16.Size.Width
            poza.Y = Me.Location.Y
            _4x16.Location = poza

        End If

        If rad4x20.Checked Then

            _4x20.Show()

            _4x20.WindowState = FormWindowState.Normal
            poza.X = Me.Location.X - _4x20.Size.Width
            poza.Y = Me.Location.Y
            _4x20.Location = poza

        End If

        TabPage3Projekt.Select()

    End Sub
    Public Sub oznacz()

        Dim i As Byte

        ' Refreshes the marking of the 32 text slots and labels each one with pozycja_rad and its
        ' index i.
        For i = 0 To 31 Step 1

            matrix.oznacz_TXT(i)

            matrix.lblTXT(i).Text = pozycja_rad + i.ToString

        Next

    End Sub
    Public Sub zeruj()

        ' indexE is cleared before SnaLCD, so the display loads the first entry of the current
        ' group, and matrix.wybierz_TXT then selects that slot.
        indexE = 0

        SnaLCD()

        matrix.wybierz_TXT()

    End Sub
    Private Sub rad_Formaty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad0.Click, rad32.Click, rad64.Click, rad96.Click, rad128.Click, rad160.Click, rad192.Click, rad224.Click

        zakończ()

        ' LCDnaS runs before pozycja_rad changes, so a pending edit is stored while the old group
        ' is still in use.
        If edycjaLCD Or edycjaCG Then LCDnaS()

        ' Each group button sets the base of a 32-entry window into S: 0, 32, and so on up to 224.
        If rad0.Checked Then pozycja_rad = 0
        If rad32.Checked Then pozycja_rad = 32
        If rad64.Checked Then pozycja_rad = 64
        If rad96.Checked Then pozycja_rad = 96
        If rad128.Checked Then pozycja_rad = 128
        If rad160.Checked Then pozycja_rad = 160
        If rad192.Checked Then pozycja_rad = 192
        If rad224.Checked Then pozycja_rad = 224

        oznacz()

        zeruj()

    End Sub
    Private Sub chkStatus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatus.CheckedChanged

        If chkStatus.Checked Then
            Status.Visible = True
        Else
            Status.Visible = False
        End If

    End Sub
    Private Sub TEm_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEm7.MouseEnter, TEm6.MouseEnter, TEm5.MouseEnter, TEm4.MouseEnter, TEm3.MouseEnter, TEm2.MouseEnter, TEm1.MouseEnter, TEm0.MouseEnter, TEm9.MouseEnter, TEm8.MouseEnter

        ' The button number comes from the control name from its fourth character on. For example,
        ' "TEm7" gives 7.
        klawisz = Val(Mid(sender.name, 4))

        Select Case klawisz
            ' Buttons 8 and 9 keep their size. The others grow to 20x20 on hover.
            Case 8, 9

            Case Else : sender.Size = New Size(20, 20)

        End Select

        ' The status text is tekst(190 + klawisz). For example, TEm3 shows tekst(193).
        lblStatus.Text = tekst(190 + klawisz)

    End Sub
    Private Sub TEm_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEm7.MouseLeave, TEm6.MouseLeave, TEm5.MouseLeave, TEm4.MouseLeave, TEm3.MouseLeave, TEm2.MouseLeave, TEm1.MouseLeave, TEm0.MouseLeave, TPm10.MouseLeave, TEm9.MouseLeave, TEm8.MouseLeave

        ' TPm10 also uses this handler. Its name gives 10, which is not 8 or 9, so it is set to
        ' 16x16 like the others.
        klawisz = Val(Mid(sender.name, 4))

        Select Case klawisz
            Case 8, 9

            Case Else : sender.Size = New Size(16, 16)

        End Select

        lblStatus.Text = ""

    End Sub
    Private Sub TEm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TEm7.MouseDown, TEm6.MouseDown, TEm5.MouseDown, TEm4.MouseDown, TEm3.MouseDown, TEm2.MouseDown, TEm1.MouseDown, TEm0.MouseDown

        Dim temp As String
        Dim j, kopia As Byte

        ' The hover size is reset here, because the pressed button goes back to 16x16 right away.
        pik()

        sender.Size = New Size(16, 16)
        klawisz = Val(Mid(sender.name, 4))

        Select Case klawisz
            ' Actions 0-4 clear memoryBlokada and then change the current pattern in matrix.
            Case 0 : memoryBlokada = False : matrix.zeruj()
            Case 1 : memoryBlokada = False : matrix.ustaw()
            Case 2 : memoryBlokada = False : matrix.negatyw()
            Case 3 : memoryBlokada = False : matrix.Lustro_h()
            Case 4 : memoryBlokada = False : matrix.Lustro_v()
            ' kopia is never assigned in this method, so it holds the Byte default of 0 when
            ' passed to kopiuj_dane.
            Case 5 : My.Computer.Clipboard.SetText(kopiuj_dane(kopia))
            Case 6
                ' TLL.Text selects the export language and becomes the caption of the make window.
                make.Text = TLL.Text
                If Not make.Visible Then make.Show()

                ' Each language loop turns every character from 0 to baza.ile into bytes with
                ' FontNaBajty and matrix.Przelicz_, then adds one kopiuj_dane line per character.
                ' A blank line follows characters 7, 15 and 23, which splits the output into
                ' blocks of eight. Only the start text differs: "fonts:" for Assembler, "const"
                ' with tab-indented lines for Pascal/Delphi, and no header for C source.
                If Trim(TLL.Text) = "Assembler" Then
                    temp = "fonts:" & vbCrLf
                    ' Covers characters 0 through baza.ile inclusive. j is Byte, so baza.ile must
                    ' stay below 255, or stepping j past 255 overflows.
                    For j = 0 To baza.ile Step 1

                        FontNaBajty(bajt, matrix.picRAM(j).Image)
                        matrix.Przelicz_()

                        temp = temp & kopiuj_dane(j) & vbCrLf

                        If j = 7 Or j = 15 Or j = 23 Then temp = temp & vbCrLf

                    Next
                End If

                If Trim(TLL.Text) = "C source" Then
                    For j = 0 To baza.ile Step 1

                        FontNaBajty(bajt, matrix.picRAM(j).Image)
                        matrix.Przelicz_()

                        temp = temp & kopiuj_dane(j) & vbCrLf

                        If j = 7 Or j = 15 Or j = 23 Then temp = temp & vbCrLf

                    Next
                End If

                If Trim(TLL.Text) = "Pascal/Delphi" Then
                    temp = "const" & vbCrLf
                    For j = 0 To baza.ile Step 1

                        FontNaBajty(bajt, matrix.picRAM(j).Image)
                        matrix.Przelicz_()

                        temp = temp & vbTab & kopiuj_dane(j) & vbCrLf

                        If j = 7 Or j = 15 Or j = 23 Then temp = temp & vbCrLf

                    Next
                End If

                ' matrix.Przelicz runs once after the chosen loop, before the text is put into
                ' make.txtKarta.
                matrix.Przelicz()
                make.txtKarta.Text = temp

            ' Action 7 only calls matrix.look.
            Case 7 : matrix.look()
        End Select

    End Sub
End Class
