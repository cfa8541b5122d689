Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Student buttons here start at 31; stbg is both the label index and the second index into NM
    ''' and KS, so each number must match that student's position in those arrays.
    ''' </summary>
    Private Sub Nam31_Click(sender As Object, e As EventArgs) Handles Nam31.Click
        ' stbg has to be set before the call, because Nmsitei reads it for the label highlight,
        ' the NM and KS lookups and the file name.
        stbg = 31
        Nmsitei()
    End Sub

    Private Sub Nam32_Click(sender As Object, e As EventArgs) Handles Nam32.Click
        ' Clicking a student who is already chosen runs the whole routine again. The list is
        ' cleared and rebuilt, and the file is read again if KS still holds a nonzero count.
        stbg = 32
        Nmsitei()
    End Sub

    Private Sub Nam33_Click(sender As Object, e As EventArgs) Handles Nam33.Click
        stbg = 33
        Nmsitei()
    End Sub

    Private Sub Nam34_Click(sender As Object, e As EventArgs) Handles Nam34.Click
        stbg = 34
        Nmsitei()
    End Sub

    Private Sub Nam35_Click(sender As Object, e As EventArgs) Handles Nam35.Click
        stbg = 35
        Nmsitei()
    End Sub

    Private Sub Nam36_Click(sender As Object, e As EventArgs) Handles Nam36.Click
        stbg = 36
        Nmsitei()
    End Sub

    Private Sub Nam37_Click(sender As Object, e As EventArgs) Handles Nam37.Click
        stbg = 37
        Nmsitei()
    End Sub

    Private Sub Nam38_Click(sender As Object, e As EventArgs) Handles Nam38.Click
        stbg = 38
        Nmsitei()
    End Sub

    Private Sub Nam39_Click(sender As Object, e As EventArgs) Handles Nam39.Click
        stbg = 39
        Nmsitei()
    End Sub

    Private Sub Nam40_Click(sender As Object, e As EventArgs) Handles Nam40.Click
        ' Each handler differs only in the number it stores. A copy for a new student needs both
        ' its Handles clause and this value changed to the same number.
        stbg = 40
        Nmsitei()
    End Sub

    Private Sub Nam41_Click(sender As Object, e As EventArgs) Handles Nam41.Click
        stbg = 41
        Nmsitei()
    End Sub

    Private Sub Nam42_Click(sender As Object, e As EventArgs) Handles Nam42.Click
        stbg = 42
        Nmsitei()
    End Sub

    Private Sub Nam43_Click(sender As Object, e As EventArgs) Handles Nam43.Click
        stbg = 43
        Nmsitei()
    End Sub

    Private Sub Nam44_Click(sender As Object, e As EventArgs) Handles Nam44.Click
        stbg = 44
        Nmsitei()
    End Sub

    Private Sub Nam45_Click(sender As Object, e As EventArgs) Handles Nam45.Click
        stbg = 45
        Nmsitei()
    End Sub

    Private Sub Nam46_Click(sender As Object, e As EventArgs) Handles Nam46.Click
        stbg = 46
        Nmsitei()
    End Sub

    Private Sub Nam47_Click(sender As Object, e As EventArgs) Handles Nam47.Click
        stbg = 47
        Nmsitei()
    End Sub

    Private Sub Nam48_Click(sender As Object, e As EventArgs) Handles Nam48.Click
        stbg = 48
        Nmsitei()
    End Sub

    Private Sub Nam49_Click(sender As Object, e As EventArgs) Handles Nam49.Click
        stbg = 49
        Nmsitei()
    End Sub

    Private Sub Nam50_Click(sender As Object, e As EventArgs) Handles Nam50.Click
        stbg = 50
        Nmsitei()
    End Sub

    Private Sub Nam51_Click(sender As Object, e As EventArgs) Handles Nam51.Click
        stbg = 51
        Nmsitei()
    End Sub

    Private Sub Nam52_Click(sender As Object, e As EventArgs) Handles Nam52.Click
        stbg = 52
        Nmsitei()
    End Sub

    Private Sub Nam53_Click(sender As Object, e As EventArgs) Handles Nam53.Click
        stbg = 53
        Nmsitei()
    End Sub

    Private Sub Nam54_Click(sender As Object, e As EventArgs) Handles Nam54.Click
        stbg = 54
        Nmsitei()
    End Sub

    Private Sub Nam55_Click(sender As Object, e As EventArgs) Handles Nam55.Click
        stbg = 55
        Nmsitei()
    End Sub

    Private Sub Nam56_Click(sender As Object, e As EventArgs) Handles Nam56.Click
        stbg = 56
        Nmsitei()
    End Sub

    Private Sub Nam57_Click(sender As Object, e As EventArgs) Handles Nam57.Click
        stbg = 57
        Nmsitei()
    End Sub

    Private Sub Nam58_Click(sender As Object, e As EventArgs) Handles Nam58.Click
        stbg = 58
        Nmsitei()
    End Sub

    Private Sub Nam59_Click(sender As Object, e As EventArgs) Handles Nam59.Click
        stbg = 59
        Nmsitei()
    End Sub

    Private Sub Nam60_Click(sender As Object, e As EventArgs) Handles Nam60.Click
        ' 60 is the highest number handled here, so NM and KS need a second index of at least 60
        ' for every class that kmbg can hold.
        stbg = 60
        Nmsitei()
    End Sub

    ''' <summary>
    ''' Shows one student's record. It marks the label, puts the name at the top of ListBox1 and
    ''' updates the save button's colour. When KS holds a nonzero count, it reads that student's CSV
    ''' file into KDT and adds one formatted line per stored entry. It reads kmbg and gnbg as well
    ''' as stbg, so those values must already be set for the lookups and the file name to refer to
    ''' this student.
    ''' </summary>
    Private Sub Nmsitei()
        ' Each selection routine in this class hides Setlbl first, so any new choice removes it.
        Setlbl.Visible = False
        ' The reset runs from 1, so index 0 of stname is unused; stname needs a label at every
        ' index up to stsu and at stbg.
        For i = 1 To stsu
            stname(i).BackColor = Color.White
        Next
        ' The pink FromArgb(255, 192, 255) is the highlight colour that every selection routine
        ' here gives the current choice.
        stname(stbg).BackColor = Color.FromArgb(255, 192, 255)
        ListBox1.Items.Clear()
        ' Clearing first keeps the selected student's name as the first item, followed by that
        ' student's saved entries.
        ListBox1.Items.Add(NM(kmbg, stbg))

        ' All seven choices must be above 0 before the save button darkens. These checks only
        ' darken it; none of them sets it back.
        If kmbg > 0 And stbg > 0 And tkbg > 0 And hibg > 0 And jibg > 0 And skbg > 0 And sybg > 0 Then
            ' Only ForeColor changes here; these checks do not touch Button1's Enabled state.
            Button1.ForeColor = Color.Black
        End If

        Dim ksu As Integer
        ' KS stores the count as text; "0" skips the file read entirely and leaves only the name
        ' in the list.
        ksu = Integer.Parse(KS(kmbg, stbg))

        ' A negative count also passes this test. For ksu = -1 the file is still read, but For n =
        ' 1 To -1 runs zero times, so nothing besides the name is listed unless the read fails.
        If ksu <> 0 Then

            ' One Try covers building the path, reading and formatting, so a failure at any of
            ' these steps lands in the same Catch. Lines already added for earlier entries stay in
            ' the list above the error line.
            Try

                Dim str As String = "s"
                ' The name is "s", gnbg unpadded, then class and pupil each padded to two
                ' digits: gnbg=2, kmbg=3, stbg=31 gives "s20331". Values of 100 or more widen
                ' their part of the name.
                str = str & gnbg.ToString

                str = str & kmbg.ToString.PadLeft(2, "0"c) 'クラス
                str = str & stbg.ToString.PadLeft(2, "0"c) '生徒

                ' CurDir is the process's current directory, which can differ from the
                ' executable's folder.
                Dim path As String = CurDir() & "\hkndata\kjndata\" & str & ".csv"

                ' i counts fields across the whole file, not per row. KDT is not cleared here, so
                ' ksu must not exceed this file's field count, or the loop below reads slots left
                ' from an earlier student's file.
                Dim i As Integer = 0

                Dim textFields As String
                ' An encoding name that Encoding.GetEncoding does not know throws here, inside the
                ' Try.
                Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(path, System.Text.Encoding.GetEncoding(mcode))
                    ' Each comma-separated field is one complete entry, so a row may carry one
                    ' entry or several.
                    parser.TextFieldType = FileIO.FieldType.Delimited
                    parser.SetDelimiters(",")
                    ' Quotes stay part of the field text, so a quoted field fails the digit parse
                    ' below.
                    parser.HasFieldsEnclosedInQuotes = False

                    ' A file with no lines leaves i at 0 and KDT untouched, yet the display loop
                    ' still reads ksu slots of KDT.
                    While Not parser.EndOfData
                        ' ReadFields also advances the parser, which is what eventually sets
                        ' EndOfData and ends the While.
                        Dim CurrentRow() As String = parser.ReadFields
                        For Each textFields In CurrentRow
                            ' After both loops, i holds the file's total field count, but only ksu
                            ' decides how many entries are formatted.
                            i = i + 1
                            ' i is bumped before the store, so fields fill KDT from index 1,
                            ' across all rows in file order, to match the 1-based loop below. KDT
                            ' must be large enough for every field in the file.
                            KDT(i) = textFields '配列にスプリットした値をすべて入れる
                        Next
                    End While
                End Using

                ' The stored count, not the file length, decides how many fields are shown; only
                ' KDT(1) to KDT(ksu) are read.
                For n = 1 To ksu

                    ' Each of these is assigned from the entry before it is used, so no value
                    ' carries from one entry to the next.
                    Dim tk As Integer '月
                    Dim hi As Integer '日
                    Dim ji As Integer '時限
                    Dim sk As Integer '疾病
                    Dim sy As Integer '処置

                    ' Each field is a fixed-width digit string read by 1-based position: 1-2 month,
                    ' 3-4 day, 5-6 period, 7-8 illness, 9-10 treatment. A field shorter
                    ' than 10 characters or holding non-digits throws and ends in the Catch.
                    tk = Integer.Parse(Strings.Left(KDT(n), 2)) '月
                    hi = Integer.Parse(Mid(KDT(n), 3, 2)) '日
                    ji = Integer.Parse(Mid(KDT(n), 5, 2)) '時限
                    sk = Integer.Parse(Mid(KDT(n), 7, 2)) '疾病
                    ' Positions 9 and 10 are the last ones read, so any characters after the tenth
                    ' are ignored.
                    sy = Integer.Parse(Mid(KDT(n), 9, 2)) '処置

                    ' For the field "0415030712" this gives tk=4, hi=15, ji=3, sk=7, sy=12, shown
                    ' as "4/15[" & TM(3) & "] " & SP(7) & " (" & SC(12) & ")". TM, SP and SC need
                    ' an entry at every code a file can hold.
                    ListBox1.Items.Add(tk.ToString & "/" & hi.ToString & "[" & TM(ji) & "] " & SP(sk) & " (" & SC(sy) & ")")
                Next

            Catch ex As Exception
                ' Zeroing the saved count makes later clicks on this student skip the file read,
                ' so a missing or unreadable file is reported once and afterwards the list shows
                ' only the name.
                KS(kmbg, stbg) = "0"
                ' This line goes below the name and any entries formatted before the failure.
                ListBox1.Items.Add("書き込みエラー!!")
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Month handlers set tkbg and call Tukisitei. Only months 2, 4, 6, 9 and 11 add lines
    ''' afterwards to hide days.
    ''' </summary>
    Private Sub Tuki1_Click(sender As Object, e As EventArgs) Handles Tuki1.Click
        tkbg = 1
        Tukisitei()
    End Sub

    Private Sub Tuki2_Click(sender As Object, e As EventArgs) Handles Tuki2.Click
        tkbg = 2
        Tukisitei()
        ' Tukisitei shows days 30 and 31 again, so hiding them must come after that call; in the
        ' other order they would stay visible.
        hiname(30).Visible = False
        ' Day 29 is left visible for this month; only 30 and 31 are hidden.
        hiname(31).Visible = False
    End Sub

    Private Sub Tuki3_Click(sender As Object, e As EventArgs) Handles Tuki3.Click
        ' Months 1, 3, 5, 7, 8, 10 and 12 hide nothing, so days 30 and 31 stay visible as
        ' Tukisitei left them.
        tkbg = 3
        Tukisitei()
    End Sub

    Private Sub Tuki4_Click(sender As Object, e As EventArgs) Handles Tuki4.Click
        tkbg = 4
        Tukisitei()
        ' Thirty-day months hide only day 31.
        hiname(31).Visible = False
    End Sub

    Private Sub Tuki5_Click(sender As Object, e As EventArgs) Handles Tuki5.Click
        tkbg = 5
        Tukisitei()
    End Sub

    Private Sub Tuki6_Click(sender As Object, e As EventArgs) Handles Tuki6.Click
        tkbg = 6
        Tukisitei()
        ' This is the same single-day hide as months 4, 9 and 11.
        hiname(31).Visible = False
    End Sub

    Private Sub Tuki7_Click(sender As Object, e As EventArgs) Handles Tuki7.Click
        tkbg = 7
        Tukisitei()
    End Sub

    Private Sub Tuki8_Click(sender As Object, e As EventArgs) Handles Tuki8.Click
        tkbg = 8
        Tukisitei()
    End Sub

    Private Sub Tuki9_Click(sender As Object, e As EventArgs) Handles Tuki9.Click
        tkbg = 9
        Tukisitei()
        hiname(31).Visible = False
    End Sub

    Private Sub Tuki10_Click(sender As Object, e As EventArgs) Handles Tuki10.Click
        tkbg = 10
        Tukisitei()
    End Sub

    Private Sub Tuki11_Click(sender As Object, e As EventArgs) Handles Tuki11.Click
        tkbg = 11
        Tukisitei()
        hiname(31).Visible = False
    End Sub

    Private Sub Tuki12_Click(sender As Object, e As EventArgs) Handles Tuki12.Click
        tkbg = 12
        Tukisitei()
    End Sub

    ''' <summary>
    ''' Resets the day grid whenever a month is chosen. All 31 day labels turn white and hibg drops
    ''' to 0. Then the chosen month is highlighted, and days 30 and 31 are shown for the calling
    ''' handler to hide again.
    ''' </summary>
    Private Sub Tukisitei()
        Setlbl.Visible = False
        ' hiname needs a label at each index from 1 to 31; index 0 is never touched.
        For i = 1 To 31
            hiname(i).BackColor = Color.White
        Next
        ' Changing month drops the chosen day, so the save check fails until a day is picked
        ' again; otherwise a day picked earlier could carry into a month where that day is hidden.
        hibg = 0
        ' tkname likewise needs labels at 1 to 12, and tkbg must lie in that range for the
        ' highlight below.
        For i = 1 To 12
            tkname(i).BackColor = Color.White
        Next
        tkname(tkbg).BackColor = Color.FromArgb(255, 192, 255)

        hiname(30).Visible = True
        hiname(31).Visible = True

        ' hibg was set to 0 above, so this test cannot pass here. Picking a month never darkens
        ' Button1, and a day click is needed afterwards.
        If kmbg > 0 And stbg > 0 And tkbg > 0 And hibg > 0 And jibg > 0 And skbg > 0 And sybg > 0 Then
            Button1.ForeColor = Color.Black
        End If

        ' The list is emptied only while no student is chosen; once one is, the student's entries
        ' stay on screen through these other choices.
        If stbg = 0 Then ListBox1.Items.Clear()
    End Sub

    ''' <summary>
    ''' Highlights one day without touching the month. tkbg and the month colours stay as they are,
    ''' so the chosen month is kept while the day changes.
    ''' </summary>
    Private Sub Hisitei()
        Setlbl.Visible = False
        For i = 1 To 31
            hiname(i).BackColor = Color.White
        Next
        ' Every caller sets hibg to a value from 1 to 31 before this runs.
        hiname(hibg).BackColor = Color.FromArgb(255, 192, 255)

        ' After a month click, this is the first of the seven-part checks that can pass again,
        ' because only a day click raises hibg above 0.
        If kmbg > 0 And stbg > 0 And tkbg > 0 And hibg > 0 And jibg > 0 And skbg > 0 And sybg > 0 Then
            Button1.ForeColor = Color.Black
        End If

        If stbg = 0 Then ListBox1.Items.Clear()

    End Sub

    ''' <summary>
    ''' Day handlers only store the day. A day hidden by the month handlers cannot be clicked, so
    ''' hibg comes from a day the current month shows.
    ''' </summary>
    Private Sub Hi1_Click(sender As Object, e As EventArgs) Handles Hi1.Click
        hibg = 1
        Hisitei()
    End Sub

    Private Sub Hi2_Click(sender As Object, e As EventArgs) Handles Hi2.Click
        hibg = 2
        Hisitei()
    End Sub

    Private Sub Hi3_Click(sender As Object, e As EventArgs) Handles Hi3.Click
        hibg = 3
        Hisitei()
    End Sub

    Private Sub Hi4_Click(sender As Object, e As EventArgs) Handles Hi4.Click
        hibg = 4
        Hisitei()
    End Sub

    Private Sub Hi5_Click(sender As Object, e As EventArgs) Handles Hi5.Click
        hibg = 5
        Hisitei()
    End Sub

    Private Sub Hi6_Click(sender As Object, e As EventArgs) Handles Hi6.Click
        hibg = 6
        Hisitei()
    End Sub

    Private Sub Hi7_Click(sender As Object, e As EventArgs) Handles Hi7.Click
        hibg = 7
        Hisitei()
    End Sub

    Private Sub Hi8_Click(sender As Object, e As EventArgs) Handles Hi8.Click
        hibg = 8
        Hisitei()
    End Sub

    Private Sub Hi9_Click(sender As Object, e As EventArgs) Handles Hi9.Click
        hibg = 9
        Hisitei()
    End Sub

    Private Sub Hi10_Click(sender As Object, e As EventArgs) Handles Hi10.Click
        hibg = 10
        Hisitei()
    End Sub

    Private Sub Hi11_Click(sender As Object, e As EventArgs) Handles Hi11.Click
        hibg = 11
        Hisitei()
    End Sub

    Private Sub Hi12_Click(sender As Object, e As EventArgs) Handles Hi12.Click
        hibg = 12
        Hisitei()
    End Sub

    Private Sub Hi13_Click(sender As Object, e As EventArgs) Handles Hi13.Click
        hibg = 13
        Hisitei()
    End Sub

    Private Sub Hi14_Click(sender As Object, e As EventArgs) Handles Hi14.Click
        hibg = 14
        Hisitei()
    End Sub

    Private Sub Hi15_Click(sender As Object, e As EventArgs) Handles Hi15.Click
        hibg = 15
        Hisitei()
    End Sub

    Private Sub Hi16_Click(sender As Object, e As EventArgs) Handles Hi16.Click
        hibg = 16
        Hisitei()
    End Sub

    Private Sub Hi17_Click(sender As Object, e As EventArgs) Handles Hi17.Click
        hibg = 17
        Hisitei()
    End Sub

    Private Sub Hi18_Click(sender As Object, e As EventArgs) Handles Hi18.Click
        hibg = 18
        Hisitei()
    End Sub

    Private Sub Hi19_Click(sender As Object, e As EventArgs) Handles Hi19.Click
        hibg = 19
        Hisitei()
    End Sub

    Private Sub Hi20_Click(sender As Object, e As EventArgs) Handles Hi20.Click
        hibg = 20
        Hisitei()
    End Sub

    Private Sub Hi21_Click(sender As Object, e As EventArgs) Handles Hi21.Click
        hibg = 21
        Hisitei()
    End Sub

    Private Sub Hi22_Click(sender As Object, e As EventArgs) Handles Hi22.Click
        hibg = 22
        Hisitei()
    End Sub

    Private Sub Hi23_Click(sender As Object, e As EventArgs) Handles Hi23.Click
        hibg = 23
        Hisitei()
    End Sub

    Private Sub Hi24_Click(sender As Object, e As EventArgs) Handles Hi24.Click
        hibg = 24
        Hisitei()
    End Sub

    Private Sub Hi25_Click(sender As Object, e As EventArgs) Handles Hi25.Click
        hibg = 25
        Hisitei()
    End Sub

    Private Sub Hi26_Click(sender As Object, e As EventArgs) Handles Hi26.Click
        hibg = 26
        Hisitei()
    End Sub

    Private Sub Hi27_Click(sender As Object, e As EventArgs) Handles Hi27.Click
        hibg = 27
        Hisitei()
    End Sub

    Private Sub Hi28_Click(sender As Object, e As EventArgs) Handles Hi28.Click
        hibg = 28
        Hisitei()
    End Sub

    Private Sub Hi29_Click(sender As Object, e As EventArgs) Handles Hi29.Click
        hibg = 29
        Hisitei()
    End Sub

    ''' <summary>
    ''' After a February click, day 30 is hidden, and this handler cannot fire until another month
    ''' shows it again.
    ''' </summary>
    Private Sub Hi30_Click(sender As Object, e As EventArgs) Handles Hi30.Click
        hibg = 30
        Hisitei()
    End Sub

    Private Sub Hi31_Click(sender As Object, e As EventArgs) Handles Hi31.Click
        hibg = 31
        Hisitei()
    End Sub
    ''' <summary>
    ''' Periods are highlighted by panel rather than by array. Every RadioButton in Panel6 turns
    ''' white, then one fixed branch for each value from 1 to 11 colours the matching Jigen button.
    ''' </summary>
    Private Sub Jisitei()
        Setlbl.Visible = False

        ' The For Each cast requires every control in Panel6 to be a RadioButton; any other
        ' control placed there throws InvalidCastException.
        For Each r As RadioButton In Panel6.Controls
            r.BackColor = Color.White
        Next

        ' With jibg at 0 no branch matches and every period button stays white.
        If jibg = 1 Then
            Jigen1.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If jibg = 2 Then
            Jigen2.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If jibg = 3 Then
            Jigen3.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If jibg = 4 Then
            Jigen4.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If jibg = 5 Then
            Jigen5.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If jibg = 6 Then
            Jigen6.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If jibg = 7 Then
            Jigen7.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If jibg = 8 Then
            Jigen8.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If jibg = 9 Then
            Jigen9.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If jibg = 10 Then
            Jigen10.BackColor = Color.FromArgb(255, 192, 255)
        End If
        ' A jibg above 11 matches no branch either, leaving all period buttons white.
        If jibg = 11 Then
            Jigen11.BackColor = Color.FromArgb(255, 192, 255)
        End If

        ' The same seven-part test is repeated in every selection routine. A new required choice
        ' has to be added to each copy for Button1 to darken as the others do.
        If kmbg > 0 And stbg > 0 And tkbg > 0 And hibg > 0 And jibg > 0 And skbg > 0 And sybg > 0 Then
            Button1.ForeColor = Color.Black
        End If

        If stbg = 0 Then ListBox1.Items.Clear()
    End Sub

    ''' <summary>
    ''' The highlight here is the BackColor that Jisitei sets, which is separate from the
    ''' RadioButton's own checked state.
    ''' </summary>
    Private Sub Jigen1_Click(sender As Object, e As EventArgs) Handles Jigen1.Click
        jibg = 1
        Jisitei()
    End Sub

    Private Sub Jigen2_Click(sender As Object, e As EventArgs) Handles Jigen2.Click
        jibg = 2
        Jisitei()
    End Sub

    Private Sub Jigen3_Click(sender As Object, e As EventArgs) Handles Jigen3.Click
        jibg = 3
        Jisitei()
    End Sub

    Private Sub Jigen4_Click(sender As Object, e As EventArgs) Handles Jigen4.Click
        jibg = 4
        Jisitei()
    End Sub

    Private Sub Jigen5_Click(sender As Object, e As EventArgs) Handles Jigen5.Click
        jibg = 5
        Jisitei()
    End Sub

    Private Sub Jigen6_Click(sender As Object, e As EventArgs) Handles Jigen6.Click
        jibg = 6
        Jisitei()
    End Sub

    Private Sub Jigen7_Click(sender As Object, e As EventArgs) Handles Jigen7.Click
        jibg = 7
        Jisitei()
    End Sub

    Private Sub Jigen8_Click(sender As Object, e As EventArgs) Handles Jigen8.Click
        jibg = 8
        Jisitei()
    End Sub

    Private Sub Jigen9_Click(sender As Object, e As EventArgs) Handles Jigen9.Click
        jibg = 9
        Jisitei()
    End Sub

    Private Sub Jigen10_Click(sender As Object, e As EventArgs) Handles Jigen10.Click
        jibg = 10
        Jisitei()
    End Sub

    ''' <summary>
    ''' 11 is the highest period. A Jigen12 button would need a handler like this one and its own
    ''' branch in Jisitei.
    ''' </summary>
    Private Sub Jigen11_Click(sender As Object, e As EventArgs) Handles Jigen11.Click
        jibg = 11
        Jisitei()
    End Sub
    ''' <summary>
    ''' Follows the same steps as Jisitei, for the illness buttons in Panel2. It resets every
    ''' RadioButton there to white, then colours the one Skan button that matches skbg.
    ''' </summary>
    Private Sub Sksitei()
        Setlbl.Visible = False

        ' Every control in Panel2 must be a RadioButton for this cast to succeed.
        For Each r As RadioButton In Panel2.Controls
            r.BackColor = Color.White
        Next

        ' Only Skan1 to Skan29 have a branch; a button added to Panel2 without one is reset to
        ' white but never highlighted.
        If skbg = 1 Then
            Skan1.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 2 Then
            Skan2.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 3 Then
            Skan3.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 4 Then
            Skan4.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 5 Then
            Skan5.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 6 Then
            Skan6.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 7 Then
            Skan7.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 8 Then
            Skan8.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 9 Then
            Skan9.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 10 Then
            Skan10.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 11 Then
            Skan11.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 12 Then
            Skan12.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 13 Then
            Skan13.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 14 Then
            Skan14.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 15 Then
            Skan15.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 16 Then
            Skan16.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 17 Then
            Skan17.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 18 Then
            Skan18.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 19 Then
            Skan19.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 20 Then
            Skan20.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 21 Then
            Skan21.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 22 Then
            Skan22.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 23 Then
            Skan23.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 24 Then
            Skan24.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 25 Then
            Skan25.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 26 Then
            Skan26.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 27 Then
            Skan27.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If skbg = 28 Then
            Skan28.BackColor = Color.FromArgb(255, 192, 255)
        End If
        ' A skbg of 0 or above 29 falls through every branch and leaves Panel2 all white.
        If skbg = 29 Then
            Skan29.BackColor = Color.FromArgb(255, 192, 255)
        End If

        If kmbg > 0 And stbg > 0 And tkbg > 0 And hibg > 0 And jibg > 0 And skbg > 0 And sybg > 0 Then
            Button1.ForeColor = Color.Black
        End If

        If stbg = 0 Then ListBox1.Items.Clear()
    End Sub

    ''' <summary>
    ''' Each Skan handler stores its own number in skbg. The number and the Skan name must match for
    ''' Sksitei to colour the clicked button.
    ''' </summary>
    Private Sub Skan1_Click(sender As Object, e As EventArgs) Handles Skan1.Click
        skbg = 1
        Sksitei()
    End Sub

    Private Sub Skan2_Click(sender As Object, e As EventArgs) Handles Skan2.Click
        skbg = 2
        Sksitei()
    End Sub

    Private Sub Skan3_Click(sender As Object, e As EventArgs) Handles Skan3.Click
        skbg = 3
        Sksitei()
    End Sub

    Private Sub Skan4_Click(sender As Object, e As EventArgs) Handles Skan4.Click
        skbg = 4
        Sksitei()
    End Sub

    Private Sub Skan5_Click(sender As Object, e As EventArgs) Handles Skan5.Click
        skbg = 5
        Sksitei()
    End Sub

    Private Sub Skan6_Click(sender As Object, e As EventArgs) Handles Skan6.Click
        skbg = 6
        Sksitei()
    End Sub

    Private Sub Skan7_Click(sender As Object, e As EventArgs) Handles Skan7.Click
        skbg = 7
        Sksitei()
    End Sub

    Private Sub Skan8_Click(sender As Object, e As EventArgs) Handles Skan8.Click
        skbg = 8
        Sksitei()
    End Sub

    Private Sub Skan9_Click(sender As Object, e As EventArgs) Handles Skan9.Click
        skbg = 9
        Sksitei()
    End Sub

    Private Sub Skan10_Click(sender As Object, e As EventArgs) Handles Skan10.Click
        skbg = 10
        Sksitei()
    End Sub

    Private Sub Skan11_Click(sender As Object, e As EventArgs) Handles Skan11.Click
        skbg = 11
        Sksitei()
    End Sub

    Private Sub Skan12_Click(sender As Object, e As EventArgs) Handles Skan12.Click
        skbg = 12
        Sksitei()
    End Sub

    Private Sub Skan13_Click(sender As Object, e As EventArgs) Handles Skan13.Click
        skbg = 13
        Sksitei()
    End Sub

    Private Sub Skan14_Click(sender As Object, e As EventArgs) Handles Skan14.Click
        skbg = 14
        Sksitei()
    End Sub

    Private Sub Skan15_Click(sender As Object, e As EventArgs) Handles Skan15.Click
        skbg = 15
        Sksitei()
    End Sub

    Private Sub Skan16_Click(sender As Object, e As EventArgs) Handles Skan16.Click
        skbg = 16
        Sksitei()
    End Sub

    Private Sub Skan17_Click(sender As Object, e As EventArgs) Handles Skan17.Click
        skbg = 17
        Sksitei()
    End Sub

    Private Sub Skan18_Click(sender As Object, e As EventArgs) Handles Skan18.Click
        skbg = 18
        Sksitei()
    End Sub

    Private Sub Skan19_Click(sender As Object, e As EventArgs) Handles Skan19.Click
        skbg = 19
        Sksitei()
    End Sub

    Private Sub Skan20_Click(sender As Object, e As EventArgs) Handles Skan20.Click
        skbg = 20
        Sksitei()
    End Sub

    Private Sub Skan21_Click(sender As Object, e As EventArgs) Handles Skan21.Click
        skbg = 21
        Sksitei()
    End Sub

    Private Sub Skan22_Click(sender As Object, e As EventArgs) Handles Skan22.Click
        skbg = 22
        Sksitei()
    End Sub

    Private Sub Skan23_Click(sender As Object, e As EventArgs) Handles Skan23.Click
        skbg = 23
        Sksitei()
    End Sub

    Private Sub Skan24_Click(sender As Object, e As EventArgs) Handles Skan24.Click
        skbg = 24
        Sksitei()
    End Sub

    Private Sub Skan25_Click(sender As Object, e As EventArgs) Handles Skan25.Click
        skbg = 25
        Sksitei()
    End Sub

    Private Sub Skan26_Click(sender As Object, e As EventArgs) Handles Skan26.Click
        skbg = 26
        Sksitei()
    End Sub

    Private Sub Skan27_Click(sender As Object, e As EventArgs) Handles Skan27.Click
        skbg = 27
        Sksitei()
    End Sub

    Private Sub Skan28_Click(sender As Object, e As EventArgs) Handles Skan28.Click
        skbg = 28
        Sksitei()
    End Sub

    ''' <summary>
    ''' 29 is the last illness handler. A new Skan button needs both a handler here and a branch in
    ''' Sksitei.
    ''' </summary>
    Private Sub Skan29_Click(sender As Object, e As EventArgs) Handles Skan29.Click
        skbg = 29
        Sksitei()
    End Sub
    ''' <summary>
    ''' Colours the treatment choice among the Syoti buttons in Panel3, in the same steps as
    ''' Sksitei; Syoti1 to Syoti14 have branches.
    ''' </summary>
    Private Sub Sysitei()
        Setlbl.Visible = False

        ' Every control in Panel3 must be a RadioButton for this cast to succeed.
        For Each r As RadioButton In Panel3.Controls
            r.BackColor = Color.White
        Next

        If sybg = 1 Then
            Syoti1.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 2 Then
            Syoti2.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 3 Then
            Syoti3.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 4 Then
            Syoti4.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 5 Then
            Syoti5.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 6 Then
            Syoti6.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 7 Then
            Syoti7.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 8 Then
            Syoti8.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 9 Then
            Syoti9.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 10 Then
            Syoti10.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 11 Then
            Syoti11.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 12 Then
            Syoti12.BackColor = Color.FromArgb(255, 192, 255)
        End If
        If sybg = 13 Then
            Syoti13.BackColor = Color.FromArgb(255, 192, 255)
        End If
        ' A sybg of 0 or above 14 matches no branch and leaves every treatment button white.
        If sybg = 14 Then
            Syoti14.BackColor = Color.FromArgb(255, 192, 255)
        End If

        ' Because every routine checks all seven values, whichever required choice is made last
        ' darkens Button1. The exception is a month click, because it clears hibg.
        If kmbg > 0 And stbg > 0 And tkbg > 0 And hibg > 0 And jibg > 0 And skbg > 0 And sybg > 0 Then
            Button1.ForeColor = Color.Black
        End If

        If stbg = 0 Then ListBox1.Items.Clear()
    End Sub

    ''' <summary>
    ''' Treatment handlers only store sybg. Sysitei reads it for both the highlight and the save
    ''' check.
    ''' </summary>
    Private Sub Syoti1_Click(sender As Object, e As EventArgs) Handles Syoti1.Click
        sybg = 1
        Sysitei()
    End Sub

    Private Sub Syoti2_Click(sender As Object, e As EventArgs) Handles Syoti2.Click
        sybg = 2
        Sysitei()
    End Sub

    Private Sub Syoti3_Click(sender As Object, e As EventArgs) Handles Syoti3.Click
        sybg = 3
        Sysitei()
    End Sub

    Private Sub Syoti4_Click(sender As Object, e As EventArgs) Handles Syoti4.Click
        sybg = 4
        Sysitei()
    End Sub

    Private Sub Syoti5_Click(sender As Object, e As EventArgs) Handles Syoti5.Click
        sybg = 5
        Sysitei()
    End Sub

    Private Sub Syoti6_Click(sender As Object, e As EventArgs) Handles Syoti6.Click
        sybg = 6
        Sysitei()
    End Sub

    Private Sub Syoti7_Click(sender As Object, e As EventArgs) Handles Syoti7.Click
        sybg = 7
        Sysitei()
    End Sub

    Private Sub Syoti8_Click(sender As Object, e As EventArgs) Handles Syoti8.Click
        sybg = 8
        Sysitei()
    End Sub

    Private Sub Syoti9_Click(sender As Object, e As EventArgs) Handles Syoti9.Click
        sybg = 9
        Sysitei()
    End Sub

    Private Sub Syoti10_Click(sender As Object, e As EventArgs) Handles Syoti10.Click
        sybg = 10
        Sysitei()
    End Sub

    Private Sub Syoti11_Click(sender As Object, e As EventArgs) Handles Syoti11.Click
        sybg = 11
        Sysitei()
    End Sub

    Private Sub Syoti12_Click(sender As Object, e As EventArgs) Handles Syoti12.Click
        sybg = 12
        Sysitei()
    End Sub

    Private Sub Syoti13_Click(sender As Object, e As EventArgs) Handles Syoti13.Click
        sybg = 13
        Sysitei()
    End Sub

    ''' <summary>
    ''' 14 is the last treatment. A Syoti15 button would need a handler and a branch in Sysitei.
    ''' </summary>
    Private Sub Syoti14_Click(sender As Object, e As EventArgs) Handles Syoti14.Click
        sybg = 14
        Sysitei()
    End Sub

    ''' <summary>
    ''' Panel8 grows when the pointer enters it. In this file, only Panel9_MouseEnter narrows it
    ''' again.
    ''' </summary>
    Private Sub Panel8_MouseEnter(sender As Object, e As EventArgs) Handles Panel8.MouseEnter
        ' Widening happens only when kmsu(gnbg) exceeds 10, so kmsu needs an entry at gnbg. Panel9
        ' is sent back so the wider Panel8 draws over it.
        If kmsu(gnbg) > 10 Then
            ' 85 and the 47 set in Panel9_MouseEnter are the two widths Panel8 switches between,
            ' so a layout change has to adjust both together.
            Panel8.Width = 85
            Panel9.SendToBack()
        End If
    End Sub

    ''' <summary>
    ''' This runs even when Panel8 never widened; setting 47 again then leaves the width unchanged.
    ''' </summary>
    Private Sub Panel9_MouseEnter(sender As Object, e As EventArgs) Handles Panel9.MouseEnter
        ' Moving onto Panel9 restores Panel8 to its narrow width of 47.
        Panel8.Width = 47
    End Sub
End Class
