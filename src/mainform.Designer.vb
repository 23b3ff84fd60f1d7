<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainform))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FirstUserButton = New System.Windows.Forms.Button()
        Me.SecondUserButton = New System.Windows.Forms.Button()
        Me.ExitButton3 = New System.Windows.Forms.Button()
        Me.AboutButton = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblVersionInfo = New System.Windows.Forms.Label()
        Me.UserManualButton = New System.Windows.Forms.Button()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(331, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(445, 47)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Identify Yourself!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstUserButton
        '
        Me.FirstUserButton.BackColor = System.Drawing.Color.DimGray
        Me.FirstUserButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstUserButton.ForeColor = System.Drawing.Color.White
        Me.FirstUserButton.Location = New System.Drawing.Point(376, 147)
        Me.FirstUserButton.Name = "FirstUserButton"
        Me.FirstUserButton.Size = New System.Drawing.Size(163, 95)
        Me.FirstUserButton.TabIndex = 1
        Me.FirstUserButton.Text = "Placeholder"
        Me.FirstUserButton.UseVisualStyleBackColor = False
        '
        'SecondUserButton
        '
        Me.SecondUserButton.BackColor = System.Drawing.Color.DimGray
        Me.SecondUserButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondUserButton.ForeColor = System.Drawing.Color.White
        Me.SecondUserButton.Location = New System.Drawing.Point(570, 147)
        Me.SecondUserButton.Name = "SecondUserButton"
        Me.SecondUserButton.Size = New System.Drawing.Size(163, 95)
        Me.SecondUserButton.TabIndex = 2
        Me.SecondUserButton.Text = "Placeholder"
        Me.SecondUserButton.UseVisualStyleBackColor = False
        '
        'ExitButton3
        '
        Me.ExitButton3.BackColor = System.Drawing.Color.Black
        Me.ExitButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton3.ForeColor = System.Drawing.Color.White
        Me.ExitButton3.Location = New System.Drawing.Point(750, 355)
        Me.ExitButton3.Name = "ExitButton3"
        Me.ExitButton3.Size = New System.Drawing.Size(75, 34)
        Me.ExitButton3.TabIndex = 3
        Me.ExitButton3.Text = "Exit"
        Me.ExitButton3.UseVisualStyleBackColor = False
        '
        'AboutButton
        '
        Me.AboutButton.BackColor = System.Drawing.Color.Black
        Me.AboutButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutButton.ForeColor = System.Drawing.Color.White
        Me.AboutButton.Location = New System.Drawing.Point(36, 355)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(75, 34)
        Me.AboutButton.TabIndex = 23
        Me.AboutButton.Text = "About"
        Me.AboutButton.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(36, 102)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(259, 183)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'lblVersionInfo
        '
        Me.lblVersionInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersionInfo.ForeColor = System.Drawing.Color.Black
        Me.lblVersionInfo.Location = New System.Drawing.Point(380, 9)
        Me.lblVersionInfo.Name = "lblVersionInfo"
        Me.lblVersionInfo.Size = New System.Drawing.Size(445, 26)
        Me.lblVersionInfo.TabIndex = 25
        Me.lblVersionInfo.Text = "Placeholder"
        Me.lblVersionInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UserManualButton
        '
        Me.UserManualButton.BackColor = System.Drawing.Color.Black
        Me.UserManualButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserManualButton.ForeColor = System.Drawing.Color.White
        Me.UserManualButton.Location = New System.Drawing.Point(141, 351)
        Me.UserManualButton.Name = "UserManualButton"
        Me.UserManualButton.Size = New System.Drawing.Size(75, 45)
        Me.UserManualButton.TabIndex = 26
        Me.UserManualButton.Text = "User Manual"
        Me.UserManualButton.UseVisualStyleBackColor = False
        '
        'mainform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(859, 409)
        Me.Controls.Add(Me.UserManualButton)
        Me.Controls.Add(Me.lblVersionInfo)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.AboutButton)
        Me.Controls.Add(Me.ExitButton3)
        Me.Controls.Add(Me.SecondUserButton)
        Me.Controls.Add(Me.FirstUserButton)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mainform"
        Me.Text = "MyBudgets"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FirstUserButton As System.Windows.Forms.Button
    Friend WithEvents SecondUserButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton3 As System.Windows.Forms.Button
    Friend WithEvents AboutButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblVersionInfo As System.Windows.Forms.Label
    Friend WithEvents UserManualButton As System.Windows.Forms.Button

End Class
