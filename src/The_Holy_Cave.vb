''' <summary>
''' Runs a fight against two foes whose health is held in Exvar and Fallyvar and shown on ExLife and
''' FallyLife. Each button attacks, then a counter-hit reduced by Defense lowers the shared Life
''' shown in L1. Both bars at zero ends the program, while Life at zero closes the form and resets
''' the player's stats.
''' </summary>
Public Class The_Holy_Cave
    Dim Exvar As Integer = 150
    Dim Fallyvar As Integer = 50
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Exvar = Exvar - Power
        ' Clamping keeps the bar's Value from going below a ProgressBar's default Minimum of 0,
        ' which would throw.
        If Exvar < 0 Then
            ExLife.Value = 0
        Else
            ExLife.Value = Exvar
        End If
        ' With Defense 5 the counter-hit is 15 - 0.5 = 14.5.
        Life = Life - (15 - (Defense * 0.1))
        L1.Text = Life & "/100"
        ' Victory is checked before death, so a click that empties both bars and Life still wins.
        If ExLife.Value <= 0 And FallyLife.Value <= 0 Then
            MsgBox("Parabéns. Acabaste o jogo!")
            End
        End If
        If Life <= 0 Then
            MsgBox("Morreste!")
            ' Close does not stop this handler, so the resets below still run.
            Me.Close()
            Life = 100
            Power = 5
            Defense = 5
            Furheil = 10
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Exvar is an Integer, so with Power 5 the result 147.5 is rounded to the even value 148.
        Exvar = Exvar - (Power / 2)
        If Exvar < 0 Then
            ExLife.Value = 0
        Else
            ExLife.Value = Exvar
        End If
        Fallyvar = Fallyvar - (Power / 2)
        If Fallyvar < 0 Then
            FallyLife.Value = 0
        Else
            FallyLife.Value = Fallyvar
        End If
        Life = Life - (20 - (Defense * 0.1))
        L1.Text = Life & "/100"
        If ExLife.Value <= 0 And FallyLife.Value <= 0 Then
            MsgBox("Parabéns. Acabaste o jogo!")
            End
        End If
        If Life <= 0 Then
            MsgBox("Morreste!")
            Me.Close()
            Life = 100
            Power = 5
            Defense = 5
            Furheil = 10
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Fallyvar = Fallyvar - Power
        If Fallyvar < 0 Then
            FallyLife.Value = 0
        Else
            FallyLife.Value = Fallyvar
        End If
        Life = Life - (15 - (Defense * 0.1))
        L1.Text = Life & "/100"
        If ExLife.Value <= 0 And FallyLife.Value <= 0 Then
            MsgBox("Parabéns. Acabaste o jogo!")
            End
        End If
        If Life <= 0 Then
            MsgBox("Morreste!")
            Me.Close()
            Life = 100
            Power = 5
            Defense = 5
            Furheil = 10
        End If
    End Sub

    Private Sub The_Holy_Cave_Load(sender As Object, e As EventArgs) Handles Me.Load
        L1.Text = Life & "/100"
    End Sub
End Class
