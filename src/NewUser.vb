' Collects a user name and an optional password (with confirmation), validates them, and records
' them as a new user. The user number is the global user count plus one. It picks which of
' mainform's two user slots receives the name and password and, at the end, which button is
' updated. The password is encrypted unless blank, then inserted with the name and number into the
' HomoSapiens table over an OleDb connection. After a successful insert, the shared count and
' selected user name on mainform are updated, the form closes and licensing info is refreshed.
Imports System.Data.OleDb

Public Class NewUser

    Private Sub NewUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    Private Sub FirstUserOKButton_Click(sender As Object, e As EventArgs) Handles FirstUserOKButton.Click
        '(We know that we are installing the FIRST - EVER user here)
        Dim EnteredUserName As String = Trim(txtUserName.Text)
        Dim EnteredUserPswd1 As String = Trim(txtUserPassword.Text)
        Dim EnteredUserPswd2 As String = Trim(txtUserPswdConfirm.Text)

        If Len(EnteredUserName) < 1 Then
            MsgBox("Please enter the User Name.")
            Exit Sub
        End If

        ' Validation is delegated to ZFunctions.AllPurposeEdit, and only a returned "Y" counts as
        ' acceptable.
        If ZFunctions.AllPurposeEdit(EnteredUserName, 2, 10, "Y", "N", "") <> "Y" Then
            MsgBox("Invalid User Name (Contains invalid characters or is too short).")
            Exit Sub
        End If

        'Validate the PASSWORD if there is one
        If Len(EnteredUserPswd1) > 0 Then
            If Len(EnteredUserPswd1) < 3 Then
                MsgBox("If entered, the user password must be at least 3 characters in length.")
                Exit Sub
            End If
            If ZFunctions.AllPurposeEdit(EnteredUserPswd1, 3, 10, "Y", "Y", ".~!@#$%*()-_") <> "Y" Then
                MsgBox("Invalid User Password (Contains invalid characters).")
                Exit Sub
            End If
        End If

        If (Len(EnteredUserPswd1) > 0) Then
            If EnteredUserPswd1 <> EnteredUserPswd2 Then
                MsgBox("Passwords don't match!")
                Exit Sub
            End If
        End If

        ' Only reached when the first field is blank or the two fields matched; e.g. a blank first
        ' field with "abc" in the confirmation is rejected here.
        If ((Len(EnteredUserPswd1) < 1) And (Len(EnteredUserPswd2) > 0)) Then
            MsgBox("The two password fields must either be BOTH left blank or BOTH entered.")
            Exit Sub
        End If

        ' The new user's number is the count plus one; e.g. one existing user gives "2". The count
        ' itself is raised only once the insert has succeeded.
        Dim UserNumberAsString As String = CStr(mainform.GlobalTotalUsersCount + 1)

        ' Number "1" fills the first slot; any other number fills the second.
        If UserNumberAsString = "1" Then
            mainform.GlobalUserName1 = EnteredUserName
            mainform.GlobalUser1Password = EnteredUserPswd1
        Else
            mainform.GlobalUserName2 = EnteredUserName
            mainform.GlobalUser2Password = EnteredUserPswd1
        End If

        'Set the new password
        Dim EncryptedPassword As String
        ' A blank password is stored as an empty string rather than passed to Encrypt.
        If Len(EnteredUserPswd1) < 1 Then
            EncryptedPassword = ""
        Else
            EncryptedPassword = ZFunctions.Encrypt(EnteredUserPswd1)
        End If

        'Establish the database connection
        Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        Dim con As OleDbConnection = New OleDbConnection(ConnectionString)

        con.Open()

        ' OleDb binds "?" placeholders by position, so the AddWithValue calls below must follow
        ' the column order.
        Dim SQLinsert As String = "INSERT INTO HomoSapiens (UserName, UserPassword, UserNumber) VALUES (?, ?, ?)"

        Dim cmd As OleDbCommand = New OleDbCommand(SQLinsert, con)
        cmd.Parameters.AddWithValue("?", EnteredUserName)
        cmd.Parameters.AddWithValue("?", EncryptedPassword)
        cmd.Parameters.AddWithValue("?", UserNumberAsString)
        ' Finally closes the connection even if the insert throws; the exception then leaves the
        ' handler before the count is raised.
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        mainform.GlobalTotalUsersCount += 1

        mainform.GlobalSelectedUserName = EnteredUserName

        ' The handler keeps running after Close, so mainform's buttons are still updated below.
        Me.Close()

        ZFunctions.UpdateLicensingInfo()

        If UserNumberAsString = "1" Then
            mainform.FirstUserButton.Text = mainform.GlobalSelectedUserName
            mainform.FirstUserButton.BackColor = Color.DarkBlue
            mainform.FirstUserButton.ForeColor = Color.White
        Else
            mainform.SecondUserButton.Text = mainform.GlobalSelectedUserName
            mainform.SecondUserButton.BackColor = Color.DarkBlue
            mainform.SecondUserButton.ForeColor = Color.White
        End If
    End Sub

End Class
