Public Class Form1

    Dim randNum1 As Single
    Dim randNum2 As Single

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        btnNewRange_Click(btnNewRange, e)
    End Sub

    Private Sub btnNewRange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRange.Click
        randNum1 = Rnd()
        ' The upper bound adds a second draw in [0, 1) to the lower one, so it is never below it;
        ' e.g. 0.3 + 0.5 gives 0.3 to 0.8.
        randNum2 = randNum1 + Rnd()
        lblQuestion.Text = "Please enter a number between " & randNum1 & " and " & randNum2
    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Dim Answer As Double
        If IsNumeric(txtAnswer.Text) Then Answer = CDbl(txtAnswer.Text) Else Answer = Double.NaN
        ' Both bounds are exclusive, so an answer equal to either displayed end counts as
        ' incorrect; so does one that is no number, as NaN lies in no range.
        If Answer > randNum1 And Answer < randNum2 Then
            MessageBox.Show("You are correct!", "You are correct!")
        Else
            MessageBox.Show("You are incorrect...", "You are incorrect...")
        End If
    End Sub

End Class
