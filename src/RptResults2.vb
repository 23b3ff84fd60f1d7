''' <summary>
''' Displays the selected user's income records from the Access/Jet database that fall within the
''' time frame and description search held in the Global reporting variables, with their total. The
''' load handler reads the user's income rows, filters each through ZFunctions, stores matches in
''' the shared InternalSearchResults2GridTable, and then copies them into SearchResults2Grid. The
''' back button closes this form and rebuilds ReportForm's controls from the same globals, so the
''' user returns to the criteria they searched with. Replace All is offered only when between 1 and
''' 500 records matched, and it hands off to ReplaceIncomeData.
''' </summary>
Public Class RptResults2

    ''' <summary>
    ''' Close is called first, but the handler keeps running and restores ReportForm's controls
    ''' before showing it again.
    ''' </summary>
    Private Sub BackButton13_Click(sender As Object, e As EventArgs) Handles BackButton13.Click
        Me.Close()

        ReportForm.lblUser.Text = GlobalSelectedUserName

        ' Time frame codes S1 to S4 select list entries 1 to 4, and any other value selects entry
        ' 0.
        Select Case GlobalReportingTimeFrameSwitch
            Case "S1"
                ReportForm.TimeframeSelection.SelectedIndex = 1
            Case "S2"
                ReportForm.TimeframeSelection.SelectedIndex = 2
            Case "S3"
                ReportForm.TimeframeSelection.SelectedIndex = 3
            Case "S4"
                ReportForm.TimeframeSelection.SelectedIndex = 4

                ' Only S4 has a custom from/thru range, so only this case reveals the range labels
                ' and selectors and shows Panel1 in place of PictureBox2.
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
                ' CInt needs the stored month to be numeric text; for example "03" gives
                ' SelectedIndex 3.
                ReportForm.FromMonthSelection.SelectedIndex = CInt(GlobalReportingFromMonth)
                ReportForm.ThruMonthSelection.SelectedIndex = CInt(GlobalReportingThruMonth)

            Case Else
                ReportForm.TimeframeSelection.SelectedIndex = 0
        End Select

        ' There is no Case Else, so a code other than B, C, M or A leaves MethodSelection as it
        ' was.
        Select Case GlobalReportingSearchMethodSwitch
            Case "B"
                ReportForm.MethodSelection.SelectedIndex = 1
            Case "C"
                ReportForm.MethodSelection.SelectedIndex = 2
            Case "M"
                ReportForm.MethodSelection.SelectedIndex = 3
            Case "A"
                ReportForm.MethodSelection.SelectedIndex = 4
                ' Method A needs no search text, so the search box and its label are hidden.
                ReportForm.txtSearchField.Visible = False
                ReportForm.lblTypeVerbiage.Visible = False
        End Select


        ' This results form covers only income, so the criteria type is fixed and the status
        ' controls are hidden.
        ReportForm.CriteriaTypeSelection.Text = "Income record"
        ReportForm.StatusSelection.Visible = False
        ReportForm.lblStatusTitle.Visible = False
        ReportForm.txtSearchField.Text = GlobalReportingSearchField

        ReportForm.Show()
        ReportForm.Focus()

    End Sub

    Private Sub RptResults2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblScaryMessage.Text = "Replace ALL is a powerful (yet scary) option that will allow you change ALL of the source of income and/or amounts shown in these results to new values"

        Dim SourceOfIncomeVar, BudgetYearVar, BudgetMonthVar, PayPeriodVar, IncomeAmtVar, RecIDVar As String
        Dim BudgetMonthWordVar, IncomeAmtDisplay As String
        Dim MonthSelectedVar As String
        Dim RecordNumberVar As Integer = 0
        Dim TotalAmount As Double = 0

        'Set up the database link
        Dim ConnString1 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GlobalDatabaseUNCName
        ' The connection string uses the Jet OLE DB provider with the database path held in
        ' GlobalDatabaseUNCName.
        Dim Conn1 As New OleDb.OleDbConnection(ConnString1)
        Conn1.Open()

        '****************************************************
        'Read the income records of the selected user.
        '****************************************************
        Dim SQLString1 As String = "SELECT * FROM Budget where  ((IncomeExpenseSwitch = 'I') " & _
                                   " and (UserName = ?))  " & _
                                   "order by BudgetYear, BudgetMonth, PayPeriodSort, IncomeDescription"
        Dim ReadSQL1 As New OleDb.OleDbCommand(SQLString1, Conn1)
        ' OleDb binds the ? placeholders by position, so this parameter fills the single UserName
        ' placeholder and its name is not used for matching.
        ReadSQL1.Parameters.AddWithValue("@UserName", GlobalSelectedUserName)
        Dim DBReader1 As OleDb.OleDbDataReader = ReadSQL1.ExecuteReader
        RecordNumberVar = 0

        'Process the recordset
        While DBReader1.Read

            'Put the record fields into local variables, handling any nulls
            RecIDVar = DBReader1.Item("ID").ToString
            ' ToString turns a DBNull field into an empty string, so null fields become empty text
            ' rather than failing.
            SourceOfIncomeVar = DBReader1.Item("IncomeDescription").ToString
            IncomeAmtVar = DBReader1.Item("IncomeAmt").ToString
            ' A null amount becomes "0" so that CDbl in the total and FormatNumber below can
            ' convert it.
            If IncomeAmtVar = "" Then IncomeAmtVar = "0"
            PayPeriodVar = DBReader1.Item("PayPeriodDescription").ToString
            BudgetYearVar = DBReader1.Item("BudgetYear").ToString
            ' The SQL narrows only by user and income switch; the time frame and description tests
            ' are applied per record below, and each ZFunctions call must return "Y" for the
            ' record to be kept.
            BudgetMonthVar = DBReader1.Item("BudgetMonth").ToString

            'Is this record within the time period search criteria range as well as does the income description meet the search criteria??
            If ZFunctions.IsWithinTimePeriod(GlobalReportingTimeFrameSwitch, BudgetYearVar, BudgetMonthVar, GlobalReportingFromYear, _
                                  GlobalReportingFromMonth, GlobalReportingThruYear, GlobalReportingThruMonth) = "Y" _
            AndAlso ZFunctions.IsitAMatch(GlobalReportingSearchMethodSwitch, SourceOfIncomeVar, GlobalReportingSearchField) = "Y" Then

                'Total the amount values that are shown in the grid. 
                TotalAmount = TotalAmount + CDbl(IncomeAmtVar)

                'Replace the numerical Month value with actual month name
                MonthSelectedVar = Strings.Left(BudgetMonthVar, 2)

                ' Only the first two characters of BudgetMonth are compared, and anything other
                ' than "01" to "11" (including empty or malformed text) is shown as December.
                Select Case MonthSelectedVar
                    Case Is = "01"
                        BudgetMonthWordVar = "January"
                    Case Is = "02"
                        BudgetMonthWordVar = "February"
                    Case Is = "03"
                        BudgetMonthWordVar = "March"
                    Case Is = "04"
                        BudgetMonthWordVar = "April"
                    Case Is = "05"
                        BudgetMonthWordVar = "May"
                    Case Is = "06"
                        BudgetMonthWordVar = "June"
                    Case Is = "07"
                        BudgetMonthWordVar = "July"
                    Case Is = "08"
                        BudgetMonthWordVar = "August"
                    Case Is = "09"
                        BudgetMonthWordVar = "September"
                    Case Is = "10"
                        BudgetMonthWordVar = "October"
                    Case Is = "11"
                        BudgetMonthWordVar = "November"
                    Case Else
                        BudgetMonthWordVar = "December"
                End Select

                'Put the record into the internal table for User.  
                InternalSearchResults2GridTable(RecordNumberVar, 0) = SourceOfIncomeVar
                ' Columns hold source, year, month name, pay period, amount and record ID. The
                ' amount is rounded to whole units, while the total uses the unrounded value, so
                ' two rows of 10.4 show as 10 and 10 but the total shows 21.
                InternalSearchResults2GridTable(RecordNumberVar, 1) = BudgetYearVar
                InternalSearchResults2GridTable(RecordNumberVar, 2) = BudgetMonthWordVar
                InternalSearchResults2GridTable(RecordNumberVar, 3) = PayPeriodVar
                InternalSearchResults2GridTable(RecordNumberVar, 4) = FormatNumber(IncomeAmtVar, 0)
                InternalSearchResults2GridTable(RecordNumberVar, 5) = RecIDVar
                RecordNumberVar = RecordNumberVar + 1
                ' The loop stops once 501 matches are stored (indexes 0 to 500), and that count is
                ' what the display step treats as too many results.
                If RecordNumberVar > 500 Then
                    Exit While
                End If

            End If

        End While

        'close the reader and the database connection
        DBReader1.Close()
        Conn1.Close()

        '****************************************************
        'Load up the search results grid
        '****************************************************
        If RecordNumberVar > 500 Then
            ' The message row is padded with empty strings to fill all six grid columns.
            Dim TooManyResults() As String = {"More than 500 records found matching your search criteria.  Refine your search.", "", "", _
                                              "", "", ""}
            SearchResults2Grid.Rows.Add(TooManyResults)
            ReplaceAllButton.Visible = False
            lblScaryMessage.Visible = False

            'Zero the total amount out
            TotalAmount = 0
        ElseIf RecordNumberVar = 0 Then
            ' With no matches, the total is still 0 from its initialisation.
            Dim NoResults() As String = {"No records found matching your search criteria and search string", "", "", _
                                         "", "", ""}
            SearchResults2Grid.Rows.Add(NoResults)
            ReplaceAllButton.Visible = False
            lblScaryMessage.Visible = False

        Else
            'WRITE all the values found into the grid - for display purposes
            NumberOfSearchResults2Found = RecordNumberVar
            ReplaceAllButton.Visible = True
            lblScaryMessage.Visible = True
            For RecCounter As Integer = 0 To RecordNumberVar - 1
                ' Column 4 was already rounded when stored, so formatting it again with 0 decimals
                ' keeps the same value.
                IncomeAmtDisplay = FormatNumber(InternalSearchResults2GridTable(RecCounter, 4), 0)
                Dim TheRows() As String = {InternalSearchResults2GridTable(RecCounter, 0), InternalSearchResults2GridTable(RecCounter, 1), _
               InternalSearchResults2GridTable(RecCounter, 2), InternalSearchResults2GridTable(RecCounter, 3), _
               IncomeAmtDisplay, InternalSearchResults2GridTable(RecCounter, 5)}
                SearchResults2Grid.Rows.Add(TheRows)
            Next
        End If

        'determine what to do with the Add new row display.
        SearchResults2Grid.AllowUserToAddRows = False
        ' Turning off the blank add row and clearing the default selection means the grid opens
        ' with no highlighted row.
        SearchResults2Grid.ClearSelection()

        'Show the total amount for the selected period
        lblTotalAmt.Text = FormatCurrency(TotalAmount, 0)

    End Sub

    ''' <summary>
    ''' The button is visible only when 1 to 500 records matched. It closes this form and opens
    ''' ReplaceIncomeData labelled with the selected user.
    ''' </summary>
    Private Sub ReplaceAllButton_Click(sender As Object, e As EventArgs) Handles ReplaceAllButton.Click
        Me.Close()

        ReplaceIncomeData.lblBudgetingUser.Text = GlobalSelectedUserName

        ReplaceIncomeData.Show()
        ReplaceIncomeData.Show()

    End Sub
End Class
