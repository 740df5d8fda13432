''' <summary>
''' Runs a number-guessing game: the new-number handler draws a secret within lowerbound..upperbound
''' and unlocks input, submit answers with a higher/lower hint until the guess matches, and the
''' solution handler shows the secret in Dialog1 and locks input as a correct guess does. Form2 sets
''' the public bounds, which apply from the next draw.
''' </summary>
Public Class Form1
    Dim randomValue As Integer
    Public upperbound As Integer = 100
    Public lowerbound As Integer = 1
    Private Sub bSubmit_Click(sender As Object, e As EventArgs) Handles bSubmit.Click
        If nudMain.Value < randomValue Then
            lHint.Text = "Hoeher!"
        ElseIf nudMain.Value > randomValue Then
            lHint.Text = "Niedriger!"
        ElseIf nudMain.Value = randomValue Then
            lDone.Visible = True
            nudMain.Enabled = False
            bSubmit.Enabled = False
            bSolution.Enabled = False
            lHint.ResetText()
        End If
    End Sub

    Private Sub bNNumber_Click(sender As Object, e As EventArgs) Handles bNNumber.Click
        Randomize()
        ' Rnd is in [0,1), so with 1..100 the product floors to 0..99 and adding 1 gives 1..100
        ' inclusive.
        randomValue = CInt(Int((upperbound - lowerbound + 1) * Rnd())) + lowerbound
        nudMain.Minimum = lowerbound
        nudMain.Maximum = upperbound
        bSubmit.Enabled = True
        nudMain.Enabled = True
        lDone.Visible = False
        bSolution.Enabled = True
        lHint.ResetText()
    End Sub

    Private Sub bSettings_Click(sender As Object, e As EventArgs) Handles bSettings.Click
        Form2.Show()
        lHint.ResetText()
    End Sub

    Private Sub bSolution_Click(sender As Object, e As EventArgs) Handles bSolution.Click
        Dialog1.lSolution.Text = randomValue
        Dialog1.Show()
        lDone.Visible = True
        nudMain.Enabled = False
        bSubmit.Enabled = False
        bSolution.Enabled = False
        lHint.Text = ""
    End Sub
End Class
