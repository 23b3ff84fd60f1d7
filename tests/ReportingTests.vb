''' <summary>
''' Runs the reporting screens end to end after BudgetTests.SignInWithPayPeriods, with rows added
''' through BudgetTests.AddRow. Search picks criteria on ReportForm by list index, and the tests
''' then read the expense or income results grid, its totals and the Replace All forms.
''' ExpenseResults and the Back buttons return control to ReportForm, so several searches run in a
''' row without reopening it from the budget menu. The last two tests call ZFunctions' period and
''' match checks directly, pinning down what each time-frame and method code accepts.
''' </summary>
Public Class ReportingTests

    ''' <summary>
    ''' Read once when the class loads. "MM" keeps months two digits to match the "01" form of the
    ''' stored rows, and Later, two months on, is always a future month.
    ''' </summary>
    Private Shared ReadOnly ThisYear As String = Now.ToString("yyyy")
    Private Shared ReadOnly ThisMonth As String = Now.ToString("MM")
    Private Shared ReadOnly Later As Date = Now.AddMonths(2)

    ' Alice's expenses and income over three months (past, current, future), and one of Bob's.
    Private Shared Sub AddRecords()
        ' Status codes show in results as PD to Paid, WB to Waiting for bill and BL to a blank.
        ' Income rows take no status. Amounts are passed as strings.
        BudgetTests.AddRow("Alice", "2025", "01", "1", "E", "Rent", "900", "PD")
        BudgetTests.AddRow("Alice", ThisYear, ThisMonth, "1", "E", "Rent", "950", "PD")
        BudgetTests.AddRow("Alice", ThisYear, ThisMonth, "2", "E", "Rent insurance", "100", "WB")
        BudgetTests.AddRow("Alice", ThisYear, ThisMonth, "2", "E", "Food", "300", "NA")
        BudgetTests.AddRow("Alice", Later.ToString("yyyy"), Later.ToString("MM"), "1", "E", "Car rent", "200", "BL")
        BudgetTests.AddRow("Alice", ThisYear, ThisMonth, "1", "I", "Rent income", "500")
        BudgetTests.AddRow("Alice", "2025", "01", "2", "I", "Salary", "3000")
        ' Bob's row never appears in the results below, and the Replace All test checks that it is
        ' left unchanged.
        BudgetTests.AddRow("Bob", ThisYear, ThisMonth, "1", "E", "Rent", "5", "PD")
    End Sub

    ' From BudgetMenu or a results form's Back, fills ReportForm's lists by index and searches.
    Private Shared Sub Search(timeframe As Integer, kind As Integer, method As Integer, Optional text As String = "", Optional status As Integer = 2,
                              Optional fromMonth As Integer = 0, Optional fromYear As String = Nothing, Optional thruMonth As Integer = 0, Optional thruYear As String = Nothing)
        ' ReportForm is opened from the budget menu only when that menu is showing; after a
        ' results form's Back, ReportForm is already up and is filled again in place.
        If App.BudgetMenu.Visible Then Click(App.BudgetMenu.ReportingButton)
        Dim report = App.ReportForm
        ' Indexes as these tests show them: timeframe 2 is Past and current months and 4 is Custom
        ' date range; kind 1 is expense and 2 is income; method 3 is exact description and 4 is
        ' all records; status 1 is Paid only; month index n is month n.
        report.TimeframeSelection.SelectedIndex = timeframe
        report.CriteriaTypeSelection.SelectedIndex = kind
        report.MethodSelection.SelectedIndex = method
        report.txtSearchField.Text = text
        report.StatusSelection.SelectedIndex = status
        report.FromMonthSelection.SelectedIndex = fromMonth
        ' Year boxes are set by text; an omitted year leaves the "Make a selection" prompt, which
        ' the form reports as missing.
        report.FromYearSelection.Text = If(fromYear, "Make a selection")
        report.ThruMonthSelection.SelectedIndex = thruMonth
        report.ThruYearSelection.Text = If(thruYear, "Make a selection")
        Click(report.SearchButton14)
    End Sub

    ' The expense results shown, then Back to ReportForm.
    Private Shared Function ExpenseResults() As String()
        Dim results = App.RptResults
        ' GridRows yields one string per row. The paid total, the overall total and Replace All's
        ' visibility are appended after it, so Skip(n) on the result drops the first n entries.
        Dim shown = BudgetTests.GridRows(results.SearchResultsGrid).Concat({results.lblPaidAmt.Text, results.lblTotalAmt.Text, CStr(results.ReplaceAllButton.Visible)}).ToArray()
        ' Back is clicked after reading, so the next Search starts on ReportForm.
        Click(results.BackButton13)
        Return shown
    End Function

    <Fact>
    Public Sub J23_ExpenseReportOverACustomRange()
        NewDatabase()
        Run(Sub()
                BudgetTests.SignInWithPayPeriods()
                AddRecords()
                BudgetTests.AddRow("Alice", "2025", "02", "1", "E", "Rent deposit", "", "PD")
                Click(App.BudgetMenu.ReportingButton)
                ' Searching with nothing picked is refused before any results form opens.
                Click(App.ReportForm.SearchButton14)
                Assert.Equal({"Please make a selection for the time frame"}, Messages)
                Assert.False(App.RptResults.Visible)
                ' The blank-amount Rent deposit shows 0 and adds nothing, so paid and total over
                ' January through December 2025 are both $900.
                Search(4, 1, 2, "RENT", fromMonth:=1, fromYear:="2025", thruMonth:=12, thruYear:="2025")
                Assert.Equal({"Rent|2025|January|First|Paid|900", "Rent deposit|2025|February|First|Paid|0", "$900", "$900", "True"}, ExpenseResults())
            End Sub)
    End Sub

    <Fact>
    Public Sub J23_TimeFramesMethodsAndStatusesPickTheRightRows()
        NewDatabase()
        Run(Sub()
                BudgetTests.SignInWithPayPeriods()
                AddRecords()
                ' Method 1 matches descriptions that start with "rent", so Car rent is left out.
                ' Paid is 900 + 950 = $1,850, and the total adds the waiting Rent insurance to
                ' reach $1,950.
                Search(1, 1, 1, "rent")
                Dim thisMonth = MonthName(Now.Month)
                Assert.Equal({"Rent|2025|January|First|Paid|900", $"Rent|{ThisYear}|{thisMonth}|First|Paid|950", $"Rent insurance|{ThisYear}|{thisMonth}|Second|Waiting for bill|100",
                              "$1,850", "$1,950", "True"}, ExpenseResults())
                ' Paid only with all records keeps just the two PD rows; Rent insurance, Food and
                ' the future Car rent drop out.
                Search(2, 1, 4, status:=1)
                Assert.Equal({"Rent|2025|January|First|Paid|900", $"Rent|{ThisYear}|{thisMonth}|First|Paid|950", "$1,850", "$1,850", "True"}, ExpenseResults())
                ' Exact matching ignores case and outer spaces. Timeframe 3 reaches the future
                ' month, and the unpaid Car rent shows a blank status, $0 paid and $200 total.
                Search(3, 1, 3, " car RENT ")
                Assert.Equal({$"Car rent|{Later.Year}|{MonthName(Later.Month)}|First| |200", "$0", "$200", "True"}, ExpenseResults())
                ' A range with no Thru year and an empty search text are each refused, and neither
                ' opens results.
                Search(4, 1, 2, "rent", fromMonth:=1, fromYear:="2025", thruMonth:=12)
                Search(1, 1, 2, "")
                Assert.Equal({"Please make a selection for the Thru month and year", "Please enter the search text"}, Messages)
                ' No match gives one placeholder row holding the message, zero totals and a hidden
                ' Replace All.
                Search(1, 1, 1, "Gas")
                Assert.Equal({"No records found matching your search criteria and search string|||||", "$0", "$0", "False"}, ExpenseResults())
            End Sub)
    End Sub

    <Fact>
    Public Sub J24_IncomeReportAndItsTotal()
        NewDatabase()
        Run(Sub()
                BudgetTests.SignInWithPayPeriods()
                AddRecords()
                BudgetTests.AddRow("Alice", "2025", "01", "2", "I", "Tips", "")
                ' Tips' blank amount shows 0, so the total is 3,000 + 0 + 500 = $3,500, and
                ' amounts are shown with thousands separators.
                Search(1, 2, 4, status:=0)
                Dim results = App.RptResults2
                Assert.Equal({"Salary|2025|January|Second|3,000", "Tips|2025|January|Second|0", $"Rent income|{ThisYear}|{MonthName(Now.Month)}|First|500"},
                             BudgetTests.GridRows(results.SearchResults2Grid))
                Assert.Equal("$3,500", results.lblTotalAmt.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub J25_ReplaceAllOnExpenseResults()
        NewDatabase()
        Run(Sub()
                BudgetTests.SignInWithPayPeriods()
                AddRecords()
                Search(1, 1, 1, "rent")
                Click(App.RptResults.ReplaceAllButton)
                Dim replace = App.ReplaceExpenseData
                ' Three refusals in turn: both fields blank, a one-letter description, and 12.5 as
                ' the amount. The count of 3 confirms the matched rows keep their old amounts.
                Click(replace.Updt6Button)
                replace.txtNewExpenseDescription.Text = "R"
                Click(replace.Updt6Button)
                replace.txtNewExpenseDescription.Text = ""
                replace.txtNewExpenseAmt.Text = "12.5"
                Click(replace.Updt6Button)
                Assert.Equal({"You may not leave BOTH fields blank. ", "Invalid Expense Description (too short or contains invalid characters)", "Invalid Expense Amount"}, Messages)
                Assert.Equal(3, Sql("SELECT * FROM Budget WHERE ExpenseAmt IN ('900', '950', '100')").Count)
                replace.txtNewExpenseAmt.Text = "999"
                ' With only the amount filled, all three matched rows take 999 and keep their
                ' descriptions. Skip(4) drops the three rows and the paid total, leaving 3 × 999 =
                ' $2,997 and True.
                Click(replace.Updt6Button)
                Assert.Equal({"$2,997", "True"}, ExpenseResults().Skip(4))
                Search(1, 1, 1, "rent")
                Click(App.RptResults.ReplaceAllButton)
                App.ReplaceExpenseData.txtNewExpenseDescription.Text = "Rental"
                App.ReplaceExpenseData.txtNewExpenseAmt.Text = "10"
                ' Filling both fields renames and reprices the three matched rows and refreshes
                ' the grid. Car rent, Food and Bob's Rent lie outside the match and stay as they
                ' were.
                Click(App.ReplaceExpenseData.Updt6Button)
                Assert.Equal("Rental|2025|January|First|Paid|10", BudgetTests.GridRows(App.RptResults.SearchResultsGrid)(0))
                Assert.Equal({"Alice|Car rent|200", "Alice|Food|300", "Alice|Rental|10", "Alice|Rental|10", "Alice|Rental|10", "Bob|Rent|5"},
                             Sql("SELECT UserName, ExpenseDescription, ExpenseAmt FROM Budget WHERE IncomeExpenseSwitch = 'E' ORDER BY 1, 2"))
            End Sub)
    End Sub

    <Fact>
    Public Sub J26_ReplaceAllOnIncomeResults()
        NewDatabase()
        Run(Sub()
                BudgetTests.SignInWithPayPeriods()
                AddRecords()
                Search(1, 2, 1, "sal")
                Click(App.RptResults2.ReplaceAllButton)
                Dim replace = App.ReplaceIncomeData
                ' Both fields blank and the amount "1x" are refused. A description alone then
                ' renames Salary and keeps its 3000, and Rent income, which "sal" does not match,
                ' is unchanged.
                Click(replace.ReplaceALLButton)
                replace.txtNewIncomeAmt.Text = "1x"
                Click(replace.ReplaceALLButton)
                replace.txtNewIncomeAmt.Text = ""
                replace.txtNewIncomeDescription.Text = "Salary 2025"
                Click(replace.ReplaceALLButton)
                Assert.Equal({"You may not leave BOTH fields blank. ", "Invalid Income Amount"}, Messages)
                Assert.Equal({"Salary 2025|2025|January|Second|3,000"}, BudgetTests.GridRows(App.RptResults2.SearchResults2Grid))
                Assert.Equal({"Rent income|500", "Salary 2025|3000"}, Sql("SELECT IncomeDescription, IncomeAmt FROM Budget WHERE IncomeExpenseSwitch = 'I' ORDER BY 1"))
            End Sub)
    End Sub

    <Fact>
    Public Sub J27_BackShowsTheCriteriaAgain()
        NewDatabase()
        Run(Sub()
                BudgetTests.SignInWithPayPeriods()
                ' Positional arguments give status 1, From March 2025 and Thru November 2026. Back
                ' must restore all nine criteria and, for this custom expense search, show the
                ' date panel and status list.
                Search(4, 1, 3, "Rent", 1, 3, "2025", 11, "2026")
                Click(App.RptResults.BackButton13)
                Dim report = App.ReportForm
                Assert.True(report.Visible)
                Assert.Equal({"Custom date range", "03-March", "2025", "11-November", "2026", "Expense record", "Description matches exactly", "Paid only", "Rent"},
                             {report.TimeframeSelection.Text, report.FromMonthSelection.Text, report.FromYearSelection.Text, report.ThruMonthSelection.Text,
                              report.ThruYearSelection.Text, report.CriteriaTypeSelection.Text, report.MethodSelection.Text, report.StatusSelection.Text, report.txtSearchField.Text})
                Assert.True(report.Panel1.Visible And report.FromMonthSelection.Visible And report.StatusSelection.Visible And Not report.PictureBox2.Visible)
                Assert.True(report.lblStatusTitle.Visible And report.lblTypeVerbiage.Visible)

                ' After Back from an income search over past and current months with all records,
                ' the date panel, status list and search box are all hidden.
                Search(2, 2, 4)
                Click(App.RptResults2.BackButton13)
                report = App.ReportForm
                Assert.Equal({"Past and current months", "Income record", "All records"},
                             {report.TimeframeSelection.Text, report.CriteriaTypeSelection.Text, report.MethodSelection.Text})
                Assert.False(report.Panel1.Visible Or report.StatusSelection.Visible Or report.txtSearchField.Visible)
                Click(report.BackButton14)
                Assert.True(App.BudgetMenu.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub IsWithinTimePeriodAgainstTodayAndACustomRange()
        Run(Sub()
                Dim z = App.ZFunctions
                Dim nextYear = CStr(Now.Year + 1)
                ' Arguments are the period code, the record's year and month, then the From year
                ' and month and Thru year and month, which only S4 is given. S2 accepts past and
                ' current but not next year, and S3 rejects the past. S4 includes both ends: March
                ' 2025 passes and February fails, January 2026 passes and February 2026 fails.
                Assert.Equal({"Y", "Y", "Y", "N", "N", "Y", "Y", "N", "Y", "N"}, {
                    z.IsWithinTimePeriod("S1", "2017", "01", "", "", "", ""),
                    z.IsWithinTimePeriod("S2", "2017", "01", "", "", "", ""),
                    z.IsWithinTimePeriod("S2", ThisYear, ThisMonth, "", "", "", ""),
                    z.IsWithinTimePeriod("S2", nextYear, "01", "", "", "", ""),
                    z.IsWithinTimePeriod("S3", "2017", "01", "", "", "", ""),
                    z.IsWithinTimePeriod("S3", ThisYear, ThisMonth, "", "", "", ""),
                    z.IsWithinTimePeriod("S4", "2025", "03", "2025", "03", "2025", "12"),
                    z.IsWithinTimePeriod("S4", "2025", "02", "2025", "03", "2025", "12"),
                    z.IsWithinTimePeriod("S4", "2026", "01", "2025", "03", "2026", "01"),
                    z.IsWithinTimePeriod("S4", "2026", "02", "2025", "03", "2026", "01")})
            End Sub)
    End Sub

    <Fact>
    Public Sub IsitAMatchByMethodIgnoringCaseAndSpaces()
        Run(Sub()
                Dim z = App.ZFunctions
                ' Arguments are the method code, the description and the search text, compared
                ' ignoring case and outer spaces. B needs the description to start with the text,
                ' so "Rent" fails against "Rent insurance". C needs it to contain the text, M
                ' needs equality, and A matches even an empty text.
                Assert.Equal({"Y", "N", "N", "Y", "N", "N", "Y", "N", "Y"}, {
                    z.IsitAMatch("B", " Rent insurance ", "RENT "),
                    z.IsitAMatch("B", "Car rent", "rent"),
                    z.IsitAMatch("B", "Rent", "Rent insurance"),
                    z.IsitAMatch("C", "Car rent", " RENT"),
                    z.IsitAMatch("C", "Food", "rent"),
                    z.IsitAMatch("C", "Rent", "Rent insurance"),
                    z.IsitAMatch("M", "Car Rent ", "car rent"),
                    z.IsitAMatch("M", "Car rent", "car"),
                    z.IsitAMatch("A", "Anything", "")})
            End Sub)
    End Sub

End Class
