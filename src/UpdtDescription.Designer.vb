<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdtDescription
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
        Me.lblPassID = New System.Windows.Forms.Label()
        Me.lblPassBudgetSwitch = New System.Windows.Forms.Label()
        Me.lblFieldName = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Updt2Button = New System.Windows.Forms.Button()
        Me.Back2Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblFieldTitle
        '
        Me.lblFieldTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblFieldTitle.Location = New System.Drawing.Point(12, 25)
        Me.lblFieldTitle.Name = "lblFieldTitle"
        Me.lblFieldTitle.Size = New System.Drawing.Size(986, 33)
        Me.lblFieldTitle.TabIndex = 90
        Me.lblFieldTitle.Text = "Placeholder"
        Me.lblFieldTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(12, 58)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(986, 23)
        Me.lblBudgetingUser.TabIndex = 91
        Me.lblBudgetingUser.Text = "Placeholder"
        Me.lblBudgetingUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPassID
        '
        Me.lblPassID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassID.ForeColor = System.Drawing.Color.Black
        Me.lblPassID.Location = New System.Drawing.Point(12, 9)
        Me.lblPassID.Name = "lblPassID"
        Me.lblPassID.Size = New System.Drawing.Size(70, 23)
        Me.lblPassID.TabIndex = 92
        Me.lblPassID.Text = "Placeholder"
        Me.lblPassID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPassBudgetSwitch
        '
        Me.lblPassBudgetSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassBudgetSwitch.ForeColor = System.Drawing.Color.Black
        Me.lblPassBudgetSwitch.Location = New System.Drawing.Point(93, 9)
        Me.lblPassBudgetSwitch.Name = "lblPassBudgetSwitch"
        Me.lblPassBudgetSwitch.Size = New System.Drawing.Size(92, 23)
        Me.lblPassBudgetSwitch.TabIndex = 93
        Me.lblPassBudgetSwitch.Text = "Placeholder"
        Me.lblPassBudgetSwitch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFieldName
        '
        Me.lblFieldName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldName.ForeColor = System.Drawing.Color.White
        Me.lblFieldName.Location = New System.Drawing.Point(23, 113)
        Me.lblFieldName.Name = "lblFieldName"
        Me.lblFieldName.Size = New System.Drawing.Size(147, 23)
        Me.lblFieldName.TabIndex = 94
        Me.lblFieldName.Text = "Placeholder"
        '
        'txtDescription
        '
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(179, 112)
        Me.txtDescription.MaxLength = 60
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(806, 22)
        Me.txtDescription.TabIndex = 1
        '
        'Updt2Button
        '
        Me.Updt2Button.BackColor = System.Drawing.Color.DarkGreen
        Me.Updt2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Updt2Button.ForeColor = System.Drawing.Color.White
        Me.Updt2Button.Location = New System.Drawing.Point(821, 197)
        Me.Updt2Button.Name = "Updt2Button"
        Me.Updt2Button.Size = New System.Drawing.Size(79, 34)
        Me.Updt2Button.TabIndex = 2
        Me.Updt2Button.Text = "Update"
        Me.Updt2Button.UseVisualStyleBackColor = False
        '
        'Back2Button
        '
        Me.Back2Button.BackColor = System.Drawing.Color.Maroon
        Me.Back2Button.CausesValidation = False
        Me.Back2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back2Button.ForeColor = System.Drawing.Color.White
        Me.Back2Button.Location = New System.Drawing.Point(910, 197)
        Me.Back2Button.Name = "Back2Button"
        Me.Back2Button.Size = New System.Drawing.Size(75, 34)
        Me.Back2Button.TabIndex = 3
        Me.Back2Button.Text = "Cancel"
        Me.Back2Button.UseVisualStyleBackColor = False
        '
        'UpdtDescription
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1010, 243)
        Me.Controls.Add(Me.Back2Button)
        Me.Controls.Add(Me.Updt2Button)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblFieldName)
        Me.Controls.Add(Me.lblPassBudgetSwitch)
        Me.Controls.Add(Me.lblPassID)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.lblFieldTitle)
        Me.Name = "UpdtDescription"
        Me.Text = "Update Description"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFieldTitle As System.Windows.Forms.Label
    Friend WithEvents lblBudgetingUser As System.Windows.Forms.Label
    Friend WithEvents lblPassID As System.Windows.Forms.Label
    Friend WithEvents lblPassBudgetSwitch As System.Windows.Forms.Label
    Friend WithEvents lblFieldName As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Updt2Button As System.Windows.Forms.Button
    Friend WithEvents Back2Button As System.Windows.Forms.Button
End Class
