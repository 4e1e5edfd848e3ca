''' <summary>
''' Runs a Hi-Lo double-up game. A bet placed through the Wager object starts a round, and the first
''' card drawn from a freshly created and shuffled deck becomes the base. Each High or Low call
''' draws the next card and compares ranks, with the ace counted above the king: a right call
''' doubles the win, an equal rank leaves it, and a wrong call zeroes it and ends the round.
''' btnDeal.Tag holds the round's state ("Deal" between rounds, "Collect" while calls are accepted,
''' blank during the pause after a call), and Deal in its Collect role pays the win into credit.
''' Credit is saved to My.Settings at each round's start and end, while the Wager's events keep the
''' credit and bet labels current.
''' </summary>
Public Class frmHiandLo
#Region "Instance Variables"
    ''' <summary>
    ''' Starts at the bet count and doubles on each right call, so a bet of 1 grows to 2 and then 4;
    ''' gameEnd pays it into credit.
    ''' </summary>
    Private iWin As Integer             '配当（ダブルアップ中の額）
    Private cBase As GameCard.Card      '比べるカード

    ''' <summary>
    ''' The same Deck instance is refilled by Create, so a reference taken to it stays valid across
    ''' rounds.
    ''' </summary>
    Private d As New Deck               'GameDeck

    '=== 賭け金の処理 ===
    Private WithEvents w As New Wager

    Private sndTramp As New System.Media.SoundPlayer(My.Resources.tramp)     'カード
#End Region

#Region "システム"
    Private Sub frmHiandLo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        '=== 乱数の初期化 ===
        Randomize()

        '=== クレジットの読み込み ===
        w.Credit = My.Settings.Credit

        '=== MaxWagerの設定 ===
        w.MaxWager = 10
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim strText As String
        strText = "Hi-Lo Double" & vbCrLf & vbCrLf _
                & "次のカードが今のカードより高い(HIGH)か低い(LOW)かを当てます。" & vbCrLf _
                & "Aが一番高く、2が一番低いカードです。" & vbCrLf _
                & "当たると配当が2倍になり、続けて当てるかDealで配当を受け取ります。" & vbCrLf _
                & "同じ数字のときは配当はそのままで続きます。外れると配当はなくなります。"
        MsgBox(strText)
    End Sub

    Private Sub w_ChangeCredit(ByVal Credit As Object) Handles w.ChangeCredit
        lblCredit.Text = Credit
    End Sub

    Private Sub w_ChangeWager(ByVal Wager As Object) Handles w.ChangeWager
        lblBet.Text = Wager
    End Sub
#End Region

#Region "ハイ＆ロー処理"
    Private Sub btnBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBet.Click
        w.Bet(1)
        ' A round starts without Deal only when single bets reach MaxWager (10); a smaller bet
        ' waits for the Deal button.
        If w.BetCount = w.MaxWager Then
            gameStart()
        End If
    End Sub

    Private Sub btnMaxBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxBet.Click
        ' MaxBet returns False when credit cannot fill the bet, and then no round starts.
        If w.MaxBet = False Then
            Exit Sub
        End If
        gameStart()
    End Sub

    Private Sub btnDeal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeal.Click
        ' The Tag goes from "Deal" to "Collect" in gameStart and back in gameEnd; it is blank
        ' during gameCall's pause.
        Select Case btnDeal.Tag
            Case "Deal"
                ' Deal with nothing bet does nothing.
                If w.BetCount <= 0 Then Exit Sub
                gameStart()

            Case "Collect"
                gameEnd()
        End Select
    End Sub

    Private Sub btnHigh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHigh.Click
        gameCall(1)
    End Sub

    Private Sub btnLow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLow.Click
        gameCall(-1)
    End Sub

    Private Sub gameStart()
        '--- クレジットの書き込み
        My.Settings.Credit = w.Credit
        btnBet.Enabled = False
        btnMaxBet.Enabled = False

        ' Every round starts from a new 52-card deck with no jokers (Create(1, 0)); the deck is
        ' not carried over.
        d.Create(1, 0)
        d.Shuffle(100)
        cBase = d.Draw
        pbCard1.Image = My.Resources.ResourceManager.GetObject(getCardName(cBase))
        pbCard2.Image = My.Resources.back
        sndTramp.Play()

        iWin = w.BetCount
        lblWin.Text = iWin.ToString
        lblMessage.Text = "HIGH or LOW"
        btnDeal.Tag = "Collect"
    End Sub

    ''' <summary>
    ''' Direction is 1 for High and -1 for Low.
    ''' </summary>
    Private Sub gameCall(ByVal Direction As Integer)
        Dim c As GameCard.Card

        If btnDeal.Tag <> "Collect" Then Exit Sub       'ゲーム中ではない
        If d.EOD Then
            d.Create(1, 0)
            d.Shuffle(100)
        End If
        c = d.Draw
        pbCard2.Image = My.Resources.ResourceManager.GetObject(getCardName(c))
        sndTramp.Play()

        ' Example: the base is an ace (rank 14) and a 9 is drawn, so the sign is -1. A Low call
        ' (-1) matches and doubles the win, while High falls to Case Else.
        Select Case Math.Sign(getCardRank(c) - getCardRank(cBase))
            Case Direction
                iWin *= 2
                lblMessage.Text = "WINNER!!"
            Case 0
                lblMessage.Text = "HIGH or LOW"
            Case Else
                iWin = 0
                lblMessage.Text = "GAME OVER"
        End Select
        lblWin.Text = iWin.ToString
        ' A lost call ends the round at once, so the pause and the base swap below are skipped.
        If iWin = 0 Then
            gameEnd()
            Exit Sub
        End If

        '引いたカードが次に比べるカードになる
        ' The Tag leaves "Collect" during the pause, because DoEvents would otherwise let a click
        ' call or collect again before the drawn card becomes the base.
        btnDeal.Tag = ""
        ' DoEvents paints the drawn card and runs any pending clicks; with the Tag blank, those
        ' clicks return from gameCall and btnDeal_Click without effect.
        Application.DoEvents()
        Threading.Thread.Sleep(500)
        cBase = c
        pbCard1.Image = pbCard2.Image
        pbCard2.Image = My.Resources.back
        btnDeal.Tag = "Collect"
    End Sub

    Private Sub gameEnd()
        '--- 配当をクレジットへ
        w.Credit += iWin
        ' Cleared so that a second gameEnd adds nothing more.
        iWin = 0
        My.Settings.Credit = w.Credit       'クレジットの保存
        ' GameOver leaves BetCount at 0, so Deal refuses to start again until a new bet is placed.
        w.GameOver()
        btnBet.Enabled = True
        btnMaxBet.Enabled = True
        btnDeal.Tag = "Deal"
    End Sub

    Private Function getCardName(ByVal c As GameCard.Card) As String
        ' Index 0 is blank because Suit and Number start at 1; the joined text, such as "sA",
        ' names the card's image resource.
        Dim strSuit() As String = {"", "s", "h", "c", "d"}
        Dim strNumber() As String = {"", "A", "2", "3", "4", "5", "6", "7", "8", "9", "T", "J", "Q", "K"}
        Return strSuit(c.Suit) & strNumber(c.Number)
    End Function

    Private Function getCardRank(ByVal c As GameCard.Card) As Integer
        ' Aが一番高い
        If c.Number = GameCard.Number.A Then Return 14
        Return c.Number
    End Function
#End Region

End Class
