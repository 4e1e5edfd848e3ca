' Runs a Jacks or Better video poker game in a form, with bets going through the Wager object,
' whose ChangeCredit and ChangeWager events refresh the credit and bet labels. Starting a game
' shuffles a new Deck, deals five cards into the Poker hand, lights the pay-table row of the rated
' hand and marks suggested holds. The next Deal click replaces the unheld cards, rates the final
' hand and counts the payout into the credit one coin at a time. The Deal button's Tag holds the
' game phase, which the click handlers, the key handler and gameHoldCard all read. Credit is read
' from My.Settings at load and written back at game start and after each payout.
Imports System.Media

Public Class frmJacksOrBetter
#Region "Instance Variables"
    ''' <summary>
    ''' The enum values are used as indexes into lblPay, so their order must match the lblPay
    ''' assignments in the Load handler; NH is 9 and has no label, so callers check for it before
    ''' indexing.
    ''' </summary>
    Enum JBHand                 '役
        RF = 0      'Royal Flash
        SF = 1      'Straight Flash
        K4 = 2      '4 of a Kind
        FH = 3      'Fullhouse
        FL = 4      'Flash
        [ST] = 5     'Straight
        K3 = 6      '3 of a Kind
        TP = 7      '2 Pair
        JB = 8      'Jacks or Better
        NH = 9      'NoHand
    End Enum

    ''' <summary>
    ''' Counted down to zero during the payout loop, so it is zero once gameDraw returns.
    ''' </summary>
    Private iWin As Integer             '払い戻し額
    Private iPaid As Integer            '表示する払い出し額
    ''' <summary>
    ''' Set by a Deal click in the "Collect" phase; after that the payout loop stops sleeping and
    ''' pumping messages and finishes the count at once.
    ''' </summary>
    Private bSkip As Boolean            '払い出しをスキップする

    ''' <summary>
    ''' Indexes 0 to 4 match pbCard and lblHold; cleared in gameStart, toggled by gameHoldCard and
    ''' read by gameDraw to decide which cards to replace.
    ''' </summary>
    Private bHold(4) As Boolean         'True-Hold/False-Draw
    Private pbCard(4) As PictureBox     '手札
    Private lblHold(4) As Label         'Hold/Draw
    Private lblPay(8) As Label          'Pay Table

    Private d As New Deck               'GameDeck
    Private p As New Poker              'Player’s Hand

    '=== 賭け金の処理 ===
    Private WithEvents w As New Wager

    '=== システム設定 ===
    '---音源を複数鳴らしたい場合
    Private sndTramp As New SoundPlayer(My.Resources.tramp)     'カード
    Private sndCoin As New SoundPlayer(My.Resources.cho)        '払い戻し中のコイン
    Private sndCancel As New SoundPlayer(My.Resources.fi)       'Hold CANCEL

#End Region

