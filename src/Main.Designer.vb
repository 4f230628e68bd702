Partial Class Main
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows.
    'Możesz ją zmodyfikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy jej modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.timMatrix = New System.Windows.Forms.Timer(Me.components)
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.aLabelProductName = New System.Windows.Forms.Label()
        Me.panRAM = New System.Windows.Forms.Panel()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.TabPage5Opcje = New System.Windows.Forms.TabPage()
        Me.picK0_1 = New System.Windows.Forms.PictureBox()
        Me.picK0_0 = New System.Windows.Forms.PictureBox()
        Me.picK_1 = New System.Windows.Forms.PictureBox()
        Me.picK_0 = New System.Windows.Forms.PictureBox()
        Me.grbLCD = New System.Windows.Forms.GroupBox()
        Me.rad2x8 = New System.Windows.Forms.RadioButton()
        Me.rad4x16 = New System.Windows.Forms.RadioButton()
        Me.rad2x40 = New System.Windows.Forms.RadioButton()
        Me.rad1x20 = New System.Windows.Forms.RadioButton()
        Me.rad2x20 = New System.Windows.Forms.RadioButton()
        Me.rad4x20 = New System.Windows.Forms.RadioButton()
        Me.rad1x16 = New System.Windows.Forms.RadioButton()
        Me.rad2x16 = New System.Windows.Forms.RadioButton()
        Me.picK3 = New System.Windows.Forms.PictureBox()
        Me.fileJęzyk = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.picK2 = New System.Windows.Forms.PictureBox()
        Me.picK1 = New System.Windows.Forms.PictureBox()
        Me.cbJęzyk = New System.Windows.Forms.ComboBox()
        Me.picK0 = New System.Windows.Forms.PictureBox()
        Me.grbSeting = New System.Windows.Forms.GroupBox()
        Me.chkKolory = New System.Windows.Forms.CheckBox()
        Me.panKolory = New System.Windows.Forms.Panel()
        Me.picKolor0 = New System.Windows.Forms.PictureBox()
        Me.picKolor1 = New System.Windows.Forms.PictureBox()
        Me.picKolor2 = New System.Windows.Forms.PictureBox()
        Me.picKolor3 = New System.Windows.Forms.PictureBox()
        Me.chkStatus = New System.Windows.Forms.CheckBox()
        Me.chkPamięć = New System.Windows.Forms.CheckBox()
        Me.chk5x11 = New System.Windows.Forms.CheckBox()
        Me.chkDźwięk = New System.Windows.Forms.CheckBox()
        Me.chkModyfikacja = New System.Windows.Forms.CheckBox()
        Me.lblJęzyk = New System.Windows.Forms.Label()
        Me.TabPage2Edytor = New System.Windows.Forms.TabPage()
        Me.TEm9 = New System.Windows.Forms.MenuStrip()
        Me.TSL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TEm8 = New System.Windows.Forms.MenuStrip()
        Me.TLL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkMatrix = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt0 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TGm8 = New System.Windows.Forms.PictureBox()
        Me.lblFileFound = New System.Windows.Forms.Label()
        Me.File = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.TGm7 = New System.Windows.Forms.PictureBox()
        Me.Drive = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox()
        Me.TGm6 = New System.Windows.Forms.PictureBox()
        Me.Folder = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox()
        Me.TGm5 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TGm3 = New System.Windows.Forms.TextBox()
        Me.TGm4 = New System.Windows.Forms.PictureBox()
        Me.TEm7 = New System.Windows.Forms.PictureBox()
        Me.TEm6 = New System.Windows.Forms.PictureBox()
        Me.TGm2 = New System.Windows.Forms.PictureBox()
        Me.TGm0 = New System.Windows.Forms.TextBox()
        Me.TGm1 = New System.Windows.Forms.PictureBox()
        Me.chkBlokada = New System.Windows.Forms.CheckBox()
        Me.TEm5 = New System.Windows.Forms.PictureBox()
        Me.TEm4 = New System.Windows.Forms.PictureBox()
        Me.TEm3 = New System.Windows.Forms.PictureBox()
        Me.TEm2 = New System.Windows.Forms.PictureBox()
        Me.TEm1 = New System.Windows.Forms.PictureBox()
        Me.TEm0 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TEe7 = New System.Windows.Forms.PictureBox()
        Me.TEe0 = New System.Windows.Forms.PictureBox()
        Me.TEe6 = New System.Windows.Forms.PictureBox()
        Me.TEe4 = New System.Windows.Forms.PictureBox()
        Me.TEe3 = New System.Windows.Forms.PictureBox()
        Me.TEe5 = New System.Windows.Forms.PictureBox()
        Me.TEe2 = New System.Windows.Forms.PictureBox()
        Me.PicMatryca = New System.Windows.Forms.PictureBox()
        Me.TEe1 = New System.Windows.Forms.PictureBox()
        Me.xButton = New System.Windows.Forms.Button()
        Me.TS = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage3Projekt = New System.Windows.Forms.TabPage()
        Me.TPg4 = New System.Windows.Forms.PictureBox()
        Me.TPg5 = New System.Windows.Forms.PictureBox()
        Me.chkSave = New System.Windows.Forms.CheckBox()
        Me.TPm10 = New System.Windows.Forms.PictureBox()
        Me.TPm5 = New System.Windows.Forms.Label()
        Me.grbGen = New System.Windows.Forms.GroupBox()
        Me.TPg3 = New System.Windows.Forms.Button()
        Me.TPg0 = New System.Windows.Forms.TextBox()
        Me.lblczas = New System.Windows.Forms.Label()
        Me.TPg1 = New System.Windows.Forms.Button()
        Me.TPg2 = New System.Windows.Forms.Button()
        Me.TPm7 = New System.Windows.Forms.TextBox()
        Me.TPm6 = New System.Windows.Forms.PictureBox()
        Me.TPm4 = New System.Windows.Forms.PictureBox()
        Me.TPm3 = New System.Windows.Forms.PictureBox()
        Me.TPm2 = New System.Windows.Forms.PictureBox()
        Me.TPm1 = New System.Windows.Forms.PictureBox()
        Me.TPm0 = New System.Windows.Forms.PictureBox()
        Me.lbl255 = New System.Windows.Forms.Label()
        Me.lbl32 = New System.Windows.Forms.Label()
        Me.lbl192 = New System.Windows.Forms.Label()
        Me.lbl64 = New System.Windows.Forms.Label()
        Me.lbl160 = New System.Windows.Forms.Label()
        Me.lbl96 = New System.Windows.Forms.Label()
        Me.lbl224 = New System.Windows.Forms.Label()
        Me.lbl128 = New System.Windows.Forms.Label()
        Me.lbl0 = New System.Windows.Forms.Label()
        Me.rad224 = New System.Windows.Forms.RadioButton()
        Me.rad192 = New System.Windows.Forms.RadioButton()
        Me.rad160 = New System.Windows.Forms.RadioButton()
        Me.rad128 = New System.Windows.Forms.RadioButton()
        Me.rad96 = New System.Windows.Forms.RadioButton()
        Me.rad64 = New System.Windows.Forms.RadioButton()
        Me.rad32 = New System.Windows.Forms.RadioButton()
        Me.rad0 = New System.Windows.Forms.RadioButton()
        Me.TPm8 = New System.Windows.Forms.CheckBox()
        Me.grbCGRAM = New System.Windows.Forms.GroupBox()
        Me.TPe7 = New System.Windows.Forms.PictureBox()
        Me.TPe6 = New System.Windows.Forms.PictureBox()
        Me.TPe5 = New System.Windows.Forms.PictureBox()
        Me.TPe4 = New System.Windows.Forms.PictureBox()
        Me.TPe3 = New System.Windows.Forms.PictureBox()
        Me.TPe2 = New System.Windows.Forms.PictureBox()
        Me.TPe1 = New System.Windows.Forms.PictureBox()
        Me.TPe0 = New System.Windows.Forms.PictureBox()
        Me.TPc7 = New System.Windows.Forms.PictureBox()
        Me.TPc6 = New System.Windows.Forms.PictureBox()
        Me.TPc5 = New System.Windows.Forms.PictureBox()
        Me.TPc4 = New System.Windows.Forms.PictureBox()
        Me.TPc3 = New System.Windows.Forms.PictureBox()
        Me.TPc2 = New System.Windows.Forms.PictureBox()
        Me.TPc1 = New System.Windows.Forms.PictureBox()
        Me.TPc0 = New System.Windows.Forms.PictureBox()
        Me.TpanCG = New System.Windows.Forms.TableLayoutPanel()
        Me.tpanCG_wsk = New System.Windows.Forms.TableLayoutPanel()
        Me.TpanCGRAM = New System.Windows.Forms.TableLayoutPanel()
        Me.panTXT = New System.Windows.Forms.Panel()
        Me.TabPage4AVR = New System.Windows.Forms.TabPage()
        Me.MenuCPU = New System.Windows.Forms.MenuStrip()
        Me.TC = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC111 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC121 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC122 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC123 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC124 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC131 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC132 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC133 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC134 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC135 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC136 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC137 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC138 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC139 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC13A = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC13B = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC13C = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC141 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC142 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC143 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC144 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC145 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC146 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC147 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC148 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC151 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC161 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC162 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC163 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC164 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC165 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC166 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC167 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC171 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC172 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC173 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC174 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC181 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC182 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC311 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC321 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC322 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC323 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC331 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC332 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC333 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC341 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC342 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC411 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC421 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC431 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC511 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC512 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC513 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC514 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC611 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC612 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC211 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC212 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC213 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC214 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC221 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC222 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC223 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC224 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC225 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC226 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC227 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC231 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC232 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC233 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC241 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC242 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC243 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC71 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TC711 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP = New System.Windows.Forms.MenuStrip()
        Me.TP = New System.Windows.Forms.ToolStripMenuItem()
        Me.TP1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TP2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TP3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TP4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TP5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TP6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuF = New System.Windows.Forms.MenuStrip()
        Me.TF = New System.Windows.Forms.ToolStripMenuItem()
        Me.TF1 = New System.Windows.Forms.ToolStripTextBox()
        Me.panASM = New System.Windows.Forms.Panel()
        Me.txtASM = New System.Windows.Forms.TextBox()
        Me.MenuD = New System.Windows.Forms.MenuStrip()
        Me.TD = New System.Windows.Forms.ToolStripMenuItem()
        Me.TD2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TD1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TD0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblCPU = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage6Info = New System.Windows.Forms.TabPage()
        Me.lblAllRights = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.grbInfo = New System.Windows.Forms.GroupBox()
        Me.lblKontakt = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.lblHome = New System.Windows.Forms.Label()
        Me.lblHomepage = New System.Windows.Forms.Label()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblTrans = New System.Windows.Forms.Label()
        Me.lblWWW = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.timRun = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.timKolory = New System.Windows.Forms.Timer(Me.components)
        Me.timShiftL = New System.Windows.Forms.Timer(Me.components)
        Me.timShiftR = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.timWczytajLCT = New System.Windows.Forms.Timer(Me.components)
        Me.TGm9 = New System.Windows.Forms.PictureBox()
        Me.tbrClear = New System.Windows.Forms.ToolStripButton()
        Me.tbrRed = New System.Windows.Forms.ToolStripButton()
        Me.tbrBlue = New System.Windows.Forms.ToolStripButton()
        Me.tbrUpperCase = New System.Windows.Forms.ToolStripButton()
        Me.tbrHelpAbout = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SaveFileASM = New System.Windows.Forms.SaveFileDialog()
        Me.TabPage1Plik = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.xPanel = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.FileListBox1 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.DriveListBox1 = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.DirListBox1 = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chk0x = New System.Windows.Forms.CheckBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rdbBin = New System.Windows.Forms.RadioButton()
        Me.rdbDec = New System.Windows.Forms.RadioButton()
        Me.rdbHex = New System.Windows.Forms.RadioButton()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.xButton1 = New System.Windows.Forms.Button()
        Me.AssemblerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnW_prawo = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.MenuStrip3 = New System.Windows.Forms.MenuStrip()
        Me.MenuStrip4 = New System.Windows.Forms.MenuStrip()
        Me.MenuStrip5 = New System.Windows.Forms.MenuStrip()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.MenuStrip6 = New System.Windows.Forms.MenuStrip()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.FileListBox2 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Status.SuspendLayout()
        Me.TabPage5Opcje.SuspendLayout()
        CType(Me.picK0_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK0_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbLCD.SuspendLayout()
        CType(Me.picK3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeting.SuspendLayout()
        Me.panKolory.SuspendLayout()
        CType(Me.picKolor0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKolor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKolor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKolor3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2Edytor.SuspendLayout()
        Me.TEm9.SuspendLayout()
        Me.TEm8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TGm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TGm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TGm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TGm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TGm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TGm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TGm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEm0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.TEe7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEe0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEe6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEe4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEe3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEe5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMatryca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEe1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabPage3Projekt.SuspendLayout()
        CType(Me.TPg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPg5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPm10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbGen.SuspendLayout()
        CType(Me.TPm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPm0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbCGRAM.SuspendLayout()
        CType(Me.TPe7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPe6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPe5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPe4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPe3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPe0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPc7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPc6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPc5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPc0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4AVR.SuspendLayout()
        Me.MenuCPU.SuspendLayout()
        Me.MenuP.SuspendLayout()
        Me.MenuF.SuspendLayout()
        Me.panASM.SuspendLayout()
        Me.MenuD.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6Info.SuspendLayout()
        Me.grbInfo.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TGm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1Plik.SuspendLayout()
        Me.xPanel.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timMatrix
        '
        Me.timMatrix.Interval = 400
        '
        'LabelProductName
        '
        Me.LabelProductName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelProductName.Location = New System.Drawing.Point(10, 10)
        Me.LabelProductName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelProductName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(0, 17)
        Me.LabelProductName.TabIndex = 0
        Me.LabelProductName.Text = "Product Name"
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aLabelProductName
        '
        Me.aLabelProductName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aLabelProductName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.aLabelProductName.Location = New System.Drawing.Point(182, 0)
        Me.aLabelProductName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.aLabelProductName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.aLabelProductName.Name = "aLabelProductName"
        Me.aLabelProductName.Size = New System.Drawing.Size(0, 17)
        Me.aLabelProductName.TabIndex = 0
        Me.aLabelProductName.Text = "Product Name"
        Me.aLabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panRAM
        '
        Me.panRAM.AutoScroll = True
        Me.panRAM.BackColor = System.Drawing.SystemColors.Control
        Me.panRAM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panRAM.Cursor = System.Windows.Forms.Cursors.Default
        Me.panRAM.Location = New System.Drawing.Point(0, 2)
        Me.panRAM.Name = "panRAM"
        Me.panRAM.Size = New System.Drawing.Size(450, 72)
        Me.panRAM.TabIndex = 77
        '
        'Status
        '
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.Status.Location = New System.Drawing.Point(0, 520)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(450, 22)
        Me.Status.TabIndex = 78
        Me.Status.Text = "StatusStrip1"
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(43, 17)
        Me.lblStatus.Text = "gotowe"
        '
        'TabPage5Opcje
        '
        Me.TabPage5Opcje.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5Opcje.Controls.Add(Me.picK0_1)
        Me.TabPage5Opcje.Controls.Add(Me.picK0_0)
        Me.TabPage5Opcje.Controls.Add(Me.picK_1)
        Me.TabPage5Opcje.Controls.Add(Me.picK_0)
        Me.TabPage5Opcje.Controls.Add(Me.grbLCD)
        Me.TabPage5Opcje.Controls.Add(Me.picK3)
        Me.TabPage5Opcje.Controls.Add(Me.fileJęzyk)
        Me.TabPage5Opcje.Controls.Add(Me.picK2)
        Me.TabPage5Opcje.Controls.Add(Me.picK1)
        Me.TabPage5Opcje.Controls.Add(Me.cbJęzyk)
        Me.TabPage5Opcje.Controls.Add(Me.picK0)
        Me.TabPage5Opcje.Controls.Add(Me.grbSeting)
        Me.TabPage5Opcje.Controls.Add(Me.lblJęzyk)
        Me.TabPage5Opcje.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5Opcje.Name = "TabPage5Opcje"
        Me.TabPage5Opcje.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5Opcje.Size = New System.Drawing.Size(442, 444)
        Me.TabPage5Opcje.TabIndex = 7
        Me.TabPage5Opcje.Text = "OPCJE    "
        '
        'picK0_1
        '
        Me.picK0_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.picK0_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picK0_1.Location = New System.Drawing.Point(343, 403)
        Me.picK0_1.Margin = New System.Windows.Forms.Padding(0)
        Me.picK0_1.Name = "picK0_1"
        Me.picK0_1.Size = New System.Drawing.Size(10, 10)
        Me.picK0_1.TabIndex = 130
        Me.picK0_1.TabStop = False
        Me.picK0_1.Visible = False
        '
        'picK0_0
        '
        Me.picK0_0.BackColor = System.Drawing.Color.LightGray
        Me.picK0_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picK0_0.Location = New System.Drawing.Point(343, 391)
        Me.picK0_0.Margin = New System.Windows.Forms.Padding(0)
        Me.picK0_0.Name = "picK0_0"
        Me.picK0_0.Size = New System.Drawing.Size(10, 10)
        Me.picK0_0.TabIndex = 129
        Me.picK0_0.TabStop = False
        Me.picK0_0.Visible = False
        '
        'picK_1
        '
        Me.picK_1.BackColor = System.Drawing.Color.Black
        Me.picK_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picK_1.Location = New System.Drawing.Point(332, 403)
        Me.picK_1.Margin = New System.Windows.Forms.Padding(0)
        Me.picK_1.Name = "picK_1"
        Me.picK_1.Size = New System.Drawing.Size(10, 10)
        Me.picK_1.TabIndex = 11
        Me.picK_1.TabStop = False
        Me.picK_1.Visible = False
        '
        'picK_0
        '
        Me.picK_0.BackColor = System.Drawing.Color.LightSkyBlue
        Me.picK_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picK_0.Location = New System.Drawing.Point(332, 391)
        Me.picK_0.Margin = New System.Windows.Forms.Padding(0)
        Me.picK_0.Name = "picK_0"
        Me.picK_0.Size = New System.Drawing.Size(10, 10)
        Me.picK_0.TabIndex = 10
        Me.picK_0.TabStop = False
        Me.picK_0.Visible = False
        '
        'grbLCD
        '
        Me.grbLCD.Controls.Add(Me.rad2x8)
        Me.grbLCD.Controls.Add(Me.rad4x16)
        Me.grbLCD.Controls.Add(Me.rad2x40)
        Me.grbLCD.Controls.Add(Me.rad1x20)
        Me.grbLCD.Controls.Add(Me.rad2x20)
        Me.grbLCD.Controls.Add(Me.rad4x20)
        Me.grbLCD.Controls.Add(Me.rad1x16)
        Me.grbLCD.Controls.Add(Me.rad2x16)
        Me.grbLCD.Location = New System.Drawing.Point(28, 50)
        Me.grbLCD.Name = "grbLCD"
        Me.grbLCD.Size = New System.Drawing.Size(386, 72)
        Me.grbLCD.TabIndex = 128
        Me.grbLCD.TabStop = False
        Me.grbLCD.Text = " LCD "
        '
        'rad2x8
        '
        Me.rad2x8.AutoSize = True
        Me.rad2x8.Location = New System.Drawing.Point(124, 19)
        Me.rad2x8.Name = "rad2x8"
        Me.rad2x8.Size = New System.Drawing.Size(48, 17)
        Me.rad2x8.TabIndex = 2
        Me.rad2x8.TabStop = True
        Me.rad2x8.Text = "2 x 8"
        Me.rad2x8.UseVisualStyleBackColor = True
        '
        'rad4x16
        '
        Me.rad4x16.AutoSize = True
        Me.rad4x16.Location = New System.Drawing.Point(306, 19)
        Me.rad4x16.Name = "rad4x16"
        Me.rad4x16.Size = New System.Drawing.Size(54, 17)
        Me.rad4x16.TabIndex = 6
        Me.rad4x16.TabStop = True
        Me.rad4x16.Text = "4 x 16"
        Me.rad4x16.UseVisualStyleBackColor = True
        '
        'rad2x40
        '
        Me.rad2x40.AutoSize = True
        Me.rad2x40.Location = New System.Drawing.Point(214, 44)
        Me.rad2x40.Name = "rad2x40"
        Me.rad2x40.Size = New System.Drawing.Size(54, 17)
        Me.rad2x40.TabIndex = 5
        Me.rad2x40.TabStop = True
        Me.rad2x40.Text = "2 x 40"
        Me.rad2x40.UseVisualStyleBackColor = True
        '
        'rad1x20
        '
        Me.rad1x20.AutoSize = True
        Me.rad1x20.Location = New System.Drawing.Point(30, 44)
        Me.rad1x20.Name = "rad1x20"
        Me.rad1x20.Size = New System.Drawing.Size(54, 17)
        Me.rad1x20.TabIndex = 1
        Me.rad1x20.TabStop = True
        Me.rad1x20.Text = "1 x 20"
        Me.rad1x20.UseVisualStyleBackColor = True
        '
        'rad2x20
        '
        Me.rad2x20.AutoSize = True
        Me.rad2x20.Location = New System.Drawing.Point(214, 19)
        Me.rad2x20.Name = "rad2x20"
        Me.rad2x20.Size = New System.Drawing.Size(54, 17)
        Me.rad2x20.TabIndex = 4
        Me.rad2x20.TabStop = True
        Me.rad2x20.Text = "2 x 20"
        Me.rad2x20.UseVisualStyleBackColor = True
        '
        'rad4x20
        '
        Me.rad4x20.AutoSize = True
        Me.rad4x20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rad4x20.Location = New System.Drawing.Point(306, 44)
        Me.rad4x20.Name = "rad4x20"
        Me.rad4x20.Size = New System.Drawing.Size(54, 17)
        Me.rad4x20.TabIndex = 7
        Me.rad4x20.Text = "4 x 20"
        Me.rad4x20.UseVisualStyleBackColor = True
        '
        'rad1x16
        '
        Me.rad1x16.AutoSize = True
        Me.rad1x16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rad1x16.Location = New System.Drawing.Point(30, 19)
        Me.rad1x16.Name = "rad1x16"
        Me.rad1x16.Size = New System.Drawing.Size(54, 17)
        Me.rad1x16.TabIndex = 0
        Me.rad1x16.Text = "1 x 16"
        Me.rad1x16.UseVisualStyleBackColor = True
        '
        'rad2x16
        '
        Me.rad2x16.AutoSize = True
        Me.rad2x16.Checked = True
        Me.rad2x16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rad2x16.Location = New System.Drawing.Point(124, 44)
        Me.rad2x16.Name = "rad2x16"
        Me.rad2x16.Size = New System.Drawing.Size(54, 17)
        Me.rad2x16.TabIndex = 3
        Me.rad2x16.TabStop = True
        Me.rad2x16.Text = "2 x 16"
        Me.rad2x16.UseVisualStyleBackColor = True
        '
        'picK3
        '
        Me.picK3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.picK3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picK3.Location = New System.Drawing.Point(332, 413)
        Me.picK3.Margin = New System.Windows.Forms.Padding(0)
        Me.picK3.Name = "picK3"
        Me.picK3.Size = New System.Drawing.Size(10, 10)
        Me.picK3.TabIndex = 9
        Me.picK3.TabStop = False
        Me.picK3.Visible = False
        '
        'fileJęzyk
        '
        Me.fileJęzyk.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.fileJęzyk.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fileJęzyk.ForeColor = System.Drawing.Color.Navy
        Me.fileJęzyk.FormattingEnabled = True
        Me.fileJęzyk.Location = New System.Drawing.Point(28, 14)
        Me.fileJęzyk.Name = "fileJęzyk"
        Me.fileJęzyk.Pattern = "*.ini"
        Me.fileJęzyk.Size = New System.Drawing.Size(70, 18)
        Me.fileJęzyk.TabIndex = 27
        Me.fileJęzyk.Visible = False
        '
        'picK2
        '
        Me.picK2.BackColor = System.Drawing.Color.LightBlue
        Me.picK2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picK2.Location = New System.Drawing.Point(321, 413)
        Me.picK2.Margin = New System.Windows.Forms.Padding(0)
        Me.picK2.Name = "picK2"
        Me.picK2.Size = New System.Drawing.Size(10, 10)
        Me.picK2.TabIndex = 8
        Me.picK2.TabStop = False
        Me.picK2.Visible = False
        '
        'picK1
        '
        Me.picK1.BackColor = System.Drawing.Color.Black
        Me.picK1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picK1.Location = New System.Drawing.Point(321, 403)
        Me.picK1.Margin = New System.Windows.Forms.Padding(0)
        Me.picK1.Name = "picK1"
        Me.picK1.Size = New System.Drawing.Size(10, 10)
        Me.picK1.TabIndex = 7
        Me.picK1.TabStop = False
        Me.picK1.Visible = False
        '
        'cbJęzyk
        '
        Me.cbJęzyk.FormattingEnabled = True
        Me.cbJęzyk.Location = New System.Drawing.Point(308, 14)
        Me.cbJęzyk.Name = "cbJęzyk"
        Me.cbJęzyk.Size = New System.Drawing.Size(106, 21)
        Me.cbJęzyk.TabIndex = 127
        '
        'picK0
        '
        Me.picK0.BackColor = System.Drawing.Color.LightSkyBlue
        Me.picK0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picK0.Location = New System.Drawing.Point(321, 391)
        Me.picK0.Margin = New System.Windows.Forms.Padding(0)
        Me.picK0.Name = "picK0"
        Me.picK0.Size = New System.Drawing.Size(10, 10)
        Me.picK0.TabIndex = 6
        Me.picK0.TabStop = False
        Me.picK0.Visible = False
        '
        'grbSeting
        '
        Me.grbSeting.Controls.Add(Me.chkKolory)
        Me.grbSeting.Controls.Add(Me.panKolory)
        Me.grbSeting.Controls.Add(Me.chkStatus)
        Me.grbSeting.Controls.Add(Me.chkPamięć)
        Me.grbSeting.Controls.Add(Me.chk5x11)
        Me.grbSeting.Controls.Add(Me.chkDźwięk)
        Me.grbSeting.Controls.Add(Me.chkModyfikacja)
        Me.grbSeting.Location = New System.Drawing.Point(28, 142)
        Me.grbSeting.Name = "grbSeting"
        Me.grbSeting.Size = New System.Drawing.Size(386, 246)
        Me.grbSeting.TabIndex = 0
        Me.grbSeting.TabStop = False
        '
        'chkKolory
        '
        Me.chkKolory.AutoSize = True
        Me.chkKolory.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkKolory.Location = New System.Drawing.Point(239, 213)
        Me.chkKolory.Name = "chkKolory"
        Me.chkKolory.Size = New System.Drawing.Size(121, 18)
        Me.chkKolory.TabIndex = 5
        Me.chkKolory.Text = "Kolory użytkownika"
        Me.chkKolory.UseVisualStyleBackColor = True
        '
        'panKolory
        '
        Me.panKolory.Controls.Add(Me.picKolor0)
        Me.panKolory.Controls.Add(Me.picKolor1)
        Me.panKolory.Controls.Add(Me.picKolor2)
        Me.panKolory.Controls.Add(Me.picKolor3)
        Me.panKolory.Location = New System.Drawing.Point(242, 35)
        Me.panKolory.Name = "panKolory"
        Me.panKolory.Size = New System.Drawing.Size(130, 160)
        Me.panKolory.TabIndex = 4
        '
        'picKolor0
        '
        Me.picKolor0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picKolor0.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.picKolor0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picKolor0.Image = My.Resources.Resources.pix0
        Me.picKolor0.Location = New System.Drawing.Point(30, 30)
        Me.picKolor0.Margin = New System.Windows.Forms.Padding(0)
        Me.picKolor0.Name = "picKolor0"
        Me.picKolor0.Size = New System.Drawing.Size(50, 40)
        Me.picKolor0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picKolor0.TabIndex = 5
        Me.picKolor0.TabStop = False
        '
        'picKolor1
        '
        Me.picKolor1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picKolor1.BackColor = System.Drawing.Color.Black
        Me.picKolor1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picKolor1.Image = My.Resources.Resources.pix1
        Me.picKolor1.Location = New System.Drawing.Point(30, 70)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
