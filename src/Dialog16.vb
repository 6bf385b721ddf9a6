''' <summary>
''' Edits the beam options kept in Module1's globals: Load copies them into the four boxes, OK reads
''' them back with Val and closes, and Cancel closes without writing anything.
''' </summary>
Public Class Dialog16
    Private Sub Dialog16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = breadth.ToString
        TextBox2.Text = sharankage_rule.ToString
        TextBox3.Text = sharankage_no.ToString
        TextBox4.Text = sharankage_dia.ToString
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Val reads a leading number and gives 0 for text without one; the two Integer fields
        ' round the Double, so "2.5" gives 2.
        breadth = Val(TextBox1.Text)
        sharankage_rule = Val(TextBox2.Text)
        sharankage_no = Val(TextBox3.Text)
        sharankage_dia = Val(TextBox4.Text)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
