' Loads one user's budget template for the selected pay period from a Jet OLE DB database into
' thirteen expense lines and two income lines, lets the user edit them, and writes them back on
' OK. The load handler blanks the two shared arrays, reads rows flagged 'E' and 'I' in description
' order, and copies them into the text boxes. The OK handler copies the boxes back into the same
' arrays and runs format and pairing checks that stop at the first failure. It then deletes every
' template row for the user and pay period, inserts one row per filled line, and rebuilds the form
' by calling the load handler. Both handlers take the user, pay period and database path from
' globals on mainform.
Imports System.Data.OleDb


Public Class ConfigTemplates
    ''' <summary>
    ''' Next free array row while the load handler reads expense rows; it starts at 1 and ends one
    ''' past the last row read.
    ''' </summary>
    Private TemplateExpensesIndex As Integer
    Private TemplateIncomeIndex As Integer
    ''' <summary>
    ''' Bounds are inclusive, so each array has rows 0–200 and columns 0–3. Column 0 holds the
    ''' description and column 1 the amount, both as text. Row 0 and columns 2–3 are never read.
    ''' Only rows 1–13 here, and rows 1–2 of the income array, reach text boxes or the database.
    ''' </summary>
    Dim TemplateExpensesArray(200, 3) 'THIS IS MORE THAN THE INITIAL 13+3 TO HANDLE FUTURE 
    Dim TemplateIncomeArray(200, 3) 'SAME AS ABOVE
    ''' <summary>
    ''' Close does not end this handler, so the lines after it still run and bring ConfigForm back.
    ''' Edits not saved with OK are lost.
    ''' </summary>
    Private Sub BackButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton11.Click

        Me.Close()
        ConfigForm.lblHomoSapien.Text = mainform.GlobalSelectedUserName
        ConfigForm.Show()
        ConfigForm.Focus()
    End Sub

    Private Sub txtTemplateExpenseAmt5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemplateExpenseAmt5.TextChanged

    End Sub

    ''' <summary>
    ''' Order matters: every check runs before anything is deleted, so a failed check returns with
    ''' the stored template untouched. The database is rewritten only when at least one field passed
    ''' its format check.
    ''' </summary>
    Private Sub OKButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton11.Click

        Dim TemplateExpenseAmt As String
        Dim TemplateExpenseDesc As String
        Dim TemplateIncomeAmt As String
        Dim TemplateIncomeDesc As String
        Dim EditOK As String
        Dim FormatIt As String
        ' Becomes "Y" once any description or amount passes its format check. If every box is
        ' blank, no check runs and the flag stays "N". Pressing OK with all boxes cleared then
        ' deletes nothing and leaves the stored rows as they were.
        Dim RecordExists As String = "N"

        ' Text is copied untrimmed. The checks trim their own copies, but the insert later stores
        ' these raw values.
        TemplateExpensesArray(1, 0) = txtTemplateExpenseDesc1.Text
        TemplateExpensesArray(1, 1) = txtTemplateExpenseAmt1.Text
        TemplateExpensesArray(2, 0) = txtTemplateExpenseDesc2.Text
        TemplateExpensesArray(2, 1) = txtTemplateExpenseAmt2.Text
        TemplateExpensesArray(3, 0) = txtTemplateExpenseDesc3.Text
        TemplateExpensesArray(3, 1) = txtTemplateExpenseAmt3.Text
        TemplateExpensesArray(4, 0) = txtTemplateExpenseDesc4.Text
        TemplateExpensesArray(4, 1) = txtTemplateExpenseAmt4.Text
        TemplateExpensesArray(5, 0) = txtTemplateExpenseDesc5.Text
        TemplateExpensesArray(5, 1) = txtTemplateExpenseAmt5.Text
        TemplateExpensesArray(6, 0) = txtTemplateExpenseDesc6.Text
        TemplateExpensesArray(6, 1) = txtTemplateExpenseAmt6.Text
        TemplateExpensesArray(7, 0) = txtTemplateExpenseDesc7.Text
        TemplateExpensesArray(7, 1) = txtTemplateExpenseAmt7.Text
        TemplateExpensesArray(8, 0) = txtTemplateExpenseDesc8.Text
        TemplateExpensesArray(8, 1) = txtTemplateExpenseAmt8.Text
        TemplateExpensesArray(9, 0) = txtTemplateExpenseDesc9.Text
        TemplateExpensesArray(9, 1) = txtTemplateExpenseAmt9.Text
        TemplateExpensesArray(10, 0) = txtTemplateExpenseDesc10.Text
        TemplateExpensesArray(10, 1) = txtTemplateExpenseAmt10.Text
        TemplateExpensesArray(11, 0) = txtTemplateExpenseDesc11.Text
        TemplateExpensesArray(11, 1) = txtTemplateExpenseAmt11.Text
        TemplateExpensesArray(12, 0) = txtTemplateExpenseDesc12.Text
        TemplateExpensesArray(12, 1) = txtTemplateExpenseAmt12.Text
        TemplateExpensesArray(13, 0) = txtTemplateExpenseDesc13.Text
        TemplateExpensesArray(13, 1) = txtTemplateExpenseAmt13.Text

        TemplateIncomeArray(1, 0) = txtTemplateIncomeDesc1.Text
        TemplateIncomeArray(1, 1) = txtTemplateIncomeAmt1.Text
        TemplateIncomeArray(2, 0) = txtTemplateIncomeDesc2.Text
        TemplateIncomeArray(2, 1) = txtTemplateIncomeAmt2.Text

        'EXPENSE DESCRS PROPERLY FORMATTED?
        For i As Integer = 1 To 13
            TemplateExpenseDesc = Trim$(TemplateExpensesArray(i, 0))
            If Len(TemplateExpenseDesc) > 0 Then
                ' Blank lines are skipped, so empty rows are never errors. Any result other than
                ' "Y" counts as a failure, and the Return stops at the first bad line.
                EditOK = ZFunctions.AllPurposeEdit(TemplateExpenseDesc, 3, 60, "Y", "Y", " !&#$()-_.,/?'")
                If EditOK <> "Y" Then
                    MsgBox(TemplateExpenseDesc & " is too short or contains invalid characters")
                    Return
                Else
                    RecordExists = "Y"
                End If
            End If
        Next

        For i As Integer = 1 To 13
            TemplateExpenseAmt = Trim$(TemplateExpensesArray(i, 1))
            If Len(TemplateExpenseAmt) > 0 Then
                ' Amounts go through the same routine with a different argument set and an empty
                ' list of extra characters. The message names the line by its description, which
                ' may be blank here.
                EditOK = ZFunctions.AllPurposeEdit(TemplateExpenseAmt, 1, 5, "N", "Y", "")
                If EditOK <> "Y" Then
                    MsgBox("Invalid Template expense amount for " & TemplateExpensesArray(i, 0))
                    Return
                Else
                    RecordExists = "Y"
                End If
            End If
        Next

        'INCOME DESCRS PROPERLY FORMATTED?
        For i As Integer = 1 To 2
            TemplateIncomeDesc = Trim$(TemplateIncomeArray(i, 0))
            If Len(TemplateIncomeDesc) > 0 Then
                EditOK = ZFunctions.AllPurposeEdit(TemplateIncomeDesc, 3, 60, "Y", "Y", " !&#$()-_.,/?'")
                If EditOK <> "Y" Then
                    MsgBox(TemplateIncomeDesc & " is too short or contains invalid characters")
                    Return
                Else
                    RecordExists = "Y"
                End If
            End If
        Next

        'INCOME AMOUNTS PROPERLY FORMATTED?
        For i As Integer = 1 To 2
            TemplateIncomeAmt = Trim$(TemplateIncomeArray(i, 1))
            If Len(TemplateIncomeAmt) > 0 Then
                EditOK = ZFunctions.AllPurposeEdit(TemplateIncomeAmt, 1, 5, "N", "Y", "")
                If EditOK <> "Y" Then
                    MsgBox("Invalid Template income amount for " & TemplateIncomeArray(i, 0))
                    Return
                Else
                    RecordExists = "Y"
                End If
            End If
        Next

        'EXPENSE DESCRS PRESENT FOR EXPENSE AMTS?
        For i As Integer = 1 To 13
            ' The format passes accept a filled field on its own, so these passes reject
            ' half-filled lines. This one catches a description with no amount.
            TemplateExpenseDesc = Trim$(TemplateExpensesArray(i, 0))
            If Len(TemplateExpenseDesc) > 0 Then
                TemplateExpenseAmt = Trim$(TemplateExpensesArray(i, 1))
                If Len(TemplateExpenseAmt) < 1 Then
                    MsgBox("Missing Template expense amount for " & TemplateExpensesArray(i, 0))
                    Return
                End If
            End If
        Next

        'EXPENSE AMTS PRESENT FOR EXPENSE DESCR?
        For i As Integer = 1 To 13
            TemplateExpenseAmt = Trim$(TemplateExpensesArray(i, 1))
            If Len(TemplateExpenseAmt) > 0 Then
                TemplateExpenseDesc = Trim$(TemplateExpensesArray(i, 0))
                If Len(TemplateExpenseDesc) < 1 Then
                    FormatIt = FormatCurrency(TemplateExpensesArray(i, 1), 0)
                    MsgBox("Missing Template expense description for the amount " & FormatIt & " on expenses line " & i)
                    Return
                End If
            End If
        Next

        'INCOME DESCRS PRESENT FOR INCOME AMTS?
        For i As Integer = 1 To 2
            TemplateIncomeDesc = Trim$(TemplateIncomeArray(i, 0))
            If Len(TemplateIncomeDesc) > 0 Then
                TemplateIncomeAmt = Trim$(TemplateIncomeArray(i, 1))
                If Len(TemplateIncomeAmt) < 1 Then
                    MsgBox("Missing Template Income amount for " & TemplateIncomeArray(i, 0))
                    Return
                End If
            End If
        Next

        'INCOME AMTS PRESENT FOR INCOME DESCR?
        For i As Integer = 1 To 2
            TemplateIncomeAmt = Trim$(TemplateIncomeArray(i, 1))
            If Len(TemplateIncomeAmt) > 0 Then
                TemplateIncomeDesc = Trim$(TemplateIncomeArray(i, 0))
                If Len(TemplateIncomeDesc) < 1 Then
                    FormatIt = FormatCurrency(TemplateIncomeArray(i, 1), 0)
                    MsgBox("Missing Template Income description for the amount " & FormatIt & " on income line " & i)
                    Return
                End If
            End If
        Next

        ' Saving replaces the template as a whole: delete every row for this user and pay period,
        ' then insert one row per filled line.
        If RecordExists = "Y" Then
            Dim MyConnString As String
            Dim MyConnection As OleDbConnection
            Dim MyCommand As OleDbCommand
            Dim MyDataReader As OleDbDataReader
            Dim MySelectQuery As String
            Dim MyInsertQuery As String
            Dim MyDeleteQuery As String
            Dim MyInsertConnString As String
            Dim MyInsertConnection As OleDbConnection
            Dim TempTemplateIncomeAmt As String
            Dim TempTemplateIncomeDesc As String
            Dim TempTemplateExpenseDesc As String
            Dim TempTemplateExpenseAmt As String

            ' The database path comes from mainform, so this form works against whatever file
            ' mainform has selected.
            MyConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName

            'DELETE EXISTING RECORDS
            MyConnection = New OleDbConnection(MyConnString)
            MyConnection.Open()
            ' The delete has no IncomeExpenseSwitch filter, so it clears both expense and income
            ' rows. Both insert loops must follow it, or the missing kind is lost.
            MyDeleteQuery = "DELETE * FROM BudgetTemplates where ((UserName = ?) And (PayPeriodSort = ?))"
            MyCommand = New OleDbCommand(MyDeleteQuery, MyConnection)
            ' OleDb binds "?" placeholders by position and ignores the parameter names, so the
            ' AddWithValue calls must follow placeholder order. Appending "" turns Nothing into an
            ' empty string.
            MyCommand.Parameters.AddWithValue("@UserName", mainform.GlobalSelectedUserName & "")
            MyCommand.Parameters.AddWithValue("@PayPeriodSort", mainform.GlobalSelectedBudgetPayPeriodSort & "")
            MyCommand.ExecuteNonQuery()
            MyConnection.Close()


            ' Each line gets its own connection, opened only when the line has a description.
            ' Closing one that was never opened raises no error.
            For i As Integer = 1 To 13
                MyInsertConnection = New OleDbConnection(MyConnString)
                TempTemplateExpenseDesc = Trim$(TemplateExpensesArray(i, 0))
                If Len(TempTemplateExpenseDesc) > 0 Then
                    MyInsertConnection.Open()
                    ' The untrimmed array value is stored, so leading spaces are saved and affect
                    ' the ORDER BY used when loading.
                    TemplateExpenseDesc = TemplateExpensesArray(i, 0)
                    ' Expense rows carry the 'E' switch and empty income columns; the amount is
                    ' bound as text.
                    MyInsertQuery = "INSERT INTO BudgetTemplates " & _
                    "(UserName, PayPeriodSort, IncomeExpenseSwitch, IncomeDescription, IncomeAmt, ExpenseDescription, ExpenseAmt) " & _
                    "VALUES " & _
                    "(?, ?, 'E', '', '', ?, ?)"
                    MyCommand = New OleDbCommand(MyInsertQuery, MyInsertConnection)
                    MyCommand.Parameters.AddWithValue("@UserName", mainform.GlobalSelectedUserName & "")
                    MyCommand.Parameters.AddWithValue("@PayPeriodSort", mainform.GlobalSelectedBudgetPayPeriodSort & "")
                    MyCommand.Parameters.AddWithValue("@ExpenseDescription", TemplateExpenseDesc & "")
                    MyCommand.Parameters.AddWithValue("@ExpenseAmt", TemplateExpensesArray(i, 1) & "")
                    MyCommand.ExecuteNonQuery()
                End If
                MyInsertConnection.Close()
            Next

            ' Income rows mirror the expense insert with the 'I' switch and empty expense columns.
            ' Only the two income lines are written.
            For i As Integer = 1 To 2
                MyInsertConnection = New OleDbConnection(MyConnString)
                TempTemplateIncomeDesc = Trim$(TemplateIncomeArray(i, 0))
                If Len(TempTemplateIncomeDesc) > 0 Then
                    MyInsertConnection.Open()
                    TemplateIncomeDesc = TemplateIncomeArray(i, 0)
                    MyInsertQuery = "INSERT INTO BudgetTemplates " & _
                    "(UserName, PayPeriodSort, IncomeExpenseSwitch, IncomeDescription, IncomeAmt, ExpenseDescription, ExpenseAmt) " & _
                    "VALUES " & _
                    "(?, ?, 'I', ?, ?, '', '')"
                    MyCommand = New OleDbCommand(MyInsertQuery, MyInsertConnection)
                    MyCommand.Parameters.AddWithValue("@UserName", mainform.GlobalSelectedUserName & "")
                    MyCommand.Parameters.AddWithValue("@PayPeriodSort", mainform.GlobalSelectedBudgetPayPeriodSort & "")
                    MyCommand.Parameters.AddWithValue("@IncomeDescription", TemplateIncomeDesc & "")
                    MyCommand.Parameters.AddWithValue("@IncomeAmt", TemplateIncomeArray(i, 1) & "")
                    MyCommand.ExecuteNonQuery()
                End If
                MyInsertConnection.Close()
            Next

            'BACK UP AGAIN AFTER SAVING
            Me.Controls.Clear()
            InitializeComponent()
            ' The designer controls are recreated and reloaded from the database. The boxes then
            ' show the rows as stored, re-sorted by description, not as typed. The event args
            ' object is passed as the sender, which the load handler does not use.
            ConfigTemplates_Load(e, e)

        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub txtTemplateExpenseDesc4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemplateExpenseDesc4.TextChanged

    End Sub

    ''' <summary>
    ''' Also called directly after a save, so it must fully reset both arrays and every text box on
    ''' each run.
    ''' </summary>
    Private Sub ConfigTemplates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim TempBudgetTemplateExpenseDesc As String
        Dim TempBudgetTemplateExpenseAmt As String
        Dim TempBudgetTemplateIncomeDesc As String
        Dim TempBudgetTemplateIncomeAmt As String
        Dim MyConnString As String
        Dim MyConnection As OleDbConnection
        Dim MySelectQuery As String
        Dim MyCommand As OleDbCommand
        Dim MyDataReader As OleDbDataReader
        Dim MyConnString1 As String
        Dim MyConnection1 As OleDbConnection
        Dim MySelectQuery1 As String
        Dim MyCommand1 As OleDbCommand
        Dim MyDataReader1 As OleDbDataReader

        ' GlobalSelectedBudgetPayPeriodSort is used both as an index into the description array
        ' and as the PayPeriodSort query value.
        lblPayPeriod.Text = mainform.GlobalPayPeriodsDescriptionArray(mainform.GlobalSelectedBudgetPayPeriodSort)

        'WRITE BLANK RECORDS TO ARRAY
        For i As Integer = 0 To 14
            TemplateExpensesArray(i, 0) = ""
            TemplateExpensesArray(i, 1) = ""
        Next

        'READ THE BUDGET TEMPLATE RECORDS FOR EXPENSES
        MyConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        MyConnection = New OleDbConnection(MyConnString)
        MyConnection.Open()
        ' Rows come back in ExpenseDescription order, so line numbers on the form follow the
        ' alphabet, not the order of entry.
        MySelectQuery = "SELECT * FROM BudgetTemplates where " & _
                " ((UserName = ?) " & _
                " and (PayPeriodSort = ?) " & _
                " and (IncomeExpenseSwitch = 'E')) order by ExpenseDescription"
        MyCommand = New OleDbCommand(MySelectQuery, MyConnection)
        MyCommand.Parameters.AddWithValue("@UserName", mainform.GlobalSelectedUserName & "")
        MyCommand.Parameters.AddWithValue("@PayPeriodSort", mainform.GlobalSelectedBudgetPayPeriodSort & "")
        MyDataReader = MyCommand.ExecuteReader
        TemplateExpensesIndex = 1
        While MyDataReader.Read()
            TempBudgetTemplateExpenseDesc = MyDataReader.Item("ExpenseDescription").ToString()
            TempBudgetTemplateExpenseAmt = MyDataReader.Item("ExpenseAmt").ToString()
            TemplateExpensesArray(TemplateExpensesIndex, 0) = TempBudgetTemplateExpenseDesc
            TemplateExpensesArray(TemplateExpensesIndex, 1) = TempBudgetTemplateExpenseAmt
            TemplateExpensesIndex = TemplateExpensesIndex + 1
        End While
        MyDataReader.Close()
        MyConnection.Close()

        'REPLACE TEXT BOXES WITH EXPENSE RECORDS FROM ARRAY
        txtTemplateExpenseDesc1.Text = TemplateExpensesArray(1, 0)
        txtTemplateExpenseAmt1.Text = TemplateExpensesArray(1, 1)
        txtTemplateExpenseDesc2.Text = TemplateExpensesArray(2, 0)
        txtTemplateExpenseAmt2.Text = TemplateExpensesArray(2, 1)
        txtTemplateExpenseDesc3.Text = TemplateExpensesArray(3, 0)
        txtTemplateExpenseAmt3.Text = TemplateExpensesArray(3, 1)
        txtTemplateExpenseDesc4.Text = TemplateExpensesArray(4, 0)
        txtTemplateExpenseAmt4.Text = TemplateExpensesArray(4, 1)
        txtTemplateExpenseDesc5.Text = TemplateExpensesArray(5, 0)
        txtTemplateExpenseAmt5.Text = TemplateExpensesArray(5, 1)
        txtTemplateExpenseDesc6.Text = TemplateExpensesArray(6, 0)
        txtTemplateExpenseAmt6.Text = TemplateExpensesArray(6, 1)
        txtTemplateExpenseDesc7.Text = TemplateExpensesArray(7, 0)
        txtTemplateExpenseAmt7.Text = TemplateExpensesArray(7, 1)
        txtTemplateExpenseDesc8.Text = TemplateExpensesArray(8, 0)
        txtTemplateExpenseAmt8.Text = TemplateExpensesArray(8, 1)
        txtTemplateExpenseDesc9.Text = TemplateExpensesArray(9, 0)
        txtTemplateExpenseAmt9.Text = TemplateExpensesArray(9, 1)
        txtTemplateExpenseDesc10.Text = TemplateExpensesArray(10, 0)
        txtTemplateExpenseAmt10.Text = TemplateExpensesArray(10, 1)
        txtTemplateExpenseDesc11.Text = TemplateExpensesArray(11, 0)
        txtTemplateExpenseAmt11.Text = TemplateExpensesArray(11, 1)
        txtTemplateExpenseDesc12.Text = TemplateExpensesArray(12, 0)
        txtTemplateExpenseAmt12.Text = TemplateExpensesArray(12, 1)
        txtTemplateExpenseDesc13.Text = TemplateExpensesArray(13, 0)
        txtTemplateExpenseAmt13.Text = TemplateExpensesArray(13, 1)

        'WRITE BLANK RECORDS TO ARRAY
        For i As Integer = 0 To 3
            TemplateIncomeArray(i, 0) = ""
            TemplateIncomeArray(i, 1) = ""
        Next

        'READ THE BUDGET TEMPLATE RECORDS FOR INCOME
        MyConnString1 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        MyConnection1 = New OleDbConnection(MyConnString1)
        MyConnection1.Open()
        MySelectQuery1 = "SELECT * FROM BudgetTemplates where " & _
                " ((UserName = ?) " & _
                " and (PayPeriodSort = ?) " & _
                " and (IncomeExpenseSwitch = 'I')) order by IncomeDescription"
        MyCommand1 = New OleDbCommand(MySelectQuery1, MyConnection1)
        MyCommand1.Parameters.AddWithValue("@UserName", mainform.GlobalSelectedUserName & "")
        MyCommand1.Parameters.AddWithValue("@PayPeriodSort", mainform.GlobalSelectedBudgetPayPeriodSort & "")
        MyDataReader1 = MyCommand1.ExecuteReader
        ' Only income rows 1 and 2 are shown. A third stored income row is read but dropped by the
        ' next save, since the save deletes all rows and reinserts two.
        TemplateIncomeIndex = 1
        While MyDataReader1.Read()
            TempBudgetTemplateIncomeDesc = MyDataReader1.Item("IncomeDescription").ToString()
            TempBudgetTemplateIncomeAmt = MyDataReader1.Item("IncomeAmt").ToString()
            TemplateIncomeArray(TemplateIncomeIndex, 0) = TempBudgetTemplateIncomeDesc
            TemplateIncomeArray(TemplateIncomeIndex, 1) = TempBudgetTemplateIncomeAmt
            TemplateIncomeIndex = TemplateIncomeIndex + 1
        End While
        MyDataReader1.Close()
        MyConnection1.Close()

        'REPLACE TEXT BOXES WITH INCOME RECORDS FROM ARRAY
        txtTemplateIncomeDesc1.Text = TemplateIncomeArray(1, 0)
        txtTemplateIncomeAmt1.Text = TemplateIncomeArray(1, 1)
        txtTemplateIncomeDesc2.Text = TemplateIncomeArray(2, 0)
        txtTemplateIncomeAmt2.Text = TemplateIncomeArray(2, 1)

    End Sub

    Private Sub txtTemplateExpenseAmt8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemplateExpenseAmt8.TextChanged

    End Sub

    Private Sub txtTemplateExpenseAmt12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemplateExpenseAmt12.TextChanged

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
