''' <summary>
''' Collects report criteria (time frame, record type, search method, status, search text, and for a
''' custom range the from and thru month and year), and shows only the inputs the current choices
''' need. On Search it checks them in order and stops at the first gap with a message. It then
''' writes the choices to shared GlobalReporting values as one-letter switches and two-digit months,
''' closes, and opens the expense or income results form with the signed-in user's name. Back
''' returns to BudgetMenu instead.
''' </summary>
Public Class ReportForm

    ' Index 4 is the custom from-thru range: only then are its lists shown.
    Private Sub TimeframeSelection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TimeframeSelection.SelectedIndexChanged
        Dim CustomRange As Boolean = (TimeframeSelection.SelectedIndex = 4)
        ' Panel1 and every from/thru label and list share one visibility, and PictureBox2 takes
        ' the opposite, so the two never show together.
        For Each RangeControl As Control In New Control() {lblFromTag, lblFromMonthTag, lblFromYearTag, lblThruTag, lblThruMonthTag, lblThruYearTag,
                                                            FromMonthSelection, FromYearSelection, ThruMonthSelection, ThruYearSelection, Panel1}
            RangeControl.Visible = CustomRange
        Next
        PictureBox2.Visible = Not CustomRange
    End Sub

    Private Sub CriteriaTypeSelection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CriteriaTypeSelection.SelectedIndexChanged
        ' The status choice applies to expense records only. The test is on the item's displayed
        ' text, so renaming that item would hide the status list for good.
        Dim ExpenseRecord As Boolean = (CriteriaTypeSelection.Text = "Expense record")
        StatusSelection.Visible = ExpenseRecord
        lblStatusTitle.Visible = ExpenseRecord
    End Sub

    ' Index 4 lists all records, so no search text is asked for.
    Private Sub MethodSelection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MethodSelection.SelectedIndexChanged
        Dim SearchText As Boolean = (MethodSelection.SelectedIndex <> 4)
        txtSearchField.Visible = SearchText
        lblTypeVerbiage.Visible = SearchText
    End Sub

    Private Sub SearchButton14_Click(sender As Object, e As EventArgs) Handles SearchButton14.Click

        ' A SelectedIndex below 1 covers both no selection (-1) and the first item (0), so item 0
        ' is never accepted. The checks run in this order and stop at the first gap.
        If TimeframeSelection.SelectedIndex < 1 Then
            MsgBox("Please make a selection for the time frame") : Exit Sub
        End If
        If CriteriaTypeSelection.SelectedIndex < 1 Then
            MsgBox("Please make a selection for the record type") : Exit Sub
        End If
        If MethodSelection.SelectedIndex < 1 Then
            MsgBox("Please make a selection for the search method") : Exit Sub
        End If
        If CriteriaTypeSelection.Text = "Expense record" And StatusSelection.SelectedIndex < 1 Then
            MsgBox("Please make a selection for the status") : Exit Sub
        End If
        ' From and thru are required only for the custom range. For other time frames their lists
        ' may be unselected, yet their values are still copied below.
        If TimeframeSelection.SelectedIndex = 4 Then
            If FromMonthSelection.SelectedIndex < 1 Or FromYearSelection.SelectedIndex < 1 Then
                MsgBox("Please make a selection for the From month and year") : Exit Sub
            End If
            If ThruMonthSelection.SelectedIndex < 1 Or ThruYearSelection.SelectedIndex < 1 Then
                MsgBox("Please make a selection for the Thru month and year") : Exit Sub
            End If
        End If
        If MethodSelection.SelectedIndex <> 4 And Len(Trim(txtSearchField.Text)) < 1 Then
            MsgBox("Please enter the search text") : Exit Sub
        End If

        ' The switches are the ones that ZFunctions.IsWithinTimePeriod and IsitAMatch read, and
        ' months are two digits, "01" to "12".
        GlobalReportingTimeFrameSwitch = "S" & TimeframeSelection.SelectedIndex
        GlobalReportingFromYear = FromYearSelection.Text
        ' Adding 100 keeps the leading zero: index 3 gives 103, then "03". An unselected list (-1)
        ' gives "99", which only a non-custom time frame lets through.
        GlobalReportingFromMonth = Microsoft.VisualBasic.Right(CStr(FromMonthSelection.SelectedIndex + 100), 2)
        GlobalReportingThruYear = ThruYearSelection.Text
        GlobalReportingThruMonth = Microsoft.VisualBasic.Right(CStr(ThruMonthSelection.SelectedIndex + 100), 2)
        GlobalReportingIncomeExpenseSwitch = If(CriteriaTypeSelection.Text = "Expense record", "E", "I")
        ' Mid picks one letter by position: index 1 gives "B", 2 gives "C", 3 gives "M", and 4,
        ' the list-all method, gives "A".
        GlobalReportingSearchMethodSwitch = Mid("BCMA", MethodSelection.SelectedIndex, 1)
        ' Only status index 1 maps to "P". Every other index gives "A", including an income
        ' search, where status is hidden and not checked.
        GlobalReportingStatusSwitch = If(StatusSelection.SelectedIndex = 1, "P", "A")
        GlobalReportingSearchField = Trim(txtSearchField.Text)

        ' Close runs before the results form opens, and the handler keeps running. The switch just
        ' set picks the expense results form, or the income one for "I".
        Me.Close()
        If GlobalReportingIncomeExpenseSwitch = "E" Then
            RptResults.lblUser.Text = GlobalSelectedUserName
            RptResults.Show()
            RptResults.Focus()
        Else
            RptResults2.lblUser.Text = GlobalSelectedUserName
            RptResults2.Show()
            RptResults2.Focus()
        End If

    End Sub

    Private Sub BackButton14_Click(sender As Object, e As EventArgs) Handles BackButton14.Click
        Me.Close()
        BudgetMenu.lblUser.Text = GlobalSelectedUserName
        BudgetMenu.Show()
        BudgetMenu.Focus()
    End Sub

End Class
