Imports System.Linq
Imports Arrange_Dice

Public Class RollDiceTests
    Private ReadOnly form As New ArrangeDiceForm

    Private Function Roll(ParamArray dice As Integer()) As ModalCloser
        ' ScriptedDice ignores the requested range and dequeues the next scripted face, so each
        ' call must script enough rolls.
        SetPart(form, "diceRandom", New ScriptedDice(dice))
        Dim closer As New ModalCloser
        Raise(form, "RollDice_Click", form, EventArgs.Empty)
        ' The timer stops here, but Seen stays readable for the caller.
        closer.Dispose()
        Return closer
    End Function

    Private Function Shown(name As String) As Boolean
        ' A box counts as shown once its BackgroundImage is set.
        Return Part(Of PictureBox)(form, name).BackgroundImage IsNot Nothing
    End Function

    Private Function TurnRow(turn As Integer) As String()
        Return {"turn" & turn & "die1", "turn" & turn & "die2", "turn" & turn & "sum"}
    End Function

    Private Function Board() As String()
        ' Five turn rows of three names plus the two dice make 17 names.
        Return Enumerable.Range(1, 5).SelectMany(AddressOf TurnRow).Concat({"Die1", "Die2"}).ToArray()
    End Function

    <Fact>
    Public Sub RollShowsTheTwoDiceAndFillsTurnOne()
        ' 3+4 = 7 raises no modal window.
        Assert.Empty(Roll(3, 4).Seen)

        Assert.All(TurnRow(1).Concat({"Die1", "Die2"}), Sub(box) Assert.True(Shown(box), box))
        Assert.All(TurnRow(2), Sub(box) Assert.False(Shown(box), box))
        Assert.Equal("Roll", Part(Of Button)(form, "RollDice").Text)
    End Sub

    <Fact>
    Public Sub FiveRollsEndTheGameAndNewGameClearsTheBoardAndAsksForABet()
        ' The sums 7, 11, 3, 8 and 8 avoid 2 and 12, so none of the five rolls triggers a special
        ' case.
        For Each pair In {({3, 4}), ({5, 6}), ({1, 2}), ({4, 4}), ({6, 2})}
            Roll(pair)
        Next
        Assert.All(Board(), Sub(box) Assert.True(Shown(box), box))
        Assert.Equal("New Game", Part(Of Button)(form, "RollDice").Text)

        ' A roll after the fifth brings up the bet dialog and clears the whole board.
        Assert.Equal({"PlaceYourBet"}, Roll(2, 5).Seen)
        Assert.All(Board(), Sub(box) Assert.False(Shown(box), box))
        Assert.Equal("Roll", Part(Of Button)(form, "RollDice").Text)

        Roll(3, 3)
        Assert.All(TurnRow(1), Sub(box) Assert.True(Shown(box), box))
        Assert.False(Shown("turn2die1"))
    End Sub

    <Fact>
    Public Sub SumOfTwelveLosesAndClearsTheBoardForANewTurnOne()
        Roll(3, 4)
        ' 6+6 = 12 gives "You Lose" and wipes turn one as well.
        Assert.Equal({"You Lose"}, Roll(6, 6).Seen)
        Assert.All(Board(), Sub(box) Assert.False(Shown(box), box))

        Roll(2, 3)
        Assert.All(TurnRow(1), Sub(box) Assert.True(Shown(box), box))
    End Sub

    <Fact>
    Public Sub SumOfTwoShowsDoubleAndKeepsTheBoard()
        ' 1+1 = 2 shows "Double" and keeps the row.
        Assert.Equal({"Double"}, Roll(1, 1).Seen)
        Assert.All(TurnRow(1), Sub(box) Assert.True(Shown(box), box))
    End Sub
End Class
