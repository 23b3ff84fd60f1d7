''' <summary>
''' Shows one user's budget for the selected year, month and pay period as two grids, income and
''' expenses, read from the Budget table of a Jet OLE DB database. The Load handler runs
''' LoadIncomeArray before LoadExpensesArray, because the expense load derives its remaining amount
''' from GlobalTotalIncomeAmt, which the income load sets. Both loads set
''' GlobalSelectedBudgetHasRecords to "Y" when they find a row, and the Load handler uses that flag
''' to enable the delete-all button. Each grid ends with summary rows whose ID column holds
''' "NOPROCESS", and the click, double-click, change and delete handlers skip those rows. Handlers
''' that change data (single delete, delete all and template load) rebuild the form in place. Change
''' and add actions close this form and fill another form's controls from the globals and the
''' selected row.
''' </summary>
Public Class DisplayBudget


    ''' <summary>
    ''' Runs on the first display and again, called directly, after every rebuild. The flag is reset
    ''' first so each load decides afresh whether the pay period has any records.
    ''' </summary>
    Private Sub DisplayBudget_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both loads only ever set this flag to "Y", so without this reset a rebuild after
        ' delete-all would still see "Y" and leave delete-all enabled.
        GlobalSelectedBudgetHasRecords = "N"

        DelALLButton.BackColor = Color.DarkGray
        DelALLButton.ForeColor = Color.Gray
        DelALLButton.Enabled = False

        ' Order matters: LoadIncomeArray resets and sums GlobalTotalIncomeAmt, and
        ' LoadExpensesArray subtracts its expense total from that value for the Z-Remaining row.
        LoadIncomeArray()
        LoadExpensesArray()

        ' These four assignments run after both loads, so they override any button state the loads
        ' left. The change and delete pair for a grid is enabled only by that grid's CellClick
        ' handler once a full row is selected.
        ChgIncomeRecButton.BackColor = Color.DarkGray
        ChgIncomeRecButton.ForeColor = Color.Gray
        ChgIncomeRecButton.Enabled = False

        DelIncomeRecButton.BackColor = Color.DarkGray
        DelIncomeRecButton.ForeColor = Color.Gray
        DelIncomeRecButton.Enabled = False

        ChgExpenseRecButton.BackColor = Color.DarkGray
        ChgExpenseRecButton.ForeColor = Color.Gray
        ChgExpenseRecButton.Enabled = False

        DelExpenseRecButton.BackColor = Color.DarkGray
        DelExpenseRecButton.ForeColor = Color.Gray
        DelExpenseRecButton.Enabled = False

        ' "Y" here means at least one income or expense row matched the selected user, year, month
        ' and pay period.
        If GlobalSelectedBudgetHasRecords = "Y" Then
            DelALLButton.BackColor = Color.Black
            DelALLButton.ForeColor = Color.White
            DelALLButton.Enabled = True
        End If
    End Sub

    Private Sub IncomeGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles IncomeGrid.CellContentClick

    End Sub

    ''' <summary>
    ''' The handler keeps running after Close returns, so it can still pass the user name to the pay
    ''' period selection form and show it.
    ''' </summary>
    Private Sub BudgetBackButton_Click(sender As Object, e As EventArgs) Handles BudgetBackButton.Click
        Close()
        SelectPayPeriodForm.lblBudgetTimeUser.Text = GlobalSelectedUserName
        SelectPayPeriodForm.Show()
        SelectPayPeriodForm.Focus()
    End Sub
    ''' <summary>
    ''' Queries the income rows for the selected pay period, sorted by description, and sums their
    ''' amounts into GlobalTotalIncomeAmt. It fills IncomeGrid with Description, Amount and ID
    ''' columns and then appends a Total row. Callers ignore its return value.
    ''' </summary>
    Public Function LoadIncomeArray()


        Dim sDescription As String
        Dim sID As String
        ' IncAmt is an Integer, so each amount is rounded before it is added to the total.
        Dim sAmt As String, IncAmt As Integer


        'Declare Income array
        Dim iIncome(500, 6) As String

        ' set total to zero (0) 
        GlobalTotalIncomeAmt = 0

        ' Establish current database connection
        Dim connectionString As String =
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + GlobalDatabaseUNCName

        ' open database connection
        Dim dbConnection As New OleDb.OleDbConnection(connectionString)
        ' The connection stays open only while the reader is read, and it is closed before the
        ' grid is filled.
        dbConnection.Open()

        ' Create query (by pay period for current user).  
        Dim sqlQuery As String =
            "SELECT * FROM Budget where " +
                " ((IncomeExpenseSwitch = 'I') " +
                " and (UserName = ?) " +
                " and (BudgetYear = ?) " +
                " and (BudgetMonth = ?) " +
                " and (PayPeriodSort = ?))" +
                " order by IncomeDescription"

        ' execute query
        Dim commandDatabase As New OleDb.OleDbCommand(sqlQuery, dbConnection)
        ' OLE DB parameters are matched by position, not by name, so these four calls must stay in
        ' the order of the ? marks: user, year, month, pay period sort. If(x, "") sends an empty
        ' string when a global is Nothing.
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedUserName, ""))
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedBudgetYear, ""))
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedBudgetMonth, ""))
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedBudgetPayPeriodSort, ""))

        ' return values to reader object.
        Dim reader As OleDb.OleDbDataReader
        reader = commandDatabase.ExecuteReader

        ' traverse the rows.  For each income record, add the income amount to the total income. 
        ' They will show up in the pre-defined description order.

        Dim r As Integer = 0
        ' Each row fills one row of iIncome, which is declared (500, 6) and so holds indices 0 to
        ' 500. A 502nd matching row would raise IndexOutOfRangeException. Only columns 0 to 2 are
        ' used.
        While reader.Read
            sID = reader("ID").ToString
            sDescription = reader("IncomeDescription").ToString()
            sAmt = reader("IncomeAmt").ToString
            ' An empty amount counts as 0. CInt throws InvalidCastException on a non-numeric
            ' amount, which aborts the load. A value ending in .5 rounds to the even integer, so
            ' "12.5" adds 12.
            If sAmt = "" Then sAmt = "0"
            IncAmt = CInt(sAmt)

            ' The total holds the rounded amounts, while column 1 of the array keeps the original
            ' amount string.
            GlobalTotalIncomeAmt = GlobalTotalIncomeAmt + IncAmt

            iIncome(r, 0) = sDescription
            ' The raw string is stored, so the grid formats it separately from the rounded value
            ' added to the total.
            iIncome(r, 1) = sAmt
            iIncome(r, 2) = sID

            ' Set once per row read, so the flag stays as the Load handler left it when the query
            ' returns nothing.
            GlobalSelectedBudgetHasRecords = "Y"
            r = r + 1
        End While

        reader.Close()
        dbConnection.Close()

        ' Now that the income array is populated, put the records in the income table display.
        Dim IncAmt2 As String

        ' The end bound r - 1 is evaluated once, before r is reset to 0. With 3 rows read, the
        ' loop runs for 0, 1 and 2 and exits with r = 3, the index the Total row gets next. With
        ' no rows, the loop body is skipped and r stays 0.
        For r = 0 To r - 1
            ' FormatNumber with 0 decimals adds group separators, for example "1234" becomes
            ' "1,234". The change and double-click handlers remove the commas again before passing
            ' amounts on.
            IncAmt2 = FormatNumber(iIncome(r, 1), 0)
            Dim row As String()
            ' Column order is description, amount, record ID. The other handlers read the ID from
            ' column 2.
            row = {iIncome(r, 0), IncAmt2, iIncome(r, 2)}
            IncomeGrid.Rows.Add(row)
        Next r

        ' Now make the total row, with special processing indicator
        Dim srow As String()
        ' "NOPROCESS" in the ID column marks this row as a summary. Every handler compares column
        ' 2 with it before using the value as a record ID.
        srow = {"Total", FormatNumber(GlobalTotalIncomeAmt, 0), "NOPROCESS"}
        IncomeGrid.Rows.Add(srow)

        ' Set some text attributes to the total row
        IncomeGrid(1, r).Style.BackColor = Color.Yellow
        ' The indexer is (column, row), so this colours the Amount cell of the Total row. That row
        ' is at index r because the grid starts empty on a freshly built form.
        IncomeGrid(1, r).Style.ForeColor = Color.Black

        ' Retrieve the pay period description, and the current month.  
        ' Assign month variable for use in the user message.

        Dim sMonthName As String
        Dim sPayPeriodDescription As String


        ' The pay period sort value is used as the index into the description array.
        sPayPeriodDescription = GlobalPayPeriodsDescriptionArray(GlobalSelectedBudgetPayPeriodSort)

        ' Convert the monthly numeric value to a text string to generate the pay period description.
        Select Case GlobalSelectedBudgetMonth
            ' Only the two-digit strings "01" to "11" match. "12" and any other value, including
            ' "1" without a leading zero, fall through to December.
            Case "01"
                sMonthName = "January"
            Case "02"
                sMonthName = "February"
            Case "03"
                sMonthName = "March"
            Case "04"
                sMonthName = "April"
            Case "05"
                sMonthName = "May"
            Case "06"
                sMonthName = "June"
            Case "07"
                sMonthName = "July"
            Case "08"
                sMonthName = "August"
            Case "09"
                sMonthName = "September"
            Case "10"
                sMonthName = "October"
            Case "11"
                sMonthName = "November"
            Case Else
                sMonthName = "December"
        End Select

        ' Populate the user name and pay period description in the body of the display screen.
        lblBudgetingUser.Text = GlobalSelectedUserName
        ' The same label is written again by LoadExpensesArray, with the same text.
        lblBudgetingPayPeriod.Text = "Pay period for " + sMonthName + " of " + GlobalSelectedBudgetYear + " (" + sPayPeriodDescription + ")"

        ' The income buttons stay disabled until IncomeGrid_CellClick sees a full income row
        ' selected.
        ChgIncomeRecButton.BackColor = Color.DarkGray
        ChgIncomeRecButton.ForeColor = Color.Gray
        ChgIncomeRecButton.Enabled = False
        DelIncomeRecButton.BackColor = Color.DarkGray
        DelIncomeRecButton.ForeColor = Color.Gray
        DelIncomeRecButton.Enabled = False
        ' Clears the selection that may be left from filling the grid, so no row looks selected
        ' and no stale row drives the buttons.
        IncomeGrid.ClearSelection()
        ' Turning off the new-row placeholder leaves the Total row as the last row and stops users
        ' typing rows into the grid.
        IncomeGrid.AllowUserToAddRows = False

    End Function
    ''' <summary>
    ''' Queries the expense rows for the same user, year, month and pay period, sorted by
    ''' description, and turns each status code into a label. It appends a Z-Remaining row with
    ''' GlobalTotalIncomeAmt minus the expense total, then a Total row. Example: income 3000 and
    ''' expenses 2500 give Remaining 500 and Total 3000; expenses of 3200 give Remaining -200, shown
    ''' red, with Total still 3000.
    ''' </summary>
    Public Function LoadExpensesArray()

        Dim sDescription As String, sStatus As String, sPaid As String
        Dim sAmt As String, ExpAmt As Integer
        Dim sID As String
        Dim RemAmt As Integer
        'Declare Expenses array
        Dim iExpenses(500, 6) As String

        ' Establish current database connection
        Dim connectionString As String =
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + GlobalDatabaseUNCName

        ' open database connection
        Dim dbConnection As New OleDb.OleDbConnection(connectionString)
        dbConnection.Open()

        ' Kept local, unlike the income total, because only this method uses it.
        Dim ExpenseTotal As Integer
        ExpenseTotal = 0

        ' Create query (by pay period for current user).  
        Dim sqlQuery As String =
            "SELECT * FROM Budget where " +
                " ((IncomeExpenseSwitch = 'E') " +
                " and (UserName = ?) " +
                " and (BudgetYear = ?) " +
                " and (BudgetMonth = ?) " +
                " and (PayPeriodSort = ?))" +
                " order by ExpenseDescription"

        ' execute query
        Dim commandDatabase As New OleDb.OleDbCommand(sqlQuery, dbConnection)
        ' Same positional order as the income query: user, year, month, pay period sort.
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedUserName, ""))
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedBudgetYear, ""))
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedBudgetMonth, ""))
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedBudgetPayPeriodSort, ""))

        ' return values to reader object.
        Dim reader As OleDb.OleDbDataReader
        reader = commandDatabase.ExecuteReader

        ' traverse the rows.  For each expense record, add the expense amount to the total expense. 
        ' They will show up in the pre-defined description order.

        Dim r As Integer = 0
        ' iExpenses is also declared (500, 6), so at most 501 expense rows fit. Columns 0 to 3 are
        ' used.
        While reader.Read
            sID = reader("ID").ToString
            sDescription = reader("ExpenseDescription").ToString()
            sStatus = reader("ExpenseStatus").ToString
            sAmt = reader("ExpenseAmt").ToString
            ' Same empty-to-zero rule and CInt rounding as the income load.
            If sAmt = "" Then sAmt = "0"
            ExpAmt = CInt(sAmt)
            ExpenseTotal = ExpenseTotal + ExpAmt

            ' Known codes become labels. Any other code, such as the "BL" written by the template
            ' load, shows as a single space. ChgExpenseRecButton_Click maps these labels back by
            ' their first three letters, so those letters must stay distinct.
            Select Case sStatus
                Case "PD"
                    sPaid = "Paid"
                Case "CW"
                    sPaid = "Check Written "
                Case "WB"
                    sPaid = "Waiting for bill "
                Case "NA"
                    sPaid = "N/A"
                Case Else
                    sPaid = " "
            End Select

            iExpenses(r, 0) = sDescription
            iExpenses(r, 1) = sPaid
            ' The expense grid has status in column 1, amount in column 2 and ID in column 3, one
            ' column more than the income grid.
            iExpenses(r, 2) = sAmt
            iExpenses(r, 3) = sID

            GlobalSelectedBudgetHasRecords = "Y"
            r = r + 1
        End While

        reader.Close()
        dbConnection.Close()

        ' Now that the expense array is populated, put the records in the expense table display.
        Dim ExpAmt2 As String
        Dim TotalRowAmt As Integer

        ' Same single-evaluation bound as the income loop. On exit r equals the number of expense
        ' rows, which becomes the index of the Z-Remaining row, and the Total row follows at r +
        ' 1.
        For r = 0 To r - 1
            ExpAmt2 = FormatNumber(iExpenses(r, 2), 0)
            Dim row As String()
            row = {iExpenses(r, 0), iExpenses(r, 1), ExpAmt2, iExpenses(r, 3)}
            ExpensesGrid.Rows.Add(row)

            ' Paid and N/A statuses colour the status cell green, so unpaid items stand out.
            If iExpenses(r, 1) = "Paid" Or iExpenses(r, 1) = "N/A" Then
                ExpensesGrid(1, r).Style.BackColor = Color.DarkGreen
                ExpensesGrid(1, r).Style.ForeColor = Color.White
            End If
        Next r

        ' make row showing the remaining amount
        RemAmt = GlobalTotalIncomeAmt - ExpenseTotal
        Dim srow2 As String()
        ' The remaining row uses "N/A" as its status and "NOPROCESS" as its ID, so it is coloured
        ' and skipped like a paid summary row.
        srow2 = {"Z-Remaining", "N/A", FormatNumber(RemAmt, 0), "NOPROCESS"}
        ExpensesGrid.Rows.Add(srow2)

        ' set text attributes
        ExpensesGrid(1, r).Style.BackColor = Color.DarkGreen
        ' Column 1 is the status cell of the Z-Remaining row at index r.
        ExpensesGrid(1, r).Style.ForeColor = Color.White

        ' A negative remainder, meaning expenses exceed income, turns the amount cell red.
        If RemAmt < 0 Then
            ExpensesGrid(2, r).Style.BackColor = Color.DarkRed
            ExpensesGrid(2, r).Style.ForeColor = Color.White
        End If

        'Now add the expense total row, with special processing indicator
        TotalRowAmt = ExpenseTotal + RemAmt
            Dim srow As String()
            ' TotalRowAmt is ExpenseTotal + (GlobalTotalIncomeAmt - ExpenseTotal), which always
            ' equals the income total. For income 3000 and expenses 3200, it is 3200 + (-200) =
            ' 3000.
            srow = {"Total", "N/A", FormatNumber(TotalRowAmt, 0), "NOPROCESS"}
            ExpensesGrid.Rows.Add(srow)

            ' Set some text attributes to the total row
            ExpensesGrid(1, r + 1).Style.BackColor = Color.DarkGreen
            ' Row r + 1 is the expense Total row, just added after Z-Remaining.
            ExpensesGrid(1, r + 1).Style.ForeColor = Color.White
            ExpensesGrid(2, r + 1).Style.BackColor = Color.Yellow
            ExpensesGrid(2, r + 1).Style.ForeColor = Color.Black

            ' Builds the same label text as LoadIncomeArray, from the same globals.
            Dim sMonthName As String
            Dim sPayPeriodDescription As String

            ' Retrieve the pay period description, and the current month.  
            ' Assign month variable for use in the user message.

            sPayPeriodDescription = GlobalPayPeriodsDescriptionArray(GlobalSelectedBudgetPayPeriodSort)

            ' Convert the monthly numeric value to a text string to generate the pay period description.
            Select Case GlobalSelectedBudgetMonth
                Case "01"
                    sMonthName = "January"
                Case "02"
                    sMonthName = "February"
                Case "03"
                    sMonthName = "March"
                Case "04"
                    sMonthName = "April"
                Case "05"
                    sMonthName = "May"
                Case "06"
                    sMonthName = "June"
                Case "07"
                    sMonthName = "July"
                Case "08"
                    sMonthName = "August"
                Case "09"
                    sMonthName = "September"
                Case "10"
                    sMonthName = "October"
                Case "11"
                    sMonthName = "November"
                Case Else
                    sMonthName = "December"
            End Select

            ' Populate the user name and pay period description in the body of the display screen.
            lblBudgetingUser.Text = GlobalSelectedUserName
            lblBudgetingPayPeriod.Text = "Pay period for " + sMonthName + " of " + GlobalSelectedBudgetYear + " (" + sPayPeriodDescription + ")"

            ' DisplayBudget_Load disables both expense buttons after this method returns, so on
            ' that path the state set here does not last.
            ChgExpenseRecButton.BackColor = Color.DarkGray
            ChgExpenseRecButton.ForeColor = Color.Gray
            ChgExpenseRecButton.Enabled = False

            DelExpenseRecButton.BackColor = Color.DarkGray
            DelExpenseRecButton.ForeColor = Color.Gray
            DelExpenseRecButton.Enabled = True

        ' Removes the new-row placeholder so the expense Total row is last.
        ExpensesGrid.AllowUserToAddRows = False
        ExpensesGrid.ClearSelection()

    End Function

    ''' <summary>
    ''' Closes this form and opens the add-expense form, passing the user name through its label.
    ''' When the data changes, this form is built again from the globals.
    ''' </summary>
    Private Sub AddExpenseButton_Click(sender As Object, e As EventArgs) Handles AddExpenseButton.Click
        Close()
        AddExpenseRec.lblBudgetingUser.Text = GlobalSelectedUserName
        AddExpenseRec.Show()
        AddExpenseRec.Focus()
    End Sub

    ''' <summary>
    ''' Deletes the expense record of the current row after a Yes/No prompt, then rebuilds the form.
    ''' vbYesNo returns only vbYes or vbNo, so the Select covers every answer.
    ''' </summary>
    Private Sub DelExpenseRecButton_Click(sender As Object, e As EventArgs) Handles DelExpenseRecButton.Click

        ' user must confirm the delete
        Dim pressed = MsgBox("Are you sure you want to remove this budget record?", vbYesNo, "Delete Budget record")
        Select Case pressed
            Case vbYes
                GoTo ConfirmedDelete1
            Case vbNo
                Exit Sub
        End Select

