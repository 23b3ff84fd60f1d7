' Lets one user keep up to seven ordered pay period descriptions in the PayPeriods table. On load,
' the form reads that user's stored count and descriptions from shared globals into seven text
' boxes. On save, the entries are trimmed, checked to be filled from the top down with no gaps,
' and validated one by one. The user's old rows are deleted, the new ones are inserted in order,
' and the shared count is refreshed. The save handler and the back handler both close this form
' and reshow ConfigForm with the user name copied into its label.
Imports System.Data.OleDb
Public Class PayPeriods
    ''' <summary>
    ''' Leaves without saving; the user name is pushed back into ConfigForm before it is shown
    ''' again, so that form still labels the same user.
    ''' </summary>
    Private Sub BackButton2_Click(sender As Object, e As EventArgs) Handles BackButton2.Click
        Me.Close()
        ConfigForm.lblHomoSapien.Text = GlobalSelectedUserName
        ConfigForm.Show()
        ConfigForm.Focus()
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub txtPayPeriod4_TextChanged(sender As Object, e As EventArgs) Handles txtPayPeriod4.TextChanged

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub PayPeriods_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The save handler uses this global, not the label, for its delete and insert, so it must
        ' be set before any save.
        GlobalSelectedUserName = lblUserName.Text
        ' Both branches below depend on this count: zero or less clears every box, and a positive
        ' count fills all seven boxes from positions 1 to 7 of the shared description array.
        GlobalPayPeriodsCount = ZFunctions.ReturnPayPeriods(lblUserName.Text)

        If GlobalPayPeriodsCount > 0 Then
            txtPayPeriod1.Text = GlobalPayPeriodsDescriptionArray(1)
            txtPayPeriod2.Text = GlobalPayPeriodsDescriptionArray(2)
            txtPayPeriod3.Text = GlobalPayPeriodsDescriptionArray(3)
            txtPayPeriod4.Text = GlobalPayPeriodsDescriptionArray(4)
            txtPayPeriod5.Text = GlobalPayPeriodsDescriptionArray(5)
            txtPayPeriod6.Text = GlobalPayPeriodsDescriptionArray(6)
            txtPayPeriod7.Text = GlobalPayPeriodsDescriptionArray(7)
        Else
            txtPayPeriod1.Text = ""
            txtPayPeriod2.Text = ""
            txtPayPeriod3.Text = ""
            txtPayPeriod4.Text = ""
            txtPayPeriod5.Text = ""
            txtPayPeriod6.Text = ""
            txtPayPeriod7.Text = ""
        End If

    End Sub

    Private Sub PayPeriodsButton_Click(sender As Object, e As EventArgs) Handles PayPeriodsButton.Click
        Dim PayPeriodCounter As Integer
        ' Declared with upper bound 8, so indices 0 to 8 exist, but only 1 to 7 are used, matching
        ' the box numbers.
        Dim PayPeriodValueArray(8) As String

        ' Trimmed text is written back into the boxes, so a box holding only spaces counts as
        ' empty below and the user sees what will be stored.
        txtPayPeriod1.Text = Trim(txtPayPeriod1.Text)
        txtPayPeriod2.Text = Trim(txtPayPeriod2.Text)
        txtPayPeriod3.Text = Trim(txtPayPeriod3.Text)
        txtPayPeriod4.Text = Trim(txtPayPeriod4.Text)
        txtPayPeriod5.Text = Trim(txtPayPeriod5.Text)
        txtPayPeriod6.Text = Trim(txtPayPeriod6.Text)
        txtPayPeriod7.Text = Trim(txtPayPeriod7.Text)

        ' Counts the filled boxes in any position; the Select below then uses the count to demand
        ' that they are the first ones.
        PayPeriodCounter = 0
        If Len(txtPayPeriod1.Text) > 0 Then PayPeriodCounter = PayPeriodCounter + 1
        If Len(txtPayPeriod2.Text) > 0 Then PayPeriodCounter = PayPeriodCounter + 1
        If Len(txtPayPeriod3.Text) > 0 Then PayPeriodCounter = PayPeriodCounter + 1
        If Len(txtPayPeriod4.Text) > 0 Then PayPeriodCounter = PayPeriodCounter + 1
        If Len(txtPayPeriod5.Text) > 0 Then PayPeriodCounter = PayPeriodCounter + 1
        If Len(txtPayPeriod6.Text) > 0 Then PayPeriodCounter = PayPeriodCounter + 1
        If Len(txtPayPeriod7.Text) > 0 Then PayPeriodCounter = PayPeriodCounter + 1

        ' With N filled boxes, every box after box N must be empty. Example: boxes 1, 2 and 4
        ' filled gives N = 3, Case 3 finds box 4 non-empty and rejects it. A count of 7 needs no
        ' check, and 0 falls to Case Else.
        Select Case (PayPeriodCounter)
            Case 1
                If Len(txtPayPeriod2.Text) >= 1 Or Len(txtPayPeriod3.Text) >= 1 Or Len(txtPayPeriod4.Text) >= 1 Or Len(txtPayPeriod5.Text) >= 1 Or Len(txtPayPeriod6.Text) >= 1 Or Len(txtPayPeriod7.Text) >= 1 Then
                    MsgBox("Do not skip pay period description lines")
                    Exit Sub
                End If
            Case 2
                If Len(txtPayPeriod3.Text) >= 1 Or Len(txtPayPeriod4.Text) >= 1 Or Len(txtPayPeriod5.Text) >= 1 Or Len(txtPayPeriod6.Text) >= 1 Or Len(txtPayPeriod7.Text) >= 1 Then
                    MsgBox("Do not skip pay period description lines")
                    Exit Sub
                End If
            Case 3
                If Len(txtPayPeriod4.Text) >= 1 Or Len(txtPayPeriod5.Text) >= 1 Or Len(txtPayPeriod6.Text) >= 1 Or Len(txtPayPeriod7.Text) >= 1 Then
                    MsgBox("Do not skip pay period description lines")
                    Exit Sub
                End If
            Case 4
                If Len(txtPayPeriod5.Text) >= 1 Or Len(txtPayPeriod6.Text) >= 1 Or Len(txtPayPeriod7.Text) >= 1 Then
                    MsgBox("Do not skip pay period description lines")
                    Exit Sub
                End If
            Case 5
                If Len(txtPayPeriod6.Text) >= 1 Or Len(txtPayPeriod7.Text) >= 1 Then
                    MsgBox("Do not skip pay period description lines")
                    Exit Sub
                End If
            Case 6
                If Len(txtPayPeriod7.Text) >= 1 Then
                    MsgBox("Do not skip pay period description lines")
                    Exit Sub
                End If
            Case 7
            Case Else
                MsgBox("Please enter (at least) one pay period description")
                Exit Sub
        End Select

        ' Box 1 is always filled once the checks above pass, so it is validated unconditionally;
        ' the other boxes are validated only when non-empty, all with the same arguments, and the
        ' first one that does not return "Y" stops the save before anything is written.
        If ZFunctions.AllPurposeEdit(txtPayPeriod1.Text, 3, 25, "Y", "Y", " -_/#(),.") = "Y" Then
            PayPeriodValueArray(1) = txtPayPeriod1.Text
        Else
            MsgBox("Invalid characters found in pay period description line #1")
            Exit Sub
        End If
        If Len(txtPayPeriod2.Text) > 0 Then
            If ZFunctions.AllPurposeEdit(txtPayPeriod2.Text, 3, 25, "Y", "Y", " -_/#(),.") = "Y" Then
                PayPeriodValueArray(2) = txtPayPeriod2.Text
            Else
                MsgBox("Invalid characters found in pay period description line #2")
                Exit Sub
            End If
        End If
        If Len(txtPayPeriod3.Text) > 0 Then
            If ZFunctions.AllPurposeEdit(txtPayPeriod3.Text, 3, 25, "Y", "Y", " -_/#(),.") = "Y" Then
                PayPeriodValueArray(3) = txtPayPeriod3.Text
            Else
                MsgBox("Invalid characters found in pay period description line #3")
                Exit Sub
            End If
        End If
        If Len(txtPayPeriod4.Text) > 0 Then
            If ZFunctions.AllPurposeEdit(txtPayPeriod4.Text, 3, 25, "Y", "Y", " -_/#(),.") = "Y" Then
                PayPeriodValueArray(4) = txtPayPeriod4.Text
            Else
                MsgBox("Invalid characters found in pay period description line #4")
                Exit Sub
            End If
        End If
        If Len(txtPayPeriod5.Text) > 0 Then
            If ZFunctions.AllPurposeEdit(txtPayPeriod5.Text, 3, 25, "Y", "Y", " -_/#(),.") = "Y" Then
                PayPeriodValueArray(5) = txtPayPeriod5.Text
            Else
                MsgBox("Invalid characters found in pay period description line #5")
                Exit Sub
            End If
        End If
        If Len(txtPayPeriod6.Text) > 0 Then
            If ZFunctions.AllPurposeEdit(txtPayPeriod6.Text, 3, 25, "Y", "Y", " -_/#(),.") = "Y" Then
                PayPeriodValueArray(6) = txtPayPeriod6.Text
            Else
                MsgBox("Invalid characters found in pay period description line #6")
                Exit Sub
            End If
        End If
        If Len(txtPayPeriod7.Text) > 0 Then
            If ZFunctions.AllPurposeEdit(txtPayPeriod7.Text, 3, 25, "Y", "Y", " -_/#(),.") = "Y" Then
                PayPeriodValueArray(7) = txtPayPeriod7.Text
            Else
                MsgBox("Invalid characters found in pay period description line #7")
                Exit Sub
            End If
        End If

        'if user already has some pay periods configured earlier, clean it out
        If GlobalPayPeriodsCount > 0 Then
            ' Old rows are removed only when the global count is positive, that is, when rows were
            ' found on load or after the last save. Otherwise the inserts below go straight in.
            Dim myConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GlobalDatabaseUNCName
            Dim MyDbConnection As New OleDbConnection(myConnectString)
            MyDbConnection.Open()
            Dim myCommandText = "DELETE * FROM PayPeriods where (UserName = ?)"
            Dim MyDbCommand As New OleDbCommand(myCommandText, MyDbConnection)
            ' OleDb matches "?" placeholders by the order of the parameters, so this single value
            ' fills the one placeholder in the WHERE clause.
            MyDbCommand.Parameters.AddWithValue("@UserName", GlobalSelectedUserName)
            Try
                MyDbCommand.ExecuteNonQuery()
            Finally
                MyDbConnection.Close()
            End Try
        End If


        'store user preferred pay period descriptions 
        Dim MyLoopIndex As Integer
        ' Because the gap check forces the filled boxes to be 1 to N, looping 1 to
        ' PayPeriodCounter visits exactly the filled entries. Each row gets its own connection,
        ' opened and closed around one insert.
        For MyLoopIndex = 1 To PayPeriodCounter Step 1
            Dim myConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GlobalDatabaseUNCName
            Dim MyDbConnection As New OleDbConnection(myConnectString)
            MyDbConnection.Open()
            Dim myCommandText = "INSERT INTO PayPeriods (UserName, PayPeriodDescription, PayPeriodSort) VALUES (?, ?, ?)"
            Dim MyDbCommand As New OleDbCommand(myCommandText, MyDbConnection)
            MyDbCommand.Parameters.AddWithValue("@UserName", GlobalSelectedUserName)
            MyDbCommand.Parameters.AddWithValue("@PayPeriodDescription", PayPeriodValueArray(MyLoopIndex))
            ' The sort position is stored as the box number in text form, for example "3" for the
            ' third description, so stored order follows the on-screen order.
            MyDbCommand.Parameters.AddWithValue("@PayPeriodSort", CStr(MyLoopIndex))
            Try
                MyDbCommand.ExecuteNonQuery()
            Finally
                MyDbConnection.Close()
            End Try
        Next

        'now reinitialize the number of pay periods configured by the user
        GlobalPayPeriodsCount = ZFunctions.ReturnPayPeriods(GlobalSelectedUserName)
        ' By this point the global count has been read back from the stored rows, so a later load
        ' or save of this form sees the new count and will delete these rows before inserting
        ' again.
        MsgBox("Successful creation/modification of your pay periods!")
        Me.Close()

        ' Same hand-back as the back button: the label is refreshed before ConfigForm is shown and
        ' focused.
        ConfigForm.lblHomoSapien.Text = GlobalSelectedUserName
        ConfigForm.Show()
        ConfigForm.Focus()
    End Sub
End Class
