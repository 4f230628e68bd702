''' <summary>Ekran startowy z paskiem postępu.</summary>
Public Class STARTER
    Inherits Form
    ''' <summary>
    ''' A Maximum of 40 bounds how many PROGRESS steps show on the bar.
    ''' </summary>
    Public ProgressBar1 As New ProgressBar With {.Location = New Point(20, 60), .Size = New Size(260, 16), .Maximum = 40}

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(300, 100)
        ShowInTaskbar = False
        Controls.Add(New Label With {.Text = "LCD", .Font = New Font("Arial", 16, FontStyle.Bold), .Location = New Point(20, 15), .AutoSize = True})
        Controls.Add(ProgressBar1)
    End Sub
End Class

''' <summary>Okno z kodem znaków.</summary>
Public Class make
    Inherits Form
    ''' <summary>
    ''' A monospaced font keeps the columns of the generated code aligned.
    ''' </summary>
    Public txtKarta As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}

    Public Sub New()
        ClientSize = New Size(520, 400)
        Controls.Add(txtKarta)
    End Sub
End Class

''' <summary>Wspólna podstawa okien LCD: tblLCD na komórki i tabele adresów/kodów każdej linii.</summary>
Public MustInherit Class oknoLCD
    Inherits Form
    Public tblLCD As New TableLayoutPanel With {.AutoSize = True, .Padding = New Padding(6)}
    Public tblDDRAM_1a, tblDDRAM_1, tblDDRAM_2a, tblDDRAM_2, tblDDRAM_3a, tblDDRAM_3, tblDDRAM_4a, tblDDRAM_4 As TableLayoutPanel

    ''' <summary>
    ''' Builds tblLCD with kolumny + 2 columns and linie + 2 rows, then one address table and one
    ''' code table per line. For example, a 2x16 window gets four tables and leaves tblDDRAM_3a to
    ''' tblDDRAM_4 as Nothing. tabele has 8 slots, so linie can be at most 4.
    ''' </summary>
    Protected Sub New(ByVal kolumny As Integer, ByVal linie As Integer)
        Text = " LCD " & linie & "x" & kolumny
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ShowInTaskbar = False
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        StartPosition = FormStartPosition.Manual
        tblLCD.ColumnCount = kolumny + 2
        tblLCD.RowCount = linie + 2
        Dim panel As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True, .WrapContents = False, .Dock = DockStyle.Fill}
        Controls.Add(panel)
        panel.Controls.Add(tblLCD)
        ' dla każdej linii: tabela adresów (…a) i tabela kodów
        Dim tabele(7) As TableLayoutPanel
        For t = 0 To linie * 2 - 1
            tabele(t) = New TableLayoutPanel With {.ColumnCount = kolumny, .RowCount = 1, .AutoSize = True, .Margin = New Padding(7, 0, 0, 0)}
            panel.Controls.Add(tabele(t))
        Next
        tblDDRAM_1a = tabele(0) : tblDDRAM_1 = tabele(1) : tblDDRAM_2a = tabele(2) : tblDDRAM_2 = tabele(3)
        tblDDRAM_3a = tabele(4) : tblDDRAM_3 = tabele(5) : tblDDRAM_4a = tabele(6) : tblDDRAM_4 = tabele(7)
    End Sub

    ' Znak 20h..FFh wpisany przy włączonym kursorze trafia do komórki kursora.
    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        ' Only codes 32 to 255 are forwarded, and only while the cursor is on; every key still
        ' reaches the base handler.
        If baza.kursor AndAlso AscW(e.KeyChar) >= 32 AndAlso AscW(e.KeyChar) <= 255 Then symulatorCG.wpisz(AscW(e.KeyChar))
        MyBase.OnKeyPress(e)
    End Sub

    ' Zamknięcie tylko chowa okno, by domyślna instancja trzymała komórki.
    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        ' Only a user close is cancelled; closes for other reasons, such as application exit, go
        ' ahead.
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True : Hide()
        MyBase.OnFormClosing(e)
    End Sub
End Class

Public Class _1x16
    Inherits oknoLCD
    Public Sub New()
        ' Arguments are columns, then lines: _2x16 passes (16, 2) and its title reads " LCD 2x16".
        MyBase.New(16, 1)
    End Sub
End Class

Public Class _1x20
    Inherits oknoLCD
    Public Sub New()
        MyBase.New(20, 1)
    End Sub
End Class

Public Class _2x8
    Inherits oknoLCD
    Public Sub New()
        MyBase.New(8, 2)
    End Sub
End Class

Public Class _2x16
    Inherits oknoLCD
    Public Sub New()
        MyBase.New(16, 2)
    End Sub
End Class

Public Class _4x16
    Inherits oknoLCD
    Public Sub New()
        MyBase.New(16, 4)
    End Sub
End Class

Public Class _4x20
    Inherits oknoLCD
    Public Sub New()
        ' The 4x20 window gets 20 columns and all eight DDRAM tables.
        MyBase.New(20, 4)
    End Sub
End Class

Public Class _2x20
    Inherits oknoLCD
    Public Sub New()
        MyBase.New(20, 2)
    End Sub
End Class

Public Class _2x40
    Inherits oknoLCD
    Public Sub New()
        ' 40 columns over 2 lines give a 42 x 4 tblLCD and four tables of 40 cells each.
        MyBase.New(40, 2)
    End Sub
End Class
