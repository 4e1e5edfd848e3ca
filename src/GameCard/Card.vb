Namespace GameCard
Public Class Card
    ' メンバ変数
    Private NumberValue As Number
    Private SuitValue As Suit
    Private WildValue As Integer

    Public Sub New()
        Call Clear()
    End Sub

    ' プロパティ定義
    Public Property Number() As Number
        Set(ByVal Value As Number)
            ' Out-of-range ranks such as 0 or 14 are stored as Blank instead of raising an error.
            If Value >= Number.NumberMin And Value <= Number.NumberMax Then
                NumberValue = Value
            Else
                NumberValue = Number.Blank
            End If
        End Set
        Get
            Number = NumberValue
        End Get
    End Property
    Public Property Suit() As Suit
        Set(ByVal Value As Suit)
            SuitValue = Value
            ' Suits outside 1 to 4 are likewise stored as Blank.
            If Value >= Suit.SuitMin And Value <= Suit.SuitMax Then
                SuitValue = Value
            Else
                SuitValue = Suit.Blank
            End If
        End Set
        Get
            Suit = SuitValue
        End Get
    End Property
    Public Property Wild() As Integer
        Set(ByVal Value As Integer)
            WildValue = Value
        End Set
        Get
            Wild = WildValue
        End Get
    End Property

    ' カードを空白にする
    Public Sub Clear()
        NumberValue = Number.Blank
        SuitValue = Suit.Blank
        WildValue = 0
    End Sub

    ' カードが正常かどうか返す
    Public Function isNormal() As Boolean
        ' Any nonzero Wild makes the card abnormal, whatever its rank and suit.
        isNormal = False
        If WildValue = 0 Then
            If SuitValue >= Suit.SuitMin And SuitValue <= Suit.SuitMax Then
                If NumberValue >= Number.NumberMin And NumberValue <= Number.NumberMax Then
                    isNormal = True
                End If
            End If
        End If
    End Function

End Class
End Namespace
