' Turns a dialog's label values into database rows, then lets the user print or capture the
' filled-in form. The first OK click inserts four bar rows into the db table and changes the
' button caption to "Print". Later clicks hide the buttons, print the client area and show the
' buttons again. The capture menu item hides the buttons the same way, grabs the form's pixels
' from the screen and shows them in frmShowCapture. The caption of OK_Button is the only state
' that separates the insert step from the print step.
Imports System.Data.OleDb
Public Class Dialog24
    Dim Conn As New OleDbConnection(ConStr)
    ''' <summary>
    ''' DataSet1 is cleared and refilled from SQlstr after each insert, so it holds the db table as
    ''' it was after the most recent row.
    ''' </summary>
    Dim DataSet1 As New DataSet()
    Dim SQlstr As String = "Select * from db"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click


        ' The caption acts as the mode flag, so changing this text in the designer, or the one set
        ' further down, breaks the switch between inserting and printing.
        If OK_Button.Text = "Send to database" Then

            Dim SQLStr1 As String
            Dim SQLStr2 As String
            Dim SQLStr3 As String
            Dim SQLStr4 As String
            Dim InsertConn As OleDbConnection
            Dim DataAdapter As OleDbDataAdapter
            Dim values As String
            Dim values2 As String
            Dim values3 As String
            Dim values4 As String
            Dim insertcommand As OleDbCommand = New OleDbCommand

            InsertConn = New OleDbConnection(ConStr)
            insertcommand.Connection = InsertConn
            insertcommand.CommandType = CommandType.Text
            ' This adapter shares InsertConn and only reads, through SQlstr, to refill DataSet1
            ' between inserts.
            DataAdapter = New OleDbDataAdapter(SQlstr, InsertConn)

            Try
                InsertConn.Open()
                SQLStr1 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
                ' OLE DB binds ? placeholders by position and ignores the parameter names, so the
                ' AddWithValue calls must follow the column list order.
                values = " values (?, ?, ?, ?, ?)"
                insertcommand.CommandText = SQLStr1 + values
                insertcommand.Parameters.Clear()
                ' Val reads the leading number of the text and CStr turns it back into a string,
                ' so "12.5 m" is stored as "12.5" and a blank or non-numeric label as "0".
                insertcommand.Parameters.AddWithValue("@bar_Len", CStr(Val(Label1.Text)))
                insertcommand.Parameters.AddWithValue("@bar_number", CStr(Val(Label2.Text)))
                insertcommand.Parameters.AddWithValue("@title", Trim(Label6.Text))
                insertcommand.Parameters.AddWithValue("@bar_dia", CStr(Val(Label5.Text)))
                insertcommand.Parameters.AddWithValue("@bar_repetion", CStr(Val(Label15.Text)))
                insertcommand.ExecuteNonQuery()
                InsertConn.Close()

                ' Clearing first keeps Fill from appending a second copy of the rows that are
                ' already loaded.
                DataSet1.Clear()
                DataAdapter.Fill(DataSet1, "db")

                InsertConn.Open()
                SQLStr2 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
                values2 = " values (?, ?, ?, ?, ?)"
                insertcommand.CommandText = SQLStr2 + values2
                insertcommand.Parameters.Clear()
                ' The second row reuses the title and diameter of the first row. Only the length
                ' and the count come from different labels.
                insertcommand.Parameters.AddWithValue("@bar_Len", CStr(Val(Label3.Text)))
                insertcommand.Parameters.AddWithValue("@bar_number", CStr(Val(Label4.Text)))
                insertcommand.Parameters.AddWithValue("@title", Trim(Label6.Text))
                insertcommand.Parameters.AddWithValue("@bar_dia", CStr(Val(Label5.Text)))
                insertcommand.Parameters.AddWithValue("@bar_repetion", CStr(Val(Label15.Text)))
                insertcommand.ExecuteNonQuery()
                InsertConn.Close()

                DataSet1.Clear()
                DataAdapter.Fill(DataSet1, "db")

                InsertConn.Open()
                SQLStr3 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
                values3 = " values (?, ?, ?, ?, ?)"
                insertcommand.CommandText = SQLStr3 + values3
                insertcommand.Parameters.Clear()
                insertcommand.Parameters.AddWithValue("@bar_Len", CStr(Val(Label7.Text)))
                insertcommand.Parameters.AddWithValue("@bar_number", CStr(Val(Label8.Text)))
                ' Rows three and four share Label12 and Label11 for title and diameter, and every
                ' row takes its repetition from Label15.
                insertcommand.Parameters.AddWithValue("@title", Trim(Label12.Text))
                insertcommand.Parameters.AddWithValue("@bar_dia", CStr(Val(Label11.Text)))
                insertcommand.Parameters.AddWithValue("@bar_repetion", CStr(Val(Label15.Text)))
                insertcommand.ExecuteNonQuery()
                InsertConn.Close()

                DataSet1.Clear()
                DataAdapter.Fill(DataSet1, "db")

                InsertConn.Open()
                SQLStr4 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
                values4 = " values (?, ?, ?, ?, ?)"
                insertcommand.CommandText = SQLStr4 + values4
                insertcommand.Parameters.Clear()
                insertcommand.Parameters.AddWithValue("@bar_Len", CStr(Val(Label9.Text)))
                insertcommand.Parameters.AddWithValue("@bar_number", CStr(Val(Label10.Text)))
                insertcommand.Parameters.AddWithValue("@title", Trim(Label12.Text))
                insertcommand.Parameters.AddWithValue("@bar_dia", CStr(Val(Label11.Text)))
                insertcommand.Parameters.AddWithValue("@bar_repetion", CStr(Val(Label15.Text)))
                insertcommand.ExecuteNonQuery()
                InsertConn.Close()

                DataSet1.Clear()
                DataAdapter.Fill(DataSet1, "db")
            Finally
                ' Closing in Finally releases the connection even when an insert fails. The
                ' exception still propagates, so the success message and the caption change are
                ' skipped.
                InsertConn.Close()
            End Try


            MsgBox("تمت عملية الاضافة في قاعدة البيانات بنجاح")
            OK_Button.Text = "Print"


        Else

            print_case()
            ' Buttons are hidden before printing so they do not appear on paper, and they are
            ' restored afterwards.
            PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
            after_print_case()

        End If
    End Sub
    Sub after_print_case()
        ' Me.Controls holds only the form's direct children, so buttons inside a GroupBox or panel
        ' are neither hidden nor restored.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Button Then
                If Not ctrl.Visible Then
                    ' Every top-level button becomes visible here, including one that was already
                    ' hidden before print_case ran.
                    ctrl.Visible = True
                End If
            End If
        Next
    End Sub
    Sub print_case()
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Button Then
                ctrl.Visible = False
            End If
        Next
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The dialog is hidden, not closed, so it keeps its state while Dialog19 is open.
        Dim dlg As New Dialog19
        dlg.Show()
        Me.Hide()
    End Sub

    Private Sub Dialog24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        chkIncludeBorders.Checked = False
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Label Or TypeOf ctrl Is RadioButton Or TypeOf ctrl Is TableLayoutPanel Or TypeOf ctrl Is GroupBox Then
                ctrl.BackColor = Color.Transparent
                ' LSet pads or cuts the text to five characters, so "Label7" becomes "Label" and
                ' is blanked, while "Lab" becomes "Lab  " and is kept.
                If LSet(ctrl.Text, 5) = "Label" Then
                    ctrl.Text = ""
                End If

            End If
        Next

    End Sub
    Private Function GetFormImage(ByVal include_borders As Boolean) As Bitmap
        Dim wid As Integer = Me.Width
        Dim hgt As Integer = Me.Height
        Dim bm1 As New Bitmap(wid, hgt)
        ' Taken from the screen once it is repainted: Mono's DrawToBitmap paints none of the controls.
        Application.DoEvents()
        Using screen As Graphics = Graphics.FromImage(bm1)
            ' The copy starts at Me.Location, which is the outer corner of the window including
            ' the border and title bar, in screen coordinates.
            screen.CopyFromScreen(Me.Location, Point.Empty, bm1.Size)
        End Using

        ' See if we want to keep the borders.
        If include_borders Then
            Return bm1
        Else
            ' We don't want the title bar and borders.

            ' Make a smaller Bitmap.
            wid = Me.ClientSize.Width
            hgt = Me.ClientSize.Height
            Dim bm2 As New Bitmap(wid, hgt)

            ' Find the form's ClientRectangle within the 
            ' full Bitmap. (Assume the borders are all the 
            ' same, but assume nothing else.)
            Dim pt1 As New Point(0, 0)
            ' The client origin converted to screen coordinates, minus the window's corner, gives
            ' the border and title offset. For example, a client origin at (108,131) with the form
            ' at (100,100) gives dx 8 and dy 31.
            pt1 = Me.PointToScreen(pt1)
            Dim dx As Integer = pt1.X - Me.Left
            Dim dy As Integer = pt1.Y - Me.Top

            ' Copy the part of interest into the new Bitmap.
            Dim gr2 As Graphics = Graphics.FromImage(bm2)
            ' Only the client-sized rectangle starting at (dx,dy) is copied, which crops the title
            ' bar and the borders out of bm1.
            gr2.DrawImage(bm1, 0, 0, New Rectangle(dx, dy, wid, hgt), GraphicsUnit.Pixel)
            gr2.Dispose()
            bm1.Dispose()


            Return bm2
        End If
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OpenDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenDatabaseToolStripMenuItem.Click
        ' noneed is set before Dialog26 opens modally.
        noneed = True
        Dim tool As New Dialog26
        tool.ShowDialog()
    End Sub

    Private Sub CuptureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuptureToolStripMenuItem.Click
        ' Buttons are hidden first so they are left out of the screen grab, which repaints through
        ' DoEvents before copying.
        print_case()
        Dim bm As Bitmap = GetFormImage(chkIncludeBorders.Checked)

        ' Display the result.
        Dim cap_frm As New frmShowCapture
        cap_frm.picCapturedImage.Image = bm
        ' The window is sized to the image plus the picture box's left and top offsets on both
        ' sides, so the margins around the image match.
        cap_frm.ClientSize = _
            New Size(bm.Width + 2 * cap_frm.picCapturedImage.Left, _
                (bm.Height + 2 * cap_frm.picCapturedImage.Top))
        cap_frm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it and the bitmap are
        ' released here.
        cap_frm.Dispose()
        bm.Dispose()

        after_print_case()

    End Sub
End Class
