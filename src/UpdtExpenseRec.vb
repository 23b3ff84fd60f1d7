' Updates one expense row of the Budget table in an Access database through OLE DB, then returns
' to the DisplayBudget form. The update handler compares the month, pay period and year picked on
' the form with the global selected budget values. If they differ and the user confirms, the row
' is also moved to the new period. Input is checked with ZFunctions.AllPurposeEdit before any
' connection opens, and the row is found by the ID held in lblPassID.
Imports System.Data.OleDb

Public Class UpdtExpenseRec

    ''' <summary>
    ''' Leaves without saving anything and hands control back to DisplayBudget.
    ''' </summary>
    Private Sub Back6Button_Click(sender As Object, e As EventArgs) Handles Back6Button.Click
        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()
    End Sub

    Private Sub Updt6Button_Click(sender As Object, e As EventArgs) Handles Updt6Button.Click
        Dim MonthText As String
        Dim PayPeriodText As String
        Dim MonthNumber As Integer
        Dim PayPeriod As Integer
        Dim Year As Integer
        Dim SelectedMonth As Integer
        Dim SelectedPayPeriod As Integer
        Dim SelectedYear As Integer

        Dim StatusText As String

        'Pick up text boxes
        Dim tempExpenseDescription As String = Trim(txtExpenseDescription.Text)
        Dim tempStatus As String = StatusSelection.Text
        Dim tempExpenseAmt As String = Trim(txtExpenseAmt.Text)

        'See if Pay period, month and year were changed
        MonthNumber = GlobalSelectedBudgetMonth
        PayPeriod = GlobalSelectedBudgetPayPeriodSort
        Year = GlobalSelectedBudgetYear

        ' SelectedIndex is zero-based, so adding 1 gives month and pay period numbers on the same
        ' scale as the global values they are compared with.
        SelectedMonth = MonthSelection.SelectedIndex + 1
        SelectedPayPeriod = PayPeriodSelection.SelectedIndex + 1
        SelectedYear = YearSelection.Text

        If MonthNumber <> SelectedMonth Or PayPeriod <> SelectedPayPeriod Or Year <> SelectedYear Then

            Select Case MsgBox("Did you intend to change the month, pay period or year?", MsgBoxStyle.YesNo, "Changing Pay Period")
                Case MsgBoxResult.Yes
                    ' PayPeriodText and MonthText are only assigned on this Yes branch, which is
                    ' the only path where the period differs and they are used.
                    PayPeriodText = GlobalPayPeriodsDescriptionArray(SelectedPayPeriod)
                    ' Pads the month to two digits: month 3 becomes 103, and its right two
                    ' characters give "03".
                    MonthText = SelectedMonth + 100
                    MonthText = Microsoft.VisualBasic.Right(MonthText, 2)
                Case MsgBoxResult.No
                    Exit Sub
            End Select

        End If

        'Call AllPurposeEdit function to make sure no invalid characters are included
        If ZFunctions.AllPurposeEdit(tempExpenseDescription, 3, 60, "Y", "Y", " !&#$()-_.,/?'") <> "Y" Then  'Make sure the description has at least 3 characters and only valid characters
            MsgBox("Invalid Expense Description (too short or contains invalid characters)")
            Exit Sub
        Else
            If ZFunctions.AllPurposeEdit(tempExpenseAmt, 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            End If
        End If

        'Live code to change status to abbreviations for actual data file update
        tempStatus = tempStatus.ToUpper
        ' Converts the displayed status into the two-letter code that is stored; any unmatched
        ' text, including empty, is stored as "BL".
        Select Case tempStatus
            Case "PAID"
                StatusText = "PD"
            Case "CHECK WRITTEN"
                StatusText = "CW"
            Case "WAITING FOR BILL"
                StatusText = "WB"
            Case "N/A"
                StatusText = "NA"
            Case Else  'Must be blank
                StatusText = "BL"
        End Select

        'Open connection to where hold my Budgets table is stored
        Dim ProviderString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + GlobalDatabaseUNCName
        Dim myConnection As OleDbConnection = New OleDbConnection(ProviderString)
        myConnection.Open()

        Dim myUpdate As OleDbCommand                                                               'Run the command to update the database
        Dim mySQL As String

        ' The unchanged-period statement updates only the three expense fields, while the other
        ' also rewrites the period columns.
        If MonthNumber = SelectedMonth And PayPeriod = SelectedPayPeriod And Year = SelectedYear Then
            mySQL = "UPDATE Budget SET ExpenseDescription = ?, ExpenseStatus = ?, ExpenseAmt = ? where (ID = ?)"
        Else
            mySQL = "UPDATE Budget SET ExpenseDescription = ?, ExpenseAmt = ?, ExpenseStatus = ?, BudgetMonth = ?, PayPeriodSort = ?, BudgetYear = ?, PayPeriodDescription = ? where (ID = ?)"
        End If

        myUpdate = New OleDbCommand(mySQL, myConnection)
        myUpdate.Parameters.AddWithValue("@ExpenseDescription", tempExpenseDescription)
        ' OLE DB binds ? placeholders by position, not name, so each branch adds values in exactly
        ' the column order of its SQL string, which lists ExpenseStatus and ExpenseAmt in opposite
        ' orders.
        If MonthNumber = SelectedMonth And PayPeriod = SelectedPayPeriod And Year = SelectedYear Then
            myUpdate.Parameters.AddWithValue("@ExpenseStatus", StatusText)
            myUpdate.Parameters.AddWithValue("@ExpenseAmt", tempExpenseAmt)
        Else
            myUpdate.Parameters.AddWithValue("@ExpenseAmt", tempExpenseAmt)
            myUpdate.Parameters.AddWithValue("@ExpenseStatus", StatusText)
            ' Falls back to an empty string if MonthText was never assigned.
            myUpdate.Parameters.AddWithValue("@BudgetMonth", If(MonthText, String.Empty))
            myUpdate.Parameters.AddWithValue("@PayPeriodSort", CStr(SelectedPayPeriod))
            myUpdate.Parameters.AddWithValue("@BudgetYear", CStr(SelectedYear))
            myUpdate.Parameters.AddWithValue("@PayPeriodDescription", If(PayPeriodText, String.Empty))
        End If
        ' ID goes last to match the final placeholder in the WHERE clause of both statements.
        myUpdate.Parameters.AddWithValue("@ID", CType(lblPassID.Text, Integer))
        Try
            myUpdate.ExecuteNonQuery()
        Catch excep As Exception
            ' A failed update only shows the message; the form still closes and returns to
            ' DisplayBudget below.
            MsgBox(excep.Message)
        Finally
            ' Runs whether or not the update succeeded, so the connection is always closed before
            ' leaving.
            myUpdate.Dispose()                'close the command
            myConnection.Close()              'Close the connection now
        End Try

        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()

    End Sub
End Class
