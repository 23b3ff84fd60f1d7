<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdtBudgetAmt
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
        Me.Updt1Button = New System.Windows.Forms.Button()
        Me.Back1Button = New System.Windows.Forms.Button()
        Me.lblFieldName = New System.Windows.Forms.Label()
        Me.txtBudgetAmt = New System.Windows.Forms.TextBox()
        Me.lblPassID = New System.Windows.Forms.Label()
        Me.lblPassBudgetSwitch = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblFieldTitle
        '
        Me.lblFieldTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblFieldTitle.Location = New System.Drawing.Point(12, 29)
        Me.lblFieldTitle.Name = "lblFieldTitle"
        Me.lblFieldTitle.Size = New System.Drawing.Size(319, 33)
        Me.lblFieldTitle.TabIndex = 89
        Me.lblFieldTitle.Text = "Placeholder"
        Me.lblFieldTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(17, 66)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(303, 23)
        Me.lblBudgetingUser.TabIndex = 90
        Me.lblBudgetingUser.Text = "Placeholder"
        Me.lblBudgetingUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Updt1Button
        '
        Me.Updt1Button.BackColor = System.Drawing.Color.DarkGreen
        Me.Updt1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Updt1Button.ForeColor = System.Drawing.Color.White
        Me.Updt1Button.Location = New System.Drawing.Point(162, 179)
        Me.Updt1Button.Name = "Updt1Button"
        Me.Updt1Button.Size = New System.Drawing.Size(79, 34)
        Me.Updt1Button.TabIndex = 2
        Me.Updt1Button.Text = "Update"
        Me.Updt1Button.UseVisualStyleBackColor = False
        '
        'Back1Button
        '
        Me.Back1Button.BackColor = System.Drawing.Color.Maroon
        Me.Back1Button.CausesValidation = False
        Me.Back1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back1Button.ForeColor = System.Drawing.Color.White
        Me.Back1Button.Location = New System.Drawing.Point(247, 179)
        Me.Back1Button.Name = "Back1Button"
        Me.Back1Button.Size = New System.Drawing.Size(75, 34)
        Me.Back1Button.TabIndex = 3
        Me.Back1Button.Text = "Cancel"
        Me.Back1Button.UseVisualStyleBackColor = False
        '
        'lblFieldName
        '
        Me.lblFieldName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldName.ForeColor = System.Drawing.Color.White
        Me.lblFieldName.Location = New System.Drawing.Point(17, 121)
        Me.lblFieldName.Name = "lblFieldName"
        Me.lblFieldName.Size = New System.Drawing.Size(122, 23)
        Me.lblFieldName.TabIndex = 91
        Me.lblFieldName.Text = "Placeholder"
        '
        'txtBudgetAmt
        '
        Me.txtBudgetAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBudgetAmt.Location = New System.Drawing.Point(150, 119)
        Me.txtBudgetAmt.MaxLength = 5
        Me.txtBudgetAmt.Name = "txtBudgetAmt"
        Me.txtBudgetAmt.Size = New System.Drawing.Size(73, 24)
        Me.txtBudgetAmt.TabIndex = 1
        '
        'lblPassID
        '
        Me.lblPassID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassID.ForeColor = System.Drawing.Color.Black
        Me.lblPassID.Location = New System.Drawing.Point(12, 7)
        Me.lblPassID.Name = "lblPassID"
        Me.lblPassID.Size = New System.Drawing.Size(70, 23)
        Me.lblPassID.TabIndex = 88
        Me.lblPassID.Text = "Placeholder"
        Me.lblPassID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPassBudgetSwitch
        '
        Me.lblPassBudgetSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassBudgetSwitch.ForeColor = System.Drawing.Color.Black
        Me.lblPassBudgetSwitch.Location = New System.Drawing.Point(125, 9)
        Me.lblPassBudgetSwitch.Name = "lblPassBudgetSwitch"
        Me.lblPassBudgetSwitch.Size = New System.Drawing.Size(118, 23)
        Me.lblPassBudgetSwitch.TabIndex = 92
        Me.lblPassBudgetSwitch.Text = "Placeholder"
        Me.lblPassBudgetSwitch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UpdtBudgetAmt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(343, 235)
        Me.Controls.Add(Me.lblPassBudgetSwitch)
        Me.Controls.Add(Me.lblPassID)
        Me.Controls.Add(Me.txtBudgetAmt)
        Me.Controls.Add(Me.lblFieldName)
        Me.Controls.Add(Me.Back1Button)
        Me.Controls.Add(Me.Updt1Button)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.lblFieldTitle)
        Me.Name = "UpdtBudgetAmt"
        Me.Text = "Update Budget Amount"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFieldTitle As System.Windows.Forms.Label
    Friend WithEvents lblBudgetingUser As System.Windows.Forms.Label
    Friend WithEvents Updt1Button As System.Windows.Forms.Button
    Friend WithEvents Back1Button As System.Windows.Forms.Button
    Friend WithEvents lblFieldName As System.Windows.Forms.Label
    Friend WithEvents txtBudgetAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblPassID As System.Windows.Forms.Label
    Friend WithEvents lblPassBudgetSwitch As System.Windows.Forms.Label
End Class
