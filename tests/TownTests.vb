''' <summary>
''' Checks moves between windows around the town and the smith's upgrades. Each move closes and
''' disposes the window it leaves.
''' </summary>
Public Class TownTests
    Inherits FormsTest

    <Fact>
    Public Sub StatusWindowOpensTheTown()
        Dim status = Shown(Forms.Quarilor)
        status.Button1.PerformClick()
        Assert.True(status.IsDisposed)
        Assert.True(Forms.Cidade.Visible)
    End Sub

    <Fact>
    Public Sub EachTownButtonOpensItsWindowAndClosesTheTown()
        Dim town = Shown(Forms.Cidade)
        town.Button1.PerformClick()
        Assert.True(town.IsDisposed)
        Assert.True(Forms.Loja_do_Ferreiro.Visible)

        ' The town is shown again for each button because the previous one was closed and
        ' disposed.
        town = Shown(Forms.Cidade)
        town.Button2.PerformClick()
        Assert.True(town.IsDisposed)
        Assert.True(Forms.Last.Visible)

        ' Set before Button3 so the status window it opens shows this money.
        Module1.Furheil = 60
        town = Shown(Forms.Cidade)
        town.Button3.PerformClick()
        Assert.True(town.IsDisposed)
        Assert.Equal("60", Forms.Quarilor.Money.Text)
    End Sub

    <Fact>
    Public Sub EachUpgradeTakes50FhAndOnlyWarnsBelow50()
        ' 50 Furheil is exactly enough: each upgrade costs all of it and adds 10 to a stat that
        ' starts at 5.
        Module1.Furheil = 50
        Dim shop = Shown(Forms.Loja_do_Ferreiro)
        Assert.Equal(0, MessageBoxesDuring(AddressOf shop.Button1.PerformClick))
        Assert.Equal(0, Module1.Furheil)
        Assert.Equal(15, Module1.Power)

        Module1.Furheil = 50
        Assert.Equal(0, MessageBoxesDuring(AddressOf shop.Button2.PerformClick))
        Assert.Equal(0, Module1.Furheil)
        Assert.Equal(15, Module1.Defense)

        ' One short of the price, each button shows one warning and leaves money, power and
        ' defense as they were.
        Module1.Furheil = 49
        Assert.Equal(1, MessageBoxesDuring(AddressOf shop.Button1.PerformClick))
        Assert.Equal(1, MessageBoxesDuring(AddressOf shop.Button2.PerformClick))
        Assert.Equal(49, Module1.Furheil)
        Assert.Equal(15, Module1.Power)
        Assert.Equal(15, Module1.Defense)
    End Sub

    <Fact>
    Public Sub VoltarGoesBackToTheTown()
        Dim shop = Shown(Forms.Loja_do_Ferreiro)
        shop.Button3.PerformClick()
        Assert.True(shop.IsDisposed)
        Assert.True(Forms.Cidade.Visible)
    End Sub

    <Fact>
    Public Sub SeguirOpensTheHolyCave()
        Dim road = Shown(Forms.Last)
        ' Button1 of the road window leads to the cave.
        road.Button1.PerformClick()
        Assert.True(road.IsDisposed)
        Assert.True(Forms.The_Holy_Cave.Visible)
    End Sub
End Class
