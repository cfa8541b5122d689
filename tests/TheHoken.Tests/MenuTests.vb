''' <summary>
''' Drives Form1's Syukei, Correct and Syokika menus on the school written by SetUp. Modal steps
''' through each box and form that the click opens, in order. Each test then checks Form1 and the
''' hkndata files. Form3 opened from Correct has tes at 1, and from Syokika tes at 0.
''' </summary>
Public Class MenuTests
    Inherits FormTest

    <Fact>
    Public Sub SyukeiOpensTheTallyOfTheWholeSchool()
        SetUp()
        Dim f = Start()
        ' Clicking PictureBox1 first clears the title so the grade buttons can be used; this
        ' records a visit for 2年 class 1 pupil 1.
        Klik(f.PictureBox1, f.Gakunen2, f.Kumi1, f.Nam1, f.Tuki7, f.Hi7, f.Jigen4, f.Skan22, f.Syoti11, f.Button1)
        ' The same visit for 1年 A pupil 2; 2年's count file then ends after its one pupil.
        Klik(f.Gakunen1, f.Kumi1, f.Nam2, f.Button1)
        ' The count file is cut to one pupil row after both visits are saved, yet 打撲 must still
        ' total 2, one for each visit.
        Write("ksudata2.csv", "No,1", "1,1")
        Dim hurt As String = Nothing
        Modal(Sub() f.Syukei.PerformClick(),
              Sub(x)
                  Dim f2 = DirectCast(x, TheHoken.Form2)
                  Assert.Equal(f.Left, f2.Left)
                  Klik(f2.Taisyo1)
                  ' Taisyo1 chooses the whole-school tally before the total row, row 12, is read.
                  hurt = Total(f2, "打撲")
              End Sub)
        Assert.Equal("2", hurt)
    End Sub

    <Fact>
    Public Sub CorrectRenamesAGradeAndAClassOnForm1()
        SetUp()
        Dim f = Start()
        Klik(f.PictureBox1)
        Modal(Sub() f.Correct.PerformClick(),
              Sub(x)
                  Dim f3 = DirectCast(x, TheHoken.Form3)
                  Assert.Equal(1, f3.tes)
                  f3.Gname1.Text = "一年"
                  ' Button1 goes from the grade step to the class step, where Cname1 shows 1年's
                  ' first class.
                  Klik(f3.Button1)
                  f3.Cname1.Text = "C"
                  Klik(f3.Button1)
              End Sub)
        Assert.Equal("一年", f.Gakunen1.Text)
        Assert.True(f.Panel1.Visible)
        Klik(f.Gakunen1)
        Assert.Equal("C", f.Kumi1.Text)
        ' The rename reaches the names file's header but not the count file's header, which still
        ' reads A.
        Assert.Equal({"No,C,B", "1,山田,川口"}, Lines("namedata1.csv").Take(2))
        Assert.Equal({"No,A,B", "1,0,0"}, Lines("ksudata1.csv").Take(2))
    End Sub

    <Fact>
    Public Sub CorrectTypesANameIntoTheGridAfterADoubleClick()
        SetUp()
        ' 2年's name file ends after its one pupil.
        Write("namedata2.csv", "No,1", "1,石井")
        Dim f = Start()
        Klik(f.PictureBox1)
        Modal(Sub() f.Correct.PerformClick(),
              Sub(x)
                  Dim f3 = DirectCast(x, TheHoken.Form3)
                  Klik(f3.Button1, f3.Button1)
                  Dim g = f3.DataGridView1
                  g.CurrentCell = g.Rows(1).Cells(2)
                  ' Row 1, column 2 is 1年 B pupil 2 (森). The double-click opens the cell, so
                  ' EditingControl can take the text.
                  Fire(g, "CellClick", New DataGridViewCellEventArgs(2, 1))
                  Fire(g, "CellDoubleClick", New DataGridViewCellEventArgs(2, 1))
                  g.EditingControl.Text = "Mori"
                  g.EndEdit()
                  Klik(f3.Ghname2, f3.Button3)
              End Sub)
        Assert.Equal("2,田中,Mori", Lines("namedata1.csv")(2))
        Dim n2 = Lines("namedata2.csv")
        ' 2年's one-pupil file comes back at 61 lines: the header and 60 rows, with a space in each
        ' blank cell.
        Assert.Equal(61, n2.Length)
        Assert.Equal({"No,1", "1,石井", "2, "}, n2.Take(3))
    End Sub

    <Fact>
    Public Sub CorrectCutsAndPastesNamesInTheGrid()
        SetUp()
        Dim f = Start()
        Klik(f.PictureBox1)
        Modal(Sub() f.Correct.PerformClick(),
              Sub(x)
                  Dim f3 = DirectCast(x, TheHoken.Form3)
                  Klik(f3.Button1, f3.Button1)
                  Dim g = f3.DataGridView1
                  ' Selects cells of class A as a drag does, then presses Ctrl and k.
                  Dim press = Sub(k As Keys, rows As Integer())
                                  g.ClearSelection()
                                  For Each r In rows
                                      g.Rows(r).Cells(1).Selected = True
                                  Next
                                  Fire(g, "SelectionChanged")
                                  Fire(g, "CellClick", New DataGridViewCellEventArgs(1, rows(0)))
                                  ' The key press goes to TextBox2's KeyDown after the grid cells
                                  ' are selected and clicked.
                                  Fire(f3.TextBox2, "KeyDown", New KeyEventArgs(Keys.Control Or k))
                              End Sub
                  ' Ctrl+X on an empty cell cuts nothing.
                  press(Keys.X, {5})
                  Assert.Equal(0, f3.hcp)
                  ' 山田 and 田中 cut and pasted one row lower, over 田中's cell.
                  press(Keys.X, {0, 1})
                  ' Cutting rows 0 and 1 blanks both cells. Pasting from row 1 fills rows 1 and 2
                  ' of class A, so row 0 stays blank and class B does not change.
                  press(Keys.V, {1})
              End Sub)
        Assert.Equal({"No,A,B", "1, ,川口", "2,山田,森", "3,田中, "}, Lines("namedata1.csv").Take(4))
    End Sub

    <Fact>
    Public Sub SyokikaRunsTheSetupAgainWithTheCountsAtZero()
        SetUp()
        Dim f = Start()
        ' A visit for 1年 A pupil 2 sets a nonzero count for Syokika to reset.
        Klik(f.PictureBox1, f.Gakunen1, f.Kumi1, f.Nam2, f.Tuki4, f.Hi1, f.Jigen1, f.Skan1, f.Syoti1, f.Button1)
        Assert.Equal("2,1,0", Lines("ksudata1.csv")(2))
        ' Ok answers Syokika's message box, and the next step drives the Form3 that opens after
        ' it.
        Modal(Sub() f.Syokika.PerformClick(), AddressOf Ok,
              Sub(x)
                  Dim f3 = DirectCast(x, TheHoken.Form3)
                  Assert.Equal(0, f3.tes)
                  Boxes(f3, "Gname", "中1")
                  Klik(f3.Button1)
                  Boxes(f3, "Cname", "A", "B")
                  Klik(f3.Button1)
                  f3.DataGridView1.Rows(0).Cells(1).Value = "北"
                  f3.DataGridView1.Rows(0).Cells(2).Value = "南"
                  Klik(f3.Button3)
              End Sub)
        ' The count goes back to 0, and gakdata keeps one grade with two classes, with nul and 0
        ' in the five unused slots.
        Assert.Equal("2,0,0", Lines("ksudata1.csv")(2))
        Assert.Equal({"中1,nul,nul,nul,nul,nul", "2,0,0,0,0,0"}, Lines("gakdata.csv"))
        Assert.Equal("中1", f.Gakunen1.Text)
        Assert.False(f.Gakunen2.Visible)
        Assert.False(f.PictureBox1.Visible)
    End Sub

    <Fact>
    Public Sub SyokikaLeftUnfinishedShowsTheTitleAndCancelKeepsTheData()
        SetUp()
        Dim f = Start()
        Klik(f.PictureBox1)
        ' After Cancel no Form3 opens, so Modal expects only this one step.
        Modal(Sub() f.Syokika.PerformClick(), Sub(box) box.DialogResult = DialogResult.Cancel)
        Assert.Equal({"1年,2年,nul,nul,nul,nul", "2,1,0,0,0,0"}, Lines("gakdata.csv"))
        Assert.False(f.PictureBox1.Visible)
        Modal(Sub() f.Syokika.PerformClick(), AddressOf Ok,
              Sub(x)
                  Dim f3 = DirectCast(x, TheHoken.Form3)
                  Boxes(f3, "Gname", "1年")
                  Klik(f3.Button1)
                  Boxes(f3, "Cname", "A")
                  Klik(f3.Button1)
                  ' Closed at the names step with no names: Form3 marks the program not set up.
              End Sub)
        ' Form1 is back in its not-set-up state: the title and Button3 are shown and Syukei is
        ' disabled.
        Assert.Equal("0,0,0,0,0,0", Lines("gakdata.csv")(0))
        Assert.True(f.PictureBox1.Visible)
        Assert.True(f.Button3.Visible)
        Assert.False(f.Syukei.Enabled)
    End Sub
End Class
