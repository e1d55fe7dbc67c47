Imports Arrange_Dice

Public Class PlaceYourBetTests
    Private ReadOnly dialog As New PlaceYourBet

    Private Sub Click(ParamArray buttons As String())
        For Each button In buttons
            ' Each button's handler is found by name and invoked with the dialog as sender.
            Raise(dialog, button & "_Click", dialog, EventArgs.Empty)
        Next
    End Sub

    Private Function Figures() As String()
        Return {Part(Of TextBox)(dialog, "goldamount").Text, Part(Of TextBox)(dialog, "betamount").Text}
    End Function

    <Fact>
    Public Sub BetMovesMoneyToTheBetOnlyWhenTheMoneyCoversIt()
        ' The figures imply money starts at 20 and the bet at 0: 20-10-5 = 5 and 0+10+5 = 15, and
        ' then 25, 50 and 10 each exceed the 5 left.
        Click("Bet10", "Bet5")
        Assert.Equal({"5", "15"}, Figures())
        Click("Bet25", "Bet50", "Bet10")
        Assert.Equal({"5", "15"}, Figures())

        Part(Of TextBox)(dialog, "goldamount").Text = "80"
        ' From 80, Bet25 leaves 55 with 40 bet, and Bet50 leaves 5 with 90 bet.
        Click("Bet25", "Bet50")
        Assert.Equal({"5", "90"}, Figures())
    End Sub

    <Fact>
    Public Sub SubtractAndClearMoveTheBetBackToTheMoney()
        Part(Of TextBox)(dialog, "betamount").Text = "95"
        ' 95-50-25-10 leaves a bet of 10 and money of 20+85 = 105; next, 25 and 50 are refused and
        ' 5 is taken, and then only one 5 fits.
        Click("MinusBet50", "MinusBet25", "MinusBet10")
        Assert.Equal({"105", "10"}, Figures())
        Click("MinusBet25", "MinusBet50", "MinusBet5")
        Assert.Equal({"110", "5"}, Figures())
        Click("MinusBet10", "MinusBet5", "MinusBet5")
        Assert.Equal({"115", "0"}, Figures())

        ' Bet50 and Bet25 give 40 and 75, and ClearBet returns the whole 75.
        Click("Bet50", "Bet25", "ClearBet")
        Assert.Equal({"115", "0"}, Figures())
    End Sub

    <Fact>
    Public Sub ConfirmHandsTheBetAndTheMoneyToTheMainWindowAndCloses()
        ' The clicks run from a timer so they happen while bet() is still in progress.
        Dim player As New Timer With {.Interval = 100}
        AddHandler player.Tick, Sub()
                                    player.Stop()
                                    Click("Bet10", "ConfirmBet")
                                End Sub
        player.Start()
        dialog.bet()

        Assert.False(dialog.Visible)
        Dim main As ArrangeDiceForm = DefaultForm(Of ArrangeDiceForm)()
        Assert.Equal("10", Part(Of TextBox)(main, "betamount").Text)
        ' 20 less the bet of 10.
        Assert.Equal("10", Part(Of TextBox)(main, "player_money").Text)
    End Sub
End Class
