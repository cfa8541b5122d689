' Drives the grade, class and pupil pickers of the form from Shift_JIS CSV files in the hkndata
' folder under the current directory. Loading fills GNM from gakdata.csv and unlocks the main
' buttons once setup has been done. Clicking PictureBox1 rereads that file and then either offers
' Form3 for first setup or counts the grades and calls Gamen to show the grade buttons. A grade
' click sets gnbg and calls Yomi, which loads that grade's NM and KS tables and shows its class
' buttons; a class click sets kmbg and calls Nmhyoji to list the pupils; a pupil label click sets
' stbg and calls Nmsitei. Gamen zeroes gnbg, Yomi zeroes kmbg and Nmhyoji zeroes stbg, so after
' each step the next click on any button of the step below counts as a change.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Text
Imports Microsoft.VisualBasic.FileIO
Imports System.Media

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Number of classes for grades 1 to 6, parsed from GNM(i, 1) in PictureBox1_Click. Yomi reads
    ''' kmsu(gnbg) to decide how many class buttons to show and how tall Panel8 is.
    ''' </summary>
    Public kmsu(7) As Integer
    ''' <summary>
    ''' Names of the current grade, stored as NM(column, row) of the namedata CSV. NM(k, 0) is the
    ''' head of column k and becomes the text of class button k. NM(k, t) for t from 1 to 60 is the
    ''' name shown for number t. A file wider than 22 fields or longer than 102 rows overflows the
    ''' bounds and throws.
    ''' </summary>
    Public NM(21, 101) As String
    ''' <summary>
    ''' Filled by Yomi from the ksudata CSV in the same (column, row) layout as NM. Unlike NM it is
    ''' not cleared first, so cells past the end of a shorter file keep the values of the grade read
    ''' before.
    ''' </summary>
    Public KS(21, 101) As String
    Public KDT(366) As String
    Public NRB(366) As String
    ''' <summary>
    ''' gakdata.csv stored with its columns shifted by one: field c of row r goes to GNM(c + 1, r).
    ''' GNM(i, 0) is the name of grade i, and GNM(i, 1) is its class count as text. "0" in GNM(1, 1)
    ''' means setup has not been done, and "nul" in GNM(i, 0) marks an unused grade. Only three rows
    ''' of up to seven fields fit.
    ''' </summary>
    Public GNM(7, 2) As String
    ''' <summary>
    ''' SP, SC and TM are lookup lists filled in Form1_Load. In each, index 0 holds the error entry,
    ''' so real codes start at 1. SP uses slots 0 to 29, SC 0 to 14 and TM 0 to 11, leaving the top
    ''' slots empty.
    ''' </summary>
    Public SP(30) As String
    Public SC(15) As String
    Public TM(12) As String
    ''' <summary>
    ''' Encoding name passed to Encoding.GetEncoding for every TextFieldParser here. Form1_Load and
    ''' PictureBox1_Click set it again before reading.
    ''' </summary>
    Public mcode As String = "SHIFT_JIS"

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Windows フォーム デザイナで生成されたコード "

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Nam0, Tuki0 and Hi0 sit at index 0, so each array index equals the number it displays.
        ' The loops below run from 1 and never touch slot 0.
        stname = New System.Windows.Forms.Label() {Nam0, Nam1, Nam2, Nam3, Nam4, Nam5, Nam6, Nam7, Nam8, Nam9, Nam10, Nam11, Nam12, Nam13, Nam14, Nam15, Nam16, Nam17, Nam18, Nam19, Nam20, Nam21, Nam22, Nam23, Nam24, Nam25, Nam26, Nam27, Nam28, Nam29, Nam30, Nam31, Nam32, Nam33, Nam34, Nam35, Nam36, Nam37, Nam38, Nam39, Nam40, Nam41, Nam42, Nam43, Nam44, Nam45, Nam46, Nam47, Nam48, Nam49, Nam50, Nam51, Nam52, Nam53, Nam54, Nam55, Nam56, Nam57, Nam58, Nam59, Nam60}
        tkname = New System.Windows.Forms.Label() {Tuki0, Tuki1, Tuki2, Tuki3, Tuki4, Tuki5, Tuki6, Tuki7, Tuki8, Tuki9, Tuki10, Tuki11, Tuki12}
        hiname = New System.Windows.Forms.Label() {Hi0, Hi1, Hi2, Hi3, Hi4, Hi5, Hi6, Hi7, Hi8, Hi9, Hi10, Hi11, Hi12, Hi13, Hi14, Hi15, Hi16, Hi17, Hi18, Hi19, Hi20, Hi21, Hi22, Hi23, Hi24, Hi25, Hi26, Hi27, Hi28, Hi29, Hi30, Hi31}
        '=====2020／１／１７追加===============================================
        SP(0) = "エラー" : SP(1) = "発熱" : SP(2) = "頭痛" : SP(3) = "腹痛" : SP(4) = "胃痛" : SP(5) = "歯痛" : SP(6) = "喘息" : SP(7) = "生理痛" : SP(8) = "眠疾患" : SP(9) = "耳鼻疾患" : SP(10) = "ロ内炎" : SP(11) = "風邪気味" : SP(12) = "気分不快" : SP(13) = "不定愁訴" : SP(14) = "鼻炎" : SP(15) = "内科他" : SP(16) = "擦過傷" : SP(17) = "切製刺創" : SP(18) = "前肉痛" : SP(19) = "問迄痛" : SP(20) = "拉挫突指" : SP(21) = "腰痛" : SP(22) = "打撲" : SP(23) = "火傷" : SP(24) = "化膿炎症" : SP(25) = "皮膚疾患" : SP(26) = "鼻出血" : SP(27) = "虫さされ" : SP(28) = "脳貧血" : SP(29) = "外科他"
        SC(0) = "エラー" : SC(1) = "消毒" : SC(2) = "テープ" : SC(3) = "湿布" : SC(4) = "ベッド" : SC(5) = "相談" : SC(6) = "早退" : SC(7) = "投薬" : SC(8) = "体息" : SC(9) = "検温" : SC(10) = "トイレ" : SC(11) = "冷却" : SC(12) = "点眼" : SC(13) = "病院受診" : SC(14) = "その他"
        TM(0) = "エラー" : TM(1) = "朝" : TM(2) = "１" : TM(3) = "２" : TM(4) = "３" : TM(5) = "４" : TM(6) = "昼" : TM(7) = "５" : TM(8) = "６" : TM(9) = "７" : TM(10) = "８" : TM(11) = "放"
        ' Quoting is off in the parsers below, so a field holding a comma is split in two, and
        ' quote characters stay in the text.
        mcode = "SHIFT_JIS" 'JISデーターを書き込む場合のコードの指定
        'アクセスしたいテキストファイルのパスを指定
        Dim path As String = CurDir() & "\hkndata\gakdata.csv"
        'csvファイルをShift JISで開く
        Using MyReader As New FileIO.TextFieldParser(path, System.Text.Encoding.GetEncoding(mcode))

            'フィールドが区切り文字で区切られているとする
            MyReader.TextFieldType = FileIO.FieldType.Delimited

            'フィールドを区切る文字を指定（コンマ、タブなど）
            MyReader.SetDelimiters(",")

            'フィールドが"（ダブルクォーテーション）で囲まれているか
            '文字列を解析する時に無視する
            MyReader.HasFieldsEnclosedInQuotes = False
            ' tx3 is the field index and tx4 the row index. tx3 is raised before the store, which
            ' puts the first field of each row at GNM(1, row) and leaves GNM(0, row) empty.
            Dim tx3 As Integer = 0, tx4 As Integer = 0
            ' A fourth row or an eighth field runs past GNM's bounds and throws, which ends the
            ' Load handler at that point.
            While Not MyReader.EndOfData '1行ずつ読み込む

                Dim currentRow As String() = MyReader.ReadFields

                For Each str As String In currentRow '読み込む行を一つ一つ読み込む

                    tx3 += 1
                    GNM(tx3, tx4) = str
                Next
                tx3 = 0
                tx4 += 1
            End While
        End Using
        ' VB compares a Nothing string as "", so an unfilled GNM(1, 1) also passes this test. Only
        ' the exact text "0" keeps Syukei, Correct and Syokika disabled and Button3 visible.
        If GNM(1, 1) <> "0" Then
            Syukei.Enabled = True
            Correct.Enabled = True
            Syokika.Enabled = True
            Button3.Visible = False
        End If
        ' smp = 0 makes Yomi read the per-grade files rather than the sample pair.
        smp = 0
    End Sub
