''' <summary>
''' Records, lists and deletes visits on Form1 and checks the pupil's visit file, the class count
''' file and Form2's class tally. Pupil starts each test with 1年 A pupil 1 chosen.
''' </summary>
Public Class VisitTests
    Inherits FormTest

    ''' <summary>Form1 on the set-up school, 1年 class A, pupil 1 (山田) chosen.</summary>
    Private Function Pupil() As TheHoken.Form1
        SetUp()
        Dim f = Start()
        Klik(f.PictureBox1, f.Gakunen1, f.Kumi1, f.Nam1)
        Return f
    End Function

    <Fact>
    Public Sub RecordTwoVisitsDeleteOneAndTallyTheClass()
        Dim f = Pupil()
        Klik(f.Tuki4, f.Hi10, f.Jigen2, f.Skan3, f.Syoti4, f.Button1)
        Assert.Equal("保存しました!!", f.Setlbl.Text)
        Klik(f.Tuki5, f.Hi11, f.Jigen3, f.Skan1, f.Syoti2, f.Button1)
        Assert.Equal({"山田", "4/10[１] 腹痛 (ベッド)", "5/11[２] 発熱 (テープ)"}, Items(f.ListBox1))
        ' Both visits go on one comma-separated line, each coded with two digits per pick. April
        ' 10 with picks 2, 3 and 4 gives 0410020304.
        Assert.Equal({"0410020304,0511030102"}, Lines("kjndata/s10101.csv"))
        Dim counts = Lines("ksudata1.csv")
        Assert.Equal(61, counts.Length)
        Assert.Equal({"No,A,B", "1,2,0", "2,0,0"}, counts.Take(3))

        ' Index 0 is the pupil's name, so index 1 is the first visit.
        f.ListBox1.SelectedIndex = 1
        Klik(f.ListBox1)
        Assert.True(f.Button2.Visible)
        Klik(f.Button2)
        Assert.Equal("削除しました!!", f.Setlbl.Text)
        Assert.False(f.Button2.Visible)
        Assert.Equal({"山田", "5/11[２] 発熱 (テープ)"}, Items(f.ListBox1))
        Assert.Equal({"0511030102"}, Lines("kjndata/s10101.csv"))
        ' The delete removes the visit from the file and lowers class A's count from 2 to 1.
        Assert.Equal("1,1,0", Lines("ksudata1.csv")(1))

        Dim f2 As New TheHoken.Form2()
        f2.Show()
        Klik(f2.Taisyo3, f2.Gname1, f2.Cname1)
        Assert.Equal("1", Total(f2, "発熱"))
        ' A heading with no visits shows an empty cell, not 0.
        Assert.Equal("", Total(f2, "腹痛"))
    End Sub

    <Fact>
    Public Sub AMissingPickWritesNothingAndOnlyVisitLinesOfferDelete()
        Dim f = Pupil()
        Klik(f.Tuki4, f.Jigen2, f.Skan3, f.Syoti4, f.Button1)
        Assert.Equal("日 が未選択!!", f.Setlbl.Text)
        Assert.False(File.Exists(Path.Combine(Dir, "hkndata", "kjndata", "s10101.csv")))
        ' The missing day stops the save before either file changes.
        Assert.Equal("1,0,0", Lines("ksudata1.csv")(1))

        Klik(f.Hi10, f.Button1)
        f.ListBox1.SelectedIndex = 0
        Klik(f.ListBox1)
        Assert.False(f.Button2.Visible)
        ' Another class shows the placeholder lines while pupil 1 keeps its one visit.
        Klik(f.Kumi2)
        f.ListBox1.SelectedIndex = 1
        Klik(f.ListBox1)
        Assert.False(f.Button2.Visible)
    End Sub

    <Fact>
    Public Sub AClassShowsOnlyItsOwnPupilsAndNoneIsChosenAfterAClassChange()
        SetUp()
        ' 1年 B has no names, and 2年's name file ends after its one pupil.
        Write("namedata1.csv", {"No,A,B", "1,山田, ", "2,田中, "}.Concat(Enumerable.Range(3, 58).Select(Function(r) r & ", , ")).ToArray())
        Write("namedata2.csv", "No,1", "1,石井")
        Dim f = Start()
        ' Pupil 2 was chosen in class A, and class B, which has no names, shows no pupil buttons.
        Klik(f.PictureBox1, f.Gakunen1, f.Kumi1, f.Nam2, f.Kumi2)
        Assert.False(f.Nam1.Visible)
        Assert.False(f.Nam2.Visible)
        Klik(f.Tuki4, f.Hi10, f.Jigen2, f.Skan3, f.Syoti4, f.Button1)
        ' The class change cleared the pupil choice, so the save fails on the name.
        Assert.Equal("名前 が未選択!!", f.Setlbl.Text)
        Klik(f.Gakunen2, f.Kumi1)
        Assert.True(f.Nam1.Visible)
        Assert.False(f.Nam2.Visible)
    End Sub
End Class
