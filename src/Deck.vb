''' <summary>
''' 空のデッキの生成、カードの挿入、並び替え
''' </summary>
Public Class Deck
    ''' <summary>
    ''' The card count of one set; Create's index formula also assumes 13 numbers per suit, so the
    ''' two must agree.
    ''' </summary>
    Private Const NormalDeckNumber As Integer = 52
    Private Cards() As GameCard.Card
    ''' <summary>
    ''' Position of the next card Draw returns, reset to 0 by each Create.
    ''' </summary>
    Private iRecordIndex As Integer

    Public Sub New()
        iRecordIndex = 0
        Create()
    End Sub


    Public Function Create(Optional ByVal SetNumber As Integer = 1, Optional ByVal JokerNumber As Integer = 0) As Boolean
        Dim i As Integer
        Dim iNum As Integer
        Dim iSuit As Integer
        Dim iindex As Integer

        If SetNumber < 0 Or JokerNumber < 0 Then
            Return False
        End If

        '新しく生成
        ReDim Cards(SetNumber * NormalDeckNumber + JokerNumber - 1)
        For i = 0 To Cards.GetUpperBound(0)
            Cards(i) = New GameCard.Card
        Next

        For i = 1 To SetNumber
            'カードの挿入
            For iSuit = GameCard.Suit.SuitMin To GameCard.Suit.SuitMax
                For iNum = GameCard.Number.NumberMin To GameCard.Number.NumberMax
                    ' Each card lands at set offset plus suit offset plus number offset, e.g. set
                    ' 2, suit 3, number 5 gives 52 + 26 + 4 = 82.
                    iindex = (i - 1) * NormalDeckNumber
                    iindex += (iSuit - 1) * 13
                    iindex += (iNum - 1)
                    Cards(iindex).Suit = iSuit
                    Cards(iindex).Number = iNum
                    Cards(iindex).Wild = 0
                Next
            Next
        Next

        'ジョーカーの挿入
        For i = 1 To JokerNumber
            iindex = SetNumber * NormalDeckNumber + i - 1
            Cards(iindex).Number = GameCard.Number.Blank
            Cards(iindex).Suit = GameCard.Suit.Blank
            Cards(iindex).Wild = i
        Next

        iRecordIndex = 0
        Return True
    End Function

    ''' <summary>
    ''' True once every card has been drawn.
    ''' </summary>
    Public Function EOD() As Boolean
        If iRecordIndex > Cards.GetUpperBound(0) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Draw does not check EOD, so callers must test EOD first or drawing past the last card
    ''' indexes beyond the array.
    ''' </summary>
    Public Function Draw() As GameCard.Card
        iRecordIndex += 1
        Return Cards(iRecordIndex - 1)
    End Function

    ''' <summary>
    ''' Marks every card matching both number and suit, in all sets, with the given Wild value.
    ''' </summary>
    Public Sub WildCard(ByVal ChangeCard As GameCard.Card, ByVal WildIndex As Integer)
        Dim C As GameCard.Card

        For Each C In Cards
            If C.Number = ChangeCard.Number And C.Suit = ChangeCard.Suit Then
                C.Wild = WildIndex
            End If
        Next
    End Sub

    Public Sub Shuffle(Optional ByVal Times As Integer = 100)
        Dim t As GameCard.Card
        Dim i As Integer
        Dim j As Integer
        Dim ir As Integer

        For i = 1 To Times
            '全てについて交換(0-51) 60の時は0-59
            For j = 0 To Cards.GetUpperBound(0)
                t = Cards(j)
                '交換先を検索5の時は0-5
                ir = Int(Rnd() * (Cards.GetUpperBound(0) + 1))
                Cards(j) = Cards(ir)
                Cards(ir) = t
            Next
        Next


    End Sub

End Class
