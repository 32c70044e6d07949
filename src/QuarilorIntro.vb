''' <summary>
''' Start form where the player picks a gender with the R2 option, after which the Quarilor form
''' opens, this form closes and the Town sound loops in the background; Button2 only closes the
''' form.
''' </summary>
Public Class QuarilorIntro
    Private Sub QuarilorIntro_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both branches differ only in the stored value: R2 checked gives Gender 1, anything else
        ' gives 0.
        If R2.Checked = True Then
            Gender = 1
            Quarilor.Show()
            Me.Close()
            My.Computer.Audio.Play(My.Resources.Town, AudioPlayMode.BackgroundLoop)

        Else
            Gender = 0
            Quarilor.Show()
            Me.Close()
            My.Computer.Audio.Play(My.Resources.Town, AudioPlayMode.BackgroundLoop)
        End If

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
