Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.TC331.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC331.BackgroundImage = CType(resources.GetObject("TC331.BackgroundImage"), System.Drawing.Image)
        Me.TC331.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC331.Name = "TC331"
        Me.TC331.Size = New System.Drawing.Size(140, 22)
        Me.TC331.Text = "AT90S4414"
        Me.TC332.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC332.BackgroundImage = CType(resources.GetObject("TC332.BackgroundImage"), System.Drawing.Image)
        Me.TC332.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC332.Name = "TC332"
        Me.TC332.Size = New System.Drawing.Size(140, 22)
        Me.TC332.Text = "AT90S4433"
        Me.TC333.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC333.BackgroundImage = CType(resources.GetObject("TC333.BackgroundImage"), System.Drawing.Image)
        Me.TC333.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC333.Name = "TC333"
        Me.TC333.Size = New System.Drawing.Size(140, 22)
        Me.TC333.Text = "AT90S4434"
        Me.TC34.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC34.BackgroundImage = CType(resources.GetObject("TC34.BackgroundImage"), System.Drawing.Image)
        Me.TC34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC34.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC341, Me.TC342})
        Me.TC34.Name = "TC34"
        Me.TC34.Size = New System.Drawing.Size(152, 22)
        Me.TC34.Text = "AT90S (8Kb)"
        Me.TC341.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC341.BackgroundImage = CType(resources.GetObject("TC341.BackgroundImage"), System.Drawing.Image)
        Me.TC341.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC341.Name = "TC341"
        Me.TC341.Size = New System.Drawing.Size(140, 22)
        Me.TC341.Text = "AT90S8515"
        Me.TC342.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC342.BackgroundImage = CType(resources.GetObject("TC342.BackgroundImage"), System.Drawing.Image)
        Me.TC342.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC342.Name = "TC342"
        Me.TC342.Size = New System.Drawing.Size(140, 22)
        Me.TC342.Text = "AT90S8535"
        Me.TC4.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC4.BackgroundImage = CType(resources.GetObject("TC4.BackgroundImage"), System.Drawing.Image)
        Me.TC4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC41, Me.TC42, Me.TC43})
        Me.TC4.Name = "TC4"
        Me.TC4.Size = New System.Drawing.Size(152, 22)
        Me.TC4.Text = "AT90CAN"
        Me.TC41.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC41.BackgroundImage = CType(resources.GetObject("TC41.BackgroundImage"), System.Drawing.Image)
        Me.TC41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC41.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC411})
        Me.TC41.Name = "TC41"
        Me.TC41.Size = New System.Drawing.Size(172, 22)
        Me.TC41.Text = "AT90CAN (32Kb)"
        Me.TC411.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC411.BackgroundImage = My.Resources.Resources.scr
        Me.TC411.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC411.Name = "TC411"
        Me.TC411.Size = New System.Drawing.Size(143, 22)
        Me.TC411.Text = "AT90CAN32"
        Me.TC42.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC42.BackgroundImage = CType(resources.GetObject("TC42.BackgroundImage"), System.Drawing.Image)
        Me.TC42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC42.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC421})
        Me.TC42.Name = "TC42"
        Me.TC42.Size = New System.Drawing.Size(172, 22)
        Me.TC42.Text = "AT90CAN (64Kb)"
        Me.TC421.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC421.BackgroundImage = My.Resources.Resources.scr
        Me.TC421.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC421.Name = "TC421"
        Me.TC421.Size = New System.Drawing.Size(143, 22)
        Me.TC421.Text = "AT90CAN64"
        Me.TC43.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC43.BackgroundImage = CType(resources.GetObject("TC43.BackgroundImage"), System.Drawing.Image)
        Me.TC43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC43.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC431})
        Me.TC43.Name = "TC43"
        Me.TC43.Size = New System.Drawing.Size(172, 22)
        Me.TC43.Text = "AT90CAN (128Kb)"
        Me.TC431.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC431.BackgroundImage = My.Resources.Resources.scr
        Me.TC431.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC431.Name = "TC431"
        Me.TC431.Size = New System.Drawing.Size(149, 22)
        Me.TC431.Text = "AT90CAN128"
        Me.TC5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC5.BackgroundImage = CType(resources.GetObject("TC5.BackgroundImage"), System.Drawing.Image)
        Me.TC5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC51})
        Me.TC5.Name = "TC5"
        Me.TC5.Size = New System.Drawing.Size(152, 22)
        Me.TC5.Text = "AT90PWM"
        Me.TC51.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC51.BackgroundImage = CType(resources.GetObject("TC51.BackgroundImage"), System.Drawing.Image)
        Me.TC51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC51.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC511, Me.TC512, Me.TC513, Me.TC514})
        Me.TC51.Name = "TC51"
        Me.TC51.Size = New System.Drawing.Size(163, 22)
        Me.TC51.Text = "AT90PWM (8Kb)"
        Me.TC511.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC511.BackgroundImage = CType(resources.GetObject("TC511.BackgroundImage"), System.Drawing.Image)
        Me.TC511.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC511.Name = "TC511"
        Me.TC511.Size = New System.Drawing.Size(146, 22)
        Me.TC511.Text = "AT90PWM2"
        Me.TC512.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC512.BackgroundImage = CType(resources.GetObject("TC512.BackgroundImage"), System.Drawing.Image)
        Me.TC512.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC512.Name = "TC512"
        Me.TC512.Size = New System.Drawing.Size(146, 22)
        Me.TC512.Text = "AT90PWM2B"
        Me.TC513.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC513.BackgroundImage = CType(resources.GetObject("TC513.BackgroundImage"), System.Drawing.Image)
        Me.TC513.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC513.Name = "TC513"
        Me.TC513.Size = New System.Drawing.Size(146, 22)
        Me.TC513.Text = "AT90PWM3"
        Me.TC514.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC514.BackgroundImage = CType(resources.GetObject("TC514.BackgroundImage"), System.Drawing.Image)
        Me.TC514.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC514.Name = "TC514"
        Me.TC514.Size = New System.Drawing.Size(146, 22)
        Me.TC514.Text = "AT90PWM3B"
        Me.TC6.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC6.BackgroundImage = My.Resources.Resources.scr
        Me.TC6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC61})
        Me.TC6.Name = "TC6"
        Me.TC6.Size = New System.Drawing.Size(152, 22)
        Me.TC6.Text = "AT90USB"
        Me.TC61.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC61.BackgroundImage = My.Resources.Resources.scr
        Me.TC61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC61.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC611, Me.TC612})
        Me.TC61.Name = "TC61"
        Me.TC61.Size = New System.Drawing.Size(170, 22)
        Me.TC61.Text = "AT90USB (128Kb)"
        Me.TC611.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC611.BackgroundImage = CType(resources.GetObject("TC611.BackgroundImage"), System.Drawing.Image)
        Me.TC611.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC611.Name = "TC611"
        Me.TC611.Size = New System.Drawing.Size(153, 22)
        Me.TC611.Text = "AT90USB1286"
        Me.TC612.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC612.BackgroundImage = CType(resources.GetObject("TC612.BackgroundImage"), System.Drawing.Image)
        Me.TC612.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC612.Name = "TC612"
        Me.TC612.Size = New System.Drawing.Size(153, 22)
        Me.TC612.Text = "AT90USB1287"
        Me.TC2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC2.BackgroundImage = My.Resources.Resources.scr
        Me.TC2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC21, Me.TC22, Me.TC23, Me.TC24})
        Me.TC2.Name = "TC2"
        Me.TC2.Size = New System.Drawing.Size(152, 22)
        Me.TC2.Text = "ATtiny"
        Me.TC21.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC21.BackgroundImage = CType(resources.GetObject("TC21.BackgroundImage"), System.Drawing.Image)
        Me.TC21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC21.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC211, Me.TC212, Me.TC213, Me.TC214})
        Me.TC21.Name = "TC21"
        Me.TC21.Size = New System.Drawing.Size(145, 22)
        Me.TC21.Text = "ATtiny (1Kb)"
        Me.TC211.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC211.BackgroundImage = CType(resources.GetObject("TC211.BackgroundImage"), System.Drawing.Image)
        Me.TC211.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC211.Enabled = False
        Me.TC211.Name = "TC211"
        Me.TC211.Size = New System.Drawing.Size(128, 22)
        Me.TC211.Text = "ATtiny11"
        Me.TC212.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC212.BackgroundImage = CType(resources.GetObject("TC212.BackgroundImage"), System.Drawing.Image)
        Me.TC212.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC212.Enabled = False
        Me.TC212.Name = "TC212"
        Me.TC212.Size = New System.Drawing.Size(128, 22)
        Me.TC212.Text = "ATtiny12"
        Me.TC213.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC213.BackgroundImage = CType(resources.GetObject("TC213.BackgroundImage"), System.Drawing.Image)
        Me.TC213.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC213.Enabled = False
        Me.TC213.Name = "TC213"
        Me.TC213.Size = New System.Drawing.Size(128, 22)
        Me.TC213.Text = "ATtiny13"
        Me.TC214.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC214.BackgroundImage = CType(resources.GetObject("TC214.BackgroundImage"), System.Drawing.Image)
        Me.TC214.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC214.Enabled = False
        Me.TC214.Name = "TC214"
        Me.TC214.Size = New System.Drawing.Size(128, 22)
        Me.TC214.Text = "ATtiny15"
        Me.TC22.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC22.BackgroundImage = CType(resources.GetObject("TC22.BackgroundImage"), System.Drawing.Image)
        Me.TC22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC22.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC221, Me.TC222, Me.TC223, Me.TC224, Me.TC225, Me.TC226, Me.TC227})
        Me.TC22.Name = "TC22"
        Me.TC22.Size = New System.Drawing.Size(145, 22)
        Me.TC22.Text = "ATtiny (2Kb)"
        Me.TC221.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC221.BackgroundImage = CType(resources.GetObject("TC221.BackgroundImage"), System.Drawing.Image)
        Me.TC221.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC221.Enabled = False
        Me.TC221.Name = "TC221"
        Me.TC221.Size = New System.Drawing.Size(140, 22)
        Me.TC221.Text = "ATtiny22"
        Me.TC222.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC222.BackgroundImage = CType(resources.GetObject("TC222.BackgroundImage"), System.Drawing.Image)
        Me.TC222.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC222.Name = "TC222"
        Me.TC222.Size = New System.Drawing.Size(140, 22)
        Me.TC222.Text = "ATtiny24"
        Me.TC223.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC223.BackgroundImage = CType(resources.GetObject("TC223.BackgroundImage"), System.Drawing.Image)
        Me.TC223.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC223.Enabled = False
        Me.TC223.Name = "TC223"
        Me.TC223.Size = New System.Drawing.Size(140, 22)
        Me.TC223.Text = "ATtiny25"
        Me.TC224.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC224.BackgroundImage = CType(resources.GetObject("TC224.BackgroundImage"), System.Drawing.Image)
        Me.TC224.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC224.Name = "TC224"
        Me.TC224.Size = New System.Drawing.Size(140, 22)
        Me.TC224.Text = "ATtiny26"
        Me.TC225.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC225.BackgroundImage = CType(resources.GetObject("TC225.BackgroundImage"), System.Drawing.Image)
        Me.TC225.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC225.Enabled = False
        Me.TC225.Name = "TC225"
        Me.TC225.Size = New System.Drawing.Size(140, 22)
        Me.TC225.Text = "ATtiny28"
        Me.TC226.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC226.BackgroundImage = CType(resources.GetObject("TC226.BackgroundImage"), System.Drawing.Image)
        Me.TC226.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC226.Name = "TC226"
        Me.TC226.Size = New System.Drawing.Size(140, 22)
        Me.TC226.Text = "ATtiny261"
        Me.TC227.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC227.BackgroundImage = CType(resources.GetObject("TC227.BackgroundImage"), System.Drawing.Image)
        Me.TC227.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC227.Name = "TC227"
        Me.TC227.Size = New System.Drawing.Size(140, 22)
        Me.TC227.Text = "ATtiny2313"
        Me.TC23.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC23.BackgroundImage = CType(resources.GetObject("TC23.BackgroundImage"), System.Drawing.Image)
        Me.TC23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC23.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC231, Me.TC232, Me.TC233})
        Me.TC23.Name = "TC23"
        Me.TC23.Size = New System.Drawing.Size(145, 22)
        Me.TC23.Text = "ATtiny (4Kb)"
        Me.TC231.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC231.BackgroundImage = CType(resources.GetObject("TC231.BackgroundImage"), System.Drawing.Image)
        Me.TC231.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC231.Name = "TC231"
        Me.TC231.Size = New System.Drawing.Size(134, 22)
        Me.TC231.Text = "ATtiny44"
        Me.TC232.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC232.BackgroundImage = CType(resources.GetObject("TC232.BackgroundImage"), System.Drawing.Image)
        Me.TC232.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC232.Name = "TC232"
        Me.TC232.Size = New System.Drawing.Size(134, 22)
        Me.TC232.Text = "ATtiny45"
        Me.TC233.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC233.BackgroundImage = CType(resources.GetObject("TC233.BackgroundImage"), System.Drawing.Image)
        Me.TC233.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC233.Name = "TC233"
        Me.TC233.Size = New System.Drawing.Size(134, 22)
        Me.TC233.Text = "ATtiny461"
        Me.TC24.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC24.BackgroundImage = CType(resources.GetObject("TC24.BackgroundImage"), System.Drawing.Image)
        Me.TC24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC24.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC241, Me.TC242, Me.TC243})
        Me.TC24.Name = "TC24"
        Me.TC24.Size = New System.Drawing.Size(145, 22)
        Me.TC24.Text = "ATtiny (8Kb)"
        Me.TC241.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC241.BackgroundImage = CType(resources.GetObject("TC241.BackgroundImage"), System.Drawing.Image)
        Me.TC241.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC241.Name = "TC241"
        Me.TC241.Size = New System.Drawing.Size(134, 22)
        Me.TC241.Text = "ATtiny84"
        Me.TC242.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC242.BackgroundImage = CType(resources.GetObject("TC242.BackgroundImage"), System.Drawing.Image)
        Me.TC242.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC242.Name = "TC242"
        Me.TC242.Size = New System.Drawing.Size(134, 22)
        Me.TC242.Text = "ATtiny85"
        Me.TC243.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC243.BackgroundImage = CType(resources.GetObject("TC243.BackgroundImage"), System.Drawing.Image)
        Me.TC243.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC243.Name = "TC243"
        Me.TC243.Size = New System.Drawing.Size(134, 22)
        Me.TC243.Text = "ATtiny861"
        Me.TC7.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC7.BackgroundImage = My.Resources.Resources.scr
        Me.TC7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC71})
        Me.TC7.Name = "TC7"
        Me.TC7.Size = New System.Drawing.Size(152, 22)
        Me.TC7.Text = "AT86RF"
        Me.TC7.Visible = False
        Me.TC71.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC71.BackgroundImage = My.Resources.Resources.scr
        Me.TC71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC71.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TC711})
        Me.TC71.Name = "TC71"
        Me.TC71.Size = New System.Drawing.Size(195, 22)
        Me.TC71.Text = "AT86RF Wireless (2Kb)"
        Me.TC711.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TC711.BackgroundImage = My.Resources.Resources.scr
        Me.TC711.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TC711.Enabled = False
        Me.TC711.Name = "TC711"
        Me.TC711.Size = New System.Drawing.Size(141, 22)
        Me.TC711.Text = "AT86RF401"
        '
        'MenuP
        '
        Me.MenuP.AutoSize = False
        Me.MenuP.BackColor = System.Drawing.Color.Transparent
        Me.MenuP.BackgroundImage = My.Resources.Resources.scr
        Me.MenuP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuP.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuP.GripMargin = New System.Windows.Forms.Padding(0)
        Me.MenuP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TP})
        Me.MenuP.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.MenuP.Location = New System.Drawing.Point(345, 101)
        Me.MenuP.Name = "MenuP"
        Me.MenuP.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.MenuP.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuP.Size = New System.Drawing.Size(82, 25)
        Me.MenuP.TabIndex = 140
        Me.MenuP.Text = "MenuStrip1"
        '
        'TP
        '
        Me.TP.AutoSize = False
        Me.TP.BackColor = System.Drawing.Color.Transparent
        Me.TP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TP.CheckOnClick = True
        Me.TP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TP1, Me.TP2, Me.TP3, Me.TP4, Me.TP5, Me.TP6})
        Me.TP.Enabled = False
        Me.TP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TP.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TP.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TP.Name = "TP"
        Me.TP.Padding = New System.Windows.Forms.Padding(0)
        Me.TP.Size = New System.Drawing.Size(80, 22)
        Me.TP.Text = "Port"
        '
        'TP1
        '
        Me.TP1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TP1.BackgroundImage = My.Resources.Resources.scr
        Me.TP1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TP1.Name = "TP1"
        Me.TP1.Size = New System.Drawing.Size(115, 22)
        Me.TP1.Text = "Port A"
        '
        'TP2
        '
        Me.TP2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TP2.BackgroundImage = CType(resources.GetObject("TP2.BackgroundImage"), System.Drawing.Image)
        Me.TP2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TP2.Name = "TP2"
        Me.TP2.Size = New System.Drawing.Size(115, 22)
        Me.TP2.Text = "Port B"
        '
        'TP3
        '
        Me.TP3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TP3.BackgroundImage = CType(resources.GetObject("TP3.BackgroundImage"), System.Drawing.Image)
        Me.TP3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TP3.Name = "TP3"
        Me.TP3.Size = New System.Drawing.Size(115, 22)
        Me.TP3.Text = "Port C"
        '
        'TP4
        '
        Me.TP4.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TP4.BackgroundImage = CType(resources.GetObject("TP4.BackgroundImage"), System.Drawing.Image)
        Me.TP4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TP4.Name = "TP4"
        Me.TP4.Size = New System.Drawing.Size(115, 22)
        Me.TP4.Text = "Port D"
        '
        'TP5
        '
        Me.TP5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TP5.BackgroundImage = CType(resources.GetObject("TP5.BackgroundImage"), System.Drawing.Image)
        Me.TP5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TP5.Name = "TP5"
        Me.TP5.Size = New System.Drawing.Size(115, 22)
        Me.TP5.Text = "Port E"
        '
        'TP6
        '
        Me.TP6.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TP6.BackgroundImage = CType(resources.GetObject("TP6.BackgroundImage"), System.Drawing.Image)
        Me.TP6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TP6.Name = "TP6"
        Me.TP6.Size = New System.Drawing.Size(115, 22)
        Me.TP6.Text = "Port F"
        '
        'MenuF
        '
        Me.MenuF.AutoSize = False
        Me.MenuF.BackColor = System.Drawing.Color.Transparent
        Me.MenuF.BackgroundImage = My.Resources.Resources.scr
        Me.MenuF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuF.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuF.GripMargin = New System.Windows.Forms.Padding(0)
        Me.MenuF.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TF})
        Me.MenuF.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.MenuF.Location = New System.Drawing.Point(345, 157)
        Me.MenuF.Name = "MenuF"
        Me.MenuF.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.MenuF.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuF.Size = New System.Drawing.Size(82, 25)
        Me.MenuF.TabIndex = 136
        Me.MenuF.Text = "MenuStrip1"
        '
        'TF
        '
        Me.TF.AutoSize = False
        Me.TF.BackColor = System.Drawing.Color.Transparent
        Me.TF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TF.CheckOnClick = True
        Me.TF.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TF1})
        Me.TF.Enabled = False
        Me.TF.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TF.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TF.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TF.Name = "TF"
        Me.TF.Padding = New System.Windows.Forms.Padding(0)
        Me.TF.Size = New System.Drawing.Size(80, 22)
        Me.TF.Text = "MHz"
        '
        'TF1
        '
        Me.TF1.Margin = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.TF1.MaxLength = 50
        Me.TF1.Name = "TF1"
        Me.TF1.Size = New System.Drawing.Size(100, 21)
        Me.TF1.Text = "8"
        Me.TF1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'panASM
        '
        Me.panASM.AutoScroll = True
        Me.panASM.Controls.Add(Me.txtASM)
        Me.panASM.Location = New System.Drawing.Point(9, 285)
        Me.panASM.Name = "panASM"
        Me.panASM.Size = New System.Drawing.Size(424, 130)
        Me.panASM.TabIndex = 135
        '
        'txtASM
        '
        Me.txtASM.AcceptsTab = True
        Me.txtASM.BackColor = System.Drawing.SystemColors.Control
        Me.txtASM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtASM.Location = New System.Drawing.Point(0, 0)
        Me.txtASM.Multiline = True
        Me.txtASM.Name = "txtASM"
        Me.txtASM.ReadOnly = True
        Me.txtASM.Size = New System.Drawing.Size(424, 130)
        Me.txtASM.TabIndex = 1
        '
        'MenuD
        '
        Me.MenuD.AutoSize = False
        Me.MenuD.BackColor = System.Drawing.Color.Transparent
        Me.MenuD.BackgroundImage = My.Resources.Resources.scr
        Me.MenuD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuD.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuD.GripMargin = New System.Windows.Forms.Padding(0)
        Me.MenuD.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TD})
        Me.MenuD.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.MenuD.Location = New System.Drawing.Point(345, 213)
        Me.MenuD.Name = "MenuD"
        Me.MenuD.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.MenuD.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuD.Size = New System.Drawing.Size(82, 25)
        Me.MenuD.TabIndex = 139
        Me.MenuD.Text = "MenuStrip1"
        '
        'TD
        '
        Me.TD.AutoSize = False
        Me.TD.BackColor = System.Drawing.Color.Transparent
        Me.TD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TD.CheckOnClick = True
        Me.TD.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TD2, Me.TD1, Me.TD0})
        Me.TD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TD.Image = My.Resources.Resources.code
        Me.TD.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.TD.Name = "TD"
        Me.TD.Padding = New System.Windows.Forms.Padding(0)
        Me.TD.Size = New System.Drawing.Size(80, 22)
        Me.TD.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'TD2
        '
        Me.TD2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TD2.BackgroundImage = My.Resources.Resources.scr
        Me.TD2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TD2.Enabled = False
        Me.TD2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TD2.Name = "TD2"
        Me.TD2.Size = New System.Drawing.Size(242, 22)
        Me.TD2.Text = "-> Demo Animation"
        '
        'TD1
        '
        Me.TD1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TD1.BackgroundImage = My.Resources.Resources.scr
        Me.TD1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TD1.Enabled = False
        Me.TD1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TD1.Name = "TD1"
        Me.TD1.Size = New System.Drawing.Size(242, 22)
        Me.TD1.Text = "-> Design Folder (not contained)"
        Me.TD1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'TD0
        '
        Me.TD0.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.TD0.BackgroundImage = My.Resources.Resources.scr
        Me.TD0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TD0.Enabled = False
        Me.TD0.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TD0.Name = "TD0"
        Me.TD0.Size = New System.Drawing.Size(242, 22)
        Me.TD0.Text = "-> text.inc File (not contained)"
        Me.TD0.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TextBox8)
        Me.Panel5.Controls.Add(Me.TextBox7)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.lblCPU)
        Me.Panel5.Controls.Add(Me.TextBox2)
        Me.Panel5.Controls.Add(Me.TextBox3)
        Me.Panel5.Controls.Add(Me.TextBox5)
        Me.Panel5.Controls.Add(Me.txtPort)
        Me.Panel5.Controls.Add(Me.txtF)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Location = New System.Drawing.Point(2, 5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(333, 259)
        Me.Panel5.TabIndex = 134
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox8.Location = New System.Drawing.Point(5, 117)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox8.Size = New System.Drawing.Size(50, 11)
        Me.TextBox8.TabIndex = 20
        Me.TextBox8.Text = "12-22pF"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox7.Location = New System.Drawing.Point(5, 68)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox7.Size = New System.Drawing.Size(50, 11)
        Me.TextBox7.TabIndex = 19
        Me.TextBox7.Text = "12-22pF"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(176, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 12)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "15K      5K"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(257, 237)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "HD44780"
        '
        'lblCPU
        '
        Me.lblCPU.Location = New System.Drawing.Point(64, 237)
        Me.lblCPU.Name = "lblCPU"
        Me.lblCPU.Size = New System.Drawing.Size(100, 13)
        Me.lblCPU.TabIndex = 15
        Me.lblCPU.Text = "CPU"
        Me.lblCPU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(258, 45)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(40, 180)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.Text = "  1  GND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  2  VCC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  3 VEE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  4  RS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  5  R/W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  6  E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  7  D0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  8  D1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  9  D2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10  D3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "11  D4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12  D5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13  D6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "14  D7"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(105, 45)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(40, 24)
        Me.TextBox3.TabIndex = 12
        Me.TextBox3.Text = "GND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VCC"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(89, 81)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(40, 36)
        Me.TextBox5.TabIndex = 14
        Me.TextBox5.Text = "XTAL1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "XTAL2"
        '
        'txtPort
        '
        Me.txtPort.BackColor = System.Drawing.SystemColors.Control
        Me.txtPort.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPort.Location = New System.Drawing.Point(117, 129)
        Me.txtPort.Multiline = True
        Me.txtPort.Name = "txtPort"
        Me.txtPort.ReadOnly = True
        Me.txtPort.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPort.Size = New System.Drawing.Size(28, 96)
        Me.txtPort.TabIndex = 13
        Me.txtPort.Text = "PC0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC7"
        '
        'txtF
        '
        Me.txtF.BackColor = System.Drawing.SystemColors.Control
        Me.txtF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtF.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtF.Location = New System.Drawing.Point(5, 92)
        Me.txtF.Name = "txtF"
        Me.txtF.ReadOnly = True
        Me.txtF.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtF.Size = New System.Drawing.Size(50, 11)
        Me.txtF.TabIndex = 8
        Me.txtF.Text = "8MHz"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.schema
        Me.PictureBox2.Location = New System.Drawing.Point(47, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(279, 249)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'TabPage6Info
        '
        Me.TabPage6Info.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6Info.Controls.Add(Me.lblAllRights)
        Me.TabPage6Info.Controls.Add(Me.lblCopyright)
        Me.TabPage6Info.Controls.Add(Me.grbInfo)
        Me.TabPage6Info.Controls.Add(Me.picLogo)
        Me.TabPage6Info.ForeColor = System.Drawing.Color.Navy
        Me.TabPage6Info.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6Info.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage6Info.Name = "TabPage6Info"
        Me.TabPage6Info.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6Info.Size = New System.Drawing.Size(442, 444)
        Me.TabPage6Info.TabIndex = 8
        Me.TabPage6Info.Text = "INFO  "
        '
        'lblAllRights
        '
        Me.lblAllRights.AutoSize = True
        Me.lblAllRights.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblAllRights.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAllRights.Location = New System.Drawing.Point(164, 387)
        Me.lblAllRights.Name = "lblAllRights"
        Me.lblAllRights.Size = New System.Drawing.Size(114, 14)
        Me.lblAllRights.TabIndex = 97
        Me.lblAllRights.Text = "All rights reserved."
        '
        'lblCopyright
        '
        Me.lblCopyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCopyright.Location = New System.Drawing.Point(170, 400)
        Me.lblCopyright.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(103, 14)
        Me.lblCopyright.TabIndex = 96
        Me.lblCopyright.Text = "Copyright"
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbInfo
        '
        Me.grbInfo.Controls.Add(Me.lblKontakt)
        Me.grbInfo.Controls.Add(Me.lblEmail)
        Me.grbInfo.Controls.Add(Me.lblHome)
        Me.grbInfo.Controls.Add(Me.lblHomepage)
        Me.grbInfo.Controls.Add(Me.lblProductName)
        Me.grbInfo.Controls.Add(Me.lblVersion)
        Me.grbInfo.Controls.Add(Me.lblTrans)
        Me.grbInfo.Controls.Add(Me.lblWWW)
        Me.grbInfo.Location = New System.Drawing.Point(21, 145)
        Me.grbInfo.Name = "grbInfo"
        Me.grbInfo.Size = New System.Drawing.Size(400, 223)
        Me.grbInfo.TabIndex = 8
        Me.grbInfo.TabStop = False
        '
        'lblKontakt
        '
        Me.lblKontakt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblKontakt.AutoSize = True
        Me.lblKontakt.BackColor = System.Drawing.Color.Transparent
        Me.lblKontakt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontakt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKontakt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKontakt.Location = New System.Drawing.Point(14, 177)
        Me.lblKontakt.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.lblKontakt.Name = "lblKontakt"
        Me.lblKontakt.Size = New System.Drawing.Size(34, 14)
        Me.lblKontakt.TabIndex = 102
        Me.lblKontakt.Text = "Email:"
        Me.lblKontakt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEmail
        '
        Me.lblEmail.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblEmail.AutoSize = True
        Me.lblEmail.BackColor = System.Drawing.Color.Transparent
        Me.lblEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblEmail.Location = New System.Drawing.Point(92, 177)
        Me.lblEmail.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(99, 14)
        Me.lblEmail.TabIndex = 101
        Me.lblEmail.Text = "info@maker.example"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHome
        '
        Me.lblHome.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblHome.AutoSize = True
        Me.lblHome.BackColor = System.Drawing.Color.Transparent
        Me.lblHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHome.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHome.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHome.Location = New System.Drawing.Point(14, 149)
        Me.lblHome.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.lblHome.Name = "lblHome"
        Me.lblHome.Size = New System.Drawing.Size(61, 14)
        Me.lblHome.TabIndex = 100
        Me.lblHome.Text = "Homepage:"
        Me.lblHome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHomepage
        '
        Me.lblHomepage.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblHomepage.AutoSize = True
        Me.lblHomepage.BackColor = System.Drawing.Color.Transparent
        Me.lblHomepage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHomepage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomepage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHomepage.Location = New System.Drawing.Point(14, 93)
        Me.lblHomepage.Margin = New System.Windows.Forms.Padding(30, 0, 3, 5)
        Me.lblHomepage.Name = "lblHomepage"
        Me.lblHomepage.Size = New System.Drawing.Size(241, 14)
        Me.lblHomepage.TabIndex = 99
        Me.lblHomepage.Text = "Freeware Version License to use and distribute."
        Me.lblHomepage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProductName
        '
        Me.lblProductName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblProductName.AutoSize = True
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProductName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProductName.Location = New System.Drawing.Point(14, 37)
        Me.lblProductName.Margin = New System.Windows.Forms.Padding(30, 0, 3, 5)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(74, 14)
        Me.lblProductName.TabIndex = 79
        Me.lblProductName.Text = "Product Name"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Location = New System.Drawing.Point(14, 65)
        Me.lblVersion.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(45, 14)
        Me.lblVersion.TabIndex = 95
        Me.lblVersion.Text = "Version"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTrans
        '
        Me.lblTrans.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblTrans.AutoSize = True
        Me.lblTrans.BackColor = System.Drawing.Color.Transparent
        Me.lblTrans.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTrans.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrans.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTrans.Location = New System.Drawing.Point(14, 121)
        Me.lblTrans.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.lblTrans.Name = "lblTrans"
        Me.lblTrans.Size = New System.Drawing.Size(65, 14)
        Me.lblTrans.TabIndex = 98
        Me.lblTrans.Text = "Tłunaczenie"
        Me.lblTrans.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWWW
        '
        Me.lblWWW.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblWWW.AutoSize = True
        Me.lblWWW.BackColor = System.Drawing.Color.Transparent
        Me.lblWWW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWWW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWWW.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblWWW.Location = New System.Drawing.Point(92, 149)
        Me.lblWWW.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.lblWWW.Name = "lblWWW"
        Me.lblWWW.Size = New System.Drawing.Size(103, 14)
        Me.lblWWW.TabIndex = 97
        Me.lblWWW.Text = "www.maker.example"
        Me.lblWWW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picLogo
        '
        Me.picLogo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLogo.Image = My.Resources.Resources.logo1
        Me.picLogo.Location = New System.Drawing.Point(21, 24)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(400, 100)
        Me.picLogo.TabIndex = 7
        Me.picLogo.TabStop = False
        '
        'timRun
        '
        Me.timRun.Interval = 200
        '
        'OpenFile
        '
        Me.OpenFile.Filter = "(*.lcd)|*.lcd"
        '
        'timKolory
        '
        Me.timKolory.Interval = 10
        '
        'timShiftL
        '
        Me.timShiftL.Interval = 200
        '
        'timShiftR
        '
        Me.timShiftR.Interval = 200
        '
        'SaveFile
        '
        Me.SaveFile.Filter = "(*.lct)|*.lct"
        '
        'TGm9
        '
        Me.TGm9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TGm9.BackColor = System.Drawing.Color.Transparent
        Me.TGm9.Image = My.Resources.Resources.cgrom
        Me.TGm9.Location = New System.Drawing.Point(373, 77)
        Me.TGm9.Name = "TGm9"
        Me.TGm9.Size = New System.Drawing.Size(74, 17)
        Me.TGm9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TGm9.TabIndex = 105
        Me.TGm9.TabStop = False
        '
        'tbrClear
        '
        Me.tbrClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrClear.Image = CType(resources.GetObject("tbrClear.Image"), System.Drawing.Image)
        Me.tbrClear.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tbrClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrClear.Name = "tbrClear"
        Me.tbrClear.Size = New System.Drawing.Size(23, 36)
        Me.tbrClear.ToolTipText = "Nowy"
    End Sub

End Class
