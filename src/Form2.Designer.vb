<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Endd = New System.Windows.Forms.ToolStripMenuItem
        Me.Dtyomi = New System.Windows.Forms.ToolStripMenuItem
        Me.Help = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Gname0 = New System.Windows.Forms.RadioButton
        Me.Gname6 = New System.Windows.Forms.RadioButton
        Me.Gname5 = New System.Windows.Forms.RadioButton
        Me.Gname4 = New System.Windows.Forms.RadioButton
        Me.Gname3 = New System.Windows.Forms.RadioButton
        Me.Gname2 = New System.Windows.Forms.RadioButton
        Me.Gname1 = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Cname0 = New System.Windows.Forms.RadioButton
        Me.Cname20 = New System.Windows.Forms.RadioButton
        Me.Cname19 = New System.Windows.Forms.RadioButton
        Me.Cname18 = New System.Windows.Forms.RadioButton
        Me.Cname17 = New System.Windows.Forms.RadioButton
        Me.Cname16 = New System.Windows.Forms.RadioButton
        Me.Cname15 = New System.Windows.Forms.RadioButton
        Me.Cname14 = New System.Windows.Forms.RadioButton
        Me.Cname13 = New System.Windows.Forms.RadioButton
        Me.Cname12 = New System.Windows.Forms.RadioButton
        Me.Cname11 = New System.Windows.Forms.RadioButton
        Me.Cname10 = New System.Windows.Forms.RadioButton
        Me.Cname9 = New System.Windows.Forms.RadioButton
        Me.Cname8 = New System.Windows.Forms.RadioButton
        Me.Cname7 = New System.Windows.Forms.RadioButton
        Me.Cname6 = New System.Windows.Forms.RadioButton
        Me.Cname5 = New System.Windows.Forms.RadioButton
        Me.Cname4 = New System.Windows.Forms.RadioButton
        Me.Cname3 = New System.Windows.Forms.RadioButton
        Me.Cname2 = New System.Windows.Forms.RadioButton
        Me.Cname1 = New System.Windows.Forms.RadioButton
        Me.Setlbl = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Taisyo3 = New System.Windows.Forms.RadioButton
        Me.Taisyo2 = New System.Windows.Forms.RadioButton
        Me.Taisyo1 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Zenko2 = New System.Windows.Forms.RadioButton
        Me.Zenko1 = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Mislbl = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(211, 45)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(560, 306)
        Me.DataGridView1.TabIndex = 7
        Me.DataGridView1.Visible = False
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Gname0)
        Me.Panel1.Controls.Add(Me.Gname6)
        Me.Panel1.Controls.Add(Me.Gname5)
        Me.Panel1.Controls.Add(Me.Gname4)
        Me.Panel1.Controls.Add(Me.Gname3)
        Me.Panel1.Controls.Add(Me.Gname2)
        Me.Panel1.Controls.Add(Me.Gname1)
        Me.Panel1.Location = New System.Drawing.Point(92, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(57, 98)
        Me.Panel1.TabIndex = 68
        Me.Panel1.Visible = False
        '
        'Gname0
        '
        Me.Gname0.AutoSize = True
        Me.Gname0.Checked = True
        Me.Gname0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname0.Location = New System.Drawing.Point(0, 210)
        Me.Gname0.Name = "Gname0"
        Me.Gname0.Size = New System.Drawing.Size(53, 18)
        Me.Gname0.TabIndex = 7
        Me.Gname0.TabStop = True
        Me.Gname0.Text = "学年"
        Me.Gname0.UseVisualStyleBackColor = True
        '
        'Gname6
        '
        Me.Gname6.AutoSize = True
        Me.Gname6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname6.Location = New System.Drawing.Point(4, 146)
        Me.Gname6.Name = "Gname6"
        Me.Gname6.Size = New System.Drawing.Size(53, 18)
        Me.Gname6.TabIndex = 6
        Me.Gname6.Text = "学年"
        Me.Gname6.UseVisualStyleBackColor = True
        '
        'Gname5
        '
        Me.Gname5.AutoSize = True
        Me.Gname5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname5.Location = New System.Drawing.Point(4, 119)
        Me.Gname5.Name = "Gname5"
        Me.Gname5.Size = New System.Drawing.Size(53, 18)
        Me.Gname5.TabIndex = 5
        Me.Gname5.Text = "学年"
        Me.Gname5.UseVisualStyleBackColor = True
        '
        'Gname4
        '
        Me.Gname4.AutoSize = True
        Me.Gname4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname4.Location = New System.Drawing.Point(4, 92)
        Me.Gname4.Name = "Gname4"
        Me.Gname4.Size = New System.Drawing.Size(53, 18)
        Me.Gname4.TabIndex = 4
        Me.Gname4.Text = "学年"
        Me.Gname4.UseVisualStyleBackColor = True
        '
        'Gname3
        '
        Me.Gname3.AutoSize = True
        Me.Gname3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname3.Location = New System.Drawing.Point(4, 65)
        Me.Gname3.Name = "Gname3"
        Me.Gname3.Size = New System.Drawing.Size(53, 18)
        Me.Gname3.TabIndex = 3
        Me.Gname3.Text = "学年"
        Me.Gname3.UseVisualStyleBackColor = True
        '
        'Gname2
        '
        Me.Gname2.AutoSize = True
        Me.Gname2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname2.Location = New System.Drawing.Point(4, 38)
        Me.Gname2.Name = "Gname2"
        Me.Gname2.Size = New System.Drawing.Size(53, 18)
        Me.Gname2.TabIndex = 2
        Me.Gname2.Text = "学年"
        Me.Gname2.UseVisualStyleBackColor = True
        '
        'Gname1
        '
        Me.Gname1.AutoSize = True
        Me.Gname1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Gname1.Location = New System.Drawing.Point(4, 11)
        Me.Gname1.Name = "Gname1"
        Me.Gname1.Size = New System.Drawing.Size(53, 18)
        Me.Gname1.TabIndex = 1
        Me.Gname1.Text = "学年"
        Me.Gname1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Cname0)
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
        Me.Panel2.Location = New System.Drawing.Point(155, 45)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(48, 253)
        Me.Panel2.TabIndex = 79
        Me.Panel2.Visible = False
        '
        'Cname0
        '
        Me.Cname0.AutoSize = True
        Me.Cname0.Checked = True
        Me.Cname0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname0.Location = New System.Drawing.Point(11, 277)
        Me.Cname0.Name = "Cname0"
        Me.Cname0.Size = New System.Drawing.Size(39, 18)
        Me.Cname0.TabIndex = 26
        Me.Cname0.TabStop = True
        Me.Cname0.Text = "組"
        Me.Cname0.UseVisualStyleBackColor = True
        '
        'Cname20
        '
        Me.Cname20.AutoSize = True
        Me.Cname20.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname20.Location = New System.Drawing.Point(50, 225)
        Me.Cname20.Name = "Cname20"
        Me.Cname20.Size = New System.Drawing.Size(39, 18)
        Me.Cname20.TabIndex = 25
        Me.Cname20.Text = "組"
        Me.Cname20.UseVisualStyleBackColor = True
        '
        'Cname19
        '
        Me.Cname19.AutoSize = True
        Me.Cname19.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname19.Location = New System.Drawing.Point(50, 201)
        Me.Cname19.Name = "Cname19"
        Me.Cname19.Size = New System.Drawing.Size(39, 18)
        Me.Cname19.TabIndex = 24
        Me.Cname19.Text = "組"
        Me.Cname19.UseVisualStyleBackColor = True
        '
        'Cname18
        '
        Me.Cname18.AutoSize = True
        Me.Cname18.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname18.Location = New System.Drawing.Point(50, 177)
        Me.Cname18.Name = "Cname18"
        Me.Cname18.Size = New System.Drawing.Size(39, 18)
        Me.Cname18.TabIndex = 23
        Me.Cname18.Text = "組"
        Me.Cname18.UseVisualStyleBackColor = True
        '
        'Cname17
        '
        Me.Cname17.AutoSize = True
        Me.Cname17.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname17.Location = New System.Drawing.Point(50, 154)
        Me.Cname17.Name = "Cname17"
        Me.Cname17.Size = New System.Drawing.Size(39, 18)
        Me.Cname17.TabIndex = 22
        Me.Cname17.Text = "組"
        Me.Cname17.UseVisualStyleBackColor = True
        '
        'Cname16
        '
        Me.Cname16.AutoSize = True
        Me.Cname16.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname16.Location = New System.Drawing.Point(50, 131)
        Me.Cname16.Name = "Cname16"
        Me.Cname16.Size = New System.Drawing.Size(39, 18)
        Me.Cname16.TabIndex = 21
        Me.Cname16.Text = "組"
        Me.Cname16.UseVisualStyleBackColor = True
        '
        'Cname15
        '
        Me.Cname15.AutoSize = True
        Me.Cname15.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname15.Location = New System.Drawing.Point(50, 106)
        Me.Cname15.Name = "Cname15"
        Me.Cname15.Size = New System.Drawing.Size(39, 18)
        Me.Cname15.TabIndex = 20
        Me.Cname15.Text = "組"
        Me.Cname15.UseVisualStyleBackColor = True
        '
        'Cname14
        '
        Me.Cname14.AutoSize = True
        Me.Cname14.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname14.Location = New System.Drawing.Point(50, 82)
        Me.Cname14.Name = "Cname14"
        Me.Cname14.Size = New System.Drawing.Size(39, 18)
        Me.Cname14.TabIndex = 19
        Me.Cname14.Text = "組"
        Me.Cname14.UseVisualStyleBackColor = True
        '
        'Cname13
        '
        Me.Cname13.AutoSize = True
        Me.Cname13.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname13.Location = New System.Drawing.Point(50, 58)
        Me.Cname13.Name = "Cname13"
        Me.Cname13.Size = New System.Drawing.Size(39, 18)
        Me.Cname13.TabIndex = 18
        Me.Cname13.Text = "組"
        Me.Cname13.UseVisualStyleBackColor = True
        '
        'Cname12
        '
        Me.Cname12.AutoSize = True
        Me.Cname12.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname12.Location = New System.Drawing.Point(50, 35)
        Me.Cname12.Name = "Cname12"
        Me.Cname12.Size = New System.Drawing.Size(39, 18)
        Me.Cname12.TabIndex = 17
        Me.Cname12.Text = "組"
        Me.Cname12.UseVisualStyleBackColor = True
        '
        'Cname11
        '
        Me.Cname11.AutoSize = True
        Me.Cname11.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname11.Location = New System.Drawing.Point(50, 12)
        Me.Cname11.Name = "Cname11"
        Me.Cname11.Size = New System.Drawing.Size(39, 18)
        Me.Cname11.TabIndex = 16
        Me.Cname11.Text = "組"
        Me.Cname11.UseVisualStyleBackColor = True
        '
        'Cname10
        '
        Me.Cname10.AutoSize = True
        Me.Cname10.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname10.Location = New System.Drawing.Point(5, 225)
        Me.Cname10.Name = "Cname10"
        Me.Cname10.Size = New System.Drawing.Size(39, 18)
        Me.Cname10.TabIndex = 15
        Me.Cname10.Text = "組"
        Me.Cname10.UseVisualStyleBackColor = True
        '
        'Cname9
        '
        Me.Cname9.AutoSize = True
        Me.Cname9.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname9.Location = New System.Drawing.Point(5, 201)
        Me.Cname9.Name = "Cname9"
        Me.Cname9.Size = New System.Drawing.Size(39, 18)
        Me.Cname9.TabIndex = 14
        Me.Cname9.Text = "組"
        Me.Cname9.UseVisualStyleBackColor = True
        '
        'Cname8
        '
        Me.Cname8.AutoSize = True
        Me.Cname8.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname8.Location = New System.Drawing.Point(5, 177)
        Me.Cname8.Name = "Cname8"
        Me.Cname8.Size = New System.Drawing.Size(39, 18)
        Me.Cname8.TabIndex = 13
        Me.Cname8.Text = "組"
        Me.Cname8.UseVisualStyleBackColor = True
        '
        'Cname7
        '
        Me.Cname7.AutoSize = True
        Me.Cname7.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname7.Location = New System.Drawing.Point(5, 154)
        Me.Cname7.Name = "Cname7"
        Me.Cname7.Size = New System.Drawing.Size(39, 18)
        Me.Cname7.TabIndex = 12
        Me.Cname7.Text = "組"
        Me.Cname7.UseVisualStyleBackColor = True
        '
        'Cname6
        '
        Me.Cname6.AutoSize = True
        Me.Cname6.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname6.Location = New System.Drawing.Point(5, 131)
        Me.Cname6.Name = "Cname6"
        Me.Cname6.Size = New System.Drawing.Size(39, 18)
        Me.Cname6.TabIndex = 11
        Me.Cname6.Text = "組"
        Me.Cname6.UseVisualStyleBackColor = True
        '
        'Cname5
        '
        Me.Cname5.AutoSize = True
        Me.Cname5.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname5.Location = New System.Drawing.Point(5, 106)
        Me.Cname5.Name = "Cname5"
        Me.Cname5.Size = New System.Drawing.Size(39, 18)
        Me.Cname5.TabIndex = 10
        Me.Cname5.Text = "組"
        Me.Cname5.UseVisualStyleBackColor = True
        '
        'Cname4
        '
        Me.Cname4.AutoSize = True
        Me.Cname4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname4.Location = New System.Drawing.Point(5, 82)
        Me.Cname4.Name = "Cname4"
        Me.Cname4.Size = New System.Drawing.Size(39, 18)
        Me.Cname4.TabIndex = 9
        Me.Cname4.Text = "組"
        Me.Cname4.UseVisualStyleBackColor = True
        '
        'Cname3
        '
        Me.Cname3.AutoSize = True
        Me.Cname3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname3.Location = New System.Drawing.Point(5, 58)
        Me.Cname3.Name = "Cname3"
        Me.Cname3.Size = New System.Drawing.Size(39, 18)
        Me.Cname3.TabIndex = 8
        Me.Cname3.Text = "組"
        Me.Cname3.UseVisualStyleBackColor = True
        '
        'Cname2
        '
        Me.Cname2.AutoSize = True
        Me.Cname2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname2.Location = New System.Drawing.Point(5, 35)
        Me.Cname2.Name = "Cname2"
        Me.Cname2.Size = New System.Drawing.Size(39, 18)
        Me.Cname2.TabIndex = 7
        Me.Cname2.Text = "組"
        Me.Cname2.UseVisualStyleBackColor = True
        '
        'Cname1
        '
        Me.Cname1.AutoSize = True
        Me.Cname1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Cname1.Location = New System.Drawing.Point(5, 12)
        Me.Cname1.Name = "Cname1"
        Me.Cname1.Size = New System.Drawing.Size(39, 18)
        Me.Cname1.TabIndex = 6
        Me.Cname1.Text = "組"
        Me.Cname1.UseVisualStyleBackColor = True
        '
        'Setlbl
        '
        Me.Setlbl.AutoSize = True
        Me.Setlbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Setlbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setlbl.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Setlbl.Location = New System.Drawing.Point(10, 369)
        Me.Setlbl.Name = "Setlbl"
        Me.Setlbl.Size = New System.Drawing.Size(164, 17)
        Me.Setlbl.TabIndex = 82
        Me.Setlbl.Tag = ""
        Me.Setlbl.Text = "集計する対象をクリック。"
        Me.Setlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Setlbl.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label1.Location = New System.Drawing.Point(99, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 14)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "学年"
        Me.Label1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.RadioButton4)
        Me.Panel3.Controls.Add(Me.Taisyo3)
        Me.Panel3.Controls.Add(Me.Taisyo2)
        Me.Panel3.Controls.Add(Me.Taisyo1)
        Me.Panel3.Location = New System.Drawing.Point(11, 45)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(75, 98)
        Me.Panel3.TabIndex = 87
        Me.Panel3.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.RadioButton4.Location = New System.Drawing.Point(4, 119)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(67, 18)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "全学年"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Taisyo3
        '
        Me.Taisyo3.AutoSize = True
        Me.Taisyo3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Taisyo3.Location = New System.Drawing.Point(6, 65)
        Me.Taisyo3.Name = "Taisyo3"
        Me.Taisyo3.Size = New System.Drawing.Size(56, 18)
        Me.Taisyo3.TabIndex = 2
        Me.Taisyo3.Text = "クラス"
        Me.Taisyo3.UseVisualStyleBackColor = True
        '
        'Taisyo2
        '
        Me.Taisyo2.AutoSize = True
        Me.Taisyo2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Taisyo2.Location = New System.Drawing.Point(6, 38)
        Me.Taisyo2.Name = "Taisyo2"
        Me.Taisyo2.Size = New System.Drawing.Size(53, 18)
        Me.Taisyo2.TabIndex = 1
        Me.Taisyo2.Text = "学年"
        Me.Taisyo2.UseVisualStyleBackColor = True
        '
        'Taisyo1
        '
        Me.Taisyo1.AutoSize = True
        Me.Taisyo1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Taisyo1.Location = New System.Drawing.Point(6, 11)
        Me.Taisyo1.Name = "Taisyo1"
        Me.Taisyo1.Size = New System.Drawing.Size(67, 18)
        Me.Taisyo1.TabIndex = 0
        Me.Taisyo1.Text = "全学年"
        Me.Taisyo1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label2.Location = New System.Drawing.Point(162, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 14)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "組"
        Me.Label2.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(714, 361)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(58, 25)
        Me.Button2.TabIndex = 90
        Me.Button2.Text = "保存"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Zenko2)
        Me.Panel4.Controls.Add(Me.Zenko1)
        Me.Panel4.Location = New System.Drawing.Point(155, 305)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(48, 60)
        Me.Panel4.TabIndex = 91
        Me.Panel4.Visible = False
        '
        'Zenko2
        '
        Me.Zenko2.AutoSize = True
        Me.Zenko2.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Zenko2.Location = New System.Drawing.Point(5, 33)
        Me.Zenko2.Name = "Zenko2"
        Me.Zenko2.Size = New System.Drawing.Size(39, 18)
        Me.Zenko2.TabIndex = 2
        Me.Zenko2.Text = "個"
        Me.Zenko2.UseVisualStyleBackColor = True
        '
        'Zenko1
        '
        Me.Zenko1.AutoSize = True
        Me.Zenko1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Zenko1.Checked = True
        Me.Zenko1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Zenko1.ForeColor = System.Drawing.Color.Black
        Me.Zenko1.Location = New System.Drawing.Point(5, 7)
        Me.Zenko1.Name = "Zenko1"
        Me.Zenko1.Size = New System.Drawing.Size(40, 19)
        Me.Zenko1.TabIndex = 1
        Me.Zenko1.TabStop = True
        Me.Zenko1.Text = "全"
        Me.Zenko1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 10.5!)
        Me.Label3.Location = New System.Drawing.Point(17, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 14)
        Me.Label3.TabIndex = 92
        Me.Label3.Text = "対象"
        Me.Label3.Visible = False
        '
        'Mislbl
        '
        Me.Mislbl.AutoSize = True
        Me.Mislbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Mislbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mislbl.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Mislbl.Location = New System.Drawing.Point(270, 178)
        Me.Mislbl.Name = "Mislbl"
        Me.Mislbl.Size = New System.Drawing.Size(222, 17)
        Me.Mislbl.TabIndex = 94
        Me.Mislbl.Tag = ""
        Me.Mislbl.Text = "終了して、初期設定して下さい！"
        Me.Mislbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.hyo
        Me.PictureBox1.Location = New System.Drawing.Point(211, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(558, 306)
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.top
        Me.PictureBox2.Location = New System.Drawing.Point(654, 452)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(137, 107)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 95
        Me.PictureBox2.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.Mislbl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Setlbl)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "集計"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Endd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Setlbl As System.Windows.Forms.Label
    Friend WithEvents Dtyomi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付け As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gname6 As System.Windows.Forms.RadioButton
    Friend WithEvents Gname5 As System.Windows.Forms.RadioButton
    Friend WithEvents Gname4 As System.Windows.Forms.RadioButton
    Friend WithEvents Gname3 As System.Windows.Forms.RadioButton
    Friend WithEvents Gname2 As System.Windows.Forms.RadioButton
    Friend WithEvents Gname1 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname20 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname19 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname18 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname17 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname16 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname15 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname14 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname13 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname12 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname11 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname10 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname9 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname8 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname7 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname6 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname5 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname4 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname3 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname2 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Taisyo3 As System.Windows.Forms.RadioButton
    Friend WithEvents Taisyo2 As System.Windows.Forms.RadioButton
    Friend WithEvents Taisyo1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Gname0 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Zenko2 As System.Windows.Forms.RadioButton
    Friend WithEvents Zenko1 As System.Windows.Forms.RadioButton
    Friend WithEvents Cname0 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Mislbl As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
