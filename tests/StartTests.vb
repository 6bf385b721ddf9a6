''' <summary>
''' Walks the program from the splash through each menu button and its Cancel back to the menu, then
''' checks that closing the menu disposes the splash.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub SplashLeadsToTheMenuWhoseButtonsOpenTheScreensAndClosingItEnds()
        Dim splash As SplashScreen1 = Collecting_RFT.My.MyProject.Forms.SplashScreen1
        splash.Show()
        ' Long enough for the splash's timer to fire and show the menu.
        Pump(2500)
        Assert.False(splash.Visible)

        Shown(Of Form1)().Button1.PerformClick()
        Shown(Of Dialog3)().Cancel_Button.PerformClick()
        Shown(Of Form1)().Button2.PerformClick()
        Shown(Of Dialog6)().Cancel_Button.PerformClick()
        Shown(Of Form1)().Button3.PerformClick()
        Shown(Of Dialog19)().Cancel_Button.PerformClick()

        Shown(Of Form1)().Close()
        Assert.True(splash.IsDisposed)
    End Sub
End Class
