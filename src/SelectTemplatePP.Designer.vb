<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectTemplatePP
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
        Me.PayPeriodSelection = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OKButton10 = New System.Windows.Forms.Button()
        Me.BackButton10 = New System.Windows.Forms.Button()
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'PayPeriodSelection
        '
        Me.PayPeriodSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayPeriodSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPeriodSelection.FormattingEnabled = True
        Me.PayPeriodSelection.Location = New System.Drawing.Point(125, 120)
        Me.PayPeriodSelection.Name = "PayPeriodSelection"
        Me.PayPeriodSelection.Size = New System.Drawing.Size(360, 24)
        Me.PayPeriodSelection.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(26, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Pay Period:"
        '
        'OKButton10
        '
        Me.OKButton10.BackColor = System.Drawing.Color.DarkGreen
        Me.OKButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton10.ForeColor = System.Drawing.Color.White
        Me.OKButton10.Location = New System.Drawing.Point(331, 203)
        Me.OKButton10.Name = "OKButton10"
        Me.OKButton10.Size = New System.Drawing.Size(75, 32)
        Me.OKButton10.TabIndex = 2
        Me.OKButton10.Text = "OK"
        Me.OKButton10.UseVisualStyleBackColor = False
        '
        'BackButton10
        '
        Me.BackButton10.BackColor = System.Drawing.Color.Maroon
        Me.BackButton10.CausesValidation = False
        Me.BackButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton10.ForeColor = System.Drawing.Color.White
        Me.BackButton10.Location = New System.Drawing.Point(425, 202)
        Me.BackButton10.Name = "BackButton10"
        Me.BackButton10.Size = New System.Drawing.Size(75, 34)
        Me.BackButton10.TabIndex = 3
        Me.BackButton10.Text = "Cancel"
        Me.BackButton10.UseVisualStyleBackColor = False
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle1.ForeColor = System.Drawing.Color.Gold
        Me.lblTitle1.Location = New System.Drawing.Point(22, 9)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(476, 41)
        Me.lblTitle1.TabIndex = 18
        Me.lblTitle1.Text = "Select your template pay period"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUserName
        '
        Me.lblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.ForeColor = System.Drawing.Color.White
        Me.lblUserName.Location = New System.Drawing.Point(25, 50)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(460, 23)
        Me.lblUserName.TabIndex = 19
        Me.lblUserName.Text = "placeholder"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelectTemplatePP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(525, 262)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.BackButton10)
        Me.Controls.Add(Me.OKButton10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PayPeriodSelection)
        Me.Name = "SelectTemplatePP"
        Me.Text = "Select  your template pay period"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PayPeriodSelection As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OKButton10 As System.Windows.Forms.Button
    Friend WithEvents BackButton10 As System.Windows.Forms.Button
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
End Class