ConfirmedDelete1:

        ' CurrentRow is the row of the current cell. ExpensesGrid_MouseUp keeps it in step with a
        ' row selected by its header.
        Dim R As Integer

        ' retrieve the currently selected row
        R = ExpensesGrid.CurrentRow.Index

        ' check for special processing indicator.
        ' if normal expense record (not the total row), then the record id will be in column 3 of this row.
        If ExpensesGrid(3, R).Value = "NOPROCESS" Then Exit Sub
        Dim ID As Integer
        ' The ID cell value is converted to an Integer, so the value joined into the DELETE
        ' statement below is a number.
        ID = ExpensesGrid(3, R).Value

        ' Establish current database connection
        Dim connectionString As String =
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + GlobalDatabaseUNCName

        ' create/open the database connection
        Dim dbConnection As New OleDb.OleDbConnection(connectionString)
        dbConnection.Open()
        Dim sqlDelete As String

        ' delete from database
        sqlDelete = "DELETE * FROM Budget where (ID = " & ID & ")"
        ' Removes the single row with that primary key. Jet SQL accepts the DELETE * form.
        Dim commandDelete As New OleDb.OleDbCommand(sqlDelete, dbConnection)
        commandDelete.ExecuteNonQuery()
        dbConnection.Close()

        ' Re-load the datagrid with all the records
        Me.Controls.Clear()
        InitializeComponent()
        ' A shown form raises Load only once, so the handler is called directly. Controls.Clear
        ' removes the old grids and buttons, and InitializeComponent creates new ones. Assigning
        ' the WithEvents fields re-attaches every Handles clause, so the new controls keep these
        ' handlers. The handler ignores its arguments, so passing e as the sender is harmless.
        DisplayBudget_Load(e, e)

    End Sub


    ''' <summary>
    ''' Deletes the income record of the current row, following the same steps as the expense delete
    ''' but reading the ID from column 2.
    ''' </summary>
    Private Sub DelIncomeRecButton_Click(sender As Object, e As EventArgs) Handles DelIncomeRecButton.Click

        ' user must confirm the delete
        Dim pressed = MsgBox("Are you sure you want to remove this budget record?", vbYesNo, "Delete Budget record")
        Select Case pressed
            Case vbYes
                GoTo ConfirmedDelete
            Case vbNo
                Exit Sub
        End Select

