Imports System.Data.OleDb

Public Class AddIncomeRec

    ' if user decides to cancel - close and return to previous window
    Private Sub Cancel6Button_Click(sender As Object, e As EventArgs) Handles Cancel6Button.Click
        ' Close does not end this handler, so the budget display is still shown and focused
        ' afterwards.
        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()
    End Sub

    ' just part of the default code generated to handle changes in the text box
    Private Sub txtDescription_TextChanged(sender As Object, e As EventArgs) Handles txtDescription.TextChanged
        Return
    End Sub

    ' user must have clicked on Add for a new income record in the budget
    Private Sub AddButton6_Click(sender As Object, e As EventArgs) Handles AddButton6.Click
        Dim IncomeDescriptionHold As String
        Dim ProposedNewIncomeAmt As String
        Dim DatabaseConnectionString As String
        Dim DatabaseCommandString As String
        Dim DatabaseConnection As OleDbConnection
        Dim DatabaseCommand As OleDbCommand

        ' delete leading/trailing spaces from the entered description
        IncomeDescriptionHold = Trim(txtDescription.Text)

        ' delete leading/trailing spaces from the entered amount
        ProposedNewIncomeAmt = Trim(txtIncomeAmt.Text)

        '  --- DESCRIPTION ELEMENT
        '   3 to 60 characters, letters plus the listed punctuation characters
        If ZFunctions.AllPurposeEdit(IncomeDescriptionHold, 3, 60, "Y", "Y", " !&#()-_.,/?'") <> "Y" Then
            ' The check runs on the trimmed text, so leading and trailing spaces never count
            ' toward the 3 to 60 characters.
            MsgBox("Invalid Source of Income (too short or contains invalid characters)")
            Exit Sub
        End If

        ' --- AMOUNT ELEMENT
        ' the number may not exceed 99999 and must be integer only (no decimals)
        If ZFunctions.AllPurposeEdit(ProposedNewIncomeAmt, 1, 5, "N", "Y", "") <> "Y" Then
            MsgBox("Invalid Income Amount")
            Exit Sub
        End If

        ' -------------------
        '  add the income record to the budget and return to Display Budget
        ' -------------------

        ' establish connection to the database
        DatabaseConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + mainform.GlobalDatabaseUNCName
        ' The Jet 4.0 provider only loads in a 32-bit process.
        DatabaseConnection = New OleDbConnection(DatabaseConnectionString)
        DatabaseConnection.Open()

        ' define and execute the insert command
        DatabaseCommandString = "INSERT INTO Budget (UserName, BudgetYear, BudgetMonth, IncomeExpenseSwitch, IncomeDescription," +
                                " IncomeAmt, ExpenseDescription, ExpenseAmt, ExpenseStatus, PayPeriodSort, PayPeriodDescription)" +
                                " VALUES (?, ?, ?, 'I', ?, ?, '', '', '', ?, ?)"

        DatabaseCommand = New OleDbCommand(DatabaseCommandString, DatabaseConnection)
        ' OLE DB binds parameters by position, not by name, so these seven calls must stay in the
        ' same order as the ? marks in the statement.
        DatabaseCommand.Parameters.AddWithValue("?", mainform.GlobalSelectedUserName)
        DatabaseCommand.Parameters.AddWithValue("?", mainform.GlobalSelectedBudgetYear)
        DatabaseCommand.Parameters.AddWithValue("?", mainform.GlobalSelectedBudgetMonth)
        DatabaseCommand.Parameters.AddWithValue("?", IncomeDescriptionHold)
        ' The amount is bound as the trimmed text, not a number. It has already passed the 1 to 5
        ' digit check, so its largest value is 99999.
        DatabaseCommand.Parameters.AddWithValue("?", ProposedNewIncomeAmt)
        DatabaseCommand.Parameters.AddWithValue("?", mainform.GlobalSelectedBudgetPayPeriodSort)
        ' The pay period description is looked up with the same sort value bound just above, so
        ' the two stored columns always agree.
        DatabaseCommand.Parameters.AddWithValue("?", mainform.GlobalPayPeriodsDescriptionArray(CInt(mainform.GlobalSelectedBudgetPayPeriodSort)))
        ' drop the database connection, also after a failed insert, and return to Display Budget
        Try
            DatabaseCommand.ExecuteNonQuery()
        Finally
            DatabaseConnection.Close()
        End Try
        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()

    End Sub

End Class
