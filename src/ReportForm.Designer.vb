<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm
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
        Me.lblUser = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimeframeSelection = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CriteriaTypeSelection = New System.Windows.Forms.ComboBox()
        Me.lblStatusTitle = New System.Windows.Forms.Label()
        Me.StatusSelection = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MethodSelection = New System.Windows.Forms.ComboBox()
        Me.lblTypeVerbiage = New System.Windows.Forms.Label()
        Me.txtSearchField = New System.Windows.Forms.TextBox()
        Me.lblFromTag = New System.Windows.Forms.Label()
        Me.lblFromMonthTag = New System.Windows.Forms.Label()
        Me.FromMonthSelection = New System.Windows.Forms.ComboBox()
        Me.lblFromYearTag = New System.Windows.Forms.Label()
        Me.FromYearSelection = New System.Windows.Forms.ComboBox()
        Me.lblThruTag = New System.Windows.Forms.Label()
        Me.lblThruMonthTag = New System.Windows.Forms.Label()
        Me.ThruMonthSelection = New System.Windows.Forms.ComboBox()
        Me.lblThruYearTag = New System.Windows.Forms.Label()
        Me.ThruYearSelection = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.SearchButton14 = New System.Windows.Forms.Button()
        Me.BackButton14 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle1.ForeColor = System.Drawing.Color.Gold
        Me.lblTitle1.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(835, 33)
        Me.lblTitle1.TabIndex = 20
        Me.lblTitle1.Text = "Reporting"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUser
        '
        Me.lblUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.White
        Me.lblUser.Location = New System.Drawing.Point(12, 45)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(835, 23)
        Me.lblUser.TabIndex = 21
        Me.lblUser.Text = "placeholder"
        Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(30, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 23)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Time frame:"
        '
        'TimeframeSelection
        '
        Me.TimeframeSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TimeframeSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeframeSelection.FormattingEnabled = True
        Me.TimeframeSelection.Items.AddRange(New Object() {"Make a selection", "All budget dates", "Past and current months", "Current and future months", "Custom date range"})
        Me.TimeframeSelection.Location = New System.Drawing.Point(170, 88)
        Me.TimeframeSelection.Name = "TimeframeSelection"
        Me.TimeframeSelection.Size = New System.Drawing.Size(300, 24)
        Me.TimeframeSelection.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(30, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 23)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Record type:"
        '
        'CriteriaTypeSelection
        '
        Me.CriteriaTypeSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CriteriaTypeSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CriteriaTypeSelection.FormattingEnabled = True
        Me.CriteriaTypeSelection.Items.AddRange(New Object() {"Make a selection", "Expense record", "Income record"})
        Me.CriteriaTypeSelection.Location = New System.Drawing.Point(170, 123)
        Me.CriteriaTypeSelection.Name = "CriteriaTypeSelection"
        Me.CriteriaTypeSelection.Size = New System.Drawing.Size(300, 24)
        Me.CriteriaTypeSelection.TabIndex = 2
        '
        'lblStatusTitle
        '
        Me.lblStatusTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusTitle.ForeColor = System.Drawing.Color.White
        Me.lblStatusTitle.Location = New System.Drawing.Point(30, 160)
        Me.lblStatusTitle.Name = "lblStatusTitle"
        Me.lblStatusTitle.Size = New System.Drawing.Size(130, 23)
        Me.lblStatusTitle.TabIndex = 26
        Me.lblStatusTitle.Text = "Status:"
        '
        'StatusSelection
        '
        Me.StatusSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusSelection.FormattingEnabled = True
        Me.StatusSelection.Items.AddRange(New Object() {"Make a selection", "Paid only", "All statuses"})
        Me.StatusSelection.Location = New System.Drawing.Point(170, 158)
        Me.StatusSelection.Name = "StatusSelection"
        Me.StatusSelection.Size = New System.Drawing.Size(300, 24)
        Me.StatusSelection.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(30, 195)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 23)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Search method:"
        '
        'MethodSelection
        '
        Me.MethodSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MethodSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MethodSelection.FormattingEnabled = True
        Me.MethodSelection.Items.AddRange(New Object() {"Make a selection", "Description starts with", "Description contains", "Description matches exactly", "All records"})
        Me.MethodSelection.Location = New System.Drawing.Point(170, 193)
        Me.MethodSelection.Name = "MethodSelection"
        Me.MethodSelection.Size = New System.Drawing.Size(300, 24)
        Me.MethodSelection.TabIndex = 4
        '
        'lblTypeVerbiage
        '
        Me.lblTypeVerbiage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeVerbiage.ForeColor = System.Drawing.Color.White
        Me.lblTypeVerbiage.Location = New System.Drawing.Point(30, 230)
        Me.lblTypeVerbiage.Name = "lblTypeVerbiage"
        Me.lblTypeVerbiage.Size = New System.Drawing.Size(130, 23)
        Me.lblTypeVerbiage.TabIndex = 30
        Me.lblTypeVerbiage.Text = "Search text:"
        '
        'txtSearchField
        '
        Me.txtSearchField.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchField.Location = New System.Drawing.Point(170, 228)
        Me.txtSearchField.MaxLength = 60
        Me.txtSearchField.Name = "txtSearchField"
        Me.txtSearchField.Size = New System.Drawing.Size(300, 22)
        Me.txtSearchField.TabIndex = 5
        '
        'lblFromTag
        '
        Me.lblFromTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromTag.ForeColor = System.Drawing.Color.White
        Me.lblFromTag.Location = New System.Drawing.Point(10, 8)
        Me.lblFromTag.Name = "lblFromTag"
        Me.lblFromTag.Size = New System.Drawing.Size(130, 23)
        Me.lblFromTag.TabIndex = 32
        Me.lblFromTag.Text = "From"
        '
        'lblFromMonthTag
        '
        Me.lblFromMonthTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromMonthTag.ForeColor = System.Drawing.Color.White
        Me.lblFromMonthTag.Location = New System.Drawing.Point(10, 38)
        Me.lblFromMonthTag.Name = "lblFromMonthTag"
        Me.lblFromMonthTag.Size = New System.Drawing.Size(60, 23)
        Me.lblFromMonthTag.TabIndex = 33
        Me.lblFromMonthTag.Text = "Month:"
        '
        'FromMonthSelection
        '
        Me.FromMonthSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FromMonthSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromMonthSelection.FormattingEnabled = True
        Me.FromMonthSelection.Items.AddRange(New Object() {"Make a selection", "01-January", "02-February", "03-March", "04-April", "05-May", "06-June", "07-July", "08-August", "09-September", "10-October", "11-November", "12-December"})
        Me.FromMonthSelection.Location = New System.Drawing.Point(80, 36)
        Me.FromMonthSelection.Name = "FromMonthSelection"
        Me.FromMonthSelection.Size = New System.Drawing.Size(200, 24)
        Me.FromMonthSelection.TabIndex = 6
        '
        'lblFromYearTag
        '
        Me.lblFromYearTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromYearTag.ForeColor = System.Drawing.Color.White
        Me.lblFromYearTag.Location = New System.Drawing.Point(10, 68)
        Me.lblFromYearTag.Name = "lblFromYearTag"
        Me.lblFromYearTag.Size = New System.Drawing.Size(60, 23)
        Me.lblFromYearTag.TabIndex = 35
        Me.lblFromYearTag.Text = "Year:"
        '
        'FromYearSelection
        '
        Me.FromYearSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FromYearSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromYearSelection.FormattingEnabled = True
        Me.FromYearSelection.Items.AddRange(New Object() {"Make a selection", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050"})
        Me.FromYearSelection.Location = New System.Drawing.Point(80, 66)
        Me.FromYearSelection.Name = "FromYearSelection"
        Me.FromYearSelection.Size = New System.Drawing.Size(200, 24)
        Me.FromYearSelection.TabIndex = 7
        '
        'lblThruTag
        '
        Me.lblThruTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThruTag.ForeColor = System.Drawing.Color.White
        Me.lblThruTag.Location = New System.Drawing.Point(10, 98)
        Me.lblThruTag.Name = "lblThruTag"
        Me.lblThruTag.Size = New System.Drawing.Size(130, 23)
        Me.lblThruTag.TabIndex = 37
        Me.lblThruTag.Text = "Thru"
        '
        'lblThruMonthTag
        '
        Me.lblThruMonthTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThruMonthTag.ForeColor = System.Drawing.Color.White
        Me.lblThruMonthTag.Location = New System.Drawing.Point(10, 128)
        Me.lblThruMonthTag.Name = "lblThruMonthTag"
        Me.lblThruMonthTag.Size = New System.Drawing.Size(60, 23)
        Me.lblThruMonthTag.TabIndex = 38
        Me.lblThruMonthTag.Text = "Month:"
        '
        'ThruMonthSelection
        '
        Me.ThruMonthSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ThruMonthSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThruMonthSelection.FormattingEnabled = True
        Me.ThruMonthSelection.Items.AddRange(New Object() {"Make a selection", "01-January", "02-February", "03-March", "04-April", "05-May", "06-June", "07-July", "08-August", "09-September", "10-October", "11-November", "12-December"})
        Me.ThruMonthSelection.Location = New System.Drawing.Point(80, 126)
        Me.ThruMonthSelection.Name = "ThruMonthSelection"
        Me.ThruMonthSelection.Size = New System.Drawing.Size(200, 24)
        Me.ThruMonthSelection.TabIndex = 8
        '
        'lblThruYearTag
        '
        Me.lblThruYearTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThruYearTag.ForeColor = System.Drawing.Color.White
        Me.lblThruYearTag.Location = New System.Drawing.Point(10, 158)
        Me.lblThruYearTag.Name = "lblThruYearTag"
        Me.lblThruYearTag.Size = New System.Drawing.Size(60, 23)
        Me.lblThruYearTag.TabIndex = 40
        Me.lblThruYearTag.Text = "Year:"
        '
        'ThruYearSelection
        '
        Me.ThruYearSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ThruYearSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThruYearSelection.FormattingEnabled = True
        Me.ThruYearSelection.Items.AddRange(New Object() {"Make a selection", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050"})
        Me.ThruYearSelection.Location = New System.Drawing.Point(80, 156)
        Me.ThruYearSelection.Name = "ThruYearSelection"
        Me.ThruYearSelection.Size = New System.Drawing.Size(200, 24)
        Me.ThruYearSelection.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblFromTag)
        Me.Panel1.Controls.Add(Me.lblFromMonthTag)
        Me.Panel1.Controls.Add(Me.FromMonthSelection)
        Me.Panel1.Controls.Add(Me.lblFromYearTag)
        Me.Panel1.Controls.Add(Me.FromYearSelection)
        Me.Panel1.Controls.Add(Me.lblThruTag)
        Me.Panel1.Controls.Add(Me.lblThruMonthTag)
        Me.Panel1.Controls.Add(Me.ThruMonthSelection)
        Me.Panel1.Controls.Add(Me.lblThruYearTag)
        Me.Panel1.Controls.Add(Me.ThruYearSelection)
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Location = New System.Drawing.Point(500, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 195)
        Me.Panel1.TabIndex = 40
        Me.Panel1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(500, 88)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(320, 195)
        Me.PictureBox2.TabIndex = 41
        Me.PictureBox2.TabStop = False
        '
        'SearchButton14
        '
        Me.SearchButton14.BackColor = System.Drawing.Color.DarkGreen
        Me.SearchButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton14.ForeColor = System.Drawing.Color.White
        Me.SearchButton14.Location = New System.Drawing.Point(650, 400)
        Me.SearchButton14.Name = "SearchButton14"
        Me.SearchButton14.Size = New System.Drawing.Size(75, 34)
        Me.SearchButton14.TabIndex = 10
        Me.SearchButton14.Text = "Search"
        Me.SearchButton14.UseVisualStyleBackColor = False
        '
        'BackButton14
        '
        Me.BackButton14.BackColor = System.Drawing.Color.Maroon
        Me.BackButton14.CausesValidation = False
        Me.BackButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton14.ForeColor = System.Drawing.Color.White
        Me.BackButton14.Location = New System.Drawing.Point(741, 400)
        Me.BackButton14.Name = "BackButton14"
        Me.BackButton14.Size = New System.Drawing.Size(75, 34)
        Me.BackButton14.TabIndex = 11
        Me.BackButton14.Text = "Back"
        Me.BackButton14.UseVisualStyleBackColor = False
        '
        'ReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(859, 450)
        Me.Controls.Add(Me.BackButton14)
        Me.Controls.Add(Me.SearchButton14)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtSearchField)
        Me.Controls.Add(Me.lblTypeVerbiage)
        Me.Controls.Add(Me.MethodSelection)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StatusSelection)
        Me.Controls.Add(Me.lblStatusTitle)
        Me.Controls.Add(Me.CriteriaTypeSelection)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TimeframeSelection)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblTitle1)
        Me.Name = "ReportForm"
        Me.Text = "Reporting"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimeframeSelection As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CriteriaTypeSelection As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatusTitle As System.Windows.Forms.Label
    Friend WithEvents StatusSelection As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MethodSelection As System.Windows.Forms.ComboBox
    Friend WithEvents lblTypeVerbiage As System.Windows.Forms.Label
    Friend WithEvents txtSearchField As System.Windows.Forms.TextBox
    Friend WithEvents lblFromTag As System.Windows.Forms.Label
    Friend WithEvents lblFromMonthTag As System.Windows.Forms.Label
    Friend WithEvents FromMonthSelection As System.Windows.Forms.ComboBox
    Friend WithEvents lblFromYearTag As System.Windows.Forms.Label
    Friend WithEvents FromYearSelection As System.Windows.Forms.ComboBox
    Friend WithEvents lblThruTag As System.Windows.Forms.Label
    Friend WithEvents lblThruMonthTag As System.Windows.Forms.Label
    Friend WithEvents ThruMonthSelection As System.Windows.Forms.ComboBox
    Friend WithEvents lblThruYearTag As System.Windows.Forms.Label
    Friend WithEvents ThruYearSelection As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SearchButton14 As System.Windows.Forms.Button
    Friend WithEvents BackButton14 As System.Windows.Forms.Button
End Class
