<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdtStatus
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
        Me.lblPassID = New System.Windows.Forms.Label()
        Me.lblFieldTitle = New System.Windows.Forms.Label()
        Me.lblBudgetingUser = New System.Windows.Forms.Label()
        Me.lblFieldName = New System.Windows.Forms.Label()
        Me.StatusSelection = New System.Windows.Forms.ComboBox()
        Me.Updt3Button = New System.Windows.Forms.Button()
        Me.Back3Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblPassID
        '
        Me.lblPassID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassID.ForeColor = System.Drawing.Color.Black
        Me.lblPassID.Location = New System.Drawing.Point(5, 6)
        Me.lblPassID.Name = "lblPassID"
        Me.lblPassID.Size = New System.Drawing.Size(70, 23)
        Me.lblPassID.TabIndex = 93
        Me.lblPassID.Text = "Placeholder"
        Me.lblPassID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFieldTitle
        '
        Me.lblFieldTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblFieldTitle.Location = New System.Drawing.Point(7, 27)
        Me.lblFieldTitle.Name = "lblFieldTitle"
        Me.lblFieldTitle.Size = New System.Drawing.Size(362, 33)
        Me.lblFieldTitle.TabIndex = 94
        Me.lblFieldTitle.Text = "Update Expense Status"
        Me.lblFieldTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(14, 61)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(351, 23)
        Me.lblBudgetingUser.TabIndex = 96
        Me.lblBudgetingUser.Text = "Placeholder"
        Me.lblBudgetingUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFieldName
        '
        Me.lblFieldName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldName.ForeColor = System.Drawing.Color.White
        Me.lblFieldName.Location = New System.Drawing.Point(27, 137)
        Me.lblFieldName.Name = "lblFieldName"
        Me.lblFieldName.Size = New System.Drawing.Size(65, 23)
        Me.lblFieldName.TabIndex = 97
        Me.lblFieldName.Text = "Status:"
        '
        'StatusSelection
        '
        Me.StatusSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusSelection.ForeColor = System.Drawing.Color.Black
        Me.StatusSelection.FormattingEnabled = True
        Me.StatusSelection.Items.AddRange(New Object() {"Blank", "N/A", "Waiting for bill", "Check Written", "Paid"})
        Me.StatusSelection.Location = New System.Drawing.Point(107, 135)
        Me.StatusSelection.Name = "StatusSelection"
        Me.StatusSelection.Size = New System.Drawing.Size(149, 24)
        Me.StatusSelection.TabIndex = 1
        '
        'Updt3Button
        '
        Me.Updt3Button.BackColor = System.Drawing.Color.DarkGreen
        Me.Updt3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Updt3Button.ForeColor = System.Drawing.Color.White
        Me.Updt3Button.Location = New System.Drawing.Point(197, 220)
        Me.Updt3Button.Name = "Updt3Button"
        Me.Updt3Button.Size = New System.Drawing.Size(79, 34)
        Me.Updt3Button.TabIndex = 2
        Me.Updt3Button.Text = "Update"
        Me.Updt3Button.UseVisualStyleBackColor = False
        '
        'Back3Button
        '
        Me.Back3Button.BackColor = System.Drawing.Color.Maroon
        Me.Back3Button.CausesValidation = False
        Me.Back3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back3Button.ForeColor = System.Drawing.Color.White
        Me.Back3Button.Location = New System.Drawing.Point(286, 220)
        Me.Back3Button.Name = "Back3Button"
        Me.Back3Button.Size = New System.Drawing.Size(75, 34)
        Me.Back3Button.TabIndex = 3
        Me.Back3Button.Text = "Cancel"
        Me.Back3Button.UseVisualStyleBackColor = False
        '
        'UpdtStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(377, 272)
        Me.Controls.Add(Me.Back3Button)
        Me.Controls.Add(Me.Updt3Button)
        Me.Controls.Add(Me.StatusSelection)
        Me.Controls.Add(Me.lblFieldName)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.lblFieldTitle)
        Me.Controls.Add(Me.lblPassID)
        Me.Name = "UpdtStatus"
        Me.Text = "Update Status"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPassID As System.Windows.Forms.Label
    Friend WithEvents lblFieldTitle As System.Windows.Forms.Label
    Friend WithEvents lblBudgetingUser As System.Windows.Forms.Label
    Friend WithEvents lblFieldName As System.Windows.Forms.Label
    Friend WithEvents StatusSelection As System.Windows.Forms.ComboBox
    Friend WithEvents Updt3Button As System.Windows.Forms.Button
    Friend WithEvents Back3Button As System.Windows.Forms.Button
End Class
