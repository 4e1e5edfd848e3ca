''' <summary>
''' Runs the two video poker screens through the same tests by type, reaching their controls by name
''' and their private members by reflection. Each test opens a screen with 500 credits and reseeds
''' the generator so the next deal is known. It then checks the bet, win and credit against the pay
''' line marked in red, the hold labels, or the names that gameChkHand returns. Several tests queue
''' a click with BeginInvoke, so it runs the first time the screen lets the message loop run during
''' a draw or a win count, and then check that the click changed nothing.
''' </summary>
Public Class PokerScreenTests
    Private Shared Function Open(ByVal Screen As Type) As Form
        Settings.Credit = 500
        Dim f As Form = CType(Activator.CreateInstance(Screen), Form)
        f.Show()
        Return f
    End Function

    Private Shared Function Ctl(ByVal f As Form, ByVal Name As String) As Control
        ' Find searches nested containers too; indexing 0 throws when no control has the name.
        Return f.Controls.Find(Name, True)(0)
    End Function

    Private Shared Sub Click(ByVal f As Form, ByVal Name As String)
        CType(Ctl(f, Name), Button).PerformClick()
    End Sub

    ''' <summary>The multiple written on the pay line that the screen marks in red.</summary>
    Private Shared Function MarkedMultiple(ByVal f As Form) As Integer
        For Each c As Control In f.Controls
            If c.Name.StartsWith("lblPay") AndAlso c.BackColor = Color.FromArgb(192, 0, 0) Then
                ' Reads the digits after the last "x", so a line ending in "x25" gives 25; CInt
                ' throws if that text is not a number.
                Return CInt(c.Text.Substring(c.Text.LastIndexOf("x"c) + 1))
            End If
        Next
        ' Returning 0 when no line is marked makes the payout check below fail while the win is
        ' positive.
        Return 0
    End Function

    <Theory>
    <InlineData(GetType(frmJacksOrBetter))>
    <InlineData(GetType(frmDoubleDoubleJackpot))>
    Sub RoundPaysByTheMarkedLine(ByVal Screen As Type)
        Using f As Form = Open(Screen)
            Reseed(21)              'five new cards make three of a kind
            Click(f, "btnMaxBet")
            Assert.Equal("10", Ctl(f, "lblBet").Text)
            ' A maximum bet of 10 taken from 500 leaves 490.
            Assert.Equal("490", Ctl(f, "lblCredit").Text)
            Click(f, "btnDeal")
            Dim win As Integer = CInt(Ctl(f, "lblWin").Text)
            Assert.True(win > 0)
            ' The payout is the marked multiple times the bet of 10; a line marked x3 would give a
            ' win of 30 and a credit of 520.
            Assert.Equal(MarkedMultiple(f) * 10, win)
            Assert.Equal((490 + win).ToString, Ctl(f, "lblCredit").Text)
            Assert.Equal(490 + win, Settings.Credit)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(frmJacksOrBetter))>
    <InlineData(GetType(frmDoubleDoubleJackpot))>
    Sub KeyHoldsACard(ByVal Screen As Type)
        Using f As Form = Open(Screen)
            Click(f, "btnMaxBet")
            ' A key pressed while a button has the focus, as a player presses it.
            Dim focused As Control = Ctl(f, "btnDeal")
            ' WndProc is protected, so the message is delivered through reflection, straight to
            ' the focused Deal button, carrying the 2 key.
            Dim args() As Object = {Message.Create(focused.Handle, &H100, New IntPtr(Keys.D2), IntPtr.Zero)}
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(focused, args)
            Assert.Equal("HOLD", Ctl(f, "lblHold2").Text)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(frmJacksOrBetter))>
    <InlineData(GetType(frmDoubleDoubleJackpot))>
    Sub DealtFlushIsHinted(ByVal Screen As Type)
        ' SeedWhere tests the first five cards as a Poker hand; after Reseed, the maximum bet
        ' deals exactly those five.
        Dim seed As Integer = SeedWhere(5, Function(c) New Poker With {.Hand = c}.isFlash)
        Using f As Form = Open(Screen)
            Reseed(seed)
            Click(f, "btnMaxBet")
            For i As Integer = 1 To 5
                Assert.Equal("Hold Me !", Ctl(f, "lblHold" & i).Text)
            Next
        End Using
    End Sub

    ''' <summary>Holds card 1 and clicks Deal at the draw's first repaint, as a player who clicks during the animation.</summary>
    <Theory>
    <InlineData(GetType(frmJacksOrBetter))>
    <InlineData(GetType(frmDoubleDoubleJackpot))>
    Sub ClicksDuringTheDrawAreIgnored(ByVal Screen As Type)
        Using f As Form = Open(Screen)
            Reseed(1)
            Click(f, "btnMaxBet")
            f.BeginInvoke(Sub()
                              ' If either the hold or the second Deal took effect, card 1 would
                              ' survive or an extra draw would follow, and the hand would differ
                              ' from cards 6 to 10.
                              CallPrivate(f, "gameHoldCard", 0)
                              Click(f, "btnDeal")
                          End Sub)
            Click(f, "btnDeal")
            Dim p As Poker = GetPrivate(f, "p")
            ' Seed 1 reproduces the screen's deck: the first five cards were dealt, and the next
            ' five replace all of them in the draw.
            Dim deck() As GameCard.Card = DealtCards(1, 10)
            For i As Integer = 0 To 4
                Assert.Equal(CallPrivate(f, "getCardName", deck(5 + i)), CallPrivate(f, "getCardName", p.Hand(i)))
            Next
        End Using
    End Sub

    ''' <summary>A dealt winner is held and Max Bet clicked at the count's first repaint.</summary>
    <Theory>
    <InlineData(GetType(frmJacksOrBetter))>
    <InlineData(GetType(frmDoubleDoubleJackpot))>
    Sub BetsWaitUntilTheWinIsCounted(ByVal Screen As Type)
        Dim seed As Integer = SeedWhere(5, Function(c) New Poker With {.Hand = c}.getPairHand >= Poker.Pair.ThreeOfAKind)
        Using f As Form = Open(Screen)
            Reseed(seed)
            Click(f, "btnMaxBet")
            For i As Integer = 0 To 4
                ' All five cards are held, so the draw keeps the winning hand and pays it.
                CallPrivate(f, "gameHoldCard", i)
                WaitAsAPlayer()
            Next
            ' Had this Max Bet run during the count, it would take 10 more credits, and the credit
            ' would no longer be 490 + win.
            f.BeginInvoke(Sub() Click(f, "btnMaxBet"))
            Click(f, "btnDeal")
            Dim win As Integer = CInt(Ctl(f, "lblWin").Text)
            Assert.True(win > 0)
            Assert.Equal(490 + win, Settings.Credit)
            Assert.Equal((490 + win).ToString, Ctl(f, "lblCredit").Text)
        End Using
    End Sub

    <Fact>
    Sub CreditCarriesToTheNextGame()
        Using f As Form = Open(GetType(frmJacksOrBetter))
            Click(f, "btnMaxBet")
        End Using
        ' The 10 credits spent in one screen stay saved after it closes, and the next screen opens
        ' showing 490.
        Assert.Equal(490, Settings.Credit)
        Using f As New frmDoubleDoubleJackpot
            f.Show()
            Assert.Equal("490", f.lblCredit.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(frmJacksOrBetter), "sT sJ sQ sK sA", "RF")>
    <InlineData(GetType(frmJacksOrBetter), "hA cK dQ sJ hT", "ST")>
    <InlineData(GetType(frmJacksOrBetter), "h3 cA d5 s2 h4", "ST")>
    <InlineData(GetType(frmJacksOrBetter), "h2 h9 hJ h5 hK", "FL")>
    <InlineData(GetType(frmJacksOrBetter), "hJ c3 sJ d8 h6", "JB")>
    <InlineData(GetType(frmJacksOrBetter), "hT c3 sT d8 h6", "NH")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "dA dK dQ dJ dT", "RF")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "hA cK dQ sJ hT", "ST")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "h3 cA d5 s2 h4", "ST")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "c2 c9 cJ c5 cK", "FL")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "hA c3 sA d8 h6", "JB")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "hT c3 sT d8 h6", "NH")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "sA hA cA dA sK", "A4F")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "sA hA s5 cA dA", "A4")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "sK hK cK dK sA", "F4A")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "sJ hJ cJ dJ s5", "F4")>
    <InlineData(GetType(frmDoubleDoubleJackpot), "s7 h7 c7 d7 sK", "K4")>
    Sub ScreenNamesTheHand(ByVal Screen As Type, ByVal Cards As String, ByVal Expected As String)
        Using f As Form = CType(Activator.CreateInstance(Screen), Form)
            ' The screen is never shown here, since gameChkHand reads only the hand it is given.
            ' The rows cover an ace at both ends of a straight.
            Assert.Equal(Expected, CallPrivate(f, "gameChkHand", Hand(Cards)).ToString())
        End Using
    End Sub
End Class
