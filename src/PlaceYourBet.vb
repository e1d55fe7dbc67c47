''' <summary>
''' Moves gold between the player's purse and a stake in fixed steps, then passes both totals to
''' ArrangeDiceForm. bet opens the form modally, the buttons shift amounts between the goldamount
''' and betamount texts, and ConfirmBet copies them out and closes the form, which returns control
''' to bet's caller.
''' </summary>
Public Class PlaceYourBet
    Public Sub bet()
        ' ShowDialog blocks, so bet returns only after the form closes.
        ShowDialog()
    End Sub

    Private Sub Bet5_Click(sender As Object, e As EventArgs) Handles Bet5.Click
        ' Text is converted to a number; non-numeric text throws InvalidCastException.
        If (goldamount.Text >= 5) Then
            goldamount.Text -= 5
            betamount.Text += 5
        End If
    End Sub

    Private Sub Bet10_Click(sender As Object, e As EventArgs) Handles Bet10.Click
        If (goldamount.Text >= 10) Then
            goldamount.Text -= 10
            betamount.Text += 10
        End If
    End Sub

    Private Sub Bet25_Click(sender As Object, e As EventArgs) Handles Bet25.Click
        If (goldamount.Text >= 25) Then
            goldamount.Text -= 25
            betamount.Text += 25
        End If
    End Sub

    Private Sub Bet50_Click(sender As Object, e As EventArgs) Handles Bet50.Click
        If (goldamount.Text >= 50) Then
            goldamount.Text -= 50
            betamount.Text += 50
        End If
    End Sub

    Private Sub MinusBet5_Click(sender As Object, e As EventArgs) Handles MinusBet5.Click
        ' Removing stake mirrors adding it and is refused when the stake is below the step.
        If (betamount.Text >= 5) Then
            betamount.Text -= 5
            goldamount.Text += 5
        End If
    End Sub

    Private Sub MinusBet10_Click(sender As Object, e As EventArgs) Handles MinusBet10.Click
        If (betamount.Text >= 10) Then
            betamount.Text -= 10
            goldamount.Text += 10
        End If
    End Sub

    Private Sub MinusBet25_Click(sender As Object, e As EventArgs) Handles MinusBet25.Click
        If (betamount.Text >= 25) Then
            betamount.Text -= 25
            goldamount.Text += 25
        End If
    End Sub

    Private Sub MinusBet50_Click(sender As Object, e As EventArgs) Handles MinusBet50.Click
        If (betamount.Text >= 50) Then
            betamount.Text -= 50
            goldamount.Text += 50
        End If
    End Sub

    Private Sub ClearBet_Click(sender As Object, e As EventArgs) Handles ClearBet.Click
        ' CInt makes += add the bet; with two strings it would join their text.
        goldamount.Text += CInt(betamount.Text)
        betamount.Text = 0
    End Sub

    Private Sub ConfirmBet_Click(sender As Object, e As EventArgs) Handles ConfirmBet.Click
        ' Closing the form any other way copies nothing.
        ArrangeDiceForm.betamount.Text = betamount.Text
        ArrangeDiceForm.player_money.Text = goldamount.Text
        Close()
    End Sub
End Class
