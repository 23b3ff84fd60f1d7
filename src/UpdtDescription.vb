' Edits one Budget row's expense or income description: the update button validates the trimmed
' text, writes it to the column chosen by lblPassBudgetSwitch for the row whose ID is in
' lblPassID, then returns to DisplayBudget. lblPassID must hold an integer or CInt throws.
Option Explicit On
Imports System.Data.OleDb

Public Class UpdtDescription
    Private Sub Back2Button_Click(sender As Object, e As EventArgs) Handles Back2Button.Click
        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()
    End Sub

    Private Sub Updt2Button_Click(sender As Object, e As EventArgs) Handles Updt2Button.Click

        Dim StringField As String

        '+++++++++++++++++
        'basic validation
        '+++++++++++++++++
        StringField = Trim(txtDescription.Text)
        ' Any result other than "Y" rejects the text, and nothing is written.
        If ZFunctions.AllPurposeEdit(StringField, 3, 60, "Y", "Y", " !&#$()-_.,/?'") = "Y" Then
            'okay
        Else
            If lblPassBudgetSwitch.Text = "E" Then
                MsgBox("Invalid Expense Description (too short or contains invalid characters)")
            Else
                MsgBox("Invalid Source of Income (too short or contains invalid characters)")
            End If
            Exit Sub
        End If

        '+++++++++++++
        'update table
        '+++++++++++++
        Dim Connect As String
        Connect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName

        'open database
        Dim dbcon As OleDbConnection
        dbcon = New OleDbConnection(Connect)
        dbcon.Open()

        'define update statement
        Dim UpdateStatement As String
        Dim RecordID As Integer = CInt(lblPassID.Text)
        ' "E" updates ExpenseDescription, and any other value, including empty, updates
        ' IncomeDescription.
        If lblPassBudgetSwitch.Text = "E" Then
            UpdateStatement = "UPDATE Budget SET ExpenseDescription = ? where (ID = ?)"
        Else
            UpdateStatement = "UPDATE Budget SET IncomeDescription = ? where (ID = ?)"
        End If

        'send to database
        Dim Command As OleDbCommand
        Command = New OleDbCommand(UpdateStatement, dbcon)
        ' OleDb binds "?" placeholders by position, so the description must be added before the
        ' ID.
        Command.Parameters.AddWithValue("@Description", StringField)
        Command.Parameters.AddWithValue("@ID", RecordID)
        ' A failed update is only reported, and the form still closes below.
        Try
            Command.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Command.Dispose()
            dbcon.Close()
        End Try

        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()
    End Sub
End Class
