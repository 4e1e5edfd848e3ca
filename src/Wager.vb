''' <summary>
''' Moves credit into the current round's bet, capped at MaxWager. Bet does the moving and raises
''' ChangeCredit and ChangeWager, and MaxBet and RepeatBet both go through it. GameOver saves the
''' bet in OldBetCount and clears it, so RepeatBet can rebuild the same bet next round.
''' </summary>
Public Class Wager
    Public Event ChangeCredit(ByVal Credit As Object)
    Public Event ChangeWager(ByVal Wager As Object)
    Private CreditValue As Integer
    Private MaxWagerValue As Integer
    Private BetCountValue As Integer
    Private OldBetCountValue As Integer
    Public Property Credit() As Integer
        Get
            Return CreditValue
        End Get
        Set(ByVal Val1 As Integer)
            CreditValue = Val1
            RaiseEvent ChangeCredit(Val1)
        End Set
    End Property
    Public Property MaxWager() As Integer
        Get
            Return MaxWagerValue
        End Get
        Set(ByVal Val1 As Integer)
            MaxWagerValue = Val1
        End Set
    End Property
    Public ReadOnly Property BetCount() As Integer
        Get
            Return BetCountValue
        End Get
    End Property
    Public ReadOnly Property OldBetCount() As Integer
        Get
            Return OldBetCountValue
        End Get
    End Property
    ''' <summary>
    ''' Bets Count, or all credit if less, and only the room left under MaxWager leaves Credit.
    ''' Returns the credit shortfall, or 0 when Count was affordable or the cap was reached. Credit
    ''' 2, MaxWager 5 and Count 4 bet 2 and return 2.
    ''' </summary>
    Public Function Bet(Optional ByVal Count As Integer = 1) As Integer
        Bet = 0
        Dim AbleCount As Integer
        If CreditValue - Count >= 0 Then
            AbleCount = Count
        Else
            AbleCount = CreditValue
        End If

        If BetCountValue + AbleCount <= MaxWagerValue Then
            BetCountValue = BetCountValue + AbleCount
            CreditValue = CreditValue - AbleCount
        Else
            Bet = AbleCount - (MaxWagerValue - BetCountValue)
            BetCountValue = MaxWagerValue
            CreditValue = CreditValue - (AbleCount - Bet)
        End If

        If AbleCount = Count Then
            Bet = 0
        ElseIf BetCountValue = MaxWagerValue Then
            Bet = 0
        Else
            Bet = Count - AbleCount
        End If

        RaiseEvent ChangeCredit(CreditValue)
        RaiseEvent ChangeWager(BetCountValue)
    End Function
    Public Function RepeatBet() As Boolean
        RepeatBet = False
        ' If the current bet already exceeds the previous one, Count is negative and Bet returns
        ' the difference to Credit.
        If Bet(OldBetCountValue - BetCountValue) = 0 Then
            Return True
        End If
    End Function
    Public Function MaxBet() As Boolean
        MaxBet = False
        If Bet(MaxWagerValue) = 0 Then
            Return True
        End If
    End Function
    Public Function GameOver() As Integer
        OldBetCountValue = BetCountValue
        BetCountValue = 0
    End Function
End Class
