Imports System.Data.OleDb

Public Class ChgPswdForm

    Private Sub PswdMainBackButton_Click(sender As Object, e As EventArgs) Handles PswdMainBackButton.Click
        Me.Close()
        ConfigForm.lblHomoSapien.Text = mainform.GlobalSelectedUserName
        ConfigForm.Show()
        ConfigForm.Focus()
    End Sub

    Private Sub PswdMainOKButton_Click(sender As Object, e As EventArgs) Handles PswdMainOKButton.Click
        Dim AttemptPassword As String
        Dim AttemptPasswordConfirm As String
        Dim TempText1 As String
        Dim EncryptedPassword As String
        Dim SqlString1 As String

        ' Both entries are trimmed, so a box holding only spaces counts as blank and removes the
        ' password.
        AttemptPassword = Trim(txtUserPassword.Text)
        AttemptPasswordConfirm = Trim(txtUserPswdConfirm.Text)
        'Check the password (in case they entered one) using the universal Editcheck routine
        If Len(AttemptPassword) > 0 Then
            If Len(AttemptPassword) < 3 Then
                MsgBox("If entered, the user password must be at least 3 characters in length.")
                Exit Sub
            End If
            TempText1 = ZFunctions.AllPurposeEdit(AttemptPassword, 3, 10, "Y", "Y", ".~!@#$%*()-_")
            ' Any result other than "Y" is treated as a rejected password.
            If Not TempText1 = "Y" Then
                MsgBox("Invalid User Password (Contains invalid characters).")
                Exit Sub
            End If
        End If 'Was their a password entered?

        ' Confirmation is compared only when a password was entered. A blank password with a
        ' filled-in confirm box is caught by the next check.
        If Len(AttemptPassword) > 0 AndAlso Not AttemptPassword = AttemptPasswordConfirm Then
            MsgBox("Passwords don't match!")
            Exit Sub
        End If

        If Len(AttemptPassword) < 1 And Len(AttemptPasswordConfirm) > 0 Then
            MsgBox("The two password fields must either be BOTH left blank or BOTH entered.")
            Exit Sub
        End If

        'They didn't blow it, Set the new password to the table
        If Len(AttemptPassword) < 1 Then
            ' An empty string stored in UserPassword means the user has no password.
            EncryptedPassword = ""    'Indicates a blank password
        Else
            EncryptedPassword = ZFunctions.Encrypt(AttemptPassword)
        End If
        Dim AccessStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        Dim BudAccessConnection As New OleDbConnection(AccessStr)
        BudAccessConnection.Open()
        ' OLE DB matches ? placeholders by position, not by name, so the parameters must be added
        ' in the same order as the placeholders.
        SqlString1 = "UPDATE HomoSapiens SET UserPassword = ? where (UserName = ?)"
        Dim Olecmd1 As New OleDbCommand(SqlString1, BudAccessConnection)
        Olecmd1.Parameters.AddWithValue("@UserPassword", If(EncryptedPassword, ""))
        Olecmd1.Parameters.AddWithValue("@UserName", If(mainform.GlobalSelectedUserName, ""))
        ' A failed update shows its message and leaves the password as it was, here and in the
        ' database.
        Try
            Olecmd1.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            Olecmd1.Dispose()
            BudAccessConnection.Close()
        End Try
        'Now apply the same change to the global variable that holds the password
        If mainform.GlobalSelectedUserNumber = "1" Then
            mainform.GlobalUser1Password = AttemptPassword
        Else
            mainform.GlobalUser2Password = AttemptPassword
        End If
        If Len(AttemptPassword) < 1 Then
            MsgBox("Password removed.")
        Else
            MsgBox("Password updated.")
        End If
        Me.Close()

    End Sub

    Private Sub ChgPswdForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
