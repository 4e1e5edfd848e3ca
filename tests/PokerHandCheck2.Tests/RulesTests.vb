''' <summary>
''' Checks Wager's bet arithmetic and Deck's contents. Bet keeps the bet count within MaxWager and
''' the credit, returning the part the credit could not cover. MaxBet returns False when credit
''' cannot fill the bet, yet still places what it can, and RepeatBet places the last round's bet
''' again after GameOver cleared it. The deck tests draw every card and expect EOD right after the
''' last one.
''' </summary>
Public Class WagerTests
    <Fact>
    Sub BetStopsAtTheMaximum()
        Dim w As New Wager With {.Credit = 100, .MaxWager = 10}
        w.Bet(8)
        ' 8 + 5 is held at the maximum of 10 and the shortfall is 0, so the credit falls by 10 to
        ' 90.
        Assert.Equal(0, w.Bet(5))
        Assert.Equal(10, w.BetCount)
        Assert.Equal(90, w.Credit)
    End Sub

    <Fact>
    Sub BetShortOfCreditReturnsTheShortfall()
        Dim w As New Wager With {.Credit = 3, .MaxWager = 5}
        ' With 3 credits, only 3 of the 5 are placed and 2 are returned.
        Assert.Equal(2, w.Bet(5))
        Assert.Equal(3, w.BetCount)
        Assert.Equal(0, w.Credit)
    End Sub

    <Fact>
    Sub MaxBetFillsTheBetOrFails()
        Dim w As New Wager With {.Credit = 500, .MaxWager = 10}
        Assert.True(w.MaxBet())
        Assert.Equal(10, w.BetCount)
        Assert.Equal(490, w.Credit)
        Dim poor As New Wager With {.Credit = 4, .MaxWager = 10}
        Assert.False(poor.MaxBet())
        Assert.Equal(4, poor.BetCount)
    End Sub

    <Fact>
    Sub RepeatBetPlacesLastRoundsBet()
        Dim w As New Wager With {.Credit = 100, .MaxWager = 10}
        w.Bet(7)
        w.GameOver()
        Assert.Equal(0, w.BetCount)
        Assert.True(w.RepeatBet())
        Assert.Equal(7, w.BetCount)
        ' 100 - 7 - 7 = 86.
        Assert.Equal(86, w.Credit)
    End Sub
End Class

Public Class DeckTests
    <Fact>
    Sub DeckHoldsEachCardOnceThenEnds()
        Dim d As New Deck
        Dim seen As New Collections.Generic.HashSet(Of Integer)
        d.Shuffle()
        For i As Integer = 1 To 52
            Dim c As GameCard.Card = d.Draw()
            Assert.True(c.isNormal)
            ' Suit * 100 + Number gives each card a distinct key, so Add returns False on a
            ' repeated card.
            Assert.True(seen.Add(c.Suit * 100 + c.Number))
        Next
        Assert.True(d.EOD)
    End Sub

    <Fact>
    Sub JokersFollowTheNormalCards()
        Dim d As New Deck
        d.Create(1, 4)
        For i As Integer = 1 To 52
            Assert.True(d.Draw().isNormal)
        Next
        For i As Integer = 1 To 4
            Dim c As GameCard.Card = d.Draw()
            Assert.False(c.isNormal)
            ' Jokers come after the 52 normal cards, numbered 1 to 4 through Wild, when no shuffle
            ' follows Create.
            Assert.Equal(i, c.Wild)
        Next
        Assert.True(d.EOD)
    End Sub
End Class
