<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TDir
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LK = New System.Windows.Forms.ListBox
        Me.AddButton = New System.Windows.Forms.Button
        Me.t1 = New System.Windows.Forms.TextBox
        Me.t2 = New System.Windows.Forms.TextBox
        Me.t3 = New System.Windows.Forms.TextBox
        Me.t4 = New System.Windows.Forms.TextBox
        Me.t5 = New System.Windows.Forms.TextBox
        Me.t6 = New System.Windows.Forms.TextBox
        Me.t7 = New System.Windows.Forms.TextBox
        Me.t8 = New System.Windows.Forms.TextBox
        Me.t9 = New System.Windows.Forms.TextBox
        Me.t10 = New System.Windows.Forms.TextBox
        Me.t11 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LK
        '
        Me.LK.Location = New System.Drawing.Point(12, 13)
        Me.LK.Name = "LK"
        Me.LK.Size = New System.Drawing.Size(190, 355)
        Me.LK.TabIndex = 0
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(12, 388)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(120, 35)
        Me.AddButton.TabIndex = 1
        Me.AddButton.Text = "Add New Entry"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        't1
        '
        Me.t1.Location = New System.Drawing.Point(308, 13)
        Me.t1.Name = "t1"
        Me.t1.ReadOnly = True
        Me.t1.Size = New System.Drawing.Size(171, 20)
        Me.t1.TabIndex = 2
        '
        't2
        '
        Me.t2.Location = New System.Drawing.Point(308, 39)
        Me.t2.Name = "t2"
        Me.t2.ReadOnly = True
        Me.t2.Size = New System.Drawing.Size(245, 20)
        Me.t2.TabIndex = 3
        '
        't3
        '
        Me.t3.Location = New System.Drawing.Point(308, 66)
        Me.t3.Name = "t3"
        Me.t3.ReadOnly = True
        Me.t3.Size = New System.Drawing.Size(147, 20)
        Me.t3.TabIndex = 4
        '
        't4
        '
        Me.t4.Location = New System.Drawing.Point(500, 66)
        Me.t4.Name = "t4"
        Me.t4.ReadOnly = True
        Me.t4.Size = New System.Drawing.Size(33, 20)
        Me.t4.TabIndex = 5
        '
        't5
        '
        Me.t5.Location = New System.Drawing.Point(570, 66)
        Me.t5.Name = "t5"
        Me.t5.ReadOnly = True
        Me.t5.Size = New System.Drawing.Size(44, 20)
        Me.t5.TabIndex = 6
        '
        't6
        '
        Me.t6.Location = New System.Drawing.Point(308, 93)
        Me.t6.Name = "t6"
        Me.t6.ReadOnly = True
        Me.t6.Size = New System.Drawing.Size(100, 20)
        Me.t6.TabIndex = 7
        '
        't7
        '
        Me.t7.Location = New System.Drawing.Point(442, 93)
        Me.t7.Name = "t7"
        Me.t7.ReadOnly = True
        Me.t7.Size = New System.Drawing.Size(48, 20)
        Me.t7.TabIndex = 8
        '
        't8
        '
        Me.t8.Location = New System.Drawing.Point(308, 120)
        Me.t8.Name = "t8"
        Me.t8.ReadOnly = True
        Me.t8.Size = New System.Drawing.Size(100, 20)
        Me.t8.TabIndex = 9
        '
        't9
        '
        Me.t9.Location = New System.Drawing.Point(442, 120)
        Me.t9.Name = "t9"
        Me.t9.ReadOnly = True
        Me.t9.Size = New System.Drawing.Size(48, 20)
        Me.t9.TabIndex = 10
        '
        't10
        '
        Me.t10.Location = New System.Drawing.Point(223, 173)
        Me.t10.Name = "t10"
        Me.t10.ReadOnly = True
        Me.t10.Size = New System.Drawing.Size(477, 20)
        Me.t10.TabIndex = 11
        '
        't11
        '
        Me.t11.Location = New System.Drawing.Point(246, 230)
        Me.t11.Multiline = True
        Me.t11.Name = "t11"
        Me.t11.ReadOnly = True
        Me.t11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.t11.Size = New System.Drawing.Size(433, 139)
        Me.t11.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(205, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Company Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(273, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "City:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(425, 208)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Directions:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(429, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Memo:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(414, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Ext:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(249, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Phone2:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(414, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Ext:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(252, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Phone1:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(539, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Zip:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(459, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "State:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(248, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Address:"
        '
        'TDir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 435)
        Me.Controls.Add(Me.LK)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.t1)
        Me.Controls.Add(Me.t2)
        Me.Controls.Add(Me.t3)
        Me.Controls.Add(Me.t4)
        Me.Controls.Add(Me.t5)
        Me.Controls.Add(Me.t6)
        Me.Controls.Add(Me.t7)
        Me.Controls.Add(Me.t8)
        Me.Controls.Add(Me.t9)
        Me.Controls.Add(Me.t10)
        Me.Controls.Add(Me.t11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "TDir"
        Me.Text = "Directions Notepad"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LK As System.Windows.Forms.ListBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents t5 As System.Windows.Forms.TextBox
    Friend WithEvents t6 As System.Windows.Forms.TextBox
    Friend WithEvents t7 As System.Windows.Forms.TextBox
    Friend WithEvents t8 As System.Windows.Forms.TextBox
    Friend WithEvents t9 As System.Windows.Forms.TextBox
    Friend WithEvents t10 As System.Windows.Forms.TextBox
    Friend WithEvents t11 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
