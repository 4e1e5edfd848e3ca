''' <summary>
''' Checks Form1's printed hand against text patterns and Poker's pair composition for fixed hands.
''' Hands are built with Hand, and then chkPairComposition fills the composition array and the
''' first, second and kicker ranks.
''' </summary>
Public Class HandCheckTests
    <Fact>
    Sub ClickPrintsCardsAndComposition()
        Using f As New Form1
            f.Show()
            f.Button1.PerformClick()
            Dim lines() As String = f.TextBox1.Lines
            Assert.Matches("^(([shcd][A2-9TJQK]|Jo) ){5}$", lines(0))
            Assert.Matches("^((==|--|  ) ){5}    1st:. +2nd:. +kick:.$", lines(1))
        End Using
    End Sub

    ''' <summary>Markers are the composition codes of the five cards; ranks are 1st, 2nd and kicker, "-" for none.</summary>
    <Theory>
    <InlineData("hJ sJ cQ d7 h7", "11022", "J7Q")>
    <InlineData("s5 hK c9 dK h2", "01010", "K--")>
    <InlineData("s8 h8 c3 d8 hA", "11010", "8--")>
    <InlineData("s4 hQ c4 dQ h4", "12121", "4Q-")>
    <InlineData("s3 h3 Jo dA hA", "22111", "A3-")>
    <InlineData("s9 h9 cK d9 c9", "11011", "9-K")>
    <InlineData("Jo Jo s7 Jo Jo", "11111", "7--")>
    Sub CompositionOfTheHand(ByVal Cards As String, ByVal Markers As String, ByVal Ranks As String)
        Const Names As String = "-A23456789TJQK"
        Dim p As Poker = Hand(Cards)
        p.chkPairComposition()
        Assert.Equal(Markers, String.Join("", p.CompositionArray))
        ' Each rank indexes Names, where index 0 is "-" for none. For "hJ sJ cQ d7 h7", the ranks
        ' 11, 7 and 12 read "J7Q".
        Assert.Equal(Ranks, Names(p.CompositionFirst) & Names(p.CompositionSecond) & Names(p.CompositionKicker))
    End Sub
End Class
