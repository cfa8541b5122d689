' Builds monthly and per-pupil tallies of sick-room visits from CSV files under the hkndata
' folder, shows them in DataGridView1, and can save the shown table as a CSV file. On load the
' form reads grade names and class counts from gakdata.csv into GNM, and class names from
' cndata.csv into CNM. The Taisyo buttons set kmk to choose the whole school (1), one grade (2) or
' one class (3). Grade and class clicks then set gnbg and kmbg, after which Gsyukei counts records
' by month or Csyukei counts them by pupil, and the grid is built from SDT. Nyomi must run for a
' grade before Csyukei, because Csyukei takes pupil names and its row count from NM.
Imports System.IO

Public Class Form2
    ''' <summary>
    ''' Path of the CSV being read during load; it is reassigned between the two files read there.
    ''' </summary>
    Public flname As String
    ''' <summary>
    ''' Indexed as NM(field, line): Nyomi puts field k of line n of a name file at NM(k, n), so
    ''' NM(kmbg, p) is the text on line p in the column of class kmbg.
    ''' </summary>
    Public NM(21, 61) As String 'クラス（学年）別の生徒データ格納用
    ''' <summary>
    ''' Filled as GNM(field, line) with fields counted from 1, so GNM(g, 0) is the text of grade g
    ''' and GNM(g, 1) is the class count that Kum, Nyomi and the tally methods parse with
    ''' Integer.Parse.
    ''' </summary>
    Public GNM(7, 2) As String 'クラス（学年）毎の名前格納用
    ''' <summary>
    ''' Filled as CNM(field, line) with fields counted from 0 and lines from 1, so CNM(k, g) is
    ''' field k of line g of cndata.csv; Kum shows CNM(1..kmsu, gnbg).
    ''' </summary>
    Public CNM(21, 7) As String '学年毎のクラス名格納用
    ''' <summary>
    ''' Holds a ksudata file as KS(field, line); a value above 0 at KS(class, pupil) makes the tally
    ''' methods open that pupil's record file.
    ''' </summary>
    Public KS(21, 61) As String '集計データ格納用
    ''' <summary>
    ''' Records are stored from index 1 up to the count c1 kept by the running tally method; index 0
    ''' is never written.
    ''' </summary>
    Public ALLDT(10000) As String '学年全体の集計データ（ファイル名＋日付）格納用
    ''' <summary>
    ''' Indexed as SDT(column, row). Columns 1 to 29 count diseases, 30 to 43 treatments and 44 to
    ''' 54 periods, matching the grid columns. Rows are months 0 to 11 plus totals in row 12, or
    ''' pupils in Csyukei.
    ''' </summary>
    Public SDT(55, 61) As Integer '集計結果格納用
    ''' <summary>
    ''' SP(0) is not a disease: it holds the heading text of grid column 0 and is rewritten on every
    ''' target selection. Disease code d is labelled SP(d).
    ''' </summary>
    Public SP(30) As String '疾病名格納用
    Public SC(15) As String '処置名格納用
    Public TM(12) As String '時限名格納用
    ''' <summary>
    ''' Row labels for the monthly grid, April first to match Gsyukei's month-to-row mapping, with
    ''' the total row at index 12.
    ''' </summary>
    Public MN(13) As String '月名格納用
    ''' <summary>
    ''' Set in Form2_Load to the highest grade index 1 to 6 whose name is not "nul"; it keeps its
    ''' default 0 if load exits early.
    ''' </summary>
    Public gnsu As Integer '保健室データにある学年数
    ''' <summary>
    ''' Parsed from GNM(grade, 1) before each use; Panel2_MouseEnter also reads it to choose the
    ''' panel width.
    ''' </summary>
    Public kmsu As Integer '集計する学年のクラス数
    Public gnbg As Integer '集計する学年の識別子
    Public kmbg As Integer '集計するクラスの識別子
    ''' <summary>
    ''' Csyukei sets it to the number of the last named pupil, and Button2_Click sets it to 13 for
    ''' monthly tables; it is the number of data lines written when saving.
    ''' </summary>
    Public stsu As Integer '集計するクラスの最大生徒数表示行数
    ''' <summary>
    ''' Selects which branch Gsyukei runs, which grade-click path is taken, and how wide grid column
    ''' 0 is in Datagd.
    ''' </summary>
    Public kmk As Integer = 0 '集計する対象　1:全学年、2:学年、3:クラス
    ''' <summary>
    ''' A new SoundPlayer is created for each sound cue; Play returns while the sound keeps playing.
    ''' </summary>
    Dim player As System.Media.SoundPlayer = Nothing

    ''' <summary>
    ''' Places the form at Form1's position, fills the label tables, reads the grade and class
    ''' files, and shows only the first prompt; the grade and class panels appear later through the
    ''' Taisyo buttons.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Left = Form1.Left
        Me.Top = Form1.Top
        ' Each table's slot number is the code found in the records: disease code d goes to grid
        ' column d, treatment code t to column 29 + t, and period code p to column 43 + p, as laid
        ' out in Datagd and counted in Gsyukei and Csyukei.
        SP(0) = "エラー"
        SP(1) = "発熱"
        SP(2) = "頭痛"
        SP(3) = "腹痛"
        SP(4) = "胃痛"
        SP(5) = "歯痛"
        SP(6) = "喘息"
        SP(7) = "生理痛"
        SP(8) = "眠疾患"
        SP(9) = "耳鼻疾患"
        SP(10) = "ロ内炎"
        SP(11) = "風邪気味"
        SP(12) = "気分不快"
        SP(13) = "不定愁訴"
        SP(14) = "鼻炎"
        SP(15) = "内科他"
        SP(16) = "擦過傷"
        SP(17) = "切製刺創"
        SP(18) = "前肉痛"
        SP(19) = "問迄痛"
        SP(20) = "拉挫突指"
        SP(21) = "腰痛"
        SP(22) = "打撲"
        SP(23) = "火傷"
        SP(24) = "化膿炎症"
        SP(25) = "皮膚疾患"
        SP(26) = "鼻出血"
        SP(27) = "虫さされ"
        SP(28) = "脳貧血"
        SP(29) = "外科他"
        SC(0) = "エラー"
        SC(1) = "消毒"
        SC(2) = "テープ"
        SC(3) = "湿布"
        SC(4) = "ベッド"
        SC(5) = "相談"
        SC(6) = "早退"
        SC(7) = "投薬"
        SC(8) = "体息"
        SC(9) = "検温"
        SC(10) = "トイレ"
        SC(11) = "冷却"
        SC(12) = "点眼"
        SC(13) = "病院受診"
        SC(14) = "その他"
        TM(0) = "エラー"
        TM(1) = "朝礼時"
        TM(2) = "１時限"
        TM(3) = "２時限"
        TM(4) = "３時限"
        TM(5) = "４時限"
        TM(6) = "昼食時"
        TM(7) = "５時限"
        TM(8) = "６時限"
        TM(9) = "７時限"
        TM(10) = "８時限"
        TM(11) = "放課後"
        ' MN(i) labels grid row i; Gsyukei maps April to row 0 and March to row 11, and row 12
        ' carries the column sums.
        MN(0) = "４月"
        MN(1) = "５月"
        MN(2) = "６月"
        MN(3) = "７月"
        MN(4) = "８月"
        MN(5) = "９月"
        MN(6) = "１０月"
        MN(7) = "１１月"
        MN(8) = "１２月"
        MN(9) = "１月"
        MN(10) = "２月"
        MN(11) = "３月"
        MN(12) = "合計"
        ' CurDir is the process working directory, so every data, sound and manual path in this
        ' form depends on where the program was started from.
        flname = CurDir() + "\hkndata\gakdata.csv"
        Dim i As Integer = 0 'GNM( i , j )の行
        Dim j As Integer = 0 'GNM( j , i )の列
        Using parser1 As New FileIO.TextFieldParser(flname, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
            parser1.TextFieldType = FileIO.FieldType.Delimited
            parser1.SetDelimiters(",")
            parser1.HasFieldsEnclosedInQuotes = False 'TextFileの設定も変える必要がある
            Dim read As String() ' 読み込み値を格納する変数
            Dim rdata As String   ' 読み込み値を格納する変数
            Do Until parser1.EndOfData
                read = parser1.ReadFields()
                For Each rdata In read
                    ' i is raised before the store, so the first field of each line lands at
                    ' GNM(1, j) and GNM(0, j) is never written; line j goes to the second index.
                    i = i + 1
                    GNM(i, j) = rdata
                Next
                ' Reset per line so that every line starts again at field 1.
                i = 0
                j = j + 1
            Loop
        End Using
        ' With Form1.smp = 0 and a class count of "0" for grade 1, the rest of the load is
        ' skipped: class names are not read, gnsu stays 0 and none of the prompt controls below is
        ' made visible.
        If Form1.smp = 0 And GNM(1, 1) = "0" Then Exit Sub
        '.csvのパスを設定
        flname = CurDir() + "\hkndata\cndata.csv"
        Using parser2 As New FileIO.TextFieldParser(flname, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
            parser2.TextFieldType = FileIO.FieldType.Delimited
            parser2.SetDelimiters(",")
            parser2.HasFieldsEnclosedInQuotes = False 'TextFileの設定も変える必要がある
            Dim read2 As String() ' 読み込み値を格納する変数
            Dim rdata2 As String   ' 読み込み値を格納する変数
            i = 0 'CNM( i , j )の行
            j = 1 'CNM( i , j )の列
            Do Until parser2.EndOfData
                read2 = parser2.ReadFields()
                For Each rdata2 In read2
                    ' Unlike the grade file, the field is stored before i is raised, so field 0 of
                    ' line j goes to CNM(0, j); lines start at j = 1, which makes the line number
                    ' equal the grade number.
                    CNM(i, j) = rdata2
                    i = i + 1
                Next
                i = 0
                j = j + 1
            Loop
        End Using
        ' Scans grades 1 to 6 and keeps the last one whose name is not "nul", so a "nul" between
        ' two real grades does not shorten gnsu. For example, names 1年, 2年, nul, nul, nul, nul
        ' give gnsu = 2.
        j = 1
        Do
            If GNM(j, 0) <> "nul" Then gnsu = j
            j = j + 1
            If j = 7 Then Exit Do
        Loop
        ' Sample mode overrides whatever the file said: one grade named １年 with two classes.
        If Form1.smp = 1 Then
            gnsu = 1
            GNM(1, 0) = "１年"
            GNM(1, 1) = "2"
        End If
        Gname1.Text = GNM(1, 0)
        Gname2.Text = GNM(2, 0)
        Gname3.Text = GNM(3, 0)
        Gname4.Text = GNM(4, 0)
        Gname5.Text = GNM(5, 0)
        Gname6.Text = GNM(6, 0)
        ' Only the first prompt and its label are shown here; nothing is tallied until a Taisyo
        ' button is clicked.
        Mislbl.Visible = False
        Panel3.Visible = True
        Label3.Visible = True
        Label3.BringToFront()
        Setlbl.Visible = True
        PictureBox1.Visible = True
        PictureBox1.SendToBack()
    End Sub
    Private Sub Endd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Endd.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shows one button per class of grade gnbg, labelled from CNM, and sizes Panel2 to fit them; a
    ''' grade click calls it after Nyomi whenever kmk is not 2.
    ''' </summary>
    Private Sub Kum()
        If Zenko1.Checked = True Then
            Setlbl.Text = "クラス全体を集計。クラスをクリック"
        Else
            Setlbl.Text = "個人データを集計。クラスをクリック"
        End If
        ' All class buttons except Cname1 are hidden first, so a grade with fewer classes keeps no
        ' buttons from the previous grade; Cname1 is shown whatever kmsu is.
        Cname1.Visible = True
        Cname2.Visible = False
        Cname3.Visible = False
        Cname4.Visible = False
        Cname5.Visible = False
        Cname6.Visible = False
        Cname7.Visible = False
        Cname8.Visible = False
        Cname9.Visible = False
        Cname10.Visible = False
        Cname11.Visible = False
        Cname12.Visible = False
        Cname13.Visible = False
        Cname14.Visible = False
        Cname15.Visible = False
        Cname16.Visible = False
        Cname17.Visible = False
        Cname18.Visible = False
        Cname19.Visible = False
        Cname20.Visible = False
        ' The class count is re-parsed from the grade file for the current grade; the If chain
        ' below reveals buttons 2 to kmsu, and a count above 20 shows all 20.
        kmsu = Integer.Parse(GNM(gnbg, 1))
        Cname1.Text = CNM(1, gnbg)
        If kmsu >= 2 Then
            Cname2.Visible = True
            Cname2.Text = CNM(2, gnbg)
        End If
        If kmsu >= 3 Then
            Cname3.Visible = True
            Cname3.Text = CNM(3, gnbg)
        End If
        If kmsu >= 4 Then
            Cname4.Visible = True
            Cname4.Text = CNM(4, gnbg)
        End If
        If kmsu >= 5 Then
            Cname5.Visible = True
            Cname5.Text = CNM(5, gnbg)
        End If
        If kmsu >= 6 Then
            Cname6.Visible = True
            Cname6.Text = CNM(6, gnbg)
        End If
        If kmsu >= 7 Then
            Cname7.Visible = True
            Cname7.Text = CNM(7, gnbg)
        End If
        If kmsu >= 8 Then
            Cname8.Visible = True
            Cname8.Text = CNM(8, gnbg)
        End If
        If kmsu >= 9 Then
            Cname9.Visible = True
            Cname9.Text = CNM(9, gnbg)
        End If
        If kmsu >= 10 Then
            Cname10.Visible = True
            Cname10.Text = CNM(10, gnbg)
        End If
        If kmsu >= 11 Then
            Cname11.Visible = True
            Cname11.Text = CNM(11, gnbg)
        End If
        If kmsu >= 12 Then
            Cname12.Visible = True
            Cname12.Text = CNM(12, gnbg)
        End If
        If kmsu >= 13 Then
            Cname13.Visible = True
            Cname13.Text = CNM(13, gnbg)
        End If
        If kmsu >= 14 Then
            Cname14.Visible = True
            Cname14.Text = CNM(14, gnbg)
        End If
        If kmsu >= 15 Then
            Cname15.Visible = True
            Cname15.Text = CNM(15, gnbg)
        End If
        If kmsu >= 16 Then
            Cname16.Visible = True
            Cname16.Text = CNM(16, gnbg)
        End If
        If kmsu >= 17 Then
            Cname17.Visible = True
            Cname17.Text = CNM(17, gnbg)
        End If
        If kmsu >= 18 Then
            Cname18.Visible = True
            Cname18.Text = CNM(18, gnbg)
        End If
        If kmsu >= 19 Then
            Cname19.Visible = True
            Cname19.Text = CNM(19, gnbg)
        End If
        If kmsu >= 20 Then
            Cname20.Visible = True
            Cname20.Text = CNM(20, gnbg)
        End If
        ' Height grows by 23 pixels per class up to ten classes and is then capped: 4 classes give
        ' 23 * 4 + 20 = 112, and any count above 10 gives 247. The width is reset to 48 here and
        ' widened only by Panel2_MouseEnter.
        If kmsu <= 10 Then
            Panel2.Height = 23 * kmsu + 20
        Else
            Panel2.Height = 247
        End If
        Panel2.Width = 48
        ' Panel4 is placed 10 pixels below the resized Panel2, so its position follows the class
        ' count.
        Panel4.Top = Panel2.Bottom + 10
        Panel2.Visible = True
        Panel4.Visible = True
        Label2.Visible = True
        Label2.BringToFront()
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView1 from SDT as the 13-row monthly table that Gsyukei produces: rows are
    ''' April to March plus a total row, and columns are the label, 29 diseases, 14 treatments and
    ''' 11 periods.
    ''' </summary>
    Private Sub Datagd()
        DataGridView1.Visible = True
        DataGridView1.BringToFront()
        ' Rows and columns are cleared and recreated, so a per-pupil table from Csyukei, which has
        ' a different row count and column 0 width, leaves nothing behind.
        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        DataGridView1.ColumnCount = 55
        ' The row count is fixed at 13 to match MN(0) to MN(12), one row per month plus the total
        ' row.
        DataGridView1.RowCount = 13
        ' Column 0 holds month names: 50 pixels for whole-school and grade tables, 60 for a class
        ' table, whose heading also carries the class name.
        If kmk < 3 Then DataGridView1.Columns(0).Width = 50 Else DataGridView1.Columns(0).Width = 60
        For i = 0 To 12
            DataGridView1.Rows(i).Cells(0).Value = MN(i)
            For j = 1 To 54
                ' Zero counts are shown as empty cells so that only non-zero tallies stand out;
                ' Button2_Click writes them back as 0 when saving.
                If SDT(j, i) <> 0 Then DataGridView1.Rows(i).Cells(j).Value = SDT(j, i).ToString Else DataGridView1.Rows(i).Cells(j).Value = ""
            Next
        Next
        ' SP(0) holds the current target's label, set by Taisyo1_Click to 全学年, by Gcolor to a
        ' grade name, or by a class click to grade plus class.
        DataGridView1.Columns.Item(0).HeaderText = SP(0)
        For j = 1 To 29
            DataGridView1.Columns(j).HeaderCell.Style.BackColor = Color.Pink
            DataGridView1.Columns(j).Width = 60
            DataGridView1.Columns(j).HeaderText = SP(j)
        Next
        For j = 1 To 14
            ' j + 29 places treatment code j in columns 30 to 43, matching SDT(29 + code, row) in
            ' the tally methods.
            DataGridView1.Columns(j + 29).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(j + 29).Width = 60
            DataGridView1.Columns(j + 29).HeaderText = SC(j)
        Next
        For j = 1 To 11
            ' Period code j goes to columns 44 to 54, matching SDT(43 + code, row).
            DataGridView1.Columns(j + 43).HeaderCell.Style.BackColor = Color.Yellow
            DataGridView1.Columns(j + 43).Width = 47
            DataGridView1.Columns(j + 43).HeaderText = TM(j)
        Next
        ' Row 12 is the total row that Gsyukei's sum loop fills; its shading sets it apart from
        ' the month rows.
        For j = 0 To 54
            DataGridView1.Rows(12).Cells(j).Style.BackColor = Color.WhiteSmoke
        Next
        DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        ' Freezing column 0 keeps the month label in view while the 54 count columns are scrolled
        ' sideways.
        DataGridView1.Columns(0).Frozen = True
        DataGridView1.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.[False]
        ' Sorting is turned off for every column, so rows keep month order with the total row
        ' last.
        For Each column As DataGridViewColumn In DataGridView1.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        DataGridView1.ClearSelection()
    End Sub
    ''' <summary>
    ''' Highlights the grade button for gnbg in pink and whitens the others; gnbg = 0 leaves none
    ''' highlighted. It also sets SP(0) to that grade's name and hides the grid, so a table from an
    ''' earlier selection disappears until the next tally.
    ''' </summary>
    Private Sub Gcolor()
        Gname1.BackColor = Color.White
        Gname2.BackColor = Color.White
        Gname3.BackColor = Color.White
        Gname4.BackColor = Color.White
        Gname5.BackColor = Color.White
        Gname6.BackColor = Color.White
        If gnbg = 1 Then Gname1.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 2 Then Gname2.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 3 Then Gname3.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 4 Then Gname4.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 5 Then Gname5.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 6 Then Gname6.BackColor = Color.FromArgb(255, 192, 255)
        ' Refresh repaints the buttons at once, before a tally that may follow in the same click
        ' handler holds the UI thread.
        Gname1.Refresh()
        Gname2.Refresh()
        Gname3.Refresh()
        Gname4.Refresh()
        Gname5.Refresh()
        Gname6.Refresh()
        SP(0) = GNM(gnbg, 0)
        Cname0.Checked = True
        DataGridView1.Visible = False
    End Sub
    ''' <summary>
    ''' Works like Gcolor for the 20 class buttons, keyed by kmbg; kmbg = 0, as set by grade clicks
    ''' and the Zenko buttons, leaves none highlighted.
    ''' </summary>
    Private Sub Kcolor()
        Cname1.BackColor = Color.White
        Cname2.BackColor = Color.White
        Cname3.BackColor = Color.White
        Cname4.BackColor = Color.White
        Cname5.BackColor = Color.White
        Cname6.BackColor = Color.White
        Cname7.BackColor = Color.White
        Cname8.BackColor = Color.White
        Cname9.BackColor = Color.White
        Cname10.BackColor = Color.White
        Cname11.BackColor = Color.White
        Cname12.BackColor = Color.White
        Cname13.BackColor = Color.White
        Cname14.BackColor = Color.White
        Cname15.BackColor = Color.White
        Cname16.BackColor = Color.White
        Cname17.BackColor = Color.White
        Cname18.BackColor = Color.White
        Cname19.BackColor = Color.White
        Cname20.BackColor = Color.White
        If kmbg = 1 Then Cname1.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 2 Then Cname2.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 3 Then Cname3.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 4 Then Cname4.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 5 Then Cname5.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 6 Then Cname6.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 7 Then Cname7.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 8 Then Cname8.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 9 Then Cname9.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 10 Then Cname10.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 11 Then Cname11.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 12 Then Cname12.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 13 Then Cname13.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 14 Then Cname14.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 15 Then Cname15.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 16 Then Cname16.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 17 Then Cname17.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 18 Then Cname18.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 19 Then Cname19.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 20 Then Cname20.BackColor = Color.FromArgb(255, 192, 255)
        Cname1.Refresh()
        Cname2.Refresh()
        Cname3.Refresh()
        Cname4.Refresh()
        Cname5.Refresh()
        Cname6.Refresh()
        Cname7.Refresh()
        Cname8.Refresh()
        Cname9.Refresh()
        Cname10.Refresh()
        Cname11.Refresh()
        Cname12.Refresh()
        Cname13.Refresh()
        Cname14.Refresh()
        Cname15.Refresh()
        Cname16.Refresh()
        Cname17.Refresh()
        Cname18.Refresh()
        Cname19.Refresh()
        Cname20.Refresh()
        ' Hiding the grid means that changing the class selection always removes a table that no
        ' longer matches it.
        DataGridView1.Visible = False
    End Sub
    ''' <summary>
    ''' Starts the HTML manual from the maindata folder under the working directory.
    ''' </summary>
    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help.Click
        System.Diagnostics.Process.Start(CurDir() + "\maindata\manualg.html")
    End Sub

    ''' <summary>
    ''' Whole-school mode needs no further choice, so the grade and class panels are hidden and the
    ''' tally runs at once over every grade from 1 to gnsu.
    ''' </summary>
    Private Sub Taisyo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taisyo1.Click
        Panel1.Visible = False
        Panel2.Visible = False
        Panel4.Visible = False
        Label1.Visible = False
        Label2.Visible = False
        kmk = 1
        SP(0) = "全学年"
        Taisyo1.BackColor = Color.FromArgb(255, 192, 255)
        Taisyo2.BackColor = Color.White
        Taisyo3.BackColor = Color.White
        Taisyo1.Refresh()
        Taisyo2.Refresh()
        Taisyo3.Refresh()
        Gsyukei()
    End Sub
    ''' <summary>
    ''' Grade mode shows the buttons for grades 1 to gnsu and waits for a grade click, which then
    ''' calls Gsyukei directly.
    ''' </summary>
    Private Sub Taisyo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taisyo2.Click
        Setlbl.Text = "学年をクリック"
        Setlbl.Visible = True
        Panel1.Visible = True
        Panel2.Visible = False
        Panel4.Visible = False
        Label1.Visible = True
        Label2.Visible = False
        Label1.BringToFront()
        Gname0.Checked = True
        Gname1.Visible = False
        Gname2.Visible = False
        Gname3.Visible = False
        Gname4.Visible = False
        Gname5.Visible = False
        Gname6.Visible = False
        Gname1.Visible = True
        If gnsu >= 2 Then Gname2.Visible = True
        If gnsu >= 3 Then Gname3.Visible = True
        If gnsu >= 4 Then Gname4.Visible = True
        If gnsu >= 5 Then Gname5.Visible = True
        If gnsu >= 6 Then Gname6.Visible = True
        ' Panel1 grows by 27 pixels per grade: 3 grades give 27 * 3 + 17 = 98.
        Panel1.Height = 27 * gnsu + 17
        Taisyo2.BackColor = Color.FromArgb(255, 192, 255)
        Taisyo1.BackColor = Color.White
        Taisyo3.BackColor = Color.White
        ' gnbg = 0 makes Gcolor clear every grade highlight until a grade is chosen.
        gnbg = 0
        Gcolor()
        kmk = 2
        DataGridView1.Visible = False
        ' The save button is hidden because no table is shown until a new tally finishes.
        Button2.Visible = False
    End Sub
    ''' <summary>
    ''' Class mode shows the same grade panel as Taisyo2_Click, but a grade click then loads names
    ''' and class buttons instead of tallying.
    ''' </summary>
    Private Sub Taisyo3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taisyo3.Click
        Setlbl.Text = "学年をクリック"
        Panel1.Visible = True
        Panel2.Visible = False
        Panel4.Visible = False
        Label1.Visible = True
        Label2.Visible = False
        Label1.BringToFront()
        Gname0.Checked = True
        Gname1.Visible = False
        Gname2.Visible = False
        Gname3.Visible = False
        Gname4.Visible = False
        Gname5.Visible = False
        Gname6.Visible = False
        Gname1.Visible = True
        If gnsu >= 2 Then Gname2.Visible = True
        If gnsu >= 3 Then Gname3.Visible = True
        If gnsu >= 4 Then Gname4.Visible = True
        If gnsu >= 5 Then Gname5.Visible = True
        If gnsu >= 6 Then Gname6.Visible = True
        Panel1.Height = 27 * gnsu + 17
        Taisyo3.BackColor = Color.FromArgb(255, 192, 255)
        Taisyo2.BackColor = Color.White
        Taisyo1.BackColor = Color.White
        kmk = 3
        gnbg = 0
        Gcolor()
        DataGridView1.Visible = False
        Button2.Visible = False
    End Sub
    ''' <summary>
    ''' Every grade button follows this pattern: set gnbg, clear the class selection, and repaint
    ''' both button groups. In grade mode it then tallies the grade; otherwise it loads the grade's
    ''' names with Nyomi and shows its class buttons with Kum.
    ''' </summary>
    Private Sub Gname1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gname1.Click
        gnbg = 1
        ' kmbg is reset so that Kcolor clears the highlight left from a class of the previous
        ' grade.
        kmbg = 0
        Gcolor()
        Kcolor()
        If kmk = 2 Then
            Gsyukei()
            Exit Sub
        End If
        ' Nyomi runs before Kum, and Csyukei later relies on NM holding this grade's names.
        Nyomi()
        Kum()
    End Sub
    Private Sub Gname2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gname2.Click
        ' Same steps as Gname1_Click, with grade index 2.
        gnbg = 2
        kmbg = 0
        Gcolor()
        Kcolor()
        If kmk = 2 Then
            Gsyukei()
            Exit Sub
        End If
        Nyomi()
        Kum()
    End Sub
    Private Sub Gname3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gname3.Click
        gnbg = 3
        kmbg = 0
        Gcolor()
        Kcolor()
        If kmk = 2 Then
            Gsyukei()
            Exit Sub
        End If
        Nyomi()
        Kum()
    End Sub
    Private Sub Gname4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gname4.Click
        gnbg = 4
        kmbg = 0
        Gcolor()
        Kcolor()
        If kmk = 2 Then
            Gsyukei()
            Exit Sub
        End If
        Nyomi()
        Kum()
    End Sub
    Private Sub Gname5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gname5.Click
        gnbg = 5
        kmbg = 0
        Gcolor()
        Kcolor()
        If kmk = 2 Then
            Gsyukei()
            Exit Sub
        End If
        Nyomi()
        Kum()
    End Sub
    Private Sub Gname6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gname6.Click
        gnbg = 6
        kmbg = 0
        Gcolor()
        Kcolor()
        If kmk = 2 Then
            Gsyukei()
            Exit Sub
        End If
        Nyomi()
        Kum()
    End Sub
    ''' <summary>
    ''' Reads the name file for grade gnbg into NM; in sample mode the single sample.csv is read
    ''' whatever gnbg is.
    ''' </summary>
    Private Sub Nyomi()
        '内部変数に名前データを格納する関数
        Try
            Dim flnm As String
            If Form1.smp = 0 Then flnm = CurDir() + "\hkndata\namedata" + gnbg.ToString + ".csv" Else flnm = CurDir() + "\hkndata\sample.csv"
            ' Blanks NM(1..20, 1..60) first, so names from a previous grade do not linger where
            ' the new file has fewer lines or fields; index 0 on either side is not cleared.
            Dim i As Integer = 1
            Do
                Dim j As Integer = 1
                Do
                    NM(j, i) = ""
                    j = j + 1
                    If j = 21 Then Exit Do
                Loop
                i = i + 1
                If i = 61 Then Exit Do
            Loop
            ' kmsu is parsed inside the Try, so a bad class count in GNM also ends in the Catch
            ' below.
            kmsu = Integer.Parse(GNM(gnbg, 1))
            Using parser2 As New FileIO.TextFieldParser(flnm, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                parser2.TextFieldType = FileIO.FieldType.Delimited
                parser2.SetDelimiters(",")
                parser2.HasFieldsEnclosedInQuotes = False 'TextFileの設定も変える必要がある
                Dim read2 As String() ' 読み込み値を格納する変数
                Dim rdata2 As String   ' 読み込み値を格納する変数
                Dim i2 As Integer = 0 'NM( i2 , j2 )の行
                Dim j2 As Integer = 0 'NM( j2 , i2 )の列
                Do Until parser2.EndOfData
                    read2 = parser2.ReadFields()
                    For Each rdata2 In read2
                        NM(i2, j2) = rdata2
                        i2 = i2 + 1
                    Next
                    i2 = 0
                    j2 = j2 + 1
                Loop
            End Using
        Catch ex As Exception
            ' Any failure, such as a missing file or a file with more than 22 fields on a line or
            ' more than 62 lines, which runs past NM's bounds, shows this message and leaves NM
            ' partly filled.
            MessageBox.Show("クラス数が違うか、人数が60を超えています。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Monthly tally for the target chosen by kmk: the whole school, grade gnbg, or class kmbg of
    ''' grade gnbg. It reads the ksudata count file and opens the kjndata record file of every pupil
    ''' whose count is above 0. All fields go into ALLDT; each 10-character record is then decoded
    ''' into SDT, and the result is handed to Datagd.
    ''' </summary>
    Private Sub Gsyukei()
        ' The wait cursor and the immediate Refresh of Setlbl give feedback before the file
        ' reading, which runs on the UI thread, blocks the form.
        Me.Cursor = Cursors.WaitCursor
        Setlbl.Text = "集計中・・・"
        Setlbl.Refresh()
        ' Clears columns 1 to 54 of rows 0 to 60, so counts from an earlier tally are not added
        ' to.
        Dim i As Integer = 0
        Do
            Dim j As Integer = 1
            Do
                SDT(j, i) = 0
                j = j + 1
                If j = 55 Then Exit Do
            Loop
            i = i + 1
            If i = 61 Then Exit Do
        Loop
        ' c1 counts the records collected from all files in this run; ALLDT entries above c1 may
        ' still hold older records and are never read.
        Dim c1 As Integer = 0
        Dim flnm As String
        If kmk = 1 Then
            For a As Integer = 1 To gnsu
                ' In whole-school mode kmsu is re-read for each grade a, so each grade's own class
                ' count bounds its class loop.
                kmsu = Integer.Parse(GNM(a, 1))
                Dim i2 As Integer = 0
                Dim j2 As Integer = 0
                ' Sample mode reads ksudatas.csv for every grade instead of ksudata1.csv,
                ' ksudata2.csv and so on.
                flnm = CurDir() + "\hkndata\ksudata" + If(Form1.smp = 1, "s", a.ToString) + ".csv"
                Array.Clear(KS, 0, KS.Length)                 'Counts read before do not stay past the end of a shorter file.
                Using parser2 As New FileIO.TextFieldParser(flnm, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                    parser2.TextFieldType = FileIO.FieldType.Delimited
                    parser2.SetDelimiters(",")
                    parser2.HasFieldsEnclosedInQuotes = False
                    i2 = 0
                    j2 = 0
                    Dim read2 As String()
                    Dim rdata2 As String
                    Do Until parser2.EndOfData
                        read2 = parser2.ReadFields()
                        For Each rdata2 In read2
                            ' Stored as KS(field, line): field b of line c is the count for class
                            ' b, pupil c.
                            KS(i2, j2) = rdata2
                            i2 = i2 + 1
                        Next
                        i2 = 0
                        j2 = j2 + 1
                    Loop
                End Using
                For b As Integer = 1 To kmsu
                    For c As Integer = 1 To 60
                        ' Cleared cells are Nothing, which VB compares as equal to "", so both
                        ' missing and empty counts become "0" before Integer.Parse.
                        If KS(b, c) = "" Then KS(b, c) = "0"
                        If Integer.Parse(KS(b, c)) > 0 Then
                            ' The record file name packs grade, class and pupil into one number:
                            ' grade 2, class 3, pupil 15 gives 2 * 10000 + 300 + 15 = 20315, read
                            ' from kjndata\s20315.csv. Pupils run from 1 to 60 and classes stay
                            ' below 100, so the three parts do not overlap.
                            Dim cd As Integer = a * 10000 + 100 * b + c
                            Dim flnc As String = CurDir() + "\hkndata\kjndata\s" + cd.ToString + ".csv"
                            Using parser1 As New FileIO.TextFieldParser(flnc, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                                parser1.TextFieldType = FileIO.FieldType.Delimited
                                parser1.SetDelimiters(",")
                                parser1.HasFieldsEnclosedInQuotes = False
                                Dim read As String()
                                Dim rdata As String
                                Do Until parser1.EndOfData
                                    read = parser1.ReadFields()
                                    For Each rdata In read
                                        c1 = c1 + 1
                                        ' Every field of every line becomes its own ALLDT entry;
                                        ' the file's line structure is not kept.
                                        ALLDT(c1) = rdata
                                    Next
                                Loop
                            End Using
                        End If
                    Next
                Next
            Next
        End If
        If kmk = 2 Then
            ' Grade mode repeats the whole-school steps for the single grade gnbg.
            kmsu = Integer.Parse(GNM(gnbg, 1))
            flnm = CurDir() + "\hkndata\ksudata" + If(Form1.smp = 1, "s", gnbg.ToString) + ".csv"
            Array.Clear(KS, 0, KS.Length)                 'Counts read before do not stay past the end of a shorter file.
            Using parser2 As New FileIO.TextFieldParser(flnm, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                parser2.TextFieldType = FileIO.FieldType.Delimited
                parser2.SetDelimiters(",")
                parser2.HasFieldsEnclosedInQuotes = False 'TextFileの設定も変える必要がある
                Dim read2 As String() ' 読み込み値を格納する変数
                Dim rdata2 As String   ' 読み込み値を格納する変数
                Dim i2 As Integer = 0 'KS( i2 , j2 )の行
                Dim j2 As Integer = 0 'KS( j2 , i2 )の列
                Do Until parser2.EndOfData
                    read2 = parser2.ReadFields()
                    For Each rdata2 In read2
                        KS(i2, j2) = rdata2
                        i2 = i2 + 1
                    Next
                    i2 = 0
                    j2 = j2 + 1
                Loop
            End Using
            For b As Integer = 1 To kmsu
                For c As Integer = 1 To 60
                    If KS(b, c) = "" Then KS(b, c) = "0"
                    If Integer.Parse(KS(b, c)) > 0 Then
                        ' Same file-name scheme as the whole-school branch, with gnbg as the
                        ' grade.
                        Dim cd As Integer = gnbg * 10000 + 100 * b + c
                        Dim flnc As String = CurDir() + "\hkndata\kjndata\s" + cd.ToString + ".csv"
                        Using parser1 As New FileIO.TextFieldParser(flnc, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                            parser1.TextFieldType = FileIO.FieldType.Delimited
                            parser1.SetDelimiters(",")
                            parser1.HasFieldsEnclosedInQuotes = False 'TextFileの設定も変える必要がある
                            Dim read As String() ' 読み込み値を格納する変数
                            Dim rdata As String   ' 読み込み値を格納する変数
                            Do Until parser1.EndOfData
                                read = parser1.ReadFields()
                                For Each rdata In read
                                    c1 = c1 + 1
                                    ALLDT(c1) = rdata
                                Next
                            Loop
                        End Using
                    End If
                Next
            Next
        End If
        If kmk = 3 Then
            ' Class mode reads the same count file but walks only pupils 1 to 60 in the column of
            ' class kmbg.
            kmsu = Integer.Parse(GNM(gnbg, 1))
            flnm = CurDir() + "\hkndata\ksudata" + If(Form1.smp = 1, "s", gnbg.ToString) + ".csv"
            Array.Clear(KS, 0, KS.Length)                 'Counts read before do not stay past the end of a shorter file.
            Using parser2 As New FileIO.TextFieldParser(flnm, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                parser2.TextFieldType = FileIO.FieldType.Delimited
                parser2.SetDelimiters(",")
                parser2.HasFieldsEnclosedInQuotes = False 'TextFileの設定も変える必要がある
                Dim read2 As String() ' 読み込み値を格納する変数
                Dim rdata2 As String   ' 読み込み値を格納する変数
                Dim i2 As Integer = 0 'KS( i2 , j2 )の行
                Dim j2 As Integer = 0 'KS( j2 , i2 )の列
                Do Until parser2.EndOfData
                    read2 = parser2.ReadFields()
                    For Each rdata2 In read2
                        KS(i2, j2) = rdata2
                        i2 = i2 + 1
                    Next
                    i2 = 0
                    j2 = j2 + 1
                Loop
            End Using
            For c As Integer = 1 To 60
                If KS(kmbg, c) = "" Then KS(kmbg, c) = "0"
                If Integer.Parse(KS(kmbg, c)) > 0 Then
                    ' The class is fixed here: grade 1, class 4, pupil 7 gives 10000 + 400 + 7 =
                    ' 10407.
                    Dim cd As Integer = gnbg * 10000 + 100 * kmbg + c
                    Dim flnc As String = CurDir() + "\hkndata\kjndata\s" + cd.ToString + ".csv"
                    Using parser1 As New FileIO.TextFieldParser(flnc, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                        parser1.TextFieldType = FileIO.FieldType.Delimited
                        parser1.SetDelimiters(",")
                        parser1.HasFieldsEnclosedInQuotes = False 'TextFileの設定も変える必要がある
                        Dim read As String() ' 読み込み値を格納する変数
                        Dim rdata As String   ' 読み込み値を格納する変数
                        Do Until parser1.EndOfData
                            read = parser1.ReadFields()
                            For Each rdata In read
                                c1 = c1 + 1
                                ALLDT(c1) = rdata
                            Next
                        Loop
                    End Using
                End If
            Next
        End If
        ' With no records at all, the grid stays hidden, the save button is withdrawn and a buzz
        ' sound plays instead of an all-empty table being shown.
        If c1 = 0 Then
            Setlbl.Text = "入力データなし"
            DataGridView1.Visible = False
            Button2.Visible = False
            Me.Cursor = Cursors.Default
            player = New System.Media.SoundPlayer(CurDir() + "\maindata\bu.wav")
            player.Play()
            Exit Sub
        End If
        For a As Integer = 1 To c1
            ' Only entries exactly 10 characters long are decoded; other entries are passed over
            ' without any message.
            If ALLDT(a).Length = 10 Then
                Dim m As Integer
                Dim r As Integer
                ' Characters 0-1 are the month, mapped so that April is row 0 and March row 11:
                ' month 5 gives 5 - 4 = 1, and month 1 gives 1 + 8 = 9. Characters 6-7, 8-9 and
                ' 4-5 are the disease, treatment and period codes, offset by 0, 29 and 43 into the
                ' SDT columns. For example, "0520030209" adds one to SDT(2, 1), SDT(38, 1) and
                ' SDT(46, 1). Characters 2-3 are not read here.
                m = Integer.Parse(ALLDT(a).Substring(0, 2))
                If m >= 4 And m <= 12 Then r = m - 4
                If m >= 1 And m <= 3 Then r = m + 8
                m = Integer.Parse(ALLDT(a).Substring(6, 2))
                SDT(m, r) += 1
                m = Integer.Parse(ALLDT(a).Substring(8, 2))
                SDT(29 + m, r) += 1
                m = Integer.Parse(ALLDT(a).Substring(4, 2))
                SDT(43 + m, r) += 1
            End If
        Next
        ' Row 12 of each column receives the sum of rows 0 to 11, the value that Datagd shows in
        ' the total row.
        For i = 1 To 54
            Dim sum As Integer = 0
            Dim j As Integer = 0
            Do
                sum = sum + SDT(i, j)
                j = j + 1
                If j = 12 Then Exit Do
            Loop
            SDT(i, 12) = sum
        Next
        ' Datagd runs only after the totals are in place, because it copies row 12 along with the
        ' month rows.
        Datagd()
        Button2.Visible = True
        Setlbl.Text = "集計しました!!"
        Me.Cursor = Cursors.Default
        player = New System.Media.SoundPlayer(CurDir() + "\maindata\prin.wav")
        player.Play()
    End Sub
    ''' <summary>
    ''' Widens the class panel to 85 pixels only when there are more than 10 classes;
    ''' Form2_MouseEnter and DataGridView1_CellMouseEnter narrow it back to 48 when the mouse moves
    ''' onto the form or the grid.
    ''' </summary>
    Private Sub Panel2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.MouseEnter
        If kmsu <= 10 Then Panel2.Width = 48 Else Panel2.Width = 85
    End Sub
    ''' <summary>
    ''' Each class button sets kmbg, highlights itself, and puts the grade name, a space, the button
    ''' text and 組 into SP(0) for the grid heading. It then runs Gsyukei, which counts class kmbg by
    ''' month when kmk is 3, or Csyukei for per-pupil counts, according to Zenko1.
    ''' </summary>
    Private Sub Cname1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname1.Click
        kmbg = 1
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname1.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname2.Click
        ' Same steps as Cname1_Click, with class index 2.
        kmbg = 2
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname2.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname3.Click
        kmbg = 3
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname3.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname4.Click
        kmbg = 4
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname4.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname5.Click
        kmbg = 5
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname5.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname6.Click
        kmbg = 6
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname6.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname7.Click
        kmbg = 7
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname7.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname8.Click
        kmbg = 8
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname8.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname9.Click
        kmbg = 9
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname9.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname10.Click
        kmbg = 10
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname10.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname11.Click
        kmbg = 11
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname11.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname12.Click
        kmbg = 12
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname12.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname13.Click
        kmbg = 13
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname13.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname14.Click
        kmbg = 14
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname14.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname15.Click
        kmbg = 15
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname15.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname16.Click
        kmbg = 16
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname16.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname17.Click
        kmbg = 17
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname17.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname18.Click
        kmbg = 18
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname18.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname19.Click
        kmbg = 19
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname19.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    Private Sub Cname20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cname20.Click
        kmbg = 20
        Kcolor()
        SP(0) = GNM(gnbg, 0) + " " + Cname20.Text + "組"
        If Zenko1.Checked = True Then
            Gsyukei()
        Else
            Csyukei()
        End If
    End Sub
    ''' <summary>
    ''' Per-pupil tally for class kmbg of grade gnbg: one grid row per pupil up to the last named
    ''' pupil in NM, with the same 54 count columns and no split by month. The grid is built here
    ''' rather than in Datagd, since it has stsu rows, a wider name column and no total row.
    ''' </summary>
    Private Sub Csyukei()
        Me.Cursor = Cursors.WaitCursor
        Setlbl.Text = "集計中・・・"
        Setlbl.Refresh()
        ' Clears columns 0 to 54 of rows 0 to 59, which covers every row index that pupils 1 to 60
        ' can produce.
        Dim i As Integer = 0
        Do
            Dim j As Integer = 0
            Do
                SDT(j, i) = 0
                j = j + 1
                If j = 55 Then Exit Do
            Loop
            i = i + 1
            If i = 60 Then Exit Do
        Loop
        kmsu = Integer.Parse(GNM(gnbg, 1))
        Dim flnm As String = CurDir() + "\hkndata\ksudata" + If(Form1.smp = 1, "s", gnbg.ToString) + ".csv"
        Array.Clear(KS, 0, KS.Length)                 'Counts read before do not stay past the end of a shorter file.
        Using parser2 As New FileIO.TextFieldParser(flnm, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
            parser2.TextFieldType = FileIO.FieldType.Delimited
            parser2.SetDelimiters(",")
            parser2.HasFieldsEnclosedInQuotes = False 'TextFileの設定も変える必要がある
            Dim read2 As String() ' 読み込み値を格納する変数
            Dim rdata2 As String   ' 読み込み値を格納する変数
            Dim i2 As Integer = 0 'KS( i2 , j2 )の行
            Dim j2 As Integer = 0 'KS( j2 , i2 )の列
            Do Until parser2.EndOfData
                read2 = parser2.ReadFields()
                For Each rdata2 In read2
                    KS(i2, j2) = rdata2
                    i2 = i2 + 1
                Next
                i2 = 0
                j2 = j2 + 1
            Loop
        End Using
        ' stsu becomes the highest pupil number, searched from 60 down to 2, whose name in
        ' NM(kmbg, ·) is not empty, a half-width space or a full-width space; if none qualifies it
        ' stays 1. For example, names on pupils 1 to 35 only give stsu = 35. Pupils beyond stsu
        ' are neither read nor shown, even if they have records.
        stsu = 1
        For i2 = 60 To 2 Step -1
            If NM(kmbg, i2) <> "" And NM(kmbg, i2) <> " " And NM(kmbg, i2) <> "　" Then
                stsu = i2
                Exit For
            End If
        Next
        Dim c1 As Integer = 0
        ' Records are read only for pupils 1 to stsu whose count in KS is above 0; file names
        ' follow the same scheme as in Gsyukei.
        For b As Integer = 1 To stsu
            If KS(kmbg, b) = "" Then KS(kmbg, b) = "0"
            If Integer.Parse(KS(kmbg, b)) > 0 Then
                Dim cd As Integer = gnbg * 10000 + 100 * kmbg + b
                Dim flnc As String = CurDir() + "\hkndata\kjndata\s" + cd.ToString + ".csv"
                Using parser1 As New FileIO.TextFieldParser(flnc, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                    parser1.TextFieldType = FileIO.FieldType.Delimited
                    parser1.SetDelimiters(",")
                    parser1.HasFieldsEnclosedInQuotes = False 'TextFileの設定も変える必要がある
                    Dim read As String() ' 読み込み値を格納する変数
                    Dim rdata As String   ' 読み込み値を格納する変数
                    Do Until parser1.EndOfData
                        read = parser1.ReadFields()
                        For Each rdata In read
                            c1 = c1 + 1
                            ALLDT(c1) = rdata
                            ' The pupil number is appended as two digits so each record can still
                            ' be traced to its pupil after all files are merged. For example, b =
                            ' 7 adds "07" to the record.
                            ALLDT(c1) += b.ToString("00")
                        Next
                    Loop
                End Using
            End If
        Next
        If c1 = 0 Then
            Setlbl.Text = "入力データなし"
            DataGridView1.Visible = False
            Button2.Visible = False
            Me.Cursor = Cursors.Default
            player = New System.Media.SoundPlayer(CurDir() + "\maindata\bu.wav")
            player.Play()
            Exit Sub
        End If
        For af = 1 To c1
            ' Only 12-character entries, a 10-character record plus the two appended digits, are
            ' counted. The last two digits minus 1 give the row, so pupil 7 lands on row 6. The
            ' month in characters 0-1 is ignored; code positions and column offsets are the same
            ' as in Gsyukei.
            If ALLDT(af).Length = 12 Then
                Dim m As Integer
                Dim r As Integer
                r = Integer.Parse(Strings.Right(ALLDT(af), 2)) - 1
                m = Integer.Parse(ALLDT(af).Substring(6, 2))
                SDT(m, r) += 1
                m = Integer.Parse(ALLDT(af).Substring(8, 2))
                SDT(29 + m, r) += 1
                m = Integer.Parse(ALLDT(af).Substring(4, 2))
                SDT(43 + m, r) += 1
            End If
        Next
        DataGridView1.Visible = True
        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        DataGridView1.ColumnCount = 55
        DataGridView1.RowCount = 13
        DataGridView1.Columns(0).Width = 90
        ' RowCount is first set to 13 and then to stsu, so the grid ends with exactly stsu rows
        ' and no total row.
        DataGridView1.RowCount = stsu
        For af = 1 To stsu
            ' Column 0 shows the pupil number, a space and the name; for example, pupil 7 shows "7
            ' " followed by NM(kmbg, 7).
            DataGridView1.Rows(af - 1).Cells(0).Value = af.ToString + " " + NM(kmbg, af)
        Next
        For i = 0 To stsu - 1
            DataGridView1.Rows(i).Cells(0).Style.BackColor = Color.White
            DataGridView1.Rows(i).Cells(0).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            For j = 1 To 54
                If SDT(j, i) <> 0 Then DataGridView1.Rows(i).Cells(j).Value = SDT(j, i).ToString Else DataGridView1.Rows(i).Cells(j).Value = ""
                DataGridView1.Rows(i).Cells(j).Style.BackColor = Color.White
            Next
        Next
        ' The heading is SP(0) as set by the class click, that is, the grade name and the class
        ' with 組.
        DataGridView1.Columns.Item(0).HeaderText = SP(0)
        For j = 1 To 29
            DataGridView1.Columns(j).HeaderCell.Style.BackColor = Color.Pink
            DataGridView1.Columns(j).Width = 60
            DataGridView1.Columns(j).HeaderText = SP(j)
        Next
        For j = 1 To 14
            DataGridView1.Columns(j + 29).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(j + 29).Width = 60
            DataGridView1.Columns(j + 29).HeaderText = SC(j)
        Next
        For j = 1 To 11
            DataGridView1.Columns(j + 43).HeaderCell.Style.BackColor = Color.Yellow
            DataGridView1.Columns(j + 43).Width = 47
            DataGridView1.Columns(j + 43).HeaderText = TM(j)
        Next
        DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        DataGridView1.Columns(0).Frozen = True
        DataGridView1.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.[False]
        For Each column As DataGridViewColumn In DataGridView1.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        DataGridView1.ClearSelection()
        Button2.Visible = True
        Setlbl.Text = "集計しました!!"
        Me.Cursor = Cursors.Default
        player = New System.Media.SoundPlayer(CurDir() + "\maindata\prin.wav")
        player.Play()
    End Sub
    ''' <summary>
    ''' Switches the class buttons to whole-class tallying by month; kmbg is reset and the grid
    ''' hidden, so a class must be clicked again before anything is tallied.
    ''' </summary>
    Private Sub Zenko1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zenko1.Click
        Setlbl.Text = "クラス全体を集計。クラスをクリック"
        Zenko1.BackColor = Color.FromArgb(255, 192, 255)
        Zenko2.BackColor = Color.White
        kmbg = 0
        Kcolor()
        Cname0.Checked = True
        DataGridView1.Visible = False
    End Sub
    ''' <summary>
    ''' Counterpart of Zenko1_Click for per-pupil tallying through Csyukei.
    ''' </summary>
    Private Sub Zenko2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zenko2.Click
        Setlbl.Text = "個人データを集計。クラスをクリック"
        Zenko2.BackColor = Color.FromArgb(255, 192, 255)
        Zenko1.BackColor = Color.White
        kmbg = 0
        Kcolor()
        Cname0.Checked = True
        DataGridView1.Visible = False

    End Sub

    ''' <summary>
    ''' Saves the table shown in DataGridView1 as a Shift_JIS CSV file: one header line with the 55
    ''' column headings, then stsu data lines with empty cells written as 0.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim SFD(55, 61) As String
        ' Monthly tables always have 13 rows; for a per-pupil table stsu keeps the value Csyukei
        ' gave it, which equals the grid's row count.
        If kmk < 3 Then
            stsu = 13
        Else
            If Zenko1.Checked = True Then stsu = 13
        End If
        Dim sdlg As New SaveFileDialog()
        sdlg.FileName = ""
        sdlg.InitialDirectory = CurDir()
        sdlg.Filter = "CSVファイル|*.csv;*.CSV"
        sdlg.Title = "データ保存"
        sdlg.RestoreDirectory = True
        sdlg.OverwritePrompt = True
        sdlg.CheckPathExists = True
        If sdlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '書き込み先のファイルが既に存在している場合は上書き
            If sdlg.FileName.Contains("hkndata") Then
                MessageBox.Show("hkndataフォルダには保存できません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Try
                Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("SHIFT_JIS")
                Dim i1 As Integer
                For i1 = 0 To 54

                    SFD(i1, 0) = DataGridView1.Columns(i1).HeaderText

                Next
                For iq As Integer = 1 To stsu
                    For jq As Integer = 0 To 54
                        SFD(jq, iq) = CStr(Me.DataGridView1.Rows(iq - 1).Cells(jq).Value)
                        ' Blank cells, which the grid builders set for zero counts, are written as
                        ' 0 so that every saved field is numeric apart from column 0.
                        If SFD(jq, iq) = "" Then SFD(jq, iq) = "0"
                    Next
                Next

                ' False opens the file for overwriting, so an existing file is replaced once the
                ' dialog's overwrite prompt has been accepted.
                Dim sw As New StreamWriter(sdlg.FileName, False, enc)

                For j1 As Integer = 0 To stsu
                    Dim hnsin1 As String = ""
                    For i1 = 0 To 54
                        hnsin1 += SFD(i1, j1)
                        If i1 < 54 Then hnsin1 += ","
                    Next
                    sw.WriteLine(hnsin1)
                Next
                sw.Close()
                sw.Dispose()

                Setlbl.Text = "保存しました!!"
                Me.Cursor = Cursors.Default
                player = New System.Media.SoundPlayer(CurDir() + "\maindata\poi.wav")
                player.Play()

            Catch ex As Exception
                ' Any error while reading the grid or writing the file ends in this message.
                MessageBox.Show("何らかの理由で保存できません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Moving onto the form itself restores Panel2 to its narrow width.
    ''' </summary>
    Private Sub Form2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Panel2.Width = 48

    End Sub
    ''' <summary>
    ''' Moving onto any grid cell also restores the narrow class panel, so the widened panel does
    ''' not stay open over the table.
    ''' </summary>
    Private Sub DataGridView1_CellMouseEnter(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellMouseEnter
        Panel2.Width = 48
    End Sub
End Class
