' Calculates bar lengths and counts for the middle span of a beam with bent bars, using the
' dimensions typed into the text boxes, and shows the results in labels that can be printed,
' captured as an image or saved to the db table. OK_Button switches between calculating and
' printing. A calculation fills the geometry labels, then GetRFT reads the selected row of B into
' rft_q, sets Lens through Get_Lens and calls stirrups, and tekreeb_all then rounds the labels.
' Labels are the shared state: later steps and Button2 read earlier results back from label text
' with Val, so the order of assignments matters. Button2 writes one row for each bar group, plus a
' side-bar row when side bars exist.
Imports System.Data.OleDb

Public Class Dialog6


    Dim Conn As New OleDbConnection(ConStr)
    Dim DataSet1 As New DataSet
    Dim SQlstr As String = "Select * from db"
    ''' <summary>
    ''' Holds columns 1 to 12 of the selected row of B, filled by GetRFT; index 0 is never set.
    ''' </summary>
    Dim rft_q(12) As Integer
    ''' <summary>
    ''' Only indices 1 to 3 are set, by Get_Lens.
    ''' </summary>
    Dim Lens(5) As Double
    Dim stirrup_len As Double

    ''' <summary>
    ''' Rounds the label's numeric value to at most two decimals with the ##.## pattern; with no
    ''' return type declared, the result is an Object.
    ''' </summary>
    Function tekriip(ByVal sss As Label)
        tekriip = Format(Val(sss.Text), "##.##")
    End Function
    ''' <summary>
    ''' Visits only direct children of the form, so labels inside a GroupBox or TableLayoutPanel
    ''' keep full precision; sentence labels such as Label31 fail IsNumeric and are left alone.
    ''' </summary>
    Sub tekreeb_all()
        Dim a As Control
        For Each a In Me.Controls
            If TypeOf a Is Label Then
                If IsNumeric(a.Text) Then a.Text = tekriip(a)

            End If
        Next

    End Sub
    ''' <summary>
    ''' Every top-level button ends up visible, including any that was hidden before print_case ran.
    ''' </summary>
    Sub after_print_case()
        Dim Q As Control
        For Each Q In Me.Controls


            If TypeOf Q Is Button Then
                If Q.Visible = False Then Q.Visible = True

            End If
        Next
    End Sub
    ''' <summary>
    ''' Hides top-level buttons so they stay out of the printout and the screen capture; each call
    ''' is paired with after_print_case.
    ''' </summary>
    Sub print_case()


        Dim Q As Control
        For Each Q In Me.Controls
            If TypeOf Q Is Button Then
                Q.Visible = False
            End If
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The caption is the mode flag: a successful calculation sets it to Print, and the next
        ' click prints and sets it back to OK; any early Exit Sub leaves it at OK.
        If OK_Button.Text = "OK" Then

            ' Input that fails a check is ignored without a message.
            If Val(TextBox3.Text) <= 0 Or Val(TextBox5.Text) <= 0 Or Val(TextBox7.Text) <= 0 Or Val(TextBox8.Text) <= 0 Or Val(TextBox9.Text) <= 0 Then Exit Sub

            ' TextBox8 is an angle in degrees, and only 45 and 60 are accepted.
            If Val(Me.TextBox8.Text) <> 60 And Val(Me.TextBox8.Text) <> 45 Then Exit Sub

            ' The row index is SelectedIndex + 1, so with no selection (-1) row 0 of B is read.
            If B(ComboBox1.SelectedIndex + 1, 1) = 0 Then
                MsgBox("You must go to beam models and enter RFT")
                Exit Sub
            End If
            Label6.Text = Val(TextBox1.Text) + Val(TextBox2.Text) + Val(TextBox3.Text) - 0.05 + 0.1
            Label5.Text = Val(Me.TextBox9.Text) - 0.05 - 0.03

            ' Label3 times the cosine of the angle, used below, equals Label5 times the cotangent:
            ' for TextBox9 = 0.6 at 45°, Label5 = 0.52, Label3 ≈ 0.735 and the projection ≈ 0.52.
            Label3.Text = Val(Me.Label5.Text) / Math.Sin(Math.PI * Val(Me.TextBox8.Text) / 180)
            Label4.Text = Val(TextBox2.Text) + 0.2 - 0.05
            Label1.Text = Val(TextBox3.Text) - 0.1

            ' give top and bottom bent bar
            Dim m As Double
            ' m starts at a fifth of TextBox3 and is raised so that m minus the projection is at
            ' least 0.2; with TextBox3 = 3 and projection 0.52, 0.6 gives 0.08, so m = 0.72 and
            ' Label2 = 3 − (0.72 + 0.52 + 0.2) = 1.56, while TextBox3 = 5 keeps m = 1 and gives
            ' Label2 = 3.28.
            m = Val(Me.TextBox3.Text) / 5
            If m - Val(Me.Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180) < 0.2 Then m = Val(Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180) + 0.2
            Label2.Text = Val(TextBox3.Text) - (m + Val(Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180) + 0.2)

            '  location of top and bottom bent bar

            Dim n As Double
            ' n is the larger of a quarter of TextBox3 and a quarter of TextBox5.
            n = Val(Me.TextBox3.Text) / 4
            If Val(Me.TextBox5.Text) / 4 > n Then n = Val(Me.TextBox5.Text) / 4

            Label21.Text = n + Val(Me.TextBox1.Text) + m - Val(Me.Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180)

            ' from heird give and side give
            Label19.Text = Val(Me.TextBox4.Text) + Val(Me.TextBox6.Text) + Val(TextBox7.Text) - 0.05 + 0.1
            Label16.Text = Label5.Text
            Label17.Text = Label3.Text
            Label15.Text = Val(TextBox6.Text) + 0.2 - 0.05

            Label14.Text = Val(Me.TextBox7.Text) - 0.1
            Dim l As Double
            ' Same minimum-0.2 rule as m, applied to TextBox7.
            l = Val(Me.TextBox7.Text) / 5
            If l - Val(Me.Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180) < 0.2 Then l = Val(Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180) + 0.2
            Label18.Text = Val(Me.TextBox7.Text) - (l + Val(Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180) + 0.2)

            Dim y As Double
            ' Like n, y is the larger of a quarter of TextBox7 and a quarter of TextBox5.
            y = Val(Me.TextBox7.Text) / 4
            If Val(Me.TextBox5.Text) / 4 > y Then y = Val(Me.TextBox5.Text) / 4

            Label23.Text = y + Val(Me.TextBox4.Text) + l - Val(Me.Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180)
            Dim t As Double
            ' t applies the rule to the middle span TextBox5, and Label25 removes t at both ends:
            ' TextBox5 = 4 with projection 0.52 keeps t = 0.8 and gives Label25 = 2.4.
            t = Val(Me.TextBox5.Text) / 5
            If t - Val(Me.Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180) < 0.2 Then t = Val(Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180) + 0.2
            Label25.Text = Val(Me.TextBox5.Text) - 2 * t
            Label20.Text = Val(Me.TextBox5.Text) - 0.1

            ' Label28 becomes Lens(3) and also the side-bar length.
            Label28.Text = Val(Me.TextBox5.Text) + 0.2 + Val(Me.TextBox1.Text) + Val(Me.TextBox4.Text)
        
            Label22.Text = n + Val(Me.TextBox1.Text) + t - Val(Me.Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180)
            Label24.Text = y + Val(Me.TextBox4.Text) + t - Val(Me.Label3.Text) * Math.Cos(Math.PI * Val(Me.TextBox8.Text) / 180)

            ' GetRFT reads Label20, Label3, Label25, Label22, Label24 and Label28, so it must
            ' follow all of them; it runs before tekreeb_all and therefore sees unrounded text.
            GetRFT()
            tekreeb_all()

            ' caculate stirrups
            stirrup_len = 2 * (Val(Me.TextBox9.Text) - 0.05 + breadth - 0.05 + rft_q(10) / 100)
            ' Set after tekreeb_all, so this value is not rounded.
            Label50.Text = stirrup_len
            ' side give sharankge
            If Val(Me.TextBox9.Text) >= sharankage_rule Then
                Label51.Text = Label28.Text
                Label52.Text = sharankage_no.ToString
                Label53.Text = sharankage_dia.ToString
                Label54.Text = Text + " Side Bars "
            Else
                ' No side bars: those of an earlier calculation go, so none is saved.
                Label51.Text = ""
                Label52.Text = ""
                Label53.Text = ""
                Label54.Text = ""
            End If

            ' Saving is allowed once per calculation; Send to database disables it again.
            Button2.Enabled = True

            Me.OK_Button.Text = "Print"
        Else
            Call print_case()

            ' Scrollable prints the whole client area, including parts scrolled out of view.
            Me.PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.Scrollable)
            Call after_print_case()
         
            Me.OK_Button.Text = "OK"
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Cancel_Button.Click


        ' A new Form1 is created on each click; this dialog is hidden, not closed.
        Dim RFT As New Form1
        RFT.Show()
        Me.Hide()



    End Sub
    Sub Get_Lens()

        ' Format returns text that is converted back to Double, which relies on the invariant
        ' culture set in Load; Lens(2) is twice Label3 plus Label25, Label22 and Label24.
        Lens(1) = Format(Val(Label20.Text), "##.##")
        Lens(2) = Format(2 * Val(Label3.Text) + Val(Label25.Text) + Val(Label22.Text) + Val(Label24.Text), "##.##")
        Lens(3) = Format(Val(Label28.Text), "##.##")

    End Sub
    Sub stirrups()
        ' Count is the ceiling of 0.5 · q9 · span + 0.5 · q11 · span, over the middle span
        ' (TextBox5). For q9 = 5, q11 = 7 and span 4.1: 10.25 + 14.35 = 24.6, giving 25.
        Label31.Text = Int((0.5) * rft_q(9) * Val(TextBox5.Text) + 0.5 * rft_q(11) * Val(Me.TextBox5.Text)).ToString
        ' Together with Int above, this rounds up, and a whole number stays unchanged.
        If (0.5) * rft_q(9) * Val(TextBox5.Text) + 0.5 * rft_q(11) * Val(Me.TextBox5.Text) > Val(Label31.Text) Then Label31.Text = Val(Label31.Text) + 1
        ' With equal rates the count becomes the ceiling of q9 · span + 1. For q9 = 5 and a middle
        ' span of 6 that is 31.
        If rft_q(9) = rft_q(11) Then
            Label31.Text = Int(rft_q(9) * Val(TextBox5.Text) + 1).ToString
            If Val(Label31.Text) < rft_q(9) * Val(TextBox5.Text) + 1 Then Label31.Text = Val(Label31.Text) + 1
        End If
        ' The plain count is kept in Label47 for Button2, because Label31 is turned into a
        ' sentence next.
        Label47.Text = Val(Label31.Text)


        Label31.Text = "No of stirrups equals --> " + Val(Label31.Text).ToString + "  dia   " + rft_q(10).ToString
        Label48.Text = rft_q(10).ToString
        Label49.Text = Text + " Stirrups for middle span  "
    End Sub
    ''' <summary>
    ''' Builds three label groups: top bars (q5, q6 with Lens(1)), bent bars (q3, q4 with Lens(2))
    ''' and straight bottom bars (q1, q2 with Lens(3)). Each group has a sentence label plus
    ''' separate length, number, dia and title labels that Button2 saves.
    ''' </summary>
    Sub GetRFT()
        Get_Lens()
        Dim i As Integer
        For i = 1 To 12
            rft_q(i) = B(ComboBox1.SelectedIndex + 1, i)
        Next
        Label32.Text = Lens(1).ToString + " m -->" + rft_q(5).ToString + "  dia   " + rft_q(6).ToString
        Label35.Text = Lens(1).ToString
        Label36.Text = rft_q(5).ToString
        Label37.Text = rft_q(6).ToString
        ' Each title starts with the form caption.
        Label38.Text = Text + " Top rft for middle span  "

        Label33.Text = Lens(2).ToString + " m -->" + rft_q(3).ToString + "  dia   " + rft_q(4).ToString
        Label39.Text = Lens(2).ToString
        Label40.Text = rft_q(3).ToString
        Label41.Text = rft_q(4).ToString
        Label42.Text = Text + " Bent rft for middle span  "

        Label34.Text = Lens(3).ToString + " m -->" + rft_q(1).ToString + "  dia   " + rft_q(2).ToString
        Label43.Text = Lens(3).ToString
        Label44.Text = rft_q(1).ToString
        Label45.Text = rft_q(2).ToString
        Label46.Text = Text + " straight bottom rft for middle span  "

        Call stirrups()
    End Sub


    Private Sub Dialog6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Results are written to the labels and read back with Val, which takes only "." as the
        ' decimal point, so numbers are written in the invariant culture.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Label56.Text = Text + " and breadth of beam = " + breadth.ToString + " m"
        chkIncludeBorders.Checked = False
        ' Only direct children are visited; designer default texts are cleared so results not yet
        ' calculated show empty.
        For Each C As Control In Me.Controls
            If TypeOf C Is Label _
               Or TypeOf C Is RadioButton _
               Or TypeOf C Is TableLayoutPanel _
               Or TypeOf C Is GroupBox Then
                C.BackColor = Color.Transparent
                ' LSet cuts or pads the text to five characters, so "Label12" matches and is
                ' cleared.
                If LSet(C.Text, 5) = "Label" Then C.Text = ""
            End If
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Dialog7 opens without blocking this form.
        Dim a As New Dialog7
        a.Show()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' bottom back
        Dim SQL1, SQL2, SQL3, SQL4, SQL5, Cmd1, Cmd2, Cmd3, Cmd4, Cmd5 As String
        ' This local connection is used for every insert (the side-bar row only when there are side
        ' bars). Each insert opens and closes it, then refills DataSet1 with "Select * from db".
        Dim Conn As New OleDbConnection(ConStr)

        Dim mycommand As New OleDbCommand
        mycommand.Connection = Conn
        mycommand.CommandType = CommandType.Text

        '''' first insertion of record

        Dim adp As New OleDbDataAdapter(SQlstr, Conn)
        ' If anything fails, Finally closes the connection and the exception propagates, so rows
        ' already inserted remain, no message is shown and Button2 stays enabled.
        Try
            Conn.Open()

      
            ' OleDb matches parameters to the ? marks by position, not by name, so each
            ' AddWithValue sequence must follow the column list.
            SQL1 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
            Cmd1 = " values (?,?,?,?,?)"
            mycommand.CommandText = SQL1 & Cmd1
            mycommand.Parameters.Clear()
            ' Numbers are stored as text made by CStr in the invariant culture set in Load;
            ' ComboBox2 supplies the repetition for every row.
            mycommand.Parameters.AddWithValue("@bar_Len", CStr(Val(Label35.Text)))
            mycommand.Parameters.AddWithValue("@bar_number", CStr(Val(Label36.Text)))
            mycommand.Parameters.AddWithValue("@title", Trim(Label38.Text))
            mycommand.Parameters.AddWithValue("@bar_dia", CStr(Val(Label37.Text)))
            mycommand.Parameters.AddWithValue("@bar_repetion", CStr(Val(ComboBox2.Text)))
            mycommand.ExecuteNonQuery()
            Conn.Close()
            DataSet1.Clear()
            adp.Fill(DataSet1, "db")


            ''' second ins
            Conn.Open()
            SQL2 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
            Cmd2 = " values (?,?,?,?,?)"
            mycommand.CommandText = SQL2 & Cmd2
            mycommand.Parameters.Clear()
            mycommand.Parameters.AddWithValue("@bar_Len", CStr(Val(Label39.Text)))
            mycommand.Parameters.AddWithValue("@bar_number", CStr(Val(Label40.Text)))
            mycommand.Parameters.AddWithValue("@title", Trim(Label42.Text))
            mycommand.Parameters.AddWithValue("@bar_dia", CStr(Val(Label41.Text)))
            mycommand.Parameters.AddWithValue("@bar_repetion", CStr(Val(ComboBox2.Text)))
            mycommand.ExecuteNonQuery()
            Conn.Close()
            DataSet1.Clear()
            adp.Fill(DataSet1, "db")


            ''' third baick
            Conn.Open()
            SQL3 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
            Cmd3 = " values (?,?,?,?,?)"
            mycommand.CommandText = SQL3 & Cmd3
            mycommand.Parameters.Clear()
            mycommand.Parameters.AddWithValue("@bar_Len", CStr(Val(Label43.Text)))
            mycommand.Parameters.AddWithValue("@bar_number", CStr(Val(Label44.Text)))
            mycommand.Parameters.AddWithValue("@title", Trim(Label46.Text))
            mycommand.Parameters.AddWithValue("@bar_dia", CStr(Val(Label45.Text)))
            mycommand.Parameters.AddWithValue("@bar_repetion", CStr(Val(ComboBox2.Text)))
            mycommand.ExecuteNonQuery()
            Conn.Close()
            DataSet1.Clear()
            adp.Fill(DataSet1, "db")

            If Label54.Text <> "" Then
                Conn.Open()
                SQL4 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
                Cmd4 = " values (?,?,?,?,?)"
                mycommand.CommandText = SQL4 & Cmd4
                mycommand.Parameters.Clear()
                mycommand.Parameters.AddWithValue("@bar_Len", CStr(Val(Label51.Text)))
                mycommand.Parameters.AddWithValue("@bar_number", CStr(Val(Label52.Text)))
                mycommand.Parameters.AddWithValue("@title", Trim(Label54.Text))
                mycommand.Parameters.AddWithValue("@bar_dia", CStr(Val(Label53.Text)))
                mycommand.Parameters.AddWithValue("@bar_repetion", CStr(Val(ComboBox2.Text)))
                mycommand.ExecuteNonQuery()
                Conn.Close()
                DataSet1.Clear()
                adp.Fill(DataSet1, "db")
            End If

            ' stirrup record
            Conn.Open()
            SQL5 = "INSERT INTO db(bar_Len,bar_number,title,bar_dia , bar_repetion) "
            Cmd5 = " values (?,?,?,?,?)"
            mycommand.CommandText = SQL5 & Cmd5
            mycommand.Parameters.Clear()
            ' The length comes from unrounded Label50, the count from Label47 and dia from
            ' Label48.
            mycommand.Parameters.AddWithValue("@bar_Len", CStr(Val(Label50.Text)))
            mycommand.Parameters.AddWithValue("@bar_number", CStr(Val(Label47.Text)))
            mycommand.Parameters.AddWithValue("@title", Trim(Label49.Text))
            mycommand.Parameters.AddWithValue("@bar_dia", CStr(Val(Label48.Text)))
            mycommand.Parameters.AddWithValue("@bar_repetion", CStr(Val(ComboBox2.Text)))
            mycommand.ExecuteNonQuery()
            Conn.Close()
            DataSet1.Clear()
            adp.Fill(DataSet1, "db")
        Finally
            Conn.Close()
        End Try


        MsgBox("تمت عملية الاضافة في قاعدة البيانات بنجاح")
        Button2.Enabled = False
    End Sub

    Private Sub StirrupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StirrupToolStripMenuItem.Click
        Dim st1 As New Dialog16
        st1.Show()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' Opens how.mht from the application folder in iexplore.exe; Process.Start throws if that
        ' program cannot be started.
        Process.Start("iexplore.exe", IO.Path.Combine(Application.StartupPath, "how.mht"))
    End Sub
    ''' <summary>
    ''' The caller owns the returned bitmap and must dispose it.
    ''' </summary>
    Private Function GetFormImage(ByVal include_borders As _
        Boolean) As Bitmap

        ' Make a Bitmap the size of this Form.
        Dim wid As Integer = Me.Width
        Dim hgt As Integer = Me.Height
        Dim bm_all As New Bitmap(wid, hgt)

        ' Draw the Form on the Bitmap.
        ' Taken from the screen once it is repainted: Mono's DrawToBitmap paints none of the controls.
        Application.DoEvents()
        Using screen As Graphics = Graphics.FromImage(bm_all)
            ' CopyFromScreen takes whatever is on screen in the form's rectangle, so a window
            ' covering the form appears in the image.
            screen.CopyFromScreen(Me.Location, Point.Empty, bm_all.Size)
        End Using


        ' See whether we want to use the whole Bitmap or
        ' just the client area.
        If include_borders Then Return bm_all

        'CUPTUERE   without border
        wid = Me.ClientSize.Width
        hgt = Me.ClientSize.Height
        Dim bm_client As New Bitmap(wid, hgt)

        ' Find the position of the client area.
        Dim pt As New Point(0, 0)
        pt = Me.PointToScreen(pt)
        ' dx is the width of the left border, and dy is the top border plus the title bar, found
        ' as the client origin in screen coordinates minus the form's corner.
        Dim dx As Integer = pt.X - Me.Left
        Dim dy As Integer = pt.Y - Me.Top

        ' Draw the form onto the Bitmap.
        Dim gr As Graphics
        gr = Graphics.FromImage(bm_client)
        ' Copies only the client rectangle out of the full capture.
        gr.DrawImage(bm_all, 0, 0, _
            New Rectangle(dx, dy, wid, hgt), _
            GraphicsUnit.Pixel)
        gr.Dispose()
        bm_all.Dispose()

        ' Return the result.
        Return bm_client
    End Function

    ''' <summary>
    ''' Buttons are hidden first, and the DoEvents in GetFormImage lets that repaint finish, so the
    ''' buttons are left out of the image.
    ''' </summary>
    Private Sub CuptureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuptureToolStripMenuItem.Click
        ' hide print stuff
        print_case()
        ' Get the image.
        Dim bm As Bitmap = Me.GetFormImage( _
            chkIncludeBorders.Checked)

        ' Display the result.
        Dim frm As New frmShowCapture
        frm.picCapturedImage.Image = bm

        ' Resize to fit.
        frm.ClientSize = New Drawing.Size( _
            bm.Width + 2 * frm.picCapturedImage.Left, _
            bm.Height + 2 * frm.picCapturedImage.Top)

        ' Display the result.
        frm.ShowDialog()
        ' ShowDialog blocks until the viewer closes, so the form and the bitmap are disposed only
        ' after that.
        frm.Dispose()
        bm.Dispose()

        Call after_print_case()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rebuilds the same text as Load on every tick, so a later change to breadth or the
        ' caption is shown.
        Label56.Text = Text + " and breadth of beam = " + breadth.ToString + " m"

    End Sub

    Private Sub OpenDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenDatabaseToolStripMenuItem.Click
        noneed = True
        Dim pd26 As New Dialog26
        ' Dialog26 is modal, so this handler waits until it closes.
        pd26.ShowDialog()

    End Sub
End Class
