''' <summary>
''' The main menu: each button opens a new instance of one screen and hides the menu, and closing
''' the menu closes the hidden splash form.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A new dialog on each click, so it starts from its designer state, while values kept in
        ' Module1's globals carry over.
        Dim d3 As New Dialog3
        d3.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim d6 As New Dialog6
        d6.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim d19 As New Dialog19
        d19.Show()
        Me.Hide()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The hidden splash screen is the main form, so closing it ends the program.
        SplashScreen1.Close()
    End Sub
End Class
