' Provides a dialog that saves bar details shown in its labels to the "db" table through OLE DB,
' then prints itself. The OK button's text holds its state: the first click inserts four rows and
' relabels it "Print", and later clicks print the form. Buttons are hidden by print_case before
' any print or capture and shown again by after_print_case, so they stay out of the output. A menu
' item captures the form as a bitmap, cropped to the client area unless a checkbox asks for
' borders, and previews it in frmShowCapture.
Imports System.Drawing
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.OleDb
Public Class Dialog23
    Dim Conn As New OleDb.OleDbConnection(ConStr)
    Dim DataSet1 As New Data.DataSet()
    ''' <summary>
    ''' This query is what the adapter runs to reload DataSet1 after each insert.
    ''' </summary>
    Dim SQlstr As String = "Select * from db"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' If any insert throws, the Finally block closes the connection and the exception
        ' propagates, so the text stays "Send to database" and no success message appears.
        If OK_Button.Text = "Send to database" Then

            Dim cmd As New OleDb.OleDbCommand
            Dim strcomm1, strcomm2, strcomm3, strcomm4 As String
            Dim Conn As New OleDb.OleDbConnection(ConStr)
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            Dim da As New OleDb.OleDbDataAdapter(SQlstr, Conn)

            Try
                Conn.Open()


                strcomm1 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
                Dim strValue1 = " values (?,?,?,?,?)"
                cmd.CommandText = strcomm1 & strValue1
                ' Val reads leading digits only, so "12 mm" gives 12 and non-numeric text gives 0,
                ' and CStr turns it back into a string. Rows 1 and 2 share title and diameter from
                ' Label6 and Label5, rows 3 and 4 use Label12 and Label11, and all four use
                ' Label15.
                SetInsertParameters(cmd, CStr(Val(Label1.Text)), CStr(Val(Label2.Text)), Trim(Label6.Text), CStr(Val(Label5.Text)), CStr(Val(Label15.Text)))
                cmd.ExecuteNonQuery()
                ' The connection is closed before Fill, and a DataAdapter opens and closes a
                ' closed connection by itself. The next insert therefore reopens it.
                Conn.Close()
                DataSet1.Clear()
                da.Fill(DataSet1, "db")

                Conn.Open()
                strcomm2 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
                Dim strValue2 = " values (?,?,?,?,?)"
                cmd.CommandText = strcomm2 & strValue2
                SetInsertParameters(cmd, CStr(Val(Label3.Text)), CStr(Val(Label4.Text)), Trim(Label6.Text), CStr(Val(Label5.Text)), CStr(Val(Label15.Text)))
                cmd.ExecuteNonQuery()
                Conn.Close()
                DataSet1.Clear()
                da.Fill(DataSet1, "db")

                Conn.Open()
                strcomm3 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
                Dim strValue3 = " values (?,?,?,?,?)"
                cmd.CommandText = strcomm3 & strValue3
                SetInsertParameters(cmd, CStr(Val(Label7.Text)), CStr(Val(Label8.Text)), Trim(Label12.Text), CStr(Val(Label11.Text)), CStr(Val(Label15.Text)))
                cmd.ExecuteNonQuery()
                Conn.Close()
                DataSet1.Clear()
                da.Fill(DataSet1, "db")

                Conn.Open()
                strcomm4 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
                Dim strValue4 = " values (?,?,?,?,?)"
                cmd.CommandText = strcomm4 & strValue4
                SetInsertParameters(cmd, CStr(Val(Label9.Text)), CStr(Val(Label10.Text)), Trim(Label12.Text), CStr(Val(Label11.Text)), CStr(Val(Label15.Text)))
                cmd.ExecuteNonQuery()

                Conn.Close()
                DataSet1.Clear()
                da.Fill(DataSet1, "db")
            Finally
                ' This also runs after a failed insert. Calling Close on an already closed
                ' OleDbConnection has no effect.
                Conn.Close()
            End Try

            MsgBox("تمت عملية الاضافة في قاعدة البيانات بنجاح")
            OK_Button.Text = "Print"

        Else
            print_case()


            ' Only the client area is printed, and the buttons are hidden around this call so they
            ' don't appear on the page.
            PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

            after_print_case()
        End If


    End Sub
    Private Sub SetInsertParameters(ByVal cmd As OleDb.OleDbCommand, ByVal barLen As String, ByVal barNumber As String, ByVal title As String, ByVal barDia As String, ByVal barRepetion As String)
        ' The same command is reused for all four inserts, so old parameters must be cleared or
        ' they would pile up. OLE DB binds "?" placeholders by position, so the order of these
        ' calls must match the column list, and the names are not used.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@bar_Len", barLen)
        cmd.Parameters.AddWithValue("@bar_number", barNumber)
        cmd.Parameters.AddWithValue("@title", title)
        cmd.Parameters.AddWithValue("@bar_dia", barDia)
        cmd.Parameters.AddWithValue("@bar_repetion", barRepetion)
    End Sub
    Sub after_print_case()
        For Each c2 As Control In Controls
            If TypeOf c2 Is Button Then

                ' This makes every button visible, including any that were hidden before
                ' print_case ran.
                If c2.Visible = False Then
                    c2.Visible = True

                End If
            End If
        Next
    End Sub
    Sub print_case()
        For Each c1 As Control In Controls
            If TypeOf c1 Is Button Then

                c1.Visible = False
            End If

        Next
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' A new Dialog19 is opened each time, and this form is hidden, not closed.
        Dim dia19 As New Dialog19

        dia19.Show()
        Me.Hide()
    End Sub

    Private Sub Dialog23_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With chkIncludeBorders
            .Checked = False

        End With

        For Each c As Control In Controls
            If TypeOf c Is Label Or TypeOf c Is RadioButton Or TypeOf c Is TableLayoutPanel Or TypeOf c Is GroupBox Then
                c.BackColor = System.Drawing.Color.Transparent

                ' LSet pads or cuts the text to 5 characters, so any text starting with "Label"
                ' (such as "Label13") is blanked. Shorter text gets padded with spaces and never
                ' matches.
                If LSet(c.Text, 5) = "Label" Then
                    c.Text = ""
                End If
            End If

        Next
    End Sub


    Private Function GetFormImage(ByVal include_borders As Boolean) As Bitmap
        Dim wid As Integer = Me.Width
        Dim hgt As Integer = Me.Height
        Dim full_form_bm As New Bitmap(wid, hgt)
        ' Taken from the screen once it is repainted: Mono's DrawToBitmap paints none of the controls.
        Application.DoEvents()
        Using screen As Graphics = Graphics.FromImage(full_form_bm)
            ' This copies whatever is on screen at the form's position, so any window covering the
            ' form ends up in the image.
            screen.CopyFromScreen(Me.Location, Point.Empty, full_form_bm.Size)
        End Using

        ' See if we want to include the borders.
        If include_borders Then
            Return full_form_bm
        End If

        ' Otherwise get the form's client area
        ' without the borders.
        wid = Me.ClientSize.Width
        hgt = Me.ClientSize.Height
        Dim client_bm As New Bitmap(wid, hgt)

        ' Find the client area's upper left corner
        ' with respect to the form's upper left corner.
        Dim upper_left As New Point(0, 0)
        upper_left = Me.PointToScreen(upper_left)
        ' For example, a form at Left 100, Top 50 whose client origin is at screen point (108, 81)
        ' gives dx 8 and dy 31, the left border and title bar sizes.
        Dim dx As Integer = upper_left.X - Me.Left
        Dim dy As Integer = upper_left.Y - Me.Top

        ' Copy the client area into the result Bitmap.
        Dim gr As Graphics = Graphics.FromImage(client_bm)
        ' The source rectangle crops the full image down to the client area only.
        gr.DrawImage(full_form_bm, 0, 0, _
            New Rectangle(dx, dy, wid, hgt), _
            GraphicsUnit.Pixel)
        gr.Dispose()
        full_form_bm.Dispose()
        Return client_bm
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' This sets the shared flag noneed before Dialog26 is shown modally.
        noneed = True
        Dim openAccess As New Dialog26
        openAccess.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        print_case()

        Dim bm As Bitmap = GetFormImage(chkIncludeBorders.Checked)

        ' Display the result.
        Dim frm As New frmShowCapture
        ' Temporarily account for the size of the
        ' PictureBox's border and gap.
        frm.picCapturedImage.Image = bm
        ' For example, a 400x300 bitmap in a PictureBox at Left 12, Top 12 gives a 424x324 client
        ' size, an equal margin on each side.
        Dim wid As Integer = bm.Width + 2 * frm.picCapturedImage.Left
        Dim hgt As Integer = bm.Height + 2 * frm.picCapturedImage.Top
        frm.ClientSize = New Size(wid, hgt)
        ' ShowDialog blocks, so the bitmap is released and the buttons come back only after the
        ' preview closes.
        frm.ShowDialog()
        frm.Dispose()
        bm.Dispose()

        after_print_case()

    End Sub
End Class
