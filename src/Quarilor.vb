Public Class Quarilor
    Private Sub Quarilor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A Gender of 1 or 0 picks the portrait; any other value leaves the image as set in the
        ' designer.
        If Gender = 1 Then
            Person.Image = My.Resources.raw
        ElseIf Gender = 0 Then
            Person.Image = My.Resources.C7GY
        End If
        Level.Text = nivel
        Money.Text = Furheil
        ' The bars show the shared stat values as they are, and each label shows the same value
        ' out of 100.
        Red.Value = Life
        LHeart.Text = Life & "/100"
        Blue.Value = Power
        LSword.Text = Power & "/100"
        Green.Value = Defense
        LShield.Text = Defense & "/100"
        XP.Value = Exp

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Cidade.Show()
        Me.Close()
    End Sub

    Private Sub XP_Click(sender As Object, e As EventArgs) Handles XP.Click
        ' Below 100 Exp, a click does nothing; at 100 or more it raises nivel by one and resets
        ' Exp to 0, but XP.Value is not refreshed here.
        If Exp >= 100 Then
            nivel += 1
            Level.Text = nivel
            Exp = 0
        End If
    End Sub
End Class
