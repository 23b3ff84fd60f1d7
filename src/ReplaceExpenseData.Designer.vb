<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReplaceExpenseData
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
        Me.txtNewExpenseDescription = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNewExpenseAmt = New System.Windows.Forms.TextBox()
        Me.Updt6Button = New System.Windows.Forms.Button()
        Me.Back6Button = New System.Windows.Forms.Button()
        Me.lblFieldTitle = New System.Windows.Forms.Label()
        Me.lblBudgetingUser = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtNewExpenseDescription
        '
        Me.txtNewExpenseDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewExpenseDescription.Location = New System.Drawing.Point(198, 127)
        Me.txtNewExpenseDescription.MaxLength = 60
        Me.txtNewExpenseDescription.Name = "txtNewExpenseDescription"
        Me.txtNewExpenseDescription.Size = New System.Drawing.Size(790, 22)
        Me.txtNewExpenseDescription.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(166, 23)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "New expense amount:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 23)
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "New expense description:"
        '
        'txtNewExpenseAmt
        '
        Me.txtNewExpenseAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewExpenseAmt.Location = New System.Drawing.Point(198, 172)
        Me.txtNewExpenseAmt.MaxLength = 5
        Me.txtNewExpenseAmt.Name = "txtNewExpenseAmt"
        Me.txtNewExpenseAmt.Size = New System.Drawing.Size(73, 24)
        Me.txtNewExpenseAmt.TabIndex = 2
        '
        'Updt6Button
        '
        Me.Updt6Button.BackColor = System.Drawing.Color.DarkGreen
        Me.Updt6Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Updt6Button.ForeColor = System.Drawing.Color.White
        Me.Updt6Button.Location = New System.Drawing.Point(813, 218)
        Me.Updt6Button.Name = "Updt6Button"
        Me.Updt6Button.Size = New System.Drawing.Size(79, 51)
        Me.Updt6Button.TabIndex = 3
        Me.Updt6Button.Text = "Replace All"
        Me.Updt6Button.UseVisualStyleBackColor = False
        '
        'Back6Button
        '
        Me.Back6Button.BackColor = System.Drawing.Color.Maroon
        Me.Back6Button.CausesValidation = False
        Me.Back6Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back6Button.ForeColor = System.Drawing.Color.White
        Me.Back6Button.Location = New System.Drawing.Point(913, 227)
        Me.Back6Button.Name = "Back6Button"
        Me.Back6Button.Size = New System.Drawing.Size(75, 34)
        Me.Back6Button.TabIndex = 4
        Me.Back6Button.Text = "Cancel"
        Me.Back6Button.UseVisualStyleBackColor = False
        '
        'lblFieldTitle
        '
        Me.lblFieldTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblFieldTitle.Location = New System.Drawing.Point(15, 9)
        Me.lblFieldTitle.Name = "lblFieldTitle"
        Me.lblFieldTitle.Size = New System.Drawing.Size(997, 33)
        Me.lblFieldTitle.TabIndex = 118
        Me.lblFieldTitle.Text = "Replace all matches with new expense description and/or amount"
        Me.lblFieldTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(6, 42)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(1009, 23)
        Me.lblBudgetingUser.TabIndex = 119
        Me.lblBudgetingUser.Text = "Placeholder"
        Me.lblBudgetingUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(194, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(465, 23)
        Me.Label2.TabIndex = 120
        Me.Label2.Text = "You may enter new data in either (or both) of the following two fields:"
        '
        'ReplaceExpenseData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1024, 281)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.lblFieldTitle)
        Me.Controls.Add(Me.Back6Button)
        Me.Controls.Add(Me.Updt6Button)
        Me.Controls.Add(Me.txtNewExpenseAmt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtNewExpenseDescription)
        Me.Name = "ReplaceExpenseData"
        Me.Text = "Replace all matches with new expense description and/or amount"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNewExpenseDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNewExpenseAmt As System.Windows.Forms.TextBox
    Friend WithEvents Updt6Button As System.Windows.Forms.Button
    Friend WithEvents Back6Button As System.Windows.Forms.Button
    Friend WithEvents lblFieldTitle As System.Windows.Forms.Label
    Friend WithEvents lblBudgetingUser As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
