<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChgPswdForm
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
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.lblPswdMaintUser = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtUserPassword = New System.Windows.Forms.TextBox()
        Me.txtUserPswdConfirm = New System.Windows.Forms.TextBox()
        Me.PswdMainOKButton = New System.Windows.Forms.Button()
        Me.PswdMainBackButton = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle1.ForeColor = System.Drawing.Color.Gold
        Me.lblTitle1.Location = New System.Drawing.Point(24, 9)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(341, 41)
        Me.lblTitle1.TabIndex = 1
        Me.lblTitle1.Text = "Password Maintenance"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPswdMaintUser
        '
        Me.lblPswdMaintUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPswdMaintUser.ForeColor = System.Drawing.Color.White
        Me.lblPswdMaintUser.Location = New System.Drawing.Point(25, 44)
        Me.lblPswdMaintUser.Name = "lblPswdMaintUser"
        Me.lblPswdMaintUser.Size = New System.Drawing.Size(326, 23)
        Me.lblPswdMaintUser.TabIndex = 8
        Me.lblPswdMaintUser.Text = "placeholder"
        Me.lblPswdMaintUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(26, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Password:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(26, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Confirm:"
        '
        'txtUserPassword
        '
        Me.txtUserPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserPassword.Location = New System.Drawing.Point(113, 150)
        Me.txtUserPassword.MaxLength = 10
        Me.txtUserPassword.Name = "txtUserPassword"
        Me.txtUserPassword.Size = New System.Drawing.Size(126, 24)
        Me.txtUserPassword.TabIndex = 1
        '
        'txtUserPswdConfirm
        '
        Me.txtUserPswdConfirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserPswdConfirm.Location = New System.Drawing.Point(113, 193)
        Me.txtUserPswdConfirm.MaxLength = 10
        Me.txtUserPswdConfirm.Name = "txtUserPswdConfirm"
        Me.txtUserPswdConfirm.Size = New System.Drawing.Size(126, 24)
        Me.txtUserPswdConfirm.TabIndex = 2
        '
        'PswdMainOKButton
        '
        Me.PswdMainOKButton.BackColor = System.Drawing.Color.DarkGreen
        Me.PswdMainOKButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PswdMainOKButton.ForeColor = System.Drawing.Color.White
        Me.PswdMainOKButton.Location = New System.Drawing.Point(254, 255)
        Me.PswdMainOKButton.Name = "PswdMainOKButton"
        Me.PswdMainOKButton.Size = New System.Drawing.Size(75, 32)
        Me.PswdMainOKButton.TabIndex = 3
        Me.PswdMainOKButton.Text = "OK"
        Me.PswdMainOKButton.UseVisualStyleBackColor = False
        '
        'PswdMainBackButton
        '
        Me.PswdMainBackButton.BackColor = System.Drawing.Color.Maroon
        Me.PswdMainBackButton.CausesValidation = False
        Me.PswdMainBackButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PswdMainBackButton.ForeColor = System.Drawing.Color.White
        Me.PswdMainBackButton.Location = New System.Drawing.Point(335, 255)
        Me.PswdMainBackButton.Name = "PswdMainBackButton"
        Me.PswdMainBackButton.Size = New System.Drawing.Size(75, 34)
        Me.PswdMainBackButton.TabIndex = 4
        Me.PswdMainBackButton.Text = "Cancel"
        Me.PswdMainBackButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(377, 44)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "To remove your password, simply leave both fields blank and click the OK button"
        '
        'ChgPswdForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(422, 301)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PswdMainBackButton)
        Me.Controls.Add(Me.PswdMainOKButton)
        Me.Controls.Add(Me.txtUserPswdConfirm)
        Me.Controls.Add(Me.txtUserPassword)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblPswdMaintUser)
        Me.Controls.Add(Me.lblTitle1)
        Me.Name = "ChgPswdForm"
        Me.Text = "Password Maintenance"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents lblPswdMaintUser As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtUserPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUserPswdConfirm As System.Windows.Forms.TextBox
    Friend WithEvents PswdMainOKButton As System.Windows.Forms.Button
    Friend WithEvents PswdMainBackButton As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
