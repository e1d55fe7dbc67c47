Public Class PlaceYourBet
    Public Sub bet()
    End Sub

    Private Sub Bet5_Click(sender As Object, e As EventArgs) Handles Bet5.Click
        ' Text is converted to a number; non-numeric text throws InvalidCastException.
        If (goldamount.Text >= 5) Then
            goldamount.Text -= 5
        End If
    End Sub
End Class
