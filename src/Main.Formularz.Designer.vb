Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(11, 72)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(173, 18)
        Me.CheckBox6.TabIndex = 82
        Me.CheckBox6.Text = "Wczytuj ostatnio używany plik"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(11, 213)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(92, 18)
        Me.CheckBox7.TabIndex = 81
        Me.CheckBox7.Text = "Format 5 x 10"
        Me.CheckBox7.UseVisualStyleBackColor = True
        Me.CheckBox7.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(11, 119)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(64, 18)
        Me.CheckBox8.TabIndex = 80
        Me.CheckBox8.Text = "Dźwięki"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(11, 25)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(157, 18)
        Me.CheckBox9.TabIndex = 31
        Me.CheckBox9.Text = "Zapisuj zmiany bez pytania"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.Location = New System.Drawing.Point(231, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label30.Size = New System.Drawing.Size(71, 21)
        Me.Label30.TabIndex = 126
        Me.Label30.Text = "Język"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.PictureBox56)
        Me.TabPage5.ForeColor = System.Drawing.Color.Navy
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(442, 409)
        Me.TabPage5.TabIndex = 8
        Me.TabPage5.Text = "INFO  "
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(175, 365)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(93, 13)
        Me.Label31.TabIndex = 97
        Me.Label31.Text = "All rights reserved."
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(170, 351)
        Me.Label32.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(103, 14)
        Me.Label32.TabIndex = 96
        Me.Label32.Text = "Copyright"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Location = New System.Drawing.Point(21, 145)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(400, 189)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(14, 160)
        Me.Label33.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 14)
        Me.Label33.TabIndex = 102
        Me.Label33.Text = "Email:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label34.Location = New System.Drawing.Point(92, 160)
        Me.Label34.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(99, 14)
        Me.Label34.TabIndex = 101
        Me.Label34.Text = "info@company.example"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(14, 132)
        Me.Label35.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(61, 14)
        Me.Label35.TabIndex = 100
        Me.Label35.Text = "Homepage:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(14, 76)
        Me.Label36.Margin = New System.Windows.Forms.Padding(30, 0, 3, 5)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(241, 14)
        Me.Label36.TabIndex = 99
        Me.Label36.Text = "Freeware Version License to use and distribute."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(14, 20)
        Me.Label37.Margin = New System.Windows.Forms.Padding(30, 0, 3, 5)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 14)
        Me.Label37.TabIndex = 79
        Me.Label37.Text = "Product Name"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(14, 48)
        Me.Label38.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 14)
        Me.Label38.TabIndex = 95
        Me.Label38.Text = "Version"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(14, 104)
        Me.Label39.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 14)
        Me.Label39.TabIndex = 98
        Me.Label39.Text = "Tłunaczenie"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label40.Location = New System.Drawing.Point(92, 132)
        Me.Label40.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(103, 14)
        Me.Label40.TabIndex = 97
        Me.Label40.Text = "www.company.example"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox56
        '
        Me.PictureBox56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox56.Image = My.Resources.Resources.logo1
        Me.PictureBox56.Location = New System.Drawing.Point(21, 24)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(400, 100)
        Me.PictureBox56.TabIndex = 7
        Me.PictureBox56.TabStop = False
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem9.Text = "Dec"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem10.Text = "Hex (0x)"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem11.Text = "Hex ($)"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem12.Text = "Bin (0b)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem13.Text = "Dec"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem14.Text = "Hex (0x)"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem15.Text = "Hex ($)"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackgroundImage = My.Resources.Resources.scr
        Me.ToolStripMenuItem16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripMenuItem16.Text = "Bin (0b)"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(450, 542)
        Me.Controls.Add(Me.TGm9)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.panRAM)
        Me.Controls.Add(Me.TabControl)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " LCD EXPRESS v2.1"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.TabPage5Opcje.ResumeLayout(False)
        CType(Me.picK0_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK0_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbLCD.ResumeLayout(False)
        Me.grbLCD.PerformLayout()
        CType(Me.picK3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeting.ResumeLayout(False)
        Me.grbSeting.PerformLayout()
        Me.panKolory.ResumeLayout(False)
        CType(Me.picKolor0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKolor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKolor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKolor3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2Edytor.ResumeLayout(False)
        Me.TabPage2Edytor.PerformLayout()
        Me.TEm9.ResumeLayout(False)
        Me.TEm9.PerformLayout()
        Me.TEm8.ResumeLayout(False)
        Me.TEm8.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TGm8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TGm7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TGm6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TGm5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TGm4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEm7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEm6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TGm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TGm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEm5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEm4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEm3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEm0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.TEe7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEe0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEe6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEe4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEe3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEe5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMatryca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEe1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage3Projekt.ResumeLayout(False)
        Me.TabPage3Projekt.PerformLayout()
        CType(Me.TPg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPm10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbGen.ResumeLayout(False)
        Me.grbGen.PerformLayout()
        CType(Me.TPm6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPm4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPm3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPm0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbCGRAM.ResumeLayout(False)
        CType(Me.TPe7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPe6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPe5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPe4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPe3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPe0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPc7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPc6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPc5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPc0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4AVR.ResumeLayout(False)
        Me.MenuCPU.ResumeLayout(False)
        Me.MenuCPU.PerformLayout()
        Me.MenuP.ResumeLayout(False)
        Me.MenuP.PerformLayout()
        Me.MenuF.ResumeLayout(False)
        Me.MenuF.PerformLayout()
        Me.panASM.ResumeLayout(False)
        Me.panASM.PerformLayout()
        Me.MenuD.ResumeLayout(False)
        Me.MenuD.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6Info.ResumeLayout(False)
        Me.TabPage6Info.PerformLayout()
        Me.grbInfo.ResumeLayout(False)
        Me.grbInfo.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TGm9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1Plik.ResumeLayout(False)
        Me.TabPage1Plik.PerformLayout()
        Me.xPanel.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