ConfirmedDelete:

        Dim R As Integer

        ' retrieve the currently selected row
        R = IncomeGrid.CurrentRow.Index

        ' check for special processing indicator.
        ' if normal income record (not the total row), then the record id will be in column 2 of this row.
        If IncomeGrid(2, R).Value = "NOPROCESS" Then Exit Sub
        Dim ID As Integer
        ' The income ID sits in column 2, one column left of the expense ID.
        ID = IncomeGrid(2, R).Value

        ' Establish current database connection
        Dim connectionString As String =
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + GlobalDatabaseUNCName

        ' create/open the database connection
        Dim dbConnection As New OleDb.OleDbConnection(connectionString)
        dbConnection.Open()
        Dim sqlDelete As String

        ' delete from database
        sqlDelete = "DELETE * FROM Budget where (ID = " & ID & ")"
        Dim commandDelete As New OleDb.OleDbCommand(sqlDelete, dbConnection)
        commandDelete.ExecuteNonQuery()
        dbConnection.Close()

        ' Re-load the datagrid with all the records
        Me.Controls.Clear()
        InitializeComponent()
        ' Rebuilds the form so both grids, the totals and the remaining amount reflect the
        ' deletion.
        DisplayBudget_Load(e, e)
    End Sub

    Private Sub ExpensesGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ExpensesGrid.CellContentClick

    End Sub

    ''' <summary>
    ''' Enables the expense change and delete buttons only when a full expense row is selected, and
    ''' disables the income pair so that only one grid drives the buttons at a time. Clicking a
    ''' summary row clears both grids' selections instead.
    ''' </summary>
    Private Sub ExpensesGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ExpensesGrid.CellClick
        Dim R As Integer
        R = ExpensesGrid.CurrentRow.Index
        If ExpensesGrid(3, R).Value = "NOPROCESS" Then
            IncomeGrid.ClearSelection()
            ExpensesGrid.ClearSelection()
            Exit Sub
        End If

        ' More than 3 selected cells means at least four, as when a whole row of this four-column
        ' grid is selected. A single-cell selection gives 1 and leaves both expense buttons
        ' disabled.
        If ExpensesGrid.SelectedCells.Count > 3 Then
            ChgExpenseRecButton.BackColor = Color.DarkBlue
            ChgExpenseRecButton.ForeColor = Color.White
            ChgExpenseRecButton.Enabled = True

            DelExpenseRecButton.BackColor = Color.Black
            DelExpenseRecButton.ForeColor = Color.White
            DelExpenseRecButton.Enabled = True

            ChgIncomeRecButton.BackColor = Color.DarkGray
            ChgIncomeRecButton.ForeColor = Color.Gray
            ChgIncomeRecButton.Enabled = False

            DelIncomeRecButton.BackColor = Color.DarkGray
            DelIncomeRecButton.ForeColor = Color.Gray
            DelIncomeRecButton.Enabled = False

            ' Clearing the other grid keeps CurrentRow in only one grid meaningful for the enabled
            ' buttons.
            IncomeGrid.ClearSelection()
        Else
            ChgExpenseRecButton.BackColor = Color.DarkGray
            ChgExpenseRecButton.ForeColor = Color.Gray
            ChgExpenseRecButton.Enabled = False

            DelExpenseRecButton.BackColor = Color.DarkGray
            DelExpenseRecButton.ForeColor = Color.Gray
            DelExpenseRecButton.Enabled = False

        End If
    End Sub



    ' Mono raises no CellClick after a click on a row header and leaves CurrentRow where it was:
    ' the selected row is made current (which drops its selection, so it is selected again) and
    ' CellClick's handler runs here. On .NET, where CellClick has run, this changes nothing. A
    ' double-click that opened an edit form has closed this one before the button is released.
    Private Sub ExpensesGrid_MouseUp(sender As Object, e As MouseEventArgs) Handles ExpensesGrid.MouseUp
        If IsDisposed Then Exit Sub
        If ExpensesGrid.SelectedRows.Count = 1 Then
            Dim R As Integer = ExpensesGrid.SelectedRows(0).Index
            ExpensesGrid.CurrentCell = ExpensesGrid(0, R)
            ExpensesGrid.Rows(R).Selected = True
        End If
        ' Runs after every mouse-up, not only after header clicks. Passing Nothing is safe because
        ' the CellClick handler never reads its e argument.
        ExpensesGrid_CellClick(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Mirrors ExpensesGrid_CellClick for the three-column income grid, with the ID in column 2 and
    ''' a full row giving more than 2 selected cells.
    ''' </summary>
    Private Sub IncomeGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles IncomeGrid.CellClick
        Dim R As Integer
        R = IncomeGrid.CurrentRow.Index
        If IncomeGrid(2, R).Value = "NOPROCESS" Then
            IncomeGrid.ClearSelection()
            ExpensesGrid.ClearSelection()
            Exit Sub
        End If

        If IncomeGrid.SelectedCells.Count > 2 Then
            ChgIncomeRecButton.BackColor = Color.DarkBlue
            ChgIncomeRecButton.ForeColor = Color.White
            ChgIncomeRecButton.Enabled = True

            DelIncomeRecButton.BackColor = Color.Black
            DelIncomeRecButton.ForeColor = Color.White
            DelIncomeRecButton.Enabled = True

            ChgExpenseRecButton.BackColor = Color.DarkGray
            ChgExpenseRecButton.ForeColor = Color.Gray
            ChgExpenseRecButton.Enabled = False

            DelExpenseRecButton.BackColor = Color.DarkGray
            DelExpenseRecButton.ForeColor = Color.Gray
            DelExpenseRecButton.Enabled = False

            ExpensesGrid.ClearSelection()
        Else
            ChgIncomeRecButton.BackColor = Color.DarkGray
            ChgIncomeRecButton.ForeColor = Color.Gray
            ChgIncomeRecButton.Enabled = False

            DelIncomeRecButton.BackColor = Color.DarkGray
            DelIncomeRecButton.ForeColor = Color.Gray
            DelIncomeRecButton.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Does for the income grid what ExpensesGrid_MouseUp does for the expense grid, so a header
    ''' click on either grid updates CurrentRow and the buttons.
    ''' </summary>
    Private Sub IncomeGrid_MouseUp(sender As Object, e As MouseEventArgs) Handles IncomeGrid.MouseUp
        If IsDisposed Then Exit Sub
        If IncomeGrid.SelectedRows.Count = 1 Then
            Dim R As Integer = IncomeGrid.SelectedRows(0).Index
            IncomeGrid.CurrentCell = IncomeGrid(0, R)
            IncomeGrid.Rows(R).Selected = True
        End If
        IncomeGrid_CellClick(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Reads the current income row and opens the income update form with its month, pay period,
    ''' year, description, amount and hidden record ID. Values are read before Close, because
    ''' closing a modeless form disposes it and its grid.
    ''' </summary>
    Private Sub ChgIncomeRecButton_Click(sender As Object, e As EventArgs) Handles ChgIncomeRecButton.Click

        Dim R As Integer
        R = IncomeGrid.CurrentRow.Index
        If IncomeGrid(2, R).Value = "NOPROCESS" Then Exit Sub
        Dim sDescription As String
        Dim sAmount As String
        Dim ID As Integer
        Dim NewAmount As String

        ' retrieve income id, description and amount
        sDescription = IncomeGrid(0, R).Value
        sAmount = IncomeGrid(1, R).Value
        ' The ID cell value is converted to an Integer, and is assigned to the label's text below.
        ID = IncomeGrid(2, R).Value

        'make sure no database open
        Me.Close()

        ' pass income data to Update Income page
        UpdtIncomeRec.MonthSelection.SelectedIndex = CInt(GlobalSelectedBudgetMonth) - 1

        ' Descriptions are added from index 1 to GlobalPayPeriodsCount, so the list position is
        ' sort minus 1. For example, sort 2 selects index 1. In the same way, CInt("03") - 1 = 2
        ' selects the third month entry.
        For p = 1 To GlobalPayPeriodsCount
            UpdtIncomeRec.PayPeriodSelection.Items.Add(GlobalPayPeriodsDescriptionArray(p))
        Next
        UpdtIncomeRec.PayPeriodSelection.SelectedIndex = CInt(GlobalSelectedBudgetPayPeriodSort) - 1

        UpdtIncomeRec.lblBudgetingUser.Text = GlobalSelectedUserName
        ' The hidden label carries the record ID to the update form.
        UpdtIncomeRec.lblPassID.Text = ID
        UpdtIncomeRec.YearSelection.Text = GlobalSelectedBudgetYear

        UpdtIncomeRec.txtIncomeDescription.Text = Trim(sDescription)
        NewAmount = Trim(sAmount)
        ' Removes the group separators added by FormatNumber, so "1,234" is passed as "1234".
        NewAmount = Replace(NewAmount, ",", "")
        UpdtIncomeRec.txtIncomeAmt.Text = NewAmount

        UpdtIncomeRec.lblPassID.Visible = False

        UpdtIncomeRec.Show()
        UpdtIncomeRec.Focus()

    End Sub

    ''' <summary>
    ''' Works like the income change handler, and also turns the status label back into an index for
    ''' UpdtExpenseRec's status list.
    ''' </summary>
    Private Sub ChgExpenseRecButton_Click(sender As Object, e As EventArgs) Handles ChgExpenseRecButton.Click

        Dim R As Integer
        R = ExpensesGrid.CurrentRow.Index
        If ExpensesGrid(3, R).Value = "NOPROCESS" Then Exit Sub

        Dim sDescription As String
        Dim sAmount As String
        Dim sStatus As String
        Dim ID As Integer
        Dim NewAmount As String
        Dim localStatus As Integer

        ' retrieve expense id, description, status and amount
        sDescription = ExpensesGrid(0, R).Value
        sStatus = ExpensesGrid(1, R).Value
        sAmount = ExpensesGrid(2, R).Value
        ID = ExpensesGrid(3, R).Value

        'make sure no database open
        Me.Close()

        ' pass expense data to Update Expense page
        UpdtExpenseRec.MonthSelection.SelectedIndex = CInt(GlobalSelectedBudgetMonth) - 1

        For p = 1 To GlobalPayPeriodsCount
            UpdtExpenseRec.PayPeriodSelection.Items.Add(GlobalPayPeriodsDescriptionArray(p))
        Next
        UpdtExpenseRec.PayPeriodSelection.SelectedIndex = CInt(GlobalSelectedBudgetPayPeriodSort) - 1

        ' Labels shorter than three characters, such as the single space shown for unknown codes,
        ' map to 0. Otherwise the first three upper-cased letters decide: "Check Written " gives
        ' "CHE", so 3; "Paid" gives "PAI", so 4.
        If Len(sStatus) < 3 Then
            localStatus = 0
        Else
        Select Case Strings.Left(sStatus.ToUpper, 3)
            Case "N/A"
                localStatus = 1
            Case "WAI"
                localStatus = 2
            Case "CHE"
                localStatus = 3
            Case "PAI"
                localStatus = 4
            Case Else
                localStatus = 0
        End Select
        End If

        UpdtExpenseRec.lblBudgetingUser.Text = GlobalSelectedUserName
        UpdtExpenseRec.lblPassID.Text = ID
        UpdtExpenseRec.YearSelection.Text = GlobalSelectedBudgetYear

        UpdtExpenseRec.txtExpenseDescription.Text = Trim(sDescription)

        NewAmount = Trim(sAmount)
        NewAmount = Replace(NewAmount, ",", "")

        ' The index refers to the item order of UpdtExpenseRec.StatusSelection: 0 for none, then
        ' N/A, waiting, check written, paid.
        UpdtExpenseRec.StatusSelection.SelectedIndex = localStatus

        UpdtExpenseRec.txtExpenseAmt.Text = NewAmount

        UpdtExpenseRec.lblPassID.Visible = False

        UpdtExpenseRec.Show()
        UpdtExpenseRec.Focus()

    End Sub

    ''' <summary>
    ''' Closes this form and opens the add-income form, passing the user name through its label.
    ''' </summary>
    Private Sub AddIncomeButton_Click(sender As Object, e As EventArgs) Handles AddIncomeButton.Click
        Close()
        AddIncomeRec.lblBudgetingUser.Text = GlobalSelectedUserName
        AddIncomeRec.Show()
        AddIncomeRec.Focus()
    End Sub

    ''' <summary>
    ''' Opens an editor for the double-clicked cell. Column 0 goes to the description editor, column
    ''' 1 to the status editor, and any other column, the amount or the ID column, to the amount
    ''' editor. CurrText is read from the current cell before the summary-row check.
    ''' </summary>
    Private Sub ExpensesGrid_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles ExpensesGrid.CellDoubleClick
        Dim R As Integer
        R = ExpensesGrid.CurrentRow.Index

        Dim CurrCell As Integer = ExpensesGrid.CurrentCell.ColumnIndex
        Dim CurrText As String
        CurrText = Trim(ExpensesGrid.CurrentCell.Value)

        If ExpensesGrid(3, R).Value = "NOPROCESS" Then Exit Sub

        Dim ID As Integer
        ID = ExpensesGrid(3, R).Value

        ' Case Else catches every column index other than 0 and 1, so a double-click on column 3
        ' also opens the amount editor.
        Select Case CurrCell
            Case 0
                ' current cell is the Description cell (column 0).
                Me.Close()
                UpdtDescription.lblFieldTitle.Text = "Update Expense Description"
                UpdtDescription.lblBudgetingUser.Text = GlobalSelectedUserName
                UpdtDescription.lblFieldName.Text = "Expense Description:"
                UpdtDescription.txtDescription.Text = Trim(CurrText)
                UpdtDescription.lblPassID.Text = ID
                ' "E" is the same IncomeExpenseSwitch value the expense query filters on. The
                ' hidden label passes it to the shared description editor.
                UpdtDescription.lblPassBudgetSwitch.Text = "E"
                UpdtDescription.lblPassID.Visible = False
                UpdtDescription.lblPassBudgetSwitch.Visible = False
                UpdtDescription.Show()
                UpdtDescription.Focus()
            Case 1
                ' current cell is the Expense status cell (column 1).
                Me.Close()
                UpdtStatus.lblBudgetingUser.Text = GlobalSelectedUserName
                UpdtStatus.lblPassID.Text = ID
                CurrText = Trim(CurrText)
                ' After Trim, the single-space label for unknown or blank codes is empty, so the
                ' status editor receives "Blank".
                If Len(CurrText) < 1 Then
                    UpdtStatus.StatusSelection.Text = "Blank"
                Else
                    UpdtStatus.StatusSelection.Text = CurrText
                End If

                UpdtStatus.lblPassID.Visible = False
                UpdtStatus.Show()
                UpdtStatus.Focus()

            Case Else
                ' current cell is the Amount cell (column 2).
                Me.Close()
                UpdtBudgetAmt.lblFieldTitle.Text = "Update Expense Amount"
                UpdtBudgetAmt.lblBudgetingUser.Text = GlobalSelectedUserName
                UpdtBudgetAmt.lblFieldName.Text = "Expense Amount:"
                Dim sTemp As String
                ' Removes the commas added by FormatNumber before the amount is edited.
                sTemp = Replace(CurrText, ",", "")
                UpdtBudgetAmt.txtBudgetAmt.Text = Trim(sTemp)
                UpdtBudgetAmt.lblPassID.Text = ID
                UpdtBudgetAmt.lblPassBudgetSwitch.Text = "E"
                UpdtBudgetAmt.lblPassID.Visible = False
                UpdtBudgetAmt.lblPassBudgetSwitch.Visible = False
                UpdtBudgetAmt.Show()
                UpdtBudgetAmt.Focus()
         End Select
    End Sub

    ''' <summary>
    ''' Income version of the double-click editor: column 0 opens the description editor, and any
    ''' other column opens the amount editor. Both receive "I" as the switch.
    ''' </summary>
    Private Sub IncomeGrid_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles IncomeGrid.CellDoubleClick
        Dim R As Integer
        R = IncomeGrid.CurrentRow.Index

        Dim CurrCell As Integer = IncomeGrid.CurrentCell.ColumnIndex
        Dim CurrText As String
        CurrText = Trim(IncomeGrid.CurrentCell.Value)

        If IncomeGrid(2, R).Value = "NOPROCESS" Then Exit Sub

        Dim ID As Integer
        ID = IncomeGrid(2, R).Value

        If CurrCell = 0 Then
            ' current cell is the Description cell (column 0).
            Me.Close()
            UpdtDescription.lblFieldTitle.Text = "Update Income Description"
            UpdtDescription.lblBudgetingUser.Text = GlobalSelectedUserName
                UpdtDescription.lblFieldName.Text = "Source of Income:"
                UpdtDescription.txtDescription.Text = Trim(CurrText)
            UpdtDescription.lblPassID.Text = ID
            UpdtDescription.lblPassBudgetSwitch.Text = "I"
            UpdtDescription.lblPassID.Visible = False
            UpdtDescription.lblPassBudgetSwitch.Visible = False
            UpdtDescription.Show()
            UpdtDescription.Focus()
        Else
                ' current cell is the Amount cell (column 1).
                Me.Close()
            UpdtBudgetAmt.lblFieldTitle.Text = "Update Income Amount"
            UpdtBudgetAmt.lblBudgetingUser.Text = GlobalSelectedUserName
            UpdtBudgetAmt.lblFieldName.Text = "Income Amount:"
            Dim sTemp As String
            sTemp = Replace(CurrText, ",", "")
            UpdtBudgetAmt.txtBudgetAmt.Text = Trim(sTemp)
            UpdtBudgetAmt.lblPassID.Text = ID
            UpdtBudgetAmt.lblPassBudgetSwitch.Text = "I"
            UpdtBudgetAmt.lblPassID.Visible = False
            UpdtBudgetAmt.lblPassBudgetSwitch.Visible = False
            UpdtBudgetAmt.Show()
            UpdtBudgetAmt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies the user's template rows for the selected pay period sort into the selected budget,
    ''' after a confirmation. Templates are matched on user and sort only, not on year or month.
    ''' Existing budget rows are left in place, so loading the same template twice adds every row
    ''' twice. The form is then rebuilt.
    ''' </summary>
    Private Sub TemplateButton_Click(sender As Object, e As EventArgs) Handles TemplateButton.Click

        ' Template arrays hold at most 101 income rows and 201 expense rows (indices 0 to 100 and
        ' 0 to 200).
        Dim iTemplateIncome(100, 3) As String
        Dim iTemplateExpenses(200, 3) As String

        Dim sExpDescription As String, sExpAmt As String
        Dim sIncDescription As String, sIncAmt As String

        Dim i As Integer, ex As Integer

        Dim connectionString As String =
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + GlobalDatabaseUNCName

        Dim sqlQuery As String
        Dim dbConnection As New OleDb.OleDbConnection(connectionString)
        dbConnection.Open()

        sqlQuery =
            "SELECT * FROM BudgetTemplates where " +
                " ((IncomeExpenseSwitch = 'I') " +
                " and (UserName = ?) " +
                " and (PayPeriodSort = ?))"

        ' execute query
        Dim commandDatabase As New OleDb.OleDbCommand(sqlQuery, dbConnection)
        ' Only two ? marks in this query: user, then pay period sort.
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedUserName, ""))
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedBudgetPayPeriodSort, ""))

        ' return values to reader object.
        Dim reader As OleDb.OleDbDataReader
        reader = commandDatabase.ExecuteReader

        ' Traverse the rows, and populate the income template array.

        i = 0
        While reader.Read


            sIncDescription = reader("IncomeDescription").ToString()
            sIncAmt = reader("IncomeAmt").ToString

            iTemplateIncome(i, 0) = sIncDescription
            iTemplateIncome(i, 1) = sIncAmt
            i = i + 1

        End While

        reader.Close()
        dbConnection.Close()


        ' A new connection is opened for the expense template query. The income connection is
        ' already closed.
        dbConnection = New OleDb.OleDbConnection(connectionString)
        dbConnection.Open()

        sqlQuery =
            "SELECT * FROM BudgetTemplates where " +
                " ((IncomeExpenseSwitch = 'E') " +
                " and (UserName = ?) " +
                " and (PayPeriodSort = ?))"

        ' execute query
        commandDatabase = New OleDb.OleDbCommand(sqlQuery, dbConnection)
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedUserName, ""))
        commandDatabase.Parameters.AddWithValue("?", If(GlobalSelectedBudgetPayPeriodSort, ""))

        ' return values to reader object.
        reader = commandDatabase.ExecuteReader

        ' Traverse the rows, and populate the expense template array.

        ex = 0
        While reader.Read
            sExpDescription = reader("ExpenseDescription").ToString()
            sExpAmt = reader("ExpenseAmt").ToString

            iTemplateExpenses(ex, 0) = sExpDescription
            iTemplateExpenses(ex, 1) = sExpAmt
            ex = ex + 1

        End While

        reader.Close()
        dbConnection.Close()

        ' Make sure that we have some template income or expense records to load.

        If i < 1 And ex < 1 Then
            ' Shown only when both template queries returned no rows. A template with only income
            ' rows or only expense rows still loads.
            MsgBox("You have not yet configured any Template records for this Pay Period.")
            Exit Sub
        End If

        ' If we have budget records for this pay period that are already in place, make them 
        ' confirm that they want to load template values into the exiting budget for this pay period.

        If GlobalSelectedBudgetHasRecords = "Y" Then
            ' The prompt wording depends on the flag set by the last load of this form.
            Dim pressed = MsgBox("You have existing budget records for this pay period.  Please confirm the template load?", vbYesNo, "Please Confirm")
            Select Case pressed
                Case vbYes
                    GoTo ConfirmedTemplateLoad
                Case vbNo
                    Exit Sub
            End Select

        Else
            ' No existing budget, but check for template load confirmation anyway
            Dim pressed = MsgBox("Please confirm template load?", vbYesNo, "Please Confirm")
            Select Case pressed
                Case vbYes
                    GoTo ConfirmedTemplateLoad
                Case vbNo
                    Exit Sub
            End Select
        End If

        ' Got the approval, so now process the template array by adding records to the budgets table.
        ' Add expense records first....

