''' <summary>
''' Lets the user overwrite the income description, the income amount, or both, on every Budget row
''' found by the latest search, then returns to the results form. The Replace All handler checks the
''' two text boxes and picks a flag naming the columns to change. It then updates each row by the ID
''' held in column 5 of the search-results table shared through mainform. Cancel just closes this
''' form and brings the results form back.
''' </summary>
Public Class ReplaceIncomeData
    'Enables the user to replace search parameters with new data

    Private Sub Cancel7Button_Click(sender As Object, e As EventArgs) Handles Cancel7Button.Click
        Me.Close()
        RptResults2.Show()
        RptResults2.Focus()
    End Sub

    Private Sub ReplaceALLButton_Click(sender As Object, e As EventArgs) Handles ReplaceALLButton.Click
        'Replace all matches with new source of income and/or amount or allow for user error and replace only source of income (or just amount)
        Dim NewIncomeDescription As String = Trim(txtNewIncomeDescription.Text)
        Dim NewIncomeAmt As String = Trim(txtNewIncomeAmt.Text)
        Dim NewDataFlag As String
        ' With both fields blank there is nothing to write, so the update is refused before any
        ' database work.
        If Len(NewIncomeDescription) < 1 And Len(NewIncomeAmt) < 1 Then
            MsgBox("You may not leave BOTH fields blank. ")
            Exit Sub
        End If
        If Len(NewIncomeDescription) > 0 Then
            If ZFunctions.AllPurposeEdit(NewIncomeDescription, 3, 60, "Y", "Y", " !&#$()-_.,/?'") <> "Y" Then
                MsgBox("Invalid source of income (too short or contains invalid characters)")
                Exit Sub
            Else
                NewDataFlag = "D"
            End If
        End If
        If Len(NewIncomeAmt) > 0 Then
            ' The amount box is checked only when it was filled in, so a blank amount still allows
            ' a description-only replacement.
            If ZFunctions.AllPurposeEdit(NewIncomeAmt, 1, 5, "N", "Y", "") <> "Y" Then
                MsgBox("Invalid Income Amount")
                Exit Sub
            Else
                NewDataFlag = "A"
            End If
        End If
        ' The flag ends as "D" (description only), "A" (amount only) or "B" (both); for example,
        ' "Salary" with a blank amount leaves "D", so only IncomeDescription is set.
        If Len(NewIncomeDescription) > 0 And Len(NewIncomeAmt) > 0 Then
            NewDataFlag = "B"
        End If
        Dim BudgetID As Integer
        Dim connectionstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + mainform.GlobalDatabaseUNCName
        For i = 0 To mainform.NumberOfSearchResults2Found - 1
            BudgetID = CInt(mainform.InternalSearchResults2GridTable(i, 5))
            Dim sSQLQuery As String
            ' Each row gets its own connection, and the Finally block closes it even when the
            ' update fails.
            Dim objConnection As New System.Data.OleDb.OleDbConnection(connectionstring)
            objConnection.Open()
            If NewDataFlag = "B" Then
                sSQLQuery = "UPDATE Budget SET IncomeDescription = ?, IncomeAmt = ? where (ID = ?)"
            ElseIf NewDataFlag = "A" Then
                sSQLQuery = "UPDATE Budget SET IncomeAmt = ?  where (ID = ?)"
            Else
                sSQLQuery = "UPDATE Budget SET IncomeDescription = ?  where (ID = ?)"
            End If
            Dim objCommand As New System.Data.OleDb.OleDbCommand(sSQLQuery, objConnection)
            ' OleDb matches parameters by position, not name, so they must be added in the order
            ' of the ? marks: description, amount, then ID.
            If NewDataFlag <> "A" Then
                objCommand.Parameters.AddWithValue("@IncomeDescription", NewIncomeDescription)
            End If
            If NewDataFlag = "B" Or NewDataFlag = "A" Then
                objCommand.Parameters.AddWithValue("@IncomeAmt", NewIncomeAmt)
            End If
            objCommand.Parameters.AddWithValue("@ID", BudgetID)
            Try
                objCommand.ExecuteNonQuery()
            Finally
                objConnection.Close()
            End Try
            Me.Close()
        Next
        RptResults2.lblUser.Text = mainform.GlobalSelectedUserName
        RptResults2.Show()
        RptResults2.Focus()
    End Sub
End Class
