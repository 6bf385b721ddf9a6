''' <summary>
''' A two-state calculator window. With the button reading "OK", a click checks the text boxes,
''' computes results into labels, rounds numeric labels to two decimals and switches the button to
''' "Print". The next click prints the window and switches it back. Cancel opens a new Form1 and
''' hides this window rather than closing it.
''' </summary>
Public Class Dialog3
    ''' <summary>
    ''' Val turns the label text into a number, and the "##.##" pattern keeps at most two decimals.
    ''' For example, "3.14159" becomes "3.14".
    ''' </summary>
    Public Function tekriip(ByVal sss As Label)
        tekriip = Format(Val(sss.Text), "##.##")
    End Function
    Sub tekreeb_all()
        ' Only direct children of the form are visited, so labels inside a GroupBox or
        ' TableLayoutPanel keep their full-precision text.
        For Each L As Control In Controls
            If TypeOf L Is Label Then
                If IsNumeric(L.Text) Then
                    L.Text = tekriip(L)
                End If
            End If
        Next
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If OK_Button.Text = "OK" Then

            ' Any zero or negative value in boxes 3, 5, 7, 8 or 9 ends the click silently with no
            ' message, and the button stays "OK". Boxes 1, 2, 4 and 6 are not checked.
            If Val(TextBox3.Text) <= 0 Or Val(TextBox5.Text) <= 0 Or Val(TextBox7.Text) <= 0 Or Val(TextBox8.Text) <= 0 Or Val(TextBox9.Text) <= 0 Then Exit Sub
            ' The value in TextBox8 is an angle in degrees and is only accepted when it is exactly
            ' 45 or 60.
            If Val(TextBox8.Text) <> 60 And Val(TextBox8.Text) <> 45 Then Exit Sub
            Label6.Text = Val(TextBox1.Text) + Val(TextBox2.Text) + Val(TextBox3.Text) - 0.05 + 0.1

            Label5.Text = Val(TextBox9.Text) - 0.05 - 0.03
            ' For example, TextBox9 = 1 gives Label5 = 0.92, and at 60° Label3 = 0.92 / 0.866 ≈
            ' 1.062.
            Label3.Text = Val(Label5.Text) / Math.Sin(Math.PI * Val(TextBox8.Text) / 180)
            Label4.Text = Val(TextBox2.Text) + 0.2 - 0.05

            Label1.Text = Val(TextBox3.Text) - 0.1

            Dim s1 = Val(TextBox3.Text) / 5
            ' s1 is raised so it is at least 0.2 more than Label3·cos(angle). With TextBox3 = 2,
            ' s1 starts at 0.4. The cosine term is 1.062 × 0.5 ≈ 0.531, so s1 becomes 0.731.
            If s1 - Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180) < 20 / 100 Then s1 = Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180) + 0.2

            Label2.Text = Val(TextBox3.Text) - (s1 + Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180) + 0.2)
            Dim Lq1 = Val(TextBox3.Text) / 4
            ' Lq1 is the larger of TextBox3/4 and TextBox5/4.
            If Val(TextBox5.Text) / 4 > Lq1 Then Lq1 = Val(TextBox5.Text) / 4
            Label21.Text = Lq1 + Val(TextBox1.Text) + s1 - Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180)

            ' These lines repeat the block above using TextBox4, 6 and 7 in place of 1, 2 and 3,
            ' and reuse the same Label3 and Label5.
            Label19.Text = Val(TextBox4.Text) + Val(TextBox6.Text) + Val(TextBox7.Text) - 0.05 + 0.1

            Label16.Text = Label5.Text
            Label17.Text = Label3.Text
            Label15.Text = Val(TextBox6.Text) + 0.2 - 0.05
            Label14.Text = Val(TextBox7.Text) - 0.1
            Dim s2 = Val(TextBox7.Text) / 5
            If s2 - Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180) < 20 / 100 Then s2 = Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180) + 0.2
            Label18.Text = Val(TextBox7.Text) - (s2 + Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180) + 0.2)
            Dim Lq6 = Val(TextBox7.Text) / 4
            If Val(TextBox5.Text) / 4 > Lq6 Then Lq6 = Val(TextBox5.Text) / 4
            Label23.Text = Lq6 + Val(TextBox4.Text) + s2 - Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180)

            ' s3 follows the same 0.2 clearance rule, this time starting from TextBox5/5.
            Dim s3 = Val(TextBox5.Text) / 5
            If s3 - Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180) < 20 / 100 Then s3 = Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180) + 0.2
            Label25.Text = Val(TextBox5.Text) - 2 * s3

            Label20.Text = Val(TextBox5.Text) - 0.1
            Label28.Text = Val(TextBox5.Text) + 0.2 + Val(TextBox1.Text) + Val(TextBox4.Text)
            Label22.Text = Lq1 + Val(TextBox1.Text) + s3 - Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180)
            Label24.Text = Lq6 + Val(TextBox4.Text) + s3 - Val(Label3.Text) * Math.Cos(Math.PI * Val(TextBox8.Text) / 180)

            ' Rounding comes last because the earlier lines read Label3 and Label5 back with Val
            ' and need their unrounded text.
            tekreeb_all()
            ' The button's text is the only state that decides whether the next click computes or
            ' prints.
            OK_Button.Text = "Print"
        Else
            PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
            OK_Button.Text = "OK"
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Dim f As New Form1
        f.Show()
        Me.Hide()
    End Sub
    Private Sub Dialog3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Results are written to the labels and read back with Val, which takes only "." as the
        ' decimal point, so numbers are written in the invariant culture.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        For Each L As Control In Controls
            If TypeOf L Is Label Or TypeOf L Is RadioButton Or TypeOf L Is TableLayoutPanel Or TypeOf L Is GroupBox Then
                L.BackColor = Color.Transparent
                ' LSet keeps the first five characters, so any text beginning with "Label" is
                ' cleared and the result labels start out blank.
                If LSet(L.Text, 5) = "Label" Then L.Text = ""
            End If
        Next
    End Sub
End Class
