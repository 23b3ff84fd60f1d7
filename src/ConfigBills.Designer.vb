<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigBills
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigBills))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtRecurringBill1 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt1 = New System.Windows.Forms.TextBox()
        Me.cbxBill1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OKButton8 = New System.Windows.Forms.Button()
        Me.BackButton8 = New System.Windows.Forms.Button()
        Me.txtRecurringBill3 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill2 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt3 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt2 = New System.Windows.Forms.TextBox()
        Me.cbxBill3 = New System.Windows.Forms.CheckBox()
        Me.cbxBill2 = New System.Windows.Forms.CheckBox()
        Me.txtRecurringBill8 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill9 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill10 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill11 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill12 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill13 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill14 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill7 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill6 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill5 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill4 = New System.Windows.Forms.TextBox()
        Me.txtRecurringBill15 = New System.Windows.Forms.TextBox()
        Me.txtNewBillAmt = New System.Windows.Forms.TextBox()
        Me.txtBillAmt14 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt13 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt12 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt11 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt10 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt9 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt8 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt7 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt6 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt5 = New System.Windows.Forms.TextBox()
        Me.txtBillAmt4 = New System.Windows.Forms.TextBox()
        Me.cbxBill8 = New System.Windows.Forms.CheckBox()
        Me.cbxBill7 = New System.Windows.Forms.CheckBox()
        Me.cbxBill6 = New System.Windows.Forms.CheckBox()
        Me.cbxBill5 = New System.Windows.Forms.CheckBox()
        Me.cbxBill4 = New System.Windows.Forms.CheckBox()
        Me.cbxBill12 = New System.Windows.Forms.CheckBox()
        Me.cbxBill11 = New System.Windows.Forms.CheckBox()
        Me.cbxBill10 = New System.Windows.Forms.CheckBox()
        Me.cbxBill9 = New System.Windows.Forms.CheckBox()
        Me.cbxBill15 = New System.Windows.Forms.CheckBox()
        Me.cbxBill14 = New System.Windows.Forms.CheckBox()
        Me.cbxBill13 = New System.Windows.Forms.CheckBox()
        Me.pboxBlackLine = New System.Windows.Forms.PictureBox()
        Me.txtNewBillDescription = New System.Windows.Forms.TextBox()
        Me.txtBillAmt15 = New System.Windows.Forms.TextBox()
        Me.lblAddThis = New System.Windows.Forms.Label()
        Me.lblNorecords = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.pboxBlackLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Configuration of recurring bills"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUserName
        '
        Me.lblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.ForeColor = System.Drawing.Color.White
        Me.lblUserName.Location = New System.Drawing.Point(17, 41)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(1009, 23)
        Me.lblUserName.TabIndex = 17
        Me.lblUserName.Text = "placeholder"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRecurringBill1
        '
        Me.txtRecurringBill1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill1.Location = New System.Drawing.Point(26, 96)
        Me.txtRecurringBill1.MaxLength = 50
        Me.txtRecurringBill1.Name = "txtRecurringBill1"
        Me.txtRecurringBill1.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill1.TabIndex = 1
        '
        'txtBillAmt1
        '
        Me.txtBillAmt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt1.Location = New System.Drawing.Point(796, 96)
        Me.txtBillAmt1.MaxLength = 5
        Me.txtBillAmt1.Name = "txtBillAmt1"
        Me.txtBillAmt1.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt1.TabIndex = 2
        '
        'cbxBill1
        '
        Me.cbxBill1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill1.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill1.Location = New System.Drawing.Point(973, 101)
        Me.cbxBill1.Name = "cbxBill1"
        Me.cbxBill1.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill1.TabIndex = 3
        Me.cbxBill1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(23, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 23)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "Recurring bill:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(810, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 23)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "Amount:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(953, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 23)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "Delete?"
        '
        'OKButton8
        '
        Me.OKButton8.BackColor = System.Drawing.Color.DarkGreen
        Me.OKButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton8.ForeColor = System.Drawing.Color.White
        Me.OKButton8.Location = New System.Drawing.Point(870, 626)
        Me.OKButton8.Name = "OKButton8"
        Me.OKButton8.Size = New System.Drawing.Size(75, 32)
        Me.OKButton8.TabIndex = 50
        Me.OKButton8.Text = "OK"
        Me.OKButton8.UseVisualStyleBackColor = False
        '
        'BackButton8
        '
        Me.BackButton8.BackColor = System.Drawing.Color.Maroon
        Me.BackButton8.CausesValidation = False
        Me.BackButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton8.ForeColor = System.Drawing.Color.White
        Me.BackButton8.Location = New System.Drawing.Point(960, 626)
        Me.BackButton8.Name = "BackButton8"
        Me.BackButton8.Size = New System.Drawing.Size(75, 34)
        Me.BackButton8.TabIndex = 51
        Me.BackButton8.Text = "Back"
        Me.BackButton8.UseVisualStyleBackColor = False
        '
        'txtRecurringBill3
        '
        Me.txtRecurringBill3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill3.Location = New System.Drawing.Point(26, 152)
        Me.txtRecurringBill3.MaxLength = 50
        Me.txtRecurringBill3.Name = "txtRecurringBill3"
        Me.txtRecurringBill3.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill3.TabIndex = 7
        '
        'txtRecurringBill2
        '
        Me.txtRecurringBill2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill2.Location = New System.Drawing.Point(26, 124)
        Me.txtRecurringBill2.MaxLength = 50
        Me.txtRecurringBill2.Name = "txtRecurringBill2"
        Me.txtRecurringBill2.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill2.TabIndex = 4
        '
        'txtBillAmt3
        '
        Me.txtBillAmt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt3.Location = New System.Drawing.Point(796, 152)
        Me.txtBillAmt3.MaxLength = 5
        Me.txtBillAmt3.Name = "txtBillAmt3"
        Me.txtBillAmt3.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt3.TabIndex = 8
        '
        'txtBillAmt2
        '
        Me.txtBillAmt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt2.Location = New System.Drawing.Point(796, 124)
        Me.txtBillAmt2.MaxLength = 5
        Me.txtBillAmt2.Name = "txtBillAmt2"
        Me.txtBillAmt2.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt2.TabIndex = 5
        '
        'cbxBill3
        '
        Me.cbxBill3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill3.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill3.Location = New System.Drawing.Point(973, 157)
        Me.cbxBill3.Name = "cbxBill3"
        Me.cbxBill3.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill3.TabIndex = 9
        Me.cbxBill3.UseVisualStyleBackColor = True
        '
        'cbxBill2
        '
        Me.cbxBill2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill2.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill2.Location = New System.Drawing.Point(973, 129)
        Me.cbxBill2.Name = "cbxBill2"
        Me.cbxBill2.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill2.TabIndex = 6
        Me.cbxBill2.UseVisualStyleBackColor = True
        '
        'txtRecurringBill8
        '
        Me.txtRecurringBill8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill8.Location = New System.Drawing.Point(26, 292)
        Me.txtRecurringBill8.MaxLength = 50
        Me.txtRecurringBill8.Name = "txtRecurringBill8"
        Me.txtRecurringBill8.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill8.TabIndex = 22
        '
        'txtRecurringBill9
        '
        Me.txtRecurringBill9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill9.Location = New System.Drawing.Point(26, 320)
        Me.txtRecurringBill9.MaxLength = 50
        Me.txtRecurringBill9.Name = "txtRecurringBill9"
        Me.txtRecurringBill9.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill9.TabIndex = 25
        '
        'txtRecurringBill10
        '
        Me.txtRecurringBill10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill10.Location = New System.Drawing.Point(26, 348)
        Me.txtRecurringBill10.MaxLength = 50
        Me.txtRecurringBill10.Name = "txtRecurringBill10"
        Me.txtRecurringBill10.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill10.TabIndex = 28
        '
        'txtRecurringBill11
        '
        Me.txtRecurringBill11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill11.Location = New System.Drawing.Point(26, 376)
        Me.txtRecurringBill11.MaxLength = 50
        Me.txtRecurringBill11.Name = "txtRecurringBill11"
        Me.txtRecurringBill11.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill11.TabIndex = 31
        '
        'txtRecurringBill12
        '
        Me.txtRecurringBill12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill12.Location = New System.Drawing.Point(26, 404)
        Me.txtRecurringBill12.MaxLength = 50
        Me.txtRecurringBill12.Name = "txtRecurringBill12"
        Me.txtRecurringBill12.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill12.TabIndex = 34
        '
        'txtRecurringBill13
        '
        Me.txtRecurringBill13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill13.Location = New System.Drawing.Point(26, 432)
        Me.txtRecurringBill13.MaxLength = 50
        Me.txtRecurringBill13.Name = "txtRecurringBill13"
        Me.txtRecurringBill13.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill13.TabIndex = 37
        '
        'txtRecurringBill14
        '
        Me.txtRecurringBill14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill14.Location = New System.Drawing.Point(26, 460)
        Me.txtRecurringBill14.MaxLength = 50
        Me.txtRecurringBill14.Name = "txtRecurringBill14"
        Me.txtRecurringBill14.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill14.TabIndex = 40
        '
        'txtRecurringBill7
        '
        Me.txtRecurringBill7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill7.Location = New System.Drawing.Point(26, 264)
        Me.txtRecurringBill7.MaxLength = 50
        Me.txtRecurringBill7.Name = "txtRecurringBill7"
        Me.txtRecurringBill7.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill7.TabIndex = 19
        '
        'txtRecurringBill6
        '
        Me.txtRecurringBill6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill6.Location = New System.Drawing.Point(26, 236)
        Me.txtRecurringBill6.MaxLength = 50
        Me.txtRecurringBill6.Name = "txtRecurringBill6"
        Me.txtRecurringBill6.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill6.TabIndex = 16
        '
        'txtRecurringBill5
        '
        Me.txtRecurringBill5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill5.Location = New System.Drawing.Point(26, 208)
        Me.txtRecurringBill5.MaxLength = 50
        Me.txtRecurringBill5.Name = "txtRecurringBill5"
        Me.txtRecurringBill5.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill5.TabIndex = 13
        '
        'txtRecurringBill4
        '
        Me.txtRecurringBill4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill4.Location = New System.Drawing.Point(26, 180)
        Me.txtRecurringBill4.MaxLength = 50
        Me.txtRecurringBill4.Name = "txtRecurringBill4"
        Me.txtRecurringBill4.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill4.TabIndex = 10
        '
        'txtRecurringBill15
        '
        Me.txtRecurringBill15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurringBill15.Location = New System.Drawing.Point(27, 488)
        Me.txtRecurringBill15.MaxLength = 50
        Me.txtRecurringBill15.Name = "txtRecurringBill15"
        Me.txtRecurringBill15.Size = New System.Drawing.Size(714, 22)
        Me.txtRecurringBill15.TabIndex = 43
        '
        'txtNewBillAmt
        '
        Me.txtNewBillAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewBillAmt.Location = New System.Drawing.Point(796, 570)
        Me.txtNewBillAmt.MaxLength = 5
        Me.txtNewBillAmt.Name = "txtNewBillAmt"
        Me.txtNewBillAmt.Size = New System.Drawing.Size(87, 22)
        Me.txtNewBillAmt.TabIndex = 47
        '
        'txtBillAmt14
        '
        Me.txtBillAmt14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt14.Location = New System.Drawing.Point(796, 460)
        Me.txtBillAmt14.MaxLength = 5
        Me.txtBillAmt14.Name = "txtBillAmt14"
        Me.txtBillAmt14.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt14.TabIndex = 41
        '
        'txtBillAmt13
        '
        Me.txtBillAmt13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt13.Location = New System.Drawing.Point(796, 432)
        Me.txtBillAmt13.MaxLength = 5
        Me.txtBillAmt13.Name = "txtBillAmt13"
        Me.txtBillAmt13.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt13.TabIndex = 38
        '
        'txtBillAmt12
        '
        Me.txtBillAmt12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt12.Location = New System.Drawing.Point(796, 404)
        Me.txtBillAmt12.MaxLength = 5
        Me.txtBillAmt12.Name = "txtBillAmt12"
        Me.txtBillAmt12.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt12.TabIndex = 35
        '
        'txtBillAmt11
        '
        Me.txtBillAmt11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt11.Location = New System.Drawing.Point(796, 376)
        Me.txtBillAmt11.MaxLength = 5
        Me.txtBillAmt11.Name = "txtBillAmt11"
        Me.txtBillAmt11.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt11.TabIndex = 32
        '
        'txtBillAmt10
        '
        Me.txtBillAmt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt10.Location = New System.Drawing.Point(796, 348)
        Me.txtBillAmt10.MaxLength = 5
        Me.txtBillAmt10.Name = "txtBillAmt10"
        Me.txtBillAmt10.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt10.TabIndex = 29
        '
        'txtBillAmt9
        '
        Me.txtBillAmt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt9.Location = New System.Drawing.Point(796, 320)
        Me.txtBillAmt9.MaxLength = 5
        Me.txtBillAmt9.Name = "txtBillAmt9"
        Me.txtBillAmt9.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt9.TabIndex = 26
        '
        'txtBillAmt8
        '
        Me.txtBillAmt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt8.Location = New System.Drawing.Point(796, 292)
        Me.txtBillAmt8.MaxLength = 5
        Me.txtBillAmt8.Name = "txtBillAmt8"
        Me.txtBillAmt8.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt8.TabIndex = 23
        '
        'txtBillAmt7
        '
        Me.txtBillAmt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt7.Location = New System.Drawing.Point(796, 264)
        Me.txtBillAmt7.MaxLength = 5
        Me.txtBillAmt7.Name = "txtBillAmt7"
        Me.txtBillAmt7.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt7.TabIndex = 20
        '
        'txtBillAmt6
        '
        Me.txtBillAmt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt6.Location = New System.Drawing.Point(796, 236)
        Me.txtBillAmt6.MaxLength = 5
        Me.txtBillAmt6.Name = "txtBillAmt6"
        Me.txtBillAmt6.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt6.TabIndex = 17
        '
        'txtBillAmt5
        '
        Me.txtBillAmt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt5.Location = New System.Drawing.Point(796, 208)
        Me.txtBillAmt5.MaxLength = 5
        Me.txtBillAmt5.Name = "txtBillAmt5"
        Me.txtBillAmt5.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt5.TabIndex = 14
        '
        'txtBillAmt4
        '
        Me.txtBillAmt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt4.Location = New System.Drawing.Point(796, 180)
        Me.txtBillAmt4.MaxLength = 5
        Me.txtBillAmt4.Name = "txtBillAmt4"
        Me.txtBillAmt4.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt4.TabIndex = 11
        '
        'cbxBill8
        '
        Me.cbxBill8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill8.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill8.Location = New System.Drawing.Point(973, 297)
        Me.cbxBill8.Name = "cbxBill8"
        Me.cbxBill8.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill8.TabIndex = 24
        Me.cbxBill8.UseVisualStyleBackColor = True
        '
        'cbxBill7
        '
        Me.cbxBill7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill7.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill7.Location = New System.Drawing.Point(973, 269)
        Me.cbxBill7.Name = "cbxBill7"
        Me.cbxBill7.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill7.TabIndex = 21
        Me.cbxBill7.UseVisualStyleBackColor = True
        '
        'cbxBill6
        '
        Me.cbxBill6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill6.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill6.Location = New System.Drawing.Point(973, 241)
        Me.cbxBill6.Name = "cbxBill6"
        Me.cbxBill6.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill6.TabIndex = 18
        Me.cbxBill6.UseVisualStyleBackColor = True
        '
        'cbxBill5
        '
        Me.cbxBill5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill5.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill5.Location = New System.Drawing.Point(973, 213)
        Me.cbxBill5.Name = "cbxBill5"
        Me.cbxBill5.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill5.TabIndex = 15
        Me.cbxBill5.UseVisualStyleBackColor = True
        '
        'cbxBill4
        '
        Me.cbxBill4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill4.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill4.Location = New System.Drawing.Point(973, 187)
        Me.cbxBill4.Name = "cbxBill4"
        Me.cbxBill4.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill4.TabIndex = 12
        Me.cbxBill4.UseVisualStyleBackColor = True
        '
        'cbxBill12
        '
        Me.cbxBill12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill12.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill12.Location = New System.Drawing.Point(973, 409)
        Me.cbxBill12.Name = "cbxBill12"
        Me.cbxBill12.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill12.TabIndex = 36
        Me.cbxBill12.UseVisualStyleBackColor = True
        '
        'cbxBill11
        '
        Me.cbxBill11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill11.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill11.Location = New System.Drawing.Point(973, 381)
        Me.cbxBill11.Name = "cbxBill11"
        Me.cbxBill11.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill11.TabIndex = 33
        Me.cbxBill11.UseVisualStyleBackColor = True
        '
        'cbxBill10
        '
        Me.cbxBill10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill10.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill10.Location = New System.Drawing.Point(973, 353)
        Me.cbxBill10.Name = "cbxBill10"
        Me.cbxBill10.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill10.TabIndex = 30
        Me.cbxBill10.UseVisualStyleBackColor = True
        '
        'cbxBill9
        '
        Me.cbxBill9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill9.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill9.Location = New System.Drawing.Point(973, 325)
        Me.cbxBill9.Name = "cbxBill9"
        Me.cbxBill9.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill9.TabIndex = 27
        Me.cbxBill9.UseVisualStyleBackColor = True
        '
        'cbxBill15
        '
        Me.cbxBill15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill15.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill15.Location = New System.Drawing.Point(973, 493)
        Me.cbxBill15.Name = "cbxBill15"
        Me.cbxBill15.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill15.TabIndex = 45
        Me.cbxBill15.UseVisualStyleBackColor = True
        '
        'cbxBill14
        '
        Me.cbxBill14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill14.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill14.Location = New System.Drawing.Point(973, 465)
        Me.cbxBill14.Name = "cbxBill14"
        Me.cbxBill14.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill14.TabIndex = 42
        Me.cbxBill14.UseVisualStyleBackColor = True
        '
        'cbxBill13
        '
        Me.cbxBill13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxBill13.ForeColor = System.Drawing.Color.Yellow
        Me.cbxBill13.Location = New System.Drawing.Point(973, 437)
        Me.cbxBill13.Name = "cbxBill13"
        Me.cbxBill13.Size = New System.Drawing.Size(15, 14)
        Me.cbxBill13.TabIndex = 39
        Me.cbxBill13.UseVisualStyleBackColor = True
        '
        'pboxBlackLine
        '
        Me.pboxBlackLine.Image = CType(resources.GetObject("pboxBlackLine.Image"), System.Drawing.Image)
        Me.pboxBlackLine.Location = New System.Drawing.Point(27, 531)
        Me.pboxBlackLine.Name = "pboxBlackLine"
        Me.pboxBlackLine.Size = New System.Drawing.Size(999, 6)
        Me.pboxBlackLine.TabIndex = 148
        Me.pboxBlackLine.TabStop = False
        '
        'txtNewBillDescription
        '
        Me.txtNewBillDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewBillDescription.Location = New System.Drawing.Point(27, 570)
        Me.txtNewBillDescription.MaxLength = 50
        Me.txtNewBillDescription.Name = "txtNewBillDescription"
        Me.txtNewBillDescription.Size = New System.Drawing.Size(714, 22)
        Me.txtNewBillDescription.TabIndex = 46
        '
        'txtBillAmt15
        '
        Me.txtBillAmt15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillAmt15.Location = New System.Drawing.Point(796, 488)
        Me.txtBillAmt15.MaxLength = 5
        Me.txtBillAmt15.Name = "txtBillAmt15"
        Me.txtBillAmt15.Size = New System.Drawing.Size(87, 22)
        Me.txtBillAmt15.TabIndex = 44
        '
        'lblAddThis
        '
        Me.lblAddThis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddThis.ForeColor = System.Drawing.Color.Gold
        Me.lblAddThis.Location = New System.Drawing.Point(25, 547)
        Me.lblAddThis.Name = "lblAddThis"
        Me.lblAddThis.Size = New System.Drawing.Size(120, 23)
        Me.lblAddThis.TabIndex = 151
        Me.lblAddThis.Text = "Add this:"
        '
        'lblNorecords
        '
        Me.lblNorecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNorecords.ForeColor = System.Drawing.Color.Gold
        Me.lblNorecords.Location = New System.Drawing.Point(25, 626)
        Me.lblNorecords.Name = "lblNorecords"
        Me.lblNorecords.Size = New System.Drawing.Size(826, 23)
        Me.lblNorecords.TabIndex = 152
        Me.lblNorecords.Text = "Placeholder"
        Me.lblNorecords.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(26, 86)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(999, 6)
        Me.PictureBox1.TabIndex = 153
        Me.PictureBox1.TabStop = False
        '
        'ConfigBills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(1047, 672)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblNorecords)
        Me.Controls.Add(Me.lblAddThis)
        Me.Controls.Add(Me.txtBillAmt15)
        Me.Controls.Add(Me.txtNewBillDescription)
        Me.Controls.Add(Me.pboxBlackLine)
        Me.Controls.Add(Me.cbxBill13)
        Me.Controls.Add(Me.cbxBill14)
        Me.Controls.Add(Me.cbxBill15)
        Me.Controls.Add(Me.cbxBill9)
        Me.Controls.Add(Me.cbxBill10)
        Me.Controls.Add(Me.cbxBill11)
        Me.Controls.Add(Me.cbxBill12)
        Me.Controls.Add(Me.cbxBill4)
        Me.Controls.Add(Me.cbxBill5)
        Me.Controls.Add(Me.cbxBill6)
        Me.Controls.Add(Me.cbxBill7)
        Me.Controls.Add(Me.cbxBill8)
        Me.Controls.Add(Me.txtBillAmt4)
        Me.Controls.Add(Me.txtBillAmt5)
        Me.Controls.Add(Me.txtBillAmt6)
        Me.Controls.Add(Me.txtBillAmt7)
        Me.Controls.Add(Me.txtBillAmt8)
        Me.Controls.Add(Me.txtBillAmt9)
        Me.Controls.Add(Me.txtBillAmt10)
        Me.Controls.Add(Me.txtBillAmt11)
        Me.Controls.Add(Me.txtBillAmt12)
        Me.Controls.Add(Me.txtBillAmt13)
        Me.Controls.Add(Me.txtBillAmt14)
        Me.Controls.Add(Me.txtNewBillAmt)
        Me.Controls.Add(Me.txtRecurringBill15)
        Me.Controls.Add(Me.txtRecurringBill4)
        Me.Controls.Add(Me.txtRecurringBill5)
        Me.Controls.Add(Me.txtRecurringBill6)
        Me.Controls.Add(Me.txtRecurringBill7)
        Me.Controls.Add(Me.txtRecurringBill14)
        Me.Controls.Add(Me.txtRecurringBill13)
        Me.Controls.Add(Me.txtRecurringBill12)
        Me.Controls.Add(Me.txtRecurringBill11)
        Me.Controls.Add(Me.txtRecurringBill10)
        Me.Controls.Add(Me.txtRecurringBill9)
        Me.Controls.Add(Me.txtRecurringBill8)
        Me.Controls.Add(Me.cbxBill2)
        Me.Controls.Add(Me.cbxBill3)
        Me.Controls.Add(Me.txtBillAmt2)
        Me.Controls.Add(Me.txtBillAmt3)
        Me.Controls.Add(Me.txtRecurringBill2)
        Me.Controls.Add(Me.txtRecurringBill3)
        Me.Controls.Add(Me.BackButton8)
        Me.Controls.Add(Me.OKButton8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbxBill1)
        Me.Controls.Add(Me.txtBillAmt1)
        Me.Controls.Add(Me.txtRecurringBill1)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ConfigBills"
        Me.Text = "Configuration of recurring bills"
        CType(Me.pboxBlackLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtRecurringBill1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt1 As System.Windows.Forms.TextBox
    Friend WithEvents cbxBill1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OKButton8 As System.Windows.Forms.Button
    Friend WithEvents BackButton8 As System.Windows.Forms.Button
    Friend WithEvents txtRecurringBill3 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt2 As System.Windows.Forms.TextBox
    Friend WithEvents cbxBill3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtRecurringBill8 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill9 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill10 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill11 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill12 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill13 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill14 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill7 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill6 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill5 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill4 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecurringBill15 As System.Windows.Forms.TextBox
    Friend WithEvents txtNewBillAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt14 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt13 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt12 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt11 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt10 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt9 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt8 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt7 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt6 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt5 As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt4 As System.Windows.Forms.TextBox
    Friend WithEvents cbxBill8 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill7 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill6 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill12 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill11 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill10 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill9 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill15 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill14 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxBill13 As System.Windows.Forms.CheckBox
    Friend WithEvents pboxBlackLine As System.Windows.Forms.PictureBox
    Friend WithEvents txtNewBillDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtBillAmt15 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddThis As System.Windows.Forms.Label
    Friend WithEvents lblNorecords As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
