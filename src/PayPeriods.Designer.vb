<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PayPeriods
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PayPeriodsButton = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPayPeriod1 = New System.Windows.Forms.TextBox()
        Me.BackButton2 = New System.Windows.Forms.Button()
        Me.txtPayPeriod4 = New System.Windows.Forms.TextBox()
        Me.txtPayPeriod3 = New System.Windows.Forms.TextBox()
        Me.txtPayPeriod7 = New System.Windows.Forms.TextBox()
        Me.txtPayPeriod5 = New System.Windows.Forms.TextBox()
        Me.txtPayPeriod6 = New System.Windows.Forms.TextBox()
        Me.txtPayPeriod2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(13, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(701, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Configuration of Pay Periods"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PayPeriodsButton
        '
        Me.PayPeriodsButton.BackColor = System.Drawing.Color.DarkGreen
        Me.PayPeriodsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPeriodsButton.ForeColor = System.Drawing.Color.White
        Me.PayPeriodsButton.Location = New System.Drawing.Point(531, 384)
        Me.PayPeriodsButton.Name = "PayPeriodsButton"
        Me.PayPeriodsButton.Size = New System.Drawing.Size(75, 46)
        Me.PayPeriodsButton.TabIndex = 8
        Me.PayPeriodsButton.Text = "OK"
        Me.PayPeriodsButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Pay Period #1:"
        '
        'txtPayPeriod1
        '
        Me.txtPayPeriod1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayPeriod1.Location = New System.Drawing.Point(131, 130)
        Me.txtPayPeriod1.MaxLength = 25
        Me.txtPayPeriod1.Name = "txtPayPeriod1"
        Me.txtPayPeriod1.Size = New System.Drawing.Size(336, 22)
        Me.txtPayPeriod1.TabIndex = 1
        '
        'BackButton2
        '
        Me.BackButton2.BackColor = System.Drawing.Color.Maroon
        Me.BackButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton2.ForeColor = System.Drawing.Color.White
        Me.BackButton2.Location = New System.Drawing.Point(627, 390)
        Me.BackButton2.Name = "BackButton2"
        Me.BackButton2.Size = New System.Drawing.Size(75, 34)
        Me.BackButton2.TabIndex = 9
        Me.BackButton2.Text = "Cancel"
        Me.BackButton2.UseVisualStyleBackColor = False
        '
        'txtPayPeriod4
        '
        Me.txtPayPeriod4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayPeriod4.Location = New System.Drawing.Point(131, 223)
        Me.txtPayPeriod4.MaxLength = 25
        Me.txtPayPeriod4.Name = "txtPayPeriod4"
        Me.txtPayPeriod4.Size = New System.Drawing.Size(336, 22)
        Me.txtPayPeriod4.TabIndex = 4
        '
        'txtPayPeriod3
        '
        Me.txtPayPeriod3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayPeriod3.Location = New System.Drawing.Point(131, 191)
        Me.txtPayPeriod3.MaxLength = 25
        Me.txtPayPeriod3.Name = "txtPayPeriod3"
        Me.txtPayPeriod3.Size = New System.Drawing.Size(336, 22)
        Me.txtPayPeriod3.TabIndex = 3
        '
        'txtPayPeriod7
        '
        Me.txtPayPeriod7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayPeriod7.Location = New System.Drawing.Point(131, 316)
        Me.txtPayPeriod7.MaxLength = 25
        Me.txtPayPeriod7.Name = "txtPayPeriod7"
        Me.txtPayPeriod7.Size = New System.Drawing.Size(336, 22)
        Me.txtPayPeriod7.TabIndex = 7
        '
        'txtPayPeriod5
        '
        Me.txtPayPeriod5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayPeriod5.Location = New System.Drawing.Point(131, 254)
        Me.txtPayPeriod5.MaxLength = 25
        Me.txtPayPeriod5.Name = "txtPayPeriod5"
        Me.txtPayPeriod5.Size = New System.Drawing.Size(336, 22)
        Me.txtPayPeriod5.TabIndex = 5
        '
        'txtPayPeriod6
        '
        Me.txtPayPeriod6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayPeriod6.Location = New System.Drawing.Point(131, 285)
        Me.txtPayPeriod6.MaxLength = 25
        Me.txtPayPeriod6.Name = "txtPayPeriod6"
        Me.txtPayPeriod6.Size = New System.Drawing.Size(336, 22)
        Me.txtPayPeriod6.TabIndex = 6
        '
        'txtPayPeriod2
        '
        Me.txtPayPeriod2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayPeriod2.Location = New System.Drawing.Point(131, 161)
        Me.txtPayPeriod2.MaxLength = 25
        Me.txtPayPeriod2.Name = "txtPayPeriod2"
        Me.txtPayPeriod2.Size = New System.Drawing.Size(336, 22)
        Me.txtPayPeriod2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 164)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Pay Period #2:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Pay Period #3:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 225)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Pay Period #4:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 258)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Pay Period #5:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Pay Period #6:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(12, 318)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Pay Period #7:"
        '
        'lblUserName
        '
        Me.lblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.ForeColor = System.Drawing.Color.White
        Me.lblUserName.Location = New System.Drawing.Point(19, 49)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(695, 23)
        Me.lblUserName.TabIndex = 16
        Me.lblUserName.Text = "placeholder"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(504, 133)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(169, 23)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "(e.g. 15th of the month)"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(503, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(209, 23)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "(e.g. 2nd Wednesday of the month)"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(503, 163)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(169, 23)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "(e.g. Last day of the month)"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.LightGreen
        Me.Label12.Location = New System.Drawing.Point(12, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(455, 23)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "You may configure up to 7 pay periods for a month"
        '
        'PayPeriods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(729, 442)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPayPeriod2)
        Me.Controls.Add(Me.txtPayPeriod6)
        Me.Controls.Add(Me.txtPayPeriod5)
        Me.Controls.Add(Me.txtPayPeriod7)
        Me.Controls.Add(Me.txtPayPeriod3)
        Me.Controls.Add(Me.txtPayPeriod4)
        Me.Controls.Add(Me.BackButton2)
        Me.Controls.Add(Me.txtPayPeriod1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PayPeriodsButton)
        Me.Controls.Add(Me.Label1)
        Me.Name = "PayPeriods"
        Me.Text = "Configuration of Pay Periods"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PayPeriodsButton As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPayPeriod1 As System.Windows.Forms.TextBox
    Friend WithEvents BackButton2 As System.Windows.Forms.Button
    Friend WithEvents txtPayPeriod4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayPeriod3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayPeriod7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayPeriod5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayPeriod6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayPeriod2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
