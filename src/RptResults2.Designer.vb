<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptResults2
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblBudgetingPayPeriod = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.SearchResults2Grid = New System.Windows.Forms.DataGridView()
        Me.IncomeDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetYear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetMonth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayPeriod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpenseAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlPanel1 = New System.Windows.Forms.Panel()
        Me.lblTotalAmt = New System.Windows.Forms.Label()
        Me.lblTotalTag = New System.Windows.Forms.Label()
        Me.BackButton13 = New System.Windows.Forms.Button()
        Me.pnlPanel2 = New System.Windows.Forms.Panel()
        Me.ReplaceAllButton = New System.Windows.Forms.Button()
        Me.lblScaryMessage = New System.Windows.Forms.Label()
        CType(Me.SearchResults2Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPanel1.SuspendLayout()
        Me.pnlPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBudgetingPayPeriod
        '
        Me.lblBudgetingPayPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingPayPeriod.ForeColor = System.Drawing.Color.Gold
        Me.lblBudgetingPayPeriod.Location = New System.Drawing.Point(7, -1)
        Me.lblBudgetingPayPeriod.Name = "lblBudgetingPayPeriod"
        Me.lblBudgetingPayPeriod.Size = New System.Drawing.Size(1145, 41)
        Me.lblBudgetingPayPeriod.TabIndex = 4
        Me.lblBudgetingPayPeriod.Text = "Search Results"
        Me.lblBudgetingPayPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUser
        '
        Me.lblUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.White
        Me.lblUser.Location = New System.Drawing.Point(7, 38)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(1145, 23)
        Me.lblUser.TabIndex = 20
        Me.lblUser.Text = "Placeholder"
        Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchResults2Grid
        '
        Me.SearchResults2Grid.AllowUserToDeleteRows = False
        Me.SearchResults2Grid.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.SearchResults2Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchResults2Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.SearchResults2Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IncomeDescription, Me.BudgetYear, Me.BudgetMonth, Me.PayPeriod, Me.ExpenseAmt, Me.ID})
        Me.SearchResults2Grid.Location = New System.Drawing.Point(10, 83)
        Me.SearchResults2Grid.MultiSelect = False
        Me.SearchResults2Grid.Name = "SearchResults2Grid"
        Me.SearchResults2Grid.ReadOnly = True
        Me.SearchResults2Grid.Size = New System.Drawing.Size(1144, 328)
        Me.SearchResults2Grid.TabIndex = 21
        '
        'IncomeDescription
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IncomeDescription.DefaultCellStyle = DataGridViewCellStyle7
        Me.IncomeDescription.Frozen = True
        Me.IncomeDescription.HeaderText = "Source of Income"
        Me.IncomeDescription.Name = "IncomeDescription"
        Me.IncomeDescription.ReadOnly = True
        Me.IncomeDescription.Width = 535
        '
        'BudgetYear
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudgetYear.DefaultCellStyle = DataGridViewCellStyle8
        Me.BudgetYear.HeaderText = "Year"
        Me.BudgetYear.Name = "BudgetYear"
        Me.BudgetYear.ReadOnly = True
        '
        'BudgetMonth
        '
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudgetMonth.DefaultCellStyle = DataGridViewCellStyle9
        Me.BudgetMonth.HeaderText = "Month"
        Me.BudgetMonth.Name = "BudgetMonth"
        Me.BudgetMonth.ReadOnly = True
        '
        'PayPeriod
        '
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPeriod.DefaultCellStyle = DataGridViewCellStyle10
        Me.PayPeriod.HeaderText = "Pay Period"
        Me.PayPeriod.Name = "PayPeriod"
        Me.PayPeriod.ReadOnly = True
        Me.PayPeriod.Width = 245
        '
        'ExpenseAmt
        '
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseAmt.DefaultCellStyle = DataGridViewCellStyle11
        Me.ExpenseAmt.HeaderText = "Amount"
        Me.ExpenseAmt.Name = "ExpenseAmt"
        Me.ExpenseAmt.ReadOnly = True
        Me.ExpenseAmt.Width = 120
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'pnlPanel1
        '
        Me.pnlPanel1.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlPanel1.Controls.Add(Me.lblTotalAmt)
        Me.pnlPanel1.Controls.Add(Me.lblTotalTag)
        Me.pnlPanel1.Location = New System.Drawing.Point(969, 437)
        Me.pnlPanel1.Name = "pnlPanel1"
        Me.pnlPanel1.Size = New System.Drawing.Size(183, 42)
        Me.pnlPanel1.TabIndex = 35
        '
        'lblTotalAmt
        '
        Me.lblTotalAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmt.ForeColor = System.Drawing.Color.White
        Me.lblTotalAmt.Location = New System.Drawing.Point(68, 11)
        Me.lblTotalAmt.Name = "lblTotalAmt"
        Me.lblTotalAmt.Size = New System.Drawing.Size(112, 23)
        Me.lblTotalAmt.TabIndex = 38
        Me.lblTotalAmt.Text = "$x,xxx"
        '
        'lblTotalTag
        '
        Me.lblTotalTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTag.ForeColor = System.Drawing.Color.Yellow
        Me.lblTotalTag.Location = New System.Drawing.Point(12, 11)
        Me.lblTotalTag.Name = "lblTotalTag"
        Me.lblTotalTag.Size = New System.Drawing.Size(50, 23)
        Me.lblTotalTag.TabIndex = 35
        Me.lblTotalTag.Text = "Total:"
        '
        'BackButton13
        '
        Me.BackButton13.BackColor = System.Drawing.Color.Maroon
        Me.BackButton13.CausesValidation = False
        Me.BackButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton13.ForeColor = System.Drawing.Color.White
        Me.BackButton13.Location = New System.Drawing.Point(1079, 498)
        Me.BackButton13.Name = "BackButton13"
        Me.BackButton13.Size = New System.Drawing.Size(75, 34)
        Me.BackButton13.TabIndex = 36
        Me.BackButton13.Text = "Back"
        Me.BackButton13.UseVisualStyleBackColor = False
        '
        'pnlPanel2
        '
        Me.pnlPanel2.BackColor = System.Drawing.Color.DimGray
        Me.pnlPanel2.Controls.Add(Me.ReplaceAllButton)
        Me.pnlPanel2.Controls.Add(Me.lblScaryMessage)
        Me.pnlPanel2.Location = New System.Drawing.Point(11, 433)
        Me.pnlPanel2.Name = "pnlPanel2"
        Me.pnlPanel2.Size = New System.Drawing.Size(416, 71)
        Me.pnlPanel2.TabIndex = 38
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
    "e income descriptions and/or amounts shown in these results to new values"
        '
        'RptResults2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1164, 552)
        Me.Controls.Add(Me.pnlPanel2)
        Me.Controls.Add(Me.BackButton13)
        Me.Controls.Add(Me.pnlPanel1)
        Me.Controls.Add(Me.SearchResults2Grid)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblBudgetingPayPeriod)
        Me.Name = "RptResults2"
        Me.Text = "Search Results"
        CType(Me.SearchResults2Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPanel1.ResumeLayout(False)
        Me.pnlPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblBudgetingPayPeriod As System.Windows.Forms.Label
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents SearchResults2Grid As System.Windows.Forms.DataGridView
    Friend WithEvents IncomeDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BudgetYear As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BudgetMonth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayPeriod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpenseAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlPanel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTotalAmt As System.Windows.Forms.Label
    Friend WithEvents lblTotalTag As System.Windows.Forms.Label
    Friend WithEvents BackButton13 As System.Windows.Forms.Button
    Friend WithEvents pnlPanel2 As System.Windows.Forms.Panel
    Friend WithEvents ReplaceAllButton As System.Windows.Forms.Button
    Friend WithEvents lblScaryMessage As System.Windows.Forms.Label
End Class
