''' <summary>
''' Takes a fresh folder through Form3's setup, which opens after an OK on the box shown by a click
''' on Form1's title. sagyo counts the steps: 0 is grade names, 1 is class names and 2 is the names
''' grid. Button1 moves forward, Button2 goes back and Button3 saves. The tests check what each step
''' leaves in hkndata, and that a wrong entry keeps Form3 on its step.
''' </summary>
Public Class SetupTests
    Inherits FormTest

    ''' <summary>Form3's first two steps: 1年 with classes A and B, 2年 with 1, 2 and 3.</summary>
    Private Shared Sub ToTheNames(ByVal f3 As TheHoken.Form3)
        Boxes(f3, "Gname", "1年", "2年")
        Klik(f3.Button1)
        Boxes(f3, "Cname", "A", "B")
        Klik(f3.Ghname2)
        ' The grade on screen has more classes than 1年 and its names are only typed.
        Boxes(f3, "Cname", "1", "2", "3")
        Klik(f3.Button1)
    End Sub

    <Fact>
    Public Sub SetupWritesTheFilesAndTheTitleThenShowsTheGrades()
        Dim f = Start()
        Modal(Sub() Klik(f.PictureBox1), AddressOf Ok,
              Sub(x)
                  Dim f3 = DirectCast(x, TheHoken.Form3)
                  ToTheNames(f3)
                  ' Passing Mislbl's text means a failed step reports its own reason.
                  Assert.False(f3.Mislbl.Visible, f3.Mislbl.Text)
                  Assert.Equal(2, f3.sagyo)
                  ' With 1年 on screen, cells 1 and 2 of row 0 are pupil 1 of classes A and B.
                  f3.DataGridView1.Rows(0).Cells(1).Value = "山田"
                  f3.DataGridView1.Rows(0).Cells(2).Value = "川口"
                  f3.DataGridView1.Rows(1).Cells(1).Value = "田中"
                  Klik(f3.Ghname2)
                  For c = 1 To 3
                      f3.DataGridView1.Rows(0).Cells(c).Value = "生徒" & c
                  Next
                  Klik(f3.Button3)
              End Sub)
        ' The second line of gakdata holds each grade's class count, padded with zeros to six
        ' grades. Each line of cndata is padded with blank cells to twenty classes after the grade
        ' number.
        Assert.Equal({"1年,2年,nul,nul,nul,nul", "2,3,0,0,0,0"}, Lines("gakdata.csv"))
        Assert.Equal({"1,A,B" & String.Concat(Enumerable.Repeat(", ", 18)), "2,1,2,3" & String.Concat(Enumerable.Repeat(", ", 17))}, Lines("cndata.csv"))
        Dim n1 = Lines("namedata1.csv")
        ' The names file has the header and 60 rows, with a space in each blank cell.
        Assert.Equal(61, n1.Length)
        Assert.Equal({"No,A,B", "1,山田,川口", "2,田中, ", "3, , "}, n1.Take(4))
        Assert.Equal({"No,1,2,3", "1,生徒1,生徒2,生徒3", "2, , , "}, Lines("namedata2.csv").Take(3))
        Assert.Equal({"No,A,B", "1,0,0"}, Lines("ksudata1.csv").Take(2))
        Dim k2 = Lines("ksudata2.csv")
        Assert.Equal(61, k2.Length)
        Assert.Equal({"No,1,2,3", "1,0,0,0"}, k2.Take(2))

        ' Clicking the title now hides it and shows the saved grade and class names.
        Klik(f.PictureBox1)
        Assert.False(f.PictureBox1.Visible)
        Assert.Equal("1年", f.Gakunen1.Text)
        Assert.Equal("2年", f.Gakunen2.Text)
        Assert.True(f.Gakunen2.Visible)
        Klik(f.Gakunen2)
        Assert.Equal("3", f.Kumi3.Text)
        Assert.True(f.Kumi3.Visible)
    End Sub

    <Fact>
    Public Sub WrongNamesStayOnTheStepAndWriteNothing()
        Dim f = Start()
        Dim gak = Lines("gakdata.csv")
        Modal(Sub() Klik(f.PictureBox1), AddressOf Ok,
              Sub(x)
                  Dim f3 = DirectCast(x, TheHoken.Form3)
                  ' A blank second grade name keeps Form3 at step 0 and is reported in Mislbl.
                  Boxes(f3, "Gname", "1年", "")
                  Klik(f3.Button1)
                  Assert.Equal(0, f3.sagyo)
                  Assert.True(f3.Mislbl.Visible)
                  Assert.Equal("ミス!!  2番目の学年名、未入力 ", f3.Mislbl.Text)
                  f3.Gname2.Text = "2年"
                  Klik(f3.Button1)
                  ' ABC is rejected for its length while A passes, so Form3 stays at step 1.
                  Boxes(f3, "Cname", "A", "ABC")
                  Klik(f3.Button1)
                  Assert.Equal(1, f3.sagyo)
                  Assert.Equal("1年 (2)番目のクラス名の文字数 ", f3.Mislbl.Text)
              End Sub)
        ' Closing Form3 before the names step leaves gakdata unchanged and creates no count file.
        Assert.Equal(gak, Lines("gakdata.csv"))
        Assert.False(File.Exists(Path.Combine(Dir, "hkndata", "ksudata1.csv")))
    End Sub

    <Fact>
    Public Sub BackFromTheNamesStepKeepsEachGradesClassesAndBlanksTheNames()
        Dim f = Start()
        Modal(Sub() Klik(f.PictureBox1), AddressOf Ok,
              Sub(x)
                  Dim f3 = DirectCast(x, TheHoken.Form3)
                  ToTheNames(f3)
                  Klik(f3.Ghname2)
                  f3.DataGridView1.Rows(0).Cells(3).Value = "生徒3"
                  Klik(f3.Ghname1, f3.Ghname2)
                  ' Back from 2年, answered Yes, then 2年 is shown again and the names step redone.
                  Modal(Sub() Klik(f3.Button2), Sub(box) box.DialogResult = DialogResult.Yes)
                  ' Cname1 shows A again, so going back keeps 1年's classes.
                  Assert.Equal("A", f3.Cname1.Text)
                  Klik(f3.Ghname2, f3.Button1)
              End Sub)
        ' 1年's classes are kept, while the name typed for 2年 class 3 is blanked by going back.
        Assert.Equal("1,A,B" & String.Concat(Enumerable.Repeat(", ", 18)), Lines("cndata.csv")(0))
        Assert.Equal("1, , , ", Lines("namedata2.csv")(1))
    End Sub
End Class
