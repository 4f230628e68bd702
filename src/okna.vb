''' <summary>Ekran startowy z paskiem postępu.</summary>
Public Class STARTER
    Inherits Form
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
    Public txtKarta As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}

    Public Sub New()
        ClientSize = New Size(520, 400)
        Controls.Add(txtKarta)
    End Sub
End Class

''' <summary>Wspólna podstawa okien LCD: tblLCD na komórki i tabele adresów/kodów linii.</summary>
Public Class oknoLCD
    Inherits Form
    Public tblLCD As New TableLayoutPanel With {.AutoSize = True, .Padding = New Padding(6)}
    Private kolumny As Integer
    Private panel As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True, .WrapContents = False, .Dock = DockStyle.Fill}

    Public Sub New()
        Me.New(16, 1)
    End Sub

    Protected Sub New(ByVal kolumny As Integer, ByVal linie As Integer)
        Me.kolumny = kolumny
        Text = " LCD " & linie & "x" & kolumny
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ShowInTaskbar = False
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        StartPosition = FormStartPosition.Manual
        tblLCD.ColumnCount = kolumny + 2
        tblLCD.RowCount = linie + 2
        Controls.Add(panel)
        panel.Controls.Add(tblLCD)
    End Sub

    ''' <summary>Nowa tabela jednej linii (adresy albo kody).</summary>
    Protected Function tabela() As TableLayoutPanel
        tabela = New TableLayoutPanel With {.ColumnCount = kolumny, .RowCount = 1, .AutoSize = True, .Margin = New Padding(7, 0, 0, 0)}
        panel.Controls.Add(tabela)
    End Function

    ' Zamknięcie tylko chowa okno, by domyślna instancja trzymała komórki.
    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True : Hide()
        MyBase.OnFormClosing(e)
    End Sub
End Class

Public Class _1x16
    Inherits oknoLCD
    Public tblDDRAM_1a, tblDDRAM_1 As TableLayoutPanel
    Public Sub New()
        MyBase.New(16, 1)
        tblDDRAM_1a = tabela() : tblDDRAM_1 = tabela()
    End Sub
End Class

Public Class _1x20
    Inherits oknoLCD
    Public tblDDRAM_1a, tblDDRAM_1 As TableLayoutPanel
    Public Sub New()
        MyBase.New(20, 1)
        tblDDRAM_1a = tabela() : tblDDRAM_1 = tabela()
    End Sub
End Class

Public Class _2x8
    Inherits oknoLCD
    Public tblDDRAM_1a, tblDDRAM_1, tblDDRAM_2a, tblDDRAM_2 As TableLayoutPanel
    Public Sub New()
        MyBase.New(8, 2)
        tblDDRAM_1a = tabela() : tblDDRAM_1 = tabela() : tblDDRAM_2a = tabela() : tblDDRAM_2 = tabela()
    End Sub
End Class

Public Class _2x16
    Inherits oknoLCD
    Public tblDDRAM_1a, tblDDRAM_1, tblDDRAM_2a, tblDDRAM_2 As TableLayoutPanel
    Public Sub New()
        MyBase.New(16, 2)
        tblDDRAM_1a = tabela() : tblDDRAM_1 = tabela() : tblDDRAM_2a = tabela() : tblDDRAM_2 = tabela()
    End Sub
End Class

Public Class _2x20
    Inherits oknoLCD
    Public tblDDRAM2x20_1a, tblDDRAM2x20_1, tblDDRAM2x20_2a, tblDDRAM2x20_2 As TableLayoutPanel
    Public Sub New()
        MyBase.New(20, 2)
        tblDDRAM2x20_1a = tabela() : tblDDRAM2x20_1 = tabela() : tblDDRAM2x20_2a = tabela() : tblDDRAM2x20_2 = tabela()
    End Sub
End Class

Public Class _2x40
    Inherits oknoLCD
    Public tblDDRAM2x40_1a, tblDDRAM2x40_1, tblDDRAM2x40_2a, tblDDRAM2x40_2 As TableLayoutPanel
    Public Sub New()
        MyBase.New(40, 2)
        tblDDRAM2x40_1a = tabela() : tblDDRAM2x40_1 = tabela() : tblDDRAM2x40_2a = tabela() : tblDDRAM2x40_2 = tabela()
    End Sub
End Class

Public Class _4x16
    Inherits oknoLCD
    Public tblDDRAM_1a, tblDDRAM_1, tblDDRAM_2a, tblDDRAM_2, tblDDRAM_3a, tblDDRAM_3, tblDDRAM_4a, tblDDRAM_4 As TableLayoutPanel
    Public Sub New()
        MyBase.New(16, 4)
        tblDDRAM_1a = tabela() : tblDDRAM_1 = tabela() : tblDDRAM_2a = tabela() : tblDDRAM_2 = tabela()
        tblDDRAM_3a = tabela() : tblDDRAM_3 = tabela() : tblDDRAM_4a = tabela() : tblDDRAM_4 = tabela()
    End Sub
End Class

Public Class _4x20
    Inherits oknoLCD
    Public tblDDRAM_1a, tblDDRAM_1, tblDDRAM_2a, tblDDRAM_2, tblDDRAM_3a, tblDDRAM_3, tblDDRAM_4a, tblDDRAM_4 As TableLayoutPanel
    Public Sub New()
        MyBase.New(20, 4)
        tblDDRAM_1a = tabela() : tblDDRAM_1 = tabela() : tblDDRAM_2a = tabela() : tblDDRAM_2 = tabela()
        tblDDRAM_3a = tabela() : tblDDRAM_3 = tabela() : tblDDRAM_4a = tabela() : tblDDRAM_4 = tabela()
    End Sub
End Class
