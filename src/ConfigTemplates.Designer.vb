<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigTemplates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigTemplates))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPayPeriod = New System.Windows.Forms.Label()
        Me.txtTemplateIncomeDesc1 = New System.Windows.Forms.TextBox()
        Me.txtTemplateIncomeAmt1 = New System.Windows.Forms.TextBox()
        Me.OKButton11 = New System.Windows.Forms.Button()
        Me.BackButton11 = New System.Windows.Forms.Button()
        Me.txtTemplateIncomeDesc2 = New System.Windows.Forms.TextBox()
        Me.txtTemplateIncomeAmt2 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc3 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc4 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc5 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc6 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc7 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc8 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc9 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt10 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt8 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt7 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt6 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt5 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt4 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt3 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc10 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt9 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTemplateExpenseAmt11 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt12 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt13 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc11 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc12 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc13 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTemplateExpenseDesc1 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseDesc2 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt1 = New System.Windows.Forms.TextBox()
        Me.txtTemplateExpenseAmt2 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(18, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1003, 39)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Configuration of pay period templates"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPayPeriod
        '
        Me.lblPayPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayPeriod.ForeColor = System.Drawing.Color.White
        Me.lblPayPeriod.Location = New System.Drawing.Point(17, 41)
        Me.lblPayPeriod.Name = "lblPayPeriod"
        Me.lblPayPeriod.Size = New System.Drawing.Size(1009, 23)
        Me.lblPayPeriod.TabIndex = 17
        Me.lblPayPeriod.Text = "placeholder"
        Me.lblPayPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTemplateIncomeDesc1
        '
        Me.txtTemplateIncomeDesc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateIncomeDesc1.Location = New System.Drawing.Point(18, 38)
        Me.txtTemplateIncomeDesc1.MaxLength = 50
        Me.txtTemplateIncomeDesc1.Name = "txtTemplateIncomeDesc1"
        Me.txtTemplateIncomeDesc1.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateIncomeDesc1.TabIndex = 1
        '
        'txtTemplateIncomeAmt1
        '
        Me.txtTemplateIncomeAmt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateIncomeAmt1.Location = New System.Drawing.Point(891, 38)
        Me.txtTemplateIncomeAmt1.MaxLength = 5
        Me.txtTemplateIncomeAmt1.Name = "txtTemplateIncomeAmt1"
        Me.txtTemplateIncomeAmt1.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateIncomeAmt1.TabIndex = 2
        '
        'OKButton11
        '
        Me.OKButton11.BackColor = System.Drawing.Color.DarkGreen
        Me.OKButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton11.ForeColor = System.Drawing.Color.White
        Me.OKButton11.Location = New System.Drawing.Point(870, 637)
        Me.OKButton11.Name = "OKButton11"
        Me.OKButton11.Size = New System.Drawing.Size(75, 32)
        Me.OKButton11.TabIndex = 31
        Me.OKButton11.Text = "OK"
        Me.OKButton11.UseVisualStyleBackColor = False
        '
        'BackButton11
        '
        Me.BackButton11.BackColor = System.Drawing.Color.Maroon
        Me.BackButton11.CausesValidation = False
        Me.BackButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton11.ForeColor = System.Drawing.Color.White
        Me.BackButton11.Location = New System.Drawing.Point(960, 636)
        Me.BackButton11.Name = "BackButton11"
        Me.BackButton11.Size = New System.Drawing.Size(75, 34)
        Me.BackButton11.TabIndex = 32
        Me.BackButton11.Text = "Cancel"
        Me.BackButton11.UseVisualStyleBackColor = False
        '
        'txtTemplateIncomeDesc2
        '
        Me.txtTemplateIncomeDesc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateIncomeDesc2.Location = New System.Drawing.Point(18, 66)
        Me.txtTemplateIncomeDesc2.MaxLength = 50
        Me.txtTemplateIncomeDesc2.Name = "txtTemplateIncomeDesc2"
        Me.txtTemplateIncomeDesc2.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateIncomeDesc2.TabIndex = 3
        '
        'txtTemplateIncomeAmt2
        '
        Me.txtTemplateIncomeAmt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateIncomeAmt2.Location = New System.Drawing.Point(891, 66)
        Me.txtTemplateIncomeAmt2.MaxLength = 5
        Me.txtTemplateIncomeAmt2.Name = "txtTemplateIncomeAmt2"
        Me.txtTemplateIncomeAmt2.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateIncomeAmt2.TabIndex = 4
        '
        'txtTemplateExpenseDesc3
        '
        Me.txtTemplateExpenseDesc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc3.Location = New System.Drawing.Point(18, 94)
        Me.txtTemplateExpenseDesc3.MaxLength = 50
        Me.txtTemplateExpenseDesc3.Name = "txtTemplateExpenseDesc3"
        Me.txtTemplateExpenseDesc3.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc3.TabIndex = 9
        '
        'txtTemplateExpenseDesc4
        '
        Me.txtTemplateExpenseDesc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc4.Location = New System.Drawing.Point(18, 122)
        Me.txtTemplateExpenseDesc4.MaxLength = 50
        Me.txtTemplateExpenseDesc4.Name = "txtTemplateExpenseDesc4"
        Me.txtTemplateExpenseDesc4.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc4.TabIndex = 11
        '
        'txtTemplateExpenseDesc5
        '
        Me.txtTemplateExpenseDesc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc5.Location = New System.Drawing.Point(18, 150)
        Me.txtTemplateExpenseDesc5.MaxLength = 50
        Me.txtTemplateExpenseDesc5.Name = "txtTemplateExpenseDesc5"
        Me.txtTemplateExpenseDesc5.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc5.TabIndex = 13
        '
        'txtTemplateExpenseDesc6
        '
        Me.txtTemplateExpenseDesc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc6.Location = New System.Drawing.Point(18, 178)
        Me.txtTemplateExpenseDesc6.MaxLength = 50
        Me.txtTemplateExpenseDesc6.Name = "txtTemplateExpenseDesc6"
        Me.txtTemplateExpenseDesc6.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc6.TabIndex = 15
        '
        'txtTemplateExpenseDesc7
        '
        Me.txtTemplateExpenseDesc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc7.Location = New System.Drawing.Point(18, 206)
        Me.txtTemplateExpenseDesc7.MaxLength = 50
        Me.txtTemplateExpenseDesc7.Name = "txtTemplateExpenseDesc7"
        Me.txtTemplateExpenseDesc7.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc7.TabIndex = 17
        '
        'txtTemplateExpenseDesc8
        '
        Me.txtTemplateExpenseDesc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc8.Location = New System.Drawing.Point(18, 234)
        Me.txtTemplateExpenseDesc8.MaxLength = 50
        Me.txtTemplateExpenseDesc8.Name = "txtTemplateExpenseDesc8"
        Me.txtTemplateExpenseDesc8.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc8.TabIndex = 19
        '
        'txtTemplateExpenseDesc9
        '
        Me.txtTemplateExpenseDesc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc9.Location = New System.Drawing.Point(18, 262)
        Me.txtTemplateExpenseDesc9.MaxLength = 50
        Me.txtTemplateExpenseDesc9.Name = "txtTemplateExpenseDesc9"
        Me.txtTemplateExpenseDesc9.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc9.TabIndex = 21
        '
        'txtTemplateExpenseAmt10
        '
        Me.txtTemplateExpenseAmt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt10.Location = New System.Drawing.Point(891, 290)
        Me.txtTemplateExpenseAmt10.MaxLength = 5
        Me.txtTemplateExpenseAmt10.Name = "txtTemplateExpenseAmt10"
        Me.txtTemplateExpenseAmt10.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt10.TabIndex = 24
        '
        'txtTemplateExpenseAmt8
        '
        Me.txtTemplateExpenseAmt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt8.Location = New System.Drawing.Point(891, 234)
        Me.txtTemplateExpenseAmt8.MaxLength = 5
        Me.txtTemplateExpenseAmt8.Name = "txtTemplateExpenseAmt8"
        Me.txtTemplateExpenseAmt8.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt8.TabIndex = 20
        '
        'txtTemplateExpenseAmt7
        '
        Me.txtTemplateExpenseAmt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt7.Location = New System.Drawing.Point(891, 206)
        Me.txtTemplateExpenseAmt7.MaxLength = 5
        Me.txtTemplateExpenseAmt7.Name = "txtTemplateExpenseAmt7"
        Me.txtTemplateExpenseAmt7.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt7.TabIndex = 18
        '
        'txtTemplateExpenseAmt6
        '
        Me.txtTemplateExpenseAmt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt6.Location = New System.Drawing.Point(891, 178)
        Me.txtTemplateExpenseAmt6.MaxLength = 5
        Me.txtTemplateExpenseAmt6.Name = "txtTemplateExpenseAmt6"
        Me.txtTemplateExpenseAmt6.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt6.TabIndex = 16
        '
        'txtTemplateExpenseAmt5
        '
        Me.txtTemplateExpenseAmt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt5.Location = New System.Drawing.Point(891, 150)
        Me.txtTemplateExpenseAmt5.MaxLength = 5
        Me.txtTemplateExpenseAmt5.Name = "txtTemplateExpenseAmt5"
        Me.txtTemplateExpenseAmt5.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt5.TabIndex = 14
        '
        'txtTemplateExpenseAmt4
        '
        Me.txtTemplateExpenseAmt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt4.Location = New System.Drawing.Point(891, 122)
        Me.txtTemplateExpenseAmt4.MaxLength = 5
        Me.txtTemplateExpenseAmt4.Name = "txtTemplateExpenseAmt4"
        Me.txtTemplateExpenseAmt4.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt4.TabIndex = 12
        '
        'txtTemplateExpenseAmt3
        '
        Me.txtTemplateExpenseAmt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt3.Location = New System.Drawing.Point(891, 94)
        Me.txtTemplateExpenseAmt3.MaxLength = 5
        Me.txtTemplateExpenseAmt3.Name = "txtTemplateExpenseAmt3"
        Me.txtTemplateExpenseAmt3.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt3.TabIndex = 10
        '
        'txtTemplateExpenseDesc10
        '
        Me.txtTemplateExpenseDesc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc10.Location = New System.Drawing.Point(18, 290)
        Me.txtTemplateExpenseDesc10.MaxLength = 50
        Me.txtTemplateExpenseDesc10.Name = "txtTemplateExpenseDesc10"
        Me.txtTemplateExpenseDesc10.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc10.TabIndex = 23
        '
        'txtTemplateExpenseAmt9
        '
        Me.txtTemplateExpenseAmt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt9.Location = New System.Drawing.Point(891, 262)
        Me.txtTemplateExpenseAmt9.MaxLength = 5
        Me.txtTemplateExpenseAmt9.Name = "txtTemplateExpenseAmt9"
        Me.txtTemplateExpenseAmt9.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt9.TabIndex = 22
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(26, 72)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(999, 6)
        Me.PictureBox1.TabIndex = 153
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Green
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtTemplateIncomeDesc1)
        Me.Panel1.Controls.Add(Me.txtTemplateIncomeDesc2)
        Me.Panel1.Controls.Add(Me.txtTemplateIncomeAmt1)
        Me.Panel1.Controls.Add(Me.txtTemplateIncomeAmt2)
        Me.Panel1.Location = New System.Drawing.Point(28, 90)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1004, 100)
        Me.Panel1.TabIndex = 154
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(897, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 23)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Amount:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(14, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(177, 23)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Income Source:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Navy
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt11)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt12)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt13)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc11)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc12)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc13)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc1)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc2)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt1)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt9)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt2)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt10)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc10)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc3)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc4)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt3)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt8)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc9)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt7)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt6)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt5)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseAmt4)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc5)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc6)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc7)
        Me.Panel2.Controls.Add(Me.txtTemplateExpenseDesc8)
        Me.Panel2.Location = New System.Drawing.Point(28, 209)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1004, 414)
        Me.Panel2.TabIndex = 155
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DarkBlue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(897, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 23)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "Amount:"
        '
        'txtTemplateExpenseAmt11
        '
        Me.txtTemplateExpenseAmt11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt11.Location = New System.Drawing.Point(891, 318)
        Me.txtTemplateExpenseAmt11.MaxLength = 5
        Me.txtTemplateExpenseAmt11.Name = "txtTemplateExpenseAmt11"
        Me.txtTemplateExpenseAmt11.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt11.TabIndex = 26
        '
        'txtTemplateExpenseAmt12
        '
        Me.txtTemplateExpenseAmt12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt12.Location = New System.Drawing.Point(891, 346)
        Me.txtTemplateExpenseAmt12.MaxLength = 5
        Me.txtTemplateExpenseAmt12.Name = "txtTemplateExpenseAmt12"
        Me.txtTemplateExpenseAmt12.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt12.TabIndex = 28
        '
        'txtTemplateExpenseAmt13
        '
        Me.txtTemplateExpenseAmt13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt13.Location = New System.Drawing.Point(891, 374)
        Me.txtTemplateExpenseAmt13.MaxLength = 5
        Me.txtTemplateExpenseAmt13.Name = "txtTemplateExpenseAmt13"
        Me.txtTemplateExpenseAmt13.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt13.TabIndex = 30
        '
        'txtTemplateExpenseDesc11
        '
        Me.txtTemplateExpenseDesc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc11.Location = New System.Drawing.Point(18, 318)
        Me.txtTemplateExpenseDesc11.MaxLength = 50
        Me.txtTemplateExpenseDesc11.Name = "txtTemplateExpenseDesc11"
        Me.txtTemplateExpenseDesc11.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc11.TabIndex = 25
        '
        'txtTemplateExpenseDesc12
        '
        Me.txtTemplateExpenseDesc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc12.Location = New System.Drawing.Point(18, 346)
        Me.txtTemplateExpenseDesc12.MaxLength = 50
        Me.txtTemplateExpenseDesc12.Name = "txtTemplateExpenseDesc12"
        Me.txtTemplateExpenseDesc12.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc12.TabIndex = 27
        '
        'txtTemplateExpenseDesc13
        '
        Me.txtTemplateExpenseDesc13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc13.Location = New System.Drawing.Point(18, 374)
        Me.txtTemplateExpenseDesc13.MaxLength = 50
        Me.txtTemplateExpenseDesc13.Name = "txtTemplateExpenseDesc13"
        Me.txtTemplateExpenseDesc13.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc13.TabIndex = 29
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(21, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 23)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Expense Description:"
        '
        'txtTemplateExpenseDesc1
        '
        Me.txtTemplateExpenseDesc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc1.Location = New System.Drawing.Point(18, 38)
        Me.txtTemplateExpenseDesc1.MaxLength = 50
        Me.txtTemplateExpenseDesc1.Name = "txtTemplateExpenseDesc1"
        Me.txtTemplateExpenseDesc1.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc1.TabIndex = 5
        '
        'txtTemplateExpenseDesc2
        '
        Me.txtTemplateExpenseDesc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseDesc2.Location = New System.Drawing.Point(18, 66)
        Me.txtTemplateExpenseDesc2.MaxLength = 50
        Me.txtTemplateExpenseDesc2.Name = "txtTemplateExpenseDesc2"
        Me.txtTemplateExpenseDesc2.Size = New System.Drawing.Size(714, 22)
        Me.txtTemplateExpenseDesc2.TabIndex = 7
        '
        'txtTemplateExpenseAmt1
        '
        Me.txtTemplateExpenseAmt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt1.Location = New System.Drawing.Point(891, 38)
        Me.txtTemplateExpenseAmt1.MaxLength = 5
        Me.txtTemplateExpenseAmt1.Name = "txtTemplateExpenseAmt1"
        Me.txtTemplateExpenseAmt1.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt1.TabIndex = 6
        '
        'txtTemplateExpenseAmt2
        '
        Me.txtTemplateExpenseAmt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemplateExpenseAmt2.Location = New System.Drawing.Point(891, 66)
        Me.txtTemplateExpenseAmt2.MaxLength = 5
        Me.txtTemplateExpenseAmt2.Name = "txtTemplateExpenseAmt2"
        Me.txtTemplateExpenseAmt2.Size = New System.Drawing.Size(87, 22)
        Me.txtTemplateExpenseAmt2.TabIndex = 8
        '
        'ConfigTemplates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1047, 680)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BackButton11)
        Me.Controls.Add(Me.OKButton11)
        Me.Controls.Add(Me.lblPayPeriod)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ConfigTemplates"
        Me.Text = "Configuration of pay period templates"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPayPeriod As System.Windows.Forms.Label
    Friend WithEvents txtTemplateIncomeDesc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateIncomeAmt1 As System.Windows.Forms.TextBox
    Friend WithEvents OKButton11 As System.Windows.Forms.Button
    Friend WithEvents BackButton11 As System.Windows.Forms.Button
    Friend WithEvents txtTemplateIncomeDesc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateIncomeAmt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc5 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc7 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc8 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc9 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt10 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt8 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt7 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt6 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt5 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc10 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt9 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTemplateExpenseDesc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt11 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt12 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseAmt13 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc11 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc12 As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateExpenseDesc13 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
