''' <summary>
''' Loads the sample roster with Button3 in a folder that was never set up, records one visit and
''' checks the saved files and Form2's tally.
''' </summary>
Public Class SampleTests
    Inherits FormTest

    <Fact>
    Public Sub TheSampleRosterRecordsAndTalliesAVisit()
        Dim f = Start()
        Klik(f.Button3)
        Assert.True(f.Syukei.Enabled)
        Assert.False(f.Correct.Enabled)
        Assert.False(f.Syokika.Enabled)
        Assert.Equal("１年", f.Gakunen1.Text)
        Assert.False(f.Gakunen2.Visible)
        Klik(f.Gakunen1)
        Assert.True(f.Kumi2.Visible)
        Assert.False(f.Kumi3.Visible)
        Klik(f.Kumi2, f.Nam1)
        Assert.Equal({"加藤陽子"}, Items(f.ListBox1))
        Klik(f.Tuki6, f.Hi1, f.Jigen1, f.Skan2, f.Syoti5, f.Button1)
        ' Each pick adds two digits in the order month, day, Jigen, Skan, Syoti. June 1 with picks
        ' 1, 2 and 5 gives 0601010205.
        Assert.Equal({"0601010205"}, Lines("kjndata/s10201.csv"))
        Assert.Equal({"No,１,２", "1,0,1", "2,0,0"}, Lines("ksudatas.csv").Take(3))

        Dim f2 As New TheHoken.Form2()
        f2.Show()
        Klik(f2.Taisyo1)
        Assert.Equal("1", Total(f2, "頭痛"))
        Assert.Equal("1", Total(f2, "相談"))
    End Sub
End Class
