Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.TPg1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.TPg1.Location = New System.Drawing.Point(110, 17)
        Me.TPg1.Margin = New System.Windows.Forms.Padding(0)
        Me.TPg1.Name = "TPg1"
        Me.TPg1.Size = New System.Drawing.Size(47, 30)
        Me.TPg1.TabIndex = 140
        Me.TPg1.UseVisualStyleBackColor = True
        '
        'TPg2
        '
        Me.TPg2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPg2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TPg2.Image = My.Resources.Resources.s_l
        Me.TPg2.Location = New System.Drawing.Point(170, 17)
        Me.TPg2.Name = "TPg2"
        Me.TPg2.Size = New System.Drawing.Size(40, 30)
        Me.TPg2.TabIndex = 141
        Me.TPg2.UseVisualStyleBackColor = True
        '
        'TPm7
        '
        Me.TPm7.Location = New System.Drawing.Point(225, 5)
        Me.TPm7.Name = "TPm7"
        Me.TPm7.Size = New System.Drawing.Size(24, 20)
        Me.TPm7.TabIndex = 111
        Me.TPm7.Text = "128"
        Me.TPm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TPm6
        '
        Me.TPm6.BackColor = System.Drawing.Color.Transparent
        Me.TPm6.Image = My.Resources.Resources.zamiana
        Me.TPm6.Location = New System.Drawing.Point(204, 6)
        Me.TPm6.Name = "TPm6"
        Me.TPm6.Size = New System.Drawing.Size(16, 16)
        Me.TPm6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPm6.TabIndex = 110
        Me.TPm6.TabStop = False
        '
        'TPm4
        '
        Me.TPm4.BackColor = System.Drawing.Color.Transparent
        Me.TPm4.Image = My.Resources.Resources.wPrawo
        Me.TPm4.Location = New System.Drawing.Point(146, 6)
        Me.TPm4.Name = "TPm4"
        Me.TPm4.Size = New System.Drawing.Size(16, 16)
        Me.TPm4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPm4.TabIndex = 109
        Me.TPm4.TabStop = False
        '
        'TPm3
        '
        Me.TPm3.BackColor = System.Drawing.Color.Transparent
        Me.TPm3.Image = My.Resources.Resources.wLewo
        Me.TPm3.Location = New System.Drawing.Point(125, 6)
        Me.TPm3.Name = "TPm3"
        Me.TPm3.Size = New System.Drawing.Size(16, 16)
        Me.TPm3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPm3.TabIndex = 108
        Me.TPm3.TabStop = False
        '
        'TPm2
        '
        Me.TPm2.BackColor = System.Drawing.Color.Transparent
        Me.TPm2.Image = My.Resources.Resources.nowy
        Me.TPm2.Location = New System.Drawing.Point(85, 6)
        Me.TPm2.Name = "TPm2"
        Me.TPm2.Size = New System.Drawing.Size(16, 16)
        Me.TPm2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPm2.TabIndex = 107
        Me.TPm2.TabStop = False
        '
        'TPm1
        '
        Me.TPm1.BackColor = System.Drawing.Color.Transparent
        Me.TPm1.Image = My.Resources.Resources.save
        Me.TPm1.Location = New System.Drawing.Point(43, 6)
        Me.TPm1.Name = "TPm1"
        Me.TPm1.Size = New System.Drawing.Size(16, 16)
        Me.TPm1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPm1.TabIndex = 106
        Me.TPm1.TabStop = False
        '
        'TPm0
        '
        Me.TPm0.BackColor = System.Drawing.Color.Transparent
        Me.TPm0.Image = My.Resources.Resources.otwórz
        Me.TPm0.Location = New System.Drawing.Point(22, 6)
        Me.TPm0.Name = "TPm0"
        Me.TPm0.Size = New System.Drawing.Size(16, 16)
        Me.TPm0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPm0.TabIndex = 105
        Me.TPm0.TabStop = False
        '
        'lbl255
        '
        Me.lbl255.AutoSize = True
        Me.lbl255.Location = New System.Drawing.Point(396, 123)
        Me.lbl255.Name = "lbl255"
        Me.lbl255.Size = New System.Drawing.Size(25, 13)
        Me.lbl255.TabIndex = 103
        Me.lbl255.Text = "255"
        '
        'lbl32
        '
        Me.lbl32.AutoSize = True
        Me.lbl32.Location = New System.Drawing.Point(57, 123)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(19, 13)
        Me.lbl32.TabIndex = 96
        Me.lbl32.Text = "32"
        '
        'lbl192
        '
        Me.lbl192.AutoSize = True
        Me.lbl192.Location = New System.Drawing.Point(294, 123)
        Me.lbl192.Name = "lbl192"
        Me.lbl192.Size = New System.Drawing.Size(25, 13)
        Me.lbl192.TabIndex = 101
        Me.lbl192.Text = "192"
        '
        'lbl64
        '
        Me.lbl64.AutoSize = True
        Me.lbl64.Location = New System.Drawing.Point(102, 123)
        Me.lbl64.Name = "lbl64"
        Me.lbl64.Size = New System.Drawing.Size(19, 13)
        Me.lbl64.TabIndex = 97
        Me.lbl64.Text = "64"
        '
        'lbl160
        '
        Me.lbl160.AutoSize = True
        Me.lbl160.Location = New System.Drawing.Point(243, 123)
        Me.lbl160.Name = "lbl160"
        Me.lbl160.Size = New System.Drawing.Size(25, 13)
        Me.lbl160.TabIndex = 100
        Me.lbl160.Text = "160"
        '
        'lbl96
        '
        Me.lbl96.AutoSize = True
        Me.lbl96.Location = New System.Drawing.Point(147, 123)
        Me.lbl96.Name = "lbl96"
        Me.lbl96.Size = New System.Drawing.Size(19, 13)
        Me.lbl96.TabIndex = 98
        Me.lbl96.Text = "96"
        '
        'lbl224
        '
        Me.lbl224.AutoSize = True
        Me.lbl224.Location = New System.Drawing.Point(345, 123)
        Me.lbl224.Name = "lbl224"
        Me.lbl224.Size = New System.Drawing.Size(25, 13)
        Me.lbl224.TabIndex = 102
        Me.lbl224.Text = "224"
        '
        'lbl128
        '
        Me.lbl128.AutoSize = True
        Me.lbl128.Location = New System.Drawing.Point(192, 123)
        Me.lbl128.Name = "lbl128"
        Me.lbl128.Size = New System.Drawing.Size(25, 13)
        Me.lbl128.TabIndex = 99
        Me.lbl128.Text = "128"
        '
        'lbl0
        '
        Me.lbl0.AutoSize = True
        Me.lbl0.Location = New System.Drawing.Point(18, 123)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(13, 13)
        Me.lbl0.TabIndex = 95
        Me.lbl0.Text = "0"
        '
        'rad224
        '
        Me.rad224.AutoSize = True
        Me.rad224.Location = New System.Drawing.Point(378, 123)
        Me.rad224.Name = "rad224"
        Me.rad224.Size = New System.Drawing.Size(14, 13)
        Me.rad224.TabIndex = 94
        Me.rad224.UseVisualStyleBackColor = True
        '
        'rad192
        '
        Me.rad192.AutoSize = True
        Me.rad192.Location = New System.Drawing.Point(327, 123)
        Me.rad192.Name = "rad192"
        Me.rad192.Size = New System.Drawing.Size(14, 13)
        Me.rad192.TabIndex = 93
        Me.rad192.UseVisualStyleBackColor = True
        '
        'rad160
        '
        Me.rad160.AutoSize = True
        Me.rad160.Location = New System.Drawing.Point(276, 123)
        Me.rad160.Name = "rad160"
        Me.rad160.Size = New System.Drawing.Size(14, 13)
        Me.rad160.TabIndex = 92
        Me.rad160.UseVisualStyleBackColor = True
        '
        'rad128
        '
        Me.rad128.AutoSize = True
        Me.rad128.Location = New System.Drawing.Point(225, 123)
        Me.rad128.Name = "rad128"
        Me.rad128.Size = New System.Drawing.Size(14, 13)
        Me.rad128.TabIndex = 91
        Me.rad128.UseVisualStyleBackColor = True
        '
        'rad96
        '
        Me.rad96.AutoSize = True
        Me.rad96.Location = New System.Drawing.Point(174, 123)
        Me.rad96.Name = "rad96"
        Me.rad96.Size = New System.Drawing.Size(14, 13)
        Me.rad96.TabIndex = 90
        Me.rad96.UseVisualStyleBackColor = True
        '
        'rad64
        '
        Me.rad64.AutoSize = True
        Me.rad64.Location = New System.Drawing.Point(129, 123)
        Me.rad64.Name = "rad64"
        Me.rad64.Size = New System.Drawing.Size(14, 13)
        Me.rad64.TabIndex = 89
        Me.rad64.UseVisualStyleBackColor = True
        '
        'rad32
        '
        Me.rad32.AutoSize = True
        Me.rad32.Location = New System.Drawing.Point(84, 123)
        Me.rad32.Name = "rad32"
        Me.rad32.Size = New System.Drawing.Size(14, 13)
        Me.rad32.TabIndex = 88
        Me.rad32.UseVisualStyleBackColor = True
        '
        'rad0
        '
        Me.rad0.AutoSize = True
        Me.rad0.Checked = True
        Me.rad0.Location = New System.Drawing.Point(40, 123)
        Me.rad0.Name = "rad0"
        Me.rad0.Size = New System.Drawing.Size(14, 13)
        Me.rad0.TabIndex = 87
        Me.rad0.TabStop = True
        Me.rad0.UseVisualStyleBackColor = True
        '
        'TPm8
        '
        Me.TPm8.AutoSize = True
        Me.TPm8.BackColor = System.Drawing.SystemColors.Control
        Me.TPm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TPm8.ForeColor = System.Drawing.Color.DarkRed
        Me.TPm8.Location = New System.Drawing.Point(374, 7)
        Me.TPm8.Name = "TPm8"
        Me.TPm8.Size = New System.Drawing.Size(47, 17)
        Me.TPm8.TabIndex = 85
        Me.TPm8.Text = "CLR"
        Me.TPm8.UseVisualStyleBackColor = False
        '
        'grbCGRAM
        '
        Me.grbCGRAM.Controls.Add(Me.TPe7)
        Me.grbCGRAM.Controls.Add(Me.TPe6)
        Me.grbCGRAM.Controls.Add(Me.TPe5)
        Me.grbCGRAM.Controls.Add(Me.TPe4)
        Me.grbCGRAM.Controls.Add(Me.TPe3)
        Me.grbCGRAM.Controls.Add(Me.TPe2)
        Me.grbCGRAM.Controls.Add(Me.TPe1)
        Me.grbCGRAM.Controls.Add(Me.TPe0)
        Me.grbCGRAM.Controls.Add(Me.TPc7)
        Me.grbCGRAM.Controls.Add(Me.TPc6)
        Me.grbCGRAM.Controls.Add(Me.TPc5)
        Me.grbCGRAM.Controls.Add(Me.TPc4)
        Me.grbCGRAM.Controls.Add(Me.TPc3)
        Me.grbCGRAM.Controls.Add(Me.TPc2)
        Me.grbCGRAM.Controls.Add(Me.TPc1)
        Me.grbCGRAM.Controls.Add(Me.TPc0)
        Me.grbCGRAM.Controls.Add(Me.TpanCG)
        Me.grbCGRAM.Controls.Add(Me.tpanCG_wsk)
        Me.grbCGRAM.Controls.Add(Me.TpanCGRAM)
        Me.grbCGRAM.Location = New System.Drawing.Point(21, 157)
        Me.grbCGRAM.Name = "grbCGRAM"
        Me.grbCGRAM.Size = New System.Drawing.Size(400, 167)
        Me.grbCGRAM.TabIndex = 3
        Me.grbCGRAM.TabStop = False
        Me.grbCGRAM.Text = " CG RAM "
        '
        'TPe7
        '
        Me.TPe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPe7.BackColor = System.Drawing.Color.Transparent
        Me.TPe7.Image = CType(resources.GetObject("TPe7.Image"), System.Drawing.Image)
        Me.TPe7.Location = New System.Drawing.Point(348, 130)
        Me.TPe7.Name = "TPe7"
        Me.TPe7.Size = New System.Drawing.Size(20, 20)
        Me.TPe7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPe7.TabIndex = 127
        Me.TPe7.TabStop = False
        '
        'TPe6
        '
        Me.TPe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPe6.BackColor = System.Drawing.Color.Transparent
        Me.TPe6.Image = CType(resources.GetObject("TPe6.Image"), System.Drawing.Image)
        Me.TPe6.Location = New System.Drawing.Point(303, 130)
        Me.TPe6.Name = "TPe6"
        Me.TPe6.Size = New System.Drawing.Size(20, 20)
        Me.TPe6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPe6.TabIndex = 126
        Me.TPe6.TabStop = False
        '
        'TPe5
        '
        Me.TPe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPe5.BackColor = System.Drawing.Color.Transparent
        Me.TPe5.Image = CType(resources.GetObject("TPe5.Image"), System.Drawing.Image)
        Me.TPe5.Location = New System.Drawing.Point(258, 130)
        Me.TPe5.Name = "TPe5"
        Me.TPe5.Size = New System.Drawing.Size(20, 20)
        Me.TPe5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPe5.TabIndex = 125
        Me.TPe5.TabStop = False
        '
        'TPe4
        '
        Me.TPe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPe4.BackColor = System.Drawing.Color.Transparent
        Me.TPe4.Image = CType(resources.GetObject("TPe4.Image"), System.Drawing.Image)
        Me.TPe4.Location = New System.Drawing.Point(213, 130)
        Me.TPe4.Name = "TPe4"
        Me.TPe4.Size = New System.Drawing.Size(20, 20)
        Me.TPe4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPe4.TabIndex = 124
        Me.TPe4.TabStop = False
        '
        'TPe3
        '
        Me.TPe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPe3.BackColor = System.Drawing.Color.Transparent
        Me.TPe3.Image = CType(resources.GetObject("TPe3.Image"), System.Drawing.Image)
        Me.TPe3.Location = New System.Drawing.Point(168, 130)
        Me.TPe3.Name = "TPe3"
        Me.TPe3.Size = New System.Drawing.Size(20, 20)
        Me.TPe3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPe3.TabIndex = 123
        Me.TPe3.TabStop = False
        '
        'TPe2
        '
        Me.TPe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPe2.BackColor = System.Drawing.Color.Transparent
        Me.TPe2.Image = CType(resources.GetObject("TPe2.Image"), System.Drawing.Image)
        Me.TPe2.Location = New System.Drawing.Point(123, 130)
        Me.TPe2.Name = "TPe2"
        Me.TPe2.Size = New System.Drawing.Size(20, 20)
        Me.TPe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPe2.TabIndex = 122
        Me.TPe2.TabStop = False
        '
        'TPe1
        '
        Me.TPe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPe1.BackColor = System.Drawing.Color.Transparent
        Me.TPe1.Image = CType(resources.GetObject("TPe1.Image"), System.Drawing.Image)
        Me.TPe1.Location = New System.Drawing.Point(78, 130)
        Me.TPe1.Name = "TPe1"
        Me.TPe1.Size = New System.Drawing.Size(20, 20)
        Me.TPe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPe1.TabIndex = 121
        Me.TPe1.TabStop = False
        '
        'TPe0
        '
        Me.TPe0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPe0.BackColor = System.Drawing.Color.Transparent
        Me.TPe0.Image = CType(resources.GetObject("TPe0.Image"), System.Drawing.Image)
        Me.TPe0.Location = New System.Drawing.Point(33, 130)
        Me.TPe0.Name = "TPe0"
        Me.TPe0.Size = New System.Drawing.Size(20, 20)
        Me.TPe0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPe0.TabIndex = 120
        Me.TPe0.TabStop = False
        '
        'TPc7
        '
        Me.TPc7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPc7.BackColor = System.Drawing.Color.Transparent
        Me.TPc7.Image = CType(resources.GetObject("TPc7.Image"), System.Drawing.Image)
        Me.TPc7.Location = New System.Drawing.Point(348, 100)
        Me.TPc7.Name = "TPc7"
        Me.TPc7.Size = New System.Drawing.Size(20, 20)
        Me.TPc7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPc7.TabIndex = 119
        Me.TPc7.TabStop = False
        '
        'TPc6
        '
        Me.TPc6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPc6.BackColor = System.Drawing.Color.Transparent
        Me.TPc6.Image = CType(resources.GetObject("TPc6.Image"), System.Drawing.Image)
        Me.TPc6.Location = New System.Drawing.Point(303, 100)
        Me.TPc6.Name = "TPc6"
        Me.TPc6.Size = New System.Drawing.Size(20, 20)
        Me.TPc6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPc6.TabIndex = 118
        Me.TPc6.TabStop = False
        '
        'TPc5
        '
        Me.TPc5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPc5.BackColor = System.Drawing.Color.Transparent
        Me.TPc5.Image = CType(resources.GetObject("TPc5.Image"), System.Drawing.Image)
        Me.TPc5.Location = New System.Drawing.Point(258, 100)
        Me.TPc5.Name = "TPc5"
        Me.TPc5.Size = New System.Drawing.Size(20, 20)
        Me.TPc5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPc5.TabIndex = 117
        Me.TPc5.TabStop = False
        '
        'TPc4
        '
        Me.TPc4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPc4.BackColor = System.Drawing.Color.Transparent
        Me.TPc4.Image = CType(resources.GetObject("TPc4.Image"), System.Drawing.Image)
        Me.TPc4.Location = New System.Drawing.Point(213, 100)
        Me.TPc4.Name = "TPc4"
        Me.TPc4.Size = New System.Drawing.Size(20, 20)
        Me.TPc4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPc4.TabIndex = 116
        Me.TPc4.TabStop = False
        '
        'TPc3
        '
        Me.TPc3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPc3.BackColor = System.Drawing.Color.Transparent
        Me.TPc3.Image = CType(resources.GetObject("TPc3.Image"), System.Drawing.Image)
        Me.TPc3.Location = New System.Drawing.Point(168, 100)
        Me.TPc3.Name = "TPc3"
        Me.TPc3.Size = New System.Drawing.Size(20, 20)
        Me.TPc3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPc3.TabIndex = 115
        Me.TPc3.TabStop = False
        '
        'TPc2
        '
        Me.TPc2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPc2.BackColor = System.Drawing.Color.Transparent
        Me.TPc2.Image = CType(resources.GetObject("TPc2.Image"), System.Drawing.Image)
        Me.TPc2.Location = New System.Drawing.Point(123, 100)
        Me.TPc2.Name = "TPc2"
        Me.TPc2.Size = New System.Drawing.Size(20, 20)
        Me.TPc2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPc2.TabIndex = 114
        Me.TPc2.TabStop = False
        '
        'TPc1
        '
        Me.TPc1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPc1.BackColor = System.Drawing.Color.Transparent
        Me.TPc1.Image = CType(resources.GetObject("TPc1.Image"), System.Drawing.Image)
        Me.TPc1.Location = New System.Drawing.Point(78, 100)
        Me.TPc1.Name = "TPc1"
        Me.TPc1.Size = New System.Drawing.Size(20, 20)
        Me.TPc1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPc1.TabIndex = 113
        Me.TPc1.TabStop = False
        '
        'TPc0
        '
        Me.TPc0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPc0.BackColor = System.Drawing.Color.Transparent
        Me.TPc0.Image = CType(resources.GetObject("TPc0.Image"), System.Drawing.Image)
        Me.TPc0.Location = New System.Drawing.Point(33, 100)
        Me.TPc0.Name = "TPc0"
        Me.TPc0.Size = New System.Drawing.Size(20, 20)
        Me.TPc0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPc0.TabIndex = 112
        Me.TPc0.TabStop = False
        '
        'TpanCG
        '
        Me.TpanCG.ColumnCount = 8
        Me.TpanCG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCG.Location = New System.Drawing.Point(17, 19)
        Me.TpanCG.Name = "TpanCG"
        Me.TpanCG.RowCount = 1
        Me.TpanCG.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TpanCG.Size = New System.Drawing.Size(366, 15)
        Me.TpanCG.TabIndex = 55
        '
        'tpanCG_wsk
        '
        Me.tpanCG_wsk.ColumnCount = 8
        Me.tpanCG_wsk.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tpanCG_wsk.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tpanCG_wsk.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tpanCG_wsk.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tpanCG_wsk.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tpanCG_wsk.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tpanCG_wsk.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tpanCG_wsk.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tpanCG_wsk.Location = New System.Drawing.Point(17, 74)
        Me.tpanCG_wsk.Name = "tpanCG_wsk"
        Me.tpanCG_wsk.RowCount = 1
        Me.tpanCG_wsk.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanCG_wsk.Size = New System.Drawing.Size(366, 15)
        Me.tpanCG_wsk.TabIndex = 56
        '
        'TpanCGRAM
        '
        Me.TpanCGRAM.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TpanCGRAM.ColumnCount = 8
        Me.TpanCGRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCGRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCGRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCGRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCGRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCGRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCGRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCGRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TpanCGRAM.Location = New System.Drawing.Point(17, 34)
        Me.TpanCGRAM.Name = "TpanCGRAM"
        Me.TpanCGRAM.RowCount = 1
        Me.TpanCGRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TpanCGRAM.Size = New System.Drawing.Size(366, 38)
        Me.TpanCGRAM.TabIndex = 54
        '
        'panTXT
        '
        Me.panTXT.AutoScroll = True
        Me.panTXT.BackColor = System.Drawing.SystemColors.Control
        Me.panTXT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panTXT.Cursor = System.Windows.Forms.Cursors.Default
        Me.panTXT.Location = New System.Drawing.Point(21, 45)
        Me.panTXT.Name = "panTXT"
        Me.panTXT.Size = New System.Drawing.Size(400, 72)
        Me.panTXT.TabIndex = 85
        '
        'TabPage4AVR
        '
        Me.TabPage4AVR.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4AVR.Controls.Add(Me.MenuCPU)
        Me.TabPage4AVR.Controls.Add(Me.MenuP)
        Me.TabPage4AVR.Controls.Add(Me.MenuF)
        Me.TabPage4AVR.Controls.Add(Me.panASM)
        Me.TabPage4AVR.Controls.Add(Me.MenuD)
        Me.TabPage4AVR.Controls.Add(Me.Panel5)
        Me.TabPage4AVR.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4AVR.Margin = New System.Windows.Forms.Padding(20)
        Me.TabPage4AVR.Name = "TabPage4AVR"
        Me.TabPage4AVR.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4AVR.Size = New System.Drawing.Size(442, 444)
        Me.TabPage4AVR.TabIndex = 9
        Me.TabPage4AVR.Text = "AVR"
        '
        'MenuCPU
        '
        Me.MenuCPU.AutoSize = False
        Me.MenuCPU.BackColor = System.Drawing.Color.Transparent
        Me.MenuCPU.BackgroundImage = My.Resources.Resources.scr
        Me.MenuCPU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuCPU.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuCPU.GripMargin = New System.Windows.Forms.Padding(0)
        Me.MenuCPU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC})
        Me.MenuCPU.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.MenuCPU.Location = New System.Drawing.Point(345, 45)
        Me.MenuCPU.Name = "MenuCPU"
        Me.MenuCPU.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.MenuCPU.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuCPU.Size = New System.Drawing.Size(82, 25)
        Me.MenuCPU.TabIndex = 137
        Me.MenuCPU.Text = "MenuStrip1"
        '
        'TC
        '
        Me.TC.AutoSize = False
        Me.TC.BackColor = System.Drawing.Color.Transparent
        Me.TC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC.CheckOnClick = True
        Me.TC.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC1, Me.TC3, Me.TC4, Me.TC5, Me.TC6, Me.TC2, Me.TC7})
        Me.TC.Enabled = False
        Me.TC.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TC.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TC.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TC.Name = "TC"
        Me.TC.Padding = New System.Windows.Forms.Padding(0)
        Me.TC.Size = New System.Drawing.Size(80, 22)
        Me.TC.Text = "CPU"
        '
        'TC1
        '
        Me.TC1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC1.BackgroundImage = My.Resources.Resources.scr
        Me.TC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC11, Me.TC12, Me.TC13, Me.TC14, Me.TC15, Me.TC16, Me.TC17, Me.TC18})
        Me.TC1.Name = "TC1"
        Me.TC1.Size = New System.Drawing.Size(152, 22)
        Me.TC1.Text = "ATmega"
        '
        'TC11
        '
        Me.TC11.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC11.BackgroundImage = My.Resources.Resources.scr
        Me.TC11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC111})
        Me.TC11.Name = "TC11"
        Me.TC11.Size = New System.Drawing.Size(165, 22)
        Me.TC11.Text = "ATmega (4Kb)"
        '
        'TC111
        '
        Me.TC111.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC111.BackgroundImage = My.Resources.Resources.scr
        Me.TC111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC111.Name = "TC111"
        Me.TC111.Size = New System.Drawing.Size(136, 22)
        Me.TC111.Text = "ATmega48"
        '
        'TC12
        '
        Me.TC12.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC12.BackgroundImage = My.Resources.Resources.scr
        Me.TC12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC12.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC121, Me.TC122, Me.TC123, Me.TC124})
        Me.TC12.Name = "TC12"
        Me.TC12.Size = New System.Drawing.Size(165, 22)
        Me.TC12.Text = "ATmega (8Kb)"
        '
        'TC121
        '
        Me.TC121.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC121.BackgroundImage = My.Resources.Resources.scr
        Me.TC121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC121.Name = "TC121"
        Me.TC121.Size = New System.Drawing.Size(148, 22)
        Me.TC121.Text = "ATmega8"
        '
        'TC122
        '
        Me.TC122.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC122.BackgroundImage = My.Resources.Resources.scr
        Me.TC122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC122.Name = "TC122"
        Me.TC122.Size = New System.Drawing.Size(148, 22)
        Me.TC122.Text = "ATmega88"
        '
        'TC123
        '
        Me.TC123.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC123.BackgroundImage = My.Resources.Resources.scr
        Me.TC123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC123.Name = "TC123"
        Me.TC123.Size = New System.Drawing.Size(148, 22)
        Me.TC123.Text = "ATmega8515"
        '
        'TC124
        '
        Me.TC124.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC124.BackgroundImage = My.Resources.Resources.scr
        Me.TC124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC124.Name = "TC124"
        Me.TC124.Size = New System.Drawing.Size(148, 22)
        Me.TC124.Text = "ATmega8535"
        '
        'TC13
        '
        Me.TC13.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC13.BackgroundImage = My.Resources.Resources.scr
        Me.TC13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC131, Me.TC132, Me.TC133, Me.TC134, Me.TC135, Me.TC136, Me.TC137, Me.TC138, Me.TC139, Me.TC13A, Me.TC13B, Me.TC13C})
        Me.TC13.Name = "TC13"
        Me.TC13.Size = New System.Drawing.Size(165, 22)
        Me.TC13.Text = "ATmega (16Kb)"
        '
        'TC131
        '
        Me.TC131.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC131.BackgroundImage = My.Resources.Resources.scr
        Me.TC131.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC131.Name = "TC131"
        Me.TC131.Size = New System.Drawing.Size(148, 22)
        Me.TC131.Text = "ATmega16"
        '
        'TC132
        '
        Me.TC132.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC132.BackgroundImage = My.Resources.Resources.scr
        Me.TC132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC132.Name = "TC132"
        Me.TC132.Size = New System.Drawing.Size(148, 22)
        Me.TC132.Text = "ATmega161"
        '
        'TC133
        '
        Me.TC133.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC133.BackgroundImage = My.Resources.Resources.scr
        Me.TC133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC133.Name = "TC133"
        Me.TC133.Size = New System.Drawing.Size(148, 22)
        Me.TC133.Text = "ATmega162"
        '
        'TC134
        '
        Me.TC134.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC134.BackgroundImage = My.Resources.Resources.scr
        Me.TC134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC134.Name = "TC134"
        Me.TC134.Size = New System.Drawing.Size(148, 22)
        Me.TC134.Text = "ATmega163"
        '
        'TC135
        '
        Me.TC135.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC135.BackgroundImage = My.Resources.Resources.scr
        Me.TC135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC135.Name = "TC135"
        Me.TC135.Size = New System.Drawing.Size(148, 22)
        Me.TC135.Text = "ATmega164"
        '
        'TC136
        '
        Me.TC136.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC136.BackgroundImage = My.Resources.Resources.scr
        Me.TC136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC136.Name = "TC136"
        Me.TC136.Size = New System.Drawing.Size(148, 22)
        Me.TC136.Text = "ATmega164P"
        '
        'TC137
        '
        Me.TC137.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC137.BackgroundImage = My.Resources.Resources.scr
        Me.TC137.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC137.Name = "TC137"
        Me.TC137.Size = New System.Drawing.Size(148, 22)
        Me.TC137.Text = "ATmega165"
        '
        'TC138
        '
        Me.TC138.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC138.BackgroundImage = My.Resources.Resources.scr
        Me.TC138.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC138.Name = "TC138"
        Me.TC138.Size = New System.Drawing.Size(148, 22)
        Me.TC138.Text = "ATmega165P"
        '
        'TC139
        '
        Me.TC139.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC139.BackgroundImage = My.Resources.Resources.scr
        Me.TC139.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC139.Name = "TC139"
        Me.TC139.Size = New System.Drawing.Size(148, 22)
        Me.TC139.Text = "ATmega166"
        '
        'TC13A
        '
        Me.TC13A.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC13A.BackgroundImage = My.Resources.Resources.scr
        Me.TC13A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC13A.Name = "TC13A"
        Me.TC13A.Size = New System.Drawing.Size(148, 22)
        Me.TC13A.Text = "ATmega168"
        '
        'TC13B
        '
        Me.TC13B.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC13B.BackgroundImage = My.Resources.Resources.scr
        Me.TC13B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC13B.Name = "TC13B"
        Me.TC13B.Size = New System.Drawing.Size(148, 22)
        Me.TC13B.Text = "ATmega169"
        '
        'TC13C
        '
        Me.TC13C.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC13C.BackgroundImage = My.Resources.Resources.scr
        Me.TC13C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC13C.Name = "TC13C"
        Me.TC13C.Size = New System.Drawing.Size(148, 22)
        Me.TC13C.Text = "ATmega169P"
        '
        'TC14
        '
        Me.TC14.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC14.BackgroundImage = My.Resources.Resources.scr
        Me.TC14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC141, Me.TC142, Me.TC143, Me.TC144, Me.TC145, Me.TC146, Me.TC147, Me.TC148})
        Me.TC14.Name = "TC14"
        Me.TC14.Size = New System.Drawing.Size(165, 22)
        Me.TC14.Text = "ATmega (32Kb)"
        '
        'TC141
        '
        Me.TC141.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC141.BackgroundImage = My.Resources.Resources.scr
        Me.TC141.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC141.Name = "TC141"
        Me.TC141.Size = New System.Drawing.Size(148, 22)
        Me.TC141.Text = "ATmega32"
        '
        'TC142
        '
        Me.TC142.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC142.BackgroundImage = My.Resources.Resources.scr
        Me.TC142.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC142.Name = "TC142"
        Me.TC142.Size = New System.Drawing.Size(148, 22)
        Me.TC142.Text = "ATmega323"
        '
        'TC143
        '
        Me.TC143.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC143.BackgroundImage = My.Resources.Resources.scr
        Me.TC143.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC143.Name = "TC143"
        Me.TC143.Size = New System.Drawing.Size(148, 22)
        Me.TC143.Text = "ATmega324"
        '
        'TC144
        '
        Me.TC144.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC144.BackgroundImage = CType(resources.GetObject("TC144.BackgroundImage"), System.Drawing.Image)
        Me.TC144.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC144.Name = "TC144"
        Me.TC144.Size = New System.Drawing.Size(148, 22)
        Me.TC144.Text = "ATmega324P"
        '
        'TC145
        '
        Me.TC145.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC145.BackgroundImage = CType(resources.GetObject("TC145.BackgroundImage"), System.Drawing.Image)
        Me.TC145.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC145.Name = "TC145"
        Me.TC145.Size = New System.Drawing.Size(148, 22)
        Me.TC145.Text = "ATmega325"
        '
        'TC146
        '
        Me.TC146.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC146.BackgroundImage = CType(resources.GetObject("TC146.BackgroundImage"), System.Drawing.Image)
        Me.TC146.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC146.Name = "TC146"
        Me.TC146.Size = New System.Drawing.Size(148, 22)
        Me.TC146.Text = "ATmega329"
        '
        'TC147
        '
        Me.TC147.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC147.BackgroundImage = CType(resources.GetObject("TC147.BackgroundImage"), System.Drawing.Image)
        Me.TC147.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC147.Name = "TC147"
        Me.TC147.Size = New System.Drawing.Size(148, 22)
        Me.TC147.Text = "ATmega350"
        '
        'TC148
        '
        Me.TC148.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC148.BackgroundImage = My.Resources.Resources.scr
        Me.TC148.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC148.Name = "TC148"
        Me.TC148.Size = New System.Drawing.Size(148, 22)
        Me.TC148.Text = "ATmega3290"
        '
        'TC15
        '
        Me.TC15.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC15.BackgroundImage = My.Resources.Resources.scr
        Me.TC15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC151})
        Me.TC15.Name = "TC15"
        Me.TC15.Size = New System.Drawing.Size(165, 22)
        Me.TC15.Text = "ATmega (40Kb)"
        '
        'TC151
        '
        Me.TC151.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC151.BackgroundImage = My.Resources.Resources.scr
        Me.TC151.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC151.Name = "TC151"
        Me.TC151.Size = New System.Drawing.Size(142, 22)
        Me.TC151.Text = "ATmega406"
        '
        'TC16
        '
        Me.TC16.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC16.BackgroundImage = My.Resources.Resources.scr
        Me.TC16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC16.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC161, Me.TC162, Me.TC163, Me.TC164, Me.TC165, Me.TC166, Me.TC167})
        Me.TC16.Name = "TC16"
        Me.TC16.Size = New System.Drawing.Size(165, 22)
        Me.TC16.Text = "ATmega (64Kb)"
        '
        'TC161
        '
        Me.TC161.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC161.BackgroundImage = CType(resources.GetObject("TC161.BackgroundImage"), System.Drawing.Image)
        Me.TC161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC161.Name = "TC161"
        Me.TC161.Size = New System.Drawing.Size(148, 22)
        Me.TC161.Text = "ATmega64"
        '
        'TC162
        '
        Me.TC162.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC162.BackgroundImage = CType(resources.GetObject("TC162.BackgroundImage"), System.Drawing.Image)
        Me.TC162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC162.Name = "TC162"
        Me.TC162.Size = New System.Drawing.Size(148, 22)
        Me.TC162.Text = "ATmega640"
        '
        'TC163
        '
        Me.TC163.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC163.BackgroundImage = CType(resources.GetObject("TC163.BackgroundImage"), System.Drawing.Image)
        Me.TC163.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC163.Name = "TC163"
        Me.TC163.Size = New System.Drawing.Size(148, 22)
        Me.TC163.Text = "ATmega644"
        '
        'TC164
        '
        Me.TC164.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC164.BackgroundImage = CType(resources.GetObject("TC164.BackgroundImage"), System.Drawing.Image)
        Me.TC164.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC164.Name = "TC164"
        Me.TC164.Size = New System.Drawing.Size(148, 22)
        Me.TC164.Text = "ATmega645"
        '
        'TC165
        '
        Me.TC165.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC165.BackgroundImage = CType(resources.GetObject("TC165.BackgroundImage"), System.Drawing.Image)
        Me.TC165.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC165.Name = "TC165"
        Me.TC165.Size = New System.Drawing.Size(148, 22)
        Me.TC165.Text = "ATmega649"
        '
        'TC166
        '
        Me.TC166.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC166.BackgroundImage = CType(resources.GetObject("TC166.BackgroundImage"), System.Drawing.Image)
        Me.TC166.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC166.Name = "TC166"
        Me.TC166.Size = New System.Drawing.Size(148, 22)
        Me.TC166.Text = "ATmega6450"
        '
        'TC167
        '
        Me.TC167.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC167.BackgroundImage = CType(resources.GetObject("TC167.BackgroundImage"), System.Drawing.Image)
        Me.TC167.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC167.Name = "TC167"
        Me.TC167.Size = New System.Drawing.Size(148, 22)
        Me.TC167.Text = "ATmega6490"
        '
        'TC17
        '
        Me.TC17.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC17.BackgroundImage = My.Resources.Resources.scr
        Me.TC17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC17.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC171, Me.TC172, Me.TC173, Me.TC174})
        Me.TC17.Name = "TC17"
        Me.TC17.Size = New System.Drawing.Size(165, 22)
        Me.TC17.Text = "ATmega (128Kb)"
        '
        'TC171
        '
        Me.TC171.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC171.BackgroundImage = CType(resources.GetObject("TC171.BackgroundImage"), System.Drawing.Image)
        Me.TC171.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC171.Name = "TC171"
        Me.TC171.Size = New System.Drawing.Size(148, 22)
        Me.TC171.Text = "ATmega103"
        '
        'TC172
        '
        Me.TC172.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC172.BackgroundImage = CType(resources.GetObject("TC172.BackgroundImage"), System.Drawing.Image)
        Me.TC172.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC172.Name = "TC172"
        Me.TC172.Size = New System.Drawing.Size(148, 22)
        Me.TC172.Text = "ATmega128"
        '
        'TC173
        '
        Me.TC173.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC173.BackgroundImage = CType(resources.GetObject("TC173.BackgroundImage"), System.Drawing.Image)
        Me.TC173.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC173.Name = "TC173"
        Me.TC173.Size = New System.Drawing.Size(148, 22)
        Me.TC173.Text = "ATmega1280"
        '
        'TC174
        '
        Me.TC174.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC174.BackgroundImage = CType(resources.GetObject("TC174.BackgroundImage"), System.Drawing.Image)
        Me.TC174.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC174.Name = "TC174"
        Me.TC174.Size = New System.Drawing.Size(148, 22)
        Me.TC174.Text = "ATmega1281"
        '
        'TC18
        '
        Me.TC18.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC18.BackgroundImage = My.Resources.Resources.scr
        Me.TC18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC181, Me.TC182})
        Me.TC18.Name = "TC18"
        Me.TC18.Size = New System.Drawing.Size(165, 22)
        Me.TC18.Text = "ATmega (256Kb)"
        '
        'TC181
        '
        Me.TC181.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC181.BackgroundImage = CType(resources.GetObject("TC181.BackgroundImage"), System.Drawing.Image)
        Me.TC181.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC181.Name = "TC181"
        Me.TC181.Size = New System.Drawing.Size(148, 22)
        Me.TC181.Text = "ATmega2560"
        '
        'TC182
        '
        Me.TC182.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC182.BackgroundImage = CType(resources.GetObject("TC182.BackgroundImage"), System.Drawing.Image)
        Me.TC182.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC182.Name = "TC182"
        Me.TC182.Size = New System.Drawing.Size(148, 22)
        Me.TC182.Text = "ATmega2561"
        '
        'TC3
        '
        Me.TC3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC3.BackgroundImage = CType(resources.GetObject("TC3.BackgroundImage"), System.Drawing.Image)
        Me.TC3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC31, Me.TC32, Me.TC33, Me.TC34})
        Me.TC3.Name = "TC3"
        Me.TC3.Size = New System.Drawing.Size(152, 22)
        Me.TC3.Text = "AT90S"
        '
        'TC31
        '
        Me.TC31.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC31.BackgroundImage = CType(resources.GetObject("TC31.BackgroundImage"), System.Drawing.Image)
        Me.TC31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC31.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC311})
        Me.TC31.Name = "TC31"
        Me.TC31.Size = New System.Drawing.Size(152, 22)
        Me.TC31.Text = "AT90S (1Kb)"
        '
        'TC311
        '
        Me.TC311.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC311.BackgroundImage = My.Resources.Resources.scr
        Me.TC311.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC311.Enabled = False
        Me.TC311.Name = "TC311"
        Me.TC311.Size = New System.Drawing.Size(140, 22)
        Me.TC311.Text = "AT90S1200"
        '
        'TC32
        '
        Me.TC32.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC32.BackgroundImage = CType(resources.GetObject("TC32.BackgroundImage"), System.Drawing.Image)
        Me.TC32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC32.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC321, Me.TC322, Me.TC323})
        Me.TC32.Name = "TC32"
        Me.TC32.Size = New System.Drawing.Size(152, 22)
        Me.TC32.Text = "AT90S (2Kb)"
        '
        'TC321
        '
        Me.TC321.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC321.BackgroundImage = CType(resources.GetObject("TC321.BackgroundImage"), System.Drawing.Image)
        Me.TC321.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC321.Enabled = False
        Me.TC321.Name = "TC321"
        Me.TC321.Size = New System.Drawing.Size(152, 22)
        Me.TC321.Text = "AT90S2313"
        '
        'TC322
        '
        Me.TC322.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC322.BackgroundImage = CType(resources.GetObject("TC322.BackgroundImage"), System.Drawing.Image)
        Me.TC322.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC322.Enabled = False
        Me.TC322.Name = "TC322"
        Me.TC322.Size = New System.Drawing.Size(152, 22)
        Me.TC322.Text = "AT90S2323"
        '
        'TC323
        '
        Me.TC323.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC323.BackgroundImage = CType(resources.GetObject("TC323.BackgroundImage"), System.Drawing.Image)
        Me.TC323.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC323.Enabled = False
        Me.TC323.Name = "TC323"
        Me.TC323.Size = New System.Drawing.Size(152, 22)
        Me.TC323.Text = "AT90S2343"
        '
        'TC33
        '
        Me.TC33.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC33.BackgroundImage = CType(resources.GetObject("TC33.BackgroundImage"), System.Drawing.Image)
        Me.TC33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC33.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC331, Me.TC332, Me.TC333})
        Me.TC33.Name = "TC33"
        Me.TC33.Size = New System.Drawing.Size(152, 22)
        Me.TC33.Text = "AT90S (4Kb)"
    End Sub
End Class
