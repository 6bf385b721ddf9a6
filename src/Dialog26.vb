''' <summary>
''' Shows every row of table db in the grid; the adapter's Fill opens the connection and closes it
''' again itself.
''' </summary>
Public Class Dialog26
    Private Sub Dialog26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DataSet1 As New DataSet
        Dim adp As New OleDb.OleDbDataAdapter("Select * from db", New OleDb.OleDbConnection(ConStr))
        adp.Fill(DataSet1, "db")
        DataGridView1.DataSource = DataSet1.Tables("db")
    End Sub
End Class
