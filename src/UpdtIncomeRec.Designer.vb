<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdtIncomeRec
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
        Me.lblPassID = New System.Windows.Forms.Label()
        Me.lblFieldTitle = New System.Windows.Forms.Label()
        Me.lblBudgetingUser = New System.Windows.Forms.Label()
        Me.txtIncomeDescription = New System.Windows.Forms.TextBox()
        Me.lblFieldName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtIncomeAmt = New System.Windows.Forms.TextBox()
        Me.Updt4Button = New System.Windows.Forms.Button()
        Me.Back4Button = New System.Windows.Forms.Button()
        Me.MonthSelection = New System.Windows.Forms.ComboBox()
        Me.PayPeriodSelection = New System.Windows.Forms.ComboBox()
        Me.YearSelection = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblPassID
        '
        Me.lblPassID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassID.ForeColor = System.Drawing.Color.Black
        Me.lblPassID.Location = New System.Drawing.Point(12, 5)
        Me.lblPassID.Name = "lblPassID"
        Me.lblPassID.Size = New System.Drawing.Size(70, 23)
        Me.lblPassID.TabIndex = 93
        Me.lblPassID.Text = "Placeholder"
        Me.lblPassID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFieldTitle
        '
        Me.lblFieldTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblFieldTitle.Location = New System.Drawing.Point(286, 9)
        Me.lblFieldTitle.Name = "lblFieldTitle"
        Me.lblFieldTitle.Size = New System.Drawing.Size(447, 33)
        Me.lblFieldTitle.TabIndex = 95
        Me.lblFieldTitle.Text = "Update Income record"
        Me.lblFieldTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(12, 45)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(1009, 23)
        Me.lblBudgetingUser.TabIndex = 96
        Me.lblBudgetingUser.Text = "Placeholder"
        Me.lblBudgetingUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIncomeDescription
        '
        Me.txtIncomeDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncomeDescription.Location = New System.Drawing.Point(168, 238)
        Me.txtIncomeDescription.MaxLength = 60
        Me.txtIncomeDescription.Name = "txtIncomeDescription"
        Me.txtIncomeDescription.Size = New System.Drawing.Size(806, 22)
        Me.txtIncomeDescription.TabIndex = 4
        '
        'lblFieldName
        '
        Me.lblFieldName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldName.ForeColor = System.Drawing.Color.White
        Me.lblFieldName.Location = New System.Drawing.Point(28, 239)
        Me.lblFieldName.Name = "lblFieldName"
        Me.lblFieldName.Size = New System.Drawing.Size(129, 23)
        Me.lblFieldName.TabIndex = 98
        Me.lblFieldName.Text = "Source of Income:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(28, 280)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 23)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Amount:"
        '
        'txtIncomeAmt
        '
        Me.txtIncomeAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncomeAmt.Location = New System.Drawing.Point(168, 279)
        Me.txtIncomeAmt.MaxLength = 5
        Me.txtIncomeAmt.Name = "txtIncomeAmt"
        Me.txtIncomeAmt.Size = New System.Drawing.Size(73, 24)
        Me.txtIncomeAmt.TabIndex = 5
        '
        'Updt4Button
        '
        Me.Updt4Button.BackColor = System.Drawing.Color.DarkGreen
        Me.Updt4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Updt4Button.ForeColor = System.Drawing.Color.White
        Me.Updt4Button.Location = New System.Drawing.Point(841, 359)
        Me.Updt4Button.Name = "Updt4Button"
        Me.Updt4Button.Size = New System.Drawing.Size(79, 34)
        Me.Updt4Button.TabIndex = 6
        Me.Updt4Button.Text = "Update"
        Me.Updt4Button.UseVisualStyleBackColor = False
        '
        'Back4Button
        '
        Me.Back4Button.BackColor = System.Drawing.Color.Maroon
        Me.Back4Button.CausesValidation = False
        Me.Back4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back4Button.ForeColor = System.Drawing.Color.White
        Me.Back4Button.Location = New System.Drawing.Point(936, 359)
        Me.Back4Button.Name = "Back4Button"
        Me.Back4Button.Size = New System.Drawing.Size(75, 34)
        Me.Back4Button.TabIndex = 7
        Me.Back4Button.Text = "Cancel"
        Me.Back4Button.UseVisualStyleBackColor = False
        '
        'MonthSelection
        '
        Me.MonthSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MonthSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthSelection.FormattingEnabled = True
        Me.MonthSelection.Items.AddRange(New Object() {"01-January", "02-February", "03-March", "04-April", "05-May", "06-June", "07-July", "08-August", "09-September", "10-October", "11-November", "12-December"})
        Me.MonthSelection.Location = New System.Drawing.Point(168, 114)
        Me.MonthSelection.Name = "MonthSelection"
        Me.MonthSelection.Size = New System.Drawing.Size(129, 24)
        Me.MonthSelection.TabIndex = 1
        '
        'PayPeriodSelection
        '
        Me.PayPeriodSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayPeriodSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPeriodSelection.FormattingEnabled = True
        Me.PayPeriodSelection.Location = New System.Drawing.Point(168, 155)
        Me.PayPeriodSelection.Name = "PayPeriodSelection"
        Me.PayPeriodSelection.Size = New System.Drawing.Size(360, 24)
        Me.PayPeriodSelection.TabIndex = 2
        '
        'YearSelection
        '
        Me.YearSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.YearSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearSelection.FormattingEnabled = True
        Me.YearSelection.Items.AddRange(New Object() {"2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050"})
        Me.YearSelection.Location = New System.Drawing.Point(168, 196)
        Me.YearSelection.Name = "YearSelection"
        Me.YearSelection.Size = New System.Drawing.Size(74, 24)
        Me.YearSelection.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(31, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 23)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Month:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(28, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 23)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Pay Period:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(28, 198)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 23)
        Me.Label4.TabIndex = 107
        Me.Label4.Text = "Year:"
        '
        'UpdtIncomeRec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1033, 414)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.YearSelection)
        Me.Controls.Add(Me.PayPeriodSelection)
        Me.Controls.Add(Me.MonthSelection)
        Me.Controls.Add(Me.Back4Button)
        Me.Controls.Add(Me.Updt4Button)
        Me.Controls.Add(Me.txtIncomeAmt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblFieldName)
        Me.Controls.Add(Me.txtIncomeDescription)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.lblFieldTitle)
        Me.Controls.Add(Me.lblPassID)
        Me.Name = "UpdtIncomeRec"
        Me.Text = "Update Income Record"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPassID As Label
    Friend WithEvents lblFieldTitle As Label
    Friend WithEvents lblBudgetingUser As Label
    Friend WithEvents txtIncomeDescription As TextBox
    Friend WithEvents lblFieldName As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtIncomeAmt As TextBox
    Friend WithEvents Updt4Button As Button
    Friend WithEvents Back4Button As Button
    Friend WithEvents MonthSelection As ComboBox
    Friend WithEvents PayPeriodSelection As ComboBox
    Friend WithEvents YearSelection As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
End Class
