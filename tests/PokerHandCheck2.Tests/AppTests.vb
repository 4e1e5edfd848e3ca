''' <summary>
''' Checks that starting the application opens frmMain and that each of the menu's four buttons
''' opens its own screen. An Application.Idle handler closes the first open form once the message
''' loop goes idle, which lets Run return; DialogOpenedBy closes each modal dialog the same way.
''' </summary>
Public Class AppTests
    <Fact>
    Sub StartShowsTheMenu()
        Dim shown As Form = Nothing
        Dim closer As EventHandler =
            Sub(sender, e)
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    shown.Close()
                End If
            End Sub
        AddHandler Application.Idle, closer
        Global.PokerHandCheck2.My.Application.Run(New String() {})
        RemoveHandler Application.Idle, closer
        Assert.IsType(Of frmMain)(shown)
    End Sub

    <Fact>
    Sub MenuButtonsOpenTheirScreens()
        Using menu As New frmMain
            menu.Show()
            Assert.IsType(Of frmJacksOrBetter)(DialogOpenedBy(menu.Button1))
            Assert.IsType(Of frmDoubleDoubleJackpot)(DialogOpenedBy(menu.Button2))
            Assert.IsType(Of frmHiandLo)(DialogOpenedBy(menu.Button3))
            Assert.IsType(Of Form1)(DialogOpenedBy(menu.Button4))
        End Using
    End Sub
End Class
