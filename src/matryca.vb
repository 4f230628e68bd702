''' <summary>
''' Edits character glyphs of 8 rows by 5 dots. The glyph being edited is held three ways: as the
''' Boolean grid matrix, as eight row bytes in the shared bajt array (column 0 worth 16, column 4
''' worth 1), and as a bitmap in one of 32 RAM slot picture boxes. An edit flows from matrix through
''' MatrixNaBajty and BajtyNaFont into the scratch fontTEMP, and Copy_bitmap then copies it into
''' picRAM(index). Selecting a slot runs the reverse path through FontNaBajty and BajtyNaMatrix, and
''' Przelicz writes the bytes into eight text boxes. An undo store in memory is restarted per slot
''' by remember0 and grown by remember, while a second strip of 32 text slots supports dragging
''' entries and look/look_file import glyph bytes from source-code lines.
''' </summary>
Public Class matryca
    ' ------------------ MATRIX --------------------------------------------------
    Dim matrix(7, 4) As Boolean
    ''' <summary>
    ''' A larger 16 by 10 scratch grid used by the underscore shift methods. The glyph occupies its
    ''' top-left 8 by 5 corner, and dots pushed outside that corner stay here until MaxCLR runs.
    ''' </summary>
    Dim max(15, 9) As Boolean
    ''' <summary>
    ''' A row buffer sized for a full max row of 10 columns, which carries the wrapping row in
    ''' vertical shifts.
    ''' </summary>
    Dim wiersz(9) As Boolean
    ''' <summary>
    ''' A column buffer sized for a full max column of 16 rows, which carries the wrapping column in
    ''' horizontal shifts.
    ''' </summary>
    Dim kolumna(15) As Boolean
    ''' <summary>
    ''' Class-level loop counters shared by the grid methods; each method assigns them before use,
    ''' so no value carries from one call to the next.
    ''' </summary>
    Dim row, column As Integer

    ' --------------- FONTY ---------------------------------------------------------
    Public fontTEMP As New Bitmap(15, 24)

    ''' <summary>
    ''' The load buffer filled by look_file holds one row per imported glyph, and only the first
    ''' eight byte columns of each row are read back.
    ''' </summary>
    Dim znaki(31, 10) As Byte

    ' --------------- RAM -----------------------------------------------------------
    Friend picRAM(31) As PictureBox
    ''' <summary>
    ''' Slots are identified by their Name, which is set to the slot number; the handlers turn it
    ''' back into an index with CInt.
    ''' </summary>
    Friend lblRAM(31) As Label

    ''' <summary>
    ''' The handlers below are attached to each slot created in RAM by AddHandler.
    ''' </summary>
    Private WithEvents picFont As PictureBox
    Private WithEvents lblFont As Label

    Private Sub picFontRAM_DragEnter(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) _
    Handles picFont.DragEnter
        ' A RAM slot accepts only a Bitmap payload, which is what the MouseDown handlers start.
        If e.Data.GetDataPresent(GetType(Bitmap)) Then
            ' Allow data of this format to be dragged here
            e.Effect = DragDropEffects.Copy
        Else
            ' Reject any other data format
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub picFontRAM_MouseDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles picFont.MouseDown

        kontrola = sender.location()
        nr_znaku = -1
        ' A left press starts dragging this slot's glyph. Any other button pastes the bytes
        ' currently in bajt into this slot; after a left press on another slot, those bytes are
        ' that slot's glyph.
        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' The source slot is kept so the drop handler can tell a drop back onto itself from a
            ' copy to another slot.
            indexDrag = CInt(sender.Name())
            ' bajt is filled from the image now because the drop handler writes bajt to the target
            ' and never reads the dragged data.
            FontNaBajty(bajt, sender.Image)  '  bezpieczeństwo
            ' The drag is always started from slot 0's control, whichever slot was pressed; the
            ' payload is still this slot's image.
            picRAM(0).DoDragDrop(sender.Image, DragDropEffects.Copy)
        Else
            index = CInt(sender.Name())

            ' The undo history restarts for the target slot, and remember then stores the pasted
            ' bytes as its first step, so a single undo returns the slot's earlier glyph.
            remember0()

            remember()
            BajtyNaFont(fontTEMP)

            ' Writes the pasted glyph into the slot's own bitmap; wybierz_fonta and FontNaMatrix
            ' then reload the grid and the number boxes from it.
            Copy_bitmap(picRAM(index), fontTEMP)  ' *** AKTUALIZACJA ***
            wybierz_fonta()
            FontNaMatrix()
            Main.lblStatus.Text = tekst(169)
        End If

    End Sub

    Private Sub picFontRAM_DragDrop(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) _
    Handles picFont.DragDrop

        ' The drop target becomes the slot being edited.
        index = CInt(sender.Name())
        remember0()

        ' Dropping a slot onto itself records no undo step. A copy to another slot clears
        ' memoryBlokada, so remember stores the incoming bytes after the target's old glyph, which
        ' remember0 saved.
        If index <> indexDrag Then
            memoryBlokada = False
            remember()
        End If

        ' bajt still holds the glyph captured when the drag began, so the source glyph is written
        ' into the target slot.
        BajtyNaFont(fontTEMP)
        Copy_bitmap(picRAM(index), fontTEMP)  ' *** AKTUALIZACJA ***
        wybierz_fonta()
        FontNaMatrix()

    End Sub
    ' --------------- TXT -----------------------------------------------------------
    Friend picTXT(31) As PictureBox
    Friend lblTXT(31) As Label

    Private WithEvents picT As PictureBox
    Private WithEvents lblT As Label
    Dim i As Integer

    Private Sub picT_DragEnter(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) _
    Handles picT.DragEnter
        ' A text slot accepts only text payloads, which picT_MouseDown supplies.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            ' Allow data of this format to be dragged here
            e.Effect = DragDropEffects.Copy
        Else
            ' Reject any other data format
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub picT_MouseDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles picT.MouseDown

        Main.zakończ()

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' LCDnaS runs before oznacz_TXT and before any change to indexE, so it still works on
            ' the previously selected slot.
            If edycjaLCD Or edycjaCG Then LCDnaS()
            ' Refreshes the icon of the slot that was selected before this click.
            oznacz_TXT(indexE)

            ' Clicking the slot that is already selected skips the reload through SnaLCD and
            ' wybierz_TXT.
            If indexE = CByte(sender.Name()) Then
            Else
                indexE = CByte(sender.Name())
                SnaLCD()
                wybierz_TXT()
            End If

            ' Entries are addressed as the slot number plus the pozycja_rad offset, so slot 0 maps
            ' to entry pozycja_rad.
            S_ = S(indexE + pozycja_rad)
            ' An empty entry is dragged as a single space, and the drop and paste code turn a lone
            ' space back into an empty entry with an empty S_CG. In that case S_CG_ keeps its
            ' earlier value.
            If S_ = "" Then
                S_ = " "
            Else
                S_CG_ = S_CG(indexE + pozycja_rad)
            End If
            picTXT(0).DoDragDrop(S_, DragDropEffects.Copy)

        Else
            ' A non-left press pastes the S_ and S_CG_ captured by the last left press into the
            ' clicked slot and ticks chkSave.
            Main.chkSave.Checked = True
            indexE = CByte(sender.Name())
            S(indexE + pozycja_rad) = S_
            If S(indexE + pozycja_rad) = " " Then
                S(indexE + pozycja_rad) = ""
                S_CG(indexE + pozycja_rad) = ""
            Else
                S_CG(indexE + pozycja_rad) = S_CG_
            End If
            SnaLCD()
            wybierz_TXT()
        End If
    End Sub

    Private Sub picT_DragDrop(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) _
    Handles picT.DragDrop

        ' A drop onto the selected slot is ignored. This also covers dropping an entry back where
        ' it started, because the left press already selected that slot.
        If indexE = CByte(sender.Name()) Then
            Exit Sub
        Else
            Main.chkSave.Checked = True
            indexE = CByte(sender.Name())
            ' The dropped text is written, but S_CG is taken from S_CG_ captured at drag start,
            ' not from the drag data.
            S(indexE + pozycja_rad) = e.Data.GetData(DataFormats.Text)
            If S(indexE + pozycja_rad) = " " Then
                S(indexE + pozycja_rad) = ""
                S_CG(indexE + pozycja_rad) = ""
            Else
                S_CG(indexE + pozycja_rad) = S_CG_
            End If
            SnaLCD()
            wybierz_TXT()
        End If

    End Sub

    ''' <summary>
    ''' A left press drags the pressed image after filling bajt from it, so a drop on a RAM slot
    ''' writes that glyph.
    ''' </summary>
    Private Sub picFontROM_MouseDown(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) _
       Handles picFont.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' zapobieganie przeciąganiu do RAM  ****** nie usuwać ********
            FontNaBajty(bajt, sender.Image)   '  bezpieczeństwo
            picFont.DoDragDrop(sender.Image, DragDropEffects.Copy)

        End If
    End Sub

    '   ------------------------------------------------------------------------------
    Sub TXT()

        'tworzenie dynamicznie PICTUREBOX i LABEL
        Main.panTXT.Controls.Clear()

        ' Builds all 32 text slots, 26 pixels apart in panTXT; each picture box is named by its
        ' number so the handlers can find it.
        For i As Integer = 0 To 31
            picTXT(i) = New PictureBox
            ' obsluga zdarzen
            AddHandler picTXT(i).MouseDown, AddressOf picT_MouseDown
            AddHandler picTXT(i).DragEnter, AddressOf picT_DragEnter
            AddHandler picTXT(i).DragDrop, AddressOf picT_DragDrop
            Main.panTXT.Controls.Add(picTXT(i))
            With picTXT(i)
                ' For example, slot 3 sits at x = 10 + 3 * 26 = 88 and its label at x = 83, so the
                ' 25-pixel label is centred under the 15-pixel picture, both at 95.5.
                .Location = New Point(10 + i * 26, 6)
                .AllowDrop = True
                .BackColor = System.Drawing.SystemColors.Control
                .BorderStyle = System.Windows.Forms.BorderStyle.None
                .Size = New System.Drawing.Size(15, 24)
                .Image = My.Resources._0
                .Name = i.ToString
            End With

            lblTXT(i) = New Label
            Main.panTXT.Controls.Add(lblTXT(i))
            With lblTXT(i)
                .Location = New Point(5 + i * 26, 34)
                .ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
                .TextAlign = ContentAlignment.MiddleCenter
                .Size = New System.Drawing.Size(25, 16)
                .Text = i.ToString
                .Name = i.ToString
            End With

        Next

        ' Only slots 0 to 7 are made visible; etykiety holds the highest visible slot number.
        etykiety = 7
        For i = 0 To etykiety
            picTXT(i).Visible = True
            lblTXT(i).Visible = True

        Next

        ' Selection starts on slot 0, marked by a red label.
        indexE = 0
        lblTXT(indexE).ForeColor = Color.Red

    End Sub

    ' -------------- KOREKCJA TXT --------------------------------------------
    Sub oznacz_TXT(ByVal p As Byte)
        ' Picks the slot icon: _0 for an empty entry, the _2 forms when the first two non-blank
        ' characters after "dd{" are "0F", and the _1 forms otherwise. Each has a cg form used
        ' when the matching S_CG entry is not empty.
        If S(p + pozycja_rad) = "" Then
            picTXT(p).Image = My.Resources._0
            Exit Sub
        End If
        ' For example, "dd{ 0F 12}" leaves " 0F 12}" after "dd{", which trims to "0F 12}" and
        ' gives the _2 icon. If "dd{" is absent, InStr returns 0, so Mid starts at character 3 of
        ' the entry.
        If Left(Trim(Mid(S(p + pozycja_rad), (InStr(S(p + pozycja_rad), "dd{") + 3))), 2) = "0F" Then
            If S_CG(p + pozycja_rad) = "" Then
                picTXT(p).Image = My.Resources._2
            Else
                picTXT(p).Image = My.Resources._2cg
            End If
        Else
            If S_CG(p + pozycja_rad) = "" Then
                picTXT(p).Image = My.Resources._1
            Else
                picTXT(p).Image = My.Resources._1cg
            End If
        End If

    End Sub

    Sub picTXTdown()
        ' Takes the image of slot indexE + 1, so indexE must be at most 30.
        picTXT(indexE).Image = picTXT(indexE + 1).Image
    End Sub

    Sub picTXTup()
        ' Takes the image of slot indexE - 1, so indexE must be at least 1.
        picTXT(indexE).Image = picTXT(indexE - 1).Image
    End Sub

    ''' <summary>
    ''' Marks indexE as selected, copies its label text into TPm5, refreshes its icon and scrolls
    ''' the panel to it.
    ''' </summary>
    Public Sub wybierz_TXT()

        ' Every label is reset to black first, so only the selected one ends up red.
        For bb As Byte = 0 To 31
            lblTXT(bb).ForeColor = Color.Black
        Next

        lblTXT(indexE).ForeColor = Color.Red

        Main.TPm5.Text = lblTXT(indexE).Text
        oznacz_TXT(indexE)
        Main.panTXT.ScrollControlIntoView(lblTXT(indexE))
    End Sub

    '  ----------------------------------------------------------------------------------------------------
    Sub maluj()
        ' uruchomiony jednokrotnie po:   ZEROWANIE 
        ' aktualizacja obrazu, przy zmianie punktów, po operacjach na matrycy, aktualizacja fontów

        Dim g As Graphics = Main.PicMatryca.CreateGraphics
        ' Each dot is a 23-pixel square on a 25-pixel pitch, leaving a 2-pixel gap. For example,
        ' the dot at row 2, column 3 fills x 75 to 97 and y 50 to 72.
        For j = 0 To matrix.GetLength(0) - 1                             'wiersze
            For i As Integer = 0 To matrix.GetLength(1) - 1                       ' kolumny
                Dim p As New Point(i * 25, j * 25)

                ' Clear dots take the background colour of picK0, and set dots take that of picK1.
                If matrix(j, i) = False Then
                    Dim b As New SolidBrush(Main.picK0.BackColor)
                    g.FillRectangle(b, New Rectangle(p, New Size(23, 23)))
                    b.Dispose()
                Else
                    Dim b As New SolidBrush(Main.picK1.BackColor)
                    g.FillRectangle(b, New Rectangle(p, New Size(23, 23)))
                    b.Dispose()
                End If
            Next
        Next

        ' Lines in the form's background colour are drawn over the margins beyond the grid. The
        ' right margin starts at x = 123, where the last column ends (4 * 25 + 23), and the bottom
        ' margin at y = 198, where the last row ends (7 * 25 + 23).
        Dim pen As New Pen(Main.BackColor)
        ' ------------------------ linie pomocnicze------------------------------------------------------------------
        For X = 0 To 12 Step 1                                                    ' pion
            ' For each X, a line runs from x = 123 + X to x = 135 at height X, which together
            ' cover a triangle in the top-right margin.
            g.DrawLine(pen, 123 + X, 0 + X, 135, 0 + X)
        Next
        For X = 0 To 12 Step 1                                                 '   poziom
            ' For each X, a line runs from x = -1 to x = X at height 198 + X, which together cover
            ' a triangle in the bottom-left margin.
            g.DrawLine(pen, -1, 198 + X, 0 + X, 198 + X)
        Next

        ' Single diagonal strokes at each 25-pixel grid step along the right and bottom margins.
        g.DrawLine(pen, 123, 24, 135, 36)
        g.DrawLine(pen, 123, 49, 135, 61)
        g.DrawLine(pen, 123, 74, 135, 86)
        g.DrawLine(pen, 123, 99, 135, 111)
        g.DrawLine(pen, 123, 124, 135, 136)
        g.DrawLine(pen, 123, 149, 135, 161)
        g.DrawLine(pen, 123, 174, 135, 186)
        g.DrawLine(pen, 24, 198, 36, 210)
        g.DrawLine(pen, 49, 198, 61, 210)
        g.DrawLine(pen, 74, 198, 86, 210)
        g.DrawLine(pen, 99, 198, 111, 210)
        g.DrawLine(pen, 123, 198, 135, 210)
        ' The Graphics object comes from CreateGraphics, so this drawing is not kept when the
        ' control repaints itself; maluj must run again after every change.
        pen.Dispose() : g.Dispose()

    End Sub

    Sub aktualizuj()

        ' The order matters: Przelicz refreshes bajt and the number boxes from matrix, and
        ' MatrixNaFont then pushes the glyph into the selected RAM slot.
        maluj()
        Przelicz()
        MatrixNaFont()

    End Sub

    Sub Kliknij(ByVal point As Point)
        ' czy następne z tego poziomu? czyli zmiany grafiki są ~ i nie ma co je pytać

        zmiany_grafiki = True
        pik()

        Dim param As New Point
        ' Integer division by the 25-pixel pitch gives the cell, and the clamps send clicks in the
        ' margins to the last row or column. For example, point (60, 210) gives column 2 and row
        ' 8, which is clamped to row 7.
        param.Y = point.Y \ 25
        If param.Y > 7 Then param.Y = 7
        param.X = point.X \ 25
        If param.X > 4 Then param.X = 4

        If matrix(param.Y, param.X) = False Then
            matrix(param.Y, param.X) = True
        Else
            matrix(param.Y, param.X) = False
        End If

        ' Clearing memoryBlokada lets remember, reached through aktualizuj and MatrixNaFont,
        ' record this toggle as an undo step.
        memoryBlokada = False
        aktualizuj()

    End Sub

    '   ------------------ MACIERZ  -------------------
    Sub zeruj()
        ' Clears all 40 dots, then redraws the grid, recalculates the bytes and writes the blank
        ' glyph into the slot.
        For row = 0 To matrix.GetLength(0) - 1                             'wiersze
            For column = 0 To matrix.GetLength(1) - 1                       ' kolumny

                matrix(row, column) = False
            Next
        Next
        aktualizuj()

    End Sub

    Sub ustaw()
        For row = 0 To matrix.GetLength(0) - 1                             'wiersze
            For column = 0 To matrix.GetLength(1) - 1                       ' kolumny

                matrix(row, column) = True
            Next
        Next
        aktualizuj()

    End Sub

    Sub negatyw()
        For row = 0 To matrix.GetLength(0) - 1                             'wiersze
            For column = 0 To matrix.GetLength(1) - 1                       ' kolumny

                ' Each dot is inverted, and the result goes through the same update path.
                If matrix(row, column) = True Then matrix(row, column) = False Else matrix(row, column) = True ' negatyw
            Next
        Next
        aktualizuj()
    End Sub
    ' ------------ MOVE  ---------------------------------------------------------------
    Sub Lustro_h()

        Dim buffer As Boolean
        ' Swaps row r (for r = 4 to 7) with row 4 - (r - 3) = 7 - r, so rows 4↔3, 5↔2, 6↔1 and
        ' 7↔0, flipping the glyph top to bottom. Starting at row 4 visits each pair only once.
        For row = 4 To matrix.GetLength(0) - 1                             'wiersze
            For column = 0 To matrix.GetLength(1) - 1

                buffer = matrix(row, column)
                matrix(row, column) = matrix(4 - (row - 3), column)
                matrix(4 - (row - 3), column) = buffer
            Next
        Next

        aktualizuj()
    End Sub

    Sub Lustro_v()
        Dim buffer As Boolean
        ' Swaps column c (3 or 4) with column 4 - c, so columns 3↔1 and 4↔0 while the middle
        ' column 2 stays, mirroring the glyph left to right.
        For column = 3 To matrix.GetLength(1) - 1
            For row = 0 To matrix.GetLength(0) - 1                             'wiersze
                buffer = matrix(row, column)
                matrix(row, column) = matrix(row, 2 - (column - 2))
                matrix(row, 2 - (column - 2)) = buffer
            Next
        Next
        aktualizuj()
    End Sub

    Sub MoveUp()
        ' Row 0 is saved, every row moves up one, and the saved row goes to the bottom, so dots
        ' leaving the top reappear at the bottom.
        row = 0
        For column = 0 To matrix.GetLength(1) - 1                 ' zamien  W I E R S Z E 
            wiersz(column) = matrix(row, column)
        Next
        For row = 0 To matrix.GetLength(0) - 2                             'wiersze
            For column = 0 To matrix.GetLength(1) - 1
                matrix(row, column) = matrix(row + 1, column)
            Next
        Next
        row = matrix.GetLength(0) - 1
        For column = 0 To matrix.GetLength(1) - 1                 ' zamien 
            matrix(row, column) = wiersz(column)
        Next
        aktualizuj()
    End Sub

    Sub MoveDown()

        ' The bottom row is saved and re-enters at the top after all rows move down one.
        row = matrix.GetLength(0) - 1
        For column = 0 To matrix.GetLength(1) - 1                 ' zamien  W I E R S Z E 
            wiersz(column) = matrix(row, column)
        Next
        row = matrix.GetLength(0) - 1
        While (row >= 1) ' liczba odpowiada wysokości fonta
            For column = 0 To matrix.GetLength(1) - 1
                matrix(row, column) = matrix(row - 1, column)
            Next
            row += -1
        End While
        row = 0
        For column = 0 To matrix.GetLength(1) - 1                 ' zamien  W I E R S Z E 
            matrix(row, column) = wiersz(column)

        Next
        aktualizuj()
    End Sub

    Sub MoveRight()

        ' The rightmost column is saved and wraps round to column 0 after every column moves right
        ' one.
        column = matrix.GetLength(1) - 1
        For row = 0 To matrix.GetLength(0) - 1                 ' zamien  
            kolumna(row) = matrix(row, column)
        Next
        column = matrix.GetLength(1) - 1
        While (column >= 1)
            For row = 0 To matrix.GetLength(0) - 1
                matrix(row, column) = matrix(row, column - 1)
            Next
            column += -1
        End While
        column = 0
        For row = 0 To matrix.GetLength(0) - 1                 ' zamien  
            matrix(row, column) = kolumna(row)
        Next

        aktualizuj()
    End Sub

    Sub MoveLeft()
        ' Column 0 is saved and wraps round to the right edge after every column moves left one.
        column = 0                                  ' który wymazać
        For row = 0 To matrix.GetLength(0) - 1                 ' zamien
            kolumna(row) = matrix(row, column)
        Next

        For column = 0 To matrix.GetLength(1) - 2                             'wiersze
            For row = 0 To matrix.GetLength(0) - 1

                matrix(row, column) = matrix(row, column + 1)
            Next
        Next
        column = matrix.GetLength(1) - 1
        For row = 0 To matrix.GetLength(0) - 1                 ' zamien  
            matrix(row, column) = kolumna(row)
        Next

        aktualizuj()
    End Sub


    Sub MoveUp_()
        ' The underscore variants shift the 16 by 10 max grid instead: the glyph is copied into
        ' its corner, shifted, and only the corner is copied back. For example, MoveRight_ moves
        ' column 4 into hidden column 5 rather than column 0, a following MoveLeft_ brings it
        ' back, and a dot wraps only after 10 columns or 16 rows.
        MatrixNaMax()

        row = 0
        For column = 0 To max.GetLength(1) - 1                 ' zamien  W I E R S Z E 
            wiersz(column) = max(row, column)
        Next
        For row = 0 To max.GetLength(0) - 2                             'wiersze
            For column = 0 To max.GetLength(1) - 1
                max(row, column) = max(row + 1, column)
            Next
        Next
        row = max.GetLength(0) - 1
        For column = 0 To max.GetLength(1) - 1                 ' zamien 
            max(row, column) = wiersz(column)
        Next
        MaxNaMatrix()
        aktualizuj()
    End Sub

    Sub MoveDown_()
        MatrixNaMax()
        row = max.GetLength(0) - 1
        For column = 0 To max.GetLength(1) - 1                 ' zamien  W I E R S Z E 
            wiersz(column) = max(row, column)
        Next
        row = max.GetLength(0) - 1
        While (row >= 1) ' liczba odpowiada wysokości fonta
            For column = 0 To max.GetLength(1) - 1
                max(row, column) = max(row - 1, column)
            Next
            row += -1
        End While
        row = 0
        For column = 0 To max.GetLength(1) - 1                 ' zamien  W I E R S Z E 
            max(row, column) = wiersz(column)
        Next
        MaxNaMatrix()
        aktualizuj()
    End Sub

    Sub MoveRight_()

        MatrixNaMax()

        column = max.GetLength(1) - 1
        For row = 0 To max.GetLength(0) - 1                 ' zamien  
            kolumna(row) = max(row, column)
        Next
        column = max.GetLength(1) - 1
        While (column >= 1)
            For row = 0 To max.GetLength(0) - 1
                max(row, column) = max(row, column - 1)
            Next
            column += -1
        End While
        column = 0
        For row = 0 To max.GetLength(0) - 1                 ' zamien  
            max(row, column) = kolumna(row)
        Next

        MaxNaMatrix()
        aktualizuj()
    End Sub

    Sub MoveLeft_()
        MatrixNaMax()
        column = 0                                  ' który wymazać
        For row = 0 To max.GetLength(0) - 1                 ' zamien
            kolumna(row) = max(row, column)
        Next

        For column = 0 To max.GetLength(1) - 2                             'wiersze
            For row = 0 To max.GetLength(0) - 1

                max(row, column) = max(row, column + 1)
            Next
        Next
        column = max.GetLength(1) - 1
        For row = 0 To max.GetLength(0) - 1                 ' zamien  
            max(row, column) = kolumna(row)
        Next
        MaxNaMatrix()
        aktualizuj()
    End Sub

    ''' <summary>
    ''' Empties the whole scratch grid, dropping dots parked outside the glyph corner.
    ''' </summary>
    Sub MaxCLR()
        For column = 0 To max.GetLength(1) - 1                       ' kolumny
            For row = 0 To max.GetLength(0) - 1
                max(row, column) = False
            Next
        Next
    End Sub

    ''' <summary>
    ''' Copies only the 8 by 5 glyph area into the top-left of max, leaving the rest as the last
    ''' shift left it.
    ''' </summary>
    Sub MatrixNaMax()
        For column = 0 To matrix.GetLength(1) - 1                       ' kolumny
            For row = 0 To matrix.GetLength(0) - 1                             'wiersze
                max(row, column) = matrix(row, column)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Copies the top-left 8 by 5 area back into the glyph; dots further out remain only in max.
    ''' </summary>
    Sub MaxNaMatrix()
        For column = 0 To matrix.GetLength(1) - 1                       ' kolumny
            For row = 0 To matrix.GetLength(0) - 1                             'wiersze
                matrix(row, column) = max(row, column)
            Next
        Next


    End Sub
    ' --------------- MATRYCA - BAJTY KONWERSJA -------------------------------------------------
    Sub MatrixNaBajty()
        Dim kolumna, wiersz As Integer

        ' Each row becomes one byte, with column 0 worth 16 down to column 4 worth 1. For example,
        ' dots in columns 0, 2 and 4 give 16 + 4 + 1 = 21.
        For wiersz = 0 To matrix.GetLength(0) - 1
            bajt(wiersz) = 0
            For kolumna = 0 To matrix.GetLength(1) - 1
                If matrix(wiersz, kolumna) = True Then
                    Select Case kolumna
                        Case 4
                            bajt(wiersz) += 1
                        Case 3
                            bajt(wiersz) += 2
                        Case 2
                            bajt(wiersz) += 4
                        Case 1
                            bajt(wiersz) += 8
                        Case 0
                            bajt(wiersz) += 16
                    End Select
                End If
            Next
        Next
    End Sub

    Sub BajtyNaMatrix()


        Dim i, b As Integer

        For b = 0 To 7
            For i = 2 To 6

                ' For i = 2 to 6 the mask 64 / 2^i is 16, 8, 4, 2 and 1, which map to columns 0 to
                ' 4, the inverse of MatrixNaBajty. Bits above 16 are ignored, and byte 21 sets
                ' columns 0, 2 and 4.
                If (bajt(b) And (64 / (2 ^ i))) > 0 Then matrix(b, i - 2) = True Else matrix(b, i - 2) = False

            Next i
        Next b

    End Sub
    ' -----------------------------------------------------------------

    Sub MatrixNaFont()

        ' The path from the edited grid to the slot is: row bytes, the scratch bitmap, an undo
        ' step unless memoryBlokada is set, then the in-place copy into picRAM(index).
        MatrixNaBajty()
        BajtyNaFont(fontTEMP)
        remember()

        Copy_bitmap(picRAM(index), fontTEMP)  '  AKTUALIZACJA 

    End Sub
    ' --------------------------------------------------------------------------------------------
    Sub FontNaMatrix()
        'dla każdego fontu

        FontNaBajty(bajt, picRAM(index).Image)
        BajtyNaMatrix()
        Przelicz()

    End Sub
    ' --------------- RAM START  ----------------------------------------------------------------
    Sub RAM()
        'tworzenie dynamicznie PICTUREBOX i LABEL
        Dim i As Integer


        Main.panRAM.Controls.Clear()


        ' All bytes start at zero, so every slot is created blank.
        For a As Integer = 0 To 7
            bajt(a) = 0
        Next

        For i = 0 To 31

            ' Each slot gets a new bitmap that shadows the shared fontTEMP field. Copy_bitmap
            ' later edits each slot's image in place, so a shared bitmap would show one edit in
            ' every slot.
            Dim fontTEMP As New Bitmap(15, 24)
            BajtyNaFont(fontTEMP)

            picRAM(i) = New PictureBox
            ' obsluga zdarzen
            AddHandler picRAM(i).MouseDown, AddressOf picFontRAM_MouseDown
            AddHandler picRAM(i).DragEnter, AddressOf picFontRAM_DragEnter
            AddHandler picRAM(i).DragDrop, AddressOf picFontRAM_DragDrop
            Main.panRAM.Controls.Add(picRAM(i))
            With picRAM(i)
                .Location = New Point(18 + i * 28, 5)
                .AllowDrop = True
                .BackColor = System.Drawing.SystemColors.Control
                .BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                .Size = New System.Drawing.Size(19, 28)
                .Image = fontTEMP
                .Name = i.ToString
                ' Slots stay hidden until a load makes the loaded ones visible.
                .Visible = False
            End With

            lblRAM(i) = New Label
            Main.panRAM.Controls.Add(lblRAM(i))
            With lblRAM(i)
                .Location = New Point(15 + i * 28, 34)
                .ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
                .TextAlign = ContentAlignment.MiddleCenter
                .Size = New System.Drawing.Size(25, 16)
                .Text = i.ToString
                .Name = i.ToString
                .Visible = False
            End With

            PROGRESS()
        Next
        ' index names the slot being edited, and that slot's label is shown in red.
        index = 0
        lblRAM(index).ForeColor = Color.Red
    End Sub
    ' --------------------------------------------------------------------------------------------
    Sub wyczyść_fonty()
        ' After wyczyść_ this resets the changed flag set by its Copy_bitmap calls, then selects
        ' slot 0.
        wyczyść_()
        Main.File.Refresh()
        zmiany_grafiki = False
        nazwa_pliku()
        index = 0
        wybierz_fonta()
    End Sub

    Sub wyczyść_()

        ' The field index serves as the loop counter and ends at 32, so it must be reset before
        ' any slot is accessed, as the code after the second loop does.
        index = 0
        Do
            picRAM(index).Visible = False
            lblRAM(index).Visible = False
            index += 1
        Loop Until index > 31

        ' Only bytes 0 to 7 are cleared; they give the blank glyph written into every slot.
        For bb As Integer = 0 To 7
            bajt(bb) = 0
        Next
        BajtyNaFont(fontTEMP)
        index = 0
        Do
            Copy_bitmap(picRAM(index), fontTEMP)
            index += 1
        Loop Until index > 31
    End Sub
    ' ------------------ RAM STOP  ------------------------------------------
    Sub Przelicz()

        MatrixNaBajty()
        Przelicz_()

    End Sub

    Sub Przelicz_()

        ' Writes the eight row bytes in the format named by TSL: decimal, 8-digit binary with 0b,
        ' or two-digit uppercase hex with 0x, with $, or with no prefix for any other label. For
        ' example, byte 21 shows as 21, 0b00010101, 0x15 or $15.
        Dim buffer As String = ""
        If Main.TSL.Text = ("Dec") Then
            Main.txt0.Text = buffer & bajt(0).ToString()
            Main.txt1.Text = buffer & bajt(1).ToString()
            Main.txt2.Text = buffer & bajt(2).ToString()
            Main.txt3.Text = buffer & bajt(3).ToString()
            Main.txt4.Text = buffer & bajt(4).ToString()
            Main.txt5.Text = buffer & bajt(5).ToString()
            Main.txt6.Text = buffer & bajt(6).ToString()
            Main.txt7.Text = buffer & bajt(7).ToString()
        ElseIf Main.TSL.Text = ("Bin (0b)") Then
            buffer = "0b"
            Main.txt0.Text = buffer & binarny(Convert.ToString(bajt(0), 2))
            Main.txt1.Text = buffer & binarny(Convert.ToString(bajt(1), 2))
            Main.txt2.Text = buffer & binarny(Convert.ToString(bajt(2), 2))
            Main.txt3.Text = buffer & binarny(Convert.ToString(bajt(3), 2))
            Main.txt4.Text = buffer & binarny(Convert.ToString(bajt(4), 2))
            Main.txt5.Text = buffer & binarny(Convert.ToString(bajt(5), 2))
            Main.txt6.Text = buffer & binarny(Convert.ToString(bajt(6), 2))
            Main.txt7.Text = buffer & binarny(Convert.ToString(bajt(7), 2))

        Else
            If Main.TSL.Text = ("Hex (0x)") Then buffer = "0x"
            If Main.TSL.Text = ("Hex ($)") Then buffer = "$"
            Main.txt0.Text = buffer & bajt(0).ToString("X2")
            Main.txt1.Text = buffer & bajt(1).ToString("X2")
            Main.txt2.Text = buffer & bajt(2).ToString("X2")
            Main.txt3.Text = buffer & bajt(3).ToString("X2")
            Main.txt4.Text = buffer & bajt(4).ToString("X2")
            Main.txt5.Text = buffer & bajt(5).ToString("X2")
            Main.txt6.Text = buffer & bajt(6).ToString("X2")
            Main.txt7.Text = buffer & bajt(7).ToString("X2")
        End If

    End Sub

    Private Function binarny(ByVal binarnie As String) As String
        ' Pads on the left with zeros to at least 8 digits, so "101" becomes "00000101".
        Do Until binarnie.Length > 7
            binarnie = "0" + binarnie
        Loop
        Return binarnie
    End Function
    ' ------------ FONT -------------------------------------------------------------
    Sub Copy_bitmap(ByVal Picture As PictureBox, ByVal fontTEMP As Bitmap)


        ' The PictureBox must hold a Bitmap at least as large as fontTEMP. Only differing pixels
        ' are written, and zmiany_grafiki is set only when a pixel changes, so copying an
        ' identical glyph does not flag unsaved changes.
        Dim bmp1 As Bitmap = Picture.Image
        For x As Integer = 0 To fontTEMP.Width - 1
            For y As Integer = 0 To fontTEMP.Height - 1

                If bmp1.GetPixel(x, y) <> fontTEMP.GetPixel(x, y) Then
                    bmp1.SetPixel(x, y, fontTEMP.GetPixel(x, y))
                    zmiany_grafiki = True
                End If
            Next
        Next

        ' The image is reassigned to itself so the control shows the pixels that were changed in
        ' place.
        Picture.Image = Picture.Image

    End Sub


    '  -------------- WYBÓR ZNAKU ---------------------------------------
    Sub wybierz_fonta()

        For b As Byte = 0 To 31
            lblRAM(b).ForeColor = Color.Black
        Next

        lblRAM(index).ForeColor = Color.Red

        ' Loads the newly selected slot into the grid and the byte boxes.
        FontNaMatrix()
        ' sound
        If Main.chkDźwięk.Checked = True Then My.Computer.Audio.Play( _
                                     My.Resources.Balloon, AudioPlayMode.Background)

        ' MaxCLR drops dots that the underscore shifts parked outside the previous glyph, so they
        ' do not carry into this slot.
        MaxCLR()
        Main.panRAM.ScrollControlIntoView(lblRAM(index))


    End Sub


    ' coping a font to memory ----------------------------------------------------------
    Sub remember0()
        ' The undo store restarts for the current slot: entry 0 of memory takes the slot's present
        ' 11 bytes, memoryIndex and memoryUp go to 0, and both buttons show their _0 images.
        Dim fontUNDO(10) As Byte

        memoryUp = 0
        memoryIndex = 0 ' maksymalny poziom Undo  = ostatni krok przed "Undo"
        FontNaBajty(fontUNDO, picRAM(index).Image)
        For a = 0 To 10
            memory(0, a) = fontUNDO(a)
        Next
        Main.TEe5.Image = My.Resources.undo_0
        Main.TEe6.Image = My.Resources.redo_0
    End Sub

    Private Sub remember()
        Dim m As Integer

        ' Nothing is recorded while memoryBlokada is True.
        If memoryBlokada = True Then Exit Sub
        memoryIndex += 1
        ' At step 99 the index stops growing, so each further step overwrites entry 99 while the
        ' older entries stay as they were.
        If memoryIndex > 99 Then memoryIndex = 99 'buffer memory orygial 100
        ' Setting memoryUp to the new step discards any steps that could have been redone.
        memoryUp = memoryIndex 'maksymalny poziom Undo  = ostatni krok przed "Undo"

        For m = 0 To 10
            memory(memoryIndex, m) = bajt(m)
        Next

        Main.TEe5.Image = My.Resources.undo_1
        Main.TEe6.Image = My.Resources.redo_0

    End Sub
    Public Sub remindUndo()
        Dim a As Integer

        ' There is nothing to undo below entry 0, the state saved by remember0.
        If memoryIndex = 0 Then Exit Sub
        memoryIndex -= 1

        For a = 0 To 10 ' naprawia numeracje(odwrotnie) - możliwe puste miejsca
            bajt(a) = memory(memoryIndex, a)
        Next

        BajtyNaFont(fontTEMP)
        Copy_bitmap(picRAM(index), fontTEMP)  '  AKTUALIZACJA MaxMemoryPicture 

        FontNaMatrix()

        ' Redo is offered while steps above the current one remain.
        If memoryUp > memoryIndex Then Main.TEe6.Image = My.Resources.redo_1
        maluj()

        If memoryIndex = 0 Then Main.TEe5.Image = My.Resources.undo_0
        Main.lblStatus.Text = tekst(119)
        pik()

    End Sub
    Public Sub remindRedo()

        ' Redo stops at memoryUp, the newest recorded step.
        If memoryIndex = memoryUp Then Exit Sub ' stop wczytywania czystych 
        memoryIndex += 1
        If memoryIndex > 99 Then memoryIndex = 99 ' stop wczytywania czystych 
        For a = 0 To 10
            bajt(a) = memory(memoryIndex, a)
        Next
        Main.TEe5.Image = My.Resources.undo_1

        BajtyNaFont(fontTEMP)
        Copy_bitmap(picRAM(index), fontTEMP)  '  AKTUALIZACJA MaxMemoryPicture 

        FontNaMatrix()

        maluj()

        If memoryIndex = memoryUp Then Main.TEe6.Image = My.Resources.redo_0
        Main.lblStatus.Text = tekst(119)
        pik()
    End Sub

    Sub look()
        ' With On Error Resume Next, a failing statement is skipped and the method carries on.
        On Error Resume Next
        'Nie zmieniaj bajtów. zmień fonty! - loaded
        Main.OpenFile.Filter = ("(*.*)|*.*")
        Main.OpenFile.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If Main.OpenFile.ShowDialog() = DialogResult.OK Then
            Dim ile_wczytano As Integer = look_file(Main.OpenFile.FileName)
            ' A file that yields no glyphs shows tekst(111) and changes nothing.
            If Not ile_wczytano = 0 Then
                czy_zapisać_lcd()
                ' A Cancel in rezultat aborts before anything is cleared.
                If rezultat = MsgBoxResult.Cancel Then Exit Sub
                ' Blocks remember so the load records no undo steps; remember0 near the end starts
                ' a fresh history for slot 0.
                memoryBlokada = True
                Main.Cursor = Cursors.WaitCursor
                wyczyść_()
                ' The field index is the loop counter here, so glyph i goes into picRAM(i).
                ile = ile_wczytano - 1
                ' ile fontów wczytano
                For index = 0 To ile
                    ' Only the first eight of the eleven byte columns are used for each glyph.
                    bajt(0) = znaki(index, 0)
                    bajt(1) = znaki(index, 1)
                    bajt(2) = znaki(index, 2)
                    bajt(3) = znaki(index, 3)
                    bajt(4) = znaki(index, 4)
                    bajt(5) = znaki(index, 5)
                    bajt(6) = znaki(index, 6)
                    bajt(7) = znaki(index, 7)

                    BajtyNaFont(fontTEMP)
                    Copy_bitmap(picRAM(index), fontTEMP)
                Next


                For index = 0 To ile
                    picRAM(index).Visible = True
                    lblRAM(index).Visible = True
                Next

                ' The Copy_bitmap calls set this flag, so it is reset to count the loaded glyphs
                ' as unchanged.
                zmiany_grafiki = False '  dlatego  rysowanie nowe a nie pytanie
                nazwa_pliku()
                index = 0
                wybierz_fonta()
                remember0()
                Main.Cursor = Cursors.Default
            Else
                MsgBox(tekst(111))
            End If
        End If
    End Sub

    Function look_file(ByVal plik As String) As Byte
        ' funkcja pomocnicza ( wczytuje z pliku C fonty i zwraca liczbe znakow

        On Error Resume Next
        Dim wartość As String
        Dim linia As String
        Dim ile_znaków As Byte
        Dim n As Integer

        ' A path that Dir cannot find returns 0 glyphs.
        If Dir(plik) = "" Then Exit Function

        Main.Cursor = Cursors.WaitCursor

        Dim czytnik As System.IO.StreamReader
        czytnik = FileIO.FileSystem.OpenTextFileReader(plik, System.Text.Encoding.Default)

        Do Until czytnik.EndOfStream = True 'dwa przejscia ldebug
            ' At most 31 lines are read as glyphs, so slot 31 is never filled by a load.
            If ile_znaków = 31 Then Exit Do
            linia = Trim(czytnik.ReadLine()) ' pobierz substring roboczy
            linia = linia.Replace(vbTab, "")           ' usuniecie tabulacji i poprawa bledu

            ' Three line starts are recognised, ignoring case: ".db" with values after it, "const
            ' char" with values after the first "{", and "font" with values after the first "(".
            ' Any other line is skipped.
            If LCase(Left(linia, 3)) = ".db" Then
                linia = Trim(Mid(linia, 4))
            ElseIf LCase(Left(linia, 10)) = "const char" Then
                n = InStr(linia, "{")
                linia = Trim(Mid(linia, n + 1))
            ElseIf LCase(Left(linia, 4)) = "font" And InStr(linia, "(") > 0 Then
                n = InStr(linia, "(")
                linia = Trim(Mid(linia, n + 1))
            Else
                Continue Do
            End If

            ' Each recognised line yields exactly one glyph of eight values, and missing values
            ' become 0. For example, ".db $1F, 0x11, 0b10001, 17" gives 31, 17, 17 and 17, then
            ' four zeros.
            For r = 0 To 7 ' uzupełnianie do 7
                n = InStr(linia, ",") ' pozycja przecinka
                If n = 0 Then n = Len(linia) + 1
                ' A trailing "}" or ")" (and ";") of the last value is cut off, so prefixed values
                ' parse too. Prefixed values get overwritten below.
                wartość = Left(linia, n - 1).TrimEnd(";"c, "}"c, ")"c, " "c) ' następne tablice
                ' Val handles plain decimal values; the prefixed forms give 0 here and are
                ' replaced by the base 16 or base 2 conversion below.
                znaki(ile_znaków, r) = Val(wartość) ' wpisanie pierwszej tablicy
                If Left(wartość, 1) = "$" Then znaki(ile_znaków, r) = Convert.ToInt32(Mid(wartość, 2), 16)
                If Left(wartość, 2) = "0x" Then znaki(ile_znaków, r) = Convert.ToInt32(Mid(wartość, 3), 16)
                If Left(wartość, 2) = "0b" Then znaki(ile_znaków, r) = Convert.ToInt32(Mid(wartość, 3), 2)
                ' Drops the value just read and its comma. When no comma remained, n points past
                ' the end and linia becomes empty.
                linia = Trim(Mid(linia, n + 1))
            Next r
            ile_znaków += 1

        Loop

        Main.Cursor = Cursors.Default
        czytnik.Close()
        Return ile_znaków

        ' wczytane znaki

    End Function


End Class
