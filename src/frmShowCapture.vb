''' <summary>
''' Saves the captured picture as a PNG file at the path chosen in the save dialog; cancelling saves
''' nothing.
''' </summary>
Public Class frmShowCapture
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            picCapturedImage.Image.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Png)
        End If
    End Sub
End Class
