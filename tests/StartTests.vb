Public Class StartTests
    <Fact>
    Public Sub Start_pokazuje_edytor_z_klatkami_wpisami_komórkami_i_ROM()
        Dim o = Program.okno
        Program.W(Sub()
                      Assert.Equal("TabPage2Edytor", o.TabControl.SelectedTab.Name)
                      Assert.Equal(32, o.panRAM.Controls.OfType(Of PictureBox).Count)
                      Assert.Equal(32, o.panTXT.Controls.OfType(Of PictureBox).Count)
                      Assert.True(Program.matrix.picRAM(0).Visible)
                      Assert.False(Program.matrix.picRAM(1).Visible)
                      Assert.Equal(Color.Red.ToArgb, Program.matrix.lblRAM(0).ForeColor.ToArgb)
                      Assert.Equal(80, symulatorCG.pic_LCD.Count(Function(p) p IsNot Nothing))
                      ' domyślny rozmiar 2x16: 32 komórki w jego oknie
                      Assert.Equal(32, symulatorCG.pic_LCD.Count(Function(p) p.Parent Is Global.LCD.My.MyProject.Forms._2x16.tblLCD))
                      Assert.True(o.timMatrix.Enabled)
                      ' "A" (41h) z zasobu ROM
                      Dim b(10) As Byte
                      FontNaBajty(b, ROM.picROM(&H41 - 32).Image)
                      Assert.Equal(New Byte() {14, 17, 17, 17, 31, 17, 17, 0}, b.Take(8).ToArray)
                      Assert.Equal("65", ROM.picROM(&H41 - 32).Name)
                  End Sub)
    End Sub
End Class
