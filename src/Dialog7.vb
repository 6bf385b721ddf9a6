''' <summary>
''' Edits the beam models array B in a grid: Load copies B into one row per model, OK writes every
''' cell back and closes, and Cancel discards the edits.
''' </summary>
Public Class Dialog7
    Private Sub Dialog7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One row per model B1..B20; a column named "Bi" edits B(model, i).
        For model As Integer = 1 To 20
            DataGridView1.Rows.Add()
            DataGridView1.Rows(model - 1).HeaderCell.Value = "B" & model
            For Each col As DataGridViewColumn In DataGridView1.Columns
                DataGridView1.Rows(model - 1).Cells(col.Index).Value = B(model, Mid(col.Name, 2))
            Next
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' EndEdit commits a cell that is still being typed in; without it, that cell's new value
        ' would not reach the loop below.
        DataGridView1.EndEdit()
        For Each row As DataGridViewRow In DataGridView1.Rows
            For Each col As DataGridViewColumn In DataGridView1.Columns
                ' An empty cell gives Val("") = 0, and a decimal entry is rounded into the Integer
                ' array.
                B(row.Index + 1, Mid(col.Name, 2)) = Val(CStr(row.Cells(col.Index).Value))
            Next
        Next
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
