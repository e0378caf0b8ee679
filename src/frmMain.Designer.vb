<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.lbllevel = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSORCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.txtblade = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblstrcout = New System.Windows.Forms.Label()
        Me.lblendcout = New System.Windows.Forms.Label()
        Me.lblintcout = New System.Windows.Forms.Label()
        Me.lblagicout = New System.Windows.Forms.Label()
        Me.lblpercout = New System.Windows.Forms.Label()
        Me.lblspdcout = New System.Windows.Forms.Label()
        Me.lblwilcout = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.lblbonper = New System.Windows.Forms.Label()
        Me.lblbonspd = New System.Windows.Forms.Label()
        Me.lblbonwil = New System.Windows.Forms.Label()
        Me.lblbonagi = New System.Windows.Forms.Label()
        Me.lblbonint = New System.Windows.Forms.Label()
        Me.lblbonend = New System.Windows.Forms.Label()
        Me.lblbonstr = New System.Windows.Forms.Label()
        Me.cmdmajbtn = New System.Windows.Forms.Button()
        Me.barlvlprog = New System.Windows.Forms.ProgressBar()
        Me.lbllvlprogress = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbllevel
        '
        Me.lbllevel.AutoSize = True
        Me.lbllevel.Location = New System.Drawing.Point(1, 41)
        Me.lbllevel.Name = "lbllevel"
        Me.lbllevel.Size = New System.Drawing.Size(36, 13)
        Me.lbllevel.TabIndex = 0
        Me.lbllevel.Text = "Level:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(752, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.ResetToolStripMenuItem.Text = "Reset"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSORCalc})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'mnuSORCalc
        '
        Me.mnuSORCalc.Name = "mnuSORCalc"
        Me.mnuSORCalc.Size = New System.Drawing.Size(172, 22)
        Me.mnuSORCalc.Text = "Shade Of Revenant"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(532, 110)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 13
        Me.TextBox1.Text = "Acrobatics: "
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(320, 136)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 18
        Me.TextBox2.Text = "Marksmanship: "
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(426, 136)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 19
        Me.TextBox3.Text = "Illusion: "
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(2, 136)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 15
        Me.TextBox4.Text = "H2H: "
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(108, 136)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 16
        Me.TextBox5.Text = "Heavy Armor: "
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(320, 110)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 11
        Me.TextBox6.Text = "Sneak: "
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(426, 110)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 12
        Me.TextBox7.Text = "Speech: "
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(2, 110)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 8
        Me.TextBox8.Text = "Blunt: "
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(108, 110)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 9
        Me.TextBox9.Text = "Block: "
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(532, 136)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 20
        Me.TextBox10.Text = "Light Armor: "
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(426, 84)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 5
        Me.TextBox11.Text = "Merchantile: "
        '
        'txtblade
        '
        Me.txtblade.Location = New System.Drawing.Point(2, 84)
        Me.txtblade.Name = "txtblade"
        Me.txtblade.Size = New System.Drawing.Size(100, 20)
        Me.txtblade.TabIndex = 1
        Me.txtblade.Text = "Blade: "
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(108, 84)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 2
        Me.TextBox13.Text = "Armorer: "
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(532, 84)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 6
        Me.TextBox14.Text = "Athletics: "
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(320, 84)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 4
        Me.TextBox15.Text = "Security: "
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(638, 136)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 21
        Me.TextBox16.Text = "Restoration: "
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(638, 110)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 14
        Me.TextBox17.Text = "Destruction: "
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(638, 84)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 7
        Me.TextBox18.Text = "Alteration: "
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(214, 136)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 17
        Me.TextBox19.Text = "Mystic: "
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(214, 110)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 10
        Me.TextBox20.Text = "Conj: "
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(214, 84)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 3
        Me.TextBox21.Text = "Alchemy: "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Strength"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(105, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Endurance"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(529, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Speed"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(317, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Agility"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(423, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Personality"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(211, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Intelligence"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(635, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Willpower"
        '
        'lblstrcout
        '
        Me.lblstrcout.AutoSize = True
        Me.lblstrcout.Location = New System.Drawing.Point(31, 159)
        Me.lblstrcout.Name = "lblstrcout"
        Me.lblstrcout.Size = New System.Drawing.Size(42, 13)
        Me.lblstrcout.TabIndex = 24
        Me.lblstrcout.Text = "StrTree"
        '
        'lblendcout
        '
        Me.lblendcout.AutoSize = True
        Me.lblendcout.Location = New System.Drawing.Point(137, 159)
        Me.lblendcout.Name = "lblendcout"
        Me.lblendcout.Size = New System.Drawing.Size(39, 13)
        Me.lblendcout.TabIndex = 25
        Me.lblendcout.Text = "Label9"
        '
        'lblintcout
        '
        Me.lblintcout.AutoSize = True
        Me.lblintcout.Location = New System.Drawing.Point(244, 159)
        Me.lblintcout.Name = "lblintcout"
        Me.lblintcout.Size = New System.Drawing.Size(45, 13)
        Me.lblintcout.TabIndex = 26
        Me.lblintcout.Text = "Label10"
        '
        'lblagicout
        '
        Me.lblagicout.AutoSize = True
        Me.lblagicout.Location = New System.Drawing.Point(352, 159)
        Me.lblagicout.Name = "lblagicout"
        Me.lblagicout.Size = New System.Drawing.Size(45, 13)
        Me.lblagicout.TabIndex = 27
        Me.lblagicout.Text = "Label11"
        '
        'lblpercout
        '
        Me.lblpercout.AutoSize = True
        Me.lblpercout.Location = New System.Drawing.Point(454, 159)
        Me.lblpercout.Name = "lblpercout"
        Me.lblpercout.Size = New System.Drawing.Size(45, 13)
        Me.lblpercout.TabIndex = 28
        Me.lblpercout.Text = "Label12"
        '
        'lblspdcout
        '
        Me.lblspdcout.AutoSize = True
        Me.lblspdcout.Location = New System.Drawing.Point(556, 159)
        Me.lblspdcout.Name = "lblspdcout"
        Me.lblspdcout.Size = New System.Drawing.Size(45, 13)
        Me.lblspdcout.TabIndex = 29
        Me.lblspdcout.Text = "Label13"
        '
        'lblwilcout
        '
        Me.lblwilcout.AutoSize = True
        Me.lblwilcout.Location = New System.Drawing.Point(662, 159)
        Me.lblwilcout.Name = "lblwilcout"
        Me.lblwilcout.Size = New System.Drawing.Size(45, 13)
        Me.lblwilcout.TabIndex = 30
        Me.lblwilcout.Text = "Label14"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 175)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Skill Up"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(117, 175)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Skill Up"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(233, 175)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Skill Up"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(339, 175)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Skill Up"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(445, 175)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "Skill Up"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(542, 175)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 27
        Me.Button6.Text = "Skill Up"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(647, 175)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 28
        Me.Button7.Text = "Skill Up"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'lblbonper
        '
        Me.lblbonper.AutoSize = True
        Me.lblbonper.Location = New System.Drawing.Point(487, 68)
        Me.lblbonper.Name = "lblbonper"
        Me.lblbonper.Size = New System.Drawing.Size(19, 13)
        Me.lblbonper.TabIndex = 38
        Me.lblbonper.Text = "+1"
        '
        'lblbonspd
        '
        Me.lblbonspd.AutoSize = True
        Me.lblbonspd.Location = New System.Drawing.Point(590, 68)
        Me.lblbonspd.Name = "lblbonspd"
        Me.lblbonspd.Size = New System.Drawing.Size(19, 13)
        Me.lblbonspd.TabIndex = 39
        Me.lblbonspd.Text = "+1"
        '
        'lblbonwil
        '
        Me.lblbonwil.AutoSize = True
        Me.lblbonwil.Location = New System.Drawing.Point(695, 68)
        Me.lblbonwil.Name = "lblbonwil"
        Me.lblbonwil.Size = New System.Drawing.Size(19, 13)
        Me.lblbonwil.TabIndex = 40
        Me.lblbonwil.Text = "+1"
        '
        'lblbonagi
        '
        Me.lblbonagi.AutoSize = True
        Me.lblbonagi.Location = New System.Drawing.Point(375, 68)
        Me.lblbonagi.Name = "lblbonagi"
        Me.lblbonagi.Size = New System.Drawing.Size(19, 13)
        Me.lblbonagi.TabIndex = 41
        Me.lblbonagi.Text = "+1"
        '
        'lblbonint
        '
        Me.lblbonint.AutoSize = True
        Me.lblbonint.Location = New System.Drawing.Point(269, 68)
        Me.lblbonint.Name = "lblbonint"
        Me.lblbonint.Size = New System.Drawing.Size(19, 13)
        Me.lblbonint.TabIndex = 42
        Me.lblbonint.Text = "+1"
        '
        'lblbonend
        '
        Me.lblbonend.AutoSize = True
        Me.lblbonend.Location = New System.Drawing.Point(170, 68)
        Me.lblbonend.Name = "lblbonend"
        Me.lblbonend.Size = New System.Drawing.Size(19, 13)
        Me.lblbonend.TabIndex = 43
        Me.lblbonend.Text = "+1"
        '
        'lblbonstr
        '
        Me.lblbonstr.AutoSize = True
        Me.lblbonstr.Location = New System.Drawing.Point(57, 68)
        Me.lblbonstr.Name = "lblbonstr"
        Me.lblbonstr.Size = New System.Drawing.Size(19, 13)
        Me.lblbonstr.TabIndex = 44
        Me.lblbonstr.Text = "+1"
        '
        'cmdmajbtn
        '
        Me.cmdmajbtn.Location = New System.Drawing.Point(383, 35)
        Me.cmdmajbtn.Name = "cmdmajbtn"
        Me.cmdmajbtn.Size = New System.Drawing.Size(116, 23)
        Me.cmdmajbtn.TabIndex = 0
        Me.cmdmajbtn.Text = "Major Skill Up"
        Me.cmdmajbtn.UseVisualStyleBackColor = True
        '
        'barlvlprog
        '
        Me.barlvlprog.Location = New System.Drawing.Point(57, 35)
        Me.barlvlprog.Name = "barlvlprog"
        Me.barlvlprog.Size = New System.Drawing.Size(321, 23)
        Me.barlvlprog.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barlvlprog.TabIndex = 46
        '
        'lbllvlprogress
        '
        Me.lbllvlprogress.AutoSize = True
        Me.lbllvlprogress.Location = New System.Drawing.Point(211, 40)
        Me.lbllvlprogress.Name = "lbllvlprogress"
        Me.lbllvlprogress.Size = New System.Drawing.Size(21, 13)
        Me.lbllvlprogress.TabIndex = 47
        Me.lbllvlprogress.Text = "0%"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 241)
        Me.Controls.Add(Me.lbllvlprogress)
        Me.Controls.Add(Me.barlvlprog)
        Me.Controls.Add(Me.cmdmajbtn)
        Me.Controls.Add(Me.lblbonstr)
        Me.Controls.Add(Me.lblbonend)
        Me.Controls.Add(Me.lblbonint)
        Me.Controls.Add(Me.lblbonagi)
        Me.Controls.Add(Me.lblbonwil)
        Me.Controls.Add(Me.lblbonspd)
        Me.Controls.Add(Me.lblbonper)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblwilcout)
        Me.Controls.Add(Me.lblspdcout)
        Me.Controls.Add(Me.lblpercout)
        Me.Controls.Add(Me.lblagicout)
        Me.Controls.Add(Me.lblintcout)
        Me.Controls.Add(Me.lblendcout)
        Me.Controls.Add(Me.lblstrcout)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.txtblade)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbllevel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMain"
        Me.Text = "Oblivion Bonus Tracker"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbllevel As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSORCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents txtblade As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblstrcout As System.Windows.Forms.Label
    Friend WithEvents lblendcout As System.Windows.Forms.Label
    Friend WithEvents lblintcout As System.Windows.Forms.Label
    Friend WithEvents lblagicout As System.Windows.Forms.Label
    Friend WithEvents lblpercout As System.Windows.Forms.Label
    Friend WithEvents lblspdcout As System.Windows.Forms.Label
    Friend WithEvents lblwilcout As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents lblbonper As System.Windows.Forms.Label
    Friend WithEvents lblbonspd As System.Windows.Forms.Label
    Friend WithEvents lblbonwil As System.Windows.Forms.Label
    Friend WithEvents lblbonagi As System.Windows.Forms.Label
    Friend WithEvents lblbonint As System.Windows.Forms.Label
    Friend WithEvents lblbonend As System.Windows.Forms.Label
    Friend WithEvents lblbonstr As System.Windows.Forms.Label
    Friend WithEvents cmdmajbtn As System.Windows.Forms.Button
    Friend WithEvents barlvlprog As System.Windows.Forms.ProgressBar
    Friend WithEvents lbllvlprogress As System.Windows.Forms.Label

End Class
