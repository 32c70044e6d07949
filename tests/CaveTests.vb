''' <summary>
''' Fight tests for the cave. Each test starts the boss bars at 150 and 50 and the hero at 100 life,
''' clicks one attack, and checks the bars, the life label and the hero's stats.
''' </summary>
Public Class CaveTests
    Inherits FormsTest

    Public Sub New()
        ' Runs after the base constructor and replaces its Defense of 5, so a tenth of defense is
        ' 1.
        Module1.Defense = 10
    End Sub

    <Fact>
    Public Sub AttackOnExMachimaCostsTheHero15LessATenthOfDefense()
        Module1.Power = 20
        Dim cave = Shown(Forms.The_Holy_Cave)
        Assert.Equal("100/100", cave.L1.Text)
        cave.Button1.PerformClick()
        ' Power 20 takes the first bar from 150 to 130, while the hero pays 15 - 1 = 14.
        Assert.Equal(130, cave.ExLife.Value)
        Assert.Equal(50, cave.FallyLife.Value)
        Assert.Equal(86, Module1.Life)
        Assert.Equal("86/100", cave.L1.Text)
    End Sub

    <Fact>
    Public Sub AttackOnBothHitsEachForHalfThePowerAndCosts20LessATenthOfDefense()
        Module1.Power = 20
        Dim cave = Shown(Forms.The_Holy_Cave)
        cave.Button2.PerformClick()
        ' Half of 20 hits each bar, 150 to 140 and 50 to 40, and the hero pays 20 - 1 = 19.
        Assert.Equal(140, cave.ExLife.Value)
        Assert.Equal(40, cave.FallyLife.Value)
        Assert.Equal("81/100", cave.L1.Text)
    End Sub

    <Fact>
    Public Sub EachBossBarStopsAt0()
        Module1.Power = 200
        Dim cave = Shown(Forms.The_Holy_Cave)
        cave.Button1.PerformClick()
        Assert.Equal(0, cave.ExLife.Value)
        Assert.Equal(50, cave.FallyLife.Value)
        cave.Close()

        cave = Shown(Forms.The_Holy_Cave)
        cave.Button3.PerformClick()
        Assert.Equal(150, cave.ExLife.Value)
        Assert.Equal(0, cave.FallyLife.Value)
    End Sub

    <Fact>
    Public Sub DeathShowsMorresteClosesTheCaveAndResetsTheHero()
        ' Life 14 equals the cost 15 - 1, so one Button1 attack takes it exactly to 0.
        Module1.Life = 14
        Module1.Power = 50
        Module1.Furheil = 0
        Dim cave = Shown(Forms.The_Holy_Cave)
        Assert.Equal(1, MessageBoxesDuring(AddressOf cave.Button1.PerformClick))
        Assert.True(cave.IsDisposed)
        Assert.Equal(100, Module1.Life)
        Assert.Equal(5, Module1.Power)
        Assert.Equal(5, Module1.Defense)
        Assert.Equal(10, Module1.Furheil)
    End Sub
End Class
