' Serves as the configuration hub for the selected user: most buttons close this form, copy the
' shared GlobalSelectedUserName into a label on another form and show that form. The template
' button first asks ZFunctions for the user's pay period count and refuses to navigate when it is
' below 1. RemoveUser confirms, deletes the user's HomoSapiens rows through OleDb, shifts the
' global user slots so a single remaining user sits in slot 1, then ends the process.
Imports System.Data.OleDb

Public Class ConfigForm

    ''' <summary>
    ''' Closing this form first and then showing the target leaves one menu form visible; the same
    ''' close, label, show, focus order repeats in each navigation handler below.
    ''' </summary>
    Private Sub BackButton_Click(sender As Object, e As EventArgs) Handles BackButton.Click
        Close()
        BudgetMenu.lblUser.Text = GlobalSelectedUserName
        BudgetMenu.Show()
        BudgetMenu.Focus()
    End Sub

    Private Sub Config1Button_Click(sender As Object, e As EventArgs) Handles Config1Button.Click
        Close()
        PayPeriods.lblUserName.Text = GlobalSelectedUserName
        PayPeriods.Show()
        PayPeriods.Focus()
    End Sub

    Private Sub ConfigForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Config0Button_Click(sender As Object, e As EventArgs) Handles Config0Button.Click
        Close()
        ChgPswdForm.lblPswdMaintUser.Text = GlobalSelectedUserName
        ChgPswdForm.Show()
        ChgPswdForm.Focus()
    End Sub

    Private Sub Config2Button_Click(sender As Object, e As EventArgs) Handles Config2Button.Click
        Close()
        ConfigBills.lblUserName.Text = GlobalSelectedUserName
        ConfigBills.Show()
        ConfigBills.Focus()
    End Sub

    Private Sub Config3Button_Click(sender As Object, e As EventArgs) Handles Config3Button.Click
        ' The count is stored in the shared global so later forms can read it; a result of 0 shows
        ' the message and leaves this form open.
        GlobalPayPeriodsCount = ZFunctions.ReturnPayPeriods(GlobalSelectedUserName)
        If GlobalPayPeriodsCount < 1 Then
            MsgBox("You have not yet configured your Pay Periods! Go to Configuration and select Pay Periods.")
            Exit Sub
        Else
            Close()
            SelectTemplatePP.lblUserName.Text = GlobalSelectedUserName
            SelectTemplatePP.Show()
            SelectTemplatePP.Focus()
        End If
    End Sub

    Private Sub RemoveUser_Click(sender As Object, e As EventArgs) Handles RemoveUser.Click

        Dim A As MsgBoxResult
        A = MsgBox("This is pudy scary!  Are you sure you want to delete this user (" & GlobalSelectedUserName & ") and lose access to any and all already built budgets?",
                    MsgBoxStyle.YesNo, "Delete " & GlobalSelectedUserName)
        ' Yes has no body and falls through to the delete; No returns before any database work is
        ' done.
        Select Case A
            Case MsgBoxResult.Yes
            Case MsgBoxResult.No
                Exit Sub
        End Select

        Dim oDbConn As OleDbConnection
        Dim ocmd As OleDbCommand
        Dim strSQL As String


        Dim ConnectionString As String
        ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GlobalDatabaseUNCName
        oDbConn = New OleDbConnection(ConnectionString)
        oDbConn.Open()

        strSQL = "DELETE * FROM HomoSapiens where (UserNumber = ?)"
        ocmd = New OleDbCommand(strSQL, oDbConn)
        ' Jet binds ? placeholders by position, so the parameter name is only a label; appending
        ' "" turns the user number into a string.
        ocmd.Parameters.AddWithValue("UserNumber", GlobalSelectedUserNumber & "")
        ocmd.ExecuteNonQuery()
        oDbConn.Close()

        ' A count of 1 means the deleted user was the only one, so both slots are blanked;
        ' otherwise the remaining user is moved into slot 1.
        If GlobalTotalUsersCount = 1 Then
            GlobalTotalUsersCount = 0
            GlobalUserName1 = ""
            'need this in case we add a user later and do not restart
            GlobalUserName2 = ""
            GlobalUser1Password = "" 'need this in case we add a user later and do not restart
            GlobalUser2Password = "" 'need this in case we add a user later and do not restart
            Me.Close()
            ' The End statement after this message stops the whole application at once.
            MsgBox("Must restart program when removing a User.  Press OK to close program.")
            End
        Else
            Dim OleDbConnection2 As New OleDbConnection(ConnectionString)
            OleDbConnection2.Open()
            ' Rows still numbered '2' are renumbered to '1' to match the globals shifted below.
            Dim strSQL_Query2 As String = "UPDATE HomoSapiens SET UserNumber = '1' where (UserNumber = '2')"
            Dim oledbcommand2 As OleDbCommand = New OleDbCommand(strSQL_Query2, OleDbConnection2)
            Try
                oledbcommand2.ExecuteNonQuery()
                oledbcommand2.Dispose()             'Clean up OleDbCommand
                OleDbConnection2.Close()
            Catch myerror As Exception
                MsgBox(myerror.Message)
            End Try
            GlobalTotalUsersCount = 1
            GlobalUserName1 = GlobalUserName2
            GlobalUserName2 = ""
            GlobalUser1Password = GlobalUser2Password
            GlobalUser2Password = ""
            Me.Close()
            MsgBox("Must restart program when removing a User.  Press OK to close program.")
            End
        End If
    End Sub

End Class
