' Checks a budget amount typed by the user, writes it to one Budget row through a Jet OLE DB
' connection, and returns to DisplayBudget. Labels filled before this form opens steer the update:
' lblPassBudgetSwitch "E" picks ExpenseAmt and any other value picks IncomeAmt, while lblPassID
' names the row.
Imports System.Data.OleDb

Public Class UpdtBudgetAmt

    Private Sub Back1Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back1Button.Click

        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()


    End Sub

    Private Sub Updt1Button_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Updt1Button.Click

        Dim UpdtBudgetAlphaNumAmountTRIMMED As String = Trim(txtBudgetAmt.Text)

        ' Unless AllPurposeEdit returns "Y" for the trimmed text, nothing is written, and the
        ' message names expense or income by the same switch.
        If ZFunctions.AllPurposeEdit(UpdtBudgetAlphaNumAmountTRIMMED, 1, 5, "N", "Y", "") <> "Y" Then
            If lblPassBudgetSwitch.Text = "E" Then
                MsgBox("Invalid Expense Amount")
            Else
                MsgBox("Invalid Income Amount")
            End If
            Exit Sub
        End If

        Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
        mainform.GlobalDatabaseUNCName

        Dim Conn As New OleDbConnection(strConnection)

        Conn.Open() 'open the connection

        Dim sqlUPDATEstatement As String

        If lblPassBudgetSwitch.Text = "E" Then
            sqlUPDATEstatement = "UPDATE Budget SET ExpenseAmt = ?" _
            & " where (ID = " & CInt(lblPassID.Text) & ")"
        Else
            sqlUPDATEstatement = "UPDATE Budget SET IncomeAmt = ?" _
            & " where (ID = " & CInt(lblPassID.Text) & ")"
        End If

        Dim objCommand As New OleDbCommand(sqlUPDATEstatement, Conn)
        ' The amount is the single positional parameter, while the ID goes through CInt into the
        ' SQL text itself.
        objCommand.Parameters.AddWithValue("?", UpdtBudgetAlphaNumAmountTRIMMED)

        Try

            objCommand.ExecuteNonQuery()

        Catch ex As Exception

            ' A failed update only shows its message, and the form still closes below.
            MsgBox(ex.Message) ' capture informative error message

        Finally

            objCommand.Dispose()
            Conn.Close()

        End Try

        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()

    End Sub

End Class
