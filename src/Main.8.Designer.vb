Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents TEm0 As System.Windows.Forms.PictureBox
    Friend WithEvents TEe6 As System.Windows.Forms.PictureBox
    Friend WithEvents TEe5 As System.Windows.Forms.PictureBox
    Friend WithEvents TEe0 As System.Windows.Forms.PictureBox
    Friend WithEvents TEe4 As System.Windows.Forms.PictureBox
    Friend WithEvents TEe3 As System.Windows.Forms.PictureBox
    Friend WithEvents TEe2 As System.Windows.Forms.PictureBox
    Friend WithEvents TEe1 As System.Windows.Forms.PictureBox
    Friend WithEvents TGm0 As System.Windows.Forms.TextBox
    Friend WithEvents TGm4 As System.Windows.Forms.PictureBox
    Friend WithEvents TGm1 As System.Windows.Forms.PictureBox
    Friend WithEvents TGm2 As System.Windows.Forms.PictureBox
    Friend WithEvents TPm5 As System.Windows.Forms.Label
    Friend WithEvents TGm3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TGm6 As System.Windows.Forms.PictureBox
    Friend WithEvents TGm5 As System.Windows.Forms.PictureBox
    Friend WithEvents TGm8 As System.Windows.Forms.PictureBox
    Friend WithEvents TGm7 As System.Windows.Forms.PictureBox
    Friend WithEvents TPg3 As System.Windows.Forms.Button
    Friend WithEvents TPg1 As System.Windows.Forms.Button
    Friend WithEvents TPg2 As System.Windows.Forms.Button
    Friend WithEvents TPm10 As System.Windows.Forms.PictureBox
    Friend WithEvents chkSave As System.Windows.Forms.CheckBox
    Friend WithEvents TPm1 As System.Windows.Forms.PictureBox
    Friend WithEvents TPg4 As System.Windows.Forms.PictureBox
End Class
