<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptResults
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblBudgetingPayPeriod = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.SearchResultsGrid = New System.Windows.Forms.DataGridView()
        Me.ExpenseDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetYear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetMonth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayPeriod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpenseStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpenseAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BackButton13 = New System.Windows.Forms.Button()
        Me.pnlPanel1 = New System.Windows.Forms.Panel()
        Me.lblTotalAmt = New System.Windows.Forms.Label()
        Me.lblPaidAmt = New System.Windows.Forms.Label()
        Me.lblTotalTag = New System.Windows.Forms.Label()
        Me.lblPaidTag = New System.Windows.Forms.Label()
        Me.ReplaceAllButton = New System.Windows.Forms.Button()
        Me.lblScaryMessage = New System.Windows.Forms.Label()
        Me.pnlPanel2 = New System.Windows.Forms.Panel()
        CType(Me.SearchResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPanel1.SuspendLayout()
        Me.pnlPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBudgetingPayPeriod
        '
        Me.lblBudgetingPayPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingPayPeriod.ForeColor = System.Drawing.Color.Gold
        Me.lblBudgetingPayPeriod.Location = New System.Drawing.Point(12, 9)
        Me.lblBudgetingPayPeriod.Name = "lblBudgetingPayPeriod"
        Me.lblBudgetingPayPeriod.Size = New System.Drawing.Size(1145, 41)
        Me.lblBudgetingPayPeriod.TabIndex = 3
        Me.lblBudgetingPayPeriod.Text = "Search Results"
        Me.lblBudgetingPayPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUser
        '
        Me.lblUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.White
        Me.lblUser.Location = New System.Drawing.Point(12, 50)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(1145, 23)
        Me.lblUser.TabIndex = 19
        Me.lblUser.Text = "Placeholder"
        Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchResultsGrid
        '
        Me.SearchResultsGrid.AllowUserToDeleteRows = False
        Me.SearchResultsGrid.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.SearchResultsGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchResultsGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SearchResultsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ExpenseDescription, Me.BudgetYear, Me.BudgetMonth, Me.PayPeriod, Me.ExpenseStatus, Me.ExpenseAmt, Me.ID})
        Me.SearchResultsGrid.Location = New System.Drawing.Point(14, 101)
        Me.SearchResultsGrid.MultiSelect = False
        Me.SearchResultsGrid.Name = "SearchResultsGrid"
        Me.SearchResultsGrid.ReadOnly = True
        Me.SearchResultsGrid.Size = New System.Drawing.Size(1144, 337)
        Me.SearchResultsGrid.TabIndex = 20
        '
        'ExpenseDescription
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ExpenseDescription.DefaultCellStyle = DataGridViewCellStyle2
        Me.ExpenseDescription.HeaderText = "Expense"
        Me.ExpenseDescription.Name = "ExpenseDescription"
        Me.ExpenseDescription.ReadOnly = True
        Me.ExpenseDescription.Width = 470
        '
        'BudgetYear
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudgetYear.DefaultCellStyle = DataGridViewCellStyle3
        Me.BudgetYear.HeaderText = "Year"
        Me.BudgetYear.Name = "BudgetYear"
        Me.BudgetYear.ReadOnly = True
        '
        'BudgetMonth
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudgetMonth.DefaultCellStyle = DataGridViewCellStyle4
        Me.BudgetMonth.HeaderText = "Month"
        Me.BudgetMonth.Name = "BudgetMonth"
        Me.BudgetMonth.ReadOnly = True
        '
        'PayPeriod
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPeriod.DefaultCellStyle = DataGridViewCellStyle5
        Me.PayPeriod.HeaderText = "Pay Period"
        Me.PayPeriod.Name = "PayPeriod"
        Me.PayPeriod.ReadOnly = True
        Me.PayPeriod.Width = 230
        '
        'ExpenseStatus
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseStatus.DefaultCellStyle = DataGridViewCellStyle6
        Me.ExpenseStatus.HeaderText = "Status"
        Me.ExpenseStatus.Name = "ExpenseStatus"
        Me.ExpenseStatus.ReadOnly = True
        '
        'ExpenseAmt
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseAmt.DefaultCellStyle = DataGridViewCellStyle7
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
        'BackButton13
        '
        Me.BackButton13.BackColor = System.Drawing.Color.Maroon
        Me.BackButton13.CausesValidation = False
        Me.BackButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton13.ForeColor = System.Drawing.Color.White
        Me.BackButton13.Location = New System.Drawing.Point(1082, 524)
        Me.BackButton13.Name = "BackButton13"
        Me.BackButton13.Size = New System.Drawing.Size(75, 34)
        Me.BackButton13.TabIndex = 33
        Me.BackButton13.Text = "Back"
        Me.BackButton13.UseVisualStyleBackColor = False
        '
        'pnlPanel1
        '
        Me.pnlPanel1.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlPanel1.Controls.Add(Me.lblTotalAmt)
        Me.pnlPanel1.Controls.Add(Me.lblPaidAmt)
        Me.pnlPanel1.Controls.Add(Me.lblTotalTag)
        Me.pnlPanel1.Controls.Add(Me.lblPaidTag)
        Me.pnlPanel1.Location = New System.Drawing.Point(974, 451)
        Me.pnlPanel1.Name = "pnlPanel1"
        Me.pnlPanel1.Size = New System.Drawing.Size(183, 61)
        Me.pnlPanel1.TabIndex = 34
        '
        'lblTotalAmt
        '
        Me.lblTotalAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmt.ForeColor = System.Drawing.Color.White
        Me.lblTotalAmt.Location = New System.Drawing.Point(96, 33)
        Me.lblTotalAmt.Name = "lblTotalAmt"
        Me.lblTotalAmt.Size = New System.Drawing.Size(84, 23)
        Me.lblTotalAmt.TabIndex = 38
        Me.lblTotalAmt.Text = "$x,xxx"
        '
        'lblPaidAmt
        '
        Me.lblPaidAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaidAmt.ForeColor = System.Drawing.Color.White
        Me.lblPaidAmt.Location = New System.Drawing.Point(96, 10)
        Me.lblPaidAmt.Name = "lblPaidAmt"
        Me.lblPaidAmt.Size = New System.Drawing.Size(84, 23)
        Me.lblPaidAmt.TabIndex = 39
        Me.lblPaidAmt.Text = "$x,xxx"
        '
        'lblTotalTag
        '
        Me.lblTotalTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTag.ForeColor = System.Drawing.Color.Yellow
        Me.lblTotalTag.Location = New System.Drawing.Point(14, 33)
        Me.lblTotalTag.Name = "lblTotalTag"
        Me.lblTotalTag.Size = New System.Drawing.Size(50, 23)
        Me.lblTotalTag.TabIndex = 35
        Me.lblTotalTag.Text = "Total:"
        '
        'lblPaidTag
        '
        Me.lblPaidTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaidTag.ForeColor = System.Drawing.Color.Yellow
        Me.lblPaidTag.Location = New System.Drawing.Point(14, 10)
        Me.lblPaidTag.Name = "lblPaidTag"
        Me.lblPaidTag.Size = New System.Drawing.Size(50, 23)
        Me.lblPaidTag.TabIndex = 36
        Me.lblPaidTag.Text = "Paid:"
        '
        'ReplaceAllButton
        '
        Me.ReplaceAllButton.BackColor = System.Drawing.Color.DarkBlue
        Me.ReplaceAllButton.CausesValidation = False
        Me.ReplaceAllButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplaceAllButton.ForeColor = System.Drawing.Color.White
        Me.ReplaceAllButton.Location = New System.Drawing.Point(7, 9)
        Me.ReplaceAllButton.Name = "ReplaceAllButton"
        Me.ReplaceAllButton.Size = New System.Drawing.Size(75, 47)
        Me.ReplaceAllButton.TabIndex = 35
        Me.ReplaceAllButton.Text = "Replace ALL"
        Me.ReplaceAllButton.UseVisualStyleBackColor = False
        '
        'lblScaryMessage
        '
        Me.lblScaryMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScaryMessage.ForeColor = System.Drawing.Color.White
        Me.lblScaryMessage.Location = New System.Drawing.Point(100, 9)
        Me.lblScaryMessage.Name = "lblScaryMessage"
        Me.lblScaryMessage.Size = New System.Drawing.Size(265, 60)
        Me.lblScaryMessage.TabIndex = 36
        Me.lblScaryMessage.Text = "Replace ALL is a powerful (yet scary) option that will allow you change ALL of th" & _
    "e expense descriptions and/or amounts shown in these results to new values"
        '
        'pnlPanel2
        '
        Me.pnlPanel2.BackColor = System.Drawing.Color.DimGray
        Me.pnlPanel2.Controls.Add(Me.ReplaceAllButton)
        Me.pnlPanel2.Controls.Add(Me.lblScaryMessage)
        Me.pnlPanel2.Location = New System.Drawing.Point(16, 451)
        Me.pnlPanel2.Name = "pnlPanel2"
        Me.pnlPanel2.Size = New System.Drawing.Size(416, 71)
        Me.pnlPanel2.TabIndex = 37
        '
        'RptResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1174, 572)
        Me.Controls.Add(Me.pnlPanel2)
        Me.Controls.Add(Me.pnlPanel1)
        Me.Controls.Add(Me.BackButton13)
        Me.Controls.Add(Me.SearchResultsGrid)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblBudgetingPayPeriod)
        Me.Name = "RptResults"
        Me.Text = "Search Results"
        CType(Me.SearchResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPanel1.ResumeLayout(False)
        Me.pnlPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblBudgetingPayPeriod As System.Windows.Forms.Label
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents SearchResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents BackButton13 As System.Windows.Forms.Button
    Friend WithEvents ExpenseDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BudgetYear As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BudgetMonth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayPeriod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpenseStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpenseAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlPanel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTotalAmt As System.Windows.Forms.Label
    Friend WithEvents lblPaidAmt As System.Windows.Forms.Label
    Friend WithEvents lblTotalTag As System.Windows.Forms.Label
    Friend WithEvents lblPaidTag As System.Windows.Forms.Label
    Friend WithEvents ReplaceAllButton As System.Windows.Forms.Button
    Friend WithEvents lblScaryMessage As System.Windows.Forms.Label
    Friend WithEvents pnlPanel2 As System.Windows.Forms.Panel
End Class
