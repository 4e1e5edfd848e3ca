<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestHelpers
    ReadOnly Property Settings As Global.PokerHandCheck2.My.MySettings
        Get
            Return Global.PokerHandCheck2.My.Settings
        End Get
    End Property

    ''' <summary>Cards written as the screens name them, such as "sA hT Jo".</summary>
    Function Hand(ByVal Cards As String) As Poker
        Dim p As New Poker
        Dim names() As String = Cards.Split(" "c)
        For i As Integer = 0 To 4
            If names(i) = "Jo" Then
                p.Hand(i).Wild = i + 1
            Else
                p.Hand(i).Suit = "shcd".IndexOf(names(i)(0)) + 1
                p.Hand(i).Number = "A23456789TJQK".IndexOf(names(i)(1)) + 1
            End If
        Next
        Return p
    End Function

    ''' <summary>Makes Visual Basic's generator repeat, as a screen's next deal then does.</summary>
    Sub Reseed(ByVal Seed As Integer)
        Rnd(-1)
        Randomize(Seed)
    End Sub

    ''' <summary>The first cards of the deck that the screens deal after Reseed(Seed).</summary>
    Function DealtCards(ByVal Seed As Integer, ByVal Count As Integer) As GameCard.Card()
        Dim d As New Deck
        Dim cards(Count - 1) As GameCard.Card
        Reseed(Seed)
        d.Create(1, 0)
        d.Shuffle(100)
        For i As Integer = 0 To Count - 1
            cards(i) = d.Draw
        Next
        Return cards
    End Function

    ''' <summary>A seed whose deal passes the test, from 1 up.</summary>
    Function SeedWhere(ByVal Count As Integer, ByVal Test As Func(Of GameCard.Card(), Boolean)) As Integer
        Dim seed As Integer = 1
        Do Until Test(DealtCards(seed, Count))
            seed += 1
        Loop
        Return seed
    End Function

    ''' <summary>Waits between two clicks as a player does: Mono's sound player crashes when one sound starts before the last has ended.</summary>
    Sub WaitAsAPlayer()
        Threading.Thread.Sleep(100)
    End Sub

    Function CallPrivate(ByVal Target As Object, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Return Target.GetType().GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, Args)
    End Function

    Function GetPrivate(ByVal Target As Object, ByVal Name As String) As Object
        Return Target.GetType().GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Target)
    End Function

    ''' <summary>Clicks the button and returns the dialog that it opens, closed again.</summary>
    Function DialogOpenedBy(ByVal Button As Button) As Form
        Dim opened As Form = Nothing
        Dim closer As EventHandler =
            Sub(sender, e)
                For Each f As Form In Application.OpenForms
                    If f.Modal Then opened = f
                Next
                If opened IsNot Nothing Then opened.Close()
            End Sub
        AddHandler Application.Idle, closer
        Button.PerformClick()
        RemoveHandler Application.Idle, closer
        Return opened
    End Function
End Module
