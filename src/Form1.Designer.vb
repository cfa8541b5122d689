Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Setlbl = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Filemenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Syukei = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Correct = New System.Windows.Forms.ToolStripMenuItem()
        Me.Syokika = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.Endd = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Gakunen6 = New System.Windows.Forms.RadioButton()
        Me.Gakunen0 = New System.Windows.Forms.RadioButton()
        Me.Gakunen5 = New System.Windows.Forms.RadioButton()
        Me.Gakunen4 = New System.Windows.Forms.RadioButton()
        Me.Gakunen3 = New System.Windows.Forms.RadioButton()
        Me.Gakunen2 = New System.Windows.Forms.RadioButton()
        Me.Gakunen1 = New System.Windows.Forms.RadioButton()
        Me.GnLbl = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Skan0 = New System.Windows.Forms.RadioButton()
        Me.Skan24 = New System.Windows.Forms.RadioButton()
        Me.Skan16 = New System.Windows.Forms.RadioButton()
        Me.Skan23 = New System.Windows.Forms.RadioButton()
        Me.Skan29 = New System.Windows.Forms.RadioButton()
        Me.Skan27 = New System.Windows.Forms.RadioButton()
        Me.Skan28 = New System.Windows.Forms.RadioButton()
        Me.Skan25 = New System.Windows.Forms.RadioButton()
        Me.Skan26 = New System.Windows.Forms.RadioButton()
        Me.Skan22 = New System.Windows.Forms.RadioButton()
        Me.Skan21 = New System.Windows.Forms.RadioButton()
        Me.Skan20 = New System.Windows.Forms.RadioButton()
        Me.Skan19 = New System.Windows.Forms.RadioButton()
        Me.Skan17 = New System.Windows.Forms.RadioButton()
        Me.Skan18 = New System.Windows.Forms.RadioButton()
        Me.Skan15 = New System.Windows.Forms.RadioButton()
        Me.Skan13 = New System.Windows.Forms.RadioButton()
        Me.Skan14 = New System.Windows.Forms.RadioButton()
        Me.Skan11 = New System.Windows.Forms.RadioButton()
        Me.Skan10 = New System.Windows.Forms.RadioButton()
        Me.Skan9 = New System.Windows.Forms.RadioButton()
        Me.Skan8 = New System.Windows.Forms.RadioButton()
        Me.Skan12 = New System.Windows.Forms.RadioButton()
        Me.Skan7 = New System.Windows.Forms.RadioButton()
        Me.Skan5 = New System.Windows.Forms.RadioButton()
        Me.Skan6 = New System.Windows.Forms.RadioButton()
        Me.Skan4 = New System.Windows.Forms.RadioButton()
        Me.Skan2 = New System.Windows.Forms.RadioButton()
        Me.Skan3 = New System.Windows.Forms.RadioButton()
        Me.Skan1 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Syoti0 = New System.Windows.Forms.RadioButton()
        Me.Syoti14 = New System.Windows.Forms.RadioButton()
        Me.Syoti13 = New System.Windows.Forms.RadioButton()
        Me.Syoti12 = New System.Windows.Forms.RadioButton()
        Me.Syoti11 = New System.Windows.Forms.RadioButton()
        Me.Syoti10 = New System.Windows.Forms.RadioButton()
        Me.Syoti9 = New System.Windows.Forms.RadioButton()
        Me.Syoti8 = New System.Windows.Forms.RadioButton()
        Me.Syoti7 = New System.Windows.Forms.RadioButton()
        Me.Syoti6 = New System.Windows.Forms.RadioButton()
        Me.Syoti5 = New System.Windows.Forms.RadioButton()
        Me.Syoti4 = New System.Windows.Forms.RadioButton()
        Me.Syoti3 = New System.Windows.Forms.RadioButton()
        Me.Syoti2 = New System.Windows.Forms.RadioButton()
        Me.Syoti1 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Tuki4 = New System.Windows.Forms.Label()
        Me.Tuki0 = New System.Windows.Forms.Label()
        Me.Tuki3 = New System.Windows.Forms.Label()
        Me.Tuki2 = New System.Windows.Forms.Label()
        Me.Tuki1 = New System.Windows.Forms.Label()
        Me.Tuki12 = New System.Windows.Forms.Label()
        Me.Tuki11 = New System.Windows.Forms.Label()
        Me.Tuki10 = New System.Windows.Forms.Label()
        Me.Tuki9 = New System.Windows.Forms.Label()
        Me.Tuki8 = New System.Windows.Forms.Label()
        Me.Tuki7 = New System.Windows.Forms.Label()
        Me.Tuki6 = New System.Windows.Forms.Label()
        Me.Tuki5 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Hi0 = New System.Windows.Forms.Label()
        Me.Hi31 = New System.Windows.Forms.Label()
        Me.Hi30 = New System.Windows.Forms.Label()
        Me.Hi29 = New System.Windows.Forms.Label()
        Me.Hi28 = New System.Windows.Forms.Label()
        Me.Hi27 = New System.Windows.Forms.Label()
        Me.Hi26 = New System.Windows.Forms.Label()
        Me.Hi24 = New System.Windows.Forms.Label()
        Me.Hi23 = New System.Windows.Forms.Label()
        Me.Hi22 = New System.Windows.Forms.Label()
        Me.Hi21 = New System.Windows.Forms.Label()
        Me.Hi20 = New System.Windows.Forms.Label()
        Me.Hi19 = New System.Windows.Forms.Label()
        Me.Hi18 = New System.Windows.Forms.Label()
        Me.Hi17 = New System.Windows.Forms.Label()
        Me.Hi25 = New System.Windows.Forms.Label()
        Me.Hi16 = New System.Windows.Forms.Label()
        Me.Hi15 = New System.Windows.Forms.Label()
        Me.Hi14 = New System.Windows.Forms.Label()
        Me.Hi13 = New System.Windows.Forms.Label()
        Me.Hi12 = New System.Windows.Forms.Label()
        Me.Hi11 = New System.Windows.Forms.Label()
        Me.Hi9 = New System.Windows.Forms.Label()
        Me.Hi8 = New System.Windows.Forms.Label()
        Me.Hi7 = New System.Windows.Forms.Label()
        Me.Hi6 = New System.Windows.Forms.Label()
        Me.Hi5 = New System.Windows.Forms.Label()
        Me.Hi4 = New System.Windows.Forms.Label()
        Me.Hi3 = New System.Windows.Forms.Label()
        Me.Hi2 = New System.Windows.Forms.Label()
        Me.Hi10 = New System.Windows.Forms.Label()
        Me.Hi1 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Jigen0 = New System.Windows.Forms.RadioButton()
        Me.Jigen11 = New System.Windows.Forms.RadioButton()
        Me.Jigen10 = New System.Windows.Forms.RadioButton()
        Me.Jigen9 = New System.Windows.Forms.RadioButton()
        Me.Jigen8 = New System.Windows.Forms.RadioButton()
        Me.Jigen7 = New System.Windows.Forms.RadioButton()
        Me.Jigen6 = New System.Windows.Forms.RadioButton()
        Me.Jigen5 = New System.Windows.Forms.RadioButton()
        Me.Jigen4 = New System.Windows.Forms.RadioButton()
        Me.Jigen3 = New System.Windows.Forms.RadioButton()
        Me.Jigen2 = New System.Windows.Forms.RadioButton()
        Me.Jigen1 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Kumi20 = New System.Windows.Forms.RadioButton()
        Me.Kumi19 = New System.Windows.Forms.RadioButton()
        Me.Kumi18 = New System.Windows.Forms.RadioButton()
        Me.Kumi17 = New System.Windows.Forms.RadioButton()
        Me.Kumi16 = New System.Windows.Forms.RadioButton()
        Me.Kumi15 = New System.Windows.Forms.RadioButton()
        Me.Kumi14 = New System.Windows.Forms.RadioButton()
        Me.Kumi13 = New System.Windows.Forms.RadioButton()
        Me.Kumi12 = New System.Windows.Forms.RadioButton()
        Me.Kumi11 = New System.Windows.Forms.RadioButton()
        Me.Kumi10 = New System.Windows.Forms.RadioButton()
        Me.Kumi0 = New System.Windows.Forms.RadioButton()
        Me.Kumi9 = New System.Windows.Forms.RadioButton()
        Me.Kumi6 = New System.Windows.Forms.RadioButton()
        Me.Kumi8 = New System.Windows.Forms.RadioButton()
        Me.Kumi5 = New System.Windows.Forms.RadioButton()
        Me.Kumi7 = New System.Windows.Forms.RadioButton()
        Me.Kumi4 = New System.Windows.Forms.RadioButton()
        Me.Kumi3 = New System.Windows.Forms.RadioButton()
        Me.Kumi2 = New System.Windows.Forms.RadioButton()
        Me.Kumi1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Nam60 = New System.Windows.Forms.Label()
        Me.Nam59 = New System.Windows.Forms.Label()
        Me.Nam58 = New System.Windows.Forms.Label()
        Me.Nam57 = New System.Windows.Forms.Label()
        Me.Nam56 = New System.Windows.Forms.Label()
        Me.Nam55 = New System.Windows.Forms.Label()
        Me.Nam54 = New System.Windows.Forms.Label()
        Me.Nam53 = New System.Windows.Forms.Label()
        Me.Nam52 = New System.Windows.Forms.Label()
        Me.Nam51 = New System.Windows.Forms.Label()
        Me.Nam0 = New System.Windows.Forms.Label()
        Me.Nam50 = New System.Windows.Forms.Label()
        Me.Nam49 = New System.Windows.Forms.Label()
        Me.Nam48 = New System.Windows.Forms.Label()
        Me.Nam47 = New System.Windows.Forms.Label()
        Me.Nam46 = New System.Windows.Forms.Label()
        Me.Nam45 = New System.Windows.Forms.Label()
        Me.Nam44 = New System.Windows.Forms.Label()
        Me.Nam43 = New System.Windows.Forms.Label()
        Me.Nam42 = New System.Windows.Forms.Label()
        Me.Nam41 = New System.Windows.Forms.Label()
        Me.Nam40 = New System.Windows.Forms.Label()
        Me.Nam39 = New System.Windows.Forms.Label()
        Me.Nam38 = New System.Windows.Forms.Label()
        Me.Nam37 = New System.Windows.Forms.Label()
        Me.Nam36 = New System.Windows.Forms.Label()
        Me.Nam35 = New System.Windows.Forms.Label()
        Me.Nam34 = New System.Windows.Forms.Label()
        Me.Nam33 = New System.Windows.Forms.Label()
        Me.Nam32 = New System.Windows.Forms.Label()
        Me.Nam31 = New System.Windows.Forms.Label()
        Me.Nam30 = New System.Windows.Forms.Label()
        Me.Nam29 = New System.Windows.Forms.Label()
        Me.Nam28 = New System.Windows.Forms.Label()
        Me.Nam27 = New System.Windows.Forms.Label()
        Me.Nam26 = New System.Windows.Forms.Label()
        Me.Nam25 = New System.Windows.Forms.Label()
        Me.Nam24 = New System.Windows.Forms.Label()
        Me.Nam23 = New System.Windows.Forms.Label()
        Me.Nam22 = New System.Windows.Forms.Label()
        Me.Nam21 = New System.Windows.Forms.Label()
        Me.Nam20 = New System.Windows.Forms.Label()
        Me.Nam19 = New System.Windows.Forms.Label()
        Me.Nam18 = New System.Windows.Forms.Label()
        Me.Nam17 = New System.Windows.Forms.Label()
        Me.Nam16 = New System.Windows.Forms.Label()
        Me.Nam15 = New System.Windows.Forms.Label()
        Me.Nam14 = New System.Windows.Forms.Label()
        Me.Nam13 = New System.Windows.Forms.Label()
        Me.Nam12 = New System.Windows.Forms.Label()
        Me.Nam11 = New System.Windows.Forms.Label()
        Me.Nam10 = New System.Windows.Forms.Label()
        Me.Nam9 = New System.Windows.Forms.Label()
        Me.Nam8 = New System.Windows.Forms.Label()
        Me.Nam7 = New System.Windows.Forms.Label()
        Me.Nam6 = New System.Windows.Forms.Label()
        Me.Nam5 = New System.Windows.Forms.Label()
        Me.Nam4 = New System.Windows.Forms.Label()
        Me.Nam3 = New System.Windows.Forms.Label()
        Me.Nam2 = New System.Windows.Forms.Label()
        Me.Nam1 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Setlbl
        '
        Me.Setlbl.AutoSize = True
        Me.Setlbl.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.Setlbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setlbl.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Setlbl.Location = New System.Drawing.Point(614, 469)
        Me.Setlbl.Name = "Setlbl"
        Me.Setlbl.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Setlbl.Size = New System.Drawing.Size(48, 18)
        Me.Setlbl.TabIndex = 0
        Me.Setlbl.Tag = ""
        Me.Setlbl.Text = "Label1"
        Me.Setlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Setlbl.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Filemenu, Me.Help})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Filemenu
        '
        Me.Filemenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Syukei, Me.ToolStripMenuItem1, Me.Correct, Me.Syokika, Me.BarToolStripMenuItem, Me.Endd})
        Me.Filemenu.Name = "Filemenu"
        Me.Filemenu.Size = New System.Drawing.Size(67, 20)
        Me.Filemenu.Text = "ファイル(&F)"
        '
        'Syukei
        '
        Me.Syukei.Enabled = False
        Me.Syukei.Name = "Syukei"
        Me.Syukei.Size = New System.Drawing.Size(136, 22)
        Me.Syukei.Text = "集計"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(133, 6)
        '
        'Correct
        '
        Me.Correct.Enabled = False
        Me.Correct.Name = "Correct"
        Me.Correct.Size = New System.Drawing.Size(136, 22)
        Me.Correct.Text = "名前訂正"
        '
        'Syokika
        '
        Me.Syokika.Name = "Syokika"
        Me.Syokika.Size = New System.Drawing.Size(136, 22)
        Me.Syokika.Text = "データ初期化"
        '
        'BarToolStripMenuItem
        '
        Me.BarToolStripMenuItem.Name = "BarToolStripMenuItem"
        Me.BarToolStripMenuItem.Size = New System.Drawing.Size(133, 6)
        '
        'Endd
        '
        Me.Endd.Name = "Endd"
        Me.Endd.Size = New System.Drawing.Size(136, 22)
        Me.Endd.Text = "終了"
        '
        'Help
        '
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(65, 20)
        Me.Help.Text = "ヘルプ(&H)"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Gakunen6)
        Me.Panel1.Controls.Add(Me.Gakunen0)
        Me.Panel1.Controls.Add(Me.Gakunen5)
        Me.Panel1.Controls.Add(Me.Gakunen4)
        Me.Panel1.Controls.Add(Me.Gakunen3)
        Me.Panel1.Controls.Add(Me.Gakunen2)
        Me.Panel1.Controls.Add(Me.Gakunen1)
        Me.Panel1.Location = New System.Drawing.Point(8, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(54, 146)
        Me.Panel1.TabIndex = 69
        Me.Panel1.Visible = False
        '
        'Gakunen6
        '
        Me.Gakunen6.AutoSize = True
        Me.Gakunen6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gakunen6.Location = New System.Drawing.Point(4, 121)
        Me.Gakunen6.Name = "Gakunen6"
        Me.Gakunen6.Size = New System.Drawing.Size(49, 18)
        Me.Gakunen6.TabIndex = 85
        Me.Gakunen6.Tag = "gak"
        Me.Gakunen6.Text = "中１"
        Me.Gakunen6.UseVisualStyleBackColor = True
        '
        'Gakunen0
        '
        Me.Gakunen0.AutoSize = True
        Me.Gakunen0.Checked = True
        Me.Gakunen0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gakunen0.Location = New System.Drawing.Point(3, 252)
        Me.Gakunen0.Name = "Gakunen0"
        Me.Gakunen0.Size = New System.Drawing.Size(39, 18)
        Me.Gakunen0.TabIndex = 84
        Me.Gakunen0.TabStop = True
        Me.Gakunen0.Tag = ""
        Me.Gakunen0.Text = "no"
        Me.Gakunen0.UseVisualStyleBackColor = True
        '
        'Gakunen5
        '
        Me.Gakunen5.AutoSize = True
        Me.Gakunen5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gakunen5.Location = New System.Drawing.Point(4, 99)
        Me.Gakunen5.Name = "Gakunen5"
        Me.Gakunen5.Size = New System.Drawing.Size(49, 18)
        Me.Gakunen5.TabIndex = 4
        Me.Gakunen5.Tag = "gak"
        Me.Gakunen5.Text = "中１"
        Me.Gakunen5.UseVisualStyleBackColor = True
        '
        'Gakunen4
        '
        Me.Gakunen4.AutoSize = True
        Me.Gakunen4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gakunen4.Location = New System.Drawing.Point(4, 77)
        Me.Gakunen4.Name = "Gakunen4"
        Me.Gakunen4.Size = New System.Drawing.Size(49, 18)
        Me.Gakunen4.TabIndex = 3
        Me.Gakunen4.Tag = "gak"
        Me.Gakunen4.Text = "中１"
        Me.Gakunen4.UseVisualStyleBackColor = True
        '
        'Gakunen3
        '
        Me.Gakunen3.AutoSize = True
        Me.Gakunen3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gakunen3.Location = New System.Drawing.Point(4, 56)
        Me.Gakunen3.Name = "Gakunen3"
        Me.Gakunen3.Size = New System.Drawing.Size(49, 18)
        Me.Gakunen3.TabIndex = 2
        Me.Gakunen3.Tag = "gak"
        Me.Gakunen3.Text = "中１"
        Me.Gakunen3.UseVisualStyleBackColor = True
        '
        'Gakunen2
        '
        Me.Gakunen2.AutoSize = True
        Me.Gakunen2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gakunen2.Location = New System.Drawing.Point(4, 35)
        Me.Gakunen2.Name = "Gakunen2"
        Me.Gakunen2.Size = New System.Drawing.Size(49, 18)
        Me.Gakunen2.TabIndex = 1
        Me.Gakunen2.Tag = "gak"
        Me.Gakunen2.Text = "中２"
        Me.Gakunen2.UseVisualStyleBackColor = True
        '
        'Gakunen1
        '
        Me.Gakunen1.AutoSize = True
        Me.Gakunen1.BackColor = System.Drawing.Color.White
        Me.Gakunen1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gakunen1.Location = New System.Drawing.Point(4, 13)
        Me.Gakunen1.Name = "Gakunen1"
        Me.Gakunen1.Size = New System.Drawing.Size(49, 18)
        Me.Gakunen1.TabIndex = 0
        Me.Gakunen1.Tag = "gak"
        Me.Gakunen1.Text = "中１"
        Me.Gakunen1.UseVisualStyleBackColor = False
        '
        'GnLbl
        '
        Me.GnLbl.AutoSize = True
        Me.GnLbl.BackColor = System.Drawing.Color.White
        Me.GnLbl.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.GnLbl.Location = New System.Drawing.Point(15, 38)
        Me.GnLbl.Name = "GnLbl"
        Me.GnLbl.Size = New System.Drawing.Size(35, 14)
        Me.GnLbl.TabIndex = 6
        Me.GnLbl.Tag = "obj"
        Me.GnLbl.Text = "学年"
        Me.GnLbl.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Skan0)
        Me.Panel2.Controls.Add(Me.Skan24)
        Me.Panel2.Controls.Add(Me.Skan16)
        Me.Panel2.Controls.Add(Me.Skan23)
        Me.Panel2.Controls.Add(Me.Skan29)
        Me.Panel2.Controls.Add(Me.Skan27)
        Me.Panel2.Controls.Add(Me.Skan28)
        Me.Panel2.Controls.Add(Me.Skan25)
        Me.Panel2.Controls.Add(Me.Skan26)
        Me.Panel2.Controls.Add(Me.Skan22)
        Me.Panel2.Controls.Add(Me.Skan21)
        Me.Panel2.Controls.Add(Me.Skan20)
        Me.Panel2.Controls.Add(Me.Skan19)
        Me.Panel2.Controls.Add(Me.Skan17)
        Me.Panel2.Controls.Add(Me.Skan18)
        Me.Panel2.Controls.Add(Me.Skan15)
        Me.Panel2.Controls.Add(Me.Skan13)
        Me.Panel2.Controls.Add(Me.Skan14)
        Me.Panel2.Controls.Add(Me.Skan11)
        Me.Panel2.Controls.Add(Me.Skan10)
        Me.Panel2.Controls.Add(Me.Skan9)
        Me.Panel2.Controls.Add(Me.Skan8)
        Me.Panel2.Controls.Add(Me.Skan12)
        Me.Panel2.Controls.Add(Me.Skan7)
        Me.Panel2.Controls.Add(Me.Skan5)
        Me.Panel2.Controls.Add(Me.Skan6)
        Me.Panel2.Controls.Add(Me.Skan4)
        Me.Panel2.Controls.Add(Me.Skan2)
        Me.Panel2.Controls.Add(Me.Skan3)
        Me.Panel2.Controls.Add(Me.Skan1)
        Me.Panel2.Location = New System.Drawing.Point(8, 338)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 209)
        Me.Panel2.TabIndex = 70
        Me.Panel2.Tag = "obj"
        Me.Panel2.Visible = False
        '
        'Skan0
        '
        Me.Skan0.AutoSize = True
        Me.Skan0.Checked = True
        Me.Skan0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan0.Location = New System.Drawing.Point(172, 221)
        Me.Skan0.Name = "Skan0"
        Me.Skan0.Size = New System.Drawing.Size(47, 18)
        Me.Skan0.TabIndex = 30
        Me.Skan0.TabStop = True
        Me.Skan0.Text = "なし"
        Me.Skan0.UseVisualStyleBackColor = True
        '
        'Skan24
        '
        Me.Skan24.AutoSize = True
        Me.Skan24.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan24.Location = New System.Drawing.Point(288, 37)
        Me.Skan24.Name = "Skan24"
        Me.Skan24.Size = New System.Drawing.Size(81, 18)
        Me.Skan24.TabIndex = 29
        Me.Skan24.Text = "化膿炎症"
        Me.Skan24.UseVisualStyleBackColor = True
        '
        'Skan16
        '
        Me.Skan16.AutoSize = True
        Me.Skan16.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan16.Location = New System.Drawing.Point(198, 13)
        Me.Skan16.Name = "Skan16"
        Me.Skan16.Size = New System.Drawing.Size(67, 18)
        Me.Skan16.TabIndex = 28
        Me.Skan16.Text = "擦過傷"
        Me.Skan16.UseVisualStyleBackColor = True
        '
        'Skan23
        '
        Me.Skan23.AutoSize = True
        Me.Skan23.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan23.Location = New System.Drawing.Point(288, 13)
        Me.Skan23.Name = "Skan23"
        Me.Skan23.Size = New System.Drawing.Size(53, 18)
        Me.Skan23.TabIndex = 27
        Me.Skan23.Text = "火傷"
        Me.Skan23.UseVisualStyleBackColor = True
        '
        'Skan29
        '
        Me.Skan29.AutoSize = True
        Me.Skan29.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan29.Location = New System.Drawing.Point(288, 182)
        Me.Skan29.Name = "Skan29"
        Me.Skan29.Size = New System.Drawing.Size(88, 18)
        Me.Skan29.TabIndex = 26
        Me.Skan29.Text = "外科その他"
        Me.Skan29.UseVisualStyleBackColor = True
        '
        'Skan27
        '
        Me.Skan27.AutoSize = True
        Me.Skan27.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan27.Location = New System.Drawing.Point(288, 107)
        Me.Skan27.Name = "Skan27"
        Me.Skan27.Size = New System.Drawing.Size(71, 18)
        Me.Skan27.TabIndex = 25
        Me.Skan27.Text = "虫さされ"
        Me.Skan27.UseVisualStyleBackColor = True
        '
        'Skan28
        '
        Me.Skan28.AutoSize = True
        Me.Skan28.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan28.Location = New System.Drawing.Point(288, 129)
        Me.Skan28.Name = "Skan28"
        Me.Skan28.Size = New System.Drawing.Size(67, 18)
        Me.Skan28.TabIndex = 24
        Me.Skan28.Text = "脳貧血"
        Me.Skan28.UseVisualStyleBackColor = True
        '
        'Skan25
        '
        Me.Skan25.AutoSize = True
        Me.Skan25.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan25.Location = New System.Drawing.Point(288, 61)
        Me.Skan25.Name = "Skan25"
        Me.Skan25.Size = New System.Drawing.Size(81, 18)
        Me.Skan25.TabIndex = 23
        Me.Skan25.Text = "皮膚疾患"
        Me.Skan25.UseVisualStyleBackColor = True
        '
        'Skan26
        '
        Me.Skan26.AutoSize = True
        Me.Skan26.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan26.Location = New System.Drawing.Point(288, 85)
        Me.Skan26.Name = "Skan26"
        Me.Skan26.Size = New System.Drawing.Size(67, 18)
        Me.Skan26.TabIndex = 22
        Me.Skan26.Text = "鼻出血"
        Me.Skan26.UseVisualStyleBackColor = True
        '
        'Skan22
        '
        Me.Skan22.AutoSize = True
        Me.Skan22.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan22.Location = New System.Drawing.Point(198, 151)
        Me.Skan22.Name = "Skan22"
        Me.Skan22.Size = New System.Drawing.Size(53, 18)
        Me.Skan22.TabIndex = 21
        Me.Skan22.Text = "打撲"
        Me.Skan22.UseVisualStyleBackColor = True
        '
        'Skan21
        '
        Me.Skan21.AutoSize = True
        Me.Skan21.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan21.Location = New System.Drawing.Point(198, 129)
        Me.Skan21.Name = "Skan21"
        Me.Skan21.Size = New System.Drawing.Size(53, 18)
        Me.Skan21.TabIndex = 20
        Me.Skan21.Text = "腰痛"
        Me.Skan21.UseVisualStyleBackColor = True
        '
        'Skan20
        '
        Me.Skan20.AutoSize = True
        Me.Skan20.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan20.Location = New System.Drawing.Point(198, 107)
        Me.Skan20.Name = "Skan20"
        Me.Skan20.Size = New System.Drawing.Size(81, 18)
        Me.Skan20.TabIndex = 19
        Me.Skan20.Text = "捻挫突指"
        Me.Skan20.UseVisualStyleBackColor = True
        '
        'Skan19
        '
        Me.Skan19.AutoSize = True
        Me.Skan19.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan19.Location = New System.Drawing.Point(198, 85)
        Me.Skan19.Name = "Skan19"
        Me.Skan19.Size = New System.Drawing.Size(67, 18)
        Me.Skan19.TabIndex = 18
        Me.Skan19.Text = "関節痛"
        Me.Skan19.UseVisualStyleBackColor = True
        '
        'Skan17
        '
        Me.Skan17.AutoSize = True
        Me.Skan17.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan17.Location = New System.Drawing.Point(198, 37)
        Me.Skan17.Name = "Skan17"
        Me.Skan17.Size = New System.Drawing.Size(81, 18)
        Me.Skan17.TabIndex = 17
        Me.Skan17.Text = "切裂刺創"
        Me.Skan17.UseVisualStyleBackColor = True
        '
        'Skan18
        '
        Me.Skan18.AutoSize = True
        Me.Skan18.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan18.Location = New System.Drawing.Point(198, 61)
        Me.Skan18.Name = "Skan18"
        Me.Skan18.Size = New System.Drawing.Size(67, 18)
        Me.Skan18.TabIndex = 16
        Me.Skan18.Text = "筋肉痛"
        Me.Skan18.UseVisualStyleBackColor = True
        '
        'Skan15
        '
        Me.Skan15.AutoSize = True
        Me.Skan15.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan15.Location = New System.Drawing.Point(84, 182)
        Me.Skan15.Name = "Skan15"
        Me.Skan15.Size = New System.Drawing.Size(88, 18)
        Me.Skan15.TabIndex = 15
        Me.Skan15.Text = "内科その他"
        Me.Skan15.UseVisualStyleBackColor = True
        '
        'Skan13
        '
        Me.Skan13.AutoSize = True
        Me.Skan13.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan13.Location = New System.Drawing.Point(84, 129)
        Me.Skan13.Name = "Skan13"
        Me.Skan13.Size = New System.Drawing.Size(81, 18)
        Me.Skan13.TabIndex = 14
        Me.Skan13.Text = "不定愁訴"
        Me.Skan13.UseVisualStyleBackColor = True
        '
        'Skan14
        '
        Me.Skan14.AutoSize = True
        Me.Skan14.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan14.Location = New System.Drawing.Point(84, 151)
        Me.Skan14.Name = "Skan14"
        Me.Skan14.Size = New System.Drawing.Size(53, 18)
        Me.Skan14.TabIndex = 13
        Me.Skan14.Text = "鼻炎"
        Me.Skan14.UseVisualStyleBackColor = True
        '
        'Skan11
        '
        Me.Skan11.AutoSize = True
        Me.Skan11.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan11.Location = New System.Drawing.Point(84, 85)
        Me.Skan11.Name = "Skan11"
        Me.Skan11.Size = New System.Drawing.Size(81, 18)
        Me.Skan11.TabIndex = 12
        Me.Skan11.Text = "風邪気味"
        Me.Skan11.UseVisualStyleBackColor = True
        '
        'Skan10
        '
        Me.Skan10.AutoSize = True
        Me.Skan10.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan10.Location = New System.Drawing.Point(84, 61)
        Me.Skan10.Name = "Skan10"
        Me.Skan10.Size = New System.Drawing.Size(67, 18)
        Me.Skan10.TabIndex = 11
        Me.Skan10.Text = "口内炎"
        Me.Skan10.UseVisualStyleBackColor = True
        '
        'Skan9
        '
        Me.Skan9.AutoSize = True
        Me.Skan9.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan9.Location = New System.Drawing.Point(84, 37)
        Me.Skan9.Name = "Skan9"
        Me.Skan9.Size = New System.Drawing.Size(81, 18)
        Me.Skan9.TabIndex = 10
        Me.Skan9.Text = "耳鼻疾患"
        Me.Skan9.UseVisualStyleBackColor = True
        '
        'Skan8
        '
        Me.Skan8.AutoSize = True
        Me.Skan8.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan8.Location = New System.Drawing.Point(84, 13)
        Me.Skan8.Name = "Skan8"
        Me.Skan8.Size = New System.Drawing.Size(67, 18)
        Me.Skan8.TabIndex = 9
        Me.Skan8.Text = "眼疾患"
        Me.Skan8.UseVisualStyleBackColor = True
        '
        'Skan12
        '
        Me.Skan12.AutoSize = True
        Me.Skan12.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan12.Location = New System.Drawing.Point(84, 107)
        Me.Skan12.Name = "Skan12"
        Me.Skan12.Size = New System.Drawing.Size(81, 18)
        Me.Skan12.TabIndex = 8
        Me.Skan12.Text = "気分不快"
        Me.Skan12.UseVisualStyleBackColor = True
        '
        'Skan7
        '
        Me.Skan7.AutoSize = True
        Me.Skan7.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan7.Location = New System.Drawing.Point(9, 151)
        Me.Skan7.Name = "Skan7"
        Me.Skan7.Size = New System.Drawing.Size(67, 18)
        Me.Skan7.TabIndex = 7
        Me.Skan7.Text = "生理痛"
        Me.Skan7.UseVisualStyleBackColor = True
        '
        'Skan5
        '
        Me.Skan5.AutoSize = True
        Me.Skan5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan5.Location = New System.Drawing.Point(9, 107)
        Me.Skan5.Name = "Skan5"
        Me.Skan5.Size = New System.Drawing.Size(53, 18)
        Me.Skan5.TabIndex = 6
        Me.Skan5.Text = "歯痛"
        Me.Skan5.UseVisualStyleBackColor = True
        '
        'Skan6
        '
        Me.Skan6.AutoSize = True
        Me.Skan6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan6.Location = New System.Drawing.Point(9, 129)
        Me.Skan6.Name = "Skan6"
        Me.Skan6.Size = New System.Drawing.Size(53, 18)
        Me.Skan6.TabIndex = 5
        Me.Skan6.Text = "喘息"
        Me.Skan6.UseVisualStyleBackColor = True
        '
        'Skan4
        '
        Me.Skan4.AutoSize = True
        Me.Skan4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan4.Location = New System.Drawing.Point(9, 85)
        Me.Skan4.Name = "Skan4"
        Me.Skan4.Size = New System.Drawing.Size(53, 18)
        Me.Skan4.TabIndex = 4
        Me.Skan4.Text = "胃痛"
        Me.Skan4.UseVisualStyleBackColor = True
        '
        'Skan2
        '
        Me.Skan2.AutoSize = True
        Me.Skan2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan2.Location = New System.Drawing.Point(9, 37)
        Me.Skan2.Name = "Skan2"
        Me.Skan2.Size = New System.Drawing.Size(53, 18)
        Me.Skan2.TabIndex = 3
        Me.Skan2.Text = "頭痛"
        Me.Skan2.UseVisualStyleBackColor = True
        '
        'Skan3
        '
        Me.Skan3.AutoSize = True
        Me.Skan3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan3.Location = New System.Drawing.Point(9, 61)
        Me.Skan3.Name = "Skan3"
        Me.Skan3.Size = New System.Drawing.Size(53, 18)
        Me.Skan3.TabIndex = 2
        Me.Skan3.Text = "腹痛"
        Me.Skan3.UseVisualStyleBackColor = True
        '
        'Skan1
        '
        Me.Skan1.AutoSize = True
        Me.Skan1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Skan1.Location = New System.Drawing.Point(9, 13)
        Me.Skan1.Name = "Skan1"
        Me.Skan1.Size = New System.Drawing.Size(53, 18)
        Me.Skan1.TabIndex = 1
        Me.Skan1.Text = "発熱"
        Me.Skan1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Syoti0)
        Me.Panel3.Controls.Add(Me.Syoti14)
        Me.Panel3.Controls.Add(Me.Syoti13)
        Me.Panel3.Controls.Add(Me.Syoti12)
        Me.Panel3.Controls.Add(Me.Syoti11)
        Me.Panel3.Controls.Add(Me.Syoti10)
        Me.Panel3.Controls.Add(Me.Syoti9)
        Me.Panel3.Controls.Add(Me.Syoti8)
        Me.Panel3.Controls.Add(Me.Syoti7)
        Me.Panel3.Controls.Add(Me.Syoti6)
        Me.Panel3.Controls.Add(Me.Syoti5)
        Me.Panel3.Controls.Add(Me.Syoti4)
        Me.Panel3.Controls.Add(Me.Syoti3)
        Me.Panel3.Controls.Add(Me.Syoti2)
        Me.Panel3.Controls.Add(Me.Syoti1)
        Me.Panel3.Location = New System.Drawing.Point(399, 338)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(190, 209)
        Me.Panel3.TabIndex = 71
        Me.Panel3.Tag = "obj"
        Me.Panel3.Visible = False
        '
        'Syoti0
        '
        Me.Syoti0.AutoSize = True
        Me.Syoti0.Checked = True
        Me.Syoti0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti0.Location = New System.Drawing.Point(35, 238)
        Me.Syoti0.Name = "Syoti0"
        Me.Syoti0.Size = New System.Drawing.Size(53, 18)
        Me.Syoti0.TabIndex = 41
        Me.Syoti0.TabStop = True
        Me.Syoti0.Text = "投薬"
        Me.Syoti0.UseVisualStyleBackColor = True
        '
        'Syoti14
        '
        Me.Syoti14.AutoSize = True
        Me.Syoti14.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti14.Location = New System.Drawing.Point(101, 182)
        Me.Syoti14.Name = "Syoti14"
        Me.Syoti14.Size = New System.Drawing.Size(60, 18)
        Me.Syoti14.TabIndex = 40
        Me.Syoti14.Text = "その他"
        Me.Syoti14.UseVisualStyleBackColor = True
        '
        'Syoti13
        '
        Me.Syoti13.AutoSize = True
        Me.Syoti13.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti13.Location = New System.Drawing.Point(101, 129)
        Me.Syoti13.Name = "Syoti13"
        Me.Syoti13.Size = New System.Drawing.Size(81, 18)
        Me.Syoti13.TabIndex = 39
        Me.Syoti13.Text = "病院受診"
        Me.Syoti13.UseVisualStyleBackColor = True
        '
        'Syoti12
        '
        Me.Syoti12.AutoSize = True
        Me.Syoti12.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti12.Location = New System.Drawing.Point(101, 107)
        Me.Syoti12.Name = "Syoti12"
        Me.Syoti12.Size = New System.Drawing.Size(53, 18)
        Me.Syoti12.TabIndex = 38
        Me.Syoti12.Text = "点眼"
        Me.Syoti12.UseVisualStyleBackColor = True
        '
        'Syoti11
        '
        Me.Syoti11.AutoSize = True
        Me.Syoti11.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti11.Location = New System.Drawing.Point(101, 85)
        Me.Syoti11.Name = "Syoti11"
        Me.Syoti11.Size = New System.Drawing.Size(53, 18)
        Me.Syoti11.TabIndex = 37
        Me.Syoti11.Text = "冷却"
        Me.Syoti11.UseVisualStyleBackColor = True
        '
        'Syoti10
        '
        Me.Syoti10.AutoSize = True
        Me.Syoti10.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti10.Location = New System.Drawing.Point(101, 61)
        Me.Syoti10.Name = "Syoti10"
        Me.Syoti10.Size = New System.Drawing.Size(56, 18)
        Me.Syoti10.TabIndex = 36
        Me.Syoti10.Text = "トイレ"
        Me.Syoti10.UseVisualStyleBackColor = True
        '
        'Syoti9
        '
        Me.Syoti9.AutoSize = True
        Me.Syoti9.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti9.Location = New System.Drawing.Point(101, 37)
        Me.Syoti9.Name = "Syoti9"
        Me.Syoti9.Size = New System.Drawing.Size(53, 18)
        Me.Syoti9.TabIndex = 35
        Me.Syoti9.Text = "検温"
        Me.Syoti9.UseVisualStyleBackColor = True
        '
        'Syoti8
        '
        Me.Syoti8.AutoSize = True
        Me.Syoti8.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti8.Location = New System.Drawing.Point(101, 13)
        Me.Syoti8.Name = "Syoti8"
        Me.Syoti8.Size = New System.Drawing.Size(53, 18)
        Me.Syoti8.TabIndex = 34
        Me.Syoti8.Text = "休息"
        Me.Syoti8.UseVisualStyleBackColor = True
        '
        'Syoti7
        '
        Me.Syoti7.AutoSize = True
        Me.Syoti7.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti7.Location = New System.Drawing.Point(10, 152)
        Me.Syoti7.Name = "Syoti7"
        Me.Syoti7.Size = New System.Drawing.Size(53, 18)
        Me.Syoti7.TabIndex = 33
        Me.Syoti7.Text = "投薬"
        Me.Syoti7.UseVisualStyleBackColor = True
        '
        'Syoti6
        '
        Me.Syoti6.AutoSize = True
        Me.Syoti6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti6.Location = New System.Drawing.Point(10, 129)
        Me.Syoti6.Name = "Syoti6"
        Me.Syoti6.Size = New System.Drawing.Size(53, 18)
        Me.Syoti6.TabIndex = 32
        Me.Syoti6.Text = "早退"
        Me.Syoti6.UseVisualStyleBackColor = True
        '
        'Syoti5
        '
        Me.Syoti5.AutoSize = True
        Me.Syoti5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti5.Location = New System.Drawing.Point(10, 107)
        Me.Syoti5.Name = "Syoti5"
        Me.Syoti5.Size = New System.Drawing.Size(53, 18)
        Me.Syoti5.TabIndex = 31
        Me.Syoti5.Text = "相談"
        Me.Syoti5.UseVisualStyleBackColor = True
        '
        'Syoti4
        '
        Me.Syoti4.AutoSize = True
        Me.Syoti4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti4.Location = New System.Drawing.Point(10, 85)
        Me.Syoti4.Name = "Syoti4"
        Me.Syoti4.Size = New System.Drawing.Size(54, 18)
        Me.Syoti4.TabIndex = 30
        Me.Syoti4.Text = "ベッド"
        Me.Syoti4.UseVisualStyleBackColor = True
        '
        'Syoti3
        '
        Me.Syoti3.AutoSize = True
        Me.Syoti3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti3.Location = New System.Drawing.Point(10, 61)
        Me.Syoti3.Name = "Syoti3"
        Me.Syoti3.Size = New System.Drawing.Size(53, 18)
        Me.Syoti3.TabIndex = 29
        Me.Syoti3.Text = "湿布"
        Me.Syoti3.UseVisualStyleBackColor = True
        '
        'Syoti2
        '
        Me.Syoti2.AutoSize = True
        Me.Syoti2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti2.Location = New System.Drawing.Point(10, 37)
        Me.Syoti2.Name = "Syoti2"
        Me.Syoti2.Size = New System.Drawing.Size(78, 18)
        Me.Syoti2.TabIndex = 28
        Me.Syoti2.Text = "テーピング"
        Me.Syoti2.UseVisualStyleBackColor = True
        '
        'Syoti1
        '
        Me.Syoti1.AutoSize = True
        Me.Syoti1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Syoti1.Location = New System.Drawing.Point(10, 13)
        Me.Syoti1.Name = "Syoti1"
        Me.Syoti1.Size = New System.Drawing.Size(53, 18)
        Me.Syoti1.TabIndex = 27
        Me.Syoti1.Text = "消毒"
        Me.Syoti1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Tuki4)
        Me.Panel4.Controls.Add(Me.Tuki0)
        Me.Panel4.Controls.Add(Me.Tuki3)
        Me.Panel4.Controls.Add(Me.Tuki2)
        Me.Panel4.Controls.Add(Me.Tuki1)
        Me.Panel4.Controls.Add(Me.Tuki12)
        Me.Panel4.Controls.Add(Me.Tuki11)
        Me.Panel4.Controls.Add(Me.Tuki10)
        Me.Panel4.Controls.Add(Me.Tuki9)
        Me.Panel4.Controls.Add(Me.Tuki8)
        Me.Panel4.Controls.Add(Me.Tuki7)
        Me.Panel4.Controls.Add(Me.Tuki6)
        Me.Panel4.Controls.Add(Me.Tuki5)
        Me.Panel4.Location = New System.Drawing.Point(583, 44)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(49, 282)
        Me.Panel4.TabIndex = 72
        Me.Panel4.Tag = "obj"
        Me.Panel4.Visible = False
        '
        'Tuki4
        '
        Me.Tuki4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki4.Location = New System.Drawing.Point(6, 11)
        Me.Tuki4.Name = "Tuki4"
        Me.Tuki4.Size = New System.Drawing.Size(36, 18)
        Me.Tuki4.TabIndex = 0
        Me.Tuki4.Text = "４月"
        Me.Tuki4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki0
        '
        Me.Tuki0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki0.Location = New System.Drawing.Point(6, 355)
        Me.Tuki0.Name = "Tuki0"
        Me.Tuki0.Size = New System.Drawing.Size(36, 15)
        Me.Tuki0.TabIndex = 13
        Me.Tuki0.Text = "３月"
        Me.Tuki0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki3
        '
        Me.Tuki3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki3.Location = New System.Drawing.Point(6, 256)
        Me.Tuki3.Name = "Tuki3"
        Me.Tuki3.Size = New System.Drawing.Size(36, 18)
        Me.Tuki3.TabIndex = 12
        Me.Tuki3.Text = "３月"
        Me.Tuki3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki2
        '
        Me.Tuki2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki2.Location = New System.Drawing.Point(6, 236)
        Me.Tuki2.Name = "Tuki2"
        Me.Tuki2.Size = New System.Drawing.Size(36, 18)
        Me.Tuki2.TabIndex = 11
        Me.Tuki2.Text = "２月"
        Me.Tuki2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki1
        '
        Me.Tuki1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki1.Location = New System.Drawing.Point(6, 216)
        Me.Tuki1.Name = "Tuki1"
        Me.Tuki1.Size = New System.Drawing.Size(36, 18)
        Me.Tuki1.TabIndex = 10
        Me.Tuki1.Text = "１月"
        Me.Tuki1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki12
        '
        Me.Tuki12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki12.Location = New System.Drawing.Point(6, 187)
        Me.Tuki12.Name = "Tuki12"
        Me.Tuki12.Size = New System.Drawing.Size(36, 18)
        Me.Tuki12.TabIndex = 8
        Me.Tuki12.Text = "12月"
        Me.Tuki12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki11
        '
        Me.Tuki11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki11.Location = New System.Drawing.Point(6, 167)
        Me.Tuki11.Name = "Tuki11"
        Me.Tuki11.Size = New System.Drawing.Size(36, 18)
        Me.Tuki11.TabIndex = 7
        Me.Tuki11.Text = "11月"
        Me.Tuki11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki10
        '
        Me.Tuki10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki10.Location = New System.Drawing.Point(6, 147)
        Me.Tuki10.Margin = New System.Windows.Forms.Padding(0)
        Me.Tuki10.Name = "Tuki10"
        Me.Tuki10.Size = New System.Drawing.Size(36, 18)
        Me.Tuki10.TabIndex = 6
        Me.Tuki10.Text = "10月"
        Me.Tuki10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki9
        '
        Me.Tuki9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki9.Location = New System.Drawing.Point(6, 127)
        Me.Tuki9.Name = "Tuki9"
        Me.Tuki9.Size = New System.Drawing.Size(36, 18)
        Me.Tuki9.TabIndex = 5
        Me.Tuki9.Text = "９月"
        Me.Tuki9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki8
        '
        Me.Tuki8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki8.Location = New System.Drawing.Point(6, 101)
        Me.Tuki8.Name = "Tuki8"
        Me.Tuki8.Size = New System.Drawing.Size(36, 18)
        Me.Tuki8.TabIndex = 4
        Me.Tuki8.Text = "８月"
        Me.Tuki8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki7
        '
        Me.Tuki7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki7.Location = New System.Drawing.Point(6, 74)
        Me.Tuki7.Name = "Tuki7"
        Me.Tuki7.Size = New System.Drawing.Size(36, 18)
        Me.Tuki7.TabIndex = 3
        Me.Tuki7.Text = "７月"
        Me.Tuki7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki6
        '
        Me.Tuki6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki6.Location = New System.Drawing.Point(6, 53)
        Me.Tuki6.Name = "Tuki6"
        Me.Tuki6.Size = New System.Drawing.Size(36, 18)
        Me.Tuki6.TabIndex = 2
        Me.Tuki6.Text = "６月"
        Me.Tuki6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tuki5
        '
        Me.Tuki5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tuki5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tuki5.Location = New System.Drawing.Point(6, 32)
        Me.Tuki5.Name = "Tuki5"
        Me.Tuki5.Size = New System.Drawing.Size(36, 18)
        Me.Tuki5.TabIndex = 1
        Me.Tuki5.Text = "５月"
        Me.Tuki5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Hi0)
        Me.Panel5.Controls.Add(Me.Hi31)
        Me.Panel5.Controls.Add(Me.Hi30)
        Me.Panel5.Controls.Add(Me.Hi29)
        Me.Panel5.Controls.Add(Me.Hi28)
        Me.Panel5.Controls.Add(Me.Hi27)
        Me.Panel5.Controls.Add(Me.Hi26)
        Me.Panel5.Controls.Add(Me.Hi24)
        Me.Panel5.Controls.Add(Me.Hi23)
        Me.Panel5.Controls.Add(Me.Hi22)
        Me.Panel5.Controls.Add(Me.Hi21)
        Me.Panel5.Controls.Add(Me.Hi20)
        Me.Panel5.Controls.Add(Me.Hi19)
        Me.Panel5.Controls.Add(Me.Hi18)
        Me.Panel5.Controls.Add(Me.Hi17)
        Me.Panel5.Controls.Add(Me.Hi25)
        Me.Panel5.Controls.Add(Me.Hi16)
        Me.Panel5.Controls.Add(Me.Hi15)
        Me.Panel5.Controls.Add(Me.Hi14)
        Me.Panel5.Controls.Add(Me.Hi13)
        Me.Panel5.Controls.Add(Me.Hi12)
        Me.Panel5.Controls.Add(Me.Hi11)
        Me.Panel5.Controls.Add(Me.Hi9)
        Me.Panel5.Controls.Add(Me.Hi8)
        Me.Panel5.Controls.Add(Me.Hi7)
        Me.Panel5.Controls.Add(Me.Hi6)
        Me.Panel5.Controls.Add(Me.Hi5)
        Me.Panel5.Controls.Add(Me.Hi4)
        Me.Panel5.Controls.Add(Me.Hi3)
        Me.Panel5.Controls.Add(Me.Hi2)
        Me.Panel5.Controls.Add(Me.Hi10)
        Me.Panel5.Controls.Add(Me.Hi1)
        Me.Panel5.Location = New System.Drawing.Point(635, 44)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(63, 282)
        Me.Panel5.TabIndex = 73
        Me.Panel5.Tag = "obj"
        Me.Panel5.Visible = False
        '
        'Hi0
        '
        Me.Hi0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi0.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi0.Location = New System.Drawing.Point(7, 337)
        Me.Hi0.Name = "Hi0"
        Me.Hi0.Size = New System.Drawing.Size(23, 15)
        Me.Hi0.TabIndex = 32
        Me.Hi0.Text = "31"
        '
        'Hi31
        '
        Me.Hi31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi31.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi31.Location = New System.Drawing.Point(32, 261)
        Me.Hi31.Name = "Hi31"
        Me.Hi31.Size = New System.Drawing.Size(23, 15)
        Me.Hi31.TabIndex = 31
        Me.Hi31.Text = "31"
        '
        'Hi30
        '
        Me.Hi30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi30.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi30.Location = New System.Drawing.Point(32, 245)
        Me.Hi30.Name = "Hi30"
        Me.Hi30.Size = New System.Drawing.Size(23, 15)
        Me.Hi30.TabIndex = 30
        Me.Hi30.Text = "30"
        '
        'Hi29
        '
        Me.Hi29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi29.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi29.Location = New System.Drawing.Point(32, 229)
        Me.Hi29.Name = "Hi29"
        Me.Hi29.Size = New System.Drawing.Size(23, 15)
        Me.Hi29.TabIndex = 29
        Me.Hi29.Text = "29"
        '
        'Hi28
        '
        Me.Hi28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi28.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi28.Location = New System.Drawing.Point(32, 213)
        Me.Hi28.Name = "Hi28"
        Me.Hi28.Size = New System.Drawing.Size(23, 15)
        Me.Hi28.TabIndex = 28
        Me.Hi28.Text = "28"
        '
        'Hi27
        '
        Me.Hi27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi27.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi27.Location = New System.Drawing.Point(32, 197)
        Me.Hi27.Name = "Hi27"
        Me.Hi27.Size = New System.Drawing.Size(23, 15)
        Me.Hi27.TabIndex = 27
        Me.Hi27.Text = "27"
        '
        'Hi26
        '
        Me.Hi26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi26.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi26.Location = New System.Drawing.Point(32, 181)
        Me.Hi26.Name = "Hi26"
        Me.Hi26.Size = New System.Drawing.Size(23, 15)
        Me.Hi26.TabIndex = 26
        Me.Hi26.Text = "26"
        '
        'Hi24
        '
        Me.Hi24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi24.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi24.Location = New System.Drawing.Point(32, 144)
        Me.Hi24.Name = "Hi24"
        Me.Hi24.Size = New System.Drawing.Size(23, 15)
        Me.Hi24.TabIndex = 25
        Me.Hi24.Text = "24"
        '
        'Hi23
        '
        Me.Hi23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi23.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi23.Location = New System.Drawing.Point(32, 128)
        Me.Hi23.Name = "Hi23"
        Me.Hi23.Size = New System.Drawing.Size(23, 15)
        Me.Hi23.TabIndex = 24
        Me.Hi23.Text = "23"
        '
        'Hi22
        '
        Me.Hi22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi22.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi22.Location = New System.Drawing.Point(32, 112)
        Me.Hi22.Name = "Hi22"
        Me.Hi22.Size = New System.Drawing.Size(23, 15)
        Me.Hi22.TabIndex = 23
        Me.Hi22.Text = "22"
        '
        'Hi21
        '
        Me.Hi21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi21.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi21.Location = New System.Drawing.Point(32, 96)
        Me.Hi21.Name = "Hi21"
        Me.Hi21.Size = New System.Drawing.Size(23, 15)
        Me.Hi21.TabIndex = 22
        Me.Hi21.Text = "21"
        '
        'Hi20
        '
        Me.Hi20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi20.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi20.Location = New System.Drawing.Point(32, 75)
        Me.Hi20.Name = "Hi20"
        Me.Hi20.Size = New System.Drawing.Size(23, 15)
        Me.Hi20.TabIndex = 21
        Me.Hi20.Text = "20"
        '
        'Hi19
        '
        Me.Hi19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi19.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi19.Location = New System.Drawing.Point(32, 59)
        Me.Hi19.Name = "Hi19"
        Me.Hi19.Size = New System.Drawing.Size(23, 15)
        Me.Hi19.TabIndex = 20
        Me.Hi19.Text = "19"
        '
        'Hi18
        '
        Me.Hi18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi18.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi18.Location = New System.Drawing.Point(32, 43)
        Me.Hi18.Name = "Hi18"
        Me.Hi18.Size = New System.Drawing.Size(23, 15)
        Me.Hi18.TabIndex = 19
        Me.Hi18.Text = "18"
        '
        'Hi17
        '
        Me.Hi17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi17.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi17.Location = New System.Drawing.Point(32, 27)
        Me.Hi17.Name = "Hi17"
        Me.Hi17.Size = New System.Drawing.Size(23, 15)
        Me.Hi17.TabIndex = 18
        Me.Hi17.Text = "17"
        '
        'Hi25
        '
        Me.Hi25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi25.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi25.Location = New System.Drawing.Point(32, 160)
        Me.Hi25.Name = "Hi25"
        Me.Hi25.Size = New System.Drawing.Size(23, 15)
        Me.Hi25.TabIndex = 17
        Me.Hi25.Text = "25"
        '
        'Hi16
        '
        Me.Hi16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Hi16.Location = New System.Drawing.Point(32, 11)
        Me.Hi16.Name = "Hi16"
        Me.Hi16.Size = New System.Drawing.Size(23, 15)
        Me.Hi16.TabIndex = 16
        Me.Hi16.Text = "16"
        Me.Hi16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hi15
        '
        Me.Hi15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi15.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi15.Location = New System.Drawing.Point(6, 245)
        Me.Hi15.Name = "Hi15"
        Me.Hi15.Size = New System.Drawing.Size(23, 15)
        Me.Hi15.TabIndex = 15
        Me.Hi15.Text = "15"
        '
        'Hi14
        '
        Me.Hi14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi14.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi14.Location = New System.Drawing.Point(6, 229)
        Me.Hi14.Name = "Hi14"
        Me.Hi14.Size = New System.Drawing.Size(23, 15)
        Me.Hi14.TabIndex = 14
        Me.Hi14.Text = "14"
        '
        'Hi13
        '
        Me.Hi13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi13.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi13.Location = New System.Drawing.Point(6, 213)
        Me.Hi13.Name = "Hi13"
        Me.Hi13.Size = New System.Drawing.Size(23, 15)
        Me.Hi13.TabIndex = 13
        Me.Hi13.Text = "13"
        '
        'Hi12
        '
        Me.Hi12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi12.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi12.Location = New System.Drawing.Point(6, 197)
        Me.Hi12.Name = "Hi12"
        Me.Hi12.Size = New System.Drawing.Size(23, 15)
        Me.Hi12.TabIndex = 12
        Me.Hi12.Text = "12"
        '
        'Hi11
        '
        Me.Hi11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi11.Location = New System.Drawing.Point(6, 181)
        Me.Hi11.Name = "Hi11"
        Me.Hi11.Size = New System.Drawing.Size(23, 15)
        Me.Hi11.TabIndex = 11
        Me.Hi11.Text = "11"
        '
        'Hi9
        '
        Me.Hi9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi9.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi9.Location = New System.Drawing.Point(6, 144)
        Me.Hi9.Name = "Hi9"
        Me.Hi9.Size = New System.Drawing.Size(23, 15)
        Me.Hi9.TabIndex = 10
        Me.Hi9.Text = "９"
        Me.Hi9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hi8
        '
        Me.Hi8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi8.Location = New System.Drawing.Point(6, 128)
        Me.Hi8.Name = "Hi8"
        Me.Hi8.Size = New System.Drawing.Size(23, 15)
        Me.Hi8.TabIndex = 9
        Me.Hi8.Text = "８"
        Me.Hi8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hi7
        '
        Me.Hi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi7.Location = New System.Drawing.Point(6, 112)
        Me.Hi7.Name = "Hi7"
        Me.Hi7.Size = New System.Drawing.Size(23, 15)
        Me.Hi7.TabIndex = 8
        Me.Hi7.Text = "７"
        Me.Hi7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hi6
        '
        Me.Hi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi6.Location = New System.Drawing.Point(6, 96)
        Me.Hi6.Name = "Hi6"
        Me.Hi6.Size = New System.Drawing.Size(23, 15)
        Me.Hi6.TabIndex = 7
        Me.Hi6.Text = "６"
        Me.Hi6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hi5
        '
        Me.Hi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi5.Location = New System.Drawing.Point(6, 75)
        Me.Hi5.Name = "Hi5"
        Me.Hi5.Size = New System.Drawing.Size(23, 15)
        Me.Hi5.TabIndex = 6
        Me.Hi5.Text = "５"
        Me.Hi5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hi4
        '
        Me.Hi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi4.Location = New System.Drawing.Point(6, 59)
        Me.Hi4.Name = "Hi4"
        Me.Hi4.Size = New System.Drawing.Size(23, 15)
        Me.Hi4.TabIndex = 5
        Me.Hi4.Text = "４"
        Me.Hi4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hi3
        '
        Me.Hi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi3.Location = New System.Drawing.Point(6, 43)
        Me.Hi3.Name = "Hi3"
        Me.Hi3.Size = New System.Drawing.Size(23, 15)
        Me.Hi3.TabIndex = 4
        Me.Hi3.Text = "３"
        Me.Hi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hi2
        '
        Me.Hi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi2.Location = New System.Drawing.Point(6, 27)
        Me.Hi2.Name = "Hi2"
        Me.Hi2.Size = New System.Drawing.Size(23, 15)
        Me.Hi2.TabIndex = 3
        Me.Hi2.Text = "２"
        Me.Hi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hi10
        '
        Me.Hi10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi10.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Hi10.Location = New System.Drawing.Point(6, 160)
        Me.Hi10.Name = "Hi10"
        Me.Hi10.Size = New System.Drawing.Size(23, 15)
        Me.Hi10.TabIndex = 2
        Me.Hi10.Text = "10"
        '
        'Hi1
        '
        Me.Hi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hi1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Hi1.Location = New System.Drawing.Point(6, 11)
        Me.Hi1.Name = "Hi1"
        Me.Hi1.Size = New System.Drawing.Size(23, 15)
        Me.Hi1.TabIndex = 1
        Me.Hi1.Text = "１"
        Me.Hi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Jigen0)
        Me.Panel6.Controls.Add(Me.Jigen11)
        Me.Panel6.Controls.Add(Me.Jigen10)
        Me.Panel6.Controls.Add(Me.Jigen9)
        Me.Panel6.Controls.Add(Me.Jigen8)
        Me.Panel6.Controls.Add(Me.Jigen7)
        Me.Panel6.Controls.Add(Me.Jigen6)
        Me.Panel6.Controls.Add(Me.Jigen5)
        Me.Panel6.Controls.Add(Me.Jigen4)
        Me.Panel6.Controls.Add(Me.Jigen3)
        Me.Panel6.Controls.Add(Me.Jigen2)
        Me.Panel6.Controls.Add(Me.Jigen1)
        Me.Panel6.Location = New System.Drawing.Point(704, 44)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(74, 282)
        Me.Panel6.TabIndex = 74
        Me.Panel6.Tag = "obj"
        Me.Panel6.Visible = False
        '
        'Jigen0
        '
        Me.Jigen0.AutoSize = True
        Me.Jigen0.Checked = True
        Me.Jigen0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen0.Location = New System.Drawing.Point(3, 381)
        Me.Jigen0.Name = "Jigen0"
        Me.Jigen0.Size = New System.Drawing.Size(67, 18)
        Me.Jigen0.TabIndex = 12
        Me.Jigen0.TabStop = True
        Me.Jigen0.Text = "放課後"
        Me.Jigen0.UseVisualStyleBackColor = True
        '
        'Jigen11
        '
        Me.Jigen11.AutoSize = True
        Me.Jigen11.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen11.Location = New System.Drawing.Point(6, 256)
        Me.Jigen11.Name = "Jigen11"
        Me.Jigen11.Size = New System.Drawing.Size(67, 18)
        Me.Jigen11.TabIndex = 11
        Me.Jigen11.Tag = "tim"
        Me.Jigen11.Text = "放課後"
        Me.Jigen11.UseVisualStyleBackColor = True
        '
        'Jigen10
        '
        Me.Jigen10.AutoSize = True
        Me.Jigen10.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen10.Location = New System.Drawing.Point(6, 234)
        Me.Jigen10.Name = "Jigen10"
        Me.Jigen10.Size = New System.Drawing.Size(63, 18)
        Me.Jigen10.TabIndex = 10
        Me.Jigen10.Tag = "tim"
        Me.Jigen10.Text = "８時限"
        Me.Jigen10.UseVisualStyleBackColor = True
        '
        'Jigen9
        '
        Me.Jigen9.AutoSize = True
        Me.Jigen9.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen9.Location = New System.Drawing.Point(6, 213)
        Me.Jigen9.Name = "Jigen9"
        Me.Jigen9.Size = New System.Drawing.Size(63, 18)
        Me.Jigen9.TabIndex = 9
        Me.Jigen9.Tag = "tim"
        Me.Jigen9.Text = "７時限"
        Me.Jigen9.UseVisualStyleBackColor = True
        '
        'Jigen8
        '
        Me.Jigen8.AutoSize = True
        Me.Jigen8.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen8.Location = New System.Drawing.Point(6, 184)
        Me.Jigen8.Name = "Jigen8"
        Me.Jigen8.Size = New System.Drawing.Size(63, 18)
        Me.Jigen8.TabIndex = 8
        Me.Jigen8.Tag = "tim"
        Me.Jigen8.Text = "６時限"
        Me.Jigen8.UseVisualStyleBackColor = True
        '
        'Jigen7
        '
        Me.Jigen7.AutoSize = True
        Me.Jigen7.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen7.Location = New System.Drawing.Point(6, 163)
        Me.Jigen7.Name = "Jigen7"
        Me.Jigen7.Size = New System.Drawing.Size(63, 18)
        Me.Jigen7.TabIndex = 7
        Me.Jigen7.Tag = "tim"
        Me.Jigen7.Text = "５時限"
        Me.Jigen7.UseVisualStyleBackColor = True
        '
        'Jigen6
        '
        Me.Jigen6.AutoSize = True
        Me.Jigen6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen6.Location = New System.Drawing.Point(6, 133)
        Me.Jigen6.Name = "Jigen6"
        Me.Jigen6.Size = New System.Drawing.Size(65, 18)
        Me.Jigen6.TabIndex = 6
        Me.Jigen6.Tag = "tim"
        Me.Jigen6.Text = "昼休み"
        Me.Jigen6.UseVisualStyleBackColor = True
        '
        'Jigen5
        '
        Me.Jigen5.AutoSize = True
        Me.Jigen5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen5.Location = New System.Drawing.Point(6, 103)
        Me.Jigen5.Name = "Jigen5"
        Me.Jigen5.Size = New System.Drawing.Size(63, 18)
        Me.Jigen5.TabIndex = 5
        Me.Jigen5.Tag = "tim"
        Me.Jigen5.Text = "４時限"
        Me.Jigen5.UseVisualStyleBackColor = True
        '
        'Jigen4
        '
        Me.Jigen4.AutoSize = True
        Me.Jigen4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen4.Location = New System.Drawing.Point(6, 81)
        Me.Jigen4.Name = "Jigen4"
        Me.Jigen4.Size = New System.Drawing.Size(63, 18)
        Me.Jigen4.TabIndex = 4
        Me.Jigen4.Tag = "tim"
        Me.Jigen4.Text = "３時限"
        Me.Jigen4.UseVisualStyleBackColor = True
        '
        'Jigen3
        '
        Me.Jigen3.AutoSize = True
        Me.Jigen3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen3.Location = New System.Drawing.Point(6, 59)
        Me.Jigen3.Name = "Jigen3"
        Me.Jigen3.Size = New System.Drawing.Size(63, 18)
        Me.Jigen3.TabIndex = 3
        Me.Jigen3.Tag = "tim"
        Me.Jigen3.Text = "２時限"
        Me.Jigen3.UseVisualStyleBackColor = True
        '
        'Jigen2
        '
        Me.Jigen2.AutoSize = True
        Me.Jigen2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen2.Location = New System.Drawing.Point(6, 37)
        Me.Jigen2.Name = "Jigen2"
        Me.Jigen2.Size = New System.Drawing.Size(63, 18)
        Me.Jigen2.TabIndex = 2
        Me.Jigen2.Tag = "tim"
        Me.Jigen2.Text = "１時限"
        Me.Jigen2.UseVisualStyleBackColor = True
        '
        'Jigen1
        '
        Me.Jigen1.AutoSize = True
        Me.Jigen1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Jigen1.Location = New System.Drawing.Point(6, 12)
        Me.Jigen1.Name = "Jigen1"
        Me.Jigen1.Size = New System.Drawing.Size(67, 18)
        Me.Jigen1.TabIndex = 1
        Me.Jigen1.Tag = "tim"
        Me.Jigen1.Text = "朝礼時"
        Me.Jigen1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label2.Location = New System.Drawing.Point(589, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 14)
        Me.Label2.TabIndex = 75
        Me.Label2.Tag = "obj"
        Me.Label2.Text = "月"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label3.Location = New System.Drawing.Point(641, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 14)
        Me.Label3.TabIndex = 76
        Me.Label3.Tag = "obj"
        Me.Label3.Text = "日"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label4.Location = New System.Drawing.Point(710, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 14)
        Me.Label4.TabIndex = 77
        Me.Label4.Tag = "obj"
        Me.Label4.Text = "来室"
        Me.Label4.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label64.Location = New System.Drawing.Point(18, 332)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(35, 14)
        Me.Label64.TabIndex = 76
        Me.Label64.Tag = "obj"
        Me.Label64.Text = "疾患"
        Me.Label64.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label65.Location = New System.Drawing.Point(406, 332)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(35, 14)
        Me.Label65.TabIndex = 77
        Me.Label65.Tag = "obj"
        Me.Label65.Text = "処置"
        Me.Label65.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Silver
        Me.Button1.Location = New System.Drawing.Point(696, 517)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 31)
        Me.Button1.TabIndex = 80
        Me.Button1.Tag = "obj"
        Me.Button1.Text = "Ｏ Ｋ"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Kumi20)
        Me.Panel8.Controls.Add(Me.Kumi19)
        Me.Panel8.Controls.Add(Me.Kumi18)
        Me.Panel8.Controls.Add(Me.Kumi17)
        Me.Panel8.Controls.Add(Me.Kumi16)
        Me.Panel8.Controls.Add(Me.Kumi15)
        Me.Panel8.Controls.Add(Me.Kumi14)
        Me.Panel8.Controls.Add(Me.Kumi13)
        Me.Panel8.Controls.Add(Me.Kumi12)
        Me.Panel8.Controls.Add(Me.Kumi11)
        Me.Panel8.Controls.Add(Me.Kumi10)
        Me.Panel8.Controls.Add(Me.Kumi0)
        Me.Panel8.Controls.Add(Me.Kumi9)
        Me.Panel8.Controls.Add(Me.Kumi6)
        Me.Panel8.Controls.Add(Me.Kumi8)
        Me.Panel8.Controls.Add(Me.Kumi5)
        Me.Panel8.Controls.Add(Me.Kumi7)
        Me.Panel8.Controls.Add(Me.Kumi4)
        Me.Panel8.Controls.Add(Me.Kumi3)
        Me.Panel8.Controls.Add(Me.Kumi2)
        Me.Panel8.Controls.Add(Me.Kumi1)
        Me.Panel8.Location = New System.Drawing.Point(68, 44)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(47, 146)
        Me.Panel8.TabIndex = 81
        Me.Panel8.Tag = ""
        Me.Panel8.Visible = False
        '
        'Kumi20
        '
        Me.Kumi20.AutoSize = True
        Me.Kumi20.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi20.Location = New System.Drawing.Point(48, 214)
        Me.Kumi20.Name = "Kumi20"
        Me.Kumi20.Size = New System.Drawing.Size(39, 18)
        Me.Kumi20.TabIndex = 95
        Me.Kumi20.Tag = "kum"
        Me.Kumi20.Text = "組"
        Me.Kumi20.UseVisualStyleBackColor = True
        '
        'Kumi19
        '
        Me.Kumi19.AutoSize = True
        Me.Kumi19.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi19.Location = New System.Drawing.Point(48, 190)
        Me.Kumi19.Name = "Kumi19"
        Me.Kumi19.Size = New System.Drawing.Size(39, 18)
        Me.Kumi19.TabIndex = 94
        Me.Kumi19.Tag = "kum"
        Me.Kumi19.Text = "組"
        Me.Kumi19.UseVisualStyleBackColor = True
        '
        'Kumi18
        '
        Me.Kumi18.AutoSize = True
        Me.Kumi18.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi18.Location = New System.Drawing.Point(48, 167)
        Me.Kumi18.Name = "Kumi18"
        Me.Kumi18.Size = New System.Drawing.Size(39, 18)
        Me.Kumi18.TabIndex = 93
        Me.Kumi18.Tag = "kum"
        Me.Kumi18.Text = "組"
        Me.Kumi18.UseVisualStyleBackColor = True
        '
        'Kumi17
        '
        Me.Kumi17.AutoSize = True
        Me.Kumi17.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi17.Location = New System.Drawing.Point(48, 145)
        Me.Kumi17.Name = "Kumi17"
        Me.Kumi17.Size = New System.Drawing.Size(39, 18)
        Me.Kumi17.TabIndex = 92
        Me.Kumi17.Tag = "kum"
        Me.Kumi17.Text = "組"
        Me.Kumi17.UseVisualStyleBackColor = True
        '
        'Kumi16
        '
        Me.Kumi16.AutoSize = True
        Me.Kumi16.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi16.Location = New System.Drawing.Point(48, 122)
        Me.Kumi16.Name = "Kumi16"
        Me.Kumi16.Size = New System.Drawing.Size(39, 18)
        Me.Kumi16.TabIndex = 91
        Me.Kumi16.Tag = "kum"
        Me.Kumi16.Text = "組"
        Me.Kumi16.UseVisualStyleBackColor = True
        '
        'Kumi15
        '
        Me.Kumi15.AutoSize = True
        Me.Kumi15.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi15.Location = New System.Drawing.Point(48, 99)
        Me.Kumi15.Name = "Kumi15"
        Me.Kumi15.Size = New System.Drawing.Size(39, 18)
        Me.Kumi15.TabIndex = 90
        Me.Kumi15.Tag = "kum"
        Me.Kumi15.Text = "組"
        Me.Kumi15.UseVisualStyleBackColor = True
        '
        'Kumi14
        '
        Me.Kumi14.AutoSize = True
        Me.Kumi14.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi14.Location = New System.Drawing.Point(48, 77)
        Me.Kumi14.Name = "Kumi14"
        Me.Kumi14.Size = New System.Drawing.Size(39, 18)
        Me.Kumi14.TabIndex = 89
        Me.Kumi14.Tag = "kum"
        Me.Kumi14.Text = "組"
        Me.Kumi14.UseVisualStyleBackColor = True
        '
        'Kumi13
        '
        Me.Kumi13.AutoSize = True
        Me.Kumi13.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi13.Location = New System.Drawing.Point(48, 56)
        Me.Kumi13.Name = "Kumi13"
        Me.Kumi13.Size = New System.Drawing.Size(39, 18)
        Me.Kumi13.TabIndex = 88
        Me.Kumi13.Tag = "kum"
        Me.Kumi13.Text = "組"
        Me.Kumi13.UseVisualStyleBackColor = True
        '
        'Kumi12
        '
        Me.Kumi12.AutoSize = True
        Me.Kumi12.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi12.Location = New System.Drawing.Point(48, 35)
        Me.Kumi12.Name = "Kumi12"
        Me.Kumi12.Size = New System.Drawing.Size(39, 18)
        Me.Kumi12.TabIndex = 87
        Me.Kumi12.Tag = "kum"
        Me.Kumi12.Text = "組"
        Me.Kumi12.UseVisualStyleBackColor = True
        '
        'Kumi11
        '
        Me.Kumi11.AutoSize = True
        Me.Kumi11.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi11.Location = New System.Drawing.Point(48, 13)
        Me.Kumi11.Name = "Kumi11"
        Me.Kumi11.Size = New System.Drawing.Size(39, 18)
        Me.Kumi11.TabIndex = 86
        Me.Kumi11.Tag = "kum"
        Me.Kumi11.Text = "組"
        Me.Kumi11.UseVisualStyleBackColor = True
        '
        'Kumi10
        '
        Me.Kumi10.AutoSize = True
        Me.Kumi10.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi10.Location = New System.Drawing.Point(7, 214)
        Me.Kumi10.Name = "Kumi10"
        Me.Kumi10.Size = New System.Drawing.Size(39, 18)
        Me.Kumi10.TabIndex = 85
        Me.Kumi10.Tag = "kum"
        Me.Kumi10.Text = "組"
        Me.Kumi10.UseVisualStyleBackColor = True
        '
        'Kumi0
        '
        Me.Kumi0.AutoSize = True
        Me.Kumi0.Checked = True
        Me.Kumi0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi0.Location = New System.Drawing.Point(3, 328)
        Me.Kumi0.Name = "Kumi0"
        Me.Kumi0.Size = New System.Drawing.Size(39, 18)
        Me.Kumi0.TabIndex = 84
        Me.Kumi0.TabStop = True
        Me.Kumi0.Tag = "gkn"
        Me.Kumi0.Text = "no"
        Me.Kumi0.UseVisualStyleBackColor = True
        '
        'Kumi9
        '
        Me.Kumi9.AutoSize = True
        Me.Kumi9.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi9.Location = New System.Drawing.Point(7, 190)
        Me.Kumi9.Name = "Kumi9"
        Me.Kumi9.Size = New System.Drawing.Size(39, 18)
        Me.Kumi9.TabIndex = 83
        Me.Kumi9.Tag = "kum"
        Me.Kumi9.Text = "組"
        Me.Kumi9.UseVisualStyleBackColor = True
        '
        'Kumi6
        '
        Me.Kumi6.AutoSize = True
        Me.Kumi6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi6.Location = New System.Drawing.Point(7, 122)
        Me.Kumi6.Name = "Kumi6"
        Me.Kumi6.Size = New System.Drawing.Size(39, 18)
        Me.Kumi6.TabIndex = 5
        Me.Kumi6.Tag = "kum"
        Me.Kumi6.Text = "組"
        Me.Kumi6.UseVisualStyleBackColor = True
        '
        'Kumi8
        '
        Me.Kumi8.AutoSize = True
        Me.Kumi8.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi8.Location = New System.Drawing.Point(7, 167)
        Me.Kumi8.Name = "Kumi8"
        Me.Kumi8.Size = New System.Drawing.Size(39, 18)
        Me.Kumi8.TabIndex = 82
        Me.Kumi8.Tag = "kum"
        Me.Kumi8.Text = "組"
        Me.Kumi8.UseVisualStyleBackColor = True
        '
        'Kumi5
        '
        Me.Kumi5.AutoSize = True
        Me.Kumi5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi5.Location = New System.Drawing.Point(7, 99)
        Me.Kumi5.Name = "Kumi5"
        Me.Kumi5.Size = New System.Drawing.Size(39, 18)
        Me.Kumi5.TabIndex = 4
        Me.Kumi5.Tag = "kum"
        Me.Kumi5.Text = "組"
        Me.Kumi5.UseVisualStyleBackColor = True
        '
        'Kumi7
        '
        Me.Kumi7.AutoSize = True
        Me.Kumi7.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi7.Location = New System.Drawing.Point(7, 145)
        Me.Kumi7.Name = "Kumi7"
        Me.Kumi7.Size = New System.Drawing.Size(39, 18)
        Me.Kumi7.TabIndex = 81
        Me.Kumi7.Tag = "kum"
        Me.Kumi7.Text = "組"
        Me.Kumi7.UseVisualStyleBackColor = True
        '
        'Kumi4
        '
        Me.Kumi4.AutoSize = True
        Me.Kumi4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi4.Location = New System.Drawing.Point(7, 77)
        Me.Kumi4.Name = "Kumi4"
        Me.Kumi4.Size = New System.Drawing.Size(39, 18)
        Me.Kumi4.TabIndex = 3
        Me.Kumi4.Tag = "kum"
        Me.Kumi4.Text = "組"
        Me.Kumi4.UseVisualStyleBackColor = True
        '
        'Kumi3
        '
        Me.Kumi3.AutoSize = True
        Me.Kumi3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi3.Location = New System.Drawing.Point(7, 56)
        Me.Kumi3.Name = "Kumi3"
        Me.Kumi3.Size = New System.Drawing.Size(39, 18)
        Me.Kumi3.TabIndex = 2
        Me.Kumi3.Tag = "kum"
        Me.Kumi3.Text = "組"
        Me.Kumi3.UseVisualStyleBackColor = True
        '
        'Kumi2
        '
        Me.Kumi2.AutoSize = True
        Me.Kumi2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi2.Location = New System.Drawing.Point(7, 35)
        Me.Kumi2.Name = "Kumi2"
        Me.Kumi2.Size = New System.Drawing.Size(39, 18)
        Me.Kumi2.TabIndex = 1
        Me.Kumi2.Tag = "kum"
        Me.Kumi2.Text = "組"
        Me.Kumi2.UseVisualStyleBackColor = True
        '
        'Kumi1
        '
        Me.Kumi1.AutoSize = True
        Me.Kumi1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Kumi1.Location = New System.Drawing.Point(7, 13)
        Me.Kumi1.Name = "Kumi1"
        Me.Kumi1.Size = New System.Drawing.Size(39, 18)
        Me.Kumi1.TabIndex = 0
        Me.Kumi1.Tag = "kum"
        Me.Kumi1.Text = "組"
        Me.Kumi1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label1.Location = New System.Drawing.Point(74, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 14)
        Me.Label1.TabIndex = 82
        Me.Label1.Tag = ""
        Me.Label1.Text = "組"
        Me.Label1.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Nam60)
        Me.Panel9.Controls.Add(Me.Nam59)
        Me.Panel9.Controls.Add(Me.Nam58)
        Me.Panel9.Controls.Add(Me.Nam57)
        Me.Panel9.Controls.Add(Me.Nam56)
        Me.Panel9.Controls.Add(Me.Nam55)
        Me.Panel9.Controls.Add(Me.Nam54)
        Me.Panel9.Controls.Add(Me.Nam53)
        Me.Panel9.Controls.Add(Me.Nam52)
        Me.Panel9.Controls.Add(Me.Nam51)
        Me.Panel9.Controls.Add(Me.Nam0)
        Me.Panel9.Controls.Add(Me.Nam50)
        Me.Panel9.Controls.Add(Me.Nam49)
        Me.Panel9.Controls.Add(Me.Nam48)
        Me.Panel9.Controls.Add(Me.Nam47)
        Me.Panel9.Controls.Add(Me.Nam46)
        Me.Panel9.Controls.Add(Me.Nam45)
        Me.Panel9.Controls.Add(Me.Nam44)
        Me.Panel9.Controls.Add(Me.Nam43)
        Me.Panel9.Controls.Add(Me.Nam42)
        Me.Panel9.Controls.Add(Me.Nam41)
        Me.Panel9.Controls.Add(Me.Nam40)
        Me.Panel9.Controls.Add(Me.Nam39)
        Me.Panel9.Controls.Add(Me.Nam38)
        Me.Panel9.Controls.Add(Me.Nam37)
        Me.Panel9.Controls.Add(Me.Nam36)
        Me.Panel9.Controls.Add(Me.Nam35)
        Me.Panel9.Controls.Add(Me.Nam34)
        Me.Panel9.Controls.Add(Me.Nam33)
        Me.Panel9.Controls.Add(Me.Nam32)
        Me.Panel9.Controls.Add(Me.Nam31)
        Me.Panel9.Controls.Add(Me.Nam30)
        Me.Panel9.Controls.Add(Me.Nam29)
        Me.Panel9.Controls.Add(Me.Nam28)
        Me.Panel9.Controls.Add(Me.Nam27)
        Me.Panel9.Controls.Add(Me.Nam26)
        Me.Panel9.Controls.Add(Me.Nam25)
        Me.Panel9.Controls.Add(Me.Nam24)
        Me.Panel9.Controls.Add(Me.Nam23)
        Me.Panel9.Controls.Add(Me.Nam22)
        Me.Panel9.Controls.Add(Me.Nam21)
        Me.Panel9.Controls.Add(Me.Nam20)
        Me.Panel9.Controls.Add(Me.Nam19)
        Me.Panel9.Controls.Add(Me.Nam18)
        Me.Panel9.Controls.Add(Me.Nam17)
        Me.Panel9.Controls.Add(Me.Nam16)
        Me.Panel9.Controls.Add(Me.Nam15)
        Me.Panel9.Controls.Add(Me.Nam14)
        Me.Panel9.Controls.Add(Me.Nam13)
        Me.Panel9.Controls.Add(Me.Nam12)
        Me.Panel9.Controls.Add(Me.Nam11)
        Me.Panel9.Controls.Add(Me.Nam10)
        Me.Panel9.Controls.Add(Me.Nam9)
        Me.Panel9.Controls.Add(Me.Nam8)
        Me.Panel9.Controls.Add(Me.Nam7)
        Me.Panel9.Controls.Add(Me.Nam6)
        Me.Panel9.Controls.Add(Me.Nam5)
        Me.Panel9.Controls.Add(Me.Nam4)
        Me.Panel9.Controls.Add(Me.Nam3)
        Me.Panel9.Controls.Add(Me.Nam2)
        Me.Panel9.Controls.Add(Me.Nam1)
        Me.Panel9.Location = New System.Drawing.Point(124, 44)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(452, 282)
        Me.Panel9.TabIndex = 83
        Me.Panel9.Tag = "obj"
        Me.Panel9.Visible = False
        '
        'Nam60
        '
        Me.Nam60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam60.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam60.Location = New System.Drawing.Point(376, 253)
        Me.Nam60.Name = "Nam60"
        Me.Nam60.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam60.Size = New System.Drawing.Size(68, 20)
        Me.Nam60.TabIndex = 145
        Me.Nam60.Tag = "nam"
        Me.Nam60.Text = "01 名前名前名前"
        Me.Nam60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam60.Visible = False
        '
        'Nam59
        '
        Me.Nam59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam59.Location = New System.Drawing.Point(376, 226)
        Me.Nam59.Name = "Nam59"
        Me.Nam59.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam59.Size = New System.Drawing.Size(68, 20)
        Me.Nam59.TabIndex = 144
        Me.Nam59.Tag = "nam"
        Me.Nam59.Text = "01 名前名前名前"
        Me.Nam59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam59.Visible = False
        '
        'Nam58
        '
        Me.Nam58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam58.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam58.Location = New System.Drawing.Point(376, 199)
        Me.Nam58.Name = "Nam58"
        Me.Nam58.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam58.Size = New System.Drawing.Size(68, 20)
        Me.Nam58.TabIndex = 143
        Me.Nam58.Tag = "nam"
        Me.Nam58.Text = "01 名前名前名前"
        Me.Nam58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam58.Visible = False
        '
        'Nam57
        '
        Me.Nam57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam57.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam57.Location = New System.Drawing.Point(376, 172)
        Me.Nam57.Name = "Nam57"
        Me.Nam57.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam57.Size = New System.Drawing.Size(68, 20)
        Me.Nam57.TabIndex = 142
        Me.Nam57.Tag = "nam"
        Me.Nam57.Text = "01 名前名前名前"
        Me.Nam57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam57.Visible = False
        '
        'Nam56
        '
        Me.Nam56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam56.Location = New System.Drawing.Point(376, 145)
        Me.Nam56.Name = "Nam56"
        Me.Nam56.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam56.Size = New System.Drawing.Size(68, 20)
        Me.Nam56.TabIndex = 141
        Me.Nam56.Tag = "nam"
        Me.Nam56.Text = "01 名前名前名前"
        Me.Nam56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam56.Visible = False
        '
        'Nam55
        '
        Me.Nam55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam55.Location = New System.Drawing.Point(376, 118)
        Me.Nam55.Name = "Nam55"
        Me.Nam55.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam55.Size = New System.Drawing.Size(68, 20)
        Me.Nam55.TabIndex = 140
        Me.Nam55.Tag = "nam"
        Me.Nam55.Text = "01 名前名前名前"
        Me.Nam55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam55.Visible = False
        '
        'Nam54
        '
        Me.Nam54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam54.Location = New System.Drawing.Point(376, 91)
        Me.Nam54.Name = "Nam54"
        Me.Nam54.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam54.Size = New System.Drawing.Size(68, 20)
        Me.Nam54.TabIndex = 139
        Me.Nam54.Tag = "nam"
        Me.Nam54.Text = "01 名前名前名前"
        Me.Nam54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam54.Visible = False
        '
        'Nam53
        '
        Me.Nam53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam53.Location = New System.Drawing.Point(376, 64)
        Me.Nam53.Name = "Nam53"
        Me.Nam53.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam53.Size = New System.Drawing.Size(68, 20)
        Me.Nam53.TabIndex = 138
        Me.Nam53.Tag = "nam"
        Me.Nam53.Text = "01 名前名前名前"
        Me.Nam53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam53.Visible = False
        '
        'Nam52
        '
        Me.Nam52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam52.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam52.Location = New System.Drawing.Point(376, 37)
        Me.Nam52.Name = "Nam52"
        Me.Nam52.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam52.Size = New System.Drawing.Size(68, 20)
        Me.Nam52.TabIndex = 137
        Me.Nam52.Tag = "nam"
        Me.Nam52.Text = "01 名前名前名前"
        Me.Nam52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam52.Visible = False
        '
        'Nam51
        '
        Me.Nam51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam51.Location = New System.Drawing.Point(376, 10)
        Me.Nam51.Name = "Nam51"
        Me.Nam51.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam51.Size = New System.Drawing.Size(68, 20)
        Me.Nam51.TabIndex = 136
        Me.Nam51.Tag = "nam"
        Me.Nam51.Text = "01 名前名前名前"
        Me.Nam51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam51.Visible = False
        '
        'Nam0
        '
        Me.Nam0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam0.Location = New System.Drawing.Point(10, 326)
        Me.Nam0.Name = "Nam0"
        Me.Nam0.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam0.Size = New System.Drawing.Size(68, 20)
        Me.Nam0.TabIndex = 135
        Me.Nam0.Tag = "nam"
        Me.Nam0.Text = "01 名前名前名"
        Me.Nam0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Nam50
        '
        Me.Nam50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam50.Location = New System.Drawing.Point(302, 253)
        Me.Nam50.Name = "Nam50"
        Me.Nam50.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam50.Size = New System.Drawing.Size(68, 20)
        Me.Nam50.TabIndex = 134
        Me.Nam50.Tag = "nam"
        Me.Nam50.Text = "01 名前名前名前"
        Me.Nam50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam50.Visible = False
        '
        'Nam49
        '
        Me.Nam49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam49.Location = New System.Drawing.Point(302, 226)
        Me.Nam49.Name = "Nam49"
        Me.Nam49.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam49.Size = New System.Drawing.Size(68, 20)
        Me.Nam49.TabIndex = 133
        Me.Nam49.Tag = "nam"
        Me.Nam49.Text = "01 名前名前名前"
        Me.Nam49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam49.Visible = False
        '
        'Nam48
        '
        Me.Nam48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam48.Location = New System.Drawing.Point(302, 199)
        Me.Nam48.Name = "Nam48"
        Me.Nam48.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam48.Size = New System.Drawing.Size(68, 20)
        Me.Nam48.TabIndex = 132
        Me.Nam48.Tag = "nam"
        Me.Nam48.Text = "01 名前名前名前"
        Me.Nam48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam48.Visible = False
        '
        'Nam47
        '
        Me.Nam47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam47.Location = New System.Drawing.Point(302, 172)
        Me.Nam47.Name = "Nam47"
        Me.Nam47.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam47.Size = New System.Drawing.Size(68, 20)
        Me.Nam47.TabIndex = 131
        Me.Nam47.Tag = "nam"
        Me.Nam47.Text = "01 名前名前名前"
        Me.Nam47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam47.Visible = False
        '
        'Nam46
        '
        Me.Nam46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam46.Location = New System.Drawing.Point(302, 145)
        Me.Nam46.Name = "Nam46"
        Me.Nam46.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam46.Size = New System.Drawing.Size(68, 20)
        Me.Nam46.TabIndex = 130
        Me.Nam46.Tag = "nam"
        Me.Nam46.Text = "01 名前名前名前"
        Me.Nam46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam46.Visible = False
        '
        'Nam45
        '
        Me.Nam45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam45.Location = New System.Drawing.Point(302, 118)
        Me.Nam45.Name = "Nam45"
        Me.Nam45.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam45.Size = New System.Drawing.Size(68, 20)
        Me.Nam45.TabIndex = 129
        Me.Nam45.Tag = "nam"
        Me.Nam45.Text = "01 名前名前名前"
        Me.Nam45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam45.Visible = False
        '
        'Nam44
        '
        Me.Nam44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam44.Location = New System.Drawing.Point(302, 91)
        Me.Nam44.Name = "Nam44"
        Me.Nam44.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam44.Size = New System.Drawing.Size(68, 20)
        Me.Nam44.TabIndex = 128
        Me.Nam44.Tag = "nam"
        Me.Nam44.Text = "01 名前名前名前"
        Me.Nam44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam44.Visible = False
        '
        'Nam43
        '
        Me.Nam43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam43.Location = New System.Drawing.Point(302, 64)
        Me.Nam43.Name = "Nam43"
        Me.Nam43.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam43.Size = New System.Drawing.Size(68, 20)
        Me.Nam43.TabIndex = 127
        Me.Nam43.Tag = "nam"
        Me.Nam43.Text = "01 名前名前名前"
        Me.Nam43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam43.Visible = False
        '
        'Nam42
        '
        Me.Nam42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam42.Location = New System.Drawing.Point(302, 37)
        Me.Nam42.Name = "Nam42"
        Me.Nam42.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam42.Size = New System.Drawing.Size(68, 20)
        Me.Nam42.TabIndex = 126
        Me.Nam42.Tag = "nam"
        Me.Nam42.Text = "01 名前名前名前"
        Me.Nam42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam42.Visible = False
        '
        'Nam41
        '
        Me.Nam41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam41.Location = New System.Drawing.Point(302, 10)
        Me.Nam41.Name = "Nam41"
        Me.Nam41.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam41.Size = New System.Drawing.Size(68, 20)
        Me.Nam41.TabIndex = 125
        Me.Nam41.Tag = "nam"
        Me.Nam41.Text = "01 名前名前名前"
        Me.Nam41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam41.Visible = False
        '
        'Nam40
        '
        Me.Nam40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam40.Location = New System.Drawing.Point(228, 254)
        Me.Nam40.Name = "Nam40"
        Me.Nam40.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam40.Size = New System.Drawing.Size(68, 20)
        Me.Nam40.TabIndex = 124
        Me.Nam40.Tag = "nam"
        Me.Nam40.Text = "01 名前名前名前"
        Me.Nam40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam40.Visible = False
        '
        'Nam39
        '
        Me.Nam39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam39.Location = New System.Drawing.Point(228, 227)
        Me.Nam39.Name = "Nam39"
        Me.Nam39.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam39.Size = New System.Drawing.Size(68, 20)
        Me.Nam39.TabIndex = 123
        Me.Nam39.Tag = "nam"
        Me.Nam39.Text = "01 名前名前名前"
        Me.Nam39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam39.Visible = False
        '
        'Nam38
        '
        Me.Nam38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam38.Location = New System.Drawing.Point(228, 200)
        Me.Nam38.Name = "Nam38"
        Me.Nam38.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam38.Size = New System.Drawing.Size(68, 20)
        Me.Nam38.TabIndex = 122
        Me.Nam38.Tag = "nam"
        Me.Nam38.Text = "01 名前名前名前"
        Me.Nam38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam38.Visible = False
        '
        'Nam37
        '
        Me.Nam37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam37.Location = New System.Drawing.Point(228, 173)
        Me.Nam37.Name = "Nam37"
        Me.Nam37.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam37.Size = New System.Drawing.Size(68, 20)
        Me.Nam37.TabIndex = 121
        Me.Nam37.Tag = "nam"
        Me.Nam37.Text = "01 名前名前名前"
        Me.Nam37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam37.Visible = False
        '
        'Nam36
        '
        Me.Nam36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam36.Location = New System.Drawing.Point(228, 146)
        Me.Nam36.Name = "Nam36"
        Me.Nam36.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam36.Size = New System.Drawing.Size(68, 20)
        Me.Nam36.TabIndex = 120
        Me.Nam36.Tag = "nam"
        Me.Nam36.Text = "01 名前名前名前"
        Me.Nam36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam36.Visible = False
        '
        'Nam35
        '
        Me.Nam35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam35.Location = New System.Drawing.Point(228, 119)
        Me.Nam35.Name = "Nam35"
        Me.Nam35.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam35.Size = New System.Drawing.Size(68, 20)
        Me.Nam35.TabIndex = 119
        Me.Nam35.Tag = "nam"
        Me.Nam35.Text = "01 名前名前名前"
        Me.Nam35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam35.Visible = False
        '
        'Nam34
        '
        Me.Nam34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam34.Location = New System.Drawing.Point(228, 92)
        Me.Nam34.Name = "Nam34"
        Me.Nam34.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam34.Size = New System.Drawing.Size(68, 20)
        Me.Nam34.TabIndex = 118
        Me.Nam34.Tag = "nam"
        Me.Nam34.Text = "01 名前名前名前"
        Me.Nam34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam34.Visible = False
        '
        'Nam33
        '
        Me.Nam33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam33.Location = New System.Drawing.Point(228, 65)
        Me.Nam33.Name = "Nam33"
        Me.Nam33.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam33.Size = New System.Drawing.Size(68, 20)
        Me.Nam33.TabIndex = 117
        Me.Nam33.Tag = "nam"
        Me.Nam33.Text = "01 名前名前名前"
        Me.Nam33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam33.Visible = False
        '
        'Nam32
        '
        Me.Nam32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam32.Location = New System.Drawing.Point(228, 38)
        Me.Nam32.Name = "Nam32"
        Me.Nam32.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam32.Size = New System.Drawing.Size(68, 20)
        Me.Nam32.TabIndex = 116
        Me.Nam32.Tag = "nam"
        Me.Nam32.Text = "01 名前名前名前"
        Me.Nam32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam32.Visible = False
        '
        'Nam31
        '
        Me.Nam31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam31.Location = New System.Drawing.Point(228, 11)
        Me.Nam31.Name = "Nam31"
        Me.Nam31.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam31.Size = New System.Drawing.Size(68, 20)
        Me.Nam31.TabIndex = 115
        Me.Nam31.Tag = "nam"
        Me.Nam31.Text = "01 名前名前名前"
        Me.Nam31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam31.Visible = False
        '
        'Nam30
        '
        Me.Nam30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam30.Location = New System.Drawing.Point(154, 254)
        Me.Nam30.Name = "Nam30"
        Me.Nam30.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam30.Size = New System.Drawing.Size(68, 20)
        Me.Nam30.TabIndex = 114
        Me.Nam30.Tag = "nam"
        Me.Nam30.Text = "01 名前名前名前"
        Me.Nam30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam30.Visible = False
        '
        'Nam29
        '
        Me.Nam29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam29.Location = New System.Drawing.Point(154, 227)
        Me.Nam29.Name = "Nam29"
        Me.Nam29.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam29.Size = New System.Drawing.Size(68, 20)
        Me.Nam29.TabIndex = 113
        Me.Nam29.Tag = "nam"
        Me.Nam29.Text = "01 名前名前名前"
        Me.Nam29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam29.Visible = False
        '
        'Nam28
        '
        Me.Nam28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam28.Location = New System.Drawing.Point(154, 200)
        Me.Nam28.Name = "Nam28"
        Me.Nam28.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam28.Size = New System.Drawing.Size(68, 20)
        Me.Nam28.TabIndex = 112
        Me.Nam28.Tag = "nam"
        Me.Nam28.Text = "01 名前名前名前"
        Me.Nam28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam28.Visible = False
        '
        'Nam27
        '
        Me.Nam27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam27.Location = New System.Drawing.Point(154, 173)
        Me.Nam27.Name = "Nam27"
        Me.Nam27.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam27.Size = New System.Drawing.Size(68, 20)
        Me.Nam27.TabIndex = 111
        Me.Nam27.Tag = "nam"
        Me.Nam27.Text = "01 名前名前名前"
        Me.Nam27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam27.Visible = False
        '
        'Nam26
        '
        Me.Nam26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam26.Location = New System.Drawing.Point(154, 146)
        Me.Nam26.Name = "Nam26"
        Me.Nam26.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam26.Size = New System.Drawing.Size(68, 20)
        Me.Nam26.TabIndex = 110
        Me.Nam26.Tag = "nam"
        Me.Nam26.Text = "01 名前名前名前"
        Me.Nam26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam26.Visible = False
        '
        'Nam25
        '
        Me.Nam25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam25.Location = New System.Drawing.Point(154, 119)
        Me.Nam25.Name = "Nam25"
        Me.Nam25.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam25.Size = New System.Drawing.Size(68, 20)
        Me.Nam25.TabIndex = 109
        Me.Nam25.Tag = "nam"
        Me.Nam25.Text = "01 名前名前名前"
        Me.Nam25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam25.Visible = False
        '
        'Nam24
        '
        Me.Nam24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam24.Location = New System.Drawing.Point(154, 92)
        Me.Nam24.Name = "Nam24"
        Me.Nam24.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam24.Size = New System.Drawing.Size(68, 20)
        Me.Nam24.TabIndex = 108
        Me.Nam24.Tag = "nam"
        Me.Nam24.Text = "01 名前名前名前"
        Me.Nam24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam24.Visible = False
        '
        'Nam23
        '
        Me.Nam23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam23.Location = New System.Drawing.Point(154, 65)
        Me.Nam23.Name = "Nam23"
        Me.Nam23.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam23.Size = New System.Drawing.Size(68, 20)
        Me.Nam23.TabIndex = 107
        Me.Nam23.Tag = "nam"
        Me.Nam23.Text = "01 名前名前名前"
        Me.Nam23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam23.Visible = False
        '
        'Nam22
        '
        Me.Nam22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam22.Location = New System.Drawing.Point(154, 38)
        Me.Nam22.Name = "Nam22"
        Me.Nam22.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam22.Size = New System.Drawing.Size(68, 20)
        Me.Nam22.TabIndex = 106
        Me.Nam22.Tag = "nam"
        Me.Nam22.Text = "01 名前名前名前"
        Me.Nam22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam22.Visible = False
        '
        'Nam21
        '
        Me.Nam21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam21.Location = New System.Drawing.Point(154, 11)
        Me.Nam21.Name = "Nam21"
        Me.Nam21.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam21.Size = New System.Drawing.Size(68, 20)
        Me.Nam21.TabIndex = 105
        Me.Nam21.Tag = "nam"
        Me.Nam21.Text = "01 名前名前名前"
        Me.Nam21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam21.Visible = False
        '
        'Nam20
        '
        Me.Nam20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam20.Location = New System.Drawing.Point(80, 254)
        Me.Nam20.Name = "Nam20"
        Me.Nam20.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam20.Size = New System.Drawing.Size(68, 20)
        Me.Nam20.TabIndex = 104
        Me.Nam20.Tag = "nam"
        Me.Nam20.Text = "01 名前名前名前"
        Me.Nam20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam20.Visible = False
        '
        'Nam19
        '
        Me.Nam19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam19.Location = New System.Drawing.Point(80, 227)
        Me.Nam19.Name = "Nam19"
        Me.Nam19.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam19.Size = New System.Drawing.Size(68, 20)
        Me.Nam19.TabIndex = 103
        Me.Nam19.Tag = "nam"
        Me.Nam19.Text = "01 名前名前名前"
        Me.Nam19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam19.Visible = False
        '
        'Nam18
        '
        Me.Nam18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam18.Location = New System.Drawing.Point(80, 200)
        Me.Nam18.Name = "Nam18"
        Me.Nam18.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam18.Size = New System.Drawing.Size(68, 20)
        Me.Nam18.TabIndex = 102
        Me.Nam18.Tag = "nam"
        Me.Nam18.Text = "01 名前名前名前"
        Me.Nam18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam18.Visible = False
        '
        'Nam17
        '
        Me.Nam17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam17.Location = New System.Drawing.Point(80, 173)
        Me.Nam17.Name = "Nam17"
        Me.Nam17.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam17.Size = New System.Drawing.Size(68, 20)
        Me.Nam17.TabIndex = 101
        Me.Nam17.Tag = "nam"
        Me.Nam17.Text = "01 名前名前名前"
        Me.Nam17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam17.Visible = False
        '
        'Nam16
        '
        Me.Nam16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam16.Location = New System.Drawing.Point(80, 146)
        Me.Nam16.Name = "Nam16"
        Me.Nam16.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam16.Size = New System.Drawing.Size(68, 20)
        Me.Nam16.TabIndex = 100
        Me.Nam16.Tag = "nam"
        Me.Nam16.Text = "01 名前名前名前"
        Me.Nam16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam16.Visible = False
        '
        'Nam15
        '
        Me.Nam15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam15.Location = New System.Drawing.Point(80, 119)
        Me.Nam15.Name = "Nam15"
        Me.Nam15.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam15.Size = New System.Drawing.Size(68, 20)
        Me.Nam15.TabIndex = 99
        Me.Nam15.Tag = "nam"
        Me.Nam15.Text = "01 名前名前名前"
        Me.Nam15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam15.Visible = False
        '
        'Nam14
        '
        Me.Nam14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam14.Location = New System.Drawing.Point(80, 92)
        Me.Nam14.Name = "Nam14"
        Me.Nam14.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam14.Size = New System.Drawing.Size(68, 20)
        Me.Nam14.TabIndex = 98
        Me.Nam14.Tag = "nam"
        Me.Nam14.Text = "01 名前名前名前"
        Me.Nam14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam14.Visible = False
        '
        'Nam13
        '
        Me.Nam13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam13.Location = New System.Drawing.Point(80, 65)
        Me.Nam13.Name = "Nam13"
        Me.Nam13.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam13.Size = New System.Drawing.Size(68, 20)
        Me.Nam13.TabIndex = 97
        Me.Nam13.Tag = "nam"
        Me.Nam13.Text = "01 名前名前名前"
        Me.Nam13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam13.Visible = False
        '
        'Nam12
        '
        Me.Nam12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam12.Location = New System.Drawing.Point(80, 38)
        Me.Nam12.Name = "Nam12"
        Me.Nam12.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam12.Size = New System.Drawing.Size(68, 20)
        Me.Nam12.TabIndex = 96
        Me.Nam12.Tag = "nam"
        Me.Nam12.Text = "01 名前名前名前"
        Me.Nam12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam12.Visible = False
        '
        'Nam11
        '
        Me.Nam11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam11.Location = New System.Drawing.Point(80, 11)
        Me.Nam11.Name = "Nam11"
        Me.Nam11.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam11.Size = New System.Drawing.Size(68, 20)
        Me.Nam11.TabIndex = 95
        Me.Nam11.Tag = "nam"
        Me.Nam11.Text = "01 名前名前名前"
        Me.Nam11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam11.Visible = False
        '
        'Nam10
        '
        Me.Nam10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam10.Location = New System.Drawing.Point(6, 254)
        Me.Nam10.Name = "Nam10"
        Me.Nam10.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam10.Size = New System.Drawing.Size(68, 20)
        Me.Nam10.TabIndex = 94
        Me.Nam10.Tag = "nam"
        Me.Nam10.Text = "01 名前名前名前"
        Me.Nam10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam10.Visible = False
        '
        'Nam9
        '
        Me.Nam9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam9.Location = New System.Drawing.Point(6, 227)
        Me.Nam9.Name = "Nam9"
        Me.Nam9.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam9.Size = New System.Drawing.Size(68, 20)
        Me.Nam9.TabIndex = 93
        Me.Nam9.Tag = "nam"
        Me.Nam9.Text = "01 名前名前名前"
        Me.Nam9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam9.Visible = False
        '
        'Nam8
        '
        Me.Nam8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam8.Location = New System.Drawing.Point(6, 200)
        Me.Nam8.Name = "Nam8"
        Me.Nam8.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam8.Size = New System.Drawing.Size(68, 20)
        Me.Nam8.TabIndex = 92
        Me.Nam8.Tag = "nam"
        Me.Nam8.Text = "01 名前名前名前"
        Me.Nam8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam8.Visible = False
        '
        'Nam7
        '
        Me.Nam7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam7.Location = New System.Drawing.Point(6, 173)
        Me.Nam7.Name = "Nam7"
        Me.Nam7.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam7.Size = New System.Drawing.Size(68, 20)
        Me.Nam7.TabIndex = 91
        Me.Nam7.Tag = "nam"
        Me.Nam7.Text = "01 名前名前名前"
        Me.Nam7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam7.Visible = False
        '
        'Nam6
        '
        Me.Nam6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam6.Location = New System.Drawing.Point(6, 146)
        Me.Nam6.Name = "Nam6"
        Me.Nam6.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam6.Size = New System.Drawing.Size(68, 20)
        Me.Nam6.TabIndex = 90
        Me.Nam6.Tag = "nam"
        Me.Nam6.Text = "01 名前名前名前"
        Me.Nam6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam6.Visible = False
        '
        'Nam5
        '
        Me.Nam5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam5.Location = New System.Drawing.Point(6, 119)
        Me.Nam5.Name = "Nam5"
        Me.Nam5.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam5.Size = New System.Drawing.Size(68, 20)
        Me.Nam5.TabIndex = 89
        Me.Nam5.Tag = "nam"
        Me.Nam5.Text = "01 名前名前名前"
        Me.Nam5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam5.Visible = False
        '
        'Nam4
        '
        Me.Nam4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam4.Location = New System.Drawing.Point(6, 92)
        Me.Nam4.Name = "Nam4"
        Me.Nam4.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam4.Size = New System.Drawing.Size(68, 20)
        Me.Nam4.TabIndex = 88
        Me.Nam4.Tag = "nam"
        Me.Nam4.Text = "01 名前名前名前"
        Me.Nam4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam4.Visible = False
        '
        'Nam3
        '
        Me.Nam3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam3.Location = New System.Drawing.Point(6, 65)
        Me.Nam3.Name = "Nam3"
        Me.Nam3.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam3.Size = New System.Drawing.Size(68, 20)
        Me.Nam3.TabIndex = 87
        Me.Nam3.Tag = "nam"
        Me.Nam3.Text = "01 名前名前名前"
        Me.Nam3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam3.Visible = False
        '
        'Nam2
        '
        Me.Nam2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam2.Location = New System.Drawing.Point(6, 38)
        Me.Nam2.Name = "Nam2"
        Me.Nam2.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam2.Size = New System.Drawing.Size(68, 20)
        Me.Nam2.TabIndex = 86
        Me.Nam2.Tag = "nam"
        Me.Nam2.Text = "01 名前名前名前"
        Me.Nam2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam2.Visible = False
        '
        'Nam1
        '
        Me.Nam1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nam1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nam1.Location = New System.Drawing.Point(6, 11)
        Me.Nam1.Name = "Nam1"
        Me.Nam1.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Nam1.Size = New System.Drawing.Size(68, 20)
        Me.Nam1.TabIndex = 85
        Me.Nam1.Tag = "nam"
        Me.Nam1.Text = "01 名前名前名前"
        Me.Nam1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nam1.Visible = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label101.Location = New System.Drawing.Point(134, 37)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(35, 14)
        Me.Label101.TabIndex = 85
        Me.Label101.Tag = "obj"
        Me.Label101.Text = "名前"
        Me.Label101.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(597, 338)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(180, 170)
        Me.ListBox1.TabIndex = 86
        Me.ListBox1.Tag = "obj"
        Me.ListBox1.Visible = False
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(598, 517)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(49, 27)
        Me.Button2.TabIndex = 87
        Me.Button2.Text = "削除"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.titleimg2
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(810, 610)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 49
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(541, 375)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(179, 25)
        Me.Button3.TabIndex = 88
        Me.Button3.Text = "サンプル名簿で試してみる"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Setlbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GnLbl)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "THE保健室"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
