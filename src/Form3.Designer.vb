<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Setlbl = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Tsmenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsmenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsmenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsmenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Endd = New System.Windows.Forms.ToolStripMenuItem()
        Me.Dtyomi = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Ghname6 = New System.Windows.Forms.Label()
        Me.Ghname5 = New System.Windows.Forms.Label()
        Me.Ghname4 = New System.Windows.Forms.Label()
        Me.Ghname3 = New System.Windows.Forms.Label()
        Me.Ghname2 = New System.Windows.Forms.Label()
        Me.Ghname1 = New System.Windows.Forms.Label()
        Me.Gname6 = New System.Windows.Forms.TextBox()
        Me.Gname5 = New System.Windows.Forms.TextBox()
        Me.Gname4 = New System.Windows.Forms.TextBox()
        Me.Gname3 = New System.Windows.Forms.TextBox()
        Me.Gname2 = New System.Windows.Forms.TextBox()
        Me.Gname1 = New System.Windows.Forms.TextBox()
        Me.gbg1 = New System.Windows.Forms.Label()
        Me.gbg2 = New System.Windows.Forms.Label()
        Me.gbg3 = New System.Windows.Forms.Label()
        Me.gbg4 = New System.Windows.Forms.Label()
        Me.gbg5 = New System.Windows.Forms.Label()
        Me.gbg6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cngnsu = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Cname10 = New System.Windows.Forms.TextBox()
        Me.Cname9 = New System.Windows.Forms.TextBox()
        Me.Cname8 = New System.Windows.Forms.TextBox()
        Me.Cname7 = New System.Windows.Forms.TextBox()
        Me.Cname6 = New System.Windows.Forms.TextBox()
        Me.Cname5 = New System.Windows.Forms.TextBox()
        Me.Cname4 = New System.Windows.Forms.TextBox()
        Me.Cname3 = New System.Windows.Forms.TextBox()
        Me.Cname2 = New System.Windows.Forms.TextBox()
        Me.Cname1 = New System.Windows.Forms.TextBox()
        Me.Cname20 = New System.Windows.Forms.TextBox()
        Me.Cname19 = New System.Windows.Forms.TextBox()
        Me.Cname18 = New System.Windows.Forms.TextBox()
        Me.Cname17 = New System.Windows.Forms.TextBox()
        Me.Cname16 = New System.Windows.Forms.TextBox()
        Me.Cname15 = New System.Windows.Forms.TextBox()
        Me.Cname14 = New System.Windows.Forms.TextBox()
        Me.Cname13 = New System.Windows.Forms.TextBox()
        Me.Cname12 = New System.Windows.Forms.TextBox()
        Me.Cname11 = New System.Windows.Forms.TextBox()
        Me.Cbg16 = New System.Windows.Forms.Label()
        Me.Cbg17 = New System.Windows.Forms.Label()
        Me.Cbg18 = New System.Windows.Forms.Label()
        Me.Cbg19 = New System.Windows.Forms.Label()
        Me.Cbg20 = New System.Windows.Forms.Label()
        Me.Cbg11 = New System.Windows.Forms.Label()
        Me.Cbg12 = New System.Windows.Forms.Label()
        Me.Cbg13 = New System.Windows.Forms.Label()
        Me.Cbg14 = New System.Windows.Forms.Label()
        Me.Cbg15 = New System.Windows.Forms.Label()
        Me.Cbg6 = New System.Windows.Forms.Label()
        Me.Cbg7 = New System.Windows.Forms.Label()
        Me.Cbg8 = New System.Windows.Forms.Label()
        Me.Cbg9 = New System.Windows.Forms.Label()
        Me.Cbg10 = New System.Windows.Forms.Label()
        Me.Cbg1 = New System.Windows.Forms.Label()
        Me.Cbg2 = New System.Windows.Forms.Label()
        Me.Cbg3 = New System.Windows.Forms.Label()
        Me.Cbg4 = New System.Windows.Forms.Label()
        Me.Cbg5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Mislbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Cngnsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Setlbl
        '
        Me.Setlbl.AutoSize = True
        Me.Setlbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Setlbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setlbl.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Setlbl.Location = New System.Drawing.Point(359, 34)
        Me.Setlbl.Name = "Setlbl"
        Me.Setlbl.Size = New System.Drawing.Size(51, 21)
        Me.Setlbl.TabIndex = 0
        Me.Setlbl.Tag = ""
        Me.Setlbl.Text = "学年"
        Me.Setlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Setlbl.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(178, 64)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(690, 387)
        Me.DataGridView1.TabIndex = 7
        Me.DataGridView1.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsmenu1, Me.Tsmenu2, Me.Tsmenu3, Me.Tsmenu4})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(131, 92)
        '
        'Tsmenu1
        '
        Me.Tsmenu1.Name = "Tsmenu1"
        Me.Tsmenu1.Size = New System.Drawing.Size(130, 22)
        Me.Tsmenu1.Text = "切り取り(&T)"
        '
        'Tsmenu2
        '
        Me.Tsmenu2.Name = "Tsmenu2"
        Me.Tsmenu2.Size = New System.Drawing.Size(130, 22)
        Me.Tsmenu2.Text = "コピー(&C)"
        '
        'Tsmenu3
        '
        Me.Tsmenu3.Name = "Tsmenu3"
        Me.Tsmenu3.Size = New System.Drawing.Size(130, 22)
        Me.Tsmenu3.Text = "貼り付け(&V)"
        '
        'Tsmenu4
        '
        Me.Tsmenu4.Name = "Tsmenu4"
        Me.Tsmenu4.Size = New System.Drawing.Size(130, 22)
        Me.Tsmenu4.Text = "削除(&D)"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Endd, Me.Dtyomi, Me.Help})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Endd
        '
        Me.Endd.Name = "Endd"
        Me.Endd.Size = New System.Drawing.Size(58, 20)
        Me.Endd.Text = "終了(&X)"
        '
        'Dtyomi
        '
        Me.Dtyomi.Name = "Dtyomi"
        Me.Dtyomi.Size = New System.Drawing.Size(107, 20)
        Me.Dtyomi.Text = "名前データ読込(&L)"
        Me.Dtyomi.Visible = False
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
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.TextBox1.Location = New System.Drawing.Point(5, 461)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(283, 93)
        Me.TextBox1.TabIndex = 64
        Me.TextBox1.Visible = False
        Me.TextBox1.WordWrap = False
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Items.AddRange(New Object() {"年", "小", "中", "高", "中高"})
        Me.ListBox1.Location = New System.Drawing.Point(238, 295)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(64, 92)
        Me.ListBox1.TabIndex = 67
        Me.ListBox1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Ghname6)
        Me.Panel1.Controls.Add(Me.Ghname5)
        Me.Panel1.Controls.Add(Me.Ghname4)
        Me.Panel1.Controls.Add(Me.Ghname3)
        Me.Panel1.Controls.Add(Me.Ghname2)
        Me.Panel1.Controls.Add(Me.Ghname1)
        Me.Panel1.Controls.Add(Me.Gname6)
        Me.Panel1.Controls.Add(Me.Gname5)
        Me.Panel1.Controls.Add(Me.Gname4)
        Me.Panel1.Controls.Add(Me.Gname3)
        Me.Panel1.Controls.Add(Me.Gname2)
        Me.Panel1.Controls.Add(Me.Gname1)
        Me.Panel1.Controls.Add(Me.gbg1)
        Me.Panel1.Controls.Add(Me.gbg2)
        Me.Panel1.Controls.Add(Me.gbg3)
        Me.Panel1.Controls.Add(Me.gbg4)
        Me.Panel1.Controls.Add(Me.gbg5)
        Me.Panel1.Controls.Add(Me.gbg6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(12, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(58, 190)
        Me.Panel1.TabIndex = 68
        Me.Panel1.Visible = False
        '
        'Ghname6
        '
        Me.Ghname6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ghname6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ghname6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Ghname6.Location = New System.Drawing.Point(10, 154)
        Me.Ghname6.Name = "Ghname6"
        Me.Ghname6.Size = New System.Drawing.Size(37, 21)
        Me.Ghname6.TabIndex = 82
        Me.Ghname6.Text = "学年"
        Me.Ghname6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ghname6.Visible = False
        '
        'Ghname5
        '
        Me.Ghname5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ghname5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ghname5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Ghname5.Location = New System.Drawing.Point(10, 126)
        Me.Ghname5.Name = "Ghname5"
        Me.Ghname5.Size = New System.Drawing.Size(37, 21)
        Me.Ghname5.TabIndex = 81
        Me.Ghname5.Text = "学年"
        Me.Ghname5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ghname5.Visible = False
        '
        'Ghname4
        '
        Me.Ghname4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ghname4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ghname4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Ghname4.Location = New System.Drawing.Point(10, 98)
        Me.Ghname4.Name = "Ghname4"
        Me.Ghname4.Size = New System.Drawing.Size(37, 21)
        Me.Ghname4.TabIndex = 80
        Me.Ghname4.Text = "学年"
        Me.Ghname4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ghname4.Visible = False
        '
        'Ghname3
        '
        Me.Ghname3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ghname3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ghname3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Ghname3.Location = New System.Drawing.Point(10, 70)
        Me.Ghname3.Name = "Ghname3"
        Me.Ghname3.Size = New System.Drawing.Size(37, 21)
        Me.Ghname3.TabIndex = 79
        Me.Ghname3.Text = "学年"
        Me.Ghname3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ghname3.Visible = False
        '
        'Ghname2
        '
        Me.Ghname2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ghname2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ghname2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Ghname2.Location = New System.Drawing.Point(10, 42)
        Me.Ghname2.Name = "Ghname2"
        Me.Ghname2.Size = New System.Drawing.Size(37, 21)
        Me.Ghname2.TabIndex = 78
        Me.Ghname2.Text = "学年"
        Me.Ghname2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ghname2.Visible = False
        '
        'Ghname1
        '
        Me.Ghname1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ghname1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ghname1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Ghname1.Location = New System.Drawing.Point(10, 14)
        Me.Ghname1.Name = "Ghname1"
        Me.Ghname1.Size = New System.Drawing.Size(37, 21)
        Me.Ghname1.TabIndex = 77
        Me.Ghname1.Text = "学年"
        Me.Ghname1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ghname1.Visible = False
        '
        'Gname6
        '
        Me.Gname6.BackColor = System.Drawing.Color.White
        Me.Gname6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gname6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname6.Location = New System.Drawing.Point(11, 154)
        Me.Gname6.MaxLength = 4
        Me.Gname6.Name = "Gname6"
        Me.Gname6.Size = New System.Drawing.Size(42, 21)
        Me.Gname6.TabIndex = 76
        Me.Gname6.Visible = False
        '
        'Gname5
        '
        Me.Gname5.BackColor = System.Drawing.Color.White
        Me.Gname5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gname5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname5.Location = New System.Drawing.Point(11, 126)
        Me.Gname5.MaxLength = 4
        Me.Gname5.Name = "Gname5"
        Me.Gname5.Size = New System.Drawing.Size(42, 21)
        Me.Gname5.TabIndex = 75
        Me.Gname5.Visible = False
        '
        'Gname4
        '
        Me.Gname4.BackColor = System.Drawing.Color.White
        Me.Gname4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gname4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname4.Location = New System.Drawing.Point(11, 98)
        Me.Gname4.MaxLength = 4
        Me.Gname4.Name = "Gname4"
        Me.Gname4.Size = New System.Drawing.Size(42, 21)
        Me.Gname4.TabIndex = 3
        Me.Gname4.Visible = False
        '
        'Gname3
        '
        Me.Gname3.BackColor = System.Drawing.Color.White
        Me.Gname3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gname3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname3.Location = New System.Drawing.Point(11, 70)
        Me.Gname3.MaxLength = 4
        Me.Gname3.Name = "Gname3"
        Me.Gname3.Size = New System.Drawing.Size(42, 21)
        Me.Gname3.TabIndex = 2
        '
        'Gname2
        '
        Me.Gname2.BackColor = System.Drawing.Color.White
        Me.Gname2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gname2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname2.Location = New System.Drawing.Point(11, 42)
        Me.Gname2.MaxLength = 4
        Me.Gname2.Name = "Gname2"
        Me.Gname2.Size = New System.Drawing.Size(42, 21)
        Me.Gname2.TabIndex = 1
        '
        'Gname1
        '
        Me.Gname1.BackColor = System.Drawing.Color.White
        Me.Gname1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gname1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname1.Location = New System.Drawing.Point(11, 14)
        Me.Gname1.MaxLength = 4
        Me.Gname1.Name = "Gname1"
        Me.Gname1.Size = New System.Drawing.Size(42, 21)
        Me.Gname1.TabIndex = 0
        '
        'gbg1
        '
        Me.gbg1.AutoSize = True
        Me.gbg1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbg1.ForeColor = System.Drawing.Color.Gray
        Me.gbg1.Location = New System.Drawing.Point(0, 18)
        Me.gbg1.Name = "gbg1"
        Me.gbg1.Size = New System.Drawing.Size(11, 12)
        Me.gbg1.TabIndex = 83
        Me.gbg1.Text = "1"
        '
        'gbg2
        '
        Me.gbg2.AutoSize = True
        Me.gbg2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbg2.ForeColor = System.Drawing.Color.Gray
        Me.gbg2.Location = New System.Drawing.Point(0, 46)
        Me.gbg2.Name = "gbg2"
        Me.gbg2.Size = New System.Drawing.Size(11, 12)
        Me.gbg2.TabIndex = 84
        Me.gbg2.Text = "2"
        Me.gbg2.Visible = False
        '
        'gbg3
        '
        Me.gbg3.AutoSize = True
        Me.gbg3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbg3.ForeColor = System.Drawing.Color.Gray
        Me.gbg3.Location = New System.Drawing.Point(0, 75)
        Me.gbg3.Name = "gbg3"
        Me.gbg3.Size = New System.Drawing.Size(11, 12)
        Me.gbg3.TabIndex = 85
        Me.gbg3.Text = "3"
        Me.gbg3.Visible = False
        '
        'gbg4
        '
        Me.gbg4.AutoSize = True
        Me.gbg4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbg4.ForeColor = System.Drawing.Color.Gray
        Me.gbg4.Location = New System.Drawing.Point(0, 103)
        Me.gbg4.Name = "gbg4"
        Me.gbg4.Size = New System.Drawing.Size(11, 12)
        Me.gbg4.TabIndex = 86
        Me.gbg4.Text = "4"
        Me.gbg4.Visible = False
        '
        'gbg5
        '
        Me.gbg5.AutoSize = True
        Me.gbg5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbg5.ForeColor = System.Drawing.Color.Gray
        Me.gbg5.Location = New System.Drawing.Point(0, 130)
        Me.gbg5.Name = "gbg5"
        Me.gbg5.Size = New System.Drawing.Size(11, 12)
        Me.gbg5.TabIndex = 87
        Me.gbg5.Text = "5"
        Me.gbg5.Visible = False
        '
        'gbg6
        '
        Me.gbg6.AutoSize = True
        Me.gbg6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbg6.ForeColor = System.Drawing.Color.Gray
        Me.gbg6.Location = New System.Drawing.Point(0, 158)
        Me.gbg6.Name = "gbg6"
        Me.gbg6.Size = New System.Drawing.Size(11, 12)
        Me.gbg6.TabIndex = 88
        Me.gbg6.Text = "6"
        Me.gbg6.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(10, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 11)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "学年名"
        '
        'Cngnsu
        '
        Me.Cngnsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cngnsu.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cngnsu.Location = New System.Drawing.Point(367, 64)
        Me.Cngnsu.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Cngnsu.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cngnsu.Name = "Cngnsu"
        Me.Cngnsu.Size = New System.Drawing.Size(50, 28)
        Me.Cngnsu.TabIndex = 75
        Me.Cngnsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Cngnsu.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.Cngnsu.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(404, 524)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 30)
        Me.Button1.TabIndex = 76
        Me.Button1.Text = "次へ"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(315, 524)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 30)
        Me.Button2.TabIndex = 77
        Me.Button2.Text = "戻る"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Cname10)
        Me.Panel2.Controls.Add(Me.Cname9)
        Me.Panel2.Controls.Add(Me.Cname8)
        Me.Panel2.Controls.Add(Me.Cname7)
        Me.Panel2.Controls.Add(Me.Cname6)
        Me.Panel2.Controls.Add(Me.Cname5)
        Me.Panel2.Controls.Add(Me.Cname4)
        Me.Panel2.Controls.Add(Me.Cname3)
        Me.Panel2.Controls.Add(Me.Cname2)
        Me.Panel2.Controls.Add(Me.Cname1)
        Me.Panel2.Controls.Add(Me.Cname20)
        Me.Panel2.Controls.Add(Me.Cname19)
        Me.Panel2.Controls.Add(Me.Cname18)
        Me.Panel2.Controls.Add(Me.Cname17)
        Me.Panel2.Controls.Add(Me.Cname16)
        Me.Panel2.Controls.Add(Me.Cname15)
        Me.Panel2.Controls.Add(Me.Cname14)
        Me.Panel2.Controls.Add(Me.Cname13)
        Me.Panel2.Controls.Add(Me.Cname12)
        Me.Panel2.Controls.Add(Me.Cname11)
        Me.Panel2.Controls.Add(Me.Cbg16)
        Me.Panel2.Controls.Add(Me.Cbg17)
        Me.Panel2.Controls.Add(Me.Cbg18)
        Me.Panel2.Controls.Add(Me.Cbg19)
        Me.Panel2.Controls.Add(Me.Cbg20)
        Me.Panel2.Controls.Add(Me.Cbg11)
        Me.Panel2.Controls.Add(Me.Cbg12)
        Me.Panel2.Controls.Add(Me.Cbg13)
        Me.Panel2.Controls.Add(Me.Cbg14)
        Me.Panel2.Controls.Add(Me.Cbg15)
        Me.Panel2.Controls.Add(Me.Cbg6)
        Me.Panel2.Controls.Add(Me.Cbg7)
        Me.Panel2.Controls.Add(Me.Cbg8)
        Me.Panel2.Controls.Add(Me.Cbg9)
        Me.Panel2.Controls.Add(Me.Cbg10)
        Me.Panel2.Controls.Add(Me.Cbg1)
        Me.Panel2.Controls.Add(Me.Cbg2)
        Me.Panel2.Controls.Add(Me.Cbg3)
        Me.Panel2.Controls.Add(Me.Cbg4)
        Me.Panel2.Controls.Add(Me.Cbg5)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(359, 97)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(103, 297)
        Me.Panel2.TabIndex = 79
        Me.Panel2.Visible = False
        '
        'Cname10
        '
        Me.Cname10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname10.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname10.Location = New System.Drawing.Point(11, 266)
        Me.Cname10.MaxLength = 3
        Me.Cname10.Name = "Cname10"
        Me.Cname10.Size = New System.Drawing.Size(30, 21)
        Me.Cname10.TabIndex = 80
        Me.Cname10.Visible = False
        '
        'Cname9
        '
        Me.Cname9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname9.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname9.Location = New System.Drawing.Point(11, 238)
        Me.Cname9.MaxLength = 3
        Me.Cname9.Name = "Cname9"
        Me.Cname9.Size = New System.Drawing.Size(30, 21)
        Me.Cname9.TabIndex = 79
        Me.Cname9.Visible = False
        '
        'Cname8
        '
        Me.Cname8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname8.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname8.Location = New System.Drawing.Point(11, 210)
        Me.Cname8.MaxLength = 3
        Me.Cname8.Name = "Cname8"
        Me.Cname8.Size = New System.Drawing.Size(30, 21)
        Me.Cname8.TabIndex = 78
        Me.Cname8.Visible = False
        '
        'Cname7
        '
        Me.Cname7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname7.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname7.Location = New System.Drawing.Point(11, 182)
        Me.Cname7.MaxLength = 3
        Me.Cname7.Name = "Cname7"
        Me.Cname7.Size = New System.Drawing.Size(30, 21)
        Me.Cname7.TabIndex = 77
        Me.Cname7.Visible = False
        '
        'Cname6
        '
        Me.Cname6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname6.Location = New System.Drawing.Point(11, 154)
        Me.Cname6.MaxLength = 3
        Me.Cname6.Name = "Cname6"
        Me.Cname6.Size = New System.Drawing.Size(30, 21)
        Me.Cname6.TabIndex = 76
        '
        'Cname5
        '
        Me.Cname5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname5.Location = New System.Drawing.Point(11, 126)
        Me.Cname5.MaxLength = 3
        Me.Cname5.Name = "Cname5"
        Me.Cname5.Size = New System.Drawing.Size(30, 21)
        Me.Cname5.TabIndex = 75
        '
        'Cname4
        '
        Me.Cname4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname4.Location = New System.Drawing.Point(11, 98)
        Me.Cname4.MaxLength = 3
        Me.Cname4.Name = "Cname4"
        Me.Cname4.Size = New System.Drawing.Size(30, 21)
        Me.Cname4.TabIndex = 3
        '
        'Cname3
        '
        Me.Cname3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname3.Location = New System.Drawing.Point(11, 70)
        Me.Cname3.MaxLength = 3
        Me.Cname3.Name = "Cname3"
        Me.Cname3.Size = New System.Drawing.Size(30, 21)
        Me.Cname3.TabIndex = 2
        '
        'Cname2
        '
        Me.Cname2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname2.Location = New System.Drawing.Point(11, 42)
        Me.Cname2.MaxLength = 3
        Me.Cname2.Name = "Cname2"
        Me.Cname2.Size = New System.Drawing.Size(30, 21)
        Me.Cname2.TabIndex = 1
        '
        'Cname1
        '
        Me.Cname1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname1.Location = New System.Drawing.Point(11, 14)
        Me.Cname1.MaxLength = 3
        Me.Cname1.Name = "Cname1"
        Me.Cname1.Size = New System.Drawing.Size(30, 21)
        Me.Cname1.TabIndex = 0
        '
        'Cname20
        '
        Me.Cname20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname20.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname20.Location = New System.Drawing.Point(64, 266)
        Me.Cname20.MaxLength = 3
        Me.Cname20.Name = "Cname20"
        Me.Cname20.Size = New System.Drawing.Size(30, 21)
        Me.Cname20.TabIndex = 90
        Me.Cname20.Visible = False
        '
        'Cname19
        '
        Me.Cname19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname19.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname19.Location = New System.Drawing.Point(64, 238)
        Me.Cname19.MaxLength = 3
        Me.Cname19.Name = "Cname19"
        Me.Cname19.Size = New System.Drawing.Size(30, 21)
        Me.Cname19.TabIndex = 89
        Me.Cname19.Visible = False
        '
        'Cname18
        '
        Me.Cname18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname18.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname18.Location = New System.Drawing.Point(64, 210)
        Me.Cname18.MaxLength = 3
        Me.Cname18.Name = "Cname18"
        Me.Cname18.Size = New System.Drawing.Size(30, 21)
        Me.Cname18.TabIndex = 88
        Me.Cname18.Visible = False
        '
        'Cname17
        '
        Me.Cname17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname17.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname17.Location = New System.Drawing.Point(64, 182)
        Me.Cname17.MaxLength = 3
        Me.Cname17.Name = "Cname17"
        Me.Cname17.Size = New System.Drawing.Size(30, 21)
        Me.Cname17.TabIndex = 87
        Me.Cname17.Visible = False
        '
        'Cname16
        '
        Me.Cname16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname16.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname16.Location = New System.Drawing.Point(64, 154)
        Me.Cname16.MaxLength = 3
        Me.Cname16.Name = "Cname16"
        Me.Cname16.Size = New System.Drawing.Size(30, 21)
        Me.Cname16.TabIndex = 86
        Me.Cname16.Visible = False
        '
        'Cname15
        '
        Me.Cname15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname15.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname15.Location = New System.Drawing.Point(64, 126)
        Me.Cname15.MaxLength = 3
        Me.Cname15.Name = "Cname15"
        Me.Cname15.Size = New System.Drawing.Size(30, 21)
        Me.Cname15.TabIndex = 85
        Me.Cname15.Visible = False
        '
        'Cname14
        '
        Me.Cname14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname14.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname14.Location = New System.Drawing.Point(64, 98)
        Me.Cname14.MaxLength = 3
        Me.Cname14.Name = "Cname14"
        Me.Cname14.Size = New System.Drawing.Size(30, 21)
        Me.Cname14.TabIndex = 84
        Me.Cname14.Visible = False
        '
        'Cname13
        '
        Me.Cname13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname13.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname13.Location = New System.Drawing.Point(64, 70)
        Me.Cname13.MaxLength = 3
        Me.Cname13.Name = "Cname13"
        Me.Cname13.Size = New System.Drawing.Size(30, 21)
        Me.Cname13.TabIndex = 83
        Me.Cname13.Visible = False
        '
        'Cname12
        '
        Me.Cname12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname12.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname12.Location = New System.Drawing.Point(64, 42)
        Me.Cname12.MaxLength = 3
        Me.Cname12.Name = "Cname12"
        Me.Cname12.Size = New System.Drawing.Size(30, 21)
        Me.Cname12.TabIndex = 82
        Me.Cname12.Visible = False
        '
        'Cname11
        '
        Me.Cname11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cname11.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname11.Location = New System.Drawing.Point(64, 14)
        Me.Cname11.MaxLength = 3
        Me.Cname11.Name = "Cname11"
        Me.Cname11.Size = New System.Drawing.Size(30, 21)
        Me.Cname11.TabIndex = 81
        Me.Cname11.Visible = False
        '
        'Cbg16
        '
        Me.Cbg16.AutoSize = True
        Me.Cbg16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg16.ForeColor = System.Drawing.Color.Gray
        Me.Cbg16.Location = New System.Drawing.Point(48, 157)
        Me.Cbg16.Name = "Cbg16"
        Me.Cbg16.Size = New System.Drawing.Size(17, 12)
        Me.Cbg16.TabIndex = 106
        Me.Cbg16.Text = "16"
        Me.Cbg16.Visible = False
        '
        'Cbg17
        '
        Me.Cbg17.AutoSize = True
        Me.Cbg17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg17.ForeColor = System.Drawing.Color.Gray
        Me.Cbg17.Location = New System.Drawing.Point(48, 186)
        Me.Cbg17.Name = "Cbg17"
        Me.Cbg17.Size = New System.Drawing.Size(17, 12)
        Me.Cbg17.TabIndex = 107
        Me.Cbg17.Text = "17"
        Me.Cbg17.Visible = False
        '
        'Cbg18
        '
        Me.Cbg18.AutoSize = True
        Me.Cbg18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg18.ForeColor = System.Drawing.Color.Gray
        Me.Cbg18.Location = New System.Drawing.Point(48, 214)
        Me.Cbg18.Name = "Cbg18"
        Me.Cbg18.Size = New System.Drawing.Size(17, 12)
        Me.Cbg18.TabIndex = 108
        Me.Cbg18.Text = "18"
        Me.Cbg18.Visible = False
        '
        'Cbg19
        '
        Me.Cbg19.AutoSize = True
        Me.Cbg19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg19.ForeColor = System.Drawing.Color.Gray
        Me.Cbg19.Location = New System.Drawing.Point(48, 242)
        Me.Cbg19.Name = "Cbg19"
        Me.Cbg19.Size = New System.Drawing.Size(17, 12)
        Me.Cbg19.TabIndex = 109
        Me.Cbg19.Text = "19"
        Me.Cbg19.Visible = False
        '
        'Cbg20
        '
        Me.Cbg20.AutoSize = True
        Me.Cbg20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg20.ForeColor = System.Drawing.Color.Gray
        Me.Cbg20.Location = New System.Drawing.Point(48, 269)
        Me.Cbg20.Name = "Cbg20"
        Me.Cbg20.Size = New System.Drawing.Size(17, 12)
        Me.Cbg20.TabIndex = 110
        Me.Cbg20.Text = "20"
        Me.Cbg20.Visible = False
        '
        'Cbg11
        '
        Me.Cbg11.AutoSize = True
        Me.Cbg11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg11.ForeColor = System.Drawing.Color.Gray
        Me.Cbg11.Location = New System.Drawing.Point(48, 18)
        Me.Cbg11.Name = "Cbg11"
        Me.Cbg11.Size = New System.Drawing.Size(17, 12)
        Me.Cbg11.TabIndex = 101
        Me.Cbg11.Text = "11"
        Me.Cbg11.Visible = False
        '
        'Cbg12
        '
        Me.Cbg12.AutoSize = True
        Me.Cbg12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg12.ForeColor = System.Drawing.Color.Gray
        Me.Cbg12.Location = New System.Drawing.Point(48, 46)
        Me.Cbg12.Name = "Cbg12"
        Me.Cbg12.Size = New System.Drawing.Size(17, 12)
        Me.Cbg12.TabIndex = 102
        Me.Cbg12.Text = "12"
        Me.Cbg12.Visible = False
        '
        'Cbg13
        '
        Me.Cbg13.AutoSize = True
        Me.Cbg13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg13.ForeColor = System.Drawing.Color.Gray
        Me.Cbg13.Location = New System.Drawing.Point(48, 75)
        Me.Cbg13.Name = "Cbg13"
        Me.Cbg13.Size = New System.Drawing.Size(17, 12)
        Me.Cbg13.TabIndex = 103
        Me.Cbg13.Text = "13"
        Me.Cbg13.Visible = False
        '
        'Cbg14
        '
        Me.Cbg14.AutoSize = True
        Me.Cbg14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg14.ForeColor = System.Drawing.Color.Gray
        Me.Cbg14.Location = New System.Drawing.Point(48, 103)
        Me.Cbg14.Name = "Cbg14"
        Me.Cbg14.Size = New System.Drawing.Size(17, 12)
        Me.Cbg14.TabIndex = 104
        Me.Cbg14.Text = "14"
        Me.Cbg14.Visible = False
        '
        'Cbg15
        '
        Me.Cbg15.AutoSize = True
        Me.Cbg15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg15.ForeColor = System.Drawing.Color.Gray
        Me.Cbg15.Location = New System.Drawing.Point(48, 130)
        Me.Cbg15.Name = "Cbg15"
        Me.Cbg15.Size = New System.Drawing.Size(17, 12)
        Me.Cbg15.TabIndex = 105
        Me.Cbg15.Text = "15"
        Me.Cbg15.Visible = False
        '
        'Cbg6
        '
        Me.Cbg6.AutoSize = True
        Me.Cbg6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg6.ForeColor = System.Drawing.Color.Gray
        Me.Cbg6.Location = New System.Drawing.Point(0, 158)
        Me.Cbg6.Name = "Cbg6"
        Me.Cbg6.Size = New System.Drawing.Size(11, 12)
        Me.Cbg6.TabIndex = 96
        Me.Cbg6.Text = "6"
        Me.Cbg6.Visible = False
        '
        'Cbg7
        '
        Me.Cbg7.AutoSize = True
        Me.Cbg7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg7.ForeColor = System.Drawing.Color.Gray
        Me.Cbg7.Location = New System.Drawing.Point(0, 186)
        Me.Cbg7.Name = "Cbg7"
        Me.Cbg7.Size = New System.Drawing.Size(11, 12)
        Me.Cbg7.TabIndex = 97
        Me.Cbg7.Text = "7"
        Me.Cbg7.Visible = False
        '
        'Cbg8
        '
        Me.Cbg8.AutoSize = True
        Me.Cbg8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg8.ForeColor = System.Drawing.Color.Gray
        Me.Cbg8.Location = New System.Drawing.Point(0, 215)
        Me.Cbg8.Name = "Cbg8"
        Me.Cbg8.Size = New System.Drawing.Size(11, 12)
        Me.Cbg8.TabIndex = 98
        Me.Cbg8.Text = "8"
        Me.Cbg8.Visible = False
        '
        'Cbg9
        '
        Me.Cbg9.AutoSize = True
        Me.Cbg9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg9.ForeColor = System.Drawing.Color.Gray
        Me.Cbg9.Location = New System.Drawing.Point(0, 243)
        Me.Cbg9.Name = "Cbg9"
        Me.Cbg9.Size = New System.Drawing.Size(11, 12)
        Me.Cbg9.TabIndex = 99
        Me.Cbg9.Text = "9"
        Me.Cbg9.Visible = False
        '
        'Cbg10
        '
        Me.Cbg10.AutoSize = True
        Me.Cbg10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg10.ForeColor = System.Drawing.Color.Gray
        Me.Cbg10.Location = New System.Drawing.Point(-3, 270)
        Me.Cbg10.Name = "Cbg10"
        Me.Cbg10.Size = New System.Drawing.Size(17, 12)
        Me.Cbg10.TabIndex = 100
        Me.Cbg10.Text = "10"
        Me.Cbg10.Visible = False
        '
        'Cbg1
        '
        Me.Cbg1.AutoSize = True
        Me.Cbg1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg1.ForeColor = System.Drawing.Color.Gray
        Me.Cbg1.Location = New System.Drawing.Point(0, 19)
        Me.Cbg1.Name = "Cbg1"
        Me.Cbg1.Size = New System.Drawing.Size(11, 12)
        Me.Cbg1.TabIndex = 91
        Me.Cbg1.Text = "1"
        '
        'Cbg2
        '
        Me.Cbg2.AutoSize = True
        Me.Cbg2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg2.ForeColor = System.Drawing.Color.Gray
        Me.Cbg2.Location = New System.Drawing.Point(0, 47)
        Me.Cbg2.Name = "Cbg2"
        Me.Cbg2.Size = New System.Drawing.Size(11, 12)
        Me.Cbg2.TabIndex = 92
        Me.Cbg2.Text = "2"
        Me.Cbg2.Visible = False
        '
        'Cbg3
        '
        Me.Cbg3.AutoSize = True
        Me.Cbg3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg3.ForeColor = System.Drawing.Color.Gray
        Me.Cbg3.Location = New System.Drawing.Point(0, 76)
        Me.Cbg3.Name = "Cbg3"
        Me.Cbg3.Size = New System.Drawing.Size(11, 12)
        Me.Cbg3.TabIndex = 93
        Me.Cbg3.Text = "3"
        Me.Cbg3.Visible = False
        '
        'Cbg4
        '
        Me.Cbg4.AutoSize = True
        Me.Cbg4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg4.ForeColor = System.Drawing.Color.Gray
        Me.Cbg4.Location = New System.Drawing.Point(0, 104)
        Me.Cbg4.Name = "Cbg4"
        Me.Cbg4.Size = New System.Drawing.Size(11, 12)
        Me.Cbg4.TabIndex = 94
        Me.Cbg4.Text = "4"
        Me.Cbg4.Visible = False
        '
        'Cbg5
        '
        Me.Cbg5.AutoSize = True
        Me.Cbg5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cbg5.ForeColor = System.Drawing.Color.Gray
        Me.Cbg5.Location = New System.Drawing.Point(0, 131)
        Me.Cbg5.Name = "Cbg5"
        Me.Cbg5.Size = New System.Drawing.Size(11, 12)
        Me.Cbg5.TabIndex = 95
        Me.Cbg5.Text = "5"
        Me.Cbg5.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(8, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 11)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "クラス名"
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Items.AddRange(New Object() {"１２３", "ABC"})
        Me.ListBox2.Location = New System.Drawing.Point(365, 404)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(50, 47)
        Me.ListBox2.TabIndex = 80
        Me.ListBox2.Visible = False
        '
        'Mislbl
        '
        Me.Mislbl.AutoSize = True
        Me.Mislbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Mislbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mislbl.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Mislbl.Location = New System.Drawing.Point(278, 252)
        Me.Mislbl.Name = "Mislbl"
        Me.Mislbl.Size = New System.Drawing.Size(33, 17)
        Me.Mislbl.TabIndex = 82
        Me.Mislbl.Tag = ""
        Me.Mislbl.Text = "mis"
        Me.Mislbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mislbl.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label1.Location = New System.Drawing.Point(20, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 14)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "学年"
        Me.Label1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton2)
        Me.Panel3.Controls.Add(Me.RadioButton1)
        Me.Panel3.Location = New System.Drawing.Point(60, 25)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(160, 29)
        Me.Panel3.TabIndex = 84
        Me.Panel3.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(86, 9)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(57, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "UTF-8"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(4, 9)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(76, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "SHIFT_JIS"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(983, 663)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(149, 84)
        Me.TextBox2.TabIndex = 86
        Me.TextBox2.Text = "dam"
        Me.TextBox2.WordWrap = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(704, 524)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 30)
        Me.Button3.TabIndex = 87
        Me.Button3.Text = "終了"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(182, 143)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 85
        Me.PictureBox1.TabStop = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Mislbl)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Cngnsu)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Setlbl)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "設定"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Cngnsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Setlbl As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Endd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Gname6 As System.Windows.Forms.TextBox
    Friend WithEvents Gname5 As System.Windows.Forms.TextBox
    Friend WithEvents Gname4 As System.Windows.Forms.TextBox
    Friend WithEvents Gname3 As System.Windows.Forms.TextBox
    Friend WithEvents Gname2 As System.Windows.Forms.TextBox
    Friend WithEvents Gname1 As System.Windows.Forms.TextBox
    Friend WithEvents Cngnsu As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Cname20 As System.Windows.Forms.TextBox
    Friend WithEvents Cname19 As System.Windows.Forms.TextBox
    Friend WithEvents Cname18 As System.Windows.Forms.TextBox
    Friend WithEvents Cname17 As System.Windows.Forms.TextBox
    Friend WithEvents Cname16 As System.Windows.Forms.TextBox
    Friend WithEvents Cname15 As System.Windows.Forms.TextBox
    Friend WithEvents Cname14 As System.Windows.Forms.TextBox
    Friend WithEvents Cname13 As System.Windows.Forms.TextBox
    Friend WithEvents Cname12 As System.Windows.Forms.TextBox
    Friend WithEvents Cname11 As System.Windows.Forms.TextBox
    Friend WithEvents Cname10 As System.Windows.Forms.TextBox
    Friend WithEvents Cname9 As System.Windows.Forms.TextBox
    Friend WithEvents Cname8 As System.Windows.Forms.TextBox
    Friend WithEvents Cname7 As System.Windows.Forms.TextBox
    Friend WithEvents Cname6 As System.Windows.Forms.TextBox
    Friend WithEvents Cname5 As System.Windows.Forms.TextBox
    Friend WithEvents Cname4 As System.Windows.Forms.TextBox
    Friend WithEvents Cname3 As System.Windows.Forms.TextBox
    Friend WithEvents Cname2 As System.Windows.Forms.TextBox
    Friend WithEvents Cname1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Mislbl As System.Windows.Forms.Label
    Friend WithEvents Dtyomi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Ghname6 As System.Windows.Forms.Label
    Friend WithEvents Ghname5 As System.Windows.Forms.Label
    Friend WithEvents Ghname4 As System.Windows.Forms.Label
    Friend WithEvents Ghname3 As System.Windows.Forms.Label
    Friend WithEvents Ghname2 As System.Windows.Forms.Label
    Friend WithEvents Ghname1 As System.Windows.Forms.Label
    Friend WithEvents 貼り付け As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Tsmenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsmenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsmenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsmenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbg1 As System.Windows.Forms.Label
    Friend WithEvents gbg6 As System.Windows.Forms.Label
    Friend WithEvents gbg5 As System.Windows.Forms.Label
    Friend WithEvents gbg4 As System.Windows.Forms.Label
    Friend WithEvents gbg3 As System.Windows.Forms.Label
    Friend WithEvents gbg2 As System.Windows.Forms.Label
    Friend WithEvents Cbg16 As System.Windows.Forms.Label
    Friend WithEvents Cbg17 As System.Windows.Forms.Label
    Friend WithEvents Cbg18 As System.Windows.Forms.Label
    Friend WithEvents Cbg19 As System.Windows.Forms.Label
    Friend WithEvents Cbg20 As System.Windows.Forms.Label
    Friend WithEvents Cbg11 As System.Windows.Forms.Label
    Friend WithEvents Cbg12 As System.Windows.Forms.Label
    Friend WithEvents Cbg13 As System.Windows.Forms.Label
    Friend WithEvents Cbg14 As System.Windows.Forms.Label
    Friend WithEvents Cbg15 As System.Windows.Forms.Label
    Friend WithEvents Cbg6 As System.Windows.Forms.Label
    Friend WithEvents Cbg7 As System.Windows.Forms.Label
    Friend WithEvents Cbg8 As System.Windows.Forms.Label
    Friend WithEvents Cbg9 As System.Windows.Forms.Label
    Friend WithEvents Cbg10 As System.Windows.Forms.Label
    Friend WithEvents Cbg1 As System.Windows.Forms.Label
    Friend WithEvents Cbg2 As System.Windows.Forms.Label
    Friend WithEvents Cbg3 As System.Windows.Forms.Label
    Friend WithEvents Cbg4 As System.Windows.Forms.Label
    Friend WithEvents Cbg5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
