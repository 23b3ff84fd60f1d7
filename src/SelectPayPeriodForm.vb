Public Class SelectPayPeriodForm

    Private Sub SelectPayPeriodForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The placeholder takes index 0, so each pay period's index in the list is its pay period
        ' sort, as in SelectTemplatePP.
        PayPeriodSelection.Items.Add("Make a selection")
        For tempindex As Integer = 1 To GlobalPayPeriodsCount
            PayPeriodSelection.Items.Add(GlobalPayPeriodsDescriptionArray(tempindex))
        Next tempindex
        PayPeriodSelection.Text = "Make a selection"

        YearSelection.Text = CStr(Year(Now))
        MonthSelection.SelectedIndex = Month(Now) - 1

    End Sub

    Private Sub OKButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton11.Click

        If PayPeriodSelection.SelectedIndex < 1 Then
            MsgBox("Please make a selection for the pay period") : Exit Sub
        End If

        ' Months are kept as two digits, "01" to "12", as DisplayBudget reads them.
        GlobalSelectedBudgetYear = YearSelection.Text
        GlobalSelectedBudgetMonth = Microsoft.VisualBasic.Right(CStr(MonthSelection.SelectedIndex + 101), 2)
        GlobalSelectedBudgetPayPeriodSort = CStr(PayPeriodSelection.SelectedIndex)
        GlobalSelectedBudgetPPDescription = PayPeriodSelection.Text

        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()

    End Sub

    Private Sub BackButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton11.Click

        Me.Close()
        BudgetMenu.lblUser.Text = GlobalSelectedUserName
        BudgetMenu.Show()
        BudgetMenu.Focus()

    End Sub

End Class
