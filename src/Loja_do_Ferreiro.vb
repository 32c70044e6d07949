''' <summary>
''' A shop form with three buttons: two each trade 50 Furheil for 10 Power or 10 Defense, and the
''' third reopens the Cidade form.
''' </summary>
Public Class Loja_do_Ferreiro

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        My.Forms.Cidade.Show()
        Me.Close()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A balance of exactly 50 still buys, leaving 0; any lower balance leaves every value
        ' unchanged.
        If Furheil < 50 Then
            MsgBox("Não tens Furheil's suficientes.")
        Else
            Furheil = Furheil - 50
            Power = Power + 10
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Furheil < 50 Then
            MsgBox("Não tens Furheil's suficientes.")
        Else
            ' Uses the same cost and check as the Power purchase.
            Furheil = Furheil - 50
            Defense = Defense + 10
        End If
    End Sub
End Class
