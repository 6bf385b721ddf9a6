<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog7
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.B1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeight = 40
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.B1, Me.B2, Me.B3, Me.B4, Me.B5, Me.B6, Me.B9, Me.B10, Me.B11})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 60
        Me.DataGridView1.Size = New System.Drawing.Size(660, 400)
        Me.DataGridView1.TabIndex = 0
        '
        'B1
        '
        Me.B1.HeaderText = "Bottom No"
        Me.B1.Name = "B1"
        Me.B1.Width = 60
        '
        'B2
        '
        Me.B2.HeaderText = "Bottom Dia"
        Me.B2.Name = "B2"
        Me.B2.Width = 60
        '
        'B3
        '
        Me.B3.HeaderText = "Bent No"
        Me.B3.Name = "B3"
        Me.B3.Width = 60
        '
        'B4
        '
        Me.B4.HeaderText = "Bent Dia"
        Me.B4.Name = "B4"
        Me.B4.Width = 60
        '
        'B5
        '
        Me.B5.HeaderText = "Top No"
        Me.B5.Name = "B5"
        Me.B5.Width = 60
        '
        'B6
        '
        Me.B6.HeaderText = "Top Dia"
        Me.B6.Name = "B6"
        Me.B6.Width = 60
        '
        'B9
        '
        Me.B9.HeaderText = "Stirrups/m (1st half)"
        Me.B9.Name = "B9"
        Me.B9.Width = 80
        '
        'B10
        '
        Me.B10.HeaderText = "Stirrup Dia"
        Me.B10.Name = "B10"
        Me.B10.Width = 60
        '
        'B11
        '
        Me.B11.HeaderText = "Stirrups/m (2nd half)"
        Me.B11.Name = "B11"
        Me.B11.Width = 80
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(524, 424)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(605, 424)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Cancel"
        '
        'Dialog7
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(684, 459)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog7"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Beam Models"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents B1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
