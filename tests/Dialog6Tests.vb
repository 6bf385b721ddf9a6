''' <summary>
''' Drives Dialog6 with one fixed beam, whose model B1 and options go in through Dialog7 and
''' Dialog16 or straight through SetModel; the tests check the computed bars, side bars and
''' stirrups, the missing-model message, and printing.
''' </summary>
Public Class Dialog6Tests
    ' Spans 5 | middle | 4 (the middle span is TextBox5), supports 0.3 and 0.2, bent bars at 45°.
    Friend Shared Function Entered(ByVal model As Integer, ByVal height As String, Optional ByVal middle As String = "6") As Dialog6
        Dim d6 As New Dialog6
        d6.Show()
        Dim boxes() As TextBox = {d6.TextBox1, d6.TextBox2, d6.TextBox3, d6.TextBox4, d6.TextBox5, d6.TextBox6, d6.TextBox7, d6.TextBox8, d6.TextBox9}
        ' TextBox2 and TextBox6 are left empty.
        Dim values() As String = {"0.3", "", "5", "0.3", middle, "", "4", "45", height}
        For i As Integer = 0 To 8
            boxes(i).Text = values(i)
        Next
        ' The combo box lists the models from B1 onward, so model n is index n − 1.
        d6.ComboBox1.SelectedIndex = model - 1
        Return d6
    End Function

    ' B1: 4 bottom bars dia 16, 2 bent dia 16, 2 top dia 12; stirrups dia 8 at q9 and q11 per metre.
    Friend Shared Sub SetModel(ByVal q9 As Integer, ByVal q11 As Integer)
        ' Zeroes every model first, so any model other than B1 holds no bars.
        Array.Clear(B, 0, B.Length)
        ' values(i − 1) goes to B(1, i); B(1, 7) and B(1, 8) stay 0.
        Dim values() As Integer = {4, 16, 2, 16, 2, 12, 0, 0, q9, 8, q11}
        For i As Integer = 1 To 11
            B(1, i) = values(i - 1)
        Next
        breadth = 0.25
        sharankage_rule = 0.7
        sharankage_no = 2
        sharankage_dia = 12
    End Sub

    <Fact>
    Public Sub OkComputesTheModelsBarsStirrupsAndSideBarsFromBeamModelsAndOptions()
        ' Clears B so that only what is typed into Dialog7 fills model B1.
        Array.Clear(B, 0, B.Length)
        Dim d6 As Dialog6 = Entered(1, "0.7")
        d6.Button1.PerformClick()
        Dim models As Dialog7 = Shown(Of Dialog7)()
        ' Nine cells of the first row; each column's name, after its first letter, picks the B
        ' index that Dialog7 writes.
        Dim values() As String = {"4", "16", "2", "16", "2", "12", "5", "8", "5"}
        For c As Integer = 0 To 8
            models.DataGridView1.Rows(0).Cells(c).Value = values(c)
        Next
        models.OK_Button.PerformClick()

        d6.StirrupToolStripMenuItem.PerformClick()
        Dim options As Dialog16 = Shown(Of Dialog16)()
        options.TextBox1.Text = "0.25"
        options.TextBox2.Text = "0.7"
        options.TextBox3.Text = "2"
        options.TextBox4.Text = "12"
        options.OK_Button.PerformClick()
        ' Lets Dialog6 react to the options window closing before its breadth label is read.
        Pump(300)
        Assert.Equal("Middle and breadth of beam = 0.25 m", d6.Label56.Text)

        d6.OK_Button.PerformClick()
        Assert.Equal("5.9 m -->2  dia   12", d6.Label32.Text)
        Assert.Equal("10.11 m -->2  dia   16", d6.Label33.Text)
        Assert.Equal("6.8 m -->4  dia   16", d6.Label34.Text)
        Assert.Equal("No of stirrups equals --> 31  dia   8", d6.Label31.Text)
        Assert.Equal("1.86", d6.Label50.Text)
        Assert.Equal({"6.8", "2", "12"}, {d6.Label51.Text, d6.Label52.Text, d6.Label53.Text})
        Assert.True(d6.Button2.Enabled)

        ' Printing writes document.png into the working folder, so a new, empty one is made first.
        Dim folder As String = NewWorkingFolder()
        Pump(300)
        d6.OK_Button.PerformClick()
        Assert.True(IO.File.Exists(IO.Path.Combine(folder, "document.png")))
        Assert.True(d6.Button2.Visible)
        Assert.Equal("OK", d6.OK_Button.Text)
    End Sub

    <Fact>
    Public Sub AModelWithoutRftGivesTheMessageAndComputesNothing()
        ' SetModel fills only B1, so model 2 is all zeros and must raise the message.
        SetModel(5, 5)
        Dim d6 As Dialog6 = Entered(2, "0.7")
        Dim message As String = Nothing
        WithModal(Sub() d6.OK_Button.PerformClick(), Sub(box) message = MessageOf(box))
        Assert.Equal("You must go to beam models and enter RFT", message)
        Assert.Equal("", d6.Label6.Text)
        Assert.Equal("OK", d6.OK_Button.Text)
    End Sub

    <Theory>
    <InlineData("0.7", "6.8", 5)>
    <InlineData("0.69", "", 4)>
    Public Sub SideBarsOnlyFromTheRulesHeightOnEvenAfterADeeperBeam(ByVal height As String, ByVal sideBarLength As String, ByVal rowsSent As Integer)
        NewDatabase()
        NewWorkingFolder()
        SetModel(5, 5)
        ' The first run at 0.8 gives side bars; with the rule at 0.7, a rerun at 0.7 keeps them
        ' and a rerun at 0.69 drops them, sending 5 or 4 rows.
        Dim d6 As Dialog6 = Entered(1, "0.8")
        d6.OK_Button.PerformClick()
        ' Print, then the same beam again at the given height.
        d6.OK_Button.PerformClick()
        d6.TextBox9.Text = height
        d6.OK_Button.PerformClick()
        Assert.Equal(sideBarLength, d6.Label51.Text)
        ' The message box is closed without being read.
        WithModal(Sub() d6.Button2.PerformClick(), Sub(box) Return)
        Assert.Equal(rowsSent, RowsShownBy(d6.OpenDatabaseToolStripMenuItem).Length)
    End Sub

    <Theory>
    <InlineData(5, 5, "32")>
    <InlineData(5, 6, "34")>
    Public Sub StirrupsAreCountedUpForEqualAndUnequalRates(ByVal q9 As Integer, ByVal q11 As Integer, ByVal count As String)
        ' With the middle span at 6.1, equal rates of 5 give 32 stirrups, and rates of 5 and 6
        ' give 34.
        SetModel(q9, q11)
        Dim d6 As Dialog6 = Entered(1, "0.7", "6.1")
        d6.OK_Button.PerformClick()
        Assert.Equal(count, d6.Label47.Text)
    End Sub
End Class
