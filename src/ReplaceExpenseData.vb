' Replaces the expense description, the amount, or both on every row currently listed in the main
' form's search results, then returns to the results form. The update handler checks the two text
' boxes, picks an update mode from which of them are filled, and runs one parameterised UPDATE
' against the Budget table per result row. The row IDs, the row count and the database path all
' come from shared state on mainform.
Imports System.Data.OleDb
Public Class ReplaceExpenseData

    Private Sub txtNewExpenseDescription_TextChanged(sender As Object, e As EventArgs) Handles txtNewExpenseDescription.TextChanged

    End Sub

    ''' <summary>
    ''' Leaves without writing anything and brings the results form back to the front.
    ''' </summary>
    Private Sub Back6Button_Click(sender As Object, e As EventArgs) Handles Back6Button.Click
        Me.Close()
        RptResults.Show()
        RptResults.Focus()
    End Sub

    Private Sub Updt6Button_Click(sender As Object, e As EventArgs) Handles Updt6Button.Click
        Dim UpdateFlag As String ' will contain "D" if user wants to update Description, "A" if Amt, and "B" if both
        Dim ReplaceDescription As String
        Dim ReplaceAmt As String
        ReplaceDescription = Trim(txtNewExpenseDescription.Text)
        ReplaceAmt = Trim(txtNewExpenseAmt.Text)
        ' A field left blank is not changed in the database, but at least one field must be
        ' filled.
        If Len(ReplaceDescription) < 1 And Len(ReplaceAmt) < 1 Then
            MsgBox("You may not leave BOTH fields blank. ")
            Exit Sub
        End If
        If Len(ReplaceDescription) > 0 Then
            If Not (ZFunctions.AllPurposeEdit(ReplaceDescription, 3, 60, "Y", "Y", " !&#$()-_.,/?'") = "Y") Then
                MsgBox("Invalid Expense Description (too short or contains invalid characters)")
                Exit Sub
            End If
            UpdateFlag = "D"
        End If
        ' This check runs after the description check, so "A" overwrites "D" here, and the next
        ' test then turns the pair into "B".
        If Len(ReplaceAmt) > 0 Then
            If Not (ZFunctions.AllPurposeEdit(ReplaceAmt, 1, 5, "N", "Y", "") = "Y") Then
                MsgBox("Invalid Expense Amount")
                Exit Sub
            End If
            UpdateFlag = "A"
        End If
        If Len(ReplaceDescription) > 0 And Len(ReplaceAmt) > 0 Then
            UpdateFlag = "B"
        End If
        Dim ConnectionString As String
        Dim ReplaceID As Integer
        Dim connection As OleDbConnection
        Dim ThisUpdate As OleDbCommand
        Dim CommandString As String
        ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + mainform.GlobalDatabaseUNCName
        ' All purpose updated completed for one either / both Description or Amount. 
        ' We now must loop through all the records in the ResultsGrid and update
        For i = 0 To mainform.NumberOfSearchResultsFound - 1
            ' Column 6 of each search-result row holds the Budget ID used in the WHERE clause.
            ReplaceID = mainform.InternalSearchResultsGridTable(i, 6)
            connection = New OleDbConnection(ConnectionString)
            connection.Open()
            Select Case UpdateFlag
                Case "B"
                    CommandString = "UPDATE Budget SET ExpenseDescription = ?, ExpenseAmt = ? where (ID = ?)"
                Case "A"
                    CommandString = "UPDATE Budget SET ExpenseAmt = ?  where (ID = ?)"
                ' Covers "D", the description-only mode.
                Case Else
                    CommandString = "UPDATE Budget SET ExpenseDescription = ?  where (ID = ?)"

            End Select
            ThisUpdate = New OleDbCommand(CommandString, connection)
            ' OLE DB binds "?" placeholders by position, so parameters are added in clause order.
            ' For example, with flag "A" the command gets the amount and then the ID.
            If UpdateFlag <> "A" Then
                ThisUpdate.Parameters.AddWithValue("@ExpenseDescription", ReplaceDescription)
            End If
            If UpdateFlag = "B" Or UpdateFlag = "A" Then
                ThisUpdate.Parameters.AddWithValue("@ExpenseAmt", ReplaceAmt)
            End If
            ThisUpdate.Parameters.AddWithValue("@ID", ReplaceID)
            ' If the update throws, Finally still closes the connection, the exception leaves the
            ' loop, and later rows stay unchanged.
            Try
                ThisUpdate.ExecuteNonQuery()
            Finally
                connection.Close()
            End Try
            Me.Close()
        Next
        ' Runs once all rows are written, refreshing the user label before the results form is
        ' shown again.
        RptResults.lblUser.Text = mainform.GlobalSelectedUserName
        RptResults.Show()
        RptResults.Focus()
    End Sub

    Private Sub ReplaceExpenseData_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
