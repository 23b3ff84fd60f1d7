<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReplaceIncomeData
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
        Me.lblFieldTitle = New System.Windows.Forms.Label()
        Me.lblBudgetingUser = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNewIncomeDescription = New System.Windows.Forms.TextBox()
        Me.txtNewIncomeAmt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ReplaceALLButton = New System.Windows.Forms.Button()
        Me.Cancel7Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblFieldTitle
        '
        Me.lblFieldTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblFieldTitle.Location = New System.Drawing.Point(15, 9)
        Me.lblFieldTitle.Name = "lblFieldTitle"
        Me.lblFieldTitle.Size = New System.Drawing.Size(997, 33)
        Me.lblFieldTitle.TabIndex = 119
        Me.lblFieldTitle.Text = "Replace all matches with new source of income and/or amount"
        Me.lblFieldTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(6, 42)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(1009, 23)
        Me.lblBudgetingUser.TabIndex = 120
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
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "You may enter new data in either (or both) of the following two fields:"
        '
        'txtNewIncomeDescription
        '
        Me.txtNewIncomeDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewIncomeDescription.Location = New System.Drawing.Point(198, 127)
        Me.txtNewIncomeDescription.MaxLength = 60
        Me.txtNewIncomeDescription.Name = "txtNewIncomeDescription"
        Me.txtNewIncomeDescription.Size = New System.Drawing.Size(790, 22)
        Me.txtNewIncomeDescription.TabIndex = 1
        '
        'txtNewIncomeAmt
        '
        Me.txtNewIncomeAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewIncomeAmt.Location = New System.Drawing.Point(198, 172)
        Me.txtNewIncomeAmt.MaxLength = 5
        Me.txtNewIncomeAmt.Name = "txtNewIncomeAmt"
        Me.txtNewIncomeAmt.Size = New System.Drawing.Size(73, 24)
        Me.txtNewIncomeAmt.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 23)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "New source of income:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(171, 23)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "New income amount:"
        '
        'ReplaceALLButton
        '
        Me.ReplaceALLButton.BackColor = System.Drawing.Color.DarkGreen
        Me.ReplaceALLButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplaceALLButton.ForeColor = System.Drawing.Color.White
        Me.ReplaceALLButton.Location = New System.Drawing.Point(813, 218)
        Me.ReplaceALLButton.Name = "ReplaceALLButton"
        Me.ReplaceALLButton.Size = New System.Drawing.Size(79, 51)
        Me.ReplaceALLButton.TabIndex = 3
        Me.ReplaceALLButton.Text = "Replace All"
        Me.ReplaceALLButton.UseVisualStyleBackColor = False
        '
        'Cancel7Button
        '
        Me.Cancel7Button.BackColor = System.Drawing.Color.Maroon
        Me.Cancel7Button.CausesValidation = False
        Me.Cancel7Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel7Button.ForeColor = System.Drawing.Color.White
        Me.Cancel7Button.Location = New System.Drawing.Point(913, 227)
        Me.Cancel7Button.Name = "Cancel7Button"
        Me.Cancel7Button.Size = New System.Drawing.Size(75, 34)
        Me.Cancel7Button.TabIndex = 4
        Me.Cancel7Button.Text = "Cancel"
        Me.Cancel7Button.UseVisualStyleBackColor = False
        '
        'ReplaceIncomeData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1024, 281)
        Me.Controls.Add(Me.Cancel7Button)
        Me.Controls.Add(Me.ReplaceALLButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNewIncomeAmt)
        Me.Controls.Add(Me.txtNewIncomeDescription)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.lblFieldTitle)
        Me.Name = "ReplaceIncomeData"
        Me.Text = "Replace all matches with new source of income and/or amount"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblFieldTitle As System.Windows.Forms.Label
    Friend WithEvents lblBudgetingUser As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNewIncomeDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtNewIncomeAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ReplaceALLButton As System.Windows.Forms.Button
    Friend WithEvents Cancel7Button As System.Windows.Forms.Button
End Class
