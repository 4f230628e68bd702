
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Uruchamia program jego własnym startem (Main i jego Load) na osobnym wątku okien.</summary>
Public Class Program
    Private Shared gotowy As New ManualResetEvent(False)
    Private Shared blokada As New Object

    Public Shared ReadOnly Property okno As Main
        Get
            SyncLock blokada
                If wątek Is Nothing Then
                    wątek = New Thread(Sub()
                                           Dim f = Global.LCD.My.MyProject.Forms.Main
                                           główne = f
                                           AddHandler f.Shown, Sub()
                                                                   stan_startu = String.Join("|", f.TabControl.SelectedTab.Name, f.panRAM.Controls.OfType(Of PictureBox).Count(Function(p) p.Visible), index)
                                                                   gotowy.Set()
                                                               End Sub
                                           AddHandler Application.ThreadException, Sub(o, e)
                                                                                   błąd = e.Exception
                                                                                   gotowy.Set()
                                                                               End Sub
                                           Application.Run(f)
                                       End Sub)
                    wątek.SetApartmentState(ApartmentState.STA)
                    wątek.IsBackground = True
                    wątek.Start()
                    gotowy.WaitOne(120000)
                    ' ostatni projekt (chkPamięć) otwiera się sam po starcie
                    Do While główne.Invoke(Function() główne.timWczytajLCT.Enabled)
                        Thread.Sleep(50)
                    Loop
                End If
                If błąd IsNot Nothing Then Throw New Exception("start", błąd)
            End SyncLock
            Return główne
        End Get
    End Property
    Private Shared wątek As Thread
    Private Shared błąd As Exception
    Private Shared główne As Main
    ''' <summary>Karta, liczba widocznych klatek i wybrana klatka zaraz po starcie.</summary>
    Public Shared stan_startu As String

    ''' <summary>Wykonuje kod na wątku okien.</summary>
    Public Shared Function W(Of T)(ByVal f As Func(Of T)) As T
        Return okno.Invoke(f)
    End Function

    Public Shared Sub W(ByVal a As Action)
        okno.Invoke(a)
    End Sub

    ''' <summary>Zgłasza zdarzenie kontrolki tak, jak robi to Windows Forms (On + nazwa).</summary>
    Public Shared Sub zdarzenie(ByVal kontrolka As Object, ByVal nazwa As String, Optional ByVal e As EventArgs = Nothing)
        W(Sub() kontrolka.GetType().GetMethod("On" & nazwa, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).Invoke(kontrolka, {If(e, EventArgs.Empty)}))
    End Sub

    Public Shared Sub wciśnij(ByVal kontrolka As Object, Optional ByVal przycisk As MouseButtons = MouseButtons.Left)
        zdarzenie(kontrolka, "MouseDown", New MouseEventArgs(przycisk, 1, 2, 2, 0))
    End Sub

    ''' <summary>Lewy klik wpisu: picT zaczyna przeciąganie, które w Mono kończy dopiero puszczenie przycisku (WM_LBUTTONUP w kolejce okien).</summary>
    Public Shared Sub kliknij_wpis(ByVal wpis As PictureBox)
        Dim swf = GetType(Control).Assembly
        Dim msg = swf.GetType("System.Windows.Forms.Msg")
        Dim uchwyt = W(Function() wpis.Handle)
        Dim wynik = okno.BeginInvoke(Sub() wpis.GetType().GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(wpis, {New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)}))
        swf.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.NonPublic Or BindingFlags.Static, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, {uchwyt, [Enum].ToObject(msg, &H202), IntPtr.Zero, IntPtr.Zero})
        Assert.True(wynik.AsyncWaitHandle.WaitOne(10000))
    End Sub

    ''' <summary>Nowy zestaw klatek bez pytań: jedna pusta klatka 0, wybrana.</summary>
    Public Shared Sub nowy_zestaw()
        W(Sub() zmiany_grafiki = False)
        wciśnij(okno.TGm4)
    End Sub

    ''' <summary>Prywatne pole lub metoda obiektu.</summary>
    Public Shared Function pole(ByVal o As Object, ByVal nazwa As String) As Object
        Return o.GetType().GetField(nazwa, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
    End Function

    Public Shared ReadOnly Property matrix As matryca
        Get
            Return pole(okno, "matrix")
        End Get
    End Property

    ''' <summary>Czeka na okno komunikatu, zwraca jego tekst i zamyka je przyciskiem o tekście przycisk.</summary>
    Public Shared Function komunikat(ByVal akcja As Action, Optional ByVal przycisk As String = "OK") As String
        Dim wynik = okno.BeginInvoke(akcja)
        For i = 1 To 200
            Thread.Sleep(50)
            Dim tekst As String = W(Function()
                                        For Each f As Form In Application.OpenForms
                                            If f.Modal Then
                                                ' tekst okna komunikatu Mono jest w polach formularza, nie w etykietach
                                                Dim pola = f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(p) p.FieldType Is GetType(String))
                                                Dim t = String.Join(" ", pola.Select(Function(p) CStr(p.GetValue(f))).Concat(f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                                For Each b In f.Controls.OfType(Of Button)()
                                                    If b.Text.Replace("&", "") = przycisk Then b.PerformClick()
                                                Next
                                                Return t
                                            End If
                                        Next
                                        Return Nothing
                                    End Function)
            If tekst IsNot Nothing Then
                wynik.AsyncWaitHandle.WaitOne(10000)
                If błąd IsNot Nothing Then Throw New Exception("akcja", błąd)
                Return tekst
            End If
        Next
        Return Nothing
    End Function
End Class
