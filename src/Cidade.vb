''' <summary>
''' Town hub: each of its three buttons shows one destination form first and then closes the town,
''' so the player moves on to that window.
''' </summary>
Public Class Cidade
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Loja_do_Ferreiro.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Last.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Quarilor.Show()
        Me.Close()
    End Sub
End Class