ConfirmedTemplateLoad:

        Dim dbExpenseConnection As New OleDb.OleDbConnection(connectionString)
        dbExpenseConnection.Open()

        ' Runs ex times. When ex is 0 the loop body is skipped.
        For eee = 0 To (ex - 1)

            ' Expense rows get blank income fields and status 'BL'. LoadExpensesArray shows 'BL'
            ' as a single space. The seven ? marks take user, year, month, description, amount,
            ' sort and pay period description, in that order.
            sqlQuery =
                "INSERT INTO Budget " +
                    "(UserName, BudgetYear, BudgetMonth, IncomeExpenseSwitch, IncomeDescription, " +
                    "IncomeAmt, ExpenseDescription, ExpenseAmt, ExpenseStatus, " +
                    "PayPeriodSort, PayPeriodDescription) " +
                    "VALUES " +
                    "(?, ?, ?, 'E', '', '', ?, ?, 'BL', ?, ?)"


            ' A new command is built for each row on the one open connection.
            Dim commandInsert As New OleDb.OleDbCommand(sqlQuery, dbExpenseConnection)
            commandInsert.Parameters.AddWithValue("?", If(GlobalSelectedUserName, ""))
            commandInsert.Parameters.AddWithValue("?", If(GlobalSelectedBudgetYear, ""))
            commandInsert.Parameters.AddWithValue("?", If(GlobalSelectedBudgetMonth, ""))
            commandInsert.Parameters.AddWithValue("?", If(iTemplateExpenses(eee, 0), ""))
            commandInsert.Parameters.AddWithValue("?", If(iTemplateExpenses(eee, 1), ""))
            commandInsert.Parameters.AddWithValue("?", If(GlobalSelectedBudgetPayPeriodSort, ""))
            ' Stores the same pay period description shown in the header label.
            commandInsert.Parameters.AddWithValue("?", If(GlobalPayPeriodsDescriptionArray(GlobalSelectedBudgetPayPeriodSort), ""))
            commandInsert.ExecuteNonQuery()
        Next
        ' Close connection
        dbExpenseConnection.Close()

        ' Add income records next....
        Dim dbIncomeConnection As New OleDb.OleDbConnection(connectionString)
        dbIncomeConnection.Open()

        ' Income rows are inserted after all expense rows, with blank expense fields and an empty
        ' status.
        For iii = 0 To (i - 1)
            sqlQuery =
                "INSERT INTO Budget " +
                    "(UserName, BudgetYear, BudgetMonth, IncomeExpenseSwitch, IncomeDescription, " +
                    "IncomeAmt, ExpenseDescription, ExpenseAmt, ExpenseStatus, " +
                    "PayPeriodSort, PayPeriodDescription) " +
                    "VALUES " +
                    "(?, ?, ?, 'I', ?, ?, '', '', '', ?, ?)"


            Dim commandInsert As New OleDb.OleDbCommand(sqlQuery, dbIncomeConnection)
            commandInsert.Parameters.AddWithValue("?", If(GlobalSelectedUserName, ""))
            commandInsert.Parameters.AddWithValue("?", If(GlobalSelectedBudgetYear, ""))
            commandInsert.Parameters.AddWithValue("?", If(GlobalSelectedBudgetMonth, ""))
            commandInsert.Parameters.AddWithValue("?", If(iTemplateIncome(iii, 0), ""))
            commandInsert.Parameters.AddWithValue("?", If(iTemplateIncome(iii, 1), ""))
            commandInsert.Parameters.AddWithValue("?", If(GlobalSelectedBudgetPayPeriodSort, ""))
            commandInsert.Parameters.AddWithValue("?", If(GlobalPayPeriodsDescriptionArray(GlobalSelectedBudgetPayPeriodSort), ""))
            commandInsert.ExecuteNonQuery()

        Next
        ' Close connection
        dbIncomeConnection.Close()

        ' Refresh the screen with the new records....

        Me.Controls.Clear()
        InitializeComponent()
        ' Rebuilds the form so the new rows, totals and remaining amount appear, and the records
        ' flag is worked out again.
        DisplayBudget_Load(e, e)

    End Sub

    ''' <summary>
    ''' Deletes every Budget row, income and expense, for the selected user, year, month and pay
    ''' period sort. The button is enabled only when the last load found records.
    ''' </summary>
    Private Sub DelALLButton_Click(sender As Object, e As EventArgs) Handles DelALLButton.Click

        ' confirm delete all

        Dim pressed = MsgBox("Are you sure that you want to remove all records from this Pay Period?", vbYesNo, "Remove all budget records?")
        Select Case pressed
            Case vbYes
                GoTo ConfirmedDeleteAll
            Case vbNo
                Exit Sub
        End Select

