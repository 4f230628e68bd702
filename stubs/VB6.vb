' STAND-IN: a small working replacement of Microsoft.VisualBasic.Compatibility (VB6 list boxes),
' which cannot be had on these machines. Only the members the program calls are here.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>Nazwa programu (bez rozszerzenia).</summary>
    Public Module Support
        Public Function GetEXEName() As String
            ' bez programu wejściowego (np. gdy ładuje go host testów) - program, który woła
            Dim program = If(Global.System.Reflection.Assembly.GetEntryAssembly(), Global.System.Reflection.Assembly.GetCallingAssembly())
            Return IO.Path.GetFileNameWithoutExtension(program.Location)
        End Function
    End Module

    ''' <summary>Lista plików folderu Path pasujących do Pattern.</summary>
    Public Class FileListBox
        Inherits ListBox
        Private _path As String = IO.Directory.GetCurrentDirectory()
        Private _pattern As String = "*.*"

        Public Property Path As String
            Get
                Return _path
            End Get
            Set(value As String)
                _path = value
                Refresh()
            End Set
        End Property

        Public Property Pattern As String
            Get
                Return _pattern
            End Get
            Set(value As String)
                _pattern = value
                Refresh()
            End Set
        End Property

        Public ReadOnly Property FileName As String
            Get
                Return If(SelectedItem Is Nothing, "", CStr(SelectedItem))
            End Get
        End Property

        ' Shadows: Mono woła Control.Refresh sam (np. przy oknie komunikatu); to nie może gubić zaznaczenia.
        Public Shadows Sub Refresh()
            Items.Clear()
            If IO.Directory.Exists(_path) Then
                For Each wzorzec In _pattern.Split(";"c)
                    Dim pliki = IO.Directory.GetFiles(_path, wzorzec)
                    Array.Sort(pliki, StringComparer.OrdinalIgnoreCase)
                    For Each plik In pliki
                        Items.Add(IO.Path.GetFileName(plik))
                    Next
                Next
            End If
            MyBase.Refresh()
        End Sub
    End Class

    ''' <summary>Lista podfolderów Path; podwójne kliknięcie wchodzi do folderu.</summary>
    Public Class DirListBox
        Inherits ListBox
        Private _path As String = IO.Directory.GetCurrentDirectory()
        Public Event Change As EventHandler

        Public Property Path As String
            Get
                Return _path
            End Get
            Set(value As String)
                If Not IO.Directory.Exists(value) Then Throw New IO.DirectoryNotFoundException(value)
                _path = IO.Path.GetFullPath(value)
                Items.Clear()
                If IO.Directory.GetParent(_path) IsNot Nothing Then Items.Add("..")
                Dim foldery = IO.Directory.GetDirectories(_path)
                Array.Sort(foldery, StringComparer.OrdinalIgnoreCase)
                For Each folder In foldery
                    Items.Add(IO.Path.GetFileName(folder))
                Next
                RaiseEvent Change(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            If SelectedItem IsNot Nothing Then Path = IO.Path.Combine(_path, CStr(SelectedItem))
        End Sub
    End Class

    ''' <summary>Lista napędów komputera.</summary>
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            For Each napęd In IO.DriveInfo.GetDrives()
                Items.Add(napęd.Name)
            Next
        End Sub

        Public Property Drive As String
            Get
                Return If(SelectedItem Is Nothing, "", CStr(SelectedItem))
            End Get
            Set(value As String)
                SelectedItem = value
            End Set
        End Property
    End Class
End Namespace
