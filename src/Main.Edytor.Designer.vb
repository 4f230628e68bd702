Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'picKolor1
        '
        Me.picKolor1.Margin = New System.Windows.Forms.Padding(0)
        Me.picKolor1.Name = "picKolor1"
        Me.picKolor1.Size = New System.Drawing.Size(50, 40)
        Me.picKolor1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picKolor1.TabIndex = 4
        Me.picKolor1.TabStop = False
        '
        'picKolor2
        '
        Me.picKolor2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picKolor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picKolor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picKolor2.Location = New System.Drawing.Point(10, 10)
        Me.picKolor2.Margin = New System.Windows.Forms.Padding(0)
        Me.picKolor2.Name = "picKolor2"
        Me.picKolor2.Size = New System.Drawing.Size(90, 120)
        Me.picKolor2.TabIndex = 3
        Me.picKolor2.TabStop = False
        '
        'picKolor3
        '
        Me.picKolor3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picKolor3.BackColor = System.Drawing.Color.DarkGreen
        Me.picKolor3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picKolor3.Location = New System.Drawing.Point(10, 10)
        Me.picKolor3.Margin = New System.Windows.Forms.Padding(0)
        Me.picKolor3.Name = "picKolor3"
        Me.picKolor3.Size = New System.Drawing.Size(110, 140)
        Me.picKolor3.TabIndex = 1
        Me.picKolor3.TabStop = False
        '
        'chkStatus
        '
        Me.chkStatus.AutoSize = True
        Me.chkStatus.Checked = True
        Me.chkStatus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkStatus.Location = New System.Drawing.Point(11, 166)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.Size = New System.Drawing.Size(83, 18)
        Me.chkStatus.TabIndex = 128
        Me.chkStatus.Text = "Status INFO"
        Me.chkStatus.UseVisualStyleBackColor = True
        '
        'chkPamięć
        '
        Me.chkPamięć.AutoSize = True
        Me.chkPamięć.Checked = True
        Me.chkPamięć.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPamięć.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkPamięć.Location = New System.Drawing.Point(11, 72)
        Me.chkPamięć.Name = "chkPamięć"
        Me.chkPamięć.Size = New System.Drawing.Size(173, 18)
        Me.chkPamięć.TabIndex = 82
        Me.chkPamięć.Text = "Wczytuj ostatnio używany plik"
        Me.chkPamięć.UseVisualStyleBackColor = True
        '
        'chk5x11
        '
        Me.chk5x11.AutoSize = True
        Me.chk5x11.Enabled = False
        Me.chk5x11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk5x11.Location = New System.Drawing.Point(11, 213)
        Me.chk5x11.Name = "chk5x11"
        Me.chk5x11.Size = New System.Drawing.Size(92, 18)
        Me.chk5x11.TabIndex = 81
        Me.chk5x11.Text = "Format 5 x 10"
        Me.chk5x11.UseVisualStyleBackColor = True
        Me.chk5x11.Visible = False
        '
        'chkDźwięk
        '
        Me.chkDźwięk.AutoSize = True
        Me.chkDźwięk.Checked = True
        Me.chkDźwięk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDźwięk.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkDźwięk.Location = New System.Drawing.Point(11, 119)
        Me.chkDźwięk.Name = "chkDźwięk"
        Me.chkDźwięk.Size = New System.Drawing.Size(64, 18)
        Me.chkDźwięk.TabIndex = 80
        Me.chkDźwięk.Text = "Dźwięki"
        Me.chkDźwięk.UseVisualStyleBackColor = True
        '
        'chkModyfikacja
        '
        Me.chkModyfikacja.AutoSize = True
        Me.chkModyfikacja.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkModyfikacja.Location = New System.Drawing.Point(11, 25)
        Me.chkModyfikacja.Name = "chkModyfikacja"
        Me.chkModyfikacja.Size = New System.Drawing.Size(157, 18)
        Me.chkModyfikacja.TabIndex = 31
        Me.chkModyfikacja.Text = "Zapisuj zmiany bez pytania"
        Me.chkModyfikacja.UseVisualStyleBackColor = True
        '
        'lblJęzyk
        '
        Me.lblJęzyk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblJęzyk.Location = New System.Drawing.Point(231, 18)
        Me.lblJęzyk.Name = "lblJęzyk"
        Me.lblJęzyk.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblJęzyk.Size = New System.Drawing.Size(71, 21)
        Me.lblJęzyk.TabIndex = 126
        Me.lblJęzyk.Text = "Język"
        '
        'TabPage2Edytor
        '
        Me.TabPage2Edytor.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TabPage2Edytor.AutoScroll = True
        Me.TabPage2Edytor.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2Edytor.Controls.Add(Me.TEm9)
        Me.TabPage2Edytor.Controls.Add(Me.TEm8)
        Me.TabPage2Edytor.Controls.Add(Me.chkMatrix)
        Me.TabPage2Edytor.Controls.Add(Me.Panel1)
        Me.TabPage2Edytor.Controls.Add(Me.TGm8)
        Me.TabPage2Edytor.Controls.Add(Me.lblFileFound)
        Me.TabPage2Edytor.Controls.Add(Me.File)
        Me.TabPage2Edytor.Controls.Add(Me.TGm7)
        Me.TabPage2Edytor.Controls.Add(Me.Drive)
        Me.TabPage2Edytor.Controls.Add(Me.TGm6)
        Me.TabPage2Edytor.Controls.Add(Me.Folder)
        Me.TabPage2Edytor.Controls.Add(Me.TGm5)
        Me.TabPage2Edytor.Controls.Add(Me.Label2)
        Me.TabPage2Edytor.Controls.Add(Me.TGm3)
        Me.TabPage2Edytor.Controls.Add(Me.TGm4)
        Me.TabPage2Edytor.Controls.Add(Me.TEm7)
        Me.TabPage2Edytor.Controls.Add(Me.TEm6)
        Me.TabPage2Edytor.Controls.Add(Me.TGm2)
        Me.TabPage2Edytor.Controls.Add(Me.TGm0)
        Me.TabPage2Edytor.Controls.Add(Me.TGm1)
        Me.TabPage2Edytor.Controls.Add(Me.chkBlokada)
        Me.TabPage2Edytor.Controls.Add(Me.TEm5)
        Me.TabPage2Edytor.Controls.Add(Me.TEm4)
        Me.TabPage2Edytor.Controls.Add(Me.TEm3)
        Me.TabPage2Edytor.Controls.Add(Me.TEm2)
        Me.TabPage2Edytor.Controls.Add(Me.TEm1)
        Me.TabPage2Edytor.Controls.Add(Me.TEm0)
        Me.TabPage2Edytor.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage2Edytor.Controls.Add(Me.xButton)
        Me.TabPage2Edytor.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2Edytor.Name = "TabPage2Edytor"
        Me.TabPage2Edytor.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2Edytor.Size = New System.Drawing.Size(442, 444)
        Me.TabPage2Edytor.TabIndex = 1
        Me.TabPage2Edytor.Text = "EDYTOR  "
        '
        'TEm9
        '
        Me.TEm9.AutoSize = False
        Me.TEm9.BackColor = System.Drawing.Color.Transparent
        Me.TEm9.BackgroundImage = My.Resources.Resources.scr
        Me.TEm9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TEm9.Dock = System.Windows.Forms.DockStyle.None
        Me.TEm9.GripMargin = New System.Windows.Forms.Padding(0)
        Me.TEm9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSL})
        Me.TEm9.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.TEm9.Location = New System.Drawing.Point(167, 395)
        Me.TEm9.Name = "TEm9"
        Me.TEm9.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.TEm9.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TEm9.Size = New System.Drawing.Size(82, 25)
        Me.TEm9.TabIndex = 148
        Me.TEm9.Text = "MenuStrip1"
        '
        'TSL
        '
        Me.TSL.AutoSize = False
        Me.TSL.BackColor = System.Drawing.Color.Transparent
        Me.TSL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TSL.CheckOnClick = True
        Me.TSL.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24})
        Me.TSL.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TSL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TSL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSL.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TSL.Name = "TSL"
        Me.TSL.Padding = New System.Windows.Forms.Padding(0)
        Me.TSL.Size = New System.Drawing.Size(80, 22)
        Me.TSL.Text = "Hex (0x)"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem21.Text = "Dec"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem22.Text = "Hex (0x)"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem23.Text = "Hex ($)"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem24.Text = "Bin (0b)"
        '
        'TEm8
        '
        Me.TEm8.AutoSize = False
        Me.TEm8.BackColor = System.Drawing.Color.Transparent
        Me.TEm8.BackgroundImage = My.Resources.Resources.scr
        Me.TEm8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TEm8.Dock = System.Windows.Forms.DockStyle.None
        Me.TEm8.GripMargin = New System.Windows.Forms.Padding(0)
        Me.TEm8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TLL})
        Me.TEm8.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.TEm8.Location = New System.Drawing.Point(76, 395)
        Me.TEm8.Name = "TEm8"
        Me.TEm8.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.TEm8.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TEm8.Size = New System.Drawing.Size(82, 25)
        Me.TEm8.TabIndex = 147
        Me.TEm8.Text = "MenuStrip1"
        '
        'TLL
        '
        Me.TLL.AutoSize = False
        Me.TLL.BackColor = System.Drawing.Color.Transparent
        Me.TLL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLL.CheckOnClick = True
        Me.TLL.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.TLL.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TLL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TLL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TLL.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TLL.Name = "TLL"
        Me.TLL.Padding = New System.Windows.Forms.Padding(0)
        Me.TLL.Size = New System.Drawing.Size(80, 22)
        Me.TLL.Text = "Assembler"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem17.Text = "Assembler"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem18.Text = "C source"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem19.Text = "Pascal/Delphi"
        '
        'chkMatrix
        '
        Me.chkMatrix.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkMatrix.AutoSize = True
        Me.chkMatrix.Checked = True
        Me.chkMatrix.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMatrix.Location = New System.Drawing.Point(178, 23)
        Me.chkMatrix.Name = "chkMatrix"
        Me.chkMatrix.Size = New System.Drawing.Size(15, 14)
        Me.chkMatrix.TabIndex = 145
        Me.chkMatrix.UseVisualStyleBackColor = True
        Me.chkMatrix.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txt3)
        Me.Panel1.Controls.Add(Me.txt0)
        Me.Panel1.Controls.Add(Me.txt4)
        Me.Panel1.Controls.Add(Me.txt5)
        Me.Panel1.Controls.Add(Me.txt2)
        Me.Panel1.Controls.Add(Me.txt6)
        Me.Panel1.Controls.Add(Me.txt7)
        Me.Panel1.Controls.Add(Me.txt1)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Location = New System.Drawing.Point(54, 105)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(147, 212)
        Me.Panel1.TabIndex = 144
        Me.Panel1.Visible = False
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.SystemColors.Control
        Me.txt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt3.Location = New System.Drawing.Point(22, 85)
        Me.txt3.Margin = New System.Windows.Forms.Padding(0)
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt3.Size = New System.Drawing.Size(100, 20)
        Me.txt3.TabIndex = 112
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt0
        '
        Me.txt0.BackColor = System.Drawing.SystemColors.Control
        Me.txt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt0.Location = New System.Drawing.Point(22, 19)
        Me.txt0.Margin = New System.Windows.Forms.Padding(0)
        Me.txt0.Name = "txt0"
        Me.txt0.ReadOnly = True
        Me.txt0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt0.Size = New System.Drawing.Size(100, 20)
        Me.txt0.TabIndex = 80
        Me.txt0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.SystemColors.Control
        Me.txt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt4.Location = New System.Drawing.Point(22, 107)
        Me.txt4.Margin = New System.Windows.Forms.Padding(0)
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt4.Size = New System.Drawing.Size(100, 20)
        Me.txt4.TabIndex = 84
        Me.txt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.SystemColors.Control
        Me.txt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt5.Location = New System.Drawing.Point(22, 129)
        Me.txt5.Margin = New System.Windows.Forms.Padding(0)
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt5.Size = New System.Drawing.Size(100, 20)
        Me.txt5.TabIndex = 83
        Me.txt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.Control
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt2.Location = New System.Drawing.Point(22, 63)
        Me.txt2.Margin = New System.Windows.Forms.Padding(0)
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt2.Size = New System.Drawing.Size(100, 20)
        Me.txt2.TabIndex = 86
        Me.txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.SystemColors.Control
        Me.txt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt6.Location = New System.Drawing.Point(22, 151)
        Me.txt6.Margin = New System.Windows.Forms.Padding(0)
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt6.Size = New System.Drawing.Size(100, 20)
        Me.txt6.TabIndex = 82
        Me.txt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.SystemColors.Control
        Me.txt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt7.Location = New System.Drawing.Point(22, 171)
        Me.txt7.Margin = New System.Windows.Forms.Padding(0)
        Me.txt7.Name = "txt7"
        Me.txt7.ReadOnly = True
        Me.txt7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt7.Size = New System.Drawing.Size(100, 20)
        Me.txt7.TabIndex = 81
        Me.txt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.Control
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txt1.Location = New System.Drawing.Point(22, 41)
        Me.txt1.Margin = New System.Windows.Forms.Padding(0)
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt1.Size = New System.Drawing.Size(100, 20)
        Me.txt1.TabIndex = 87
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(147, 212)
        Me.Button4.TabIndex = 111
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TGm8
        '
        Me.TGm8.BackColor = System.Drawing.Color.Transparent
        Me.TGm8.Image = My.Resources.Resources.wPrawo
        Me.TGm8.Location = New System.Drawing.Point(416, 14)
        Me.TGm8.Name = "TGm8"
        Me.TGm8.Size = New System.Drawing.Size(16, 16)
        Me.TGm8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TGm8.TabIndex = 134
        Me.TGm8.TabStop = False
        '
        'lblFileFound
        '
        Me.lblFileFound.AutoSize = True
        Me.lblFileFound.BackColor = System.Drawing.Color.Transparent
        Me.lblFileFound.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFileFound.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileFound.ForeColor = System.Drawing.Color.Black
        Me.lblFileFound.Location = New System.Drawing.Point(265, 399)
        Me.lblFileFound.Name = "lblFileFound"
        Me.lblFileFound.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFileFound.Size = New System.Drawing.Size(114, 14)
        Me.lblFileFound.TabIndex = 143
        Me.lblFileFound.Text = "0 znalezionych plików"
        '
        'File
        '
        Me.File.BackColor = System.Drawing.SystemColors.Control
        Me.File.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.File.ForeColor = System.Drawing.Color.Navy
        Me.File.FormattingEnabled = True
        Me.File.Location = New System.Drawing.Point(261, 215)
        Me.File.Name = "File"
        Me.File.Pattern = "*.*"
        Me.File.Size = New System.Drawing.Size(171, 172)
        Me.File.TabIndex = 142
        '
        'TGm7
        '
        Me.TGm7.BackColor = System.Drawing.Color.Transparent
        Me.TGm7.Image = My.Resources.Resources.wLewo
        Me.TGm7.Location = New System.Drawing.Point(395, 14)
        Me.TGm7.Name = "TGm7"
        Me.TGm7.Size = New System.Drawing.Size(16, 16)
        Me.TGm7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TGm7.TabIndex = 133
        Me.TGm7.TabStop = False
        '
        'Drive
        '
        Me.Drive.BackColor = System.Drawing.SystemColors.Control
        Me.Drive.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Drive.ForeColor = System.Drawing.Color.Navy
        Me.Drive.FormattingEnabled = True
        Me.Drive.Location = New System.Drawing.Point(261, 66)
        Me.Drive.Name = "Drive"
        Me.Drive.Size = New System.Drawing.Size(171, 21)
        Me.Drive.TabIndex = 141
        '
        'TGm6
        '
        Me.TGm6.BackColor = System.Drawing.Color.Transparent
        Me.TGm6.Image = My.Resources.Resources.dodaj1
        Me.TGm6.Location = New System.Drawing.Point(354, 14)
        Me.TGm6.Name = "TGm6"
        Me.TGm6.Size = New System.Drawing.Size(16, 16)
        Me.TGm6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TGm6.TabIndex = 132
        Me.TGm6.TabStop = False
        '
        'Folder
        '
        Me.Folder.BackColor = System.Drawing.SystemColors.Control
        Me.Folder.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Folder.ForeColor = System.Drawing.Color.Navy
        Me.Folder.FormattingEnabled = True
        Me.Folder.IntegralHeight = False
        Me.Folder.Location = New System.Drawing.Point(261, 93)
        Me.Folder.Name = "Folder"
        Me.Folder.Size = New System.Drawing.Size(171, 116)
        Me.Folder.TabIndex = 140
        '
        'TGm5
        '
        Me.TGm5.BackColor = System.Drawing.Color.Transparent
        Me.TGm5.Image = My.Resources.Resources.odejmij1
        Me.TGm5.Location = New System.Drawing.Point(333, 14)
        Me.TGm5.Name = "TGm5"
        Me.TGm5.Size = New System.Drawing.Size(16, 16)
        Me.TGm5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TGm5.TabIndex = 131
        Me.TGm5.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(283, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 14)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "x"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TGm3
        '
        Me.TGm3.Location = New System.Drawing.Point(261, 12)
        Me.TGm3.Name = "TGm3"
        Me.TGm3.Size = New System.Drawing.Size(18, 20)
        Me.TGm3.TabIndex = 116
        Me.TGm3.Text = "8"
        Me.TGm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TGm4
        '
        Me.TGm4.BackColor = System.Drawing.Color.Transparent
        Me.TGm4.Image = My.Resources.Resources.nowy
        Me.TGm4.Location = New System.Drawing.Point(295, 14)
        Me.TGm4.Name = "TGm4"
        Me.TGm4.Size = New System.Drawing.Size(16, 16)
        Me.TGm4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TGm4.TabIndex = 114
        Me.TGm4.TabStop = False
        '
        'TEm7
        '
        Me.TEm7.BackColor = System.Drawing.Color.Transparent
        Me.TEm7.Image = My.Resources.Resources.look
        Me.TEm7.Location = New System.Drawing.Point(53, 397)
        Me.TEm7.Name = "TEm7"
        Me.TEm7.Size = New System.Drawing.Size(16, 16)
        Me.TEm7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEm7.TabIndex = 117
        Me.TEm7.TabStop = False
        '
        'TEm6
        '
        Me.TEm6.BackColor = System.Drawing.Color.Transparent
        Me.TEm6.Image = My.Resources.Resources.make
        Me.TEm6.Location = New System.Drawing.Point(30, 397)
        Me.TEm6.Name = "TEm6"
        Me.TEm6.Size = New System.Drawing.Size(16, 16)
        Me.TEm6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEm6.TabIndex = 116
        Me.TEm6.TabStop = False
        '
        'TGm2
        '
        Me.TGm2.BackColor = System.Drawing.Color.Transparent
        Me.TGm2.Image = My.Resources.Resources.delete
        Me.TGm2.Location = New System.Drawing.Point(416, 40)
        Me.TGm2.Name = "TGm2"
        Me.TGm2.Size = New System.Drawing.Size(16, 16)
        Me.TGm2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TGm2.TabIndex = 115
        Me.TGm2.TabStop = False
        '
        'TGm0
        '
        Me.TGm0.Location = New System.Drawing.Point(261, 38)
        Me.TGm0.Name = "TGm0"
        Me.TGm0.Size = New System.Drawing.Size(127, 20)
        Me.TGm0.TabIndex = 112
        Me.TGm0.Text = "new"
        '
        'TGm1
        '
        Me.TGm1.BackColor = System.Drawing.Color.Transparent
        Me.TGm1.Image = My.Resources.Resources.save
        Me.TGm1.Location = New System.Drawing.Point(395, 40)
        Me.TGm1.Name = "TGm1"
        Me.TGm1.Size = New System.Drawing.Size(16, 16)
        Me.TGm1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TGm1.TabIndex = 113
        Me.TGm1.TabStop = False
        '
        'chkBlokada
        '
        Me.chkBlokada.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBlokada.AutoSize = True
        Me.chkBlokada.Checked = True
        Me.chkBlokada.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBlokada.Location = New System.Drawing.Point(160, 23)
        Me.chkBlokada.Name = "chkBlokada"
        Me.chkBlokada.Size = New System.Drawing.Size(15, 14)
        Me.chkBlokada.TabIndex = 103
        Me.chkBlokada.UseVisualStyleBackColor = True
        Me.chkBlokada.Visible = False
        '
        'TEm5
        '
        Me.TEm5.BackColor = System.Drawing.Color.Transparent
        Me.TEm5.Image = My.Resources.Resources.copy
        Me.TEm5.Location = New System.Drawing.Point(7, 397)
        Me.TEm5.Name = "TEm5"
        Me.TEm5.Size = New System.Drawing.Size(16, 16)
        Me.TEm5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEm5.TabIndex = 115
        Me.TEm5.TabStop = False
        '
        'TEm4
        '
        Me.TEm4.BackColor = System.Drawing.Color.Transparent
        Me.TEm4.Image = My.Resources.Resources.lustro_v24
        Me.TEm4.Location = New System.Drawing.Point(218, 14)
        Me.TEm4.Name = "TEm4"
        Me.TEm4.Size = New System.Drawing.Size(16, 16)
        Me.TEm4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEm4.TabIndex = 114
        Me.TEm4.TabStop = False
        '
        'TEm3
        '
        Me.TEm3.BackColor = System.Drawing.Color.Transparent
        Me.TEm3.Image = My.Resources.Resources.lustro_h24
        Me.TEm3.Location = New System.Drawing.Point(197, 14)
        Me.TEm3.Name = "TEm3"
        Me.TEm3.Size = New System.Drawing.Size(16, 16)
        Me.TEm3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEm3.TabIndex = 113
        Me.TEm3.TabStop = False
        '
        'TEm2
        '
        Me.TEm2.BackColor = System.Drawing.Color.Transparent
        Me.TEm2.Image = My.Resources.Resources.negatyw24
        Me.TEm2.Location = New System.Drawing.Point(62, 14)
        Me.TEm2.Name = "TEm2"
        Me.TEm2.Size = New System.Drawing.Size(16, 16)
        Me.TEm2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEm2.TabIndex = 112
        Me.TEm2.TabStop = False
        '
        'TEm1
        '
        Me.TEm1.BackColor = System.Drawing.Color.Transparent
        Me.TEm1.Image = My.Resources.Resources.ustaw24
        Me.TEm1.Location = New System.Drawing.Point(41, 14)
        Me.TEm1.Name = "TEm1"
        Me.TEm1.Size = New System.Drawing.Size(16, 16)
        Me.TEm1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEm1.TabIndex = 111
        Me.TEm1.TabStop = False
        '
        'TEm0
        '
        Me.TEm0.BackColor = System.Drawing.Color.Transparent
        Me.TEm0.Image = My.Resources.Resources.zeruj
        Me.TEm0.Location = New System.Drawing.Point(20, 14)
        Me.TEm0.Name = "TEm0"
        Me.TEm0.Size = New System.Drawing.Size(16, 16)
        Me.TEm0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEm0.TabIndex = 110
        Me.TEm0.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TEe7, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TEe0, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TEe6, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TEe4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TEe3, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TEe5, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TEe2, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PicMatryca, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TEe1, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(12, 57)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(230, 309)
        Me.TableLayoutPanel2.TabIndex = 106
        '
        'TEe7
        '
        Me.TEe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TEe7.BackColor = System.Drawing.Color.Transparent
        Me.TEe7.Image = My.Resources.Resources.no_matrix
        Me.TEe7.Location = New System.Drawing.Point(198, 11)
        Me.TEe7.Name = "TEe7"
        Me.TEe7.Size = New System.Drawing.Size(24, 24)
        Me.TEe7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEe7.TabIndex = 130
        Me.TEe7.TabStop = False
        '
        'TEe0
        '
        Me.TEe0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TEe0.BackColor = System.Drawing.Color.Transparent
        Me.TEe0.Image = My.Resources.Resources.m
        Me.TEe0.Location = New System.Drawing.Point(8, 11)
        Me.TEe0.Name = "TEe0"
        Me.TEe0.Size = New System.Drawing.Size(24, 24)
        Me.TEe0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEe0.TabIndex = 129
        Me.TEe0.TabStop = False
        '
        'TEe6
        '
        Me.TEe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TEe6.BackColor = System.Drawing.Color.Transparent
        Me.TEe6.Image = My.Resources.Resources.redo_0
        Me.TEe6.Location = New System.Drawing.Point(198, 273)
        Me.TEe6.Name = "TEe6"
        Me.TEe6.Size = New System.Drawing.Size(24, 24)
        Me.TEe6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEe6.TabIndex = 125
        Me.TEe6.TabStop = False
        '
        'TEe4
        '
        Me.TEe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TEe4.BackColor = System.Drawing.Color.Transparent
        Me.TEe4.Image = My.Resources.Resources.ml_0
        Me.TEe4.Location = New System.Drawing.Point(8, 137)
        Me.TEe4.Name = "TEe4"
        Me.TEe4.Size = New System.Drawing.Size(24, 33)
        Me.TEe4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEe4.TabIndex = 128
        Me.TEe4.TabStop = False
        '
        'TEe3
        '
        Me.TEe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TEe3.BackColor = System.Drawing.Color.Transparent
        Me.TEe3.Image = My.Resources.Resources.md_0
        Me.TEe3.Location = New System.Drawing.Point(98, 273)
        Me.TEe3.Name = "TEe3"
        Me.TEe3.Size = New System.Drawing.Size(33, 24)
        Me.TEe3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEe3.TabIndex = 127
        Me.TEe3.TabStop = False
        '
        'TEe5
        '
        Me.TEe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TEe5.BackColor = System.Drawing.Color.Transparent
        Me.TEe5.Image = My.Resources.Resources.undo_0
        Me.TEe5.Location = New System.Drawing.Point(8, 273)
        Me.TEe5.Name = "TEe5"
        Me.TEe5.Size = New System.Drawing.Size(24, 24)
        Me.TEe5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEe5.TabIndex = 124
        Me.TEe5.TabStop = False
        '
        'TEe2
        '
        Me.TEe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TEe2.BackColor = System.Drawing.Color.Transparent
        Me.TEe2.Image = My.Resources.Resources.mp_0
        Me.TEe2.Location = New System.Drawing.Point(198, 137)
        Me.TEe2.Name = "TEe2"
        Me.TEe2.Size = New System.Drawing.Size(24, 33)
        Me.TEe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEe2.TabIndex = 126
        Me.TEe2.TabStop = False
        '
        'PicMatryca
        '
        Me.PicMatryca.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicMatryca.BackColor = System.Drawing.Color.LightSlateGray
        Me.PicMatryca.Location = New System.Drawing.Point(48, 51)
        Me.PicMatryca.Name = "PicMatryca"
        Me.PicMatryca.Size = New System.Drawing.Size(134, 205)
        Me.PicMatryca.TabIndex = 88
        Me.PicMatryca.TabStop = False
        '
        'TEe1
        '
        Me.TEe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TEe1.BackColor = System.Drawing.Color.Transparent
        Me.TEe1.Image = My.Resources.Resources.mg_0
        Me.TEe1.Location = New System.Drawing.Point(98, 11)
        Me.TEe1.Name = "TEe1"
        Me.TEe1.Size = New System.Drawing.Size(33, 24)
        Me.TEe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TEe1.TabIndex = 125
        Me.TEe1.TabStop = False
        '
        'xButton
        '
        Me.xButton.BackColor = System.Drawing.SystemColors.Control
        Me.xButton.Enabled = False
        Me.xButton.Location = New System.Drawing.Point(7, 7)
        Me.xButton.Name = "xButton"
        Me.xButton.Size = New System.Drawing.Size(242, 380)
        Me.xButton.TabIndex = 146
        Me.xButton.UseVisualStyleBackColor = False
        '
        'TS
        '
        Me.TS.AutoSize = False
        Me.TS.BackColor = System.Drawing.Color.Transparent
        Me.TS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TS.CheckOnClick = True
        Me.TS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS1, Me.TS2, Me.TS3, Me.ToolStripMenuItem7})
        Me.TS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TS.Name = "TS"
        Me.TS.Padding = New System.Windows.Forms.Padding(0)
        Me.TS.Size = New System.Drawing.Size(80, 22)
        '
        'TS1
        '
        Me.TS1.BackgroundImage = My.Resources.Resources.scr
        Me.TS1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TS1.Name = "TS1"
        Me.TS1.Size = New System.Drawing.Size(127, 22)
        Me.TS1.Text = "Dec"
        '
        'TS2
        '
        Me.TS2.BackgroundImage = My.Resources.Resources.scr
        Me.TS2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TS2.Name = "TS2"
        Me.TS2.Size = New System.Drawing.Size(127, 22)
        Me.TS2.Text = "Hex (0x)"
        '
        'TS3
        '
        Me.TS3.BackgroundImage = My.Resources.Resources.scr
        Me.TS3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TS3.Name = "TS3"
        Me.TS3.Size = New System.Drawing.Size(127, 22)
        Me.TS3.Text = "Hex ($)"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem7.Text = "Bin (0b)"
        '
        'TL
        '
        Me.TL.AutoSize = False
        Me.TL.BackColor = System.Drawing.Color.Transparent
        Me.TL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TL.CheckOnClick = True
        Me.TL.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.TL.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TL.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TL.Name = "TL"
        Me.TL.Padding = New System.Windows.Forms.Padding(0)
        Me.TL.Size = New System.Drawing.Size(80, 22)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem2.Text = "Assembler"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem3.Text = "C source"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem4.Text = "Pascal/Delphi"
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage2Edytor)
        Me.TabControl.Controls.Add(Me.TabPage3Projekt)
        Me.TabControl.Controls.Add(Me.TabPage4AVR)
        Me.TabControl.Controls.Add(Me.TabPage5Opcje)
        Me.TabControl.Controls.Add(Me.TabPage6Info)
        Me.TabControl.HotTrack = True
        Me.TabControl.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TabControl.ItemSize = New System.Drawing.Size(74, 18)
        Me.TabControl.Location = New System.Drawing.Point(0, 75)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.RightToLeftLayout = True
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(450, 470)
        Me.TabControl.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl.TabIndex = 0
        '
        'TabPage3Projekt
        '
        Me.TabPage3Projekt.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3Projekt.Controls.Add(Me.TPg4)
        Me.TabPage3Projekt.Controls.Add(Me.TPg5)
        Me.TabPage3Projekt.Controls.Add(Me.chkSave)
        Me.TabPage3Projekt.Controls.Add(Me.TPm10)
        Me.TabPage3Projekt.Controls.Add(Me.TPm5)
        Me.TabPage3Projekt.Controls.Add(Me.grbGen)
        Me.TabPage3Projekt.Controls.Add(Me.TPm7)
        Me.TabPage3Projekt.Controls.Add(Me.TPm6)
        Me.TabPage3Projekt.Controls.Add(Me.TPm4)
        Me.TabPage3Projekt.Controls.Add(Me.TPm3)
        Me.TabPage3Projekt.Controls.Add(Me.TPm2)
        Me.TabPage3Projekt.Controls.Add(Me.TPm1)
        Me.TabPage3Projekt.Controls.Add(Me.TPm0)
        Me.TabPage3Projekt.Controls.Add(Me.lbl255)
        Me.TabPage3Projekt.Controls.Add(Me.lbl32)
        Me.TabPage3Projekt.Controls.Add(Me.lbl192)
        Me.TabPage3Projekt.Controls.Add(Me.lbl64)
        Me.TabPage3Projekt.Controls.Add(Me.lbl160)
        Me.TabPage3Projekt.Controls.Add(Me.lbl96)
        Me.TabPage3Projekt.Controls.Add(Me.lbl224)
        Me.TabPage3Projekt.Controls.Add(Me.lbl128)
        Me.TabPage3Projekt.Controls.Add(Me.lbl0)
        Me.TabPage3Projekt.Controls.Add(Me.rad224)
        Me.TabPage3Projekt.Controls.Add(Me.rad192)
        Me.TabPage3Projekt.Controls.Add(Me.rad160)
        Me.TabPage3Projekt.Controls.Add(Me.rad128)
        Me.TabPage3Projekt.Controls.Add(Me.rad96)
        Me.TabPage3Projekt.Controls.Add(Me.rad64)
        Me.TabPage3Projekt.Controls.Add(Me.rad32)
        Me.TabPage3Projekt.Controls.Add(Me.rad0)
        Me.TabPage3Projekt.Controls.Add(Me.TPm8)
        Me.TabPage3Projekt.Controls.Add(Me.grbCGRAM)
        Me.TabPage3Projekt.Controls.Add(Me.panTXT)
        Me.TabPage3Projekt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage3Projekt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TabPage3Projekt.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3Projekt.Name = "TabPage3Projekt"
        Me.TabPage3Projekt.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3Projekt.Size = New System.Drawing.Size(442, 444)
        Me.TabPage3Projekt.TabIndex = 5
        Me.TabPage3Projekt.Text = "PROJEKT  "
        '
        'TPg4
        '
        Me.TPg4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPg4.BackColor = System.Drawing.Color.Transparent
        Me.TPg4.Image = My.Resources.Resources.windowL
        Me.TPg4.Location = New System.Drawing.Point(319, 373)
        Me.TPg4.Name = "TPg4"
        Me.TPg4.Size = New System.Drawing.Size(40, 24)
        Me.TPg4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPg4.TabIndex = 143
        Me.TPg4.TabStop = False
        '
        'TPg5
        '
        Me.TPg5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TPg5.BackColor = System.Drawing.Color.Transparent
        Me.TPg5.Image = My.Resources.Resources.windowR
        Me.TPg5.Location = New System.Drawing.Point(369, 373)
        Me.TPg5.Name = "TPg5"
        Me.TPg5.Size = New System.Drawing.Size(40, 24)
        Me.TPg5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPg5.TabIndex = 142
        Me.TPg5.TabStop = False
        '
        'chkSave
        '
        Me.chkSave.AutoSize = True
        Me.chkSave.Location = New System.Drawing.Point(21, 330)
        Me.chkSave.Name = "chkSave"
        Me.chkSave.Size = New System.Drawing.Size(55, 17)
        Me.chkSave.TabIndex = 141
        Me.chkSave.Text = "save?"
        Me.chkSave.UseVisualStyleBackColor = True
        Me.chkSave.Visible = False
        '
        'TPm10
        '
        Me.TPm10.BackColor = System.Drawing.Color.Transparent
        Me.TPm10.Image = My.Resources.Resources.save_as
        Me.TPm10.Location = New System.Drawing.Point(64, 6)
        Me.TPm10.Name = "TPm10"
        Me.TPm10.Size = New System.Drawing.Size(16, 16)
        Me.TPm10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPm10.TabIndex = 140
        Me.TPm10.TabStop = False
        '
        'TPm5
        '
        Me.TPm5.Location = New System.Drawing.Point(174, 6)
        Me.TPm5.Name = "TPm5"
        Me.TPm5.Size = New System.Drawing.Size(25, 16)
        Me.TPm5.TabIndex = 129
        Me.TPm5.Text = "0"
        Me.TPm5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbGen
        '
        Me.grbGen.Controls.Add(Me.TPg3)
        Me.grbGen.Controls.Add(Me.TPg0)
        Me.grbGen.Controls.Add(Me.lblczas)
        Me.grbGen.Controls.Add(Me.TPg1)
        Me.grbGen.Controls.Add(Me.TPg2)
        Me.grbGen.Location = New System.Drawing.Point(21, 353)
        Me.grbGen.Name = "grbGen"
        Me.grbGen.Size = New System.Drawing.Size(268, 59)
        Me.grbGen.TabIndex = 128
        Me.grbGen.TabStop = False
        Me.grbGen.Text = "GENERATOR"
        '
        'TPg3
        '
        Me.TPg3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPg3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TPg3.Image = My.Resources.Resources.s_r
        Me.TPg3.Location = New System.Drawing.Point(212, 17)
        Me.TPg3.Name = "TPg3"
        Me.TPg3.Size = New System.Drawing.Size(40, 30)
        Me.TPg3.TabIndex = 142
        Me.TPg3.UseVisualStyleBackColor = True
        '
        'TPg0
        '
        Me.TPg0.Location = New System.Drawing.Point(21, 22)
        Me.TPg0.Name = "TPg0"
        Me.TPg0.Size = New System.Drawing.Size(51, 20)
        Me.TPg0.TabIndex = 0
        Me.TPg0.Text = "100"
        Me.TPg0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblczas
        '
        Me.lblczas.AutoSize = True
        Me.lblczas.Location = New System.Drawing.Point(77, 26)
        Me.lblczas.Name = "lblczas"
        Me.lblczas.Size = New System.Drawing.Size(20, 13)
        Me.lblczas.TabIndex = 35
        Me.lblczas.Text = "ms"
        '
        'TPg1
        '
        Me.TPg1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TPg1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TPg1.Image = My.Resources.Resources.run
    End Sub

End Class
