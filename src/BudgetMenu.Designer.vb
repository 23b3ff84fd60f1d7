<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BudgetMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BudgetMenu))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExitButton4 = New System.Windows.Forms.Button()
        Me.ConfigButton = New System.Windows.Forms.Button()
        Me.BudgetButton = New System.Windows.Forms.Button()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.ReportingButton = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(835, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Main Budgeting Menu"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton4
        '
        Me.ExitButton4.BackColor = System.Drawing.Color.Maroon
        Me.ExitButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton4.ForeColor = System.Drawing.Color.White
        Me.ExitButton4.Location = New System.Drawing.Point(741, 353)
        Me.ExitButton4.Name = "ExitButton4"
        Me.ExitButton4.Size = New System.Drawing.Size(75, 34)
        Me.ExitButton4.TabIndex = 4
        Me.ExitButton4.Text = "Back"
        Me.ExitButton4.UseVisualStyleBackColor = False
        '
        'ConfigButton
        '
        Me.ConfigButton.BackColor = System.Drawing.Color.DarkBlue
        Me.ConfigButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigButton.ForeColor = System.Drawing.Color.White
        Me.ConfigButton.Location = New System.Drawing.Point(534, 160)
        Me.ConfigButton.Name = "ConfigButton"
        Me.ConfigButton.Size = New System.Drawing.Size(188, 31)
        Me.ConfigButton.TabIndex = 1
        Me.ConfigButton.Text = "Configuration"
        Me.ConfigButton.UseVisualStyleBackColor = False
        '
        'BudgetButton
        '
        Me.BudgetButton.BackColor = System.Drawing.Color.DarkGreen
        Me.BudgetButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudgetButton.ForeColor = System.Drawing.Color.White
        Me.BudgetButton.Location = New System.Drawing.Point(534, 201)
        Me.BudgetButton.Name = "BudgetButton"
        Me.BudgetButton.Size = New System.Drawing.Size(188, 31)
        Me.BudgetButton.TabIndex = 2
        Me.BudgetButton.Text = "It's Budgeting Time!"
        Me.BudgetButton.UseVisualStyleBackColor = False
        '
        'lblUser
        '
        Me.lblUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblUser.Location = New System.Drawing.Point(15, 54)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(830, 23)
        Me.lblUser.TabIndex = 5
        Me.lblUser.Text = "placeholder"
        Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReportingButton
        '
        Me.ReportingButton.BackColor = System.Drawing.Color.DarkGreen
        Me.ReportingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportingButton.ForeColor = System.Drawing.Color.White
        Me.ReportingButton.Location = New System.Drawing.Point(534, 242)
        Me.ReportingButton.Name = "ReportingButton"
        Me.ReportingButton.Size = New System.Drawing.Size(188, 31)
        Me.ReportingButton.TabIndex = 3
        Me.ReportingButton.Text = "Reporting"
        Me.ReportingButton.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(132, 123)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(263, 192)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'BudgetMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(859, 409)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ReportingButton)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.BudgetButton)
        Me.Controls.Add(Me.ConfigButton)
        Me.Controls.Add(Me.ExitButton4)
        Me.Controls.Add(Me.Label1)
        Me.Name = "BudgetMenu"
        Me.Text = "Main Budgeting Menu"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExitButton4 As System.Windows.Forms.Button
    Friend WithEvents ConfigButton As System.Windows.Forms.Button
    Friend WithEvents BudgetButton As System.Windows.Forms.Button
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents ReportingButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
