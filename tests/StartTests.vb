''' <summary>
''' Checks the start-up state. Program.stan_startu must report the editor tab, one visible frame and
''' frame 0. The form must hold 32 frame and 32 entry boxes, 80 LCD cells and a running timMatrix.
''' ROM images start at code 32, so index 33 is "A", named with its decimal code 65.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Start_pokazuje_edytor_z_klatkami_wpisami_komórkami_i_ROM()
        Dim o = Program.okno
        ' karta edytora, jedna widoczna klatka, wybrana klatka 0
        Assert.Equal("TabPage2Edytor|1|0", Program.stan_startu)
        Program.W(Sub()
                      Assert.Equal(32, o.panRAM.Controls.OfType(Of PictureBox).Count)
                      Assert.Equal(32, o.panTXT.Controls.OfType(Of PictureBox).Count)
                      Assert.Equal(80, symulatorCG.pic_LCD.Count(Function(p) p IsNot Nothing))
                      Assert.True(o.timMatrix.Enabled)
                      ' "A" (41h) z zasobu ROM
                      Dim b(10) As Byte
                      FontNaBajty(b, ROM.picROM(&H41 - 32).Image)
                      Assert.Equal(New Byte() {14, 17, 17, 17, 31, 17, 17, 0}, b.Take(8).ToArray)
                      Assert.Equal("65", ROM.picROM(&H41 - 32).Name)
                  End Sub)
    End Sub
End Class
