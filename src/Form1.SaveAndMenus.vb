Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
   Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Each unchosen item adds its label to mis. If anything is missing, the message and warning
    ''' sound are shown and nothing is saved.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click     'ＯＫ、来室データを保存。
        Dim mis As String = ""
        If kmbg = 0 Then mis &= "クラス "
        If stbg = 0 Then mis &= "名前 "
        If tkbg = 0 Then mis &= "月 "
        If hibg = 0 Then mis &= "日 "
        If jibg = 0 Then mis &= "時限 "
        If skbg = 0 Then mis &= "疾病 "
        If sybg = 0 Then mis &= "処置 "
        If mis <> "" Then
            Otosetlbl(mis & "が未選択!!", "bu.wav")
            Exit Sub
        End If
        Nmsitei()                                   '生徒のデータを読み直す。
        ' The new record goes in the slot after the pupil's current count. For example, a count of
        ' "3" stores it in KDT(4). Integer.Parse throws if the count cell is Nothing or not
        ' numeric.
        Dim ksu As Integer = Integer.Parse(KS(kmbg, stbg)) + 1
        '月・日・時限・疾病・処置を2桁ずつ、10桁で1件。
        KDT(ksu) = tkbg.ToString("00") & hibg.ToString("00") & jibg.ToString("00") & skbg.ToString("00") & sybg.ToString("00")
        Kakikomi(ksu)
        Otosetlbl("保存しました!!", "poi.wav")
    End Sub

    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click     '削除するデータを選ぶ。
        ' Button2_Click takes the index kept here and treats list row idx as record idx.
        idx = ListBox1.SelectedIndex
        ' 0行目は名前。生徒を選んでいない時の案内や、書き込みエラーの行は選べない。
        Button2.Visible = kmbg > 0 AndAlso stbg > 0 AndAlso idx > 0 AndAlso ListBox1.Items(0).ToString = NM(kmbg, stbg) AndAlso idx <= Integer.Parse(KS(kmbg, stbg))
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click     '削除。
        ' The loop shifts later records down over the chosen one. For example, with a count of 5
        ' and idx 2, KDT(2) to KDT(4) take KDT(3) to KDT(5), and only the first 4 records are
        ' written.
        Dim ksu As Integer = Integer.Parse(KS(kmbg, stbg)) - 1
        For n = idx To ksu
            KDT(n) = KDT(n + 1)
        Next
        Kakikomi(ksu)
        Otosetlbl("削除しました!!", "shu.wav")
    End Sub

    ''' <summary>
    ''' Writes the pupil's first ksu records to the pupil's file and ksu as the pupil's count to the
    ''' counts file that Yomi read, then shows the list again.
    ''' </summary>
    Private Sub Kakikomi(ByVal ksu As Integer)
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(mcode)
        Dim wrt As String = ""
        ' The records are joined with commas on one line, so a count of 0 writes an empty line.
        For n = 1 To ksu
            wrt += KDT(n)
            If n < ksu Then wrt += ","
        Next
        ' The file is overwritten, not appended. For example, grade 2, class 3, seat 15 gives
        ' s20315.csv.
        Dim sw As New System.IO.StreamWriter(CurDir() & "\hkndata\kjndata\s" & gnbg.ToString & kmbg.ToString("00") & stbg.ToString("00") & ".csv", False, enc)
        sw.WriteLine(wrt)
        sw.Close()
        KS(kmbg, stbg) = ksu.ToString
        Dim pathK As String
        If smp = 0 Then pathK = CurDir() & "\hkndata\ksudata" + gnbg.ToString + ".csv" Else pathK = CurDir() & "\hkndata\ksudatas.csv"
        sw = New System.IO.StreamWriter(pathK, False, enc)
        ' The whole counts file is rebuilt from KS: rows 0 to 60 and columns 0 to kmsu(gnbg). For
        ' example, 3 classes gives 4 fields per line. Cells beyond these bounds are not written
        ' back, and Nothing cells become empty fields.
        For r As Integer = 0 To 60
            wrt = ""
            For c As Integer = 0 To kmsu(gnbg)
                wrt += KS(c, r)
                If c < kmsu(gnbg) Then wrt += ","
            Next
            sw.WriteLine(wrt)
        Next
        sw.Close()
        Button2.Visible = False
        Nmsitei()
    End Sub

    Private Sub Otosetlbl(ByVal txt As String, ByVal wav As String)
        Setlbl.Text = txt
        Setlbl.Visible = True
        Setlbl.BringToFront()
        ' The player is kept in a form field and Play returns at once. The sound file must exist
        ' in maindata.
        player = New System.Media.SoundPlayer(CurDir() & "\maindata\" & wav)
        player.Play()
    End Sub

    Private Sub Panel8_Narrow(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.MouseEnter, Panel3.MouseEnter, Panel4.MouseEnter, Panel5.MouseEnter, Panel6.MouseEnter
        ' Yomi uses the same width, so the class panel returns to its narrow size when the pointer
        ' moves to these controls.
        Panel8.Width = 47
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click     'サンプル名簿で試す。
        ' smp = 1 makes Yomi and Kakikomi use sample.csv and ksudatas.csv in place of the
        ' per-grade files. Here the screen is fixed at one grade with two classes.
        smp = 1
        gnsu = 1 : kmsu(1) = 2 : Gakunen1.Text = "１年"
        Gamen()
        Correct.Enabled = False : Syokika.Enabled = False
    End Sub

    Private Sub Syukei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Syukei.Click
        Dim f2 As New Form2()
        f2.ShowDialog(Me)
    End Sub

    Private Sub Correct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Correct.Click
        clp = 3
        Dim ff As New Form3()
        ff.ShowDialog(Me)
        PictureBox1_Click(sender, e)                '訂正した学年名、クラス名を読み直す。
    End Sub

    Private Sub Syokika_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Syokika.Click
        If MessageBox.Show("これまでに入力したデータがすべて消えます。" & vbCrLf & "初期設定をやり直しますか？", _
        "データ初期化", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.OK Then
            clp = 0
            Dim ff As New Form3()
            ff.ShowDialog(Me)
            ' 初期設定前の画面に戻してから、設定済みならば新しい設定で入力画面を出す。
            Syukei.Enabled = False : Correct.Enabled = False : Syokika.Enabled = False
            PictureBox1.Visible = True : PictureBox1.BringToFront() : MenuStrip1.BringToFront()
            Button3.Visible = True : Button3.BringToFront()
            ' Form1_Load reads gakdata.csv into GNM again and sets smp back to 0. GNM is not
            ' cleared first, so cells the new file does not reach keep their old values.
            Form1_Load(sender, e)
            If GNM(1, 1) <> "0" Then PictureBox1_Click(sender, e)
        End If
    End Sub

    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help.Click
        System.Diagnostics.Process.Start(CurDir() + "\maindata\manual.html")
    End Sub
End Class
