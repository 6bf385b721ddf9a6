Public Class Dialog19
    Sub show_case(ByVal details As Form)
        ' Each entry box's Tag names the label of the case dialog that it fills; nothing is
        ' computed.
        For Each c As Control In Controls
            If TypeOf c Is TextBox Then details.Controls(CStr(c.Tag)).Text = c.Text
        Next
        details.Show()
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        show_case(New Dialog23)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        show_case(New Dialog24)
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Dim f As New Form1
        f.Show()
        Me.Hide()
    End Sub
End Class
