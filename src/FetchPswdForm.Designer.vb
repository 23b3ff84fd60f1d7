<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FetchPswdForm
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
        Me.txtUserPassword = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PswdOKButton = New System.Windows.Forms.Button()
        Me.PswdBackButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPswd4User = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtUserPassword
        '
        Me.txtUserPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserPassword.Location = New System.Drawing.Point(112, 103)
        Me.txtUserPassword.MaxLength = 10
        Me.txtUserPassword.Name = "txtUserPassword"
        Me.txtUserPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtUserPassword.Size = New System.Drawing.Size(126, 24)
        Me.txtUserPassword.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(25, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Password:"
        '
        'PswdOKButton
        '
        Me.PswdOKButton.BackColor = System.Drawing.Color.DarkGreen
        Me.PswdOKButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PswdOKButton.ForeColor = System.Drawing.Color.White
        Me.PswdOKButton.Location = New System.Drawing.Point(112, 191)
        Me.PswdOKButton.Name = "PswdOKButton"
        Me.PswdOKButton.Size = New System.Drawing.Size(79, 34)
        Me.PswdOKButton.TabIndex = 2
        Me.PswdOKButton.Text = "OK"
        Me.PswdOKButton.UseVisualStyleBackColor = False
        '
        'PswdBackButton
        '
        Me.PswdBackButton.BackColor = System.Drawing.Color.Maroon
        Me.PswdBackButton.CausesValidation = False
        Me.PswdBackButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PswdBackButton.ForeColor = System.Drawing.Color.White
        Me.PswdBackButton.Location = New System.Drawing.Point(197, 191)
        Me.PswdBackButton.Name = "PswdBackButton"
        Me.PswdBackButton.Size = New System.Drawing.Size(75, 34)
        Me.PswdBackButton.TabIndex = 3
        Me.PswdBackButton.Text = "Back"
        Me.PswdBackButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(267, 33)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Password Entry"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPswd4User
        '
        Me.lblPswd4User.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPswd4User.ForeColor = System.Drawing.Color.White
        Me.lblPswd4User.Location = New System.Drawing.Point(9, 42)
        Me.lblPswd4User.Name = "lblPswd4User"
        Me.lblPswd4User.Size = New System.Drawing.Size(263, 23)
        Me.lblPswd4User.TabIndex = 15
        Me.lblPswd4User.Text = "placeholder"
        Me.lblPswd4User.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FetchPswdForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(284, 237)
        Me.Controls.Add(Me.lblPswd4User)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PswdBackButton)
        Me.Controls.Add(Me.PswdOKButton)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtUserPassword)
        Me.Name = "FetchPswdForm"
        Me.Text = "Get password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtUserPassword As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PswdOKButton As Button
    Friend WithEvents PswdBackButton As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents lblPswd4User As Label
End Class
