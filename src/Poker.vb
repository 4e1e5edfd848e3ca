''' <summary>
''' Classifies a five-card hand, which may hold wild or blank cards, into poker categories. Every
''' check rescans the shared Hand array: getCardCount, getWildCount and getPairCount feed isFlash,
''' isStraight and isRoyal, and getPairHand looks up PairCheckTable by wild count and matching-pair
''' count. getPairComposition turns that result into a bit mask of the cards that form the hand.
''' chkPairComposition, which needs Hand filled first, spreads the mask into CompositionArray and
''' fills CompositionFirst, CompositionSecond and CompositionKicker. Ace is 1 in raw Number but
''' ranks highest through NumberLankTable.
''' </summary>
Public Class Poker
    Private Const HandCount As Integer = 5
    Public Hand(HandCount - 1) As GameCard.Card

    ''' <summary>
    ''' Filled by chkPairComposition: 1 marks a card or wild in the main group, 2 marks a card of
    ''' the second group in a full house or two pair, and 0 marks a card outside the hand.
    ''' </summary>
    Public CompositionArray(HandCount - 1) As Integer
    ''' <summary>
    ''' Rank of the main group, or the higher of two groups; it stays Blank for NoPair and
    ''' Irregular.
    ''' </summary>
    Public CompositionFirst As GameCard.Number
    Public CompositionSecond As GameCard.Number
    ''' <summary>
    ''' Set only for four of a kind and two pair, from the real card left outside the groups.
    ''' </summary>
    Public CompositionKicker As GameCard.Number
    ''' <summary>
    ''' Indexed by (wild count 0..4, matching pairs 0..10). The second bound is HandCount + 5 = 10.
    ''' Each group of n equal ranks adds n(n-1)/2 pairs: one pair 1, two pair 2, trips 3, full house
    ''' 3 + 1 = 4, quads 6, five of a kind 10. Cells that no five-card hand can reach hold
    ''' Irregular.
    ''' </summary>
    Private PairCheckTable(HandCount - 1, HandCount + 5) As Pair
    ''' <summary>
    ''' Maps a Number value (0..13) to a comparison rank. Ace (1) becomes 13, Two becomes 1 and King
    ''' becomes 12, so Ace beats King when groups are picked or ordered.
    ''' </summary>
    Private NumberLankTable() As Integer = {0, 13, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12}


    ''' <summary>
    ''' Bit i marks Hand(i) as part of the hand: C1 = 1 for Hand(0) through C5 = 16 for Hand(4), and
    ''' ALL = 31 marks all five.
    ''' </summary>
    Public Enum Composition
        NoHand = 0
        C1 = 2 ^ 0
        C2 = 2 ^ 1
        C3 = 2 ^ 2
        C4 = 2 ^ 3
        C5 = 2 ^ 4
        ALL = (2 ^ HandCount) - 1
    End Enum

    ''' <summary>
    ''' Values rise with hand strength from NoPair to FiveOfAKind; Irregular (-1) fills table cells
    ''' that no valid hand produces.
    ''' </summary>
    Public Enum Pair
        Irregular = -1
        IR = -1
        NoPair = 0
        NP = 0
        OnePair = 1
        OP = 1
        TwoPair = 2
        TP = 2
        ThreeOfAKind = 3
        K3 = 3
        Fullhouse = 4
        FH = 4
        FourOfAKind = 5
        K4 = 5
        FiveOfAKind = 6
        K5 = 6
    End Enum

    Public Sub New()
        Dim Count As Integer

        'テーブルスタート
        'POKER
        PairCheckTable(0, 0) = Pair.NoPair
        PairCheckTable(0, 1) = Pair.OnePair
        PairCheckTable(0, 2) = Pair.TwoPair
        PairCheckTable(0, 3) = Pair.ThreeOfAKind
        PairCheckTable(0, 4) = Pair.Fullhouse
        PairCheckTable(0, 5) = Pair.Irregular
        ' Four of a kind gives six matching pairs, so pair count 5 cannot occur.
        PairCheckTable(0, 6) = Pair.FourOfAKind
        PairCheckTable(0, 7) = Pair.Irregular
        PairCheckTable(0, 8) = Pair.Irregular
        PairCheckTable(0, 9) = Pair.Irregular
        PairCheckTable(0, 10) = Pair.FiveOfAKind

        'JOCKER
        PairCheckTable(1, 0) = Pair.OnePair
        ' One wild lifts the best group by one: no pair becomes a pair, a pair becomes trips, two
        ' pairs a full house, trips (3) quads, and quads (6) five of a kind.
        PairCheckTable(1, 1) = Pair.ThreeOfAKind
        PairCheckTable(1, 2) = Pair.Fullhouse
        PairCheckTable(1, 3) = Pair.FourOfAKind
        PairCheckTable(1, 4) = Pair.Irregular
        PairCheckTable(1, 5) = Pair.Irregular
        PairCheckTable(1, 6) = Pair.FiveOfAKind
        PairCheckTable(1, 7) = Pair.Irregular
        PairCheckTable(1, 8) = Pair.Irregular
        PairCheckTable(1, 9) = Pair.Irregular
        PairCheckTable(1, 10) = Pair.Irregular

        'Twin
        PairCheckTable(2, 0) = Pair.ThreeOfAKind
        ' Two wilds turn a lone high card into trips, a pair into quads and trips (3) into five of
        ' a kind.
        PairCheckTable(2, 1) = Pair.FourOfAKind
        PairCheckTable(2, 2) = Pair.Irregular
        PairCheckTable(2, 3) = Pair.FiveOfAKind
        PairCheckTable(2, 4) = Pair.Irregular
        PairCheckTable(2, 5) = Pair.Irregular
        PairCheckTable(2, 6) = Pair.Irregular
        PairCheckTable(2, 7) = Pair.Irregular
        PairCheckTable(2, 8) = Pair.Irregular
        PairCheckTable(2, 9) = Pair.Irregular
        PairCheckTable(2, 10) = Pair.Irregular

        '3 Cards
        PairCheckTable(3, 0) = Pair.FourOfAKind
        PairCheckTable(3, 1) = Pair.FiveOfAKind
        PairCheckTable(3, 2) = Pair.Irregular
        PairCheckTable(3, 3) = Pair.Irregular
        PairCheckTable(3, 4) = Pair.Irregular
        PairCheckTable(3, 5) = Pair.Irregular
        PairCheckTable(3, 6) = Pair.Irregular
        PairCheckTable(3, 7) = Pair.Irregular
        PairCheckTable(3, 8) = Pair.Irregular
        PairCheckTable(3, 9) = Pair.Irregular
        PairCheckTable(3, 10) = Pair.Irregular

        'UP 4 Cards OR Append
        PairCheckTable(4, 0) = Pair.FiveOfAKind
        ' Four wilds with one real card always make five of a kind. This row also serves five
        ' wilds, after getPairHand lowers their count.
        PairCheckTable(4, 1) = Pair.Irregular
        PairCheckTable(4, 2) = Pair.Irregular
        PairCheckTable(4, 3) = Pair.Irregular
        PairCheckTable(4, 4) = Pair.Irregular
        PairCheckTable(4, 5) = Pair.Irregular
        PairCheckTable(4, 6) = Pair.Irregular
        PairCheckTable(4, 7) = Pair.Irregular
        PairCheckTable(4, 8) = Pair.Irregular
        PairCheckTable(4, 9) = Pair.Irregular
        PairCheckTable(4, 10) = Pair.Irregular
        'テーブル終了

        For Count = 0 To 4
            ' Every slot needs a Card object before any check reads Hand.
            Me.Hand(Count) = New GameCard.Card
        Next
    End Sub
    ''' <summary>
    ''' Counts wild cards plus cards with both Number and Suit set, so a slot with only one of them
    ''' set counts as empty.
    ''' </summary>
    Public Function getCardCount() As Integer
        Dim Count As Integer
        Dim RecalCount As Integer = 0

        For Count = 0 To 4
            If Hand(Count).Wild Then
                RecalCount += 1
            ElseIf Hand(Count).Number <> GameCard.Number.Blank And Hand(Count).Suit <> GameCard.Suit.Blank Then
                RecalCount += 1
            End If
        Next

        Return RecalCount
    End Function
    Public Function getWildCount() As Integer
        Dim Count As Integer
        Dim RecalCount As Integer = 0

        For Count = 0 To 4
            If Hand(Count).Wild Then
                RecalCount += 1
            End If
        Next

        Return RecalCount
    End Function
    ''' <summary>
    ''' Counts position pairs whose real, non-wild cards share a Number; the empty branches skip
    ''' wild or blank cards on either side. Three Kings give 3, and a full house gives 3 + 1 = 4.
    ''' </summary>
    Private Function getPairCount() As Integer
        Dim Count As Integer
        Dim Count2 As Integer
        Dim RecalCount As Integer = 0

        For Count = 0 To 3
            For Count2 = Count + 1 To 4
                If Hand(Count).Number = GameCard.Number.Blank Or Hand(Count).Suit = GameCard.Suit.Blank Or Hand(Count).Wild <> 0 Then
                ElseIf Hand(Count2).Number = GameCard.Number.Blank Or Hand(Count2).Suit = GameCard.Suit.Blank Or Hand(Count2).Wild <> 0 Then
                ElseIf Hand(Count).Number = Hand(Count2).Number Then
                    RecalCount += 1
                End If
            Next
        Next

        Return RecalCount
    End Function
    ''' <summary>
    ''' Spread between the highest and lowest raw Number among real, non-wild cards, with Ace as 1.
    ''' Both 3,4,5,6,7 and A,2,3,4,5 give 4. With no real cards the start values remain, so the
    ''' result is 0 - 14 = -14.
    ''' </summary>
    Private Function getHandDistance() As Integer
        Dim Count As Integer
        Dim IndexMax As Integer = 0
        Dim IndexMin As Integer = 14

        For Count = 0 To 4
            If Hand(Count).Number = GameCard.Number.Blank Or Hand(Count).Suit = GameCard.Suit.Blank Or Hand(Count).Wild <> 0 Then
            Else
                If Hand(Count).Number > IndexMax Then
                    IndexMax = Hand(Count).Number
                End If
                If Hand(Count).Number < IndexMin Then
                    IndexMin = Hand(Count).Number
                End If
            End If
        Next

        Return IndexMax - IndexMin
    End Function
    ''' <summary>
    ''' Needs all five slots filled and every non-wild card in the suit of the first one seen. Wilds
    ''' are skipped, so five wilds also return True.
    ''' </summary>
    Public Function isFlash() As Boolean
        Dim SuitOld As GameCard.Suit = GameCard.Suit.Blank
        Dim Count As Integer

        isFlash = True
        If getCardCount() <> HandCount Then
            isFlash = False
        Else
            For Count = 0 To 4
                If Hand(Count).Wild = 0 Then
                    If SuitOld = GameCard.Suit.Blank Then
                        SuitOld = Hand(Count).Suit
                    ElseIf SuitOld <> Hand(Count).Suit Then
                        isFlash = False
                        Exit For
                    End If
                End If
            Next
        End If

    End Function
    ''' <summary>
    ''' Needs five filled slots, no repeated real rank and a spread of at most 4. Wilds fill the
    ''' gaps, so 3,5,W,6,7 passes with 7 - 3 = 4.
    ''' </summary>
    Public Function isStraight() As Boolean
        isStraight = False
        If getCardCount() = HandCount Then
            If getPairCount() = 0 Then
                If getHandDistance() <= 4 Then
                    isStraight = True
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' True when five slots are filled, no real ranks repeat and no real card is Two to Nine, which
    ''' leaves Ten, Jack, Queen, King and Ace. Suits are not checked here.
    ''' </summary>
    Public Function isRoyal() As Boolean
        Dim Count As Integer

        isRoyal = True
        If getCardCount() <> HandCount Then
            isRoyal = False
        ElseIf getPairCount() <> 0 Then
            isRoyal = False
        Else
            For Count = 0 To 4
                If Hand(Count).Wild = 0 Then
                    If Hand(Count).Number >= GameCard.Number.Two And Hand(Count).Number <= GameCard.Number.Nine Then
                        isRoyal = False
                        Exit For
                    End If
                End If
            Next
        End If
    End Function
    ''' <summary>
    ''' When every present card is wild, one of them is treated as the base card. Five wilds then
    ''' read row 4 (five of a kind) instead of row 5, which lies outside the table. An empty hand
    ''' reads cell (0,0), NoPair.
    ''' </summary>
    Public Function getPairHand() As Pair
        Dim JockerCount As Integer = getWildCount()
        Dim CardCount As Integer = getCardCount()

        If CardCount > 0 And JockerCount = CardCount Then
            JockerCount -= 1
        End If

        Return PairCheckTable(JockerCount, getPairCount())
    End Function
    '役判定
    Public Function getPairComposition() As Integer
        Dim isUseComposition(HandCount - 1) As Boolean
        Dim Count1 As Integer
        Dim Count2 As Integer
        Dim CompositionResult As Composition = Composition.NoHand

        'Init
        For Count1 = 0 To isUseComposition.GetUpperBound(0)
            isUseComposition(Count1) = False
        Next

        'HandCards Check
        Select Case getPairHand()
            Case Pair.OnePair, Pair.TwoPair, Pair.ThreeOfAKind, Pair.Fullhouse, Pair.FourOfAKind, Pair.FiveOfAKind
                ' With no natural pair the hand comes from wilds alone, so they match the highest
                ' isNormal card by NumberLankTable. In K,W,3,8,2 the King at index 0 is marked.
                If getPairCount() = 0 Then
                    Count2 = -1
                    For Count1 = 0 To Hand.GetUpperBound(0)
                        If Hand(Count1).isNormal Then
                            If Count2 = -1 Then
                                Count2 = Count1
                            ElseIf NumberLankTable(Hand(Count2).Number) < NumberLankTable(Hand(Count1).Number) Then
                                Count2 = Count1
                            End If
                        End If
                    Next
                    If Count2 <> -1 Then isUseComposition(Count2) = True
                Else
                    ' Otherwise every isNormal card that shares a rank with another is marked,
                    ' which covers both pairs of a two pair and all cards of a full house.
                    For Count1 = 0 To HandCount - 2
                        For Count2 = Count1 + 1 To HandCount - 1
                            If Hand(Count1).isNormal And Hand(Count2).isNormal And Hand(Count1).Number = Hand(Count2).Number Then
                                isUseComposition(Count1) = True
                                isUseComposition(Count2) = True
                            End If
                        Next
                    Next
                End If
                For Count1 = 0 To Hand.GetUpperBound(0)
                    If Hand(Count1).Wild Then
                        isUseComposition(Count1) = True
                    End If
                Next
                ' Bit i is set for Hand(i); K,W,3,8,2 gives 1 + 2 = 3.
                For Count1 = 0 To Hand.GetUpperBound(0)
                    If isUseComposition(Count1) Then CompositionResult = CompositionResult + (1 << Count1)
                Next
        End Select
        Return CompositionResult
    End Function
    ''' <summary>
    ''' Resets the three rank fields, spreads the mask from getPairComposition into
    ''' CompositionArray, then reads the ranks according to the hand kind.
    ''' </summary>
    Public Sub chkPairComposition()
        Dim CompositionHand As Pair
        Dim Count As Integer
        Dim CompositionResult As Integer

        Me.CompositionFirst = GameCard.Number.Blank
        Me.CompositionSecond = GameCard.Number.Blank
        Me.CompositionKicker = GameCard.Number.Blank

        CompositionHand = Me.getPairHand
        CompositionResult = Me.getPairComposition
        For Count = 0 To CompositionArray.GetUpperBound(0)
            ' Shifts bit Count into the lowest place, so a mask of 3 gives 1,1,0,0,0.
            Me.CompositionArray(Count) = (CompositionResult >> Count) Mod 2
        Next

        Select Case CompositionHand
            Case Pair.FiveOfAKind 'Nの型 Jokerがいる時
                ' Any isNormal card gives the rank; with all five wild, First stays Blank.
                For Count = 0 To CompositionArray.GetUpperBound(0)
                    If Hand(Count).isNormal Then
                        Me.CompositionFirst = Hand(Count).Number
                        Exit For
                    End If
                Next
            Case Pair.FourOfAKind 'NNNNの型
                ' Wilds in the mask leave First alone because of the isNormal check. The single
                ' card outside the mask becomes the kicker.
                For Count = 0 To CompositionArray.GetUpperBound(0)
                    If Me.CompositionArray(Count) = 1 Then
                        If Hand(Count).isNormal Then Me.CompositionFirst = Hand(Count).Number
                    Else
                        '4のカードと一緒に組んでいなかったカードをキッカーと呼んでいる
                        Me.CompositionKicker = Hand(Count).Number
                    End If
                Next
            Case Pair.Fullhouse 'NNN-NNの型
                ' Without wilds, the rank seen three times becomes First, and the other two cards
                ' are marked 2 with their rank as Second.
                If getWildCount() = 0 Then
                    For Count = 0 To Hand.GetUpperBound(0)
                        If getCountByNumber(Hand(Count).Number, True) = 3 Then
                            Me.CompositionFirst = Hand(Count).Number
                        Else
                            Me.CompositionSecond = Hand(Count).Number
                            Me.CompositionArray(Count) = 2
                        End If
                    Next
                Else
                    ' With a wild, a full house is two natural pairs. The wild joins the higher
                    ' one by NumberLankTable, which becomes First, and the lower pair is marked 2.
                    ' In 5,5,W,9,9, Nine (rank 8) beats Five (rank 4).
                    For Count = 0 To Hand.GetUpperBound(0)
                        If Hand(Count).isNormal Then
                            If Me.CompositionFirst = GameCard.Number.Blank Then
                                Me.CompositionFirst = Hand(Count).Number
                            ElseIf Me.CompositionFirst <> Hand(Count).Number Then
                                Me.CompositionSecond = Hand(Count).Number
                                Exit For
                            End If
                        End If
                    Next
                    If NumberLankTable(Me.CompositionFirst) < NumberLankTable(Me.CompositionSecond) Then
                        ' Count serves as a swap temporary; the next loop resets it.
                        Count = Me.CompositionFirst
                        Me.CompositionFirst = Me.CompositionSecond
                        Me.CompositionSecond = Count
                    End If
                    For Count = 0 To Hand.GetUpperBound(0)
                        If Hand(Count).isNormal AndAlso Hand(Count).Number <> Me.CompositionFirst Then
                            Me.CompositionArray(Count) = 2
                        End If
                    Next
                End If
            Case Pair.ThreeOfAKind 'NNN--の型
                For Count = 0 To CompositionArray.GetUpperBound(0)
                    ' All marked isNormal cards share one rank, so the last one read is enough.
                    If CompositionArray(Count) = 1 AndAlso Hand(Count).isNormal Then
                        Me.CompositionFirst = Hand(Count).Number
                    End If
                Next
            Case Pair.TwoPair  'NN-NN-の型
                ' Two pair only comes from table row 0, so no wilds take part. The ranks are
                ' ordered by NumberLankTable, the lower pair is marked 2 and the fifth card
                ' becomes the kicker.
                For Count = 0 To Hand.GetUpperBound(0)
                    If Hand(Count).isNormal AndAlso Me.CompositionArray(Count) = 1 Then
                        If CompositionFirst = GameCard.Number.Blank Then
                            Me.CompositionFirst = Hand(Count).Number
                        ElseIf Me.CompositionFirst <> Hand(Count).Number Then
                            Me.CompositionSecond = Hand(Count).Number
                            Exit For
                        End If
                    End If
                Next
                If NumberLankTable(Me.CompositionFirst) < NumberLankTable(Me.CompositionSecond) Then
                    Count = Me.CompositionFirst
                    Me.CompositionFirst = Me.CompositionSecond
                    Me.CompositionSecond = Count
                End If
                For Count = 0 To Hand.GetUpperBound(0)
                    If Hand(Count).isNormal AndAlso Hand(Count).Number <> Me.CompositionFirst Then
                        If Hand(Count).Number = Me.CompositionSecond Then
                            Me.CompositionArray(Count) = 2
                        Else
                            Me.CompositionKicker = Hand(Count).Number
                        End If
                    End If
                Next
            Case Pair.OnePair  'NN---の型
                For Count = 0 To CompositionArray.GetUpperBound(0)
                    If CompositionArray(Count) = 1 AndAlso Hand(Count).isNormal Then
                        Me.CompositionFirst = Hand(Count).Number
                    End If
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Counts Spade and Club cards of Jack or higher; Ace is 1, so it is left out.
    ''' </summary>
    Public Function getBlackFace() As Integer
        Dim Count As Integer
        Dim RecalCount As Integer = 0

        For Count = 0 To 4
            If Hand(Count).Suit = GameCard.Suit.Spade Or Hand(Count).Suit = GameCard.Suit.Club Then
                If Hand(Count).Number >= GameCard.Number.Jack Then
                    'キャラあり
                    RecalCount += 1
                End If
            End If
        Next

        Return RecalCount
    End Function
    Public Function getRedFace() As Integer
        Dim Count As Integer
        Dim RecalCount As Integer = 0

        For Count = 0 To 4
            If Hand(Count).Suit = GameCard.Suit.Heart Or Hand(Count).Suit = GameCard.Suit.Diamond Then
                If Hand(Count).Number >= GameCard.Number.Jack Then
                    'キャラあり
                    RecalCount += 1
                End If
            End If
        Next

        Return RecalCount
    End Function
    ''' <summary>
    ''' With DontCountWild, any card with a nonzero Wild is skipped; the full house branch of
    ''' chkPairComposition passes True.
    ''' </summary>
    Public Function getCountByNumber(ByVal Number As GameCard.Number, Optional ByVal DontCountWild As Boolean = False) As Integer
        Dim Count As Integer
        Dim RecalCount As Integer = 0

        For Count = 0 To 4
            If Hand(Count).Wild <> 0 And DontCountWild Then
            ElseIf Hand(Count).Number = Number Then
                RecalCount += 1
            End If
        Next

        Return RecalCount
    End Function
End Class

Namespace GameCard
    Public Enum Suit
        Blank = 0
        Spade = 1
        Heart = 2
        Club = 3
        Diamond = 4
        SuitMin = Spade
        SuitMax = Diamond
    End Enum
    Public Enum Number
        Blank = 0
        A = 1
        Ace = 1
        One = 1
        Deuce = 2
        Two = 2
        Three = 3
        Four = 4
        Five = 5
        Six = 6
        Seven = 7
        Eight = 8
        Nine = 9
        T = 10
        Ten = 10
        J = 11
        Jack = 11
        Eleven = 11
        Q = 12
        Queen = 12
        Twelve = 12
        K = 13
        King = 13
        Thirteen = 13
        NumberMin = A
        NumberMax = K
    End Enum
End Namespace
