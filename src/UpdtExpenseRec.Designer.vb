<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdtExpenseRec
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
        Me.MonthSelection = New System.Windows.Forms.ComboBox()
        Me.PayPeriodSelection = New System.Windows.Forms.ComboBox()
        Me.YearSelection = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StatusSelection = New System.Windows.Forms.ComboBox()
        Me.txtExpenseDescription = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtExpenseAmt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Updt6Button = New System.Windows.Forms.Button()
        Me.Back6Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblPassID
        '
        Me.lblPassID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassID.ForeColor = System.Drawing.Color.Black
        Me.lblPassID.Location = New System.Drawing.Point(6, 5)
        Me.lblPassID.Name = "lblPassID"
        Me.lblPassID.Size = New System.Drawing.Size(70, 23)
        Me.lblPassID.TabIndex = 94
        Me.lblPassID.Text = "Placeholder"
        Me.lblPassID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFieldTitle
        '
        Me.lblFieldTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblFieldTitle.Location = New System.Drawing.Point(290, 20)
        Me.lblFieldTitle.Name = "lblFieldTitle"
        Me.lblFieldTitle.Size = New System.Drawing.Size(447, 33)
        Me.lblFieldTitle.TabIndex = 96
        Me.lblFieldTitle.Text = "Update Expense record"
        Me.lblFieldTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(11, 56)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(1009, 23)
        Me.lblBudgetingUser.TabIndex = 97
        Me.lblBudgetingUser.Text = "Placeholder"
        Me.lblBudgetingUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonthSelection
        '
        Me.MonthSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MonthSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthSelection.FormattingEnabled = True
        Me.MonthSelection.Items.AddRange(New Object() {"01-January", "02-February", "03-March", "04-April", "05-May", "06-June", "07-July", "08-August", "09-September", "10-October", "11-November", "12-December"})
        Me.MonthSelection.Location = New System.Drawing.Point(159, 100)
        Me.MonthSelection.Name = "MonthSelection"
        Me.MonthSelection.Size = New System.Drawing.Size(129, 24)
        Me.MonthSelection.TabIndex = 1
        '
        'PayPeriodSelection
        '
        Me.PayPeriodSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayPeriodSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPeriodSelection.FormattingEnabled = True
        Me.PayPeriodSelection.Location = New System.Drawing.Point(159, 141)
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
        Me.YearSelection.Location = New System.Drawing.Point(159, 182)
        Me.YearSelection.Name = "YearSelection"
        Me.YearSelection.Size = New System.Drawing.Size(74, 24)
        Me.YearSelection.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(29, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 23)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "Pay Period:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(29, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 23)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "Year:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(29, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 23)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "Month:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(29, 224)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 23)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "Status:"
        '
        'StatusSelection
        '
        Me.StatusSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusSelection.FormattingEnabled = True
        Me.StatusSelection.Items.AddRange(New Object() {"Blank", "N/A", "Waiting for Bill", "Check Written", "Paid"})
        Me.StatusSelection.Location = New System.Drawing.Point(159, 223)
        Me.StatusSelection.Name = "StatusSelection"
        Me.StatusSelection.Size = New System.Drawing.Size(129, 24)
        Me.StatusSelection.TabIndex = 4
        '
        'txtExpenseDescription
        '
        Me.txtExpenseDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseDescription.Location = New System.Drawing.Point(159, 265)
        Me.txtExpenseDescription.MaxLength = 60
        Me.txtExpenseDescription.Name = "txtExpenseDescription"
        Me.txtExpenseDescription.Size = New System.Drawing.Size(806, 22)
        Me.txtExpenseDescription.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(29, 265)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 23)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Expense:"
        '
        'txtExpenseAmt
        '
        Me.txtExpenseAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt.Location = New System.Drawing.Point(159, 306)
        Me.txtExpenseAmt.MaxLength = 5
        Me.txtExpenseAmt.Name = "txtExpenseAmt"
        Me.txtExpenseAmt.Size = New System.Drawing.Size(73, 24)
        Me.txtExpenseAmt.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(29, 308)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 23)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "Amount:"
        '
        'Updt6Button
        '
        Me.Updt6Button.BackColor = System.Drawing.Color.DarkGreen
        Me.Updt6Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Updt6Button.ForeColor = System.Drawing.Color.White
        Me.Updt6Button.Location = New System.Drawing.Point(844, 368)
        Me.Updt6Button.Name = "Updt6Button"
        Me.Updt6Button.Size = New System.Drawing.Size(79, 34)
        Me.Updt6Button.TabIndex = 7
        Me.Updt6Button.Text = "Update"
        Me.Updt6Button.UseVisualStyleBackColor = False
        '
        'Back6Button
        '
        Me.Back6Button.BackColor = System.Drawing.Color.Maroon
        Me.Back6Button.CausesValidation = False
        Me.Back6Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back6Button.ForeColor = System.Drawing.Color.White
        Me.Back6Button.Location = New System.Drawing.Point(945, 368)
        Me.Back6Button.Name = "Back6Button"
        Me.Back6Button.Size = New System.Drawing.Size(75, 34)
        Me.Back6Button.TabIndex = 8
        Me.Back6Button.Text = "Cancel"
        Me.Back6Button.UseVisualStyleBackColor = False
        '
        'UpdtExpenseRec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1032, 430)
        Me.Controls.Add(Me.Back6Button)
        Me.Controls.Add(Me.Updt6Button)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtExpenseAmt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtExpenseDescription)
        Me.Controls.Add(Me.StatusSelection)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.YearSelection)
        Me.Controls.Add(Me.PayPeriodSelection)
        Me.Controls.Add(Me.MonthSelection)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.lblFieldTitle)
        Me.Controls.Add(Me.lblPassID)
        Me.Name = "UpdtExpenseRec"
        Me.Text = "Update Expense Record"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPassID As System.Windows.Forms.Label
    Friend WithEvents lblFieldTitle As System.Windows.Forms.Label
    Friend WithEvents lblBudgetingUser As System.Windows.Forms.Label
    Friend WithEvents MonthSelection As System.Windows.Forms.ComboBox
    Friend WithEvents PayPeriodSelection As System.Windows.Forms.ComboBox
    Friend WithEvents YearSelection As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StatusSelection As System.Windows.Forms.ComboBox
    Friend WithEvents txtExpenseDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtExpenseAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Updt6Button As System.Windows.Forms.Button
    Friend WithEvents Back6Button As System.Windows.Forms.Button
End Class
