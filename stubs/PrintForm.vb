' Stand-in for the PrintForm component of the Visual Basic Power Packs
' (Microsoft.VisualBasic.PowerPacks.Printing), which no package registry serves.
' The printer is a device: Print takes the form's client area from the screen, as the component
' does, and writes it as a PNG image, to PrintFileName when it is set, else to DocumentName & ".png"
' in the working folder.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Enum PrintOption
            ClientAreaOnly
            Scrollable
        End Enum

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim fileName As String = PrintFileName
            If String.IsNullOrEmpty(fileName) Then fileName = DocumentName & ".png"
            Application.DoEvents()
            Using page As New Bitmap(printForm.ClientSize.Width, printForm.ClientSize.Height)
                Using screen As Graphics = Graphics.FromImage(page)
                    screen.CopyFromScreen(printForm.PointToScreen(Point.Empty), Point.Empty, page.Size)
                End Using
                page.Save(fileName, Imaging.ImageFormat.Png)
            End Using
        End Sub
    End Class
End Namespace
