''' <summary>
''' Drives frmHiandLo through its buttons with a deck chosen in advance. Dealt finds the first seed
''' whose first three cards pass a test, bets one credit, reseeds the generator and clicks Deal, so
''' gameStart shuffles that same deck. Each test then calls High or Low and reads the labels,
''' btnDeal's Tag and the saved credit. Credit starts at 500 before each form opens.
''' </summary>
Public Class HiLoTests
    ''' <summary>Hi-Lo Double after a deal of one credit, from a deck whose first three cards pass the test.</summary>
    Private Shared Function Dealt(ByVal Test As Func(Of GameCard.Card(), Boolean)) As frmHiandLo
        Dim seed As Integer = SeedWhere(3, Test)
        Settings.Credit = 500
        Dim f As New frmHiandLo
        f.Show()
        f.btnBet.PerformClick()
        ' Reseeding comes after Load, whose Randomize call would otherwise replace the seed before
        ' the deal.
        Reseed(seed)
        f.btnDeal.PerformClick()
        WaitAsAPlayer()
        Return f
    End Function

    Private Shared Function AceThenOther(ByVal c As GameCard.Card()) As Boolean
        Return c(0).Number = GameCard.Number.A AndAlso c(1).Number <> GameCard.Number.A
    End Function

    <Fact>
    Sub BetDealCallAndTakeTheWin()
        ' A two is the lowest rank, so High wins: the win goes from 1 to 2, and collecting gives
        ' 500 - 1 + 2 = 501.
        Using f = Dealt(Function(c) c(0).Number = GameCard.Number.Two AndAlso c(1).Number <> GameCard.Number.Two)
            Assert.Equal("HIGH or LOW", f.lblMessage.Text)
            f.btnHigh.PerformClick()
            Assert.Equal("2", f.lblWin.Text)
            f.btnDeal.PerformClick()
            Assert.Equal("501", f.lblCredit.Text)
            Assert.Equal(501, Settings.Credit)
        End Using
    End Sub

    <Fact>
    Sub RightCallDoublesWithTheAceHighest()
        Using f = Dealt(AddressOf AceThenOther)
            f.btnLow.PerformClick()
            Assert.Equal("WINNER!!", f.lblMessage.Text)
            Assert.Equal("2", f.lblWin.Text)
            Assert.Equal("Collect", f.btnDeal.Tag)
        End Using
    End Sub

    ''' <summary>A second High, clicked before the drawn card becomes the base, does nothing.</summary>
    <Fact>
    Sub CallDuringThePauseIsIgnored()
        Using f = Dealt(Function(c) GameCard.Number.A < c(0).Number AndAlso c(0).Number < c(1).Number AndAlso c(1).Number < c(2).Number)
            ' The queued click runs inside the first click's DoEvents while the Tag is blank, so
            ' it returns at once; with three ascending cards it would otherwise double the win
            ' again to 4.
            f.BeginInvoke(Sub() f.btnHigh.PerformClick())
            f.btnHigh.PerformClick()
            Assert.Equal("2", f.lblWin.Text)
            Assert.Equal("Collect", f.btnDeal.Tag)
        End Using
    End Sub

    <Fact>
    Sub WrongCallLosesTheWin()
        Using f = Dealt(AddressOf AceThenOther)
            f.btnHigh.PerformClick()
            Assert.Equal("GAME OVER", f.lblMessage.Text)
            Assert.Equal("0", f.lblWin.Text)
            Assert.Equal("Deal", f.btnDeal.Tag)
            f.btnDeal.PerformClick()
            ' 500 - 1 + 0 = 499. This Deal click changes nothing, because GameOver cleared the
            ' bet.
            Assert.Equal(499, Settings.Credit)
        End Using
    End Sub

    <Fact>
    Sub SameRankKeepsTheWin()
        Using f = Dealt(Function(c) c(0).Number = c(1).Number)
            f.btnLow.PerformClick()
            Assert.Equal("1", f.lblWin.Text)
            Assert.Equal("Collect", f.btnDeal.Tag)
        End Using
    End Sub

    <Fact>
    Sub SpentDeckIsRenewed()
        Using f = Dealt(Function(c) True)
            ' This is the form's own deck, which gameCall refills in place when it is spent.
            Dim d As Deck = GetPrivate(f, "d")
            Do Until d.EOD
                d.Draw()
            Loop
            f.btnHigh.PerformClick()
            Assert.False(d.EOD)
        End Using
    End Sub

    <Fact>
    Sub CallsOutsideARoundDoNothing()
        Settings.Credit = 500
        Using f As New frmHiandLo
            f.Show()
            f.btnHigh.PerformClick()
            Assert.Equal("GAME OVER", f.lblMessage.Text)
        End Using
    End Sub
End Class
