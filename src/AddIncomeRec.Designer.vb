<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddIncomeRec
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
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.AddButton6 = New System.Windows.Forms.Button()
        Me.Cancel6Button = New System.Windows.Forms.Button()
        Me.txtIncomeAmt = New System.Windows.Forms.TextBox()
        Me.lblFieldName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblFieldTitle
        '
        Me.lblFieldTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblFieldTitle.Location = New System.Drawing.Point(42, 9)
        Me.lblFieldTitle.Name = "lblFieldTitle"
        Me.lblFieldTitle.Size = New System.Drawing.Size(942, 33)
        Me.lblFieldTitle.TabIndex = 92
        Me.lblFieldTitle.Text = "Add new income record"
        Me.lblFieldTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(29, 42)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(966, 23)
        Me.lblBudgetingUser.TabIndex = 94
        Me.lblBudgetingUser.Text = "Placeholder"
        Me.lblBudgetingUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDescription
        '
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(167, 125)
        Me.txtDescription.MaxLength = 60
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(806, 22)
        Me.txtDescription.TabIndex = 1
        '
        'AddButton6
        '
        Me.AddButton6.BackColor = System.Drawing.Color.DarkGreen
        Me.AddButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton6.ForeColor = System.Drawing.Color.White
        Me.AddButton6.Location = New System.Drawing.Point(819, 246)
        Me.AddButton6.Name = "AddButton6"
        Me.AddButton6.Size = New System.Drawing.Size(79, 34)
        Me.AddButton6.TabIndex = 3
        Me.AddButton6.Text = "Add"
        Me.AddButton6.UseVisualStyleBackColor = False
        '
        'Cancel6Button
        '
        Me.Cancel6Button.BackColor = System.Drawing.Color.Maroon
        Me.Cancel6Button.CausesValidation = False
        Me.Cancel6Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel6Button.ForeColor = System.Drawing.Color.White
        Me.Cancel6Button.Location = New System.Drawing.Point(919, 246)
        Me.Cancel6Button.Name = "Cancel6Button"
        Me.Cancel6Button.Size = New System.Drawing.Size(75, 34)
        Me.Cancel6Button.TabIndex = 4
        Me.Cancel6Button.Text = "Cancel"
        Me.Cancel6Button.UseVisualStyleBackColor = False
        '
        'txtIncomeAmt
        '
        Me.txtIncomeAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncomeAmt.Location = New System.Drawing.Point(167, 172)
        Me.txtIncomeAmt.MaxLength = 5
        Me.txtIncomeAmt.Name = "txtIncomeAmt"
        Me.txtIncomeAmt.Size = New System.Drawing.Size(73, 24)
        Me.txtIncomeAmt.TabIndex = 2
        '
        'lblFieldName
        '
        Me.lblFieldName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldName.ForeColor = System.Drawing.Color.White
        Me.lblFieldName.Location = New System.Drawing.Point(25, 172)
        Me.lblFieldName.Name = "lblFieldName"
        Me.lblFieldName.Size = New System.Drawing.Size(125, 23)
        Me.lblFieldName.TabIndex = 99
        Me.lblFieldName.Text = "Amount:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(25, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 23)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Source of Income: "
        '
        'AddIncomeRec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1031, 305)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblFieldName)
        Me.Controls.Add(Me.txtIncomeAmt)
        Me.Controls.Add(Me.Cancel6Button)
        Me.Controls.Add(Me.AddButton6)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.lblFieldTitle)
        Me.Name = "AddIncomeRec"
        Me.Text = "Add Income Record"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFieldTitle As System.Windows.Forms.Label
    Friend WithEvents lblBudgetingUser As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents AddButton6 As System.Windows.Forms.Button
    Friend WithEvents Cancel6Button As System.Windows.Forms.Button
    Friend WithEvents txtIncomeAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblFieldName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
