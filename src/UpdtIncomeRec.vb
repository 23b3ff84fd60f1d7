Public Class UpdtIncomeRec

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Back4Button_Click(sender As Object, e As EventArgs) Handles Back4Button.Click

        ' Closing does not stop this handler, so the budget display is still shown afterwards.
        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()

    End Sub

    Private Sub UpdtIncomeRec_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Exit Sub
    End Sub


    Private Sub lblBudgetingUser_Click(sender As Object, e As EventArgs) Handles lblBudgetingUser.Click

    End Sub

    Private Sub Updt4Button_Click(sender As Object, e As EventArgs) Handles Updt4Button.Click

        Dim CurrentSelectedMonth As Integer
        Dim CurrentSelectedPayPeriod As Integer
        Dim CurrentSelectedYear As Integer

        Dim SelectedMonth As Integer
        Dim SelectedPayPeriod As Integer
        Dim SelectedYear As Integer

        Dim NewBudgetMonth As String
        Dim NewPayPeriodDescription As String

        'This procedure is used to update Income detail record based on maintenance option
        'Entry can be from either Budget Expense line entry or else from Maintain Budget option on Main Menu
        Dim Temp4IncomeDescription As String = Trim(txtIncomeDescription.Text)
        Dim Temp4IncomeAmt As String = Trim(txtIncomeAmt.Text)

        'this Case statement is used to alert the user if they are change the values of Month,Pay Period or Year
        'it will essentially warn the user as these changes will result in the record being reloaded into a
        'different pay period.

        CurrentSelectedMonth = GlobalSelectedBudgetMonth
        CurrentSelectedPayPeriod = GlobalSelectedBudgetPayPeriodSort
        CurrentSelectedYear = GlobalSelectedBudgetYear

        ' SelectedIndex is zero-based, so "01-January" at index 0 becomes month 1, matching the
        ' stored month numbers.
        SelectedMonth = MonthSelection.SelectedIndex + 1
        SelectedPayPeriod = PayPeriodSelection.SelectedIndex + 1
        SelectedYear = YearSelection.Text


        'Logic performs a test comparing selected display Month, pay period and Year values. If ANY of the values are changed then it will
        'need to reload the record following the update
        If CurrentSelectedMonth = SelectedMonth And CurrentSelectedPayPeriod = SelectedPayPeriod And CurrentSelectedYear = SelectedYear Then
        Else
            ' YesNo shows Yes and No buttons only, so the update goes ahead only after Yes.
            Select Case MsgBox("Did you intend to change the month, pay period or year?", MsgBoxStyle.YesNo, "Changing Pay Period")
                Case MsgBoxResult.Yes
                    'If any of these values have changed then set up the correct DATEs  and related PayPeriodDescription values
                    'using the values that were stored in the Budget Display arrays when the form was loaded.
                    'NewPayPeriodDescription is established by reading the value in the DisplayBudget arrays for this description 
                    'NewBudgetMonth uses a statement with Right to pad a month value with leading zeros for example 04 is forced
                    'instead of just 4
                    NewPayPeriodDescription = GlobalPayPeriodsDescriptionArray(SelectedPayPeriod)
                    ' Adding 100 before taking the right two characters pads the month to two
                    ' digits, for example 4 becomes "104" and then "04", while 11 becomes "111"
                    ' and then "11".
                    NewBudgetMonth = SelectedMonth + 100
                    NewBudgetMonth = Microsoft.VisualBasic.Right(NewBudgetMonth, 2)
                Case MsgBoxResult.No
                    Exit Sub
                    End Select
            End If

            'Validation Tests using functions from ZFunctions

            If ZFunctions.AllPurposeEdit(Temp4IncomeDescription, 3, 60, "Y", "Y", " !&#$()-_.,/?'") <> "Y" Then
                MsgBox("Invalid Source of Income (too short or contains invalid characters)")
                Exit Sub
            End If

            ' The 5-character limit matches the amount text box MaxLength of 5.
            If ZFunctions.AllPurposeEdit(Temp4IncomeAmt, 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Income Amount")
                Exit Sub
            End If

            'Creates the connect string and opens the connection
            Dim connectionstring4 As String = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GlobalDatabaseUNCName)
            Dim connection4 As New OleDb.OleDbConnection(connectionstring4)
            connection4.Open()

            Dim sqlstring4 As String  'sqlstring variable name set differently here since ultimately do a full query on the display form
            'Test to see if the new display values are the same as the old values.  If the same then 
            'proceed normally otherwise the update statement needs to change the month, pay period, year
            ' description


            If CurrentSelectedMonth = SelectedMonth And CurrentSelectedPayPeriod = SelectedPayPeriod And CurrentSelectedYear = SelectedYear Then
                ' lblPassID must hold the record's numeric ID before this runs; CInt throws if it
                ' does not.
                sqlstring4 =
                "UPDATE Budget" &
                    " SET IncomeDescription = ?" &
                    ", IncomeAmt = ?" &
                    " where (ID = " & CInt(lblPassID.Text) & ")"
            Else
                sqlstring4 =
                "UPDATE Budget" &
                    " SET IncomeDescription = ?" &
                    ", IncomeAmt = ?" &
                    ", BudgetMonth = ?" &
                    ", PayPeriodSort = ?" &
                    ", BudgetYear = ?" &
                    ", PayPeriodDescription = ?" &
                    " where (ID = " & CInt(lblPassID.Text) & ")"

            End If

            ' OleDb matches ? placeholders by position, not by name, so the parameters must be
            ' added in the same order as the columns in the SET list.
            Dim command4 As New OleDb.OleDbCommand(sqlstring4, connection4)
            command4.Parameters.AddWithValue("@IncomeDescription", Temp4IncomeDescription)
            command4.Parameters.AddWithValue("@IncomeAmt", Temp4IncomeAmt)
            ' This must repeat the test that chose the SQL text, so the number of parameters
            ' always matches the number of ? placeholders.
            If Not (CurrentSelectedMonth = SelectedMonth And CurrentSelectedPayPeriod = SelectedPayPeriod And CurrentSelectedYear = SelectedYear) Then
                command4.Parameters.AddWithValue("@BudgetMonth", NewBudgetMonth & "")
                command4.Parameters.AddWithValue("@PayPeriodSort", CStr(SelectedPayPeriod))
                command4.Parameters.AddWithValue("@BudgetYear", CStr(SelectedYear))
                command4.Parameters.AddWithValue("@PayPeriodDescription", NewPayPeriodDescription & "")
            End If

        ' If the update fails, the message is shown and the form still closes and returns to the
        ' budget display.
        Try
            command4.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            command4.Dispose()
            connection4.Close()
        End Try

        'Close the current form and load the Budget display screen
        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()

        End Sub
End Class
