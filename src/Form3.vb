' Drives a three-step setup form: first grade names and the grade count, then class counts and
' class names for each grade, then up to 60 student names per class, all stored as Shift_JIS CSV
' files under hkndata in the current directory. The step number sagyo decides what Sgsel shows and
' what Button1_Click (next) and Button2_Click (back) check and write. gnbg marks the grade on
' screen and kmsu its class count; the grid, Datagd and Dsave all depend on these two values.
' Grade data lives in GNM, class names in CNM and the current grade's names in NM, with
' gakdata.csv, cndata.csv, ksudata<n>.csv and namedata<n>.csv as their files. On the names step,
' TextBox2 keeps the keyboard focus and, with SCEL, hcp and the Tsmenu items, carries copy, cut,
' paste and delete across grid cells. Closing from that step saves the shown grade again.
Imports System.IO.Directory
Imports System.Text                                 'エンコーディングを設定。
Imports Microsoft.VisualBasic.FileIO                'VB6の入出力関数を、.net対応に変更
Imports System.Text.RegularExpressions
Imports System.Drawing.SystemIcons
Public Class Form3
    ''' <summary>
    ''' Reused for every CSV read here: the two setup files at load, the current grade's namedata
    ''' file in Datagd and the file chosen in Dtyomi_Click.
    ''' </summary>
    Public flname As String                         '読み込むファイルの名前
    ''' <summary>
    ''' Indexed as NM(column, row), the reverse of the grid. Column 0 holds row numbers and row 0
    ''' the class-name header, so names sit in rows 1 to 60 and columns 1 to kmsu. It holds one
    ''' grade at a time.
    ''' </summary>
    Public NM(21, 61) As String                     '最大６学年、最大20クラス、最大60行
    ''' <summary>
    ''' Indexed as SCEL(grid row, column) with grid rows 0 to 59. An entry other than the empty
    ''' string marks a selected cell with text, and copy, cut, paste highlighting, delete and Esc
    ''' act only on those entries.
    ''' </summary>
    Public SCEL(61, 21) As String                   'セレクトしたセルの内容を保持。
    ''' <summary>
    ''' GNM(grade, 0) is the grade name and GNM(grade, 1) the class count as text, matching the two
    ''' lines of gakdata.csv. Grades run from 1 to 6.
    ''' </summary>
    Public GNM(7, 2) As String                      '最大６学年、0:学年名、1:クラス数を保持。
    ''' <summary>
    ''' Indexed as CNM(class, grade) with classes 1 to 20. The cndata.csv writer stores the grade
    ''' number in CNM(0, grade).
    ''' </summary>
    Public CNM(21, 7) As String                     'クラス名、各学年最大20クラス。
    ''' <summary>
    ''' Dsave sets this per grade to 1 when every class column has a name in the first grid row, and
    ''' to 0 otherwise. The finishing routines look for the first grade up to gnsu that holds 0.
    ''' </summary>
    Public NMSV(7) As Integer                       '名前データ、1だけ作成の保存データがある場合、1にする。
    ''' <summary>
    ''' Passed to Encoding.GetEncoding in Dtyomi_Click. The two radio buttons switch it between
    ''' SHIFT_JIS and UTF-8.
    ''' </summary>
    Public mcode As String                          '読み書きのファイルコード。
    Public sav As Integer                           '読み書きの設定。
    ''' <summary>
    ''' Number of grades in use, from 1 to 6. Loops over grades, the visible grade boxes and the
    ''' saved files all stop at this value.
    ''' </summary>
    Public gnsu As Integer                          '学年数。
    ''' <summary>
    ''' Class count of the grade in gnbg. The grid has kmsu + 1 columns and Dsave reads exactly kmsu
    ''' of them, so kmsu must be set before Datagd runs and must still match the grid when Dsave
    ''' runs.
    ''' </summary>
    Public kmsu As Integer                          'クラス数。
    ''' <summary>
    ''' Current step: 0 for grade names and count, 1 for class counts and names, 2 for student
    ''' names. Button1_Click raises it and Button2_Click lowers it, and both keep it within 0 to 2.
    ''' </summary>
    Public sagyo As Integer                         '作業。
    ''' <summary>
    ''' Grade shown in steps 1 and 2, from 1 to 6. Kurasu stores or saves the outgoing grade's data
    ''' before changing this value.
    ''' </summary>
    Public gnbg As Integer                          '学年の番号を保持、訂正するために。
    Public tes As Integer                           '訂正の判断、1で保存したデータを訂正する。
    ''' <summary>
    ''' gyo and retu are the row and column of the last clicked grid cell. Dss pastes with this cell
    ''' as the top-left corner, and a retu of 0 (the number column) blocks the keyboard shortcuts.
    ''' </summary>
    Public gyo As Integer                           '行。
    Public retu As Integer                          '列。
    ''' <summary>
    ''' Number of currently selected cells, refreshed on every selection change. When it is 0, copy,
    ''' cut, delete and the shortcuts do nothing.
    ''' </summary>
    Public stsu As Integer                          '選択数。
    ''' <summary>
    ''' 0 when nothing is pending, 1 after a copy, 3 after a cut. While it is nonzero, selection
    ''' changes leave SCEL alone, so the source cells stay known until the paste.
    ''' </summary>
    Public hcp As Integer                           'データ貼り付けフラグ。
    ''' <summary>
    ''' Operation code for Dss: 1 copy, 2 paste, 3 cut, 4 delete, 0 none. CellClick reads 1 or 3 as
    ''' a pending copy or cut and then offers only paste.
    ''' </summary>
    Public dosa As Integer                          '操作方法。
    ''' <summary>
    ''' Grade chosen by clicking one of the Ghname labels; Kurasu compares it with gnbg.
    ''' </summary>
    Public ckbg As Integer                          '選択学年の判断用。
    ''' <summary>
    ''' A new SoundPlayer is created for each sound, loading a wav file from maindata in the current
    ''' directory.
    ''' </summary>
    Private player As System.Media.SoundPlayer = Nothing      'サウンド。
    ''' <summary>
    ''' Resets the setup arrays to an empty state, loads the saved files in correction mode, and
    ''' then lets Sgsel lay out step 0.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens at the same screen position as Form1.
        Me.Left = Form1.Left
        Me.Top = Form1.Top
        sagyo = 0                                   '最初は学年名の設定。
        gnbg = 1                                    '名前の読み込み時に判断用。
        ' Defaults for a new setup: three grades, with six classes for the grade shown first.
        gnsu = 3                                    '最初の学年数。
        kmsu = 6
        sav = 1                                     '読み書きファイルの判断。
        mcode = "SHIFT_JIS"                         '最初はシフト。
        ' Every grade starts with the class count "6" as text, so the Integer.Parse calls on
        ' GNM(i, 1) in Sgsel, Kum and Kurasu always find a number.
        For i = 1 To 6                              'ファイルを読んである学年名を消去。
            GNM(i, 0) = ""                          '学年名。
            GNM(i, 1) = "6"                         'クラス数。
            For ii = 1 To 20                        'クラス名。
                CNM(ii, i) = ""
            Next
            NMSV(i) = 0                             '1で学年の名前があることにする。
        Next
        tes = 0
        ' When Form1.clp is 3 the form runs in correction mode (tes = 1) and fills its arrays from
        ' gakdata.csv and cndata.csv.
        If Form1.clp = 3 Then                       '訂正するデータの読み込み。
            tes = 1
            Dim Fields As String()
            ' gakdata.csv holds two lines of six comma-separated fields each: grade names, then
            ' class counts. Button1_Click writes "nul" and "0" for unused grades.
            flname = CurDir() + "\hkndata\gakdata.csv"    'セットするデータ、学年名クラス数。
            Using sr As New TextFieldParser(flname, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                sr.TextFieldType = FieldType.Delimited
                sr.SetDelimiters(",")
                sr.HasFieldsEnclosedInQuotes = False
                ' co is incremented before each store, so field k of line n lands in GNM(k, n -
                ' 1): the first line fills the names and the second the counts. More than seven
                ' fields on a line, or more than three lines, run past GNM's bounds and throw an
                ' exception that nothing here catches.
                Dim co, gox As Integer
                co = 0
                gox = 0
                Do While (sr.EndOfData = False)
                    Fields = sr.ReadFields()
                    For Each Field In Fields
                        co += 1
                        GNM(co, gox) = Field
                    Next
                    co = 0
                    gox += 1
                Loop
            End Using
            ' kmsu starts as the first grade's class count. Integer.Parse throws if that field is
            ' not a number.
            kmsu = Integer.Parse(GNM(1, 1))
            ' cndata.csv holds one line per grade: the grade number, then 20 class names, with
            ' blanks written as a single space.
            flname = CurDir() + "\hkndata\cndata.csv"    'クラス名。
            Using sr As New TextFieldParser(flname, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
                sr.TextFieldType = FieldType.Delimited
                sr.SetDelimiters(",")
                sr.HasFieldsEnclosedInQuotes = False
                ' These locals hide the fields of the same name. co starts at 0, so the grade
                ' number lands in CNM(0, grade) and class k in CNM(k, grade), with line n
                ' belonging to grade n.
                Dim co, retu As Integer
                co = 0
                retu = 1
                Do While (sr.EndOfData = False)
                    Fields = sr.ReadFields()
                    For Each Field In Fields
                        CNM(co, retu) = Field
                        co += 1
                    Next
                    co = 0
                    retu += 1
                Loop
            End Using
            ' gnsu ends as the highest grade whose name is not "nul"; for example,
            ' 1年,2年,3年,nul,nul,nul gives 3. All six grades are marked as having names, so in
            ' correction mode only a grade that Dsave writes again can be reported as incomplete.
            For i = 1 To 6                          '学年ごとに、データの入力があった学年数とする。
                If GNM(i, 0) <> "nul" Then          'データの入っていない最後の配列を表示する。
                    gnsu = i
                End If
                NMSV(i) = 1                         '学年名が入っているので有効にする。
            Next
            ' Step 0 shows these boxes, and Button1_Click reads the grade names back from them.
            Gname1.Text = GNM(1, 0)                 '読み込んだ学年名をセット。
            Gname2.Text = GNM(2, 0)
            Gname3.Text = GNM(3, 0)
            Gname4.Text = GNM(4, 0)
            Gname5.Text = GNM(5, 0)
            Gname6.Text = GNM(6, 0)
            gnbg = 1
            Cname1.Text = CNM(1, gnbg)               '出てくるクラス名。
            Cname2.Text = CNM(2, gnbg)
            Cname3.Text = CNM(3, gnbg)
            Cname4.Text = CNM(4, gnbg)
            Cname5.Text = CNM(5, gnbg)
            Cname6.Text = CNM(6, gnbg)
            Cname7.Text = CNM(7, gnbg)
            Cname8.Text = CNM(8, gnbg)
            Cname9.Text = CNM(9, gnbg)
            Cname10.Text = CNM(10, gnbg)
            Cname11.Text = CNM(11, gnbg)
            Cname12.Text = CNM(12, gnbg)
            Cname13.Text = CNM(13, gnbg)
            Cname14.Text = CNM(14, gnbg)
            Cname15.Text = CNM(15, gnbg)
            Cname16.Text = CNM(16, gnbg)
            Cname17.Text = CNM(17, gnbg)
            Cname18.Text = CNM(18, gnbg)
            Cname19.Text = CNM(19, gnbg)
            Cname20.Text = CNM(20, gnbg)
        End If
        ' Lays out step 0, which is where both a new setup and a correction begin.
        Sgsel()
    End Sub
    ''' <summary>
    ''' Overwrites namedata&lt;gnbg&gt;.csv with the grid of the shown grade and sets NMSV for that
    ''' grade. The output is 61 lines: "No" followed by the class names, then each row number
    ''' followed by kmsu names. Callers must run it before they change gnbg or kmsu, because the
    ''' file name, header and column count come from those fields.
    ''' </summary>
    Private Sub Dsave()                              '表データ、選択学年のみ保存する。
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("SHIFT_JIS")
        ' Row 0 becomes the header: "No", then this grade's class names taken from CNM.
        NM(0, 0) = "No"
        For i = 1 To kmsu
            NM(i, 0) = CNM(i, gnbg)
        Next
        NMSV(gnbg) = 1                              '1で学年の名前があることにする。
        For rn = 1 To 60                            '表の60行を変換して配列へ。
            NM(0, rn) = rn.ToString
            For cn = 1 To kmsu
                Dim wk As String
                wk = DataGridView1.Rows(rn - 1).Cells(cn).Value
                ' For a String, "= Nothing" is true for both Nothing and the empty string, and a
                ' cell holding one full-width space counts as blank too. Blanks are stored as a
                ' single space, which Datagd turns back into an empty cell.
                If wk = Nothing OrElse wk.ToString = "　" Then
                    NM(cn, rn) = " "                'データの入力のない配列を表示する時は、スペースとする。
                    ' Example: with three classes and names in row 1 only for classes 1 and 2,
                    ' NMSV for this grade becomes 0.
                    If rn = 1 Then
                        NMSV(gnbg) = 0              '最初の人の名前がない場合、0でデータなしとする。
                    End If
                Else
                    ' Commas become full-width commas and line breaks and tabs are dropped, so a
                    ' name cannot split the CSV line. Then at most 10 characters are kept; a
                    ' 12-character name keeps its first 10.
                    Dim wks1 As String = wk.ToString.Replace(",", "，").Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "").Replace(vbTab, "")
                    If wks1.Length > 10 Then        '10文字を超える場合、切り落とす。
                        NM(cn, rn) = wks1.Substring(0, 10)
                    Else
                        NM(cn, rn) = wks1
                    End If
                End If
            Next
        Next
        Dim fpass As String                         '保存するファイルのパス。
        ' The grade number picks the file, so grade 2 is saved to hkndata\namedata2.csv.
        fpass = CurDir() + "\hkndata\namedata" + gnbg.ToString + ".csv"
        ' Passing False makes the writer replace an existing file instead of appending to it.
        Dim sw As New System.IO.StreamWriter(fpass, False, enc)
        Dim wrt As String
        For i1 = 0 To 60
            wrt = ""
            ' Each line has kmsu + 1 fields; with three classes, row 5 is written as 5 followed by
            ' three names.
            For i2 = 0 To kmsu
                wrt += NM(i2, i1)
                If i2 < kmsu Then
                    wrt += ","
                End If
            Next
            sw.WriteLine(wrt)
        Next
        sw.Close()
        sw.Dispose()
    End Sub
    ''' <summary>
    ''' Closes the form. From step 2 it first saves the shown grade; if a grade up to gnsu lacks
    ''' first-row names, it asks before closing, and answering No keeps the form open.
    ''' </summary>
    Private Sub Endd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Endd.Click
        ' Before step 2 there is no grid to save, so the form simply closes.
        If sagyo >= 2 Then
            Dsave()
            Dim mis As Integer = 0
            ' Grades other than the shown one keep the NMSV value from their last Dsave, or 1
            ' after loading in correction mode. Only the first incomplete grade is named in the
            ' question.
            For i = 1 To gnsu                       '名前の入力のない学年があるとき、
                If NMSV(i) = 0 Then
                    mis = i
                    Exit For
                End If
            Next
            If mis > 0 Then
                If MessageBox.Show(GNM(mis, 0) & "が未入力ですが、終了しますか？", "終了", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                ' Outside correction mode, confirming overwrites gakdata.csv with two lines of six
                ' zeros, replacing the saved grade names and counts.
                If tes = 0 Then
                    Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("SHIFT_JIS")
                    Dim fpas As String
                    fpas = CurDir() + "\hkndata\gakdata.csv"
                    Dim sw As New System.IO.StreamWriter(fpas, False, enc)
                    Dim wrt As String
                    For ig = 0 To 1
                        wrt = ""
                        For igg = 1 To 6
                            wrt += "0"
                            If igg < 6 Then
                                wrt += ","
                            End If
                        Next
                        sw.WriteLine(wrt)
                    Next
                    sw.Close()
                    sw.Dispose()
                End If
            End If
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills all six grade-name boxes from a preset list entry. Every entry except the first also
    ''' sets the grade-count spinner, and the count then decides which boxes and backgrounds are
    ''' shown.
    ''' </summary>
    Private Sub ListBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDown    '学年を選択、設定。
        ' SelectedIndex is -1 when nothing is selected, and then nothing changes.
        Dim wk As Integer = ListBox1.SelectedIndex                              '選択件数。
        If wk <> -1 Then
            ' Every grade box after the first is hidden here and shown again below, up to the new
            ' count.
            Gname1.Visible = True
            Mislbl.Visible = False
            Gname2.Visible = False
            Gname3.Visible = False
            Gname4.Visible = False
            Gname5.Visible = False
            Gname6.Visible = False
            gbg2.Visible = False
            gbg3.Visible = False
            gbg4.Visible = False
            gbg5.Visible = False
            gbg6.Visible = False
            If wk = 0 Then
                Gname1.Text = "１年"
                Gname2.Text = "２年"
                Gname3.Text = "３年"
                Gname4.Text = "４年"
                Gname5.Text = "５年"
                Gname6.Text = "６年"
            End If
            If wk = 1 Then
                Gname1.Text = "小１"
                Gname2.Text = "小２"
                Gname3.Text = "小３"
                Gname4.Text = "小４"
                Gname5.Text = "小５"
                Gname6.Text = "小６"
                Cngnsu.Value = 6
            End If
            If wk = 2 Then
                Gname1.Text = "中１"
                Gname2.Text = "中２"
                Gname3.Text = "中３"
                Gname4.Text = "中４"
                Gname5.Text = "中５"
                Gname6.Text = "中６"
                Cngnsu.Value = 3
            End If
            If wk = 3 Then
                Gname1.Text = "高１"
                Gname2.Text = "高２"
                Gname3.Text = "高３"
                Gname4.Text = "高４"
                Gname5.Text = "高５"
                Gname6.Text = "高６"
                Cngnsu.Value = 3
            End If
            If wk = 4 Then
                Gname1.Text = "中１"
                Gname2.Text = "中２"
                Gname3.Text = "中３"
                Gname4.Text = "高１"
                Gname5.Text = "高２"
                Gname6.Text = "高３"
                Cngnsu.Value = 6
            End If
            ' gnsu follows the spinner. Entry 2 sets it to 3, so only the first three boxes stay
            ' visible; entry 0 keeps whatever count the spinner already showed.
            gnsu = Integer.Parse(Cngnsu.Value.ToString)
            If gnsu >= 2 Then
                gbg2.Visible = True
                Gname2.Visible = True
            End If
            If gnsu >= 3 Then
                gbg3.Visible = True
                Gname3.Visible = True
            End If
            If gnsu >= 4 Then
                gbg4.Visible = True
                Gname4.Visible = True
            End If
            If gnsu >= 5 Then
                gbg5.Visible = True
                Gname5.Visible = True
            End If
            If gnsu >= 6 Then
                gbg6.Visible = True
                Gname6.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Goes back one step and redraws the screen.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click  '戻る。
        ' Going back to step 0 or 1 resets to the first grade, as Sgsel also does for step 1.
        If sagyo <= 1 Then
            gnbg = 1
        End If
        ' Going back from the names step and then forward again rewrites every namedata file
        ' blank, hence the warning, whose default button is No. In correction mode the files are not
        ' rewritten, so the current grade is saved instead.
        If sagyo = 2 Then                           '名前の入力・変更中。
            If tes = 0 Then
                If MessageBox.Show("入力した名前のデータがすべて消えます。" & vbCrLf _
                & "いいですか？", "戻る", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub
            Else
                Dsave()
            End If
        End If
        ' The back button is hidden on step 0, and the lower limit keeps sagyo from ever dropping
        ' below 0.
        sagyo -= 1                                  '変更。
        If sagyo < 0 Then sagyo = 0
        Sgsel()
    End Sub
    ''' <summary>
    ''' Checks the current step and, only if the check passes, writes its data and moves forward. A
    ''' failed check shows Mislbl at a fixed position, plays bu.wav and leaves sagyo unchanged.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click            '次へ。
        ' Grade messages are Mes1, the grade position, then Mes2 or Mes3. Class messages begin
        ' with the grade name and put Mes5 or Mes6 after the class number in brackets.
        Const Mes1 = "ミス!!  "
        Const Mes2 = "番目の学年名の文字数 "
        Const Mes3 = "番目の学年名、未入力 "
        Const Mes5 As String = ")番目のクラス名の文字数 "
        Const Mes6 As String = ")番目のクラス名、未入力 "
        ' mis holds 0 when all is well, the position plus 100 for an empty entry, and the bare
        ' position for an entry that is too wide. One variable therefore carries both the place
        ' and the kind of error.
        Dim mis, mojsu As Integer
        mis = 0                                     '間違いの場所を示す。
        If sagyo = 0 Then                           '学年名を設定中。
            ' In correction mode the grade count read at load is kept, since the spinner is hidden.
            If tes = 0 Then                         '学年数の再設定の場合、しない。
                gnsu = Integer.Parse(Cngnsu.Value.ToString)
            End If
            ' All six names are copied, but only the first gnsu are checked and later saved.
            GNM(1, 0) = Gname1.Text                 '学年名をセットする。
            GNM(2, 0) = Gname2.Text
            GNM(3, 0) = Gname3.Text
            GNM(4, 0) = Gname4.Text
            GNM(5, 0) = Gname5.Text
            GNM(6, 0) = Gname6.Text
            For i = 1 To gnsu
                If GNM(i, 0) = "" Then
                    mis = i + 100                   '未入の場所を設定。
                    Exit For
                End If
                ' Width rule: each ASCII character counts 1 and every other character counts 2,
                ' and the total may not exceed 4. For example, 中１ gives 2*2 - 0 = 4 and passes,
                ' ABCDE gives 2*5 - 5 = 5 and fails, and 高校1年 gives 2*4 - 1 = 7 and fails.
                mojsu = Regex.Matches(GNM(i, 0), "[\x00-\x7F]").Count   '半角文字数。
                If 2 * GNM(i, 0).Length - mojsu > 4 Then
                    mis = i                         '全角2、半角4文字を超える場所を設定。
                    Exit For
                End If
            Next
            If mis > 0 Then
                If mis > 100 Then
                    mis -= 100
                    Mislbl.Text = Mes1 & mis.ToString & Mes3
                Else
                    Mislbl.Text = Mes1 & mis.ToString & Mes2
                End If
                ' The error label uses the same fixed position for step 1 errors.
                Mislbl.Left = 488
                Mislbl.Top = 480
                Mislbl.Visible = True
                player = New System.Media.SoundPlayer(CurDir() + "\maindata\bu.wav")
                player.Play()
                Exit Sub
            End If
        End If
        If sagyo = 1 Then                           'クラス名を設定中。クラス数を設定、クラス名を書き込む。
            mis = 0                                 '間違いの場所を示す。
            ' The shown grade's boxes are read back first, because its edits since the last grade
            ' switch exist only in the controls. Kurasu stored the other grades in CNM when it
            ' switched away from them. Controls.Find searches nested containers, and (0) takes the
            ' first match.
            For ii = 1 To 20 : CNM(ii, gnbg) = Controls.Find("Cname" & ii, True)(0).Text : Next    '表示中の学年のクラス名を配列にセット。
            For i = 1 To gnsu
                ' Each grade is checked only up to its own class count from GNM(i, 1), so class
                ' names past that count may stay empty.
                For ii = 1 To Integer.Parse(GNM(i, 1))
                    If CNM(ii, i) = "" Then
                        mis = ii + 100              '未入の場所を設定。
                        Mislbl.Text = Mes1 & GNM(i, 0) & " ("
                        Exit For
                    End If
                    mojsu = Regex.Matches(CNM(ii, i), "[\x00-\x7F]").Count  '半角文字数。
                    ' Class names may total at most 2 by the same width rule. A, AB and 10 pass,
                    ' and so does a single full-width Ａ (2). ABC (3) fails, and so do ＡＢ and １０
                    ' (4).
                    If 2 * CNM(ii, i).Length - mojsu > 2 Then
                        mis = ii                    '全角1、半角2文字を超える場所を設定。
                        Mislbl.Text = GNM(i, 0) & " ("
                        Exit For
                    End If
                Next
                ' Leaves the grade loop at the first problem, so only one error is reported at a
                ' time.
                If mis > 0 Then
                    Exit For
                End If
            Next
            If mis > 0 Then
                If mis > 100 Then
                    mis -= 100
                    Mislbl.Text &= mis.ToString & Mes6
                Else
                    Mislbl.Text &= mis.ToString & Mes5
                End If
                Mislbl.Left = 488
                Mislbl.Top = 480
                Mislbl.Visible = True
                player = New System.Media.SoundPlayer(CurDir() + "\maindata\bu.wav")
                player.Play()
                Exit Sub
            End If
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("SHIFT_JIS")
            ' Outside correction mode, each grade's ksudata<i>.csv is overwritten with a header of
            ' its class names and 60 rows of zeros. With classes A and B this gives "No,A,B", then
            ' "1,0,0" through "60,0,0". The relative path resolves against the current directory,
            ' like the CurDir() paths.
            If tes = 0 Then
                For i As Integer = 1 To gnsu        'クラス数、クラス名をファイルに保存。
                    Dim fpas As String
                    fpas = "hkndata\ksudata" + i.ToString + ".csv"
                    Dim sw As New System.IO.StreamWriter(fpas, False, enc)
                    Dim wrt As String
                    wrt = "No,"
                    ' Each grade uses its own count from GNM, not kmsu.
                    Dim kmsuz As Integer = Integer.Parse(GNM(i, 1))
                    For ii As Integer = 1 To kmsuz
                        wrt += CNM(ii, i)
                        If ii < kmsuz Then
                            wrt += ","
                        End If
                    Next
                    sw.WriteLine(wrt)
                    For iii As Integer = 1 To 60
                        wrt = ""
                        For iv As Integer = 0 To kmsuz
                            If iv = 0 Then
                                wrt += iii.ToString
                            Else
                                wrt += "0"
                            End If
                            If iv < kmsuz Then
                                wrt += ","
                            End If
                        Next
                        sw.WriteLine(wrt)
                    Next
                    sw.Close()
                    sw.Dispose()
                Next
            End If
            Dim fpass As String
            fpass = CurDir() + "\hkndata\gakdata.csv"    '学年数、学年名をファイルに保存。
            Dim sw1 As New System.IO.StreamWriter(fpass, False, enc)
            ' Every line of gakdata.csv has six fields, and grades past gnsu are written as nul
            ' and 0, which Form3_Load uses to work out gnsu. For three grades with 6, 6 and 4
            ' classes, the lines are 1年,2年,3年,nul,nul,nul and 6,6,4,0,0,0.
            For i1 As Integer = 0 To 1
                Dim wrt As String = ""
                For i2 As Integer = 1 To 6
                    If i2 <= gnsu Then
                        wrt += GNM(i2, i1)
                    Else
                        If i1 = 0 Then
                            wrt += "nul"
                        Else
                            wrt += "0"
                        End If
                    End If
                    If i2 < 6 Then
                        wrt += ","
                    End If
                Next
                sw1.WriteLine(wrt)
            Next
            sw1.Close()
            sw1.Dispose()
            fpass = CurDir() + "\hkndata\cndata.csv"    '学年別クラス名をファイルに保存。
            Dim sw2 As New System.IO.StreamWriter(fpass, False, enc)
            ' cndata.csv gets one line per grade with 21 fields: the grade number, then class
            ' names 1 to 20, including those past the class count.
            For i4 As Integer = 1 To gnsu
                Dim wrt As String = ""
                CNM(0, i4) = i4.ToString
                For i5 As Integer = 0 To 20
                    ' Empty names are replaced in CNM itself, not only in the file, so from here
                    ' on they hold a single space rather than the empty string.
                    If CNM(i5, i4) = "" Then
                        CNM(i5, i4) = " "
                    End If
                    wrt += CNM(i5, i4)
                    If i5 < 20 Then
                        wrt += ","
                    End If
                Next
                sw2.WriteLine(wrt)
            Next
            sw2.Close()
            sw2.Dispose()
        End If
        ' The step only advances once every check above has passed; the next button is hidden on
        ' step 2.
        sagyo += 1                                  '名前の設定関係は、無し。
        If sagyo > 2 Then sagyo = 2
        Sgsel()
    End Sub
    ''' <summary>
    ''' Lays out the controls for the step in sagyo and is called at load and after every step
    ''' change. For steps 1 and 2 it also resets gnbg to grade 1 and shows that grade's data. On
    ''' step 2 outside correction mode, it first writes a blank namedata file for every grade.
    ''' </summary>
    Private Sub Sgsel()                             '作業選択のセット。
        Label1.Visible = False
        Setlbl.Visible = True
        TextBox1.Visible = True
        If sagyo = 0 Then                           '学年名の設定、学年数の設定。
            Gname1.Visible = False                  '一旦全部消す。
            Gname2.Visible = False
            Gname3.Visible = False
            Gname4.Visible = False
            Gname5.Visible = False
            Gname6.Visible = False
            Ghname1.Visible = False
            Ghname2.Visible = False
            Ghname3.Visible = False
            Ghname4.Visible = False
            Ghname5.Visible = False
            Ghname6.Visible = False
            Gname1.Visible = True                   '必要な物を出す。
            Label3.Visible = True
            gbg1.Visible = True
            If gnsu >= 2 Then
                gbg2.Visible = True
                Gname2.Visible = True
            End If
            If gnsu >= 3 Then
                gbg3.Visible = True
                Gname3.Visible = True
            End If
            If gnsu >= 4 Then
                gbg4.Visible = True
                Gname4.Visible = True
            End If
            If gnsu >= 5 Then
                gbg5.Visible = True
                Gname5.Visible = True
            End If
            If gnsu >= 6 Then
                gbg6.Visible = True
                Gname6.Visible = True
            End If
            Panel1.Width = 64
            Cngnsu.Left = 365
            Cngnsu.Top = 64
            ' Putting gnsu into the spinner keeps it matched with the visible boxes, for example
            ' after coming back from step 1.
            Cngnsu.Value = gnsu
            Cngnsu.Visible = True
            Panel1.Top = 97                         '下で指定の学年の設定があるなら、上部をそれに合わすまつ。
            ' In correction mode the count spinner and the preset list are hidden, so only names
            ' can change.
            If tes = 0 Then
                ListBox1.Left = 358
                ListBox1.Top = 300
                ListBox1.Visible = True
                TextBox1.Text = "・学年数を設定。(最大6まで)" & vbCrLf
                TextBox1.Text &= "・入力欄をクリックして、学年名を入力。" & vbCrLf
                TextBox1.Text &= "　全角2文字 (半角4文字) まで。" & vbCrLf
                TextBox1.Text &= "・リストから選択してもＯＫ。"
                Setlbl.Left = 365
                Setlbl.Text = "学年"
            Else
                Cngnsu.Visible = False
                ListBox1.Visible = False
                TextBox1.Text = "・学年名を訂正。" & vbCrLf
                TextBox1.Text &= "・学年数は増減できない。" & vbCrLf
                TextBox1.Text &= "・全角2文字 (半角4文字) まで。" & vbCrLf
                Setlbl.Left = 335
                Setlbl.Text = "学年名訂正"
            End If
            Panel1.Visible = True
            Gname1.ReadOnly = False
            Gname2.ReadOnly = False
            Gname3.ReadOnly = False
            Gname4.ReadOnly = False
            Gname5.ReadOnly = False
            Gname6.ReadOnly = False
            Panel1.Left = 358
            Panel1.Width = 64
            Panel1.Height = 190
            Panel1.Visible = True
            Panel2.Visible = False
            Panel3.Visible = False
            ListBox2.Visible = False
            DataGridView1.Visible = False
            Button2.Visible = False
            Button1.Visible = True
            Gcolor()
            PictureBox1.Visible = True
            ' TextBox1 is focused briefly to move its caret to the start of the help text, then
            ' the focus moves to the next button.
            TextBox1.Focus()
            TextBox1.SelectionStart = 0
            Button1.Focus()
        End If
        If sagyo = 1 Then                           'クラス数の設定、クラス指名。
            If tes = 0 Then
                TextBox1.Text = "・学年ごとに、クラス数を設定。(最大20まで)" & vbCrLf
                TextBox1.Text &= "・入力欄をクリックして、クラス名を入力。" & vbCrLf
                TextBox1.Text &= "　全角1文字 (半角2文字)。" & vbCrLf
                TextBox1.Text &= "・リストから選択してもＯＫ。"
                ListBox2.Left = 365
                ListBox2.Top = 404
                ListBox2.Width = 50
                ListBox2.Height = 47
                ListBox2.Visible = True
                ListBox2.Items.Clear()
                ListBox2.Items.Add("123")
                ListBox2.Items.Add("ABC")
                Setlbl.Left = 364
                Setlbl.Text = "クラス"
                Cngnsu.Visible = True
            Else
                TextBox1.Text = "・クラス名を訂正。" & vbCrLf
                TextBox1.Text &= "・クラス数は増減できない。" & vbCrLf
                TextBox1.Text &= "・全角1文字 (半角2文字)。" & vbCrLf
                Setlbl.Left = 334
                Setlbl.Text = "クラス名訂正"
                ListBox2.Visible = True
                Cngnsu.Visible = False
            End If
            Gname1.Visible = False                  '一旦全部消す。
            Gname2.Visible = False
            Gname3.Visible = False
            Gname4.Visible = False
            Gname5.Visible = False
            Gname6.Visible = False
            ' The Ghname labels show the grade names and act as grade tabs through their Click
            ' handlers.
            Ghname1.Text = GNM(1, 0)                'クラスを訂正の時のために。
            Ghname2.Text = GNM(2, 0)
            Ghname3.Text = GNM(3, 0)
            Ghname4.Text = GNM(4, 0)
            Ghname5.Text = GNM(5, 0)
            Ghname6.Text = GNM(6, 0)
            Ghname1.Visible = True
            gbg1.Visible = False
            gbg2.Visible = False
            gbg3.Visible = False
            gbg4.Visible = False
            gbg5.Visible = False
            gbg6.Visible = False
            Label3.Visible = False
            If gnsu >= 2 Then
                Ghname2.Visible = True
            End If
            If gnsu >= 3 Then
                Ghname3.Visible = True
            End If
            If gnsu >= 4 Then
                Ghname4.Visible = True
            End If
            If gnsu >= 5 Then
                Ghname5.Visible = True
            End If
            If gnsu >= 6 Then
                Ghname6.Visible = True
            End If
            ' Step 1 always opens on grade 1, whose count sets the spinner and kmsu before Kum
            ' draws the class boxes.
            gnbg = 1                                'クラス名の設定で戻ってきた時に使う。
            Cngnsu.Value = Integer.Parse(GNM(gnbg, 1))       '再指定のために、クラス数の初期値を決める。
            kmsu = Integer.Parse(GNM(gnbg, 1))
            If kmsu >= 2 Then
                Cbg2.Visible = True
            End If
            If kmsu >= 3 Then
                Cbg3.Visible = True
            End If
            If kmsu >= 4 Then
                Cbg4.Visible = True
            End If
            If kmsu >= 5 Then
                Cbg5.Visible = True
            End If
            If kmsu >= 6 Then
                Cbg6.Visible = True
            End If
            Gname1.ReadOnly = True
            Gname2.ReadOnly = True
            Gname3.ReadOnly = True
            Gname4.ReadOnly = True
            Gname5.ReadOnly = True
            Gname6.ReadOnly = True
            Kum()                                   '指定学年のクラス数、クラス名を出す。
            Panel1.Top = 97
            Panel1.Left = 250
            Panel1.Width = 59
            ' The panel grows 27 per grade; three grades give 27*3 + 25 = 106.
            Panel1.Height = 27 * gnsu + 25                '行数を調整。
            Panel1.Visible = True
            Label1.Left = Panel1.Left + 6
            Label1.Top = Panel1.Top - 7
            Label1.Visible = True                   'パネルの中に学年名がある。
            Label1.BringToFront()                   'パネルの前面にする。
            If kmsu <= 10 Then
                Panel2.Left = 365
                Panel2.Width = 50
            Else
                Panel2.Left = 338
                Panel2.Width = 90
            End If
            ' This second check decides the final size: more than ten classes give left 338 and
            ' width 103, otherwise 365 and 50.
            If kmsu <= 10 Then
                Panel2.Left = 365
                Panel2.Width = 50
            Else
                Panel2.Left = 338
                Panel2.Width = 103
            End If
            Panel2.Height = 297
            Panel2.Visible = True
            Panel3.Visible = False
            ListBox1.Visible = False
            DataGridView1.Visible = False
            Button1.Visible = True
            Button2.Visible = True
            PictureBox1.Visible = True
            TextBox1.Focus()
            TextBox1.SelectionStart = 0
            Gcolor()                                'クラス名を訂正の時に色をつけるため。
            ' Gcolor has just made all six labels white, and grade 1 is highlighted as the current
            ' tab.
            Ghname1.BackColor = Color.FromArgb(255, 192, 255)
            Mislbl.Visible = False
            Button3.Visible = False
            Button1.Focus()
        End If
        If sagyo = 2 Then                           'データの入力ｏｒ訂正。
            If tes = 0 Then
                TextBox1.Text = "・名前を直接入力。　または、" & vbCrLf
                TextBox1.Text &= "　ファイルを読み込む。(様式あり、ヘルプ参照)" & vbCrLf
                TextBox1.Text &= "　他からコピーし、貼り付ける。" & vbCrLf
                TextBox1.Text &= "・クラスの人数以上は空白のままにする。" & vbCrLf
                Setlbl.Left = 364
                Setlbl.Text = "名前"
            Else
                TextBox1.Text = "・名前をWクリックして訂正。" & vbCrLf
                TextBox1.Text &= "・挿入や入れ替えはしない。" & vbCrLf
                TextBox1.Text &= "・最後に名前の追加は可。" & vbCrLf
                Setlbl.Left = 340
                Setlbl.Text = "名前訂正"
            End If
            TextBox1.Text &= "・入力データは自動的に保存。" & vbCrLf
            TextBox1.Text &= "・選択の解除は「Esc」キー。" & vbCrLf
            ' The grid starts on grade 1, so kmsu takes that grade's class count before Datagd
            ' builds the columns.
            kmsu = Integer.Parse(GNM(1, 1))                  '行数を調整。
            Panel1.Left = 12
            Panel1.Top = 64
            Panel2.Visible = False
            Panel3.Visible = False
            Cngnsu.Visible = False
            ListBox2.Visible = False
            Label1.Left = 20
            Label1.Top = 57
            Label1.Visible = True                   'パネルの中に学年名がある。
            Label1.BringToFront()                   'パネルの前面にする。
            Button1.Visible = False
            Button3.Visible = True
            If tes = 0 Then
                Dtyomi.Visible = True
            Else
                Dtyomi.Visible = False
            End If
            PictureBox1.Visible = False
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("SHIFT_JIS")
            NM(0, 0) = "No"
            ' Outside correction mode every namedata file is rewritten here with its class header and 60
            ' blank rows, which erases names saved earlier. Button2_Click warns about this.
            If tes = 0 Then
                ' Blank rows are prepared once, for all 20 class columns.
                For i = 1 To 60                     '学年ごとに、名前がない場合にも、データを書く。
                    NM(0, i) = i.ToString
                    For ii = 1 To 20
                        NM(ii, i) = " "
                    Next
                Next
                ' Each grade's file gets its own header from CNM and only as many columns as it
                ' has classes. For a grade with four classes, row 1 is 1 followed by four
                ' single-space fields.
                For i As Integer = 1 To gnsu        '初期データを書く。
                    Dim kmsu1 As Integer = Integer.Parse(GNM(i, 1))
                    For iz As Integer = 1 To kmsu1
                        NM(iz, 0) = CNM(iz, i)
                    Next
                    Dim fpass As String
                    fpass = CurDir() + "\hkndata\namedata" + i.ToString + ".csv"
                    Dim sw As New System.IO.StreamWriter(fpass, False, enc)
                    For i1 As Integer = 0 To 60
                        Dim wrt As String = ""
                        For i2 As Integer = 0 To kmsu1
                            wrt += NM(i2, i1)
                            If i2 < kmsu1 Then
                                wrt += ","
                            End If
                        Next
                        sw.WriteLine(wrt)
                    Next
                    sw.Close()
                    sw.Dispose()
                Next
            End If
            Gcolor()                                '学年訂正に使用・名前の入力がある場合はここを変更する。
            Ghname1.BackColor = Color.FromArgb(255, 192, 255)
            ' Grade 1 is shown first, so Datagd loads namedata1.csv into the grid.
            gnbg = 1                                '学年訂正に使用。
            Datagd()
            Mislbl.Visible = False
            DataGridView1.Columns(0).Frozen = True  'ｎｏの列で固定
            For Each cl As DataGridViewColumn In DataGridView1.Columns
                cl.SortMode = DataGridViewColumnSortMode.NotSortable
            Next cl
            TextBox1.SelectionStart = 0
            Button2.Focus()
        End If
    End Sub
    ''' <summary>
    ''' On step 1 the spinner sets the shown grade's class count in GNM and redraws its class boxes.
    ''' On step 0 it sets the grade count and shows that many grade boxes.
    ''' </summary>
    Private Sub Cngnsu_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cngnsu.MouseDown            'クラス数の指定。
        If sagyo = 1 Then     'クラス名。
            ' The count is kept as text in GNM, matching gakdata.csv; Button1_Click checks and
            ' saves it from there.
            GNM(gnbg, 1) = Cngnsu.Value.ToString
            kmsu = Integer.Parse(Cngnsu.Value.ToString)
            Kum()
            Exit Sub
        Else                  '学年名。
            gnsu = Integer.Parse(Cngnsu.Value.ToString)      '数字を設定する。
            If gnsu > 6 Then
                Cngnsu.Value = 6
            End If
            Gname1.Visible = True
            Gname2.Visible = False
            Gname3.Visible = False
            Gname4.Visible = False
            Gname5.Visible = False
            Gname6.Visible = False
            gbg2.Visible = False
            gbg3.Visible = False
            gbg4.Visible = False
            gbg5.Visible = False
            gbg6.Visible = False
            If gnsu >= 2 Then
                Gname2.Visible = True
                gbg2.Visible = True
            End If
            If gnsu >= 3 Then
                Gname3.Visible = True
                gbg3.Visible = True
            End If
            If gnsu >= 4 Then
                Gname4.Visible = True
                gbg4.Visible = True
            End If
            If gnsu >= 5 Then
                Gname5.Visible = True
                gbg5.Visible = True
            End If
            If gnsu >= 6 Then
                Gname6.Visible = True
                gbg6.Visible = True
            End If
        End If
        Mislbl.Visible = False
    End Sub
    ''' <summary>
    ''' Fills the 20 class boxes from CNM for gnbg and shows as many as GNM(gnbg, 1) says, never
    ''' fewer than the first. kmsu must already hold that count, because the panel width below
    ''' depends on it; a count of 12 shows boxes 1 to 12 and widens Panel2 to 103.
    ''' </summary>
    Private Sub Kum()                               '指定学年のクラス数、クラス名を出す。
        Cname1.Text = CNM(1, gnbg)
        Cname2.Text = CNM(2, gnbg)
        Cname3.Text = CNM(3, gnbg)
        Cname4.Text = CNM(4, gnbg)
        Cname5.Text = CNM(5, gnbg)
        Cname6.Text = CNM(6, gnbg)
        Cname7.Text = CNM(7, gnbg)
        Cname8.Text = CNM(8, gnbg)
        Cname9.Text = CNM(9, gnbg)
        Cname10.Text = CNM(10, gnbg)
        Cname11.Text = CNM(11, gnbg)
        Cname12.Text = CNM(12, gnbg)
        Cname13.Text = CNM(13, gnbg)
        Cname14.Text = CNM(14, gnbg)
        Cname15.Text = CNM(15, gnbg)
        Cname16.Text = CNM(16, gnbg)
        Cname17.Text = CNM(17, gnbg)
        Cname18.Text = CNM(18, gnbg)
        Cname19.Text = CNM(19, gnbg)
        Cname20.Text = CNM(20, gnbg)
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
        Cbg2.Visible = False
        Cbg3.Visible = False
        Cbg4.Visible = False
        Cbg5.Visible = False
        Cbg6.Visible = False
        Cbg7.Visible = False
        Cbg8.Visible = False
        Cbg9.Visible = False
        Cbg10.Visible = False
        Cbg11.Visible = False
        Cbg12.Visible = False
        Cbg13.Visible = False
        Cbg14.Visible = False
        Cbg15.Visible = False
        Cbg16.Visible = False
        Cbg17.Visible = False
        Cbg18.Visible = False
        Cbg19.Visible = False
        Cbg20.Visible = False
        Dim wks As Integer = Integer.Parse(GNM(gnbg, 1))
        If wks >= 2 Then
            Cname2.Visible = True
            Cbg2.Visible = True
        End If
        If wks >= 3 Then
            Cname3.Visible = True
            Cbg3.Visible = True
        End If
        If wks >= 4 Then
            Cname4.Visible = True
            Cbg4.Visible = True
        End If
        If wks >= 5 Then
            Cname5.Visible = True
            Cbg5.Visible = True
        End If
        If wks >= 6 Then
            Cname6.Visible = True
            Cbg6.Visible = True
        End If
        If wks >= 7 Then
            Cname7.Visible = True
            Cbg7.Visible = True
        End If
        If wks >= 8 Then
            Cname8.Visible = True
            Cbg8.Visible = True
        End If
        If wks >= 9 Then
            Cname9.Visible = True
            Cbg9.Visible = True
        End If
        If wks >= 10 Then
            Cname10.Visible = True
            Cbg10.Visible = True
        End If
        If wks >= 11 Then
            Cname11.Visible = True
            Cbg11.Visible = True
        End If
        If wks >= 12 Then
            Cname12.Visible = True
            Cbg12.Visible = True
        End If
        If wks >= 13 Then
            Cname13.Visible = True
            Cbg13.Visible = True
        End If
        If wks >= 14 Then
            Cname14.Visible = True
            Cbg14.Visible = True
        End If
        If wks >= 15 Then
            Cname15.Visible = True
            Cbg15.Visible = True
        End If
        If wks >= 16 Then
            Cname16.Visible = True
            Cbg16.Visible = True
        End If
        If wks >= 17 Then
            Cname17.Visible = True
            Cbg17.Visible = True
        End If
        If wks >= 18 Then
            Cname18.Visible = True
            Cbg18.Visible = True
        End If
        If wks >= 19 Then
            Cname19.Visible = True
            Cbg19.Visible = True
        End If
        If wks >= 20 Then
            Cname20.Visible = True
            Cbg20.Visible = True
        End If
        If kmsu <= 10 Then
            Panel2.Left = 365
            Panel2.Width = 50
        Else
            Panel2.Left = 338
            Panel2.Width = 103
        End If
    End Sub
    ''' <summary>
    ''' Fills the class boxes from a preset and stores all 20 in CNM for the shown grade. Entry 0
    ''' gives １ to 20 and entry 1 gives Ａ to Ｔ. Entry 2, which Kurasu adds only for grades after the
    ''' first, copies the first grade's names.
    ''' </summary>
    Private Sub ListBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox2.MouseDown      'クラス名を指定、設定。
        Dim wk As Integer = ListBox2.SelectedIndex
        If wk <> -1 Then
            Mislbl.Visible = False
            If wk = 0 Then
                Cname1.Text = "１"
                Cname2.Text = "２"
                Cname3.Text = "３"
                Cname4.Text = "４"
                Cname5.Text = "５"
                Cname6.Text = "６"
                Cname7.Text = "７"
                Cname8.Text = "８"
                Cname9.Text = "９"
                Cname10.Text = "10"
                Cname11.Text = "11"
                Cname12.Text = "12"
                Cname13.Text = "13"
                Cname14.Text = "14"
                Cname15.Text = "15"
                Cname16.Text = "16"
                Cname17.Text = "17"
                Cname18.Text = "18"
                Cname19.Text = "19"
                Cname20.Text = "20"
            End If
            If wk = 1 Then
                Cname1.Text = "Ａ"
                Cname2.Text = "Ｂ"
                Cname3.Text = "Ｃ"
                Cname4.Text = "Ｄ"
                Cname5.Text = "Ｅ"
                Cname6.Text = "Ｆ"
                Cname7.Text = "Ｇ"
                Cname8.Text = "Ｈ"
                Cname9.Text = "Ｉ"
                Cname10.Text = "Ｊ"
                Cname11.Text = "Ｋ"
                Cname12.Text = "Ｌ"
                Cname13.Text = "Ｍ"
                Cname14.Text = "Ｎ"
                Cname15.Text = "Ｏ"
                Cname16.Text = "Ｐ"
                Cname17.Text = "Ｑ"
                Cname18.Text = "Ｒ"
                Cname19.Text = "Ｓ"
                Cname20.Text = "Ｔ"
            End If
            If gnbg > 1 And wk = 2 Then
                Cname1.Text = CNM(1, 1)
                Cname2.Text = CNM(2, 1)
                Cname3.Text = CNM(3, 1)
                Cname4.Text = CNM(4, 1)
                Cname5.Text = CNM(5, 1)
                Cname6.Text = CNM(6, 1)
                Cname7.Text = CNM(7, 1)
                Cname8.Text = CNM(8, 1)
                Cname9.Text = CNM(9, 1)
                Cname10.Text = CNM(10, 1)
                Cname11.Text = CNM(11, 1)
                Cname12.Text = CNM(12, 1)
                Cname13.Text = CNM(13, 1)
                Cname14.Text = CNM(14, 1)
                Cname15.Text = CNM(15, 1)
                Cname16.Text = CNM(16, 1)
                Cname17.Text = CNM(17, 1)
                Cname18.Text = CNM(18, 1)
                Cname19.Text = CNM(19, 1)
                Cname20.Text = CNM(20, 1)
            End If
            ' All 20 boxes are stored, even past the class count. The checks in Button1_Click look
            ' only at the counted ones, while cndata.csv receives all 20.
            CNM(1, gnbg) = Cname1.Text              'データをセット。
            CNM(2, gnbg) = Cname2.Text
            CNM(3, gnbg) = Cname3.Text
            CNM(4, gnbg) = Cname4.Text
            CNM(5, gnbg) = Cname5.Text
            CNM(6, gnbg) = Cname6.Text
            CNM(7, gnbg) = Cname7.Text
            CNM(8, gnbg) = Cname8.Text
            CNM(9, gnbg) = Cname9.Text
            CNM(10, gnbg) = Cname10.Text
            CNM(11, gnbg) = Cname11.Text
            CNM(12, gnbg) = Cname12.Text
            CNM(13, gnbg) = Cname13.Text
            CNM(14, gnbg) = Cname14.Text
            CNM(15, gnbg) = Cname15.Text
            CNM(16, gnbg) = Cname16.Text
            CNM(17, gnbg) = Cname17.Text
            CNM(18, gnbg) = Cname18.Text
            CNM(19, gnbg) = Cname19.Text
            CNM(20, gnbg) = Cname20.Text
        End If
    End Sub
    ''' <summary>
    ''' Each grade label's click passes its grade number to Kurasu through ckbg.
    ''' </summary>
    Private Sub Ghname1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ghname1.Click        '指定された場合の学年に訂正。
        ckbg = 1
        Kurasu()
    End Sub
    Private Sub Ghname2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ghname2.Click
        ckbg = 2
        Kurasu()
    End Sub
    Private Sub Ghname3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ghname3.Click
        ckbg = 3
        Kurasu()
    End Sub
    Private Sub Ghname4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ghname4.Click
        ckbg = 4
        Kurasu()
    End Sub
    Private Sub Ghname5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ghname5.Click
        ckbg = 5
        Kurasu()
    End Sub
    Private Sub Ghname6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ghname6.Click
        ckbg = 6
        Kurasu()
    End Sub
    ''' <summary>
    ''' Switches the shown grade to ckbg, keeping the outgoing grade's edits; clicking the current
    ''' grade does nothing. On step 1 the class boxes go into CNM before gnbg changes. On step 2,
    ''' Dsave runs before gnbg and kmsu change, because it writes namedata&lt;gnbg&gt; from kmsu
    ''' grid columns.
    ''' </summary>
    Private Sub Kurasu()
        If gnbg <> ckbg Then
            If sagyo = 1 Then                       'クラス名
                CNM(1, gnbg) = Cname1.Text          '現在のデータを配列にセット。
                CNM(2, gnbg) = Cname2.Text
                CNM(3, gnbg) = Cname3.Text
                CNM(4, gnbg) = Cname4.Text
                CNM(5, gnbg) = Cname5.Text
                CNM(6, gnbg) = Cname6.Text
                CNM(7, gnbg) = Cname7.Text
                CNM(8, gnbg) = Cname8.Text
                CNM(9, gnbg) = Cname9.Text
                CNM(10, gnbg) = Cname10.Text
                CNM(11, gnbg) = Cname11.Text
                CNM(12, gnbg) = Cname12.Text
                CNM(13, gnbg) = Cname13.Text
                CNM(14, gnbg) = Cname14.Text
                CNM(15, gnbg) = Cname15.Text
                CNM(16, gnbg) = Cname16.Text
                CNM(17, gnbg) = Cname17.Text
                CNM(18, gnbg) = Cname18.Text
                CNM(19, gnbg) = Cname19.Text
                CNM(20, gnbg) = Cname20.Text
                gnbg = ckbg                         '指定学年に訂正。
                ' The list is rebuilt for each grade, so the third entry, which copies from the
                ' first grade and is labelled with its name, appears only for grades 2 to 6.
                ListBox2.Items.Clear()
                ListBox2.Items.Add("123")
                ListBox2.Items.Add("ABC")
                If gnbg = 1 Then
                    ListBox2.Left = 365
                    ListBox2.Width = 50
                    ListBox2.Height = 47
                Else
                    ListBox2.Items.Add(GNM(1, 0) & "と同じ")
                    ListBox2.Left = 355
                    ListBox2.Width = 70
                    ListBox2.Height = 62
                End If
                ' kmsu is set before Kum, which sizes Panel2 from it.
                kmsu = Integer.Parse(GNM(gnbg, 1))
                ' In correction mode the spinner is hidden and counts cannot change.
                If tes = 0 Then
                    Cngnsu.Value = kmsu
                End If
                Kum()                               '指定の学年のクラス数、クラス名を出す。
            End If
            If sagyo = 2 Then                       '名前
                Dsave()
                gnbg = ckbg                         '指定学年に訂正。
                kmsu = Integer.Parse(GNM(gnbg, 1))
                Datagd()
            End If
            ' Gcolor clears every label's highlight, and the new grade's label then gets the pink
            ' one.
            Gcolor()
            If gnbg = 1 Then
                Ghname1.BackColor = Color.FromArgb(255, 192, 255)
            End If
            If gnbg = 2 Then
                Ghname2.BackColor = Color.FromArgb(255, 192, 255)
            End If
            If gnbg = 3 Then
                Ghname3.BackColor = Color.FromArgb(255, 192, 255)
            End If
            If gnbg = 4 Then
                Ghname4.BackColor = Color.FromArgb(255, 192, 255)
            End If
            If gnbg = 5 Then
                Ghname5.BackColor = Color.FromArgb(255, 192, 255)
            End If
            If gnbg = 6 Then
                Ghname6.BackColor = Color.FromArgb(255, 192, 255)
            End If
            Mislbl.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Loads namedata&lt;gnbg&gt;.csv into NM and rebuilds the grid with kmsu + 1 columns and 60
    ''' rows. The file must exist and follow the layout that Dsave and Sgsel write; a single-space
    ''' field shows as an empty cell.
    ''' </summary>
    Private Sub Datagd()
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("SHIFT_JIS")
        flname = CurDir() + "\hkndata\namedata" + gnbg.ToString + ".csv"        'データを読み込む。
        ' Names of the grade shown before do not stay past the end of a shorter file.
        Array.Clear(NM, 0, NM.Length)
        Using sr As New TextFieldParser(flname, enc)                            'ファイルの指定学年のデータだけ読み込む。
            sr.TextFieldType = FieldType.Delimited
            sr.SetDelimiters(",")
            sr.HasFieldsEnclosedInQuotes = False
            ' These locals hide the fields. Both start at 0, so the first line becomes header row
            ' 0 and the first field the row number. More than 22 fields on a line or more than 62
            ' lines run past NM's bounds and throw.
            Dim co, retu As Integer
            co = 0
            retu = 0
            Do While (sr.EndOfData = False)
                Dim Fields As String() = sr.ReadFields()       '読み込んだ行を1レコード処理、区切り文字で配列に入れる。
                For Each Field In Fields
                    NM(co, retu) = Field
                    co += 1
                Next
                co = 0
                retu += 1
            Loop
        End Using
        DataGridView1.Left = 85
        DataGridView1.Top = 64
        ' Rows and columns are removed before ColumnCount and RowCount are set, so the grid is
        ' rebuilt for the new grade's class count.
        DataGridView1.Rows.Clear()                      'DataGridの内容を消す。
        DataGridView1.Columns.Clear()                   'DataGridの内容を消す。
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        ' A file with fewer columns or lines than the grid leaves those cells empty, because NM
        ' was cleared before reading.
        DataGridView1.ColumnCount = kmsu + 1
        DataGridView1.RowCount = 60
        DataGridView1.Columns(0).HeaderText = "No "
        For i = 1 To kmsu
            ' Each header shows the class name from the file's first line, padded with full-width
            ' spaces and followed by 組.
            DataGridView1.Columns(i).HeaderText = "　　　" & NM(i, 0) & " 組　　　　"
        Next
        For rn = 1 To 60                                'データの内容を書く。
            For cn = 0 To kmsu
                If cn = 0 Then
                    DataGridView1.Rows(rn - 1).Cells(cn).Value = rn.ToString
                Else
                    If NM(cn, rn) = " " Then
                        DataGridView1.Rows(rn - 1).Cells(cn).Value = ""
                    Else
                        DataGridView1.Rows(rn - 1).Cells(cn).Value = NM(cn, rn)
                    End If
                End If
            Next
        Next
        DataGridView1.Columns(0).ReadOnly = False
        DataGridView1.Visible = True
        DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        DataGridView1.Columns(0).Width = 30
        DataGridView1.Columns(0).Frozen = True          'ｎｏの列で固定
        DataGridView1.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.[False]
        For Each cl As DataGridViewColumn In DataGridView1.Columns
            cl.SortMode = DataGridViewColumnSortMode.NotSortable
        Next cl
        Mislbl.Visible = False
    End Sub
    ''' <summary>
    ''' Resets all six grade labels to white; callers then colour the current grade's label.
    ''' </summary>
    Private Sub Gcolor()
        Ghname1.BackColor = Color.White
        Ghname2.BackColor = Color.White
        Ghname3.BackColor = Color.White
        Ghname4.BackColor = Color.White
        Ghname5.BackColor = Color.White
        Ghname6.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' The two radio buttons choose the encoding that Dtyomi_Click uses to read an imported file.
    ''' </summary>
    Private Sub RadioButton1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton1.MouseDown
        mcode = "SHIFT_JIS"
    End Sub
    Private Sub RadioButton2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton2.MouseDown
        mcode = "UTF-8"
    End Sub
    Private Sub Dtyomi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dtyomi.Click 'データを読み込む。
        Using ofd As New OpenFileDialog()
            ofd.Filter = "ファイル(*.csv)|*.csv"
            If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then           '有効データならば、
                Try
                    Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(mcode)
                    flname = ofd.FileName
                    ' The whole file is read into NMX before any cell changes, so a file that
                    ' fails while being read leaves the grid as it was.
                    Dim NMX(21, 61) As String    '最大６学年、最大20クラス、最大60行
                    For ii = 1 To 60
                        For iii = 1 To 20
                            NMX(iii, ii) = ""
                        Next
                    Next
                    Using sr As New TextFieldParser(flname, enc)            'データを覚える。
                        sr.TextFieldType = FieldType.Delimited
                        sr.SetDelimiters(",")
                        sr.HasFieldsEnclosedInQuotes = False
                        Dim co, retu As Integer
                        co = 0
                        retu = 0
                        Do While (sr.EndOfData = False)
                            Dim Fields As String() = sr.ReadFields()       '読み込んだ行を1レコード処理、区切り文字で配列に入れる。
                            For Each Field In Fields
                                NMX(co, retu) = Field
                                co += 1
                            Next
                            co = 0
                            retu += 1
                        Loop
                    End Using
                    For i = 1 To 60                 'データをセットする。
                        For ii = 1 To 20
                            If ii <= kmsu Then
                                ' Values go in exactly as read; commas, line breaks and the
                                ' 10-character limit are handled when Dsave writes the grid.
                                DataGridView1.Rows(i - 1).Cells(ii).Value = NMX(ii, i)
                            End If
                        Next
                    Next
                Catch ex As Exception
                    ' Any failure, including a line with more than 22 fields, more than 62 lines
                    ' or an unreadable file, shows this same message.
                    MessageBox.Show("読み込むデータが列20、行60を超えています。" _
                    , "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End Using
        Panel3.Visible = False
    End Sub
    ''' <summary>
    ''' Panel3 is shown while the pointer is over the import button. It is hidden when the pointer
    ''' reaches the grid, the end or help buttons, or after an import.
    ''' </summary>
    Private Sub Dtyomi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dtyomi.MouseEnter
        Panel3.Visible = True
    End Sub
    ''' <summary>
    ''' Keeps the keyboard focus in TextBox2, which receives the copy, cut, paste, delete and Esc
    ''' keys for the grid.
    ''' </summary>
    Private Sub DataGridView1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.MouseEnter
        Panel3.Visible = False
        TextBox2.Focus()
    End Sub
    Private Sub Endd_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Endd.MouseEnter
        Panel3.Visible = False
    End Sub
    Private Sub Help_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help.MouseEnter
        Panel3.Visible = False
    End Sub
    ''' <summary>
    ''' Handles the grid shortcuts while TextBox2 has focus; before step 2 it does nothing.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If sagyo < 2 Then Exit Sub                          '名前設定の時　何もしない。
        ' Esc cancels a pending copy or cut. The remembered cells go back to white, the clipboard
        ' is emptied, and the menu returns to cut, copy and paste enabled with delete disabled.
        If e.KeyCode = Keys.Escape Then
            For i = 0 To 59
                For ii = 1 To kmsu
                    If SCEL(i, ii) <> "" Then
                        DataGridView1.Rows(i).Cells(ii).Style.BackColor = Color.White
                    End If
                Next
            Next
            TextBox2.Text = ""
            ' Clipboard.Clear also drops text that was copied in other programs.
            Clipboard.Clear()
            hcp = 0
            dosa = 0
            DataGridView1.ClearSelection()
            Tsmenu1.Enabled = True
            Tsmenu2.Enabled = True
            Tsmenu3.Enabled = True
            Tsmenu4.Enabled = False
            Exit Sub                                        '一応ここで終わる。
        End If
        ' The shortcuts need a selection and a last clicked column other than the number column.
        ' Ctrl+C, Ctrl+V, Ctrl+X and Delete map to the same dosa codes as the menu items.
        If stsu <> 0 AndAlso retu > 0 Then
            If (e.Modifiers And Keys.Control) = Keys.Control Then
                If e.Control AndAlso e.KeyCode = Keys.C Then
                    dosa = 1
                    Dss(vbCrLf)
                End If
                If e.Control AndAlso e.KeyCode = Keys.V Then
                    dosa = 2
                    Dss(vbCrLf)
                End If
                If e.Control AndAlso e.KeyCode = Keys.X Then
                    dosa = 3
                    Dss(vbCrLf)
                End If
            End If
            If e.KeyCode = Keys.Delete Then
                dosa = 4
                Dss(vbCrLf)
            End If
            TextBox2.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Records the clicked cell as the paste anchor and enables the menu items that fit it.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        gyo = e.RowIndex
        retu = e.ColumnIndex
        ' gyo and retu are stored before this check, so a click on the number column sets retu to
        ' 0, and the shortcuts in TextBox2_KeyDown then stay inactive.
        If gyo < 0 Or retu < 1 Then Exit Sub
        Tsmenu1.Enabled = False
        Tsmenu2.Enabled = False
        Tsmenu3.Enabled = False
        Tsmenu4.Enabled = False
        ' With nothing pending, cut, copy and delete need a non-empty cell (CStr turns Nothing
        ' into the empty string), and paste needs text on the clipboard. With a copy or cut
        ' pending, only paste is offered.
        If dosa = 0 Then
            If CStr(DataGridView1.Rows(gyo).Cells(retu).Value) <> "" Then
                Tsmenu2.Enabled = True
                Tsmenu1.Enabled = True
                Tsmenu4.Enabled = True
            End If
            If Clipboard.ContainsText Then
                Tsmenu3.Enabled = True
            End If
        End If
        If dosa = 1 Or dosa = 3 Then
            Tsmenu3.Enabled = True
        End If
        TextBox2.Focus()
    End Sub
    ''' <summary>
    ''' A double-click opens the cell for typing; CellClick has moved the focus to TextBox2.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Or e.ColumnIndex < 1 Then Exit Sub
        DataGridView1.Focus()
        DataGridView1.BeginEdit(True)
    End Sub
    ''' <summary>
    ''' Clicking or entering the form returns the focus to TextBox2, so the grid shortcuts keep
    ''' working.
    ''' </summary>
    Private Sub Form3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        TextBox2.Focus()
    End Sub
    Private Sub Form3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        TextBox2.Focus()
    End Sub
    ''' <summary>
    ''' Clearing hcp means that a cut still pending no longer blanks its source cells when pasted
    ''' later, and that selection changes update SCEL again.
    ''' </summary>
    Private Sub Form3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        DataGridView1.ClearSelection()
        hcp = 0
    End Sub
    ''' <summary>
    ''' Opens the manual with the program associated with HTML files.
    ''' </summary>
    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help.Click
        Process.Start(CurDir() + "\maindata\manuals.html")
    End Sub
    Private Sub DataGridView1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.MouseLeave
    End Sub
    ''' <summary>
    ''' Writes the clipboard lines, split on CR LF, one per row down column retu, starting at row
    ''' gyo. More lines than the rows left in the grid run past its end and throw.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim datax = Clipboard.GetText
        Dim sep() As String = {vbCrLf}
        Dim clipsp = datax.Split(sep, StringSplitOptions.None)
        Dim cgyou = gyo
        For Each t In clipsp
            DataGridView1.Rows(cgyou).Cells(retu).Value = t
            cgyou += 1
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds SCEL from the selection and puts the selected text into TextBox2, which copy and
    ''' cut then place on the clipboard. Nothing is rebuilt while a copy or cut is pending, or when
    ''' ClearSelection leaves no cells, so the remembered cells stay in place for the paste.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        stsu = DataGridView1.SelectedCells.Count                    '選択状況、0:何も選択されていない。
        If stsu < 1 Or hcp > 0 Then
            Exit Sub
        End If
        For i = 0 To 59                         '選択したセルの内容を保持。
            For ii = 1 To kmsu
                SCEL(i, ii) = ""
            Next
        Next
        ' An empty cell gives Nothing or the empty string, and VB treats both as equal to "", so
        ' such cells never count as remembered. Cells in the number column go to SCEL(row, 0),
        ' which the loops never read.
        For Each c As DataGridViewCell In DataGridView1.SelectedCells
            Dim c1, c2 As Integer
            c1 = c.RowIndex
            c2 = c.ColumnIndex
            SCEL(c1, c2) = DataGridView1.Rows(c1).Cells(c2).Value
        Next
        TextBox2.Text = ""
        ' The text is built row by row: each non-empty selected cell followed by a tab, and a line
        ' break after each row that had any. A and B in one row and C two rows below give A tab B
        ' tab, line break, C tab, line break. Empty cells are skipped, so gaps close up when
        ' pasted.
        For i = 0 To 59
            Dim werc As Integer = 0
            For ii = 1 To kmsu
                If SCEL(i, ii) <> "" Then
                    werc = 1
                    TextBox2.Text += SCEL(i, ii) + vbTab
                End If
            Next
            If werc = 1 Then
                TextBox2.Text += vbCrLf
            End If
        Next
    End Sub
    ''' <summary>
    ''' Tsmenu3 pastes, Tsmenu4 deletes, Tsmenu1 cuts and Tsmenu2 copies; each sets dosa and calls
    ''' Dss.
    ''' </summary>
    Private Sub Tsmenu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsmenu3.Click
        dosa = 2
        Dss(vbCrLf)
    End Sub
    Private Sub Tsmenu4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsmenu4.Click
        dosa = 4
        Dss(vbCrLf)
    End Sub
    Private Sub Tsmenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsmenu1.Click
        dosa = 3
        Dss(vbCrLf)
    End Sub
    Private Sub Tsmenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tsmenu2.Click
        dosa = 1
        Dss(vbCrLf)
    End Sub
    ''' <summary>
    ''' Carries out the operation in dosa on the cells remembered in SCEL. Copy and cut put
    ''' TextBox2's text on the clipboard and colour the cells, paste writes clipboard text from the
    ''' anchor cell gyo, retu, and delete blanks the cells. Inside this method the parameter named
    ''' vbCrLf hides the constant, and every caller passes the real vbCrLf.
    ''' </summary>
    Private Sub Dss(ByVal vbCrLf As String)
        If dosa = 1 Then                                '複製。
            If stsu = 0 OrElse TextBox2.Text = "" Then Exit Sub
            ' A copy stays pending (hcp 1, light blue cells) until a paste or Esc. dosa stays at
            ' 1, so CellClick offers only paste.
            hcp = 1
            My.Computer.Clipboard.SetText(TextBox2.Text)
            For i = 1 To kmsu
                For ii = 0 To 59
                    If SCEL(ii, i) <> "" Then
                        DataGridView1.Rows(ii).Cells(i).Style.BackColor = Color.FromArgb(192, 255, 255)
                    End If
                Next
            Next
            Tsmenu1.Enabled = False
            Tsmenu2.Enabled = False
            Tsmenu3.Enabled = True
            Tsmenu4.Enabled = True
        End If
        If dosa = 2 Then                                '貼り付け。
            ' Any text on the clipboard can be pasted, including text from other programs, with
            ' tabs separating columns and line breaks separating rows.
            Dim clp As String = Clipboard.GetText
            If clp = "" Then Exit Sub
            ' .NET Framework has no String.Split overload taking one string, so vbCrLf is converted
            ' to its first character and lines are split on CR only. The LF left at the start of
            ' each following line is removed below, and the empty piece after a trailing line
            ' break is skipped.
            Dim CL() As String = clp.Split(vbCrLf)
            ' datCl has one row per clipboard piece and one column per grid column, including the
            ' number column; tab-separated fields past that are dropped.
            Dim datCl(CL.Length - 1, DataGridView1.Columns.Count - 1) As String
            For i = 0 To CL.Length - 1
                Dim datLi() As String = CL(i).Split(vbTab)
                For ii = 0 To datLi.Length - 1
                    If ii < DataGridView1.Columns.Count Then    '列数内を配列へ。
                        datCl(i, ii) = datLi(ii)
                    End If
                Next
            Next
            ' The cut source cells are cleared before the paste is written, so cells where the
            ' source and target overlap keep the pasted names.
            For i = 1 To kmsu
                For ii = 0 To 59
                    If SCEL(ii, i) <> "" Then
                        DataGridView1.Rows(ii).Cells(i).Style.BackColor = Color.White
                        If hcp = 3 Then
                            DataGridView1.Rows(ii).Cells(i).Value = ""
                        End If
                    End If
                Next
            Next
            ' Field (i, ii) goes to row gyo + i and column retu + ii. Targets outside columns 1 to
            ' kmsu or rows 0 to 59 are skipped, and empty fields leave the cell as it was. For
            ' example, A tab B pasted at row 5, column 2 puts A in (5, 2) and B in (5, 3).
            For i = 0 To datCl.GetLength(0) - 1
                For ii = 0 To datCl.GetLength(1) - 1
                    Dim ic = i + gyo
                    Dim iic = ii + retu
                    If iic > 0 And iic <= kmsu And ic >= 0 And ic < 60 And datCl(i, ii) <> "" Then
                        ' The same clean-up as Dsave, without the length limit. A piece made only
                        ' of the leftover LF becomes empty here and is not written.
                        Dim dataw As String = datCl(i, ii).Replace(",", "，").Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "").Replace(vbTab, "")
                        If dataw <> "" Then
                            DataGridView1.Rows(ic).Cells(iic).Value = dataw
                        End If
                    End If
                Next
            Next
            ' Paste ends any pending copy or cut, and the clipboard keeps its text.
            hcp = 0
            dosa = 0
            Tsmenu1.Enabled = True
            Tsmenu2.Enabled = True
            Tsmenu3.Enabled = False
            Tsmenu4.Enabled = False
        End If
        If dosa = 3 Then                            '切り取り。
            If stsu = 0 OrElse TextBox2.Text = "" Then Exit Sub
            ' Cut only marks the cells (hcp 3, pink); the next paste blanks them, and Esc cancels
            ' the cut without changing anything.
            hcp = 3
            My.Computer.Clipboard.SetText(TextBox2.Text)
            For i = 1 To kmsu
                For ii = 0 To 59
                    If SCEL(ii, i) <> "" Then
                        DataGridView1.Rows(ii).Cells(i).Style.BackColor = Color.FromArgb(255, 192, 255)
                    End If
                Next
            Next
            Tsmenu1.Enabled = False
            Tsmenu2.Enabled = False
            Tsmenu3.Enabled = True
            Tsmenu4.Enabled = True
        End If
        If dosa = 4 Then                            '削除。
            ' Delete acts at once on the non-empty selected cells and plays shu.wav.
            If stsu = 0 Then Exit Sub
            For i = 1 To kmsu
                For ii = 0 To 59
                    If SCEL(ii, i) <> "" Then
                        DataGridView1.Rows(ii).Cells(i).Value = ""
                        DataGridView1.Rows(ii).Cells(i).Style.BackColor = Color.White
                    End If
                Next
            Next
            Tsmenu1.Enabled = True
            Tsmenu2.Enabled = True
            Tsmenu3.Enabled = False
            Tsmenu4.Enabled = False
            hcp = 0
            dosa = 0
            player = New System.Media.SoundPlayer(CurDir() + "\maindata\shu.wav")
            player.Play()
        End If
        ' Clearing the selection fires SelectionChanged with no cells, which leaves SCEL in place
        ' for a later paste.
        DataGridView1.ClearSelection()
        TextBox2.Focus()
    End Sub
    ''' <summary>
    ''' Finishes step 2 like Endd_Click. It saves the shown grade and asks when the first grade up
    ''' to gnsu lacks first-row names; if the user goes on outside correction mode, it writes the
    ''' zero gakdata.csv.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click    '作業終了。
        Dsave()
        Dim mis As Integer = 0
        For i = 1 To gnsu                       '名前の入力のない学年があるとき、
            If NMSV(i) = 0 Then
                mis = i
                Exit For
            End If
        Next
        If mis > 0 Then
            If MessageBox.Show(GNM(mis, 0) & "が未入力ですが、終了しますか？", "終了", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            ' Outside correction mode, confirming overwrites gakdata.csv with zeros, as in Endd_Click.
            If tes = 0 Then                     '訂正では書かない。
                Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("SHIFT_JIS")
                Dim fpass As String
                fpass = CurDir() + "\hkndata\gakdata.csv"
                Dim sw As New System.IO.StreamWriter(fpass, False, enc)
                Dim wrt As String
                For i As Integer = 0 To 1
                    wrt = ""
                    For ii = 1 To 6
                        wrt += "0"
                        If ii < 6 Then
                            wrt += ","
                        End If
                    Next
                    sw.WriteLine(wrt)
                Next
                sw.Close()
                sw.Dispose()
            End If
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Moving the pointer into either panel hides the error label.
    ''' </summary>
    Private Sub Panel1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseEnter
        Mislbl.Visible = False
    End Sub
    Private Sub Panel2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.MouseEnter
        Mislbl.Visible = False
    End Sub
    ''' <summary>
    ''' Runs on every close, including after Endd_Click and Button3_Click. From step 2 it saves the
    ''' grid again and, outside correction mode, writes the zero gakdata.csv without asking when any grade
    ''' is incomplete.
    ''' </summary>
    Private Sub Form3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed         '作業終了×の場合。
        If sagyo < 2 Then Exit Sub
        ' Closing with the window's close box reaches only this handler, so this save is what
        ' keeps the shown grade's last edits in that case.
        Dsave()
        Dim mis As Integer = 0
        For i = 1 To gnsu                       '名前の入力のない学年があるとき、
            If NMSV(i) = 0 Then
                mis = i
                Exit For
            End If
        Next
        If mis > 0 And tes = 0 Then
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("SHIFT_JIS")
            Dim fpass As String
            fpass = CurDir() + "\hkndata\gakdata.csv"
            Dim sw As New System.IO.StreamWriter(fpass, False, enc)
            Dim wrt As String
            For i As Integer = 0 To 1
                wrt = ""
                For ii = 1 To 6
                    wrt += "0"
                    If ii < 6 Then
                        wrt += ","
                    End If
                Next
                sw.WriteLine(wrt)
            Next
            sw.Close()
            sw.Dispose()
        End If
    End Sub
End Class
