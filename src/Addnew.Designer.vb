<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Addnew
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
        Me.SaveButton = New System.Windows.Forms.Button
        Me.ExitButton = New System.Windows.Forms.Button
        Me.t10 = New System.Windows.Forms.TextBox
        Me.t11 = New System.Windows.Forms.TextBox
        Me.t4 = New System.Windows.Forms.TextBox
        Me.t3 = New System.Windows.Forms.TextBox
        Me.t2 = New System.Windows.Forms.TextBox
        Me.t1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.t7 = New System.Windows.Forms.MaskedTextBox
        Me.t6 = New System.Windows.Forms.MaskedTextBox
        Me.t5 = New System.Windows.Forms.MaskedTextBox
        Me.t8 = New System.Windows.Forms.MaskedTextBox
        Me.t9 = New System.Windows.Forms.MaskedTextBox
        Me.NewButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(214, 389)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(91, 35)
        Me.SaveButton.TabIndex = 12
        Me.SaveButton.Text = "Save"
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Location = New System.Drawing.Point(350, 389)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(91, 35)
        Me.ExitButton.TabIndex = 14
        Me.ExitButton.Text = "Exit"
        '
        't10
        '
        Me.t10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t10.Location = New System.Drawing.Point(23, 173)
        Me.t10.MaxLength = 320
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(477, 20)
        Me.t10.TabIndex = 10
        '
        't11
        '
        Me.t11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t11.Location = New System.Drawing.Point(46, 230)
        Me.t11.Multiline = True
        Me.t11.Name = "t11"
        Me.t11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.t11.Size = New System.Drawing.Size(433, 139)
        Me.t11.TabIndex = 11
        '
        't4
        '
        Me.t4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4.Location = New System.Drawing.Point(300, 66)
        Me.t4.MaxLength = 2
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(33, 20)
        Me.t4.TabIndex = 4
        Me.t4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't3
        '
        Me.t3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3.Location = New System.Drawing.Point(108, 66)
        Me.t3.MaxLength = 20
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(147, 20)
        Me.t3.TabIndex = 3
        '
        't2
        '
        Me.t2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.Location = New System.Drawing.Point(108, 39)
        Me.t2.MaxLength = 33
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(245, 20)
        Me.t2.TabIndex = 2
        '
        't1
        '
        Me.t1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.Location = New System.Drawing.Point(108, 13)
        Me.t1.MaxLength = 23
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(171, 20)
        Me.t1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 15)
        Me.Label1.TabIndex = 1200
        Me.Label1.Text = "Company Name:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(73, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 15)
        Me.Label2.TabIndex = 1300
        Me.Label2.Text = "City:"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(225, 208)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 15)
        Me.Label3.TabIndex = 1400
        Me.Label3.Text = "Directions:"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(229, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 15)
        Me.Label4.TabIndex = 1500
        Me.Label4.Text = "Memo:"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(214, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 15)
        Me.Label5.TabIndex = 1600
        Me.Label5.Text = "Ext:"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(49, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 15)
        Me.Label6.TabIndex = 1700
        Me.Label6.Text = "Phone2:"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(214, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 15)
        Me.Label7.TabIndex = 1800
        Me.Label7.Text = "Ext:"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(52, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 15)
        Me.Label8.TabIndex = 1900
        Me.Label8.Text = "Phone1:"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(339, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 15)
        Me.Label9.TabIndex = 2000
        Me.Label9.Text = "Zip:"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(259, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 15)
        Me.Label10.TabIndex = 2100
        Me.Label10.Text = "State:"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 15)
        Me.Label11.TabIndex = 2200
        Me.Label11.Text = "Address:"
        '
        't7
        '
        Me.t7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t7.Location = New System.Drawing.Point(242, 93)
        Me.t7.Mask = "00000"
        Me.t7.Name = "t7"
        Me.t7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t7.Size = New System.Drawing.Size(48, 20)
        Me.t7.TabIndex = 7
        '
        't6
        '
        Me.t6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6.Location = New System.Drawing.Point(108, 93)
        Me.t6.Mask = "(999) 000-0000"
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(100, 20)
        Me.t6.TabIndex = 6
        '
        't5
        '
        Me.t5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5.Location = New System.Drawing.Point(370, 66)
        Me.t5.Mask = "00000"
        Me.t5.Name = "t5"
        Me.t5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t5.Size = New System.Drawing.Size(44, 20)
        Me.t5.TabIndex = 5
        '
        't8
        '
        Me.t8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t8.Location = New System.Drawing.Point(108, 120)
        Me.t8.Mask = "(999) 000-0000"
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(100, 20)
        Me.t8.TabIndex = 8
        '
        't9
        '
        Me.t9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.t9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t9.Location = New System.Drawing.Point(242, 120)
        Me.t9.Mask = "00000"
        Me.t9.Name = "t9"
        Me.t9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t9.Size = New System.Drawing.Size(48, 20)
        Me.t9.TabIndex = 9
        '
        'NewButton
        '
        Me.NewButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NewButton.Location = New System.Drawing.Point(76, 388)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(91, 35)
        Me.NewButton.TabIndex = 13
        Me.NewButton.Text = "New"
        Me.NewButton.UseVisualStyleBackColor = True
        '
        'Addnew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 435)
        Me.Controls.Add(Me.NewButton)
        Me.Controls.Add(Me.t9)
        Me.Controls.Add(Me.t8)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.t5)
        Me.Controls.Add(Me.t6)
        Me.Controls.Add(Me.t7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.t1)
        Me.Controls.Add(Me.t2)
        Me.Controls.Add(Me.t3)
        Me.Controls.Add(Me.t4)
        Me.Controls.Add(Me.t11)
        Me.Controls.Add(Me.t10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Addnew"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add New Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents t10 As System.Windows.Forms.TextBox
    Friend WithEvents t11 As System.Windows.Forms.TextBox
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents t3 As System.Windows.Forms.TextBox
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents t1 As System.Windows.Forms.TextBox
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
    Friend WithEvents t7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents t6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents t5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents t8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents t9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents NewButton As System.Windows.Forms.Button
End Class
