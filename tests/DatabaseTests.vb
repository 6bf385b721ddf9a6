''' <summary>
''' Sends rows to a fresh database from Dialog6's middle span and from both case dialogs, then reads
''' them back through the Open database item.
''' </summary>
Public Class DatabaseTests
    Private Const Added As String = "تمت عملية الاضافة في قاعدة البيانات بنجاح"

    <Fact>
    Public Sub MiddleSpanSendsItsFiveRowsWithTheRepetitionOnce()
        ' Also where the culture writes a decimal comma, which Val does not read.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        ' The new file does not exist yet, so the first open creates it from db.sql, and it holds
        ' only the rows this test sends.
        NewDatabase()
        Dialog6Tests.SetModel(5, 5)
        Dim d6 As Dialog6 = Dialog6Tests.Entered(1, "0.7")
        d6.OK_Button.PerformClick()
        ' The 2 chosen here comes back as the last field of every row.
        d6.ComboBox2.Text = "2"
        Dim message As String = Nothing
        WithModal(Sub() d6.Button2.PerformClick(), Sub(box) message = MessageOf(box))
        Assert.Equal(Added, message)
        Assert.False(d6.Button2.Enabled)
        ' Fields follow the columns of table db; there is one row each for the top, bent, bottom,
        ' side bars and stirrups.
        Assert.Equal({"5.9|2|Middle Top rft for middle span|12|2",
                      "10.11|2|Middle Bent rft for middle span|16|2",
                      "6.8|4|Middle straight bottom rft for middle span|16|2",
                      "6.8|2|Middle Side Bars|12|2",
                      "1.86|31|Middle Stirrups for middle span|8|2"}, RowsShownBy(d6.OpenDatabaseToolStripMenuItem))
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub ACaseShowsTheEnteredBarsSendsItsFourRowsThenPrints(ByVal number As Integer)
        NewDatabase()
        Dim folder As String = NewWorkingFolder()
        Dim cases As New Dialog19
        cases.Show()
        ' Thirteen entries; show_case copies each one to the case dialog label named by its box's
        ' Tag, and the two label checks below sample that.
        Dim entries() As String = {"Top", "16", "5.5", "3", "4.25", "2", "Bottom", "12", "6", "4", "3.5", "2", "3"}
        Dim boxes() As TextBox = {cases.TextBox1, cases.TextBox2, cases.TextBox3, cases.TextBox4, cases.TextBox5, cases.TextBox6, cases.TextBox7, cases.TextBox8, cases.TextBox9, cases.TextBox10, cases.TextBox11, cases.TextBox12, cases.TextBox13}
        For i As Integer = 0 To 12
            boxes(i).Text = entries(i)
        Next
        If number = 1 Then cases.Button1.PerformClick() Else cases.Button2.PerformClick()
        Assert.False(cases.Visible)
        Dim details As Form = If(number = 1, CType(Shown(Of Dialog23)(), Form), Shown(Of Dialog24)())
        Dim send As Button = details.Controls("OK_Button")
        Assert.Equal("5.5", details.Controls("Label1").Text)
        Assert.Equal("Bottom", details.Controls("Label12").Text)

        Dim message As String = Nothing
        WithModal(Sub() send.PerformClick(), Sub(box) message = MessageOf(box))
        Assert.Equal(Added, message)
        ' After sending, the same button prints; its second click writes document.png into the
        ' working folder.
        Assert.Equal("Print", send.Text)
        Assert.Equal({"5.5|3|Top|16|3", "4.25|2|Top|16|3", "6|4|Bottom|12|3", "3.5|2|Bottom|12|3"},
                     RowsShownBy(ToolsItem(details, "Open database")))

        ' Lets the dialog repaint first, as printing copies its client area from the screen.
        Pump(300)
        send.PerformClick()
        Assert.True(IO.File.Exists(IO.Path.Combine(folder, "document.png")))
        Assert.True(send.Visible)
        CType(details.CancelButton, Button).PerformClick()
        ' Cancel opens a new Dialog19 rather than showing the hidden one again.
        Assert.NotSame(cases, Shown(Of Dialog19)())
    End Sub
End Class
