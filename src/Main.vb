<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field here compiles into a property. Assigning it a new control
    ''' detaches every Handles-clause handler from the old instance and attaches it to the new one,
    ''' and assigning Nothing leaves those handlers with no source. Because the fields are Friend,
    ''' any code in the same assembly can reach or replace these controls, not only Main.
    ''' </summary>
    Friend WithEvents TL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' lblJęzyk and cbJęzyk contain the non-ASCII letter ę, which Visual Basic accepts in
    ''' identifiers. Every reference must spell it exactly, and the source file must be saved in an
    ''' encoding that keeps the character, or the names stop matching.
    ''' </summary>
    Friend WithEvents lblJęzyk As System.Windows.Forms.Label
    ''' <summary>
    ''' While no entry is chosen, a ComboBox reports SelectedIndex as -1 and SelectedItem as
    ''' Nothing. Code that reads the choice has to handle that state, for example before the user
    ''' has picked anything.
    ''' </summary>
    Friend WithEvents cbJęzyk As System.Windows.Forms.ComboBox
    Friend WithEvents lblKontakt As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Enabled to False on a GroupBox disables every control inside it without changing
    ''' their own Enabled values. Re-enabling the box restores them as they were.
    ''' </summary>
    Friend WithEvents grbLCD As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons clear each other only within the same parent container. These display-size
    ''' choices exclude one another only while they share one parent, and moving one to another
    ''' panel or group box lets two stay checked at once.
    ''' </summary>
    Friend WithEvents rad2x8 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Checking one RadioButton of a group raises CheckedChanged twice: once on the newly checked
    ''' button with Checked True, and once on the button it clears with Checked False. A handler
    ''' shared by these buttons has to test Checked to act once per change.
    ''' </summary>
    Friend WithEvents rad4x16 As System.Windows.Forms.RadioButton
    Friend WithEvents rad2x40 As System.Windows.Forms.RadioButton
    Friend WithEvents rad1x20 As System.Windows.Forms.RadioButton
    Friend WithEvents rad2x20 As System.Windows.Forms.RadioButton
    Friend WithEvents rad4x20 As System.Windows.Forms.RadioButton
    Friend WithEvents rad1x16 As System.Windows.Forms.RadioButton
    Friend WithEvents rad2x16 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A Panel clips its children to its client area. A child placed outside that area stays in
    ''' Controls but is not shown unless AutoScroll lets the user scroll to it.
    ''' </summary>
    Friend WithEvents panTXT As System.Windows.Forms.Panel
    ''' <summary>
    ''' Controls that share a name prefix are not all one type. TPm8 is a CheckBox, TPm7 a TextBox
    ''' and TPm5 a Label, while the other TPm controls are PictureBoxes. Code that walks these by
    ''' name and casts them to PictureBox throws InvalidCastException on those three.
    ''' </summary>
    Friend WithEvents TPm8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A SaveFileDialog instance keeps its FileName between ShowDialog calls, so a second save
    ''' through SaveFile starts from the previous name unless code resets it. ShowDialog returns
    ''' DialogResult.Cancel when the user closes it without choosing, and FileName is then left as
    ''' it was.
    ''' </summary>
    Friend WithEvents SaveFile As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' rad0 is declared apart from rad32 to rad224, and lbl255 comes after rad32. The order of
    ''' fields in this file has no effect on layout, tab order or which button starts checked; the
    ''' designer sets all of these through control properties.
    ''' </summary>
    Friend WithEvents rad0 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl224 As System.Windows.Forms.Label
    Friend WithEvents lbl192 As System.Windows.Forms.Label
    Friend WithEvents lbl160 As System.Windows.Forms.Label
    Friend WithEvents lbl128 As System.Windows.Forms.Label
    Friend WithEvents lbl96 As System.Windows.Forms.Label
    Friend WithEvents lbl64 As System.Windows.Forms.Label
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents lbl0 As System.Windows.Forms.Label
    Friend WithEvents rad224 As System.Windows.Forms.RadioButton
    Friend WithEvents rad192 As System.Windows.Forms.RadioButton
    Friend WithEvents rad160 As System.Windows.Forms.RadioButton
    Friend WithEvents rad128 As System.Windows.Forms.RadioButton
    Friend WithEvents rad96 As System.Windows.Forms.RadioButton
    Friend WithEvents rad64 As System.Windows.Forms.RadioButton
    Friend WithEvents rad32 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl255 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the image it replaces. When code
    ''' swaps images in TGm9 or the other picture boxes repeatedly, each old bitmap keeps its GDI
    ''' resources until it is disposed or finalized.
    ''' </summary>
    Friend WithEvents TGm9 As System.Windows.Forms.PictureBox
    Friend WithEvents TPm6 As System.Windows.Forms.PictureBox
    Friend WithEvents TPm4 As System.Windows.Forms.PictureBox
    Friend WithEvents TPm3 As System.Windows.Forms.PictureBox
    Friend WithEvents TPm2 As System.Windows.Forms.PictureBox
    Friend WithEvents TPm0 As System.Windows.Forms.PictureBox
    Friend WithEvents TPm7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Label with AutoSize on grows and shrinks with its Text, so a longer string can extend over
    ''' neighbouring controls. With AutoSize off, the text is clipped at the label's bounds.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblCPU As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtPort holds text, not a number. CInt or Integer.Parse on its contents throws when the text
    ''' is not a valid integer, while Integer.TryParse returns False instead, so any numeric reading
    ''' has to cope with whatever the user typed.
    ''' </summary>
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtF is likewise only a string. CDbl and Double.Parse follow the current culture, so a
    ''' decimal separator that is valid in one locale fails, or is read differently, in another.
    ''' </summary>
    Friend WithEvents txtF As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Main declares nine MenuStrips: MenuD, MenuP, MenuStrip2 to MenuStrip6, TEm8 and TEm9. The
    ''' form's MainMenuStrip property can name at most one of them, and only that one takes Alt-key
    ''' activation and MDI menu merging. The rest behave as ordinary controls in their containers.
    ''' </summary>
    Friend WithEvents MenuD As System.Windows.Forms.MenuStrip
    Friend WithEvents TD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuP As System.Windows.Forms.MenuStrip
    Friend WithEvents TP As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripMenuItem toggles its own Checked state on click only when CheckOnClick is set.
    ''' With it off, code that marks one of TP1 to TP6 as chosen must set and clear Checked itself.
    ''' </summary>
    Friend WithEvents TP1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TP2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TP3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TP4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TP5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TP6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TD1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TD2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' In txtASM, MaxLength limits only what the user types, 32767 characters by default; text
    ''' assigned to Text from code is not cut to that length. When Multiline is on, Lines splits
    ''' Text at line breaks into a fresh array, so changing an element of that array does not change
    ''' the box.
    ''' </summary>
    Friend WithEvents txtASM As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SaveFileASM is a separate instance from SaveFile. Its Filter, DefaultExt and FileName
    ''' settings therefore never leak into the dialog used for other saves, and the reverse holds as
    ''' well.
    ''' </summary>
    Friend WithEvents SaveFileASM As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEe7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' txt0 to txt7 are declared out of numeric order. Neither this order nor the names decide
    ''' their position in a parent's Controls collection, which follows the order they were added,
    ''' so code that walks them as a sequence has to look each one up by name.
    ''' </summary>
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt0 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' With ThreeState on, a CheckBox in the Indeterminate state still reports Checked as True.
    ''' Code that must tell all three states apart has to read CheckState.
    ''' </summary>
    Friend WithEvents chkMatrix As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Controls on a TabPage that is not selected report Visible as False even when their own
    ''' Visible is True, because Visible reads through the parent chain. Their window handles may
    ''' also not exist until the page is first shown.
    ''' </summary>
    Friend WithEvents TabPage1Plik As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents xPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, that is, when it and its
    ''' parents are visible and enabled. Otherwise the call does nothing.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DriveListBox1, DirListBox1 and FileListBox1 come from
    ''' Microsoft.VisualBasic.Compatibility.VB6, so the project needs that assembly reference. The
    ''' three boxes do not follow one another by themselves: each keeps its own Drive or Path until
    ''' code copies the value across.
    ''' </summary>
    Friend WithEvents FileListBox1 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents DriveListBox1 As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents DirListBox1 As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A TableLayoutPanel holds at most one control per cell. Adding a control to a full panel
    ''' whose GrowStyle is FixedSize throws ArgumentException, while the default AddRows appends a
    ''' new row instead.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' CheckedChanged fires when code sets Checked as well as when the user clicks. Setting Checked
    ''' to the value it already has raises nothing.
    ''' </summary>
    Friend WithEvents chk0x As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' rdbBin, rdbDec and rdbHex follow the same container rule. They exclude each other only while
    ''' they sit in the same parent.
    ''' </summary>
    Friend WithEvents rdbBin As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDec As System.Windows.Forms.RadioButton
    Friend WithEvents rdbHex As System.Windows.Forms.RadioButton
    Friend WithEvents btnW_prawo As System.Windows.Forms.Button
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents AssemblerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xButton1 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' A RadioButton with AutoCheck off neither checks itself on click nor clears its siblings.
    ''' Code must then set Checked for every button of the set, RadioButton1 to RadioButton16
    ''' included.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip3 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuStrip4 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuStrip5 As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip6 As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' FileListBox2 is a second, independent FileListBox. Its Path and Pattern have no link to
    ''' FileListBox1's, so changing one leaves the other's listing as it was.
    ''' </summary>
    Friend WithEvents FileListBox2 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' With DropDownStyle set to DropDown, ComboBox1's Text can hold a typed value that matches no
    ''' item. SelectedIndex is then -1 while Text is not empty, so reading the choice from Text and
    ''' reading it from SelectedIndex can disagree.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents xButton As System.Windows.Forms.Button
    Friend WithEvents TD0 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A PictureBox cannot be selected and takes no focus through Tab or a click. Key presses made
    ''' while the pointer is over picK0_0 or picK0_1 go to whichever control holds the focus.
    ''' </summary>
    Friend WithEvents picK0_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picK0_0 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Clicking a ToolStripMenuItem that has DropDownItems raises its Click event as well as
    ''' opening the submenu. A Click handler on such a parent item therefore runs each time the
    ''' submenu is opened with the mouse.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' TEm8 and TEm9 are MenuStrips, unlike TEm0 to TEm7, which are PictureBoxes. A cast to
    ''' PictureBox by the TEm prefix fails for these two.
    ''' </summary>
    Friend WithEvents TEm9 As System.Windows.Forms.MenuStrip
    Friend WithEvents TSL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEm8 As System.Windows.Forms.MenuStrip
    Friend WithEvents TLL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem

#Region " Dane Publiczne,Private oraz zdarzenia wyk. "


    ''' <summary>
    ''' A Byte holds only 0 to 255. Unless integer overflow checks are turned off for the project,
    ''' converting a larger key code into it throws OverflowException rather than wrapping around,
    ''' so a wider value must be range-checked before it is stored here.
    ''' </summary>
    Private klawisz As Byte  'Wciśnięty klawisz 
    ''' <summary>
    ''' matrix has no initializer. If matryca is a class, the field stays Nothing until it is
    ''' assigned, and member access before then throws NullReferenceException. If matryca is a
    ''' structure, the field starts with each of its fields at its default.
    ''' </summary>
    Private matrix As matryca

#Region "Matryca w timMatrix_Tick"
    ''' <summary>
    ''' Point is a structure, so this field starts at (0, 0) and an assignment copies the value.
    ''' Changing X or Y on a copy taken from here leaves the field itself unchanged.
    ''' </summary>
    Private mouseOffset As Point
#End Region
#End Region
End Class