#Region "システム"
    ''' <summary>
    ''' Copies the designer controls into arrays so the game code can loop over cards and pay rows
    ''' by index, loads the saved credit and sets a MaxWager of 10, which the Bet button and the
    ''' Royal payout in gameDraw compare against.
    ''' </summary>
    Private Sub frmJacksOrBetter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        '=== 乱数の初期化 ===
        Randomize()

        '=== ポーカー ===
        '---PictureBox
        pbCard(0) = pbHand1
        pbCard(1) = pbHand2
        pbCard(2) = pbHand3
        pbCard(3) = pbHand4
        pbCard(4) = pbHand5

        '---Hold/Draw
        lblHold(0) = lblHold1
        lblHold(1) = lblHold2
        lblHold(2) = lblHold3
        lblHold(3) = lblHold4
        lblHold(4) = lblHold5

        '---PayTable
        lblPay(0) = lblPayRF
        lblPay(1) = lblPaySF
        lblPay(2) = lblPay4K
        lblPay(3) = lblPayFH
        lblPay(4) = lblPayFL
        lblPay(5) = lblPayST
        lblPay(6) = lblPay3K
        lblPay(7) = lblPayTP
        lblPay(8) = lblPayJB

        '=== クレジットの読み込み ===
        w.Credit = My.Settings.Credit

        '=== MaxWagerの設定 ===
        w.MaxWager = 10
    End Sub

    ''' <summary>
    ''' Digits 1 to 5 on the main row or keypad map to card indexes 0 to 4; gameHoldCard ignores
    ''' them outside the "Draw" phase.
    ''' </summary>
    Private Sub frmJacksOrBetter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Me.KeyDown
        'キーでHoldできるようにする
        Select Case e.KeyCode
            Case Keys.D1, Keys.NumPad1
                gameHoldCard(0)
            Case Keys.D2, Keys.NumPad2
                gameHoldCard(1)
            Case Keys.D3, Keys.NumPad3
                gameHoldCard(2)
            Case Keys.D4, Keys.NumPad4
                gameHoldCard(3)
            Case Keys.D5, Keys.NumPad5
                gameHoldCard(4)
        End Select
    End Sub

    Private Sub miAddCredit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAddCredit.Click
        w.Credit += 500
    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

#End Region

#Region "ポーカー処理"
    '=== ポーカー処理 ===
    '---遊び方
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim strText As String
        strText = "Jacks or Better" & vbCrLf & vbCrLf _
                & "J以上のワンペアで役になります。" & vbCrLf _
                & "MaxBet(10Bet)時のロイヤルフラッシュは1000倍の配当になります。"
        MsgBox(strText)
    End Sub

    '=== 賭け金の処理 ===
    Private Sub btnBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBet.Click
        '---Betの処理
        w.Bet(1)

        '--- Max Bet の検査
        If w.BetCount = w.MaxWager Then
            ' Bets are added one at a time, and the bet that reaches MaxWager deals at once, so
            ' the tenth Bet click starts the game.
            gameStart()
        End If
    End Sub

    Private Sub btnMaxBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxBet.Click
        ' When MaxBet returns False, no game starts and the buttons are left as they were.
        If w.MaxBet = False Then
            Exit Sub
        End If

        '--- ゲームスタート
        gameStart()

    End Sub
    Private Sub btnRepeatBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeatBet.Click
        '--- 前回のベット枚数が現在のベット枚数より大きいとき
        If w.BetCount < w.OldBetCount Then
            '--- RepeatBet成功
            If w.RepeatBet Then
                '--- ゲームスタート
                gameStart()
            End If
        End If
    End Sub

    Private Sub btnDeal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeal.Click
        ' The Tag holds the game state. It goes from "Deal" to "Draw" in gameStart, to "Collect"
        ' in gameDraw, and back to "Deal" after payout. gameHoldCard acts only in "Draw".
        Select Case btnDeal.Tag
            Case "Deal"
                ' A Deal click with no bet placed is ignored.
                If w.BetCount <= 0 Then Exit Sub
                gameStart()

            Case "Draw"
                gameDraw()

            Case "Collect"
                ' This branch is reachable only while the payout loop is pumping messages, because
                ' gameDraw re-enables Deal just before that loop.
                bSkip = True
        End Select
    End Sub

    Private Sub pbHand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles pbHand1.Click, pbHand2.Click, pbHand3.Click, pbHand4.Click, pbHand5.Click
        ' The clicked box's Tag is converted late-bound to an Integer index; gameHoldCard drops
        ' values outside 0 to 4.
        gameHoldCard(sender.tag)
    End Sub

    Private Sub w_ChangeCredit(ByVal Credit As Object) Handles w.ChangeCredit
        lblCredit.Text = Credit
    End Sub

    Private Sub w_ChangeWager(ByVal Wager As Object) Handles w.ChangeWager
        lblBet.Text = Wager
    End Sub

    Private Sub gameStart()
        Dim i As Integer, iPair As Integer
        Dim chkHand As JBHand

        '--- クレジットの書き込み
        My.Settings.Credit = w.Credit

        ' The betting buttons stay off until gameDraw finishes paying out, so DoEvents in the
        ' animations cannot start a second game.
        btnBet.Enabled = False
        btnMaxBet.Enabled = False
        btnRepeatBet.Enabled = False
        btnDeal.Enabled = False

        '--- 画面の初期化
        iWin = 0
        lblWin.Text = "0"
        iPaid = 0
        lblPaid.Text = "0"

        '--- ポーカー
        'カードの準備
        d.Create(1, 0)
        d.Shuffle(100)

        'ゲーム画面の初期化
        lblMessage.Text = "GOOD LUCK"   'メッセージの表示
        For i = 0 To 4
            lblHold(i).ForeColor = Color.White  'Holdの色の初期化
            lblHold(i).Text = ""             'Holdの表示の初期化
            ' Clearing the Tag makes a cancelled hold on an unsuggested card return to blank text
            ' in gameHoldCard.
            lblHold(i).Tag = ""              'tagプロパティ取得処理
            bHold(i) = False                'Holdのフラグ
        Next
        For i = 0 To 8
            lblPay(i).BackColor = Color.FromArgb(0, 64, 0)    'Pay Tableの色の初期化
        Next

        'カードの裏面（Back.Jpeg）表示
        For i = 0 To 4
            pbCard(i).Image = My.Resources.back
            ' Repaints each card before the UI thread sleeps, which gives the one-by-one dealing
            ' effect.
            Application.DoEvents()                          'イメージの更新
            sndTramp.Play()                                 'サウンドの再生
            Threading.Thread.Sleep(100)                     'スリープ
        Next
        Threading.Thread.Sleep(100)

        'カードをめくって表示
        For i = 0 To 4
            p.Hand(i) = d.Draw
            ' The card is shown from the resource whose name getCardName builds from its suit and
            ' number.
            pbCard(i).Image = My.Resources.ResourceManager.GetObject(getCardName(p.Hand(i)))
            Application.DoEvents()
            sndTramp.Play()
            Threading.Thread.Sleep(200)
        Next

        '役の表示とHoldの候補
        chkHand = gameChkHand(p)
        ' NH is skipped here because lblPay has only indexes 0 to 8.
        If chkHand <> JBHand.NH Then
            lblPay(chkHand).BackColor = Color.FromArgb(192, 0, 0)
        End If
        Select Case chkHand
            ' Hands that use all five cards get every card suggested; four and three of a kind,
            ' two pair and Jacks or Better fall to Case Else and take their marks from the pair
            ' composition.
            Case JBHand.RF, JBHand.SF, JBHand.FH, JBHand.FL, JBHand.[ST] 'Auto-Hold
                ' Bit i marks card i. ALL is binary 11111, which marks all five cards.
                iPair = Poker.Composition.ALL       'バイナリ表示で、すべてHold
            Case JBHand.NH                  'NoHand
                iPair = Poker.Composition.NoHand    'バイナリ表示で、すべてDraw
            Case Else
                iPair = p.getPairComposition()
        End Select

        'Hold/Drawの表示
        For i = 0 To 4
            ' Tests bit i of the mask; for example, iPair = 19 (binary 10011) marks cards 0, 1 and
            ' 4. Only the label changes, so the player must still hold each card.
            If (iPair >> i) Mod 2 = 1 Then
                lblHold(i).ForeColor = Color.DarkOrange
                lblHold(i).Text = "Hold Me !"
                lblHold(i).Tag = "Hold Me !"
            End If
        Next

        lblMessage.Text = "HOLD or DRAW"     'メッセージの表示
        ' Switching the Tag to "Draw" lets gameHoldCard act and sends the next Deal click to
        ' gameDraw.
        btnDeal.Tag = "Draw"
        btnDeal.Enabled = True

    End Sub

    Private Sub gameDraw()
        Dim i As Integer, chkHand As JBHand
        ' Deal is off and the Tag leaves "Draw" during the draw animation, because DoEvents would
        ' otherwise let a click run gameDraw again or change a hold.
        btnDeal.Enabled = False
        btnDeal.Tag = "Collect"
        lblMessage.Text = "GOOD LUCK"   'メッセージの表示
        '--- Holdしていないカードの削除
        For i = 0 To 4
            If Not bHold(i) Then
                ' Held cards keep their "HOLD" text, while suggestions on unheld cards are cleared
                ' before the redraw.
                lblHold(i).Text = ""    'Holdの表示になっていたら消す
            End If
        Next


        'カードの裏面（Back.Jpeg）表示
        For i = 0 To 4
            If Not bHold(i) Then        'Holdしていなかったらカードを裏返す
                pbCard(i).Image = My.Resources.back
                Application.DoEvents()                          'イメージの更新
                sndTramp.Play()                                 'サウンドの再生
                Threading.Thread.Sleep(100)                     'スリープ
            End If
        Next
        Threading.Thread.Sleep(200)

        '--- 新しいカードに取り換える
        For i = 0 To 4
            If Not bHold(i) Then
                p.Hand(i) = d.Draw
                pbCard(i).Image = My.Resources.ResourceManager.GetObject(getCardName(p.Hand(i)))
                Application.DoEvents()
                sndTramp.Play()
                Threading.Thread.Sleep(200)
            End If
        Next

        '--- ペアチェック後の画面作り
        'ペア表示の初期化
        For i = 0 To 8
            lblPay(i).BackColor = Color.FromArgb(0, 64, 0)    'Pay Tableの色の初期化
        Next

        ' The final hand is rated again and the win is the bet count times its multiplier; for
        ' example, a full house on a 5-coin bet pays 5 * 6 = 30.
        chkHand = gameChkHand(p)
        iWin = 0
        If chkHand <> JBHand.NH Then
            lblPay(chkHand).BackColor = Color.FromArgb(192, 0, 0)
            Select Case chkHand
                Case JBHand.RF
                    ' A Royal pays 10000 only on the full 10-coin bet, which is 1000 per coin; on
                    ' 9 coins it pays 9 * 500 = 4500.
                    If w.BetCount = w.MaxWager Then
                        iWin = 10000                        'Royal Flash
                    Else
                        iWin = w.BetCount * 500             '500x
                    End If
                Case JBHand.SF
                    iWin = w.BetCount * 100                 '100x
                Case JBHand.K4
                    iWin = w.BetCount * 20                  '20x
                Case JBHand.FH
                    iWin = w.BetCount * 6                   '6x
                Case JBHand.FL
                    iWin = w.BetCount * 5                   '5x
                Case JBHand.ST
                    iWin = w.BetCount * 4                   '4x
                Case JBHand.K3
                    iWin = w.BetCount * 3                   '3x
                Case JBHand.TP
                    iWin = w.BetCount * 2                   '2x
                Case JBHand.JB
                    iWin = w.BetCount                       '1x
            End Select

        End If

        lblWin.Text = iWin.ToString
        If iWin = 0 Then
            lblMessage.Text = "GAME OVER"   'メッセージの表示
        Else
            lblMessage.Text = "WINNER!!"    'メッセージの表示
        End If
        w.GameOver()

        ' Deal is on again before payout so that clicking it during the count goes to the
        ' "Collect" branch.
        btnDeal.Enabled = True
        bSkip = False
        If iWin > 0 Then
            sndCoin.PlayLooping()           'サウンドの再生
        End If
        '--- 賞金を払い出す
        Do While iWin > 0
            ' Each pass moves one coin from the win to the credit, so a win of 30 takes about 1.5
            ' seconds at 50 ms per coin unless skipped.
            iWin = iWin - 1
            w.Credit += 1
            iPaid += 1
            lblPaid.Text = iPaid.ToString
            If Not bSkip Then
                ' Sleeping and DoEvents run only until bSkip is set; after that the rest of the
                ' win is added with no repaint until the loop ends.
                Threading.Thread.Sleep(50)
                Application.DoEvents()
            End If
        Loop

        sndCoin.Stop()                      'サウンドストップ

        ' The credit is saved only after the whole win has been added.
        My.Settings.Credit = w.Credit       'クレジットの保存
        ' The bets come on only after the count, because DoEvents would otherwise let one start a
        ' new game inside it.
        btnBet.Enabled = True
        btnMaxBet.Enabled = True
        btnRepeatBet.Enabled = True
        ' Returning the Tag to "Deal" is the last step, so Deal clicks during the payout still
        ' reach the "Collect" branch.
        btnDeal.Tag = "Deal"
    End Sub

    Private Function getCardName(ByVal c As GameCard.Card) As String
        ' Index 0 of each array is an empty entry so that suit and number values starting at 1
        ' index them directly; for example, Suit 2 and Number 10 give "hT".
        Dim strSuit() As String = {"", "s", "h", "c", "d"}
        Dim strNumber() As String = {"", "A", "2", "3", "4", "5", "6", "7", "8", "9", "T", "J", "Q", "K"}
        Return strSuit(c.Suit) & strNumber(c.Number)
    End Function

    ''' <summary>
    ''' Toggles the hold on one card; cancelling puts back the label's Tag text, so a suggested card
    ''' shows "Hold Me !" again in orange and any other card goes blank.
    ''' </summary>
    Private Sub gameHoldCard(ByVal Index As Integer)
        If btnDeal.Tag <> "Draw" Then Exit Sub                      'Drawの状態では無いとき
        If Index < 0 Or Index > 4 Then Exit Sub                     'Hold可能なプレイヤーの手札ではない
        bHold(Index) = Not bHold(Index)
        If bHold(Index) Then
            sndTramp.Play()
            lblHold(Index).ForeColor = Color.White
            lblHold(Index).Text = "HOLD"
        Else
            sndCancel.Play()
            lblHold(Index).ForeColor = Color.DarkOrange
            lblHold(Index).Text = lblHold(Index).Tag
        End If
    End Sub

    ''' <summary>
    ''' The tests run from the highest hand down and the first match wins, so a Royal flush is never
    ''' reported as a plain flush or straight. The parameter p shadows the form's hand field.
    ''' </summary>
    Private Function gameChkHand(ByRef p As Poker) As JBHand
        Dim pH As Poker.Pair

        gameChkHand = JBHand.NH
        pH = p.getPairHand()
        p.chkPairComposition()

        If p.isRoyal And p.isFlash Then                     'Royal & Flash ?
            gameChkHand = JBHand.RF
        ElseIf p.isStraight And p.isFlash Then              'Straight & Flash
            gameChkHand = JBHand.SF
        ElseIf pH = Poker.Pair.FourOfAKind Then             '4 of a Kind
            gameChkHand = JBHand.K4
        ElseIf pH = Poker.Pair.Fullhouse Then               'Fullhouse
            gameChkHand = JBHand.FH
        ElseIf p.isFlash Then                               'Flash
            gameChkHand = JBHand.FL
        ElseIf p.isRoyal Or p.isStraight Then               'Straight
            gameChkHand = JBHand.ST
        ElseIf pH = Poker.Pair.ThreeOfAKind Then            '3 of a Kind
            gameChkHand = JBHand.K3
        ElseIf pH = Poker.Pair.TwoPair Then                 '2 pair
            gameChkHand = JBHand.TP
        ElseIf pH = Poker.Pair.OnePair And (p.CompositionFirst = GameCard.Number.A Or p.CompositionFirst >= GameCard.Number.J) Then   'Jacks or Better
            gameChkHand = JBHand.JB
        End If

    End Function


#End Region

End Class
