<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectPayPeriodForm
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
        Me.lblBudgetTimeUser = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.YearSelection = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MonthSelection = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PayPeriodSelection = New System.Windows.Forms.ComboBox()
        Me.OKButton11 = New System.Windows.Forms.Button()
        Me.BackButton11 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle1.ForeColor = System.Drawing.Color.Gold
        Me.lblTitle1.Location = New System.Drawing.Point(22, 9)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(476, 41)
        Me.lblTitle1.TabIndex = 18
        Me.lblTitle1.Text = "Select your budget pay period"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBudgetTimeUser
        '
        Me.lblBudgetTimeUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetTimeUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetTimeUser.Location = New System.Drawing.Point(25, 50)
        Me.lblBudgetTimeUser.Name = "lblBudgetTimeUser"
        Me.lblBudgetTimeUser.Size = New System.Drawing.Size(460, 23)
        Me.lblBudgetTimeUser.TabIndex = 19
        Me.lblBudgetTimeUser.Text = "placeholder"
        Me.lblBudgetTimeUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(26, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 23)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Year:"
        '
        'YearSelection
        '
        Me.YearSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.YearSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearSelection.FormattingEnabled = True
        Me.YearSelection.Items.AddRange(New Object() {"2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050"})
        Me.YearSelection.Location = New System.Drawing.Point(125, 90)
        Me.YearSelection.Name = "YearSelection"
        Me.YearSelection.Size = New System.Drawing.Size(120, 24)
        Me.YearSelection.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(26, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 23)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Month:"
        '
        'MonthSelection
        '
        Me.MonthSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MonthSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthSelection.FormattingEnabled = True
        Me.MonthSelection.Items.AddRange(New Object() {"01-January", "02-February", "03-March", "04-April", "05-May", "06-June", "07-July", "08-August", "09-September", "10-October", "11-November", "12-December"})
        Me.MonthSelection.Location = New System.Drawing.Point(125, 125)
        Me.MonthSelection.Name = "MonthSelection"
        Me.MonthSelection.Size = New System.Drawing.Size(180, 24)
        Me.MonthSelection.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(26, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 23)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Pay Period:"
        '
        'PayPeriodSelection
        '
        Me.PayPeriodSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayPeriodSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPeriodSelection.FormattingEnabled = True
        Me.PayPeriodSelection.Location = New System.Drawing.Point(125, 160)
        Me.PayPeriodSelection.Name = "PayPeriodSelection"
        Me.PayPeriodSelection.Size = New System.Drawing.Size(360, 24)
        Me.PayPeriodSelection.TabIndex = 3
        '
        'OKButton11
        '
        Me.OKButton11.BackColor = System.Drawing.Color.DarkGreen
        Me.OKButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton11.ForeColor = System.Drawing.Color.White
        Me.OKButton11.Location = New System.Drawing.Point(331, 223)
        Me.OKButton11.Name = "OKButton11"
        Me.OKButton11.Size = New System.Drawing.Size(75, 32)
        Me.OKButton11.TabIndex = 4
        Me.OKButton11.Text = "OK"
        Me.OKButton11.UseVisualStyleBackColor = False
        '
        'BackButton11
        '
        Me.BackButton11.BackColor = System.Drawing.Color.Maroon
        Me.BackButton11.CausesValidation = False
        Me.BackButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton11.ForeColor = System.Drawing.Color.White
        Me.BackButton11.Location = New System.Drawing.Point(425, 222)
        Me.BackButton11.Name = "BackButton11"
        Me.BackButton11.Size = New System.Drawing.Size(75, 34)
        Me.BackButton11.TabIndex = 5
        Me.BackButton11.Text = "Back"
        Me.BackButton11.UseVisualStyleBackColor = False
        '
        'SelectPayPeriodForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(525, 282)
        Me.Controls.Add(Me.BackButton11)
        Me.Controls.Add(Me.OKButton11)
        Me.Controls.Add(Me.PayPeriodSelection)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.MonthSelection)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.YearSelection)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblBudgetTimeUser)
        Me.Controls.Add(Me.lblTitle1)
        Me.Name = "SelectPayPeriodForm"
        Me.Text = "Select your budget pay period"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents lblBudgetTimeUser As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents YearSelection As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MonthSelection As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PayPeriodSelection As System.Windows.Forms.ComboBox
    Friend WithEvents OKButton11 As System.Windows.Forms.Button
    Friend WithEvents BackButton11 As System.Windows.Forms.Button
End Class
