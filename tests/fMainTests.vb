''' <summary>
''' Opens the menu and checks that each button and the link shows its own screen.
''' </summary>
Public Class fMainTests

    <Fact>
    Public Sub MenuConnectsAndOpensEachScreen()
        Driver.Run(Sub()
                       Dim menu As New fMain()
                       menu.Show()
                       Driver.Pump(50)
                       menu.Button1.PerformClick()
                       menu.Button2.PerformClick()
                       menu.Button3.PerformClick()
                       ' LinkLabelLinkClickedEventArgs needs a link, so the label's first one is
                       ' passed to OnLinkClicked.
                       Driver.Raise(menu.LinkLabel1, "LinkClicked", New LinkLabelLinkClickedEventArgs(menu.LinkLabel1.Links(0)))
                       Driver.Pump(50)
                       Assert.True(menu.Visible)
                       ' OpenForm uses Single, so each screen must be open exactly once, with the
                       ' menu still visible beside them.
                       Assert.True(Driver.OpenForm(Of fGear)().Visible)
                       Assert.True(Driver.OpenForm(Of fGShift)().Visible)
                       Assert.True(Driver.OpenForm(Of fWheel)().Visible)
                       Assert.True(Driver.OpenForm(Of fAbout)().Visible)
                   End Sub)
    End Sub
End Class
