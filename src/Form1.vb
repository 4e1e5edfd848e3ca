''' <summary>
''' On each click, builds one 52-card set plus four jokers, shuffles it and deals five cards into
''' the Poker hand. It then appends two lines: the card codes, and markers from Poker's pair check
''' with its first, second and kicker ranks. Randomize at load seeds the Rnd that Shuffle uses.
''' </summary>
Public Class Form1
    Dim d As New Deck
    Dim p As New Poker
    ''' <summary>
    ''' Both arrays are indexed directly by a card's Suit and Number values.
    ''' </summary>
    Dim sSuit() As String = {"", "s", "h", "c", "d"}
    Dim sNum() As String = {" ", "A", "2", "3", "4", "5", "6", "7", "8", "9", "T", "J", "Q", "K"}
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Dim t As String = ""

        d.Create(1, 4)
        d.Shuffle()

        For i = 0 To 4
            p.Hand(i) = d.Draw
            If p.Hand(i).isNormal = True Then
                t = t & sSuit(p.Hand(i).Suit) & sNum(p.Hand(i).Number) & " "
            Else
                t = t & "Jo "
            End If
        Next i
        t = t & vbCrLf

        p.chkPairComposition()

        For i = 0 To 4
            ' Codes 0, 1 and 2 print as blank, "==" and "--"; any other value appends nothing.
            Select Case p.CompositionArray(i)
                Case 0
                    t = t & "   "
                Case 1
                    t = t & "== "
                Case 2
                    t = t & "-- "
            End Select
        Next
        t = t & "    1st:" & sNum(p.CompositionFirst) & "    2nd:" & sNum(p.CompositionSecond) & "    kick:" & sNum(p.CompositionKicker)

        TextBox1.AppendText(t & vbCrLf)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
    End Sub

End Class
