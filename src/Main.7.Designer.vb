Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents TPc7 As System.Windows.Forms.PictureBox
    Friend WithEvents TPc6 As System.Windows.Forms.PictureBox
    Friend WithEvents TPc5 As System.Windows.Forms.PictureBox
    Friend WithEvents TPc4 As System.Windows.Forms.PictureBox
    Friend WithEvents TPc3 As System.Windows.Forms.PictureBox
    Friend WithEvents TPc2 As System.Windows.Forms.PictureBox
    Friend WithEvents TPc1 As System.Windows.Forms.PictureBox
    Friend WithEvents TPc0 As System.Windows.Forms.PictureBox
    Friend WithEvents TPe7 As System.Windows.Forms.PictureBox
    Friend WithEvents TPe6 As System.Windows.Forms.PictureBox
    Friend WithEvents TPe5 As System.Windows.Forms.PictureBox
    Friend WithEvents TPe4 As System.Windows.Forms.PictureBox
    Friend WithEvents TPe3 As System.Windows.Forms.PictureBox
    Friend WithEvents TPe2 As System.Windows.Forms.PictureBox
    Friend WithEvents TPe1 As System.Windows.Forms.PictureBox
    Friend WithEvents TPe0 As System.Windows.Forms.PictureBox
    Friend WithEvents grbGen As System.Windows.Forms.GroupBox
    Friend WithEvents chkStatus As System.Windows.Forms.CheckBox
    Friend WithEvents TEm7 As System.Windows.Forms.PictureBox
    Friend WithEvents TEm6 As System.Windows.Forms.PictureBox
    Friend WithEvents TEm5 As System.Windows.Forms.PictureBox
    Friend WithEvents TEm4 As System.Windows.Forms.PictureBox
    Friend WithEvents TEm3 As System.Windows.Forms.PictureBox
    Friend WithEvents TEm2 As System.Windows.Forms.PictureBox
    Friend WithEvents TEm1 As System.Windows.Forms.PictureBox

End Class
