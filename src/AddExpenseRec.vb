' Adds one or more expense rows to the Budget table for the user, year, month and pay period
' already selected on mainform. On load it reads that user's fixed, recurring bills from the Bills
' table into mainform.GlobalBillsArray and sets mainform.GlobalBillsCount to the last used index.
' It then shows one checkbox and amount box per bill, up to fifteen, and resizes the form to fit.
' On Add it gathers the free-typed entry plus every checked bill and validates each through
' ZFunctions.AllPurposeEdit. Only after every check passes does it open the database and insert
' one row per entry. Both Add and Cancel end by closing this form and bringing DisplayBudget
' forward.
Imports System.Data.OleDb
Public Class AddExpenseRec

    ''' <summary>
    ''' Empty handler, so typing in the free-form amount box triggers nothing; the value is read
    ''' only when Add is clicked.
    ''' </summary>
    Private Sub txtExpenseAmt0_TextChanged(sender As Object, e As EventArgs) Handles txtExpenseAmt0.TextChanged


    End Sub

    ''' <summary>
    ''' Closes this form without touching the database and returns the user to the budget display.
    ''' </summary>
    Private Sub Cancel1Button_Click(sender As Object, e As EventArgs) Handles Cancel1Button.Click

        '   Cancel
        Me.Close()
        ' The lines after Me.Close still run, so DisplayBudget is shown and focused as this form
        ' goes away.
        DisplayBudget.Show()
        DisplayBudget.Focus()
    End Sub

    Private Sub txtExpenseAmt11_TextChanged(sender As Object, e As EventArgs) Handles txtExpenseAmt11.TextChanged

    End Sub

    Private Sub txtExpenseAmt12_TextChanged(sender As Object, e As EventArgs) Handles txtExpenseAmt12.TextChanged

    End Sub

    Private Sub txtExpenseAmt15_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtExpenseAmt15.TextChanged

    End Sub

    Private Sub AddExpenseRec_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '   This screen collects a record to add to the Budget table.  However, it does so 
        '   in batches.  That is, the subscript of every checked expense is added to the Budget
        '   table, and each is known as a "record".

        '   First we retrieve this user's "fixed, recurring" bills.
        '   We need to set up checkboxes and textboxes for each of these.  Note that there is
        '   a maximum of 15 checkboxes available.  This is the maximum number of "fixed,
        '   recurring" expenses allowed.


        '   First, get the "Fixed, Recurring" expense items from the Bills table
        Dim connString As String
        ' These locals are used only for the Bills query below.
        Dim Str As String
        Dim CurrentBill As String
        Dim CurrentAmount As String
        Dim OleDbCmd As OleDbCommand
        Dim oleReader As OleDbDataReader
        Dim icount As Integer

        ' Jet OLE DB connection string pointing at the database file path held on mainform;
        ' AddButton1_Click builds the same string for its inserts.
        connString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName

        '   Get the user's fixed recurring bills and fill an array to store them
        Dim oleCn As OleDbConnection 'Connection object(file)
        oleCn = New OleDbConnection(connString) 'Initialize connection
        oleCn.Open()
        ' Ordering by ExpenseDescription fixes the order in which bills fill checkboxes 1 through
        ' 15.
        Str = "SELECT * FROM Bills where " & _
              " (UserName = ?) " & _
              " order by ExpenseDescription"
        OleDbCmd = New OleDbCommand(Str, oleCn)
        ' OleDb parameters are positional, so this single value binds to the one "?" in the WHERE
        ' clause; appending "" turns a Nothing user name into an empty string.
        OleDbCmd.Parameters.AddWithValue("?", mainform.GlobalSelectedUserName & "")
        oleReader = OleDbCmd.ExecuteReader

        ' icount is the next free row in GlobalBillsArray, starting at row zero.
        icount = 0
        Do While oleReader.Read()
            CurrentBill = oleReader("ExpenseDescription").ToString
            CurrentAmount = oleReader("ExpenseAmt").ToString
            ' Column 0 of each row holds the bill description and column 1 holds its amount as
            ' text; the Select Case below reads both back by row index.
            mainform.GlobalBillsArray(icount, 0) = CurrentBill
            mainform.GlobalBillsArray(icount, 1) = CurrentAmount
            icount = icount + 1
        Loop
        ' Stores the index of the last bill rather than the count. With three bills icount ends at
        ' 3, so this is 2; with no bills it is -1. The checks and the For loop below rely on that
        ' meaning.
        mainform.GlobalBillsCount = icount - 1

        ' The reader is closed before the connection, and both are done before any controls are
        ' touched.
        oleReader.Close()
        oleCn.Close()

        '   Make all expense checkboxes and amount textbox invisible
        cbxExpenseDesc1.Visible = False
        cbxExpenseDesc2.Visible = False
        cbxExpenseDesc3.Visible = False
        cbxExpenseDesc4.Visible = False
        cbxExpenseDesc5.Visible = False
        cbxExpenseDesc6.Visible = False
        cbxExpenseDesc7.Visible = False
        cbxExpenseDesc8.Visible = False
        cbxExpenseDesc9.Visible = False
        cbxExpenseDesc10.Visible = False
        cbxExpenseDesc11.Visible = False
        cbxExpenseDesc12.Visible = False
        cbxExpenseDesc13.Visible = False
        cbxExpenseDesc14.Visible = False
        cbxExpenseDesc15.Visible = False
        txtExpenseAmt1.Visible = False
        txtExpenseAmt2.Visible = False
        txtExpenseAmt3.Visible = False
        txtExpenseAmt4.Visible = False
        txtExpenseAmt5.Visible = False
        txtExpenseAmt6.Visible = False
        txtExpenseAmt7.Visible = False
        txtExpenseAmt8.Visible = False
        txtExpenseAmt9.Visible = False
        txtExpenseAmt10.Visible = False
        txtExpenseAmt11.Visible = False
        txtExpenseAmt12.Visible = False
        txtExpenseAmt13.Visible = False
        txtExpenseAmt14.Visible = False
        txtExpenseAmt15.Visible = False

        '   And for this subscript
        If mainform.GlobalBillsCount < 0 Then
            lblExtraVerbiage.Visible = False
        Else
            lblExtraVerbiage.Visible = True
        End If


        '   Re-set this form according to number of bills available
        '   adjust location of buttons, form height, etc.,.
        '   And also make visible each checkbox and text box(Account Amt) that has data
        For i = 0 To mainform.GlobalBillsCount
            ' Only indexes 0 to 14 have a case. Any later index matches nothing, so at most
            ' fifteen bills get a checkbox.
            Select Case i
                Case 0
                    cbxExpenseDesc1.Visible = True
                    txtExpenseAmt1.Visible = True
                    ' A single "&" in a checkbox caption is taken as an access-key marker and not
                    ' drawn, so each one is doubled to show literally. AddButton1_Click turns "&&"
                    ' back into "&" before inserting.
                    cbxExpenseDesc1.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    ' The stored amount is shown as a default the user can edit before adding.
                    txtExpenseAmt1.Text = mainform.GlobalBillsArray(i, 1)
                Case 1
                    cbxExpenseDesc2.Visible = True
                    txtExpenseAmt2.Visible = True
                    cbxExpenseDesc2.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt2.Text = mainform.GlobalBillsArray(i, 1)
                Case 2
                    cbxExpenseDesc3.Visible = True
                    txtExpenseAmt3.Visible = True
                    cbxExpenseDesc3.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt3.Text = mainform.GlobalBillsArray(i, 1)
                Case 3
                    cbxExpenseDesc4.Visible = True
                    txtExpenseAmt4.Visible = True
                    cbxExpenseDesc4.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt4.Text = mainform.GlobalBillsArray(i, 1)
                Case 4
                    cbxExpenseDesc5.Visible = True
                    txtExpenseAmt5.Visible = True
                    cbxExpenseDesc5.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt5.Text = mainform.GlobalBillsArray(i, 1)
                Case 5
                    cbxExpenseDesc6.Visible = True
                    txtExpenseAmt6.Visible = True
                    cbxExpenseDesc6.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt6.Text = mainform.GlobalBillsArray(i, 1)
                Case 6
                    cbxExpenseDesc7.Visible = True
                    txtExpenseAmt7.Visible = True
                    cbxExpenseDesc7.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt7.Text = mainform.GlobalBillsArray(i, 1)
                Case 7
                    cbxExpenseDesc8.Visible = True
                    txtExpenseAmt8.Visible = True
                    cbxExpenseDesc8.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt8.Text = mainform.GlobalBillsArray(i, 1)
                Case 8
                    cbxExpenseDesc9.Visible = True
                    txtExpenseAmt9.Visible = True
                    cbxExpenseDesc9.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt9.Text = mainform.GlobalBillsArray(i, 1)
                Case 9
                    cbxExpenseDesc10.Visible = True
                    txtExpenseAmt10.Visible = True
                    cbxExpenseDesc10.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt10.Text = mainform.GlobalBillsArray(i, 1)
                Case 10
                    cbxExpenseDesc11.Visible = True
                    txtExpenseAmt11.Visible = True
                    cbxExpenseDesc11.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt11.Text = mainform.GlobalBillsArray(i, 1)
                Case 11
                    cbxExpenseDesc12.Visible = True
                    txtExpenseAmt12.Visible = True
                    cbxExpenseDesc12.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt12.Text = mainform.GlobalBillsArray(i, 1)
                Case 12
                    cbxExpenseDesc13.Visible = True
                    txtExpenseAmt13.Visible = True
                    cbxExpenseDesc13.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt13.Text = mainform.GlobalBillsArray(i, 1)
                Case 13
                    cbxExpenseDesc14.Visible = True
                    txtExpenseAmt14.Visible = True
                    cbxExpenseDesc14.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt14.Text = mainform.GlobalBillsArray(i, 1)
                Case 14
                    cbxExpenseDesc15.Visible = True
                    txtExpenseAmt15.Visible = True
                    cbxExpenseDesc15.Text = Replace(mainform.GlobalBillsArray(i, 0), "&", "&&")
                    txtExpenseAmt15.Text = mainform.GlobalBillsArray(i, 1)
            End Select
        Next

        ' Picks one of three layouts from the last bill index. Up to six bills (index 0 to 5) use
        ' height 430; seven to ten bills (index 6 to 9) use 540; more than ten use 698. For
        ' example, eight bills give index 7 and the middle layout. No bills gives -1, which falls
        ' in the first case.
        If mainform.GlobalBillsCount < 6 Then
            AddButton1.Location = New System.Drawing.Point(842, 345)
            Cancel1Button.Location = New System.Drawing.Point(939, 345)
            Me.Height = 430
        End If

        ' Both comparisons are needed here because the first block only covers indexes below 6.
        If mainform.GlobalBillsCount > 5 And mainform.GlobalBillsCount < 10 Then
            AddButton1.Location = New System.Drawing.Point(842, 460)
            Cancel1Button.Location = New System.Drawing.Point(939, 460)
            Me.Height = 540
        End If

        ' Index 10 or higher means eleven or more bills, which fills the taller bottom rows; the
        ' buttons move down to sit below them.
        If mainform.GlobalBillsCount > 9 Then
            AddButton1.Location = New System.Drawing.Point(856, 598)
            Cancel1Button.Location = New System.Drawing.Point(941, 598)
            Me.Height = 698
        End If

    End Sub
    ''' <summary>
    ''' Gathers the typed entry and every checked bill into the Expenses array and validates all of
    ''' them. Only when every check passes does it open the database and insert one Budget row per
    ''' real entry. Any failed check exits before the connection opens, so nothing is written.
    ''' </summary>
    Private Sub AddButton1_Click(sender As Object, e As EventArgs) Handles AddButton1.Click
        '   The user has chosen to add this expense record to the current budget
        '   for this user, year, month and pay period selected.
        '   Get them.

        '   The Budget Table to be updated is shared with income, expense, and savings directive
        '   records.  A record in this "Budget" table represents one expense record and its corresponding
        '   verbiage, with fields as shown:
        '   Budget table has fields as follows:
        '       UserName
        '       BudgetYear
        '       BudgetMonth
        '       IncomeExpenseSwitch (E = expense, I = Income)
        '       IncomeDescription
        '       IncomeAmt
        '       ExpenseDescription
        '       ExpenseAmt
        '       ExpenseStatus
        '       PayPeriodSort
        '       PayPeriodDescription
        Dim ExpenseDesc As String
        Dim ExpenseAmt As String
        Dim ExpenseCount As Integer
        Dim FinalCount As Integer
        ' Slot 0 is reserved for the free-typed entry, or for the "#NODATA#" placeholder when none
        ' was typed. Checked bills go into slots 1 to 15. Column 0 is the description and column 1
        ' the amount.
        Dim Expenses(200, 2) As Object
        Dim ExpenseDescForSQL As String
        Dim SQLStatement As String
        Dim strConnection As String

        ' ExpenseCount is always the index of the last filled slot, not the number of entries; it
        ' starts at 0 because slot 0 is always written below.
        ExpenseCount = 0

        '   Make sure that if an expense description is supplied, the related amount is as well
        '   And make sure the amount is numeric.
        ExpenseDesc = Trim(txtExpenseDesc0.Text)
        ExpenseAmt = Trim(txtExpenseAmt0.Text)
        ' The typed pair must be complete: description alone or amount alone stops the click with
        ' a message.
        If Len(ExpenseDesc) > 0 AndAlso Len(ExpenseAmt) < 1 Then
            MsgBox("Since you have entered the expense description, you need to also enter its amount")
            Exit Sub
        ElseIf Len(ExpenseAmt) > 0 AndAlso Len(ExpenseDesc) < 1 Then
            MsgBox("Since you have entered the expense amount, you need to also enter its description")
            Exit Sub
        ElseIf Len(ExpenseDesc) > 0 And Len(ExpenseAmt) > 0 Then
            ' The description is passed with limits 3 and 60 and a list of allowed punctuation. It
            ' is accepted only when the call returns "Y".
            If ZFunctions.AllPurposeEdit(ExpenseDesc, 3, 60, "Y", "Y", " !&#()-_.,/?'") <> "Y" Then
                MsgBox("Invalid Expense Description (too short or contains invalid characters)")
                Exit Sub
            End If
            ' Amounts are checked with limits 1 and 5 and the "N" flag. The same call is used for
            ' every checked bill below.
            If ZFunctions.AllPurposeEdit(ExpenseAmt, 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                Expenses(ExpenseCount, 0) = ExpenseDesc
                Expenses(ExpenseCount, 1) = ExpenseAmt
            End If
        Else
            ' With neither typed field filled, slot 0 gets the placeholder so the insert loop can
            ' tell it apart from a real entry and skip it.
            Expenses(ExpenseCount, 0) = "#NODATA#"
            Expenses(ExpenseCount, 1) = "#NODATA#"
        End If

        '   Continue with each checkbox.  Test if the corresponding checkbox
        '   was checked to add as a Budget table expenses record.  If so, also make sure the corresponding
        '   amount is valid.

        If cbxExpenseDesc1.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt1.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc1.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt1.Text)

            End If
        End If
        If cbxExpenseDesc2.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt2.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc2.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt2.Text)
            End If
        End If
        If cbxExpenseDesc3.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt3.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc3.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt3.Text)
            End If
        End If
        If cbxExpenseDesc4.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt4.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc4.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt4.Text)
            End If
        End If
        If cbxExpenseDesc5.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt5.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc5.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt5.Text)
            End If
        End If
        If cbxExpenseDesc6.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt6.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc6.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt6.Text)
            End If
        End If
        If cbxExpenseDesc7.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt7.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc7.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt7.Text)
            End If
        End If
        If cbxExpenseDesc8.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt8.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc8.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt8.Text)
            End If
        End If
        If cbxExpenseDesc9.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt9.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc9.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt9.Text)
            End If
        End If
        If cbxExpenseDesc10.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt10.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc10.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt10.Text)
            End If
        End If
        If cbxExpenseDesc11.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt11.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc11.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt11.Text)
            End If
        End If
        If cbxExpenseDesc12.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt12.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc12.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt12.Text)
            End If
        End If
        If cbxExpenseDesc13.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt13.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc13.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt13.Text)
            End If
        End If
        If cbxExpenseDesc14.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt14.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc14.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt14.Text)
            End If
        End If
        If cbxExpenseDesc15.Checked = True Then
            If ZFunctions.AllPurposeEdit(Trim(txtExpenseAmt15.Text), 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            Else
                ExpenseCount = ExpenseCount + 1
                Expenses(ExpenseCount, 0) = cbxExpenseDesc15.Text
                Expenses(ExpenseCount, 1) = Trim(txtExpenseAmt15.Text)
            End If
        End If

        ' This stops only when nothing was typed and nothing was checked. A typed entry alone
        ' leaves ExpenseCount at 0 but slot 0 holds data, so processing continues.
        If ExpenseCount < 1 And Expenses(0, 0) = "#NODATA#" Then
            MsgBox("You have not entered or selected any expenses")
            Exit Sub
        End If

        '   At this point, we need to insert a record into the Budget table for each expense record entered
        '   which has both a non-empty description and a numeric amount.
        strConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName

        '   Now, Make copies of the key fields needed by this Insert statement and pass these as parameters.
        Dim oleCn As OleDbConnection 'Connection object(file)
        oleCn = New OleDbConnection(strConnection) 'Initialize connection
        oleCn.Open()

        ' Worked case: nothing typed and boxes 2 and 5 checked gives slot 0 = "#NODATA#", slot 1 =
        ' bill 2 and slot 2 = bill 5. ExpenseCount is 2, so the loop visits 0 to 2, skips slot 0
        ' and inserts two rows.
        FinalCount = ExpenseCount
        For i = 0 To FinalCount

            '   Make sure there is a real expense entry
            If Expenses(i, 0) <> "#NODATA#" Then

                ExpenseDescForSQL = Expenses(i, 0)
                ' Undoes the doubling done for display so the table stores the description as the
                ' user sees it. A typed description containing "&&" is also reduced to "&" here.
                ExpenseDescForSQL = Replace(ExpenseDescForSQL, "&&", "&")
                ' The switch is the literal 'E', the income fields are empty strings and the
                ' status is the literal 'BL'. Only the seven "?" markers come from parameters.
                SQLStatement = "INSERT INTO Budget " & _
                                      "(UserName, BudgetYear, BudgetMonth, IncomeExpenseSwitch, " & _
                                      "IncomeDescription, IncomeAmt, ExpenseDescription, ExpenseAmt, " & _
                                      "ExpenseStatus, PayPeriodSort, PayPeriodDescription) VALUES " & _
                                      "(?, ?, ?, 'E', '', '', ?, ?, 'BL', ?, ?)"
                ' A new command is built for each row on the one open connection, which is closed
                ' once after the loop.
                Dim cmd As OleDbCommand
                cmd = New OleDbCommand(SQLStatement, oleCn)
                ' OleDb binds "?" markers by position, so these seven AddWithValue calls must stay
                ' in the same order as the markers in the statement. Appending "" turns any
                ' Nothing into an empty string.
                cmd.Parameters.AddWithValue("?", mainform.GlobalSelectedUserName & "")
                cmd.Parameters.AddWithValue("?", mainform.GlobalSelectedBudgetYear & "")
                cmd.Parameters.AddWithValue("?", mainform.GlobalSelectedBudgetMonth & "")
                cmd.Parameters.AddWithValue("?", ExpenseDescForSQL & "")
                cmd.Parameters.AddWithValue("?", Expenses(i, 1) & "")
                cmd.Parameters.AddWithValue("?", mainform.GlobalSelectedBudgetPayPeriodSort & "")
                ' The pay period description is looked up in
                ' mainform.GlobalPayPeriodsDescriptionArray, using the selected pay period sort
                ' value as the index.
                cmd.Parameters.AddWithValue("?", mainform.GlobalPayPeriodsDescriptionArray(mainform.GlobalSelectedBudgetPayPeriodSort) & "")

                ' Each row is inserted on its own. If one insert throws, rows already inserted in
                ' this loop stay in the table.
                cmd.ExecuteNonQuery()
            End If

        Next

        '   Close things down
        oleCn.Close()

        '   Update display
        Me.Close()
        ' Returns to the budget display after the inserts, the same way Cancel does.
        DisplayBudget.Show()
        DisplayBudget.Focus()
    End Sub

End Class
