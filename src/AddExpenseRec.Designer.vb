<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddExpenseRec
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddExpenseRec))
        Me.lblFieldTitle = New System.Windows.Forms.Label()
        Me.txtExpenseDesc0 = New System.Windows.Forms.TextBox()
        Me.lblBudgetingUser = New System.Windows.Forms.Label()
        Me.AddButton1 = New System.Windows.Forms.Button()
        Me.Cancel1Button = New System.Windows.Forms.Button()
        Me.lblFieldName = New System.Windows.Forms.Label()
        Me.txtExpenseAmt0 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtExpenseAmt1 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt11 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt10 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt9 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt8 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt7 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt6 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt5 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt4 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt3 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt2 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt12 = New System.Windows.Forms.TextBox()
        Me.cbxExpenseDesc12 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc11 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc5 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc6 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc4 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc3 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc2 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc1 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc7 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc8 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc9 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc10 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc15 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc14 = New System.Windows.Forms.CheckBox()
        Me.cbxExpenseDesc13 = New System.Windows.Forms.CheckBox()
        Me.txtExpenseAmt15 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt14 = New System.Windows.Forms.TextBox()
        Me.txtExpenseAmt13 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblExtraVerbiage = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFieldTitle
        '
        Me.lblFieldTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblFieldTitle.Location = New System.Drawing.Point(25, 9)
        Me.lblFieldTitle.Name = "lblFieldTitle"
        Me.lblFieldTitle.Size = New System.Drawing.Size(986, 33)
        Me.lblFieldTitle.TabIndex = 91
        Me.lblFieldTitle.Text = "Add new expense "
        Me.lblFieldTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtExpenseDesc0
        '
        Me.txtExpenseDesc0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseDesc0.Location = New System.Drawing.Point(115, 106)
        Me.txtExpenseDesc0.MaxLength = 60
        Me.txtExpenseDesc0.Name = "txtExpenseDesc0"
        Me.txtExpenseDesc0.Size = New System.Drawing.Size(758, 22)
        Me.txtExpenseDesc0.TabIndex = 1
        '
        'lblBudgetingUser
        '
        Me.lblBudgetingUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBudgetingUser.ForeColor = System.Drawing.Color.White
        Me.lblBudgetingUser.Location = New System.Drawing.Point(23, 42)
        Me.lblBudgetingUser.Name = "lblBudgetingUser"
        Me.lblBudgetingUser.Size = New System.Drawing.Size(986, 23)
        Me.lblBudgetingUser.TabIndex = 93
        Me.lblBudgetingUser.Text = "Placeholder"
        Me.lblBudgetingUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AddButton1
        '
        Me.AddButton1.BackColor = System.Drawing.Color.DarkGreen
        Me.AddButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton1.ForeColor = System.Drawing.Color.White
        Me.AddButton1.Location = New System.Drawing.Point(855, 610)
        Me.AddButton1.Name = "AddButton1"
        Me.AddButton1.Size = New System.Drawing.Size(79, 34)
        Me.AddButton1.TabIndex = 40
        Me.AddButton1.Text = "Add"
        Me.AddButton1.UseVisualStyleBackColor = False
        '
        'Cancel1Button
        '
        Me.Cancel1Button.BackColor = System.Drawing.Color.Maroon
        Me.Cancel1Button.CausesValidation = False
        Me.Cancel1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel1Button.ForeColor = System.Drawing.Color.White
        Me.Cancel1Button.Location = New System.Drawing.Point(941, 610)
        Me.Cancel1Button.Name = "Cancel1Button"
        Me.Cancel1Button.Size = New System.Drawing.Size(75, 34)
        Me.Cancel1Button.TabIndex = 41
        Me.Cancel1Button.Text = "Cancel"
        Me.Cancel1Button.UseVisualStyleBackColor = False
        '
        'lblFieldName
        '
        Me.lblFieldName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldName.ForeColor = System.Drawing.Color.White
        Me.lblFieldName.Location = New System.Drawing.Point(27, 106)
        Me.lblFieldName.Name = "lblFieldName"
        Me.lblFieldName.Size = New System.Drawing.Size(78, 23)
        Me.lblFieldName.TabIndex = 96
        Me.lblFieldName.Text = "Expense:"
        '
        'txtExpenseAmt0
        '
        Me.txtExpenseAmt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt0.Location = New System.Drawing.Point(934, 107)
        Me.txtExpenseAmt0.MaxLength = 5
        Me.txtExpenseAmt0.Name = "txtExpenseAmt0"
        Me.txtExpenseAmt0.Size = New System.Drawing.Size(55, 22)
        Me.txtExpenseAmt0.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(932, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 23)
        Me.Label1.TabIndex = 98
        Me.Label1.Text = "Amount:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 143)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(999, 6)
        Me.PictureBox1.TabIndex = 99
        Me.PictureBox1.TabStop = False
        '
        'txtExpenseAmt1
        '
        Me.txtExpenseAmt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt1.Location = New System.Drawing.Point(934, 186)
        Me.txtExpenseAmt1.MaxLength = 5
        Me.txtExpenseAmt1.Name = "txtExpenseAmt1"
        Me.txtExpenseAmt1.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt1.TabIndex = 4
        '
        'txtExpenseAmt11
        '
        Me.txtExpenseAmt11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt11.Location = New System.Drawing.Point(934, 436)
        Me.txtExpenseAmt11.MaxLength = 5
        Me.txtExpenseAmt11.Name = "txtExpenseAmt11"
        Me.txtExpenseAmt11.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt11.TabIndex = 24
        '
        'txtExpenseAmt10
        '
        Me.txtExpenseAmt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt10.Location = New System.Drawing.Point(934, 411)
        Me.txtExpenseAmt10.MaxLength = 5
        Me.txtExpenseAmt10.Name = "txtExpenseAmt10"
        Me.txtExpenseAmt10.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt10.TabIndex = 22
        '
        'txtExpenseAmt9
        '
        Me.txtExpenseAmt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt9.Location = New System.Drawing.Point(934, 386)
        Me.txtExpenseAmt9.MaxLength = 5
        Me.txtExpenseAmt9.Name = "txtExpenseAmt9"
        Me.txtExpenseAmt9.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt9.TabIndex = 20
        '
        'txtExpenseAmt8
        '
        Me.txtExpenseAmt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt8.Location = New System.Drawing.Point(934, 361)
        Me.txtExpenseAmt8.MaxLength = 5
        Me.txtExpenseAmt8.Name = "txtExpenseAmt8"
        Me.txtExpenseAmt8.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt8.TabIndex = 18
        '
        'txtExpenseAmt7
        '
        Me.txtExpenseAmt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt7.Location = New System.Drawing.Point(934, 336)
        Me.txtExpenseAmt7.MaxLength = 5
        Me.txtExpenseAmt7.Name = "txtExpenseAmt7"
        Me.txtExpenseAmt7.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt7.TabIndex = 16
        '
        'txtExpenseAmt6
        '
        Me.txtExpenseAmt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt6.Location = New System.Drawing.Point(934, 311)
        Me.txtExpenseAmt6.MaxLength = 5
        Me.txtExpenseAmt6.Name = "txtExpenseAmt6"
        Me.txtExpenseAmt6.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt6.TabIndex = 14
        '
        'txtExpenseAmt5
        '
        Me.txtExpenseAmt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt5.Location = New System.Drawing.Point(934, 286)
        Me.txtExpenseAmt5.MaxLength = 5
        Me.txtExpenseAmt5.Name = "txtExpenseAmt5"
        Me.txtExpenseAmt5.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt5.TabIndex = 12
        '
        'txtExpenseAmt4
        '
        Me.txtExpenseAmt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt4.Location = New System.Drawing.Point(934, 261)
        Me.txtExpenseAmt4.MaxLength = 5
        Me.txtExpenseAmt4.Name = "txtExpenseAmt4"
        Me.txtExpenseAmt4.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt4.TabIndex = 10
        '
        'txtExpenseAmt3
        '
        Me.txtExpenseAmt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt3.Location = New System.Drawing.Point(934, 236)
        Me.txtExpenseAmt3.MaxLength = 5
        Me.txtExpenseAmt3.Name = "txtExpenseAmt3"
        Me.txtExpenseAmt3.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt3.TabIndex = 8
        '
        'txtExpenseAmt2
        '
        Me.txtExpenseAmt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt2.Location = New System.Drawing.Point(934, 211)
        Me.txtExpenseAmt2.MaxLength = 5
        Me.txtExpenseAmt2.Name = "txtExpenseAmt2"
        Me.txtExpenseAmt2.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt2.TabIndex = 6
        '
        'txtExpenseAmt12
        '
        Me.txtExpenseAmt12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt12.Location = New System.Drawing.Point(934, 461)
        Me.txtExpenseAmt12.MaxLength = 5
        Me.txtExpenseAmt12.Name = "txtExpenseAmt12"
        Me.txtExpenseAmt12.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt12.TabIndex = 26
        '
        'cbxExpenseDesc12
        '
        Me.cbxExpenseDesc12.AutoSize = True
        Me.cbxExpenseDesc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc12.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc12.Location = New System.Drawing.Point(115, 463)
        Me.cbxExpenseDesc12.Name = "cbxExpenseDesc12"
        Me.cbxExpenseDesc12.Size = New System.Drawing.Size(119, 19)
        Me.cbxExpenseDesc12.TabIndex = 25
        Me.cbxExpenseDesc12.Text = "Placeholder12"
        Me.cbxExpenseDesc12.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc11
        '
        Me.cbxExpenseDesc11.AutoSize = True
        Me.cbxExpenseDesc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc11.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc11.Location = New System.Drawing.Point(115, 438)
        Me.cbxExpenseDesc11.Name = "cbxExpenseDesc11"
        Me.cbxExpenseDesc11.Size = New System.Drawing.Size(119, 19)
        Me.cbxExpenseDesc11.TabIndex = 23
        Me.cbxExpenseDesc11.Text = "Placeholder11"
        Me.cbxExpenseDesc11.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc5
        '
        Me.cbxExpenseDesc5.AutoSize = True
        Me.cbxExpenseDesc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc5.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc5.Location = New System.Drawing.Point(115, 288)
        Me.cbxExpenseDesc5.Name = "cbxExpenseDesc5"
        Me.cbxExpenseDesc5.Size = New System.Drawing.Size(111, 19)
        Me.cbxExpenseDesc5.TabIndex = 11
        Me.cbxExpenseDesc5.Text = "Placeholder5"
        Me.cbxExpenseDesc5.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc6
        '
        Me.cbxExpenseDesc6.AutoSize = True
        Me.cbxExpenseDesc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc6.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc6.Location = New System.Drawing.Point(115, 313)
        Me.cbxExpenseDesc6.Name = "cbxExpenseDesc6"
        Me.cbxExpenseDesc6.Size = New System.Drawing.Size(111, 19)
        Me.cbxExpenseDesc6.TabIndex = 13
        Me.cbxExpenseDesc6.Text = "Placeholder6"
        Me.cbxExpenseDesc6.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc4
        '
        Me.cbxExpenseDesc4.AutoSize = True
        Me.cbxExpenseDesc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc4.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc4.Location = New System.Drawing.Point(115, 263)
        Me.cbxExpenseDesc4.Name = "cbxExpenseDesc4"
        Me.cbxExpenseDesc4.Size = New System.Drawing.Size(111, 19)
        Me.cbxExpenseDesc4.TabIndex = 9
        Me.cbxExpenseDesc4.Text = "Placeholder4"
        Me.cbxExpenseDesc4.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc3
        '
        Me.cbxExpenseDesc3.AutoSize = True
        Me.cbxExpenseDesc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc3.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc3.Location = New System.Drawing.Point(115, 238)
        Me.cbxExpenseDesc3.Name = "cbxExpenseDesc3"
        Me.cbxExpenseDesc3.Size = New System.Drawing.Size(111, 19)
        Me.cbxExpenseDesc3.TabIndex = 7
        Me.cbxExpenseDesc3.Text = "Placeholder3"
        Me.cbxExpenseDesc3.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc2
        '
        Me.cbxExpenseDesc2.AutoSize = True
        Me.cbxExpenseDesc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc2.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc2.Location = New System.Drawing.Point(115, 213)
        Me.cbxExpenseDesc2.Name = "cbxExpenseDesc2"
        Me.cbxExpenseDesc2.Size = New System.Drawing.Size(111, 19)
        Me.cbxExpenseDesc2.TabIndex = 5
        Me.cbxExpenseDesc2.Text = "Placeholder2"
        Me.cbxExpenseDesc2.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc1
        '
        Me.cbxExpenseDesc1.AutoSize = True
        Me.cbxExpenseDesc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc1.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc1.Location = New System.Drawing.Point(115, 186)
        Me.cbxExpenseDesc1.Name = "cbxExpenseDesc1"
        Me.cbxExpenseDesc1.Size = New System.Drawing.Size(111, 19)
        Me.cbxExpenseDesc1.TabIndex = 3
        Me.cbxExpenseDesc1.Text = "Placeholder1"
        Me.cbxExpenseDesc1.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc7
        '
        Me.cbxExpenseDesc7.AutoSize = True
        Me.cbxExpenseDesc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc7.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc7.Location = New System.Drawing.Point(115, 338)
        Me.cbxExpenseDesc7.Name = "cbxExpenseDesc7"
        Me.cbxExpenseDesc7.Size = New System.Drawing.Size(111, 19)
        Me.cbxExpenseDesc7.TabIndex = 15
        Me.cbxExpenseDesc7.Text = "Placeholder7"
        Me.cbxExpenseDesc7.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc8
        '
        Me.cbxExpenseDesc8.AutoSize = True
        Me.cbxExpenseDesc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc8.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc8.Location = New System.Drawing.Point(115, 363)
        Me.cbxExpenseDesc8.Name = "cbxExpenseDesc8"
        Me.cbxExpenseDesc8.Size = New System.Drawing.Size(111, 19)
        Me.cbxExpenseDesc8.TabIndex = 17
        Me.cbxExpenseDesc8.Text = "Placeholder8"
        Me.cbxExpenseDesc8.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc9
        '
        Me.cbxExpenseDesc9.AutoSize = True
        Me.cbxExpenseDesc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc9.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc9.Location = New System.Drawing.Point(115, 388)
        Me.cbxExpenseDesc9.Name = "cbxExpenseDesc9"
        Me.cbxExpenseDesc9.Size = New System.Drawing.Size(111, 19)
        Me.cbxExpenseDesc9.TabIndex = 19
        Me.cbxExpenseDesc9.Text = "Placeholder9"
        Me.cbxExpenseDesc9.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc10
        '
        Me.cbxExpenseDesc10.AutoSize = True
        Me.cbxExpenseDesc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc10.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc10.Location = New System.Drawing.Point(115, 413)
        Me.cbxExpenseDesc10.Name = "cbxExpenseDesc10"
        Me.cbxExpenseDesc10.Size = New System.Drawing.Size(119, 19)
        Me.cbxExpenseDesc10.TabIndex = 21
        Me.cbxExpenseDesc10.Text = "Placeholder10"
        Me.cbxExpenseDesc10.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc15
        '
        Me.cbxExpenseDesc15.AutoSize = True
        Me.cbxExpenseDesc15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc15.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc15.Location = New System.Drawing.Point(115, 538)
        Me.cbxExpenseDesc15.Name = "cbxExpenseDesc15"
        Me.cbxExpenseDesc15.Size = New System.Drawing.Size(119, 19)
        Me.cbxExpenseDesc15.TabIndex = 31
        Me.cbxExpenseDesc15.Text = "Placeholder15"
        Me.cbxExpenseDesc15.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc14
        '
        Me.cbxExpenseDesc14.AutoSize = True
        Me.cbxExpenseDesc14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc14.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc14.Location = New System.Drawing.Point(115, 513)
        Me.cbxExpenseDesc14.Name = "cbxExpenseDesc14"
        Me.cbxExpenseDesc14.Size = New System.Drawing.Size(119, 19)
        Me.cbxExpenseDesc14.TabIndex = 29
        Me.cbxExpenseDesc14.Text = "Placeholder14"
        Me.cbxExpenseDesc14.UseVisualStyleBackColor = True
        '
        'cbxExpenseDesc13
        '
        Me.cbxExpenseDesc13.AutoSize = True
        Me.cbxExpenseDesc13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxExpenseDesc13.ForeColor = System.Drawing.Color.Yellow
        Me.cbxExpenseDesc13.Location = New System.Drawing.Point(115, 488)
        Me.cbxExpenseDesc13.Name = "cbxExpenseDesc13"
        Me.cbxExpenseDesc13.Size = New System.Drawing.Size(119, 19)
        Me.cbxExpenseDesc13.TabIndex = 27
        Me.cbxExpenseDesc13.Text = "Placeholder13"
        Me.cbxExpenseDesc13.UseVisualStyleBackColor = True
        '
        'txtExpenseAmt15
        '
        Me.txtExpenseAmt15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt15.Location = New System.Drawing.Point(934, 536)
        Me.txtExpenseAmt15.MaxLength = 5
        Me.txtExpenseAmt15.Name = "txtExpenseAmt15"
        Me.txtExpenseAmt15.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt15.TabIndex = 32
        '
        'txtExpenseAmt14
        '
        Me.txtExpenseAmt14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt14.Location = New System.Drawing.Point(934, 511)
        Me.txtExpenseAmt14.MaxLength = 5
        Me.txtExpenseAmt14.Name = "txtExpenseAmt14"
        Me.txtExpenseAmt14.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt14.TabIndex = 30
        '
        'txtExpenseAmt13
        '
        Me.txtExpenseAmt13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpenseAmt13.Location = New System.Drawing.Point(934, 486)
        Me.txtExpenseAmt13.MaxLength = 5
        Me.txtExpenseAmt13.Name = "txtExpenseAmt13"
        Me.txtExpenseAmt13.Size = New System.Drawing.Size(55, 21)
        Me.txtExpenseAmt13.TabIndex = 28
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(27, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 23)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Add this Expense"
        '
        'lblExtraVerbiage
        '
        Me.lblExtraVerbiage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtraVerbiage.ForeColor = System.Drawing.Color.Gold
        Me.lblExtraVerbiage.Location = New System.Drawing.Point(27, 160)
        Me.lblExtraVerbiage.Name = "lblExtraVerbiage"
        Me.lblExtraVerbiage.Size = New System.Drawing.Size(136, 23)
        Me.lblExtraVerbiage.TabIndex = 101
        Me.lblExtraVerbiage.Text = "and/or these too:"
        '
        'AddExpenseRec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1032, 660)
        Me.Controls.Add(Me.lblExtraVerbiage)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtExpenseAmt13)
        Me.Controls.Add(Me.txtExpenseAmt14)
        Me.Controls.Add(Me.txtExpenseAmt15)
        Me.Controls.Add(Me.cbxExpenseDesc13)
        Me.Controls.Add(Me.cbxExpenseDesc14)
        Me.Controls.Add(Me.cbxExpenseDesc15)
        Me.Controls.Add(Me.cbxExpenseDesc10)
        Me.Controls.Add(Me.cbxExpenseDesc9)
        Me.Controls.Add(Me.cbxExpenseDesc8)
        Me.Controls.Add(Me.cbxExpenseDesc7)
        Me.Controls.Add(Me.cbxExpenseDesc1)
        Me.Controls.Add(Me.cbxExpenseDesc2)
        Me.Controls.Add(Me.cbxExpenseDesc3)
        Me.Controls.Add(Me.cbxExpenseDesc4)
        Me.Controls.Add(Me.cbxExpenseDesc6)
        Me.Controls.Add(Me.cbxExpenseDesc5)
        Me.Controls.Add(Me.cbxExpenseDesc11)
        Me.Controls.Add(Me.cbxExpenseDesc12)
        Me.Controls.Add(Me.txtExpenseAmt12)
        Me.Controls.Add(Me.txtExpenseAmt2)
        Me.Controls.Add(Me.txtExpenseAmt3)
        Me.Controls.Add(Me.txtExpenseAmt4)
        Me.Controls.Add(Me.txtExpenseAmt5)
        Me.Controls.Add(Me.txtExpenseAmt6)
        Me.Controls.Add(Me.txtExpenseAmt7)
        Me.Controls.Add(Me.txtExpenseAmt8)
        Me.Controls.Add(Me.txtExpenseAmt9)
        Me.Controls.Add(Me.txtExpenseAmt10)
        Me.Controls.Add(Me.txtExpenseAmt11)
        Me.Controls.Add(Me.txtExpenseAmt1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtExpenseAmt0)
        Me.Controls.Add(Me.lblFieldName)
        Me.Controls.Add(Me.Cancel1Button)
        Me.Controls.Add(Me.AddButton1)
        Me.Controls.Add(Me.lblBudgetingUser)
        Me.Controls.Add(Me.txtExpenseDesc0)
        Me.Controls.Add(Me.lblFieldTitle)
        Me.Name = "AddExpenseRec"
        Me.Text = "Add Expense Record"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFieldTitle As System.Windows.Forms.Label
    Friend WithEvents txtExpenseDesc0 As System.Windows.Forms.TextBox
    Friend WithEvents lblBudgetingUser As System.Windows.Forms.Label
    Friend WithEvents AddButton1 As System.Windows.Forms.Button
    Friend WithEvents Cancel1Button As System.Windows.Forms.Button
    Friend WithEvents lblFieldName As System.Windows.Forms.Label
    Friend WithEvents txtExpenseAmt0 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtExpenseAmt1 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt11 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt10 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt9 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt8 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt7 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt6 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt5 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt4 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt12 As System.Windows.Forms.TextBox
    Friend WithEvents cbxExpenseDesc12 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc11 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc6 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc7 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc8 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc9 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc10 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc15 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc14 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxExpenseDesc13 As System.Windows.Forms.CheckBox
    Friend WithEvents txtExpenseAmt15 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt14 As System.Windows.Forms.TextBox
    Friend WithEvents txtExpenseAmt13 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblExtraVerbiage As System.Windows.Forms.Label
End Class
