''' <summary>
''' Form1 on the shipped data offers the sample and locks Syukei and Correct. After SetUp it hides
''' Button3 and enables Syukei, Correct and Syokika.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub NotSetUpOffersTheSampleAndLocksTheMenus()
        Dim f = Start()
        Assert.True(f.Button3.Visible)
        Assert.False(f.Syukei.Enabled)
        Assert.False(f.Correct.Enabled)
    End Sub

    <Fact>
    Public Sub SetUpHidesTheSampleAndOpensTheMenus()
        SetUp()
        Dim f = Start()
        Assert.False(f.Button3.Visible)
        Assert.True(f.Syukei.Enabled)
        Assert.True(f.Correct.Enabled)
        Assert.True(f.Syokika.Enabled)
    End Sub
End Class
