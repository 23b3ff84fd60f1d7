''' <summary>
''' Loads the selected user's expense records from an Access database through OleDb. It keeps only
''' rows that pass the global reporting time frame, search and status settings, and shows them in a
''' grid with paid and budgeted totals. Matching rows are first staged in the shared
''' InternalSearchResultsGridTable array and copied into the grid only once the count is known, so
''' an overflow or an empty result can be shown as a single message row instead. The back button
''' rebuilds the report form's selections from the same global settings, and Replace All hands over
''' to the ReplaceExpenseData form.
''' </summary>
Public Class RptResults

    Private Sub RptResults_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblScaryMessage.Text = "Replace ALL is a powerful (yet scary) option that will allow you change ALL of the expense descriptions and/or amounts shown in these results to new values"

        Dim ExpFullDescription As String
        Dim ExpStatus As String
        Dim StatusDescription As String
        Dim TotalSpent As Double = 0.00
        Dim TotalBudgeted As Double = 0.00
        Dim rowcount As Integer
        Dim SortCategory As String
        Dim FixedExpenseAmt As String
        Dim YearSort, MonthSort, MonthSortTranslated As String
        Dim ID As String

        Dim cnstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GlobalDatabaseUNCName
        Dim conn As New OleDb.OleDbConnection(cnstring)
        conn.Open()
        ' Only the user name goes in as a positional OleDb parameter. The ORDER BY sets the order
        ' of the grid rows and decides which rows survive if the 500-row cap is reached.
        Dim str As String = "SELECT * FROM Budget where  ((IncomeExpenseSwitch = 'E')  and (UserName = ?))  order by " & "BudgetYear, BudgetMonth, PayPeriodSort, ExpenseDescription"

        Dim command As OleDb.OleDbCommand = New OleDb.OleDbCommand(str, conn)
        ' If() turns a Nothing user name into an empty string, so the parameter always has a
        ' string value.
        command.Parameters.AddWithValue("?", If(GlobalSelectedUserName, ""))
        Dim reader As OleDb.OleDbDataReader = command.ExecuteReader()
        rowcount = 0
        Do While reader.Read()

            ID = reader("ID").ToString
            ExpFullDescription = reader("ExpenseDescription").ToString
            ExpStatus = reader("ExpenseStatus").ToString
            FixedExpenseAmt = reader("ExpenseAmt").ToString
            ' An empty amount counts as 0.
            If FixedExpenseAmt = "" Then FixedExpenseAmt = "0"
            SortCategory = reader("PayPeriodDescription").ToString
            YearSort = reader("BudgetYear").ToString
            MonthSort = reader("BudgetMonth").ToString
            ' Time period and text matching are done in code rather than in SQL, and both helpers
            ' must return "Y". Rejected rows skip to the next record without counting toward the
            ' cap.
            If ZFunctions.IsWithinTimePeriod(GlobalReportingTimeFrameSwitch, YearSort, MonthSort, GlobalReportingFromYear, GlobalReportingFromMonth, GlobalReportingThruYear, GlobalReportingThruMonth) = "Y" AndAlso ZFunctions.IsitAMatch(GlobalReportingSearchMethodSwitch, ExpFullDescription, GlobalReportingSearchField) = "Y" Then
            Else
                Continue Do
            End If
            ' With status switch "P" only paid ("PD") rows are kept; any other switch value keeps
            ' every status.
            If GlobalReportingStatusSwitch = "P" AndAlso ExpStatus <> "PD" Then
            Else

                ' Budgeted sums every kept row whatever its status, while spent grows only for
                ' "PD". For example, a paid 100 and a waiting-for-bill 50 give spent 100 and
                ' budgeted 150.
                TotalBudgeted = TotalBudgeted + FixedExpenseAmt

                Select Case ExpStatus
                    Case "PD"
                        StatusDescription = "Paid"
                        TotalSpent = TotalSpent + FixedExpenseAmt
                    Case "CW"
                        StatusDescription = "Check Written"
                    Case "WB"
                        StatusDescription = "Waiting for bill"
                    Case "NA"
                        StatusDescription = "N/A"
                    Case Else         '(Consideration - "DD" = Date Due...  But why show to this level of detail in Report?)
                        StatusDescription = " "
                End Select

                ' Only the first two characters of BudgetMonth are read. Anything outside "01" to
                ' "11", including "12" and unexpected text, shows as December.
                Select Case Strings.Left(MonthSort, 2)
                    Case "01"
                        MonthSortTranslated = "January"
                    Case "02"
                        MonthSortTranslated = "February"
                    Case "03"
                        MonthSortTranslated = "March"
                    Case "04"
                        MonthSortTranslated = "April"
                    Case "05"
                        MonthSortTranslated = "May"
                    Case "06"
                        MonthSortTranslated = "June"
                    Case "07"
                        MonthSortTranslated = "July"
                    Case "08"
                        MonthSortTranslated = "August"
                    Case "09"
                        MonthSortTranslated = "September"
                    Case "10"
                        MonthSortTranslated = "October"
                    Case "11"
                        MonthSortTranslated = "November"
                    Case Else
                        MonthSortTranslated = "December"
                End Select
                ' Staged columns are 0 description, 1 year, 2 month name, 3 pay period
                ' description, 4 status text, 5 amount and 6 record ID. The grid rows below are
                ' built in the same order.
                InternalSearchResultsGridTable(rowcount, 0) = ExpFullDescription
                InternalSearchResultsGridTable(rowcount, 1) = YearSort
                InternalSearchResultsGridTable(rowcount, 2) = MonthSortTranslated
                InternalSearchResultsGridTable(rowcount, 3) = SortCategory
                InternalSearchResultsGridTable(rowcount, 4) = StatusDescription
                ' FormatNumber with 0 decimals rounds and adds grouping, so 1234.6 is stored as
                ' "1,235".
                InternalSearchResultsGridTable(rowcount, 5) = FormatNumber(FixedExpenseAmt, 0)
                InternalSearchResultsGridTable(rowcount, 6) = ID
                rowcount = rowcount + 1
                ' The loop stops once 501 rows are stored (indices 0 to 500), so
                ' InternalSearchResultsGridTable must hold at least 501 rows of 7 columns.
                If rowcount > 500 Then Exit Do
            End If
        Loop
        reader.Close()
        conn.Close()

        ' rowcount passes 500 only when the loop stopped early, so the results are incomplete. The
        ' totals are zeroed because they would cover only part of the matches, and Replace All is
        ' hidden.
        If rowcount > 500 Then
            Dim rows As String() = New String() {"More than 500 records found matching your search criteria.  Refine your search.", "", "", "", "", "", ""}

            SearchResultsGrid.Rows.Add(rows)
            ReplaceAllButton.Visible = False
            lblScaryMessage.Visible = False
            TotalSpent = 0
            TotalBudgeted = 0
        ElseIf rowcount = 0 Then
            ' Zero matches also hide Replace All; the totals stay at 0 because nothing was added.
            Dim rows As String() = New String() {"No records found matching your search criteria and search string", "", "", "", "", "", ""}

            SearchResultsGrid.Rows.Add(rows)
            ReplaceAllButton.Visible = False
            lblScaryMessage.Visible = False
        Else
            ' The count is set only in this branch, so after an overflow or an empty search it
            ' keeps whatever value it held before.
            NumberOfSearchResultsFound = rowcount
            ReplaceAllButton.Visible = True
            lblScaryMessage.Visible = True
            For i As Integer = 0 To rowcount - 1
                FixedExpenseAmt = FormatNumber(InternalSearchResultsGridTable(i, 5), 0)
                Dim FullReportRow As String() = New String() {InternalSearchResultsGridTable(i, 0), InternalSearchResultsGridTable(i, 1), InternalSearchResultsGridTable(i, 2),
                                                      InternalSearchResultsGridTable(i, 3), InternalSearchResultsGridTable(i, 4), FixedExpenseAmt, InternalSearchResultsGridTable(i, 6)}
                SearchResultsGrid.Rows.Add(FullReportRow)
                ' Grid row i is the row just added, so the status cell of Paid and N/A rows is
                ' painted dark green with white text.
                If InternalSearchResultsGridTable(i, 4) = "Paid" Or InternalSearchResultsGridTable(i, 4) = "N/A" Then
                    SearchResultsGrid(4, i).Style.BackColor = Color.DarkGreen
                    SearchResultsGrid(4, i).Style.ForeColor = Color.White
                End If
            Next
        End If
        ' The blank new-record row is removed after filling, and no cell starts out selected.
        SearchResultsGrid.AllowUserToAddRows = False
        SearchResultsGrid.ClearSelection()

        ' Currency formatting with 0 decimals shows whole amounts for both totals.
        lblPaidAmt.Text = FormatCurrency(TotalSpent, 0)
        lblTotalAmt.Text = FormatCurrency(TotalBudgeted, 0)
    End Sub

    ''' <summary>
    ''' The form closes first, then the report form's controls are set back from the global
    ''' reporting values before it is shown again.
    ''' </summary>
    Private Sub BackButton13_Click(sender As Object, e As EventArgs) Handles BackButton13.Click
        Me.Close()
        ReportForm.lblUser.Text = GlobalSelectedUserName
        ' S1 to S3 select entries 1 to 3. S4 selects the custom range at entry 4 and reveals and
        ' fills the from and thru controls. Any other value selects entry 0.
        Select Case GlobalReportingTimeFrameSwitch
            Case "S1"
                ReportForm.TimeframeSelection.SelectedIndex = 1
            Case "S2"
                ReportForm.TimeframeSelection.SelectedIndex = 2
            Case "S3"
                ReportForm.TimeframeSelection.SelectedIndex = 3
            Case "S4"
                ReportForm.TimeframeSelection.SelectedIndex = 4
                ReportForm.lblFromTag.Visible = True
                ReportForm.lblFromMonthTag.Visible = True
                ReportForm.lblFromYearTag.Visible = True
                ReportForm.lblThruTag.Visible = True
                ReportForm.lblThruMonthTag.Visible = True
                ReportForm.lblThruYearTag.Visible = True
                ReportForm.FromMonthSelection.Visible = True
                ReportForm.FromYearSelection.Visible = True
                ReportForm.ThruMonthSelection.Visible = True
                ReportForm.ThruYearSelection.Visible = True
                ReportForm.PictureBox2.Visible = False
                ReportForm.Panel1.Visible = True
                ReportForm.FromYearSelection.Text = GlobalReportingFromYear
                ReportForm.ThruYearSelection.Text = GlobalReportingThruYear
                ' The global month values are used directly as list indexes, so they must fall
                ' within the month lists' ranges.
                ReportForm.FromMonthSelection.SelectedIndex = GlobalReportingFromMonth
                ReportForm.ThruMonthSelection.SelectedIndex = GlobalReportingThruMonth
            Case Else
                ReportForm.TimeframeSelection.SelectedIndex = 0
        End Select
        ' B, C, M and A select entries 1 to 4, and A also hides the search text box and its label.
        ' Other values leave the method selection unchanged.
        Select Case GlobalReportingSearchMethodSwitch
            Case "B"
                ReportForm.MethodSelection.SelectedIndex = 1
            Case "C"
                ReportForm.MethodSelection.SelectedIndex = 2
            Case "M"
                ReportForm.MethodSelection.SelectedIndex = 3
            Case "A"
                ReportForm.MethodSelection.SelectedIndex = 4
                ReportForm.txtSearchField.Visible = False
                ReportForm.lblTypeVerbiage.Visible = False
        End Select
        ReportForm.CriteriaTypeSelection.Text = "Expense record"
        ReportForm.StatusSelection.Visible = True
        ' Status "P" maps to entry 1; every other value maps to entry 2.
        If GlobalReportingStatusSwitch = "P" Then
            ReportForm.StatusSelection.SelectedIndex = 1
        Else
            ReportForm.StatusSelection.SelectedIndex = 2
        End If
        ReportForm.txtSearchField.Text = GlobalReportingSearchField
        ReportForm.Show()
        ReportForm.Focus()

    End Sub

    Private Sub SearchResultsGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SearchResultsGrid.CellContentClick

    End Sub

    ''' <summary>
    ''' This form closes, and ReplaceExpenseData opens with the selected user name on its label.
    ''' </summary>
    Private Sub ReplaceAllButton_Click(sender As Object, e As EventArgs) Handles ReplaceAllButton.Click
        Close()
        ReplaceExpenseData.lblBudgetingUser.Text = GlobalSelectedUserName

        ReplaceExpenseData.Show()
        ReplaceExpenseData.Show()
    End Sub
End Class
