<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigForm))
        Me.Config2Button = New System.Windows.Forms.Button()
        Me.Config3Button = New System.Windows.Forms.Button()
        Me.Config1Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblHomoSapien = New System.Windows.Forms.Label()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.Config0Button = New System.Windows.Forms.Button()
        Me.RemoveUser = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Config2Button
        '
        Me.Config2Button.BackColor = System.Drawing.Color.DarkBlue
        Me.Config2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config2Button.ForeColor = System.Drawing.Color.White
        Me.Config2Button.Location = New System.Drawing.Point(506, 215)
        Me.Config2Button.Name = "Config2Button"
        Me.Config2Button.Size = New System.Drawing.Size(198, 31)
        Me.Config2Button.TabIndex = 3
        Me.Config2Button.Text = "Recurring Bills"
        Me.Config2Button.UseVisualStyleBackColor = False
        '
        'Config3Button
        '
        Me.Config3Button.BackColor = System.Drawing.Color.DarkBlue
        Me.Config3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config3Button.ForeColor = System.Drawing.Color.White
        Me.Config3Button.Location = New System.Drawing.Point(506, 252)
        Me.Config3Button.Name = "Config3Button"
        Me.Config3Button.Size = New System.Drawing.Size(198, 31)
        Me.Config3Button.TabIndex = 4
        Me.Config3Button.Text = "Pay Period Templates"
        Me.Config3Button.UseVisualStyleBackColor = False
        '
        'Config1Button
        '
        Me.Config1Button.BackColor = System.Drawing.Color.DarkBlue
        Me.Config1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config1Button.ForeColor = System.Drawing.Color.White
        Me.Config1Button.Location = New System.Drawing.Point(506, 178)
        Me.Config1Button.Name = "Config1Button"
        Me.Config1Button.Size = New System.Drawing.Size(198, 31)
        Me.Config1Button.TabIndex = 2
        Me.Config1Button.Text = "Pay Periods"
        Me.Config1Button.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(835, 33)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Configuration Menu"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHomoSapien
        '
        Me.lblHomoSapien.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomoSapien.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblHomoSapien.Location = New System.Drawing.Point(9, 52)
        Me.lblHomoSapien.Name = "lblHomoSapien"
        Me.lblHomoSapien.Size = New System.Drawing.Size(838, 23)
        Me.lblHomoSapien.TabIndex = 7
        Me.lblHomoSapien.Text = "placeholder"
        Me.lblHomoSapien.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.Color.Maroon
        Me.BackButton.CausesValidation = False
        Me.BackButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton.ForeColor = System.Drawing.Color.White
        Me.BackButton.Location = New System.Drawing.Point(754, 363)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(75, 34)
        Me.BackButton.TabIndex = 5
        Me.BackButton.Text = "Back"
        Me.BackButton.UseVisualStyleBackColor = False
        '
        'Config0Button
        '
        Me.Config0Button.BackColor = System.Drawing.Color.DarkBlue
        Me.Config0Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config0Button.ForeColor = System.Drawing.Color.White
        Me.Config0Button.Location = New System.Drawing.Point(506, 141)
        Me.Config0Button.Name = "Config0Button"
        Me.Config0Button.Size = New System.Drawing.Size(198, 31)
        Me.Config0Button.TabIndex = 1
        Me.Config0Button.Text = "Password Maintenance"
        Me.Config0Button.UseVisualStyleBackColor = False
        '
        'RemoveUser
        '
        Me.RemoveUser.BackColor = System.Drawing.Color.DarkBlue
        Me.RemoveUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveUser.ForeColor = System.Drawing.Color.White
        Me.RemoveUser.Location = New System.Drawing.Point(506, 289)
        Me.RemoveUser.Name = "RemoveUser"
        Me.RemoveUser.Size = New System.Drawing.Size(198, 31)
        Me.RemoveUser.TabIndex = 8
        Me.RemoveUser.Text = "Remove this User"
        Me.RemoveUser.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(148, 132)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(182, 192)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Location = New System.Drawing.Point(162, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Too many dang  bills!"
        '
        'ConfigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(859, 409)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RemoveUser)
        Me.Controls.Add(Me.Config0Button)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.lblHomoSapien)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Config1Button)
        Me.Controls.Add(Me.Config3Button)
        Me.Controls.Add(Me.Config2Button)
        Me.Name = "ConfigForm"
        Me.Text = "Configuration Menu"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Config2Button As System.Windows.Forms.Button
    Friend WithEvents Config3Button As System.Windows.Forms.Button
    Friend WithEvents Config1Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblHomoSapien As System.Windows.Forms.Label
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents Config0Button As System.Windows.Forms.Button
    Friend WithEvents RemoveUser As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