#End Region
    Private Sub Endd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Endd.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Loads the names and KS data of grade gnbg, then rebuilds the class picker for it. It shows
    ''' the "obj"-tagged controls, hides every pupil label, and shows class buttons 1 to kmsu(gnbg)
    ''' captioned from row 0 of the name file. It ends with kmbg = 0 and Kumi0 checked, so that
    ''' Nmhyoji runs on the first click of any class button. gnbg must already be set to 1–6 by a
    ''' Gakunen handler.
    ''' </summary>
    Private Sub Yomi()

        Dim pathK, pathN As String
        ' For example, gnbg = 2 reads namedata2.csv and ksudata2.csv. A nonzero smp switches to
        ' sample.csv and ksudatas.csv whatever the grade.
        If smp = 0 Then
            pathN = CurDir() & "\hkndata\namedata" + gnbg.ToString + ".csv"
            pathK = CurDir() & "\hkndata\ksudata" + gnbg.ToString + ".csv"
        Else
            pathN = CurDir() & "\hkndata\sample.csv"
            pathK = CurDir() & "\hkndata\ksudatas.csv"
        End If
        'アクセスしたいテキストファイルのパスを指定
        ' Names of the grade read before do not stay past the end of a shorter file.
        Array.Clear(NM, 0, NM.Length)
        'csvファイルをShift JISで開く
        Using MyReader As New FileIO.TextFieldParser(pathN, System.Text.Encoding.GetEncoding(mcode))

            'フィールドが区切り文字で区切られているとする
            MyReader.TextFieldType = FileIO.FieldType.Delimited

            'フィールドを区切る文字を指定（コンマ、タブなど）
            MyReader.SetDelimiters(",")

            'フィールドが"（ダブルクォーテーション）で囲まれているか
            '文字列を解析する時に無視する
            MyReader.HasFieldsEnclosedInQuotes = False
            ' Here the column index starts at 0 and is raised after the store, so field c of row r
            ' lands at NM(c, r), with no shift as in GNM.
            Dim tx3 As Integer = 0, tx4 As Integer = 0
            While Not MyReader.EndOfData '1行ずつ読み込む

                Dim currentRow As String() = MyReader.ReadFields

                For Each str As String In currentRow '読み込む行を一つ一つ読み込む

                    NM(tx3, tx4) = str
                    tx3 += 1
                Next
                tx3 = 0
                tx4 += 1
            End While

        End Using
        '
        Using MyReader As New FileIO.TextFieldParser(pathK, System.Text.Encoding.GetEncoding(mcode))
            'フィールドが区切り文字で区切られているとする
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            'フィールドを区切る文字を指定（コンマ、タブなど）
            MyReader.SetDelimiters(",")
            'フィールドが"（ダブルクォーテーション）で囲まれているか
            '文字列を解析する時に無視する
            MyReader.HasFieldsEnclosedInQuotes = False
            ' Same layout as NM: field c of row r goes to KS(c, r).
            Dim tx5 As Integer = 0, tx6 As Integer = 0
            While Not MyReader.EndOfData '1行ずつ読み込む

                Dim currentRow As String() = MyReader.ReadFields

                For Each str As String In currentRow     '読み込む行を一つ一つ読み込む
                    KS(tx5, tx6) = str
                    tx5 += 1
                Next
                tx5 = 0
                tx6 += 1
            End While

        End Using
        Setlbl.Visible = False
        Dim ctrl As Control
        ' Controls tagged "obj" are made visible again. Gamen does the same, so whichever entry
        ' point runs last leaves them shown.
        For Each ctrl In Me.Controls
            If ctrl.Tag IsNot Nothing AndAlso ctrl.Tag.ToString() = "obj" Then
                ctrl.Visible = True
            End If
        Next
        For t5 As Integer = 1 To 60
            stname(t5).Visible = False
        Next
        Dim t6 As System.Windows.Forms.RadioButton
        ' Each child of Panel1 is cast to RadioButton, so the panel must hold only radio buttons;
        ' any other control type throws InvalidCastException. The same holds for Panel8 here and
        ' for the panels Gamen walks.
        For Each t6 In Me.Panel1.Controls
            t6.BackColor = Color.White
        Next
        Dim t7 As System.Windows.Forms.RadioButton
        ' All class buttons are hidden here so that only the first kmsu(gnbg) are shown again
        ' below. Buttons left over from a grade with more classes stay hidden.
        For Each t7 In Me.Panel8.Controls
            t7.BackColor = Color.White
            t7.Visible = False
        Next
        ' Pink (255, 192, 255) marks the chosen grade after the loop above has turned every button
        ' in Panel1 white.
        If gnbg = 1 Then Gakunen1.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 2 Then Gakunen2.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 3 Then Gakunen3.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 4 Then Gakunen4.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 5 Then Gakunen5.BackColor = Color.FromArgb(255, 192, 255)
        If gnbg = 6 Then Gakunen6.BackColor = Color.FromArgb(255, 192, 255)
        '
        Kumi0.Checked = True
        ' Kumi1 is shown even when kmsu(gnbg) is 0 or less. Each later button needs the count to
        ' reach its number; for example, kmsu = 3 shows Kumi1 to Kumi3 with captions NM(1, 0) to
        ' NM(3, 0).
        Kumi1.Visible = True : Kumi1.Text = NM(1, 0)
        If kmsu(gnbg) >= 2 Then Kumi2.Visible = True : Kumi2.Text = NM(2, 0)
        If kmsu(gnbg) >= 3 Then Kumi3.Visible = True : Kumi3.Text = NM(3, 0)
        If kmsu(gnbg) >= 4 Then Kumi4.Visible = True : Kumi4.Text = NM(4, 0)
        If kmsu(gnbg) >= 5 Then Kumi5.Visible = True : Kumi5.Text = NM(5, 0)
        If kmsu(gnbg) >= 6 Then Kumi6.Visible = True : Kumi6.Text = NM(6, 0)
        If kmsu(gnbg) >= 7 Then Kumi7.Visible = True : Kumi7.Text = NM(7, 0)
        If kmsu(gnbg) >= 8 Then Kumi8.Visible = True : Kumi8.Text = NM(8, 0)
        If kmsu(gnbg) >= 9 Then Kumi9.Visible = True : Kumi9.Text = NM(9, 0)
        If kmsu(gnbg) >= 10 Then Kumi10.Visible = True : Kumi10.Text = NM(10, 0)
        If kmsu(gnbg) >= 11 Then Kumi11.Visible = True : Kumi11.Text = NM(11, 0)
        If kmsu(gnbg) >= 12 Then Kumi12.Visible = True : Kumi12.Text = NM(12, 0)
        If kmsu(gnbg) >= 13 Then Kumi13.Visible = True : Kumi13.Text = NM(13, 0)
        If kmsu(gnbg) >= 14 Then Kumi14.Visible = True : Kumi14.Text = NM(14, 0)
        If kmsu(gnbg) >= 15 Then Kumi15.Visible = True : Kumi15.Text = NM(15, 0)
        If kmsu(gnbg) >= 16 Then Kumi16.Visible = True : Kumi16.Text = NM(16, 0)
        If kmsu(gnbg) >= 17 Then Kumi17.Visible = True : Kumi17.Text = NM(17, 0)
        If kmsu(gnbg) >= 18 Then Kumi18.Visible = True : Kumi18.Text = NM(18, 0)
        If kmsu(gnbg) >= 19 Then Kumi19.Visible = True : Kumi19.Text = NM(19, 0)
        If kmsu(gnbg) >= 20 Then Kumi20.Visible = True : Kumi20.Text = NM(20, 0)
        '
        Panel8.Width = 47
        ' Each button takes 22 pixels, plus 25 for the frame. With 4 classes the height is 22 * 4
        ' + 25 = 113. From 11 classes on it stays at 245, the height of 10 buttons, so later
        ' buttons fall outside the visible area.
        If kmsu(gnbg) < 11 Then Panel8.Height = 22 * kmsu(gnbg) + 25 Else Panel8.Height = 245
        For t As Integer = 1 To 60 : stname(t).Visible = False : Next
        Panel8.Visible = True : Label1.Visible = True : Label1.BringToFront()
        Button2.Visible = False
        ' The list is reset to its two prompt lines because no pupil is chosen in the new grade.
        ListBox1.Items.Clear()
        ListBox1.Items.Add("ここに個人の入力データ表示。")
        ListBox1.Items.Add("クリックしてデータ削除。")
        '
        kmbg = 0 : Kumi0.Checked = True
    End Sub

    ''' <summary>
    ''' Rereads gakdata.csv with the same shifted layout as Form1_Load, so changes saved by the
    ''' setup form are picked up. It then either starts first setup or shows the grade buttons.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        smp = 0
        'アクセスしたいテキストファイルのパスを指定
        mcode = "SHIFT_JIS" 'JISデーターを書き込む場合のコードの指定
        ' The path is built from CurDir(), so the data folder follows the process working
        ' directory and not the executable's location.
        Dim path As String = CurDir() & "\hkndata\gakdata.csv"
        'csvファイルをShift JISで開く
        Using MyReader As New FileIO.TextFieldParser(path, System.Text.Encoding.GetEncoding(mcode))
            'フィールドが区切り文字で区切られているとする
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            'フィールドを区切る文字を指定（コンマ、タブなど）
            MyReader.SetDelimiters(",")
            'フィールドが"（ダブルクォーテーション）で囲まれているか
            '文字列を解析する時に無視する
            MyReader.HasFieldsEnclosedInQuotes = False
            Dim tx3 As Integer = 0, tx4 As Integer = 0
            While Not MyReader.EndOfData '1行ずつ読み込む
                Dim currentRow As String() = MyReader.ReadFields
                For Each str As String In currentRow '読み込む行を一つ一つ読み込む
                    tx3 += 1
                    GNM(tx3, tx4) = str
                Next
                tx3 = 0
                tx4 += 1
            End While
        End Using

        ' On OK, Form3 opens modally and the method returns after it closes, leaving this screen
        ' untouched. On Cancel, nothing else happens.
        If GNM(1, 1) = "0" Then
            If MessageBox.Show("学年名、クラス名、名前を入力します。", _
            "初期設定", MessageBoxButtons.OKCancel, _
            MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.OK Then
                clp = 0
                Dim ff As New Form3()
                ff.ShowDialog(Me)
                Exit Sub
            End If
        Else
            ' gnsu ends as the highest i whose name is not "nul", not as a count. A "nul" grade
            ' between used ones still leaves the later grades shown. Int32.Parse throws if a used
            ' grade's class count is not a whole number.
            gnsu = 0
            For i As Integer = 1 To 6
                If GNM(i, 0) <> "nul" Then
                    gnsu = i : kmsu(i) = Int32.Parse(GNM(i, 1))
                End If
            Next
            ' All six captions are set even for unused grades. Gamen hides the buttons above gnsu.
            Gakunen1.Text = GNM(1, 0) : Gakunen2.Text = GNM(2, 0) : Gakunen3.Text = GNM(3, 0) : Gakunen4.Text = GNM(4, 0) : Gakunen5.Text = GNM(5, 0) : Gakunen6.Text = GNM(6, 0)
            Gamen()
        End If
    End Sub

    '学年ボタン、選択パネル、一覧の入力画面を出す。
    Private Sub Gamen()
        '========================================================================================================操作ボタンの入力初期設定===========================================================
        Panel1.Visible = False : Panel2.Visible = False : Panel3.Visible = False : Panel4.Visible = False : Panel5.Visible = False : Panel6.Visible = False : Panel8.Visible = False : Panel9.Visible = False : Button1.Visible = False : Button2.Visible = False : ListBox1.Visible = False : Setlbl.Visible = False
        ' Resets the whole input screen before the grade buttons are shown. Afterwards only Panel1
        ' and the "obj"-tagged controls are visible, all pickers are white, and no grade, class,
        ' time or day is chosen.
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            If ctrl.Tag IsNot Nothing AndAlso ctrl.Tag.ToString() = "obj" Then
                ctrl.Visible = True
            End If
        Next
        For t2 As Integer = 1 To 60 : stname(t2).Visible = False : Next
        Dim t3 As System.Windows.Forms.RadioButton
        For Each t3 In Me.Panel1.Controls : t3.BackColor = Color.White : Next
        Dim t4 As System.Windows.Forms.RadioButton
        For Each t4 In Me.Panel2.Controls : t4.BackColor = Color.White : Next
        Dim t5 As System.Windows.Forms.RadioButton
        For Each t5 In Me.Panel3.Controls : t5.BackColor = Color.White : Next
        Dim t6 As System.Windows.Forms.RadioButton
        For Each t6 In Me.Panel6.Controls : t6.BackColor = Color.White : Next
        ' hiname and tkname are indexed from 1, so their slot 0 labels keep their colour.
        For t7 As Integer = 1 To 31 : hiname(t7).BackColor = Color.White : Next
        For k As Integer = 1 To 12 : tkname(k).BackColor = Color.White : Next

        ' Zeroing the selection indices makes the first click on any grade button pass the gnbg <>
        ' n guard, so Yomi always runs.
        gnbg = 0 : jibg = 0 : skbg = 0 : sybg = 0 : tkbg = 0 : hibg = 0
        ' Jigen0, Skan0, Syoti0 and Gakunen0 are checked so that no visible choice stays checked
        ' in those groups.
        Jigen0.Checked = True : Skan0.Checked = True : Syoti0.Checked = True : Button1.ForeColor = Color.Silver
        Gakunen0.Checked = True : Syukei.Enabled = True : Correct.Enabled = True : Syokika.Enabled = True
        GnLbl.Visible = True : GnLbl.BringToFront()
        Panel1.Visible = True : Gakunen1.Visible = True : Gakunen2.Visible = False : Gakunen3.Visible = False : Gakunen4.Visible = False : Gakunen5.Visible = False : Gakunen6.Visible = False
        Label1.Visible = False
        If gnsu >= 2 Then Gakunen2.Visible = True
        If gnsu >= 3 Then Gakunen3.Visible = True
        If gnsu >= 4 Then Gakunen4.Visible = True
        If gnsu >= 5 Then Gakunen5.Visible = True
        If gnsu >= 6 Then Gakunen6.Visible = True
        ' Same 22-pixel-per-button rule as Panel8 but with no cap. For example, gnsu = 3 gives 22
        ' * 3 + 25 = 91.
        Panel1.Height = 22 * gnsu + 25
        PictureBox1.Visible = False
        Button3.Visible = False
    End Sub

    ''' <summary>
    ''' Each grade handler reloads only when the grade actually changes. A second click on the shown
    ''' grade keeps the current class and pupil view instead of resetting it through Yomi.
    ''' </summary>
    Private Sub Gakunen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gakunen1.Click
        If gnbg <> 1 Then
            gnbg = 1 : Yomi()
        End If
    End Sub

    Private Sub Gakunen2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gakunen2.Click
        If gnbg <> 2 Then
            gnbg = 2 : Yomi()
        End If
    End Sub

    Private Sub Gakunen3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gakunen3.Click
        If gnbg <> 3 Then
            gnbg = 3 : Yomi()
        End If
    End Sub

    Private Sub Gakunen4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gakunen4.Click
        If gnbg <> 4 Then
            gnbg = 4 : Yomi()
        End If
    End Sub

    Private Sub Gakunen5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gakunen5.Click
        If gnbg <> 5 Then
            gnbg = 5 : Yomi()
        End If
    End Sub

    Private Sub Gakunen6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gakunen6.Click
        If gnbg <> 6 Then
            gnbg = 6 : Yomi()
        End If
    End Sub

    ''' <summary>
    ''' Each class handler redraws the pupil list only when the class changes. Yomi sets kmbg to 0,
    ''' so after a grade change the first class click always passes.
    ''' </summary>
    Private Sub Kumi1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi1.Click
        If kmbg <> 1 Then
            kmbg = 1 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi2.Click
        If kmbg <> 2 Then
            kmbg = 2 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi3.Click
        If kmbg <> 3 Then
            kmbg = 3 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi4.Click
        If kmbg <> 4 Then
            kmbg = 4 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi5.Click
        If kmbg <> 5 Then
            kmbg = 5 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi6.Click
        If kmbg <> 6 Then
            kmbg = 6 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi7.Click
        If kmbg <> 7 Then
            kmbg = 7 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi8.Click
        If kmbg <> 8 Then
            kmbg = 8 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi9.Click
        If kmbg <> 9 Then
            kmbg = 9 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi10.Click
        If kmbg <> 10 Then
            kmbg = 10 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi11.Click
        If kmbg <> 11 Then
            kmbg = 11 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi12.Click
        If kmbg <> 12 Then
            kmbg = 12 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi13.Click
        If kmbg <> 13 Then
            kmbg = 13 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi14.Click
        If kmbg <> 14 Then
            kmbg = 14 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi15.Click
        If kmbg <> 15 Then
            kmbg = 15 : Nmhyoji()
        End If
    End Sub
    Private Sub Kumi16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi16.Click
        If kmbg <> 16 Then
            kmbg = 16 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi17.Click
        If kmbg <> 17 Then
            kmbg = 17 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi18.Click
        If kmbg <> 18 Then
            kmbg = 18 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi19.Click
        If kmbg <> 19 Then
            kmbg = 19 : Nmhyoji()
        End If
    End Sub

    Private Sub Kumi20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kumi20.Click
        If kmbg <> 20 Then
            kmbg = 20 : Nmhyoji()
        End If
    End Sub
    ''' <summary>
    ''' Shows the pupils of class kmbg in the current grade from column kmbg of NM and pink-marks
    ''' its class button. It sets stsu to the highest number holding a name and clears the pupil
    ''' choice. It depends on Yomi having filled NM for the grade.
    ''' </summary>
    Private Sub Nmhyoji()
        ' kmbg = 0 means no class is chosen. In that case the pupil labels are left as Yomi set
        ' them, all hidden.
        If kmbg = 0 Then Exit Sub
        Setlbl.Visible = False
        Dim t7 As System.Windows.Forms.RadioButton
        For Each t7 In Me.Panel8.Controls
            t7.BackColor = Color.White
        Next
        If kmbg = 1 Then Kumi1.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 2 Then Kumi2.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 3 Then Kumi3.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 4 Then Kumi4.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 5 Then Kumi5.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 6 Then Kumi6.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 7 Then Kumi7.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 8 Then Kumi8.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 9 Then Kumi9.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 10 Then Kumi10.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 11 Then Kumi11.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 12 Then Kumi12.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 13 Then Kumi13.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 14 Then Kumi14.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 15 Then Kumi15.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 16 Then Kumi16.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 17 Then Kumi17.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 18 Then Kumi18.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 19 Then Kumi19.BackColor = Color.FromArgb(255, 192, 255)
        If kmbg = 20 Then Kumi20.BackColor = Color.FromArgb(255, 192, 255)
        '==========================================================================================================================
        stsu = 0
        ' No pupil of the new class is chosen yet.
        stbg = 0
        ' The scan runs downward from 60 and stops at the first cell that is neither empty nor a
        ' single space. VB treats a Nothing string as "" here, so cells cleared by Yomi count as
        ' blank. If names sit at 1 to 35 with a gap at 12, stsu becomes 35.
        For t As Integer = 60 To 1 Step -1
            If NM(kmbg, t) <> "" And NM(kmbg, t) <> " " Then stsu = t : Exit For
        Next
        ' A class with no names hides every label, as stsu is 0.
        For t As Integer = 1 To 60
            ' Blank numbers below stsu are hidden too. In the example with a gap at 12, labels
            ' 1–11 and 13–35 show and label 12 stays hidden. Labels 31 to 60 can show in this way,
            ' while handlers for Nam1 to Nam30 appear in this part.
            If t <= stsu And NM(kmbg, t) <> "" And NM(kmbg, t) <> " " Then
                ' The number is padded on the left to two characters, so number 7 with a name
                ' reads " 7 " followed by the name, and number 23 reads "23 " followed by the
                ' name.
                stname(t).Visible = True : stname(t).BackColor = Color.White : stname(t).Text = t.ToString.PadLeft(2, " "c) + " " + NM(kmbg, t)
            Else
                stname(t).Visible = False
            End If
        Next
        ' Button2 is hidden and the list returns to its two prompt lines because stbg was just
        ' cleared.
        Button2.Visible = False
        ListBox1.Items.Clear()
        ListBox1.Items.Add("ここに個人の入力データ表示。")
        ListBox1.Items.Add("クリックしてデータ削除。")
    End Sub

#Region "生徒名番号の選択"
    ''' <summary>
    ''' Each pupil handler stores the clicked label's number in stbg, which matches its index in
    ''' stname, and then hands over to Nmsitei. Unlike the grade and class handlers, there is no
    ''' change guard, so clicking the same pupil again calls Nmsitei again.
    ''' </summary>
    Private Sub Nam1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam1.Click
        stbg = 1 : Nmsitei()
    End Sub

    Private Sub Nam2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam2.Click
        stbg = 2 : Nmsitei()
    End Sub

    Private Sub Nam3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam3.Click
        stbg = 3 : Nmsitei()
    End Sub

    Private Sub Nam4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam4.Click
        stbg = 4 : Nmsitei()
    End Sub

    Private Sub Nam5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam5.Click
        stbg = 5 : Nmsitei()
    End Sub

    Private Sub Nam6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam6.Click
        stbg = 6 : Nmsitei()
    End Sub

    Private Sub Nam7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam7.Click
        stbg = 7 : Nmsitei()
    End Sub

    Private Sub Nam8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam8.Click
        stbg = 8 : Nmsitei()
    End Sub

    Private Sub Nam9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam9.Click
        stbg = 9 : Nmsitei()
    End Sub

    Private Sub Nam10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam10.Click
        stbg = 10 : Nmsitei()
    End Sub

    Private Sub Nam11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam11.Click
        stbg = 11 : Nmsitei()
    End Sub

    Private Sub Nam12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam12.Click
        stbg = 12 : Nmsitei()
    End Sub

    Private Sub Nam13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam13.Click
        stbg = 13 : Nmsitei()
    End Sub

    Private Sub Nam14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam14.Click
        stbg = 14 : Nmsitei()
    End Sub

    Private Sub Nam15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam15.Click
        stbg = 15 : Nmsitei()
    End Sub

    Private Sub Nam16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam16.Click
        stbg = 16 : Nmsitei()
    End Sub

    Private Sub Nam17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam17.Click
        stbg = 17 : Nmsitei()
    End Sub

    Private Sub Nam18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam18.Click
        stbg = 18 : Nmsitei()
    End Sub

    Private Sub Nam19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam19.Click
        stbg = 19 : Nmsitei()
    End Sub

    Private Sub Nam20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam20.Click
        stbg = 20 : Nmsitei()
    End Sub

    Private Sub Nam21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam21.Click
        stbg = 21 : Nmsitei()
    End Sub

    Private Sub Nam22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam22.Click
        stbg = 22 : Nmsitei()
    End Sub

    Private Sub Nam23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam23.Click
        stbg = 23 : Nmsitei()
    End Sub

    Private Sub Nam24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam24.Click
        stbg = 24 : Nmsitei()
    End Sub

    Private Sub Nam25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam25.Click
        stbg = 25 : Nmsitei()
    End Sub

    Private Sub Nam26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam26.Click
        stbg = 26 : Nmsitei()
    End Sub

    Private Sub Nam27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam27.Click
        stbg = 27 : Nmsitei()
    End Sub

    Private Sub Nam28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam28.Click
        stbg = 28 : Nmsitei()
    End Sub

    Private Sub Nam29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam29.Click
        stbg = 29 : Nmsitei()
    End Sub

    Private Sub Nam30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nam30.Click
        stbg = 30 : Nmsitei()
    End Sub
#End Region

End Class
