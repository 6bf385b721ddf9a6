''' <summary>
''' Drives Dialog3: OK computes the bar lengths into its labels and turns into Print, and a second
''' click prints the dialog to document.png.
''' </summary>
Public Class Dialog3Tests
    ''' <summary>
    ''' Fills the nine boxes in order; fewer than nine values throws IndexOutOfRangeException.
    ''' </summary>
    Private Function Entered(ByVal ParamArray values() As String) As Dialog3
        Dim d3 As New Dialog3
        d3.Show()
        Dim boxes() As TextBox = {d3.TextBox1, d3.TextBox2, d3.TextBox3, d3.TextBox4, d3.TextBox5, d3.TextBox6, d3.TextBox7, d3.TextBox8, d3.TextBox9}
        For i As Integer = 0 To 8
            boxes(i).Text = values(i)
        Next
        Return d3
    End Function

    <Fact>
    Public Sub OkComputesTheBarLengthsRoundedAndTurnsToPrint()
        ' Also where the culture writes a decimal comma, which Val does not read.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim d3 As Dialog3 = Entered("0.3", "0.2", "5", "0.3", "6", "0.2", "5", "45", "0.6")
        d3.OK_Button.PerformClick()
        ' The lengths are read back as label text, so their format is checked as well as their
        ' value.
        Assert.Equal("5.55", d3.Label6.Text)
        Assert.Equal(".52", d3.Label5.Text)
        Assert.Equal(".74", d3.Label3.Text)
        Assert.Equal("5.9", d3.Label20.Text)
        Assert.Equal("Print", d3.OK_Button.Text)
    End Sub

    <Theory>
    <InlineData("0", "45")>
    <InlineData("5", "30")>
    Public Sub NothingIsComputedForASpanNotPositiveOrAnAngleOtherThan45Or60(ByVal span As String, ByVal angle As String)
        ' Only the span or the angle differs from the entries of the working case, so either one
        ' alone must stop the computation.
        Dim d3 As Dialog3 = Entered("0.3", "0.2", span, "0.3", "6", "0.2", "5", angle, "0.6")
        d3.OK_Button.PerformClick()
        Assert.Equal("", d3.Label6.Text)
        Assert.Equal("OK", d3.OK_Button.Text)
    End Sub

    <Fact>
    Public Sub PrintWritesThePictureOfTheDialog()
        Dim folder As String = NewWorkingFolder()
        Dim d3 As Dialog3 = Entered("0.3", "0.2", "5", "0.3", "6", "0.2", "5", "60", "0.6")
        d3.OK_Button.PerformClick()
        Pump(300)
        d3.OK_Button.PerformClick()
        ' The Using block releases the image file once its size has been checked.
        Using page As New Bitmap(IO.Path.Combine(folder, "document.png"))
            Assert.Equal(d3.ClientSize, page.Size)
        End Using
        Assert.Equal("OK", d3.OK_Button.Text)
    End Sub
End Class
