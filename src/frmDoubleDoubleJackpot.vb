''' <summary>
''' Runs a five-card draw video poker round with a Jacks-or-Better style pay table and extra
''' four-of-a-kind tiers. Betting buttons feed w, and gameStart deals five cards, classifies them
''' with gameChkHand and marks suggested holds. Clicks or the 1–5 keys then toggle bHold through
''' gameHoldCard. gameDraw replaces the unheld cards, pays by the classified hand and counts the win
''' into credit. btnDeal.Tag ("Deal", "Draw", "Collect") is the shared state that decides what a
''' Deal click does and whether holds are accepted.
''' </summary>
Public Class frmDoubleDoubleJackpot

#Region "Frm Member"
  Private iWin As Integer
  Private iPaid As Integer
  Private bSkip As Boolean
  ''' <summary>
  ''' Index i of bHold, pbCard and lblHold is the same card position, 0 to 4, matching p.Hand(i).
  ''' </summary>
  Private bHold(4) As Boolean
  Private pbCard(4) As PictureBox
  Private lblHold(4) As Label
  ''' <summary>
  ''' Indexed by JBHand value, so lblPay(JBPH) lights the matching pay row; NH (13) has no row and
  ''' is always excluded before indexing.
  ''' </summary>
  Private lblPay(12) As Label
  Private d As New Deck
  Private p As New Poker
  Private WithEvents w As New Wager
  Private sndTramp As New System.Media.SoundPlayer(My.Resources.tramp)
  Private sndCoin As New System.Media.SoundPlayer(My.Resources.cho)
  Private sndCancel As New System.Media.SoundPlayer(My.Resources.fi)

#End Region

#Region "Form Enum"
  ''' <summary>
  ''' Declaration order is the lblPay index order set in Load (RF = 0 … JB = 12), so reordering
  ''' members breaks the pay-row highlight.
  ''' </summary>
  Enum JBHand As Integer
    RF
    SF
    A4F
    A4
    F4A
    F4
    K4
    FH
    FL
    ST
    K3
    TP
    JB
    NH
  End Enum
#End Region

#Region "Frm Event"

  Private Sub frmDoubleDoubleJackpot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Seeds VB's Rnd so each session deals differently.
    Randomize()
    pbCard(0) = pbHand1
    pbCard(1) = pbHand2
    pbCard(2) = pbHand3
    pbCard(3) = pbHand4
    pbCard(4) = pbHand5
    lblHold(0) = lblHold1
    lblHold(1) = lblHold2
    lblHold(2) = lblHold3
    lblHold(3) = lblHold4
    lblHold(4) = lblHold5
    lblPay(0) = lblPayRF
    lblPay(1) = lblPaySF
    lblPay(2) = lblPay4AF
    lblPay(3) = lblPay4A
    lblPay(4) = lblPay4FA
    lblPay(5) = lblPay4F
    lblPay(6) = lblPay4K
    lblPay(7) = lblPayFH
    lblPay(8) = lblPayFL
    lblPay(9) = lblPayST
    lblPay(10) = lblPay3K
    lblPay(11) = lblPayTP
    lblPay(12) = lblPayJB

    ' Credit is restored from settings and written back at each game start and after each payout.
    w.Credit = My.Settings.Credit
    w.MaxWager = 10
  End Sub

  Private Sub frmDoubleDoubleJackpot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    Select Case e.KeyCode
      Case Keys.D1, Keys.NumPad1 : gameHoldCard(0)
      Case Keys.D2, Keys.NumPad2 : gameHoldCard(1)
      Case Keys.D3, Keys.NumPad3 : gameHoldCard(2)
      Case Keys.D4, Keys.NumPad4 : gameHoldCard(3)
      Case Keys.D5, Keys.NumPad5 : gameHoldCard(4)
    End Select
  End Sub

  Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
    Dim strMsg As String = "Double Double Jackpot" & vbCrLf & vbCrLf
    strMsg &= "J以上のワンペアで役になります。" & vbCrLf
    strMsg &= "MaxBet(10Bet)時のロイヤルフラッシュは1000倍の配当になります。" & vbCrLf
    strMsg &= "ツーペアの配当が低い代わりに、フォーカードの配当が高くなっています。" & vbCrLf
    strMsg &= "フォーカードの時に、構成するカードや余ったカードの種類によって配当が異なります。"
    MsgBox(strMsg)
  End Sub

  Private Sub btnBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBet.Click
    w.Bet(1)
    ' Betting one coin at a time auto-deals once the count reaches the maximum of 10.
    If w.BetCount = w.MaxWager Then
      Call gameStart()
    End If
  End Sub

  Private Sub btnMaxBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxBet.Click
    If w.MaxBet() Then
      Call gameStart()
    End If
  End Sub

  Private Sub btnRepeatBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeatBet.Click
    ' Repeat works only while the current bet is below the previous round's bet and RepeatBet
    ' reports success.
    If w.BetCount < w.OldBetCount AndAlso _
       w.RepeatBet() Then
      Call gameStart()
    End If
  End Sub

  Private Sub btnDeal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeal.Click
    Select Case btnDeal.Tag
      Case "Deal"
        If w.BetCount > 0 Then
          Call gameStart()
        End If
      Case "Draw"
        Call gameDraw()
      Case "Collect"
        ' During the payout count this makes gameDraw's loop stop sleeping and finish the
        ' remaining credits at once.
        bSkip = True
    End Select
  End Sub

  Private Sub pbHand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbHand1.Click, pbHand2.Click, pbHand3.Click, pbHand4.Click, pbHand5.Click
    ' The control's Tag is passed as the position; gameHoldCard ignores anything outside 0–4.
    Call gameHoldCard(sender.tag)
  End Sub

  Private Sub w_ChangeCredit(ByVal Credit) Handles w.ChangeCredit
    lblCredit.Text = Credit
  End Sub

  Private Sub w_ChangeWager(ByVal Wager) Handles w.ChangeWager
    lblBet.Text = Wager
  End Sub
#End Region

#Region "Game Process"
  Private Sub gameStart()
    Dim JBPH As JBHand
    Dim i As Integer
    Dim iComposition As Integer = 0

    ' Stored before any cards are shown, so a closed form does not lose the credit state of this
    ' round.
    My.Settings.Credit = w.Credit
    btnBet.Enabled = False
    btnMaxBet.Enabled = False
    btnRepeatBet.Enabled = False
    btnDeal.Enabled = False
    iWin = 0
    lblWin.Text = "0"
    iPaid = 0
    lblPaid.Text = "0"
    d.Create(1, 0)
    d.Shuffle(100)
    lblMessage.Text = "GOOD LUCK"
    With p
      For i = 0 To 4
        lblHold(i).ForeColor = Color.White
        lblHold(i).Text = ""
        lblHold(i).Tag = ""
        bHold(i) = False
      Next
      For i = 0 To 12
        lblPay(i).BackColor = Color.FromArgb(0, 0, 192)
      Next

      ' Every card first shows its back, then each face is drawn; DoEvents repaints between sounds
      ' while all buttons are disabled.
      For i = 0 To 4
        pbCard(i).Image = My.Resources.back
        Application.DoEvents()
        sndTramp.Play()
        Threading.Thread.Sleep(100)
      Next i
      Threading.Thread.Sleep(100)
      For i = 0 To 4
        .Hand(i) = d.Draw
        pbCard(i).Image = My.Resources.ResourceManager.GetObject(getCardName(.Hand(i)))
        Application.DoEvents()
        sndTramp.Play()
        Threading.Thread.Sleep(200)
      Next i

      ' The dealt hand is classified only to light its pay row and suggest holds; nothing is paid
      ' here.
      JBPH = gameChkHand(p)
      If JBPH <> JBHand.NH Then
        lblPay(JBPH).BackColor = Color.FromArgb(192, 0, 0)
      End If
      Select Case JBPH
        Case JBHand.RF, JBHand.SF, JBHand.A4F, JBHand.F4A, JBHand.FH, JBHand.FL, JBHand.ST
          ' These hands use all five cards, so all five bits are set: ALL = 0b11111.
          iComposition = Poker.Composition.ALL
        Case JBHand.NH
          iComposition = Poker.Composition.NoHand
        Case Else
          iComposition = .getPairComposition
      End Select
      ' Bit i of iComposition flags card i; for example 0b01001 marks cards 0 and 3 with "Hold Me
      ' !", and the Tag keeps that hint for gameHoldCard.
      For i = 0 To 4
        If (iComposition >> i) Mod 2 = 1 Then
          lblHold(i).ForeColor = Color.DarkOrange
          lblHold(i).Text = "Hold Me !"
          lblHold(i).Tag = "Hold Me !"
        End If
      Next
    End With
    lblMessage.Text = "HOLD or DRAW"
    btnDeal.Tag = "Draw"
    btnDeal.Enabled = True
  End Sub
  Private Sub gameDraw()
    Dim JBPH As JBHand
    Dim i As Integer

    ' Deal is off and the Tag leaves "Draw" during the draw animation, because DoEvents would
    ' otherwise let a click run gameDraw again or change a hold.
    btnDeal.Enabled = False
    btnDeal.Tag = "Collect"
    lblMessage.Text = "GOOD LUCK"
    ' Held cards keep their "HOLD" label and image; only the other positions are cleared and
    ' redealt from the same deck.
    For i = 0 To 4
      If Not bHold(i) Then
        lblHold(i).Text = ""
      End If
    Next
    For i = 0 To 4
      If Not bHold(i) Then
        pbCard(i).Image = My.Resources.back
        Application.DoEvents()
        sndTramp.Play()
        Threading.Thread.Sleep(100)
      End If
    Next
    Threading.Thread.Sleep(200)
    For i = 0 To 4
      If Not bHold(i) Then
        p.Hand(i) = d.Draw
        pbCard(i).Image = My.Resources.ResourceManager.GetObject(getCardName(p.Hand(i)))
        Application.DoEvents()
        sndTramp.Play()
        Threading.Thread.Sleep(200)
      End If
    Next

    For i = 0 To 12
      lblPay(i).BackColor = Color.FromArgb(0, 0, 192)
    Next
    JBPH = gameChkHand(p)
    iWin = 0
    If JBPH <> JBHand.NH Then
      lblPay(JBPH).BackColor = Color.FromArgb(192, 0, 0)

      Select Case JBPH
        Case JBHand.RF
          ' With the maximum bet of 10 a royal pays 10000 instead of 10 × 500 = 5000; with a bet
          ' of 3 it pays 1500.
          If w.BetCount = w.MaxWager Then iWin = 10000 Else iWin = w.BetCount * 500
        Case JBHand.SF : iWin = w.BetCount * 50
        Case JBHand.A4F : iWin = w.BetCount * 320
        Case JBHand.A4 : iWin = w.BetCount * 160
        Case JBHand.F4A : iWin = w.BetCount * 160
        Case JBHand.F4 : iWin = w.BetCount * 80
        Case JBHand.K4 : iWin = w.BetCount * 40
        Case JBHand.FH : iWin = w.BetCount * 7
        Case JBHand.FL : iWin = w.BetCount * 6
        Case JBHand.ST : iWin = w.BetCount * 4
        Case JBHand.K3 : iWin = w.BetCount * 3
        Case JBHand.TP : iWin = w.BetCount
        Case JBHand.JB : iWin = w.BetCount
      End Select
    End If
    lblWin.Text = iWin.ToString

    If iWin = 0 Then
      lblMessage.Text = "GAME OVER"
    Else
      lblMessage.Text = "WINNER!!"
    End If
    ' The payout loop runs after this with btnDeal enabled and tagged "Collect", so a Deal click
    ' can skip the counting.
    w.GameOver()
    btnDeal.Enabled = True
    bSkip = False
    If iWin > 0 Then sndCoin.PlayLooping()
    Do While iWin > 0
      iWin -= 1
      w.Credit += 1
      iPaid += 1
      lblPaid.Text = iPaid.ToString
      ' Each credit takes 50 ms, so a 160-credit win counts for about 8 seconds unless skipped.
      If Not bSkip Then
        Threading.Thread.Sleep(50)
        Application.DoEvents()
      End If
    Loop
    sndCoin.Stop()
    My.Settings.Credit = w.Credit
    ' The bets come on only after the count, because DoEvents would otherwise let one start a new
    ' game inside it.
    btnBet.Enabled = True
    btnMaxBet.Enabled = True
    btnRepeatBet.Enabled = True
    btnDeal.Tag = "Deal"
  End Sub
#End Region

#Region "Procedure Function"
  Private Function getCardName(ByVal c As GameCard.Card) As String
    Dim strSuit() As String = {"", "s", "h", "c", "d"}
    Dim strNumber() As String = {"", "A", "2", "3", "4", "5", "6", "7", "8", "9", "T", "J", "Q", "K"}

    ' Suit and Number index the arrays directly, giving names such as "sA" or "hT" that must match
    ' resource names.
    getCardName = strSuit(c.Suit) & strNumber(c.Number)
  End Function

  Private Sub gameHoldCard(ByVal Index As Integer)
    ' Holds change only between the deal and the draw.
    If btnDeal.Tag <> "Draw" Then Exit Sub
    If Index < 0 Or Index > 4 Then
      Exit Sub
    End If
    bHold(Index) = Not bHold(Index)
    If bHold(Index) Then
      sndTramp.Play()
      lblHold(Index).ForeColor = Color.White
      lblHold(Index).Text = "HOLD"
    Else
      sndCancel.Play()
      lblHold(Index).ForeColor = Color.DarkOrange
      ' Restores the "Hold Me !" hint or an empty label, whichever gameStart put in the Tag.
      lblHold(Index).Text = lblHold(Index).Tag
    End If
  End Sub

  Private Function gameChkHand(ByRef p As Poker) As JBHand
    Dim ph As Poker.Pair

    gameChkHand = JBHand.NH
    ph = p.getPairHand()
    p.chkPairComposition()
    ' Order matters: royal and straight flushes are tested before the four-of-a-kind tiers, and
    ' isRoyal without a flush falls through to ST below.
    If p.isRoyal And p.isFlash Then
      gameChkHand = JBHand.RF
    ElseIf p.isStraight And p.isFlash Then
      gameChkHand = JBHand.SF
    ElseIf ph = Poker.Pair.FourOfAKind Then
      ' Aces four with a J–K kicker is A4F (320×); four J, Q or K with an ace or J–K kicker is F4A
      ' (160×), e.g. four kings plus an ace; four twos to tens is K4.
      If p.CompositionFirst = GameCard.Number.A Then
        If p.CompositionKicker >= GameCard.Number.J Then
          gameChkHand = JBHand.A4F
        Else
          gameChkHand = JBHand.A4
        End If
      ElseIf p.CompositionFirst >= GameCard.Number.J Then
        If p.CompositionKicker = GameCard.Number.A Or p.CompositionKicker >= GameCard.Number.J Then
          gameChkHand = JBHand.F4A
        Else
          gameChkHand = JBHand.F4
        End If
      Else
        gameChkHand = JBHand.K4
      End If
    ElseIf ph = Poker.Pair.Fullhouse Then
      gameChkHand = JBHand.FH
    ElseIf p.isFlash Then
      gameChkHand = JBHand.FL
    ElseIf p.isRoyal Or p.isStraight Then
      gameChkHand = JBHand.ST
    ElseIf ph = Poker.Pair.ThreeOfAKind Then
      gameChkHand = JBHand.K3
    ElseIf ph = Poker.Pair.TwoPair Then
      gameChkHand = JBHand.TP
    ElseIf ph = Poker.Pair.OnePair And _
              (p.CompositionFirst = GameCard.Number.A Or _
               p.CompositionFirst >= GameCard.Number.J) Then
      gameChkHand = JBHand.JB
    End If
  End Function
#End Region

End Class
