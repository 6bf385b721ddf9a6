Public Class SplashScreen1
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The splash is the main form: it stays hidden, and closing it ends the program.
        Timer1.Stop()
        Dim menu As New Form1
        menu.Show()
        Me.Hide()
    End Sub
End Class
