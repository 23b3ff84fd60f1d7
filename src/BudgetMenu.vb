''' <summary>
''' Acts as the menu that routes the selected user to the configuration, budgeting or reporting
''' screens. Each button handler closes this form and then works on the target form's default
''' instance. It copies the shared GlobalSelectedUserName into a label there, then shows and focuses
''' that form. The budget path first asks ZFunctions.ReturnPayPeriods for the user's pay period
''' count and proceeds only when at least one exists. The reporting path also resets the report
''' form's selections and sets the warning text on both result forms.
''' </summary>
Public Class BudgetMenu

    Private Sub ExitButton4_Click(sender As Object, e As EventArgs) Handles ExitButton4.Click
        Me.Close()

    End Sub

    Private Sub ConfigButton_Click(sender As Object, e As EventArgs) Handles ConfigButton.Click
        Me.Close()

        'lbluser and focus need to persist to this next screen
        ConfigForm.lblHomoSapien.Text = GlobalSelectedUserName
        ConfigForm.Show()
        ConfigForm.Focus()

    End Sub

    Private Sub BudgetButton_Click(sender As Object, e As EventArgs) Handles BudgetButton.Click
        ' The count is stored in the shared global as well as being tested here.
        GlobalPayPeriodsCount = ZFunctions.ReturnPayPeriods(GlobalSelectedUserName)

        ' A count of zero or less shows the message and stops here, so this form stays open
        ' because Close is reached only in the Else branch.
        If GlobalPayPeriodsCount < 1 Then
            MsgBox("You have not yet configured your Pay Periods! Go to Configuration and select Pay Periods.")
        Else
            Me.Close()

            SelectPayPeriodForm.lblBudgetTimeUser.Text = GlobalSelectedUserName
            SelectPayPeriodForm.Show()
            SelectPayPeriodForm.Focus()

        End If

    End Sub

    Private Sub lblUser_Click(sender As Object, e As EventArgs) Handles lblUser.Click

    End Sub

    Private Sub BudgetMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ReportingButton_Click(sender As Object, e As EventArgs) Handles ReportingButton.Click

        Me.Close()

        'lbluser and focus need to persist to this next screen
        ReportForm.lblUser.Text = GlobalSelectedUserName

        ' Each selection box gets the same prompt text every time the reports screen is opened
        ' from here.
        ReportForm.TimeframeSelection.Text = "Make a selection"
        ReportForm.FromYearSelection.Text = "Make a selection"
        ReportForm.FromMonthSelection.Text = "Make a selection"
        ReportForm.ThruYearSelection.Text = "Make a selection"
        ReportForm.ThruMonthSelection.Text = "Make a selection"
        ReportForm.CriteriaTypeSelection.Text = "Make a selection"
        ReportForm.StatusSelection.Text = "Make a selection"
        ReportForm.MethodSelection.Text = "Make a selection"

        ' The From/Thru date controls and the status controls start hidden each time this path
        ' opens the report form.
        ReportForm.lblFromTag.Visible = False
        ReportForm.lblFromMonthTag.Visible = False
        ReportForm.lblFromYearTag.Visible = False
        ReportForm.lblThruTag.Visible = False
        ReportForm.lblThruMonthTag.Visible = False
        ReportForm.lblThruYearTag.Visible = False
        ReportForm.FromMonthSelection.Visible = False
        ReportForm.FromYearSelection.Visible = False
        ReportForm.ThruMonthSelection.Visible = False
        ReportForm.ThruYearSelection.Visible = False
        ReportForm.StatusSelection.Visible = False
        ReportForm.lblStatusTitle.Visible = False

        ' Both result forms get this warning before either is shown; the two texts differ only in
        ' naming expenses or income.
        RptResults.lblScaryMessage.Text = "Replace ALL is a powerful (yet scary) option that will allow you change ALL of the expense descriptions and/or amounts shown in these results to new values"
        RptResults.lblScaryMessage.Visible = True
        RptResults2.lblScaryMessage.Text = "Replace ALL is a powerful (yet scary) option that will allow you change ALL of the income descriptions and/or amounts shown in these results to new values"
        RptResults2.lblScaryMessage.Visible = True

        ReportForm.Show()
        ReportForm.Focus()

    End Sub
End Class
