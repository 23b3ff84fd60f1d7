<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DisplayBudget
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblBudgetingPayPeriod = New System.Windows.Forms.Label()
        Me.lblPswdMaintUser = New System.Windows.Forms.Label()
        Me.DelExpenseRecButton = New System.Windows.Forms.Button()
        Me.IncomeGrid = New System.Windows.Forms.DataGridView()
        Me.IncomeSource = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncomeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddIncomeButton = New System.Windows.Forms.Button()
        Me.AddExpenseButton = New System.Windows.Forms.Button()
        Me.ChgExpenseRecButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExpensesGrid = New System.Windows.Forms.DataGridView()
        Me.ExpenseDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpenseStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpenseAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetBackButton = New System.Windows.Forms.Button()
        Me.lblBudgetingUser = New System.Windows.Forms.Label()
        Me.TemplateButton = New System.Windows.Forms.Button()
        Me.ChgIncomeRecButton = New System.Windows.Forms.Button()
        Me.DelIncomeRecButton = New System.Windows.Forms.Button()
        Me.DelALLButton = New System.Windows.Forms.Button()
        CType(Me.IncomeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblBudgetingPayPeriod
        '
        Me.lblBudgetingPayPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingPayPeriod.ForeColor = System.Drawing.Color.Gold
        Me.lblBudgetingPayPeriod.Location = New System.Drawing.Point(12, 9)
        Me.lblBudgetingPayPeriod.Name = "lblBudgetingPayPeriod"
        Me.lblBudgetingPayPeriod.Size = New System.Drawing.Size(977, 41)
        Me.lblBudgetingPayPeriod.TabIndex = 2
        Me.lblBudgetingPayPeriod.Text = "Placeholder"
        Me.lblBudgetingPayPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPswdMaintUser
        '
        Me.lblPswdMaintUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPswdMaintUser.ForeColor = System.Drawing.Color.White
        Me.lblPswdMaintUser.Location = New System.Drawing.Point(17, 72)
        Me.lblPswdMaintUser.Name = "lblPswdMaintUser"
        Me.lblPswdMaintUser.Size = New System.Drawing.Size(89, 23)
        Me.lblPswdMaintUser.TabIndex = 9
        Me.lblPswdMaintUser.Text = "Income:"
        Me.lblPswdMaintUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DelExpenseRecButton
        '
        Me.DelExpenseRecButton.BackColor = System.Drawing.Color.DimGray
        Me.DelExpenseRecButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelExpenseRecButton.ForeColor = System.Drawing.Color.DarkGray
        Me.DelExpenseRecButton.Location = New System.Drawing.Point(825, 556)
        Me.DelExpenseRecButton.Name = "DelExpenseRecButton"
        Me.DelExpenseRecButton.Size = New System.Drawing.Size(175, 32)
        Me.DelExpenseRecButton.TabIndex = 4
        Me.DelExpenseRecButton.Text = "Delete Expense record"
        Me.DelExpenseRecButton.UseVisualStyleBackColor = False
        '
        'IncomeGrid
        '
        Me.IncomeGrid.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.IncomeGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IncomeGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.IncomeGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IncomeGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IncomeSource, Me.IncomeAmt, Me.DataGridViewTextBoxColumn1})
        Me.IncomeGrid.Location = New System.Drawing.Point(21, 101)
        Me.IncomeGrid.MultiSelect = False
        Me.IncomeGrid.Name = "IncomeGrid"
        Me.IncomeGrid.ReadOnly = True
        Me.IncomeGrid.Size = New System.Drawing.Size(1144, 116)
        Me.IncomeGrid.TabIndex = 11
        '
        'IncomeSource
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.IncomeSource.DefaultCellStyle = DataGridViewCellStyle3
        Me.IncomeSource.HeaderText = "Source of Income"
        Me.IncomeSource.Name = "IncomeSource"
        Me.IncomeSource.ReadOnly = True
        Me.IncomeSource.Width = 1000
        '
        'IncomeAmt
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.IncomeAmt.DefaultCellStyle = DataGridViewCellStyle4
        Me.IncomeAmt.HeaderText = "Amount"
        Me.IncomeAmt.Name = "IncomeAmt"
        Me.IncomeAmt.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'AddIncomeButton
        '
        Me.AddIncomeButton.BackColor = System.Drawing.Color.DarkGreen
        Me.AddIncomeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddIncomeButton.ForeColor = System.Drawing.Color.White
        Me.AddIncomeButton.Location = New System.Drawing.Point(168, 227)
        Me.AddIncomeButton.Name = "AddIncomeButton"
        Me.AddIncomeButton.Size = New System.Drawing.Size(174, 32)
        Me.AddIncomeButton.TabIndex = 1
        Me.AddIncomeButton.Text = "Add Income record"
        Me.AddIncomeButton.UseVisualStyleBackColor = False
        '
        'AddExpenseButton
        '
        Me.AddExpenseButton.BackColor = System.Drawing.Color.DarkGreen
        Me.AddExpenseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddExpenseButton.ForeColor = System.Drawing.Color.White
        Me.AddExpenseButton.Location = New System.Drawing.Point(168, 555)
        Me.AddExpenseButton.Name = "AddExpenseButton"
        Me.AddExpenseButton.Size = New System.Drawing.Size(174, 32)
        Me.AddExpenseButton.TabIndex = 2
        Me.AddExpenseButton.Text = "Add Expense Record"
        Me.AddExpenseButton.UseVisualStyleBackColor = False
        '
        'ChgExpenseRecButton
        '
        Me.ChgExpenseRecButton.BackColor = System.Drawing.Color.DimGray
        Me.ChgExpenseRecButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChgExpenseRecButton.ForeColor = System.Drawing.Color.DarkGray
        Me.ChgExpenseRecButton.Location = New System.Drawing.Point(503, 556)
        Me.ChgExpenseRecButton.Name = "ChgExpenseRecButton"
        Me.ChgExpenseRecButton.Size = New System.Drawing.Size(174, 32)
        Me.ChgExpenseRecButton.TabIndex = 3
        Me.ChgExpenseRecButton.Text = "Change Expense record"
        Me.ChgExpenseRecButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(17, 270)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 23)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Expenses:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExpensesGrid
        '
        Me.ExpensesGrid.AllowUserToDeleteRows = False
        Me.ExpensesGrid.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.ExpensesGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExpensesGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.ExpensesGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ExpenseDescription, Me.ExpenseStatus, Me.ExpenseAmt, Me.ID})
        Me.ExpensesGrid.Location = New System.Drawing.Point(21, 300)
        Me.ExpensesGrid.MultiSelect = False
        Me.ExpensesGrid.Name = "ExpensesGrid"
        Me.ExpensesGrid.ReadOnly = True
        Me.ExpensesGrid.Size = New System.Drawing.Size(1144, 247)
        Me.ExpensesGrid.TabIndex = 16
        '
        'ExpenseDescription
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseDescription.DefaultCellStyle = DataGridViewCellStyle6
        Me.ExpenseDescription.HeaderText = "Expense"
        Me.ExpenseDescription.Name = "ExpenseDescription"
        Me.ExpenseDescription.ReadOnly = True
        Me.ExpenseDescription.Width = 850
        '
        'ExpenseStatus
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseStatus.DefaultCellStyle = DataGridViewCellStyle7
        Me.ExpenseStatus.HeaderText = "Status"
        Me.ExpenseStatus.Name = "ExpenseStatus"
        Me.ExpenseStatus.ReadOnly = True
        Me.ExpenseStatus.Width = 150
        '
        'ExpenseAmt
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseAmt.DefaultCellStyle = DataGridViewCellStyle8
        Me.ExpenseAmt.HeaderText = "Amount"
        Me.ExpenseAmt.Name = "ExpenseAmt"
        Me.ExpenseAmt.ReadOnly = True
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'BudgetBackButton
        '
        Me.BudgetBackButton.BackColor = System.Drawing.Color.Maroon
        Me.BudgetBackButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudgetBackButton.ForeColor = System.Drawing.Color.White
        Me.BudgetBackButton.Location = New System.Drawing.Point(1095, 556)
        Me.BudgetBackButton.Name = "BudgetBackButton"
        Me.BudgetBackButton.Size = New System.Drawing.Size(70, 32)
        Me.BudgetBackButton.TabIndex = 6
        Me.BudgetBackButton.Text = "Back"
        Me.BudgetBackButton.UseVisualStyleBackColor = False
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(21, 50)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(1162, 23)
        Me.lblBudgetingUser.TabIndex = 18
        Me.lblBudgetingUser.Text = "Placeholder"
        Me.lblBudgetingUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TemplateButton
        '
        Me.TemplateButton.BackColor = System.Drawing.Color.DarkGreen
        Me.TemplateButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TemplateButton.ForeColor = System.Drawing.Color.White
        Me.TemplateButton.Location = New System.Drawing.Point(1005, 15)
        Me.TemplateButton.Name = "TemplateButton"
        Me.TemplateButton.Size = New System.Drawing.Size(160, 32)
        Me.TemplateButton.TabIndex = 5
        Me.TemplateButton.Text = "Load from Template"
        Me.TemplateButton.UseVisualStyleBackColor = False
        '
        'ChgIncomeRecButton
        '
        Me.ChgIncomeRecButton.BackColor = System.Drawing.Color.DimGray
        Me.ChgIncomeRecButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChgIncomeRecButton.ForeColor = System.Drawing.Color.DarkGray
        Me.ChgIncomeRecButton.Location = New System.Drawing.Point(503, 227)
        Me.ChgIncomeRecButton.Name = "ChgIncomeRecButton"
        Me.ChgIncomeRecButton.Size = New System.Drawing.Size(174, 32)
        Me.ChgIncomeRecButton.TabIndex = 19
        Me.ChgIncomeRecButton.Text = "Change Income record"
        Me.ChgIncomeRecButton.UseVisualStyleBackColor = False
        '
        'DelIncomeRecButton
        '
        Me.DelIncomeRecButton.BackColor = System.Drawing.Color.DimGray
        Me.DelIncomeRecButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelIncomeRecButton.ForeColor = System.Drawing.Color.DarkGray
        Me.DelIncomeRecButton.Location = New System.Drawing.Point(825, 227)
        Me.DelIncomeRecButton.Name = "DelIncomeRecButton"
        Me.DelIncomeRecButton.Size = New System.Drawing.Size(175, 32)
        Me.DelIncomeRecButton.TabIndex = 20
        Me.DelIncomeRecButton.Text = "Delete Income record"
        Me.DelIncomeRecButton.UseVisualStyleBackColor = False
        '
        'DelALLButton
        '
        Me.DelALLButton.BackColor = System.Drawing.Color.Black
        Me.DelALLButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelALLButton.ForeColor = System.Drawing.Color.White
        Me.DelALLButton.Location = New System.Drawing.Point(1005, 50)
        Me.DelALLButton.Name = "DelALLButton"
        Me.DelALLButton.Size = New System.Drawing.Size(160, 32)
        Me.DelALLButton.TabIndex = 21
        Me.DelALLButton.Text = "Clear this budget"
        Me.DelALLButton.UseVisualStyleBackColor = False
        '
        'DisplayBudget
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1206, 600)
        Me.Controls.Add(Me.DelALLButton)
        Me.Controls.Add(Me.DelIncomeRecButton)
        Me.Controls.Add(Me.ChgIncomeRecButton)
        Me.Controls.Add(Me.TemplateButton)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.BudgetBackButton)
        Me.Controls.Add(Me.ExpensesGrid)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ChgExpenseRecButton)
        Me.Controls.Add(Me.AddExpenseButton)
        Me.Controls.Add(Me.AddIncomeButton)
        Me.Controls.Add(Me.IncomeGrid)
        Me.Controls.Add(Me.DelExpenseRecButton)
        Me.Controls.Add(Me.lblPswdMaintUser)
        Me.Controls.Add(Me.lblBudgetingPayPeriod)
        Me.Name = "DisplayBudget"
        Me.Text = "It's Budgeting Time!"
        CType(Me.IncomeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblBudgetingPayPeriod As System.Windows.Forms.Label
    Friend WithEvents lblPswdMaintUser As System.Windows.Forms.Label
    Friend WithEvents DelExpenseRecButton As System.Windows.Forms.Button
    Friend WithEvents IncomeGrid As System.Windows.Forms.DataGridView
    Friend WithEvents AddIncomeButton As System.Windows.Forms.Button
    Friend WithEvents AddExpenseButton As System.Windows.Forms.Button
    Friend WithEvents ChgExpenseRecButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExpensesGrid As System.Windows.Forms.DataGridView
    Friend WithEvents BudgetBackButton As System.Windows.Forms.Button
    Friend WithEvents lblBudgetingUser As System.Windows.Forms.Label
    Friend WithEvents TemplateButton As System.Windows.Forms.Button
    Friend WithEvents ChgIncomeRecButton As System.Windows.Forms.Button
    Friend WithEvents DelIncomeRecButton As System.Windows.Forms.Button
    Friend WithEvents IncomeSource As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IncomeAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpenseDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpenseStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpenseAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DelALLButton As System.Windows.Forms.Button
End Class
