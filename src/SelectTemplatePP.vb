''' <summary>
''' Lets the user pick a pay period from a list filled with mainform's global pay-period
''' descriptions, then passes the choice to ConfigTemplates. Loading puts a "Make a selection"
''' placeholder at index 0, followed by descriptions 1 through GlobalPayPeriodsCount, so a chosen
''' item's SelectedIndex equals its array position. OK refuses the placeholder, stores that index in
''' GlobalSelectedBudgetPayPeriodSort and copies the text to ConfigTemplates' label; Back returns to
''' ConfigForm.
''' </summary>
Public Class SelectTemplatePP


    Private Sub BackButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton10.Click

        Me.Close()
        ConfigForm.lblHomoSapien.Text = mainform.GlobalSelectedUserName 'carry user name forward
        ConfigForm.Show()
        ConfigForm.Focus()

    End Sub

    Private Sub SelectTemplatePP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PayPeriodSelection.Items.Add("Make a selection")

        Dim tempcount As Integer = mainform.GlobalPayPeriodsCount
        Dim tempindex As Integer

        For tempindex = 1 To tempcount

            PayPeriodSelection.Items.Add(mainform.GlobalPayPeriodsDescriptionArray(tempindex))

        Next tempindex

        PayPeriodSelection.Text = "Make a selection"

    End Sub

    Private Sub OKButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton10.Click

        If PayPeriodSelection.Text = "Make a selection" Then
            MsgBox("Please make a selection for the pay period") : Exit Sub
        End If

        mainform.GlobalSelectedBudgetPayPeriodSort = PayPeriodSelection.SelectedIndex

        ConfigTemplates.lblPayPeriod.Text = PayPeriodSelection.Text

        Me.Close()
        ConfigTemplates.Show()
        ConfigTemplates.Focus()

    End Sub

End Class
