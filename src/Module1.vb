Module Module1
    ' The bar schedule database beside the program.
    Public ConStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\db.mdb"
    ' Beam models: B(model, i) holds value i of model B1..B20, as Dialog7 enters them.
    Public B(20, 12) As Integer
    Public breadth As Double
    Public sharankage_rule As Double
    Public sharankage_no As Integer
    Public sharankage_dia As Integer
    Public noneed As Boolean
End Module
