''' <summary>
''' Checks the intro and the status window. Starting writes the chosen gender to Module1 and opens
''' the status window with its portrait. The status labels and bars mirror the hero's values, and
''' clicking the XP bar levels up.
''' </summary>
Public Class StartTests
    Inherits FormsTest

    <Fact>
    Public Sub ExitClosesTheIntro()
        Dim intro = Shown(Forms.QuarilorIntro)
        intro.Button2.PerformClick()
        Assert.True(intro.IsDisposed)
    End Sub

    <Fact>
    Public Sub StartWithFemininoOpensTheStatusWindowWithTheRawPortrait()
        Dim intro = Shown(Forms.QuarilorIntro)
        intro.R2.Checked = True
        intro.Button1.PerformClick()
        Assert.Equal(1, Module1.Gender)
        Assert.True(intro.IsDisposed)
        Assert.True(Forms.Quarilor.Visible)
        ' My.Resources builds a new bitmap on each read, so the portrait is matched by size rather
        ' than by reference.
        Assert.Equal(Global.WindowsApplication1.My.Resources.raw.Size, Forms.Quarilor.Person.Image.Size)
    End Sub

    <Fact>
    Public Sub StartWithNoChoiceGivesGender0AndTheC7GYPortrait()
        ' Gender starts at 1, so the test proves that no choice writes 0 instead of leaving the
        ' old value.
        Module1.Gender = 1
        Dim intro = Shown(Forms.QuarilorIntro)
        intro.R1.Checked = False
        intro.R2.Checked = False
        intro.Button1.PerformClick()
        Assert.Equal(0, Module1.Gender)
        Assert.Equal(Global.WindowsApplication1.My.Resources.C7GY.Size, Forms.Quarilor.Person.Image.Size)
    End Sub

    <Fact>
    Public Sub StatusWindowShowsTheHerosState()
        ' Distinct values make any label or bar bound to the wrong stat fail.
        Module1.nivel = 3
        Module1.Furheil = 42
        Module1.Life = 70
        Module1.Power = 15
        Module1.Defense = 25
        Module1.Exp = 40
        Dim status = Shown(Forms.Quarilor)
        Assert.Equal("3", status.Level.Text)
        Assert.Equal("42", status.Money.Text)
        Assert.Equal(70, status.Red.Value)
        Assert.Equal("70/100", status.LHeart.Text)
        Assert.Equal(15, status.Blue.Value)
        Assert.Equal("15/100", status.LSword.Text)
        Assert.Equal(25, status.Green.Value)
        Assert.Equal("25/100", status.LShield.Text)
        Assert.Equal(40, status.XP.Value)
    End Sub

    <Fact>
    Public Sub XPClickLevelsUpOnlyFrom100Exp()
        Module1.nivel = 2
        Module1.Exp = 99
        Dim status = Shown(Forms.Quarilor)
        Click(status.XP)
        Assert.Equal("2", status.Level.Text)
        Assert.Equal(99, Module1.Exp)

        ' Exactly 100 is the threshold: the level rises by one, Exp resets to 0, and the label in
        ' the open window updates.
        Module1.Exp = 100
        Click(status.XP)
        Assert.Equal("3", status.Level.Text)
        Assert.Equal(0, Module1.Exp)
        Assert.Equal(3, Module1.nivel)
    End Sub
End Class
