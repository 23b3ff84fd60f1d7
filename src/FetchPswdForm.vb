''' <summary>
''' Checks a typed password against the stored password of the user picked on mainform, ignoring
''' case and outer spaces, and on a match closes and opens BudgetMenu under that user's name.
''' </summary>
Public Class FetchPswdForm

    Private Sub PswdBackButton_Click(sender As Object, e As EventArgs) Handles PswdBackButton.Click
        Me.Close()
    End Sub

    Private Sub PswdOKButton_Click(sender As Object, e As EventArgs) Handles PswdOKButton.Click
        Dim userpswd As String
        Dim enteredpswd As String

        ' Any selected number other than "1" uses the second user's password.
        If mainform.GlobalSelectedUserNumber = "1" Then
            userpswd = mainform.GlobalUser1Password
            userpswd = userpswd.ToUpper
        Else
            userpswd = mainform.GlobalUser2Password
            userpswd = userpswd.ToUpper
        End If

        enteredpswd = Trim(txtUserPassword.Text)
        enteredpswd = enteredpswd.ToUpper
        ' On a mismatch the form stays open for another try.
        If userpswd <> enteredpswd Then
            MsgBox("Invalid Password.")
            Exit Sub
        End If

        Me.Close()

        BudgetMenu.lblUser.Text = mainform.GlobalSelectedUserName
        BudgetMenu.Show()
        BudgetMenu.Focus()

    End Sub

End Class
