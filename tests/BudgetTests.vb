Imports System.Reflection

''' <summary>
''' UI tests of the budget screens. Each test starts from NewDatabase, runs its steps inside Run,
''' puts rows straight into the tables with Sql, and checks both the grids and the stored rows.
''' Messages gathers every message box shown, questions included, and Answer sets the replies before
''' the click that asks them.
''' </summary>
Public Class BudgetTests

    ' A Budget row as the program stores it; kind "I" fills the income columns, "E" the expense ones.
    Friend Shared Sub AddRow(user As String, year As String, month As String, sort As String, kind As String, description As String, amount As String, Optional status As String = "")
        ' Amounts go in as text, and the eleven "?" markers bind by position, so the value list
        ' must follow the column list. Sort "1" gets the description "First" and any other sort
        ' gets "Second", matching SignInWithPayPeriods. For example, ("2", "E", "Rent", "1200",
        ' "PD") stores Rent and 1200 in the expense columns, leaves the income columns empty and
        ' sets status PD.
        Sql("INSERT INTO Budget (UserName, BudgetYear, BudgetMonth, IncomeExpenseSwitch, IncomeDescription, IncomeAmt, ExpenseDescription, ExpenseAmt, " &
            "ExpenseStatus, PayPeriodSort, PayPeriodDescription) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
            user, year, month, kind, If(kind = "I", description, ""), If(kind = "I", amount, ""), If(kind = "E", description, ""),
            If(kind = "E", amount, ""), status, sort, If(sort = "1", "First", "Second"))
    End Sub

    ' Signs Alice in with the pay periods "First" and "Second": BudgetMenu is shown.
    Friend Shared Sub SignInWithPayPeriods()
        SignIn()
        SetPayPeriods("First", "Second")
        ' Saving pay periods leaves ConfigForm open with a success message. Back returns to
        ' BudgetMenu, and clearing Messages keeps that message out of each test's asserts.
        Click(App.ConfigForm.BackButton)
        Messages.Clear()
    End Sub

    ' From BudgetMenu, chooses a pay period (its index), month and year: DisplayBudget is shown.
    Friend Shared Function OpenBudget(payPeriod As Integer, Optional month As Integer = 3, Optional year As String = "2026") As DisplayBudget
        ' The month list has no placeholder, so month 3 is index 2 and is saved as "03". The pay
        ' period list has one, so index 2 is the second pay period, sort "2".
        Click(App.BudgetMenu.BudgetButton)
        Dim selector = App.SelectPayPeriodForm
        selector.YearSelection.Text = year
        selector.MonthSelection.SelectedIndex = month - 1
        selector.PayPeriodSelection.SelectedIndex = payPeriod
        Click(selector.OKButton11)
        Return App.DisplayBudget
    End Function

    ' A grid's rows, visible cells joined by "|".
    Friend Shared Function GridRows(grid As DataGridView) As String()
        ' Hidden cells are left out, and each value is turned into text by String.Join, giving
        ' rows such as "Rent|Paid|1,200".
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(
            Function(row) String.Join("|", row.Cells.Cast(Of DataGridViewCell)().Where(Function(c) c.Visible).Select(Function(c) c.Value))).ToArray()
    End Function

    ' Clicks a grid row's header as Mono does it: another row stays current, the row is only
    ' selected, then the grid raises MouseUp (no CellClick).
    Friend Shared Sub SelectRow(grid As DataGridView, row As Integer)
        ' The current cell moves to another row (row 1 when row 0 is clicked), so the code under
        ' test must go by the selected row rather than the current one. Clicking row 0 therefore
        ' needs a second row, which the Total row supplies.
        grid.CurrentCell = grid(0, If(row = 0, 1, 0))
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        ' The point is 2 pixels below the row's top edge at x 2, inside the row header.
        MouseUp(grid, 2, grid.GetRowDisplayRectangle(row, False).Top + 2)
    End Sub

    ' Double-clicks a grid cell through the grid's CellDoubleClick event, then the button's release
    ' raises MouseUp, as in the running program.
    Friend Shared Sub DoubleClickCell(grid As DataGridView, column As Integer, row As Integer)
        ' Setting the current cell first matches a real double-click. OnCellDoubleClick is
        ' protected, hence the reflection call.
        grid.CurrentCell = grid(column, row)
        Dim place = grid.GetCellDisplayRectangle(column, row, False).Location
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
        ' The release point is 2 pixels inside the cell's top-left corner.
        MouseUp(grid, place.X + 2, place.Y + 2)
    End Sub

    Private Shared Sub MouseUp(grid As DataGridView, x As Integer, y As Integer)
        ' Left button, one click, no wheel delta, in grid coordinates.
        GetType(DataGridView).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub J13_BudgetShowsOnlyThatUserYearMonthAndPayPeriod()
        NewDatabase()
        Run(Sub()
                ' Before any pay periods exist, the budget button only warns and BudgetMenu stays
                ' shown.
                Click(SignIn().BudgetButton)
                Assert.Equal({"You have not yet configured your Pay Periods! Go to Configuration and select Pay Periods."}, Messages)
                Assert.True(App.BudgetMenu.Visible)
                SetPayPeriods("First", "Second")
                Click(App.ConfigForm.BackButton)
                ' Five rows match Alice, March 2026, pay period 2. The last four each differ in
                ' one of pay period, month, year or user, and none of them may appear.
                AddRow("Alice", "2026", "03", "2", "I", "Salary", "3000")
                AddRow("Alice", "2026", "03", "2", "E", "Rent", "1200", "PD")
                AddRow("Alice", "2026", "03", "2", "E", "Food", "2000", "WB")
                AddRow("Alice", "2026", "03", "2", "I", "Bonus", "")
                AddRow("Alice", "2026", "03", "2", "E", "Gas", "")
                AddRow("Alice", "2026", "03", "1", "E", "Other period", "5")
                AddRow("Alice", "2026", "04", "2", "E", "Other month", "5")
                AddRow("Alice", "2025", "03", "2", "I", "Other year", "5")
                AddRow("Bob", "2026", "03", "2", "E", "Other user", "5")

                Click(App.BudgetMenu.BudgetButton)
                Dim selector = App.SelectPayPeriodForm
                Assert.Equal("Alice", selector.lblBudgetTimeUser.Text)
                Assert.Equal({"Make a selection", "First", "Second"}, selector.PayPeriodSelection.Items.Cast(Of String)())
                Assert.Equal(CStr(Now.Year), selector.YearSelection.Text)
                Assert.Equal(Now.Month - 1, selector.MonthSelection.SelectedIndex)
                ' OK with the placeholder still chosen is refused, and DisplayBudget stays hidden.
                Click(selector.OKButton11)
                Assert.Equal("Please make a selection for the pay period", Messages.Last())
                Assert.False(App.DisplayBudget.Visible)

                Dim budget = OpenBudget(2)
                Assert.Equal("Pay period for March of 2026 (Second)", budget.lblBudgetingPayPeriod.Text)
                ' Rows sort by description, and an empty amount shows as 0: 3000 + 0 gives the
                ' Total of 3,000.
                Assert.Equal({"Bonus|0", "Salary|3,000", "Total|3,000"}, GridRows(budget.IncomeGrid))
                ' Status codes show as text: PD is "Paid", WB is "Waiting for bill " with its
                ' trailing space, and empty is " ". The expense Total row carries the income
                ' total, and Z-Remaining is that total minus the expenses: 3000 - (2000 + 0 +
                ' 1200) = -200.
                Assert.Equal({"Food|Waiting for bill |2,000", "Gas| |0", "Rent|Paid|1,200", "Z-Remaining|N/A|-200", "Total|N/A|3,000"}, GridRows(budget.ExpensesGrid))
                ' The selection is kept in mainform's shared fields, with the month as "03" and
                ' the sort as text.
                Assert.Equal({"2026", "03", "2", "Second"}, {GlobalValue("GlobalSelectedBudgetYear"), GlobalValue("GlobalSelectedBudgetMonth"),
                                                              GlobalValue("GlobalSelectedBudgetPayPeriodSort"), GlobalValue("GlobalSelectedBudgetPPDescription")})
            End Sub)
    End Sub

    Private Shared Function GlobalValue(name As String) As String
        ' Reads a public shared field of mainform by name through reflection.
        Return CStr(GetType(mainform).GetField(name).GetValue(Nothing))
    End Function

    <Fact>
    Public Sub J14_AddIncome()
        NewDatabase()
        Run(Sub()
                SignInWithPayPeriods()
                ' Each entry is "description|amount". "ab" is refused as too short and 123456 as
                ' an amount, which leaves two accepted entries.
                For Each income In {"Salary|2500", "ab|10", "Bonus|123456", "Bonus|250"}
                    Click(OpenBudgetOrCurrent().AddIncomeButton)
                    App.AddIncomeRec.txtDescription.Text = income.Split("|"c)(0)
                    App.AddIncomeRec.txtIncomeAmt.Text = income.Split("|"c)(1)
                    Click(App.AddIncomeRec.AddButton6)
                    ' A refused entry leaves AddIncomeRec open. Cancel returns to DisplayBudget so
                    ' the next pass can use it.
                    If App.AddIncomeRec.Visible Then Click(App.AddIncomeRec.Cancel6Button)
                Next
                Assert.Equal({"Invalid Source of Income (too short or contains invalid characters)", "Invalid Income Amount"}, Messages)
                Assert.Equal({"Bonus|250", "Salary|2,500", "Total|2,750"}, GridRows(App.DisplayBudget.IncomeGrid))
                ' The table keeps the amount as typed, "2500", while the grid shows "2,500".
                Assert.Equal({"Alice|2026|03|I|Bonus|250|2|Second", "Alice|2026|03|I|Salary|2500|2|Second"},
                             Sql("SELECT UserName, BudgetYear, BudgetMonth, IncomeExpenseSwitch, IncomeDescription, IncomeAmt, PayPeriodSort, PayPeriodDescription FROM Budget ORDER BY IncomeDescription"))
            End Sub)
    End Sub

    ' The budget of March 2026, "Second": opened from BudgetMenu the first time, then the one shown.
    Private Shared Function OpenBudgetOrCurrent() As DisplayBudget
        Return If(App.BudgetMenu.Visible, OpenBudget(2), App.DisplayBudget)
    End Function

    <Fact>
    Public Sub J15_AddOneOffExpenseAndCheckedBills()
        NewDatabase()
        Run(Sub()
                SignInWithPayPeriods()
                For Each bill In {"Cable & Net|60", "Rent|900", "Water|30"}
                    ' Recurring bills go straight into Bills, and AddExpenseRec offers them as
                    ' check boxes in description order.
                    Sql("INSERT INTO Bills (UserName, ExpenseDescription, ExpenseAmt) VALUES ('Alice', ?, ?)", bill.Split("|"c)(0), bill.Split("|"c)(1))
                Next
                Click(OpenBudget(2).AddExpenseButton)
                Dim add = App.AddExpenseRec
                ' The check box text doubles "&" so it shows as a literal ampersand instead of a
                ' mnemonic.
                Assert.Equal({"Cable && Net", "Rent", "Water"}, {add.cbxExpenseDesc1.Text, add.cbxExpenseDesc2.Text, add.cbxExpenseDesc3.Text})
                add.txtExpenseDesc0.Text = "Gift"
                ' Three saves are refused in turn: a description with no amount, "Gi" as too
                ' short, then 250000 as an amount. None of them writes anything.
                Click(add.AddButton1)
                add.txtExpenseAmt0.Text = "25"
                add.txtExpenseDesc0.Text = "Gi"
                Click(add.AddButton1)
                add.txtExpenseDesc0.Text = "Gift"
                add.txtExpenseAmt0.Text = "250000"
                Click(add.AddButton1)
                Assert.Empty(Sql("SELECT * FROM Budget"))
                add.txtExpenseAmt0.Text = "25"
                add.cbxExpenseDesc1.Checked = True
                add.cbxExpenseDesc2.Checked = True
                add.txtExpenseAmt2.Text = "950"
                ' One save writes the one-off Gift and the checked bills. Cable keeps its stored
                ' 60, Rent takes the 950 typed over its amount, and unchecked Water is skipped;
                ' all get status BL.
                Click(add.AddButton1)
                Assert.Equal({"Since you have entered the expense description, you need to also enter its amount",
                              "Invalid Expense Description (too short or contains invalid characters)", "Invalid Expense Amount"}, Messages)
                Assert.Equal({"Cable & Net|60|BL|03|2", "Gift|25|BL|03|2", "Rent|950|BL|03|2"},
                             Sql("SELECT ExpenseDescription, ExpenseAmt, ExpenseStatus, BudgetMonth, PayPeriodSort FROM Budget WHERE IncomeExpenseSwitch = 'E' ORDER BY 1"))
                ' With no income the Total is 0, so Z-Remaining is 0 - (60 + 25 + 950) = -1,035.
                Assert.Equal({"Cable & Net| |60", "Gift| |25", "Rent| |950", "Z-Remaining|N/A|-1,035", "Total|N/A|0"}, GridRows(App.DisplayBudget.ExpensesGrid))
            End Sub)
    End Sub

    <Fact>
    Public Sub J16_ChangeAndMoveAnIncomeRecord()
        NewDatabase()
        Run(Sub()
                SignInWithPayPeriods()
                AddRow("Alice", "2026", "03", "2", "I", "Bonus", "200")
                AddRow("Alice", "2026", "03", "2", "I", "Salary", "3000")
                Dim budget = OpenBudget(2)
                ' Row 1 is Salary, since rows sort by description.
                SelectRow(budget.IncomeGrid, 1)
                Click(budget.ChgIncomeRecButton)
                Dim update = App.UpdtIncomeRec
                ' The change form is filled from the row, with the month shown as "03-March".
                Assert.Equal({"Salary", "3000", "Second", "03-March", "2026"},
                             {update.txtIncomeDescription.Text, update.txtIncomeAmt.Text, update.PayPeriodSelection.Text, update.MonthSelection.Text, update.YearSelection.Text})
                update.txtIncomeDescription.Text = "Pay check"
                update.txtIncomeAmt.Text = "3100"
                ' Month and pay period are unchanged, so the record is updated in place with no
                ' question.
                Click(update.Updt4Button)
                Assert.Equal({"Bonus|200", "Pay check|3,100", "Total|3,300"}, GridRows(App.DisplayBudget.IncomeGrid))

                SelectRow(App.DisplayBudget.IncomeGrid, 1)
                Click(App.DisplayBudget.ChgIncomeRecButton)
                update = App.UpdtIncomeRec
                ' These lists have no placeholder: month index 4 is May, "05", and pay period
                ' index 0 is "First", sort "1".
                update.MonthSelection.SelectedIndex = 4
                update.PayPeriodSelection.SelectedIndex = 0
                ' Moving a record asks first, and No leaves the row as it was.
                Answer(DialogResult.No)
                Click(update.Updt4Button)
                Assert.Equal({"03|2|Second|Bonus|200", "03|2|Second|Pay check|3100"}, Sql("SELECT BudgetMonth, PayPeriodSort, PayPeriodDescription, IncomeDescription, IncomeAmt FROM Budget ORDER BY 4"))
                Answer(DialogResult.Yes)
                ' Yes moves Pay check to May, pay period 1, so it leaves the March grid.
                Click(update.Updt4Button)
                Assert.Equal({"03|2|Second|2026", "05|1|First|2026"}, Sql("SELECT BudgetMonth, PayPeriodSort, PayPeriodDescription, BudgetYear FROM Budget ORDER BY IncomeDescription"))
                Assert.Equal({"Bonus|200", "Total|200"}, GridRows(App.DisplayBudget.IncomeGrid))
                ' Only the two move questions were shown; the in-place update raised none.
                Assert.Equal(2, Messages.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub J17_ChangeAndMoveAnExpenseRecordWithItsStatus()
        NewDatabase()
        Run(Sub()
                SignInWithPayPeriods()
                AddRow("Alice", "2026", "03", "2", "E", "Gas", "50")
                AddRow("Alice", "2026", "03", "2", "E", "Rent", "900", "WB")
                Dim budget = OpenBudget(2)
                SelectRow(budget.ExpensesGrid, 1)
                Click(budget.ChgExpenseRecButton)
                Dim update = App.UpdtExpenseRec
                ' The stored WB shows as "Waiting for Bill" in this form.
                Assert.Equal({"Rent", "900", "Waiting for Bill"}, {update.txtExpenseDescription.Text, update.txtExpenseAmt.Text, update.StatusSelection.Text})
                update.txtExpenseAmt.Text = "950"
                update.StatusSelection.Text = "Check Written"
                Click(update.Updt6Button)
                ' Check Written is stored as CW, and Gas keeps its empty status.
                Assert.Equal({"Gas|50||03|2", "Rent|950|CW|03|2"}, Sql("SELECT ExpenseDescription, ExpenseAmt, ExpenseStatus, BudgetMonth, PayPeriodSort FROM Budget ORDER BY 1"))

                SelectRow(App.DisplayBudget.ExpensesGrid, 1)
                Click(App.DisplayBudget.ChgExpenseRecButton)
                update = App.UpdtExpenseRec
                update.txtExpenseDescription.Text = "Rent (May)"
                update.StatusSelection.Text = "Paid"
                update.MonthSelection.SelectedIndex = 4
                update.YearSelection.Text = "2027"
                ' No discards every edit, including the new description and status.
                Answer(DialogResult.No)
                Click(update.Updt6Button)
                Assert.Equal({"Gas|50||03|2", "Rent|950|CW|03|2"}, Sql("SELECT ExpenseDescription, ExpenseAmt, ExpenseStatus, BudgetMonth, PayPeriodSort FROM Budget ORDER BY 1"))
                Answer(DialogResult.Yes)
                Click(update.Updt6Button)
                ' Yes stores all edits and moves the row to May 2027 under the same pay period,
                ' Second.
                Assert.Equal({"Gas|50||03|2|2026|Second", "Rent (May)|950|PD|05|2|2027|Second"}, Sql("SELECT ExpenseDescription, ExpenseAmt, ExpenseStatus, BudgetMonth, PayPeriodSort, BudgetYear, PayPeriodDescription FROM Budget ORDER BY 1"))
            End Sub)
    End Sub

    <Fact>
    Public Sub J18_DoubleClickEditsDescriptionStatusAndAmount()
        NewDatabase()
        Run(Sub()
                SignInWithPayPeriods()
                AddRow("Alice", "2026", "03", "2", "I", "Salary", "3000")
                AddRow("Alice", "2026", "03", "2", "E", "Rent", "900", "BL")
                ' In an expense row, column 0 opens the description editor, column 1 the status
                ' editor and column 2 the amount editor.
                DoubleClickCell(OpenBudget(2).ExpensesGrid, 0, 0)
                Dim description = App.UpdtDescription
                Assert.Equal("Rent", description.txtDescription.Text)
                ' "R" is refused as too short before "Rent & Fees" is accepted.
                description.txtDescription.Text = "R"
                Click(description.Updt2Button)
                description.txtDescription.Text = "Rent & Fees"
                Click(description.Updt2Button)

                DoubleClickCell(App.DisplayBudget.ExpensesGrid, 1, 0)
                ' Status BL shows as "Blank".
                Assert.Equal("Blank", App.UpdtStatus.StatusSelection.Text)
                App.UpdtStatus.StatusSelection.Text = "Paid"
                Click(App.UpdtStatus.Updt3Button)

                DoubleClickCell(App.DisplayBudget.ExpensesGrid, 2, 0)
                Dim amount = App.UpdtBudgetAmt
                Assert.Equal("900", amount.txtBudgetAmt.Text)
                ' "9x" is refused as an amount before 1250 is accepted.
                amount.txtBudgetAmt.Text = "9x"
                Click(amount.Updt1Button)
                amount.txtBudgetAmt.Text = "1250"
                Click(amount.Updt1Button)

                ' In the income grid, column 0 is the description and column 1 the amount.
                DoubleClickCell(App.DisplayBudget.IncomeGrid, 0, 0)
                App.UpdtDescription.txtDescription.Text = "Wages"
                Click(App.UpdtDescription.Updt2Button)
                DoubleClickCell(App.DisplayBudget.IncomeGrid, 1, 0)
                App.UpdtBudgetAmt.txtBudgetAmt.Text = "3100"
                Click(App.UpdtBudgetAmt.Updt1Button)

                ' Only the two expense refusals appear; each accepted edit shows nothing.
                Assert.Equal({"Invalid Expense Description (too short or contains invalid characters)", "Invalid Expense Amount"}, Messages)
                ' IncomeAmt || ExpenseAmt joins the two amount columns, one of which is always
                ' empty here.
                Assert.Equal({"E||Rent & Fees|1250|PD", "I|Wages||3100|"}, Sql("SELECT IncomeExpenseSwitch, IncomeDescription, ExpenseDescription, IncomeAmt || ExpenseAmt, ExpenseStatus FROM Budget ORDER BY 1"))
                ' Z-Remaining is 3,100 - 1,250 = 1,850.
                Assert.Equal({"Rent & Fees|Paid|1,250", "Z-Remaining|N/A|1,850", "Total|N/A|3,100"}, GridRows(App.DisplayBudget.ExpensesGrid))
            End Sub)
    End Sub

    <Fact>
    Public Sub J19_DeleteTheSelectedRecordAfterYes()
        NewDatabase()
        Run(Sub()
                SignInWithPayPeriods()
                AddRow("Alice", "2026", "03", "2", "I", "Salary", "3000")
                AddRow("Alice", "2026", "03", "2", "E", "Rent", "900")
                AddRow("Alice", "2026", "03", "2", "E", "Water", "30")
                Dim budget = OpenBudget(2)
                ' The expense rows are Rent at 0, Water at 1, Z-Remaining at 2 and Total at 3.
                SelectRow(budget.ExpensesGrid, 1)
                Answer(DialogResult.No)
                ' No keeps all three rows.
                Click(budget.DelExpenseRecButton)
                Assert.Equal(3, Sql("SELECT * FROM Budget").Count)
                ' Even with Yes, selecting the Total summary row deletes nothing.
                SelectRow(budget.ExpensesGrid, 3)
                Answer(DialogResult.Yes)
                Click(budget.DelExpenseRecButton)
                Assert.Equal(3, Sql("SELECT * FROM Budget").Count)
                SelectRow(budget.ExpensesGrid, 1)
                Answer(DialogResult.Yes)
                Click(budget.DelExpenseRecButton)
                ' Water is gone: 3,000 - 900 leaves 2,100.
                Assert.Equal({"Rent| |900", "Z-Remaining|N/A|2,100", "Total|N/A|3,000"}, GridRows(budget.ExpensesGrid))
                SelectRow(budget.IncomeGrid, 0)
                Answer(DialogResult.Yes)
                Click(budget.DelIncomeRecButton)
                Assert.Equal({"E|Rent"}, Sql("SELECT IncomeExpenseSwitch, IncomeDescription || ExpenseDescription FROM Budget"))
                ' Only the Total row is left, at 0.
                Assert.Equal({"Total|0"}, GridRows(budget.IncomeGrid))
            End Sub)
    End Sub

    <Fact>
    Public Sub J20_LoadTheTemplateAfterYes()
        NewDatabase()
        Run(Sub()
                SignInWithPayPeriods()
                Dim budget = OpenBudget(2)
                ' With no template rows for pay period 2, the button only warns and asks nothing.
                Click(budget.TemplateButton)
                Assert.Equal({"You have not yet configured any Template records for this Pay Period."}, Messages)
                ' The values go in column order: user, pay period sort, switch, income description
                ' and amount, expense description and amount.
                Sql("INSERT INTO BudgetTemplates VALUES ('Alice', '2', 'E', '', '', 'Rent', '900')")
                Sql("INSERT INTO BudgetTemplates VALUES ('Alice', '2', 'I', 'Salary', '3000', '', '')")
                ' A template for pay period 1 is never loaded into pay period 2.
                Sql("INSERT INTO BudgetTemplates VALUES ('Alice', '1', 'E', '', '', 'Other period', '5')")
                Answer(DialogResult.No)
                Click(budget.TemplateButton)
                Assert.Empty(Sql("SELECT * FROM Budget"))
                ' One answer is set per click. The first load finds an empty budget and asks the
                ' short question; the second finds records and asks the longer one. The two loads
                ' after the No add each template twice.
                Answer(DialogResult.Yes, DialogResult.Yes)
                Click(budget.TemplateButton)
                Click(budget.TemplateButton)
                Assert.Equal({"Please confirm template load?", "Please confirm template load?",
                              "You have existing budget records for this pay period.  Please confirm the template load?"}, Messages.Skip(1))
                ' Rent appears twice, and 6,000 - 1,800 = 4,200.
                Assert.Equal({"Rent| |900", "Rent| |900", "Z-Remaining|N/A|4,200", "Total|N/A|6,000"}, GridRows(budget.ExpensesGrid))
                ' Loaded expenses get status BL and incomes none, and every row gets the pay
                ' period description Second.
                Assert.Equal({"E|Rent|900|BL|Second", "E|Rent|900|BL|Second", "I|Salary|3000||Second", "I|Salary|3000||Second"},
                             Sql("SELECT IncomeExpenseSwitch, IncomeDescription || ExpenseDescription, IncomeAmt || ExpenseAmt, ExpenseStatus, PayPeriodDescription FROM Budget ORDER BY 1"))
            End Sub)
    End Sub

    <Fact>
    Public Sub J21_ClearAllRemovesOnlyThatUsersPeriod()
        NewDatabase()
        Run(Sub()
                SignInWithPayPeriods()
                AddRow("Alice", "2026", "03", "2", "I", "Salary", "3000")
                AddRow("Alice", "2026", "03", "2", "E", "Rent", "900")
                AddRow("Alice", "2026", "03", "1", "E", "Other period", "5")
                AddRow("Alice", "2026", "04", "2", "E", "Other month", "5")
                AddRow("Bob", "2026", "03", "2", "E", "Other user", "5")
                Dim budget = OpenBudget(2)
                Answer(DialogResult.No)
                Click(budget.DelALLButton)
                ' No deletes nothing.
                Assert.Equal(5, Sql("SELECT * FROM Budget").Count)
                Answer(DialogResult.Yes)
                Click(budget.DelALLButton)
                ' Only Alice's rows for March 2026, pay period 2, are deleted; the other period,
                ' month and user stay.
                Assert.Equal({"Other month", "Other period", "Other user"}, Sql("SELECT ExpenseDescription FROM Budget ORDER BY 1"))
                Assert.Equal({"Z-Remaining|N/A|0", "Total|N/A|0"}, GridRows(budget.ExpensesGrid))
                ' With the budget now empty, the button is disabled.
                Assert.False(budget.DelALLButton.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub J22_BackButtonsReturnToSelectPayPeriodAndBudgetMenu()
        NewDatabase()
        Run(Sub()
                SignInWithPayPeriods()
                ' Back from DisplayBudget returns to SelectPayPeriodForm, not to BudgetMenu.
                Click(OpenBudget(1).BudgetBackButton)
                Assert.True(App.SelectPayPeriodForm.Visible)
                Assert.Equal("Alice", App.SelectPayPeriodForm.lblBudgetTimeUser.Text)
                Click(App.SelectPayPeriodForm.BackButton11)
                Assert.True(App.BudgetMenu.Visible)
                Assert.Equal("Alice", App.BudgetMenu.lblUser.Text)
            End Sub)
    End Sub

End Class
