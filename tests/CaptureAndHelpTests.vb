''' <summary>
''' Checks that the Saving a Picture item of Dialog6, Dialog23 and Dialog24 captures the screen and
''' saves it as PNG, and that Help hands a page to the browser.
''' </summary>
Public Class CaptureAndHelpTests
    <Theory>
    <InlineData(6)>
    <InlineData(23)>
    <InlineData(24)>
    Public Sub SavingAPictureShowsTheDialogAndSavesItAsPng(ByVal dialog As Integer)
        Dim screen As Form = If(dialog = 6, New Dialog6, If(dialog = 23, CType(New Dialog23, Form), New Dialog24))
        screen.Show()
        ' Lets the screen paint first, because the capture copies its pixels from the screen.
        Pump(300)
        ' An empty folder: Mono's file dialog can hang while it makes thumbnails of the pictures in a folder.
        Dim file As String = IO.Path.Combine(NewWorkingFolder(), "picture.png")
        WithModal(Sub() ToolsItem(screen, "Saving a Picture").PerformClick(),
                  Sub(window)
                      Dim capture As frmShowCapture = window
                      Dim picture As PictureBox = capture.picCapturedImage
                      Assert.Equal(screen.ClientSize, picture.Image.Size)
                      ' The picture sits with equal margins on each side, so a 400×300 image at
                      ' Left 6 and Top 6 needs a 412×312 client area.
                      Assert.Equal(New Size(picture.Image.Width + 2 * picture.Left, picture.Image.Height + 2 * picture.Top), capture.ClientSize)
                      capture.SaveFileDialog1.FileName = file
                      ' Because FileName is preset, the Save button of the nested modal dialog
                      ' writes into the empty folder.
                      WithModal(Sub() capture.SaveToolStripMenuItem.PerformClick(),
                                Sub(saveAs) saveAs.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick())
                  End Sub)
        Using saved As New Bitmap(file)
            Assert.Equal(screen.ClientSize, saved.Size)
            ' The dialog's captions are dark on its light background.
            Assert.Contains(Enumerable.Range(0, saved.Width * saved.Height), Function(i) saved.GetPixel(i Mod saved.Width, i \ saved.Width).GetBrightness() < 0.3)
        End Using
    End Sub

    <Fact>
    Public Sub HelpOpensHowMhtInTheBrowser()
        ' A browser on PATH that keeps a copy of the page that it is given.
        Dim folder As String = NewWorkingFolder()
        ' A shell script named iexplore.exe; putting its folder first on PATH makes it the one
        ' that is found.
        IO.File.WriteAllText(IO.Path.Combine(folder, "iexplore.exe"), "#!/bin/sh" & vbLf & "cp ""$1"" """ & folder & "/page""" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "iexplore.exe")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim d6 As New Dialog6
        d6.Show()
        d6.HelpToolStripMenuItem.PerformClick()
        Dim page As String = IO.Path.Combine(folder, "page")
        ' The browser runs as its own process, so the page is awaited for up to 50 × 100 ms, which
        ' is 5 seconds.
        For i As Integer = 1 To 50
            If IO.File.Exists(page) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Contains("<h1>Collecting RFT</h1>", IO.File.ReadAllText(page))
    End Sub
End Class