ConfirmedDeleteAll:

        Dim sqlDelete As String

        ' Establish current database connection
        Dim connectionString As String =
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + GlobalDatabaseUNCName

        ' open connection
        Dim dbConnection As New OleDb.OleDbConnection(connectionString)
        dbConnection.Open()
        sqlDelete = "DELETE * FROM Budget where " +
            "((UserName = ?) And " +
            "(BudgetYear = ?) And " +
            "(BudgetMonth = ?) And " +
            "(PayPeriodSort = ?))"
        Dim commandDelete As New OleDb.OleDbCommand(sqlDelete, dbConnection)
        commandDelete.Parameters.AddWithValue("?", If(GlobalSelectedUserName, ""))
        commandDelete.Parameters.AddWithValue("?", If(GlobalSelectedBudgetYear, ""))
        commandDelete.Parameters.AddWithValue("?", If(GlobalSelectedBudgetMonth, ""))
        commandDelete.Parameters.AddWithValue("?", If(GlobalSelectedBudgetPayPeriodSort, ""))
        ' Template rows in BudgetTemplates are not touched, so they can be loaded again
        ' afterwards.
        commandDelete.ExecuteNonQuery()

        ' clear connection
        dbConnection.Close()

        ' After the rebuild both grids hold only summary rows: income Total 0, Z-Remaining 0 and
        ' expense Total 0. The records flag stays "N", so delete-all is disabled.
        Me.Controls.Clear()
        InitializeComponent()
        DisplayBudget_Load(e, e)

    End Sub

End Class
