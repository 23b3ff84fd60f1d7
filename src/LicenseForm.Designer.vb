<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LicenseForm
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
        Me.BackButton17 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtLicenseCode = New System.Windows.Forms.TextBox()
        Me.LicenseMeButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BackButton17
        '
        Me.BackButton17.BackColor = System.Drawing.Color.White
        Me.BackButton17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton17.ForeColor = System.Drawing.Color.Black
        Me.BackButton17.Location = New System.Drawing.Point(714, 200)
        Me.BackButton17.Name = "BackButton17"
        Me.BackButton17.Size = New System.Drawing.Size(75, 34)
        Me.BackButton17.TabIndex = 3
        Me.BackButton17.Text = "Cancel"
        Me.BackButton17.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(14, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(758, 35)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "License MyBudgets"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 35)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "License Code:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLicenseCode
        '
        Me.txtLicenseCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLicenseCode.Location = New System.Drawing.Point(129, 123)
        Me.txtLicenseCode.Name = "txtLicenseCode"
        Me.txtLicenseCode.Size = New System.Drawing.Size(660, 22)
        Me.txtLicenseCode.TabIndex = 1
        '
        'LicenseMeButton
        '
        Me.LicenseMeButton.BackColor = System.Drawing.Color.White
        Me.LicenseMeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenseMeButton.ForeColor = System.Drawing.Color.Black
        Me.LicenseMeButton.Location = New System.Drawing.Point(612, 193)
        Me.LicenseMeButton.Name = "LicenseMeButton"
        Me.LicenseMeButton.Size = New System.Drawing.Size(75, 48)
        Me.LicenseMeButton.TabIndex = 2
        Me.LicenseMeButton.Text = "License Me!"
        Me.LicenseMeButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(129, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(694, 35)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Paste in the license code directly from the email that you received after purchasi" & _
    "ng the product:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LicenseForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(821, 262)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LicenseMeButton)
        Me.Controls.Add(Me.txtLicenseCode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BackButton17)
        Me.Name = "LicenseForm"
        Me.Text = "License MyBudgets"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackButton17 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtLicenseCode As TextBox
    Friend WithEvents LicenseMeButton As Button
    Friend WithEvents Label3 As Label
End Class
