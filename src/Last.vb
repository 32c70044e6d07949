''' <summary>
''' Clicking the button opens The_Holy_Cave, closes this form and loops the Boss music instead.
''' </summary>
Public Class Last
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        The_Holy_Cave.Show()
        Me.Close()
        My.Computer.Audio.Stop()
        My.Computer.Audio.Play(My.Resources.Resources.Boss, Microsoft.VisualBasic.AudioPlayMode.BackgroundLoop)
    End Sub
End Class
