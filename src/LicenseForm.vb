Imports System.Data.OleDb

Public Class LicenseForm

    Private Sub BackButton17_Click(sender As Object, e As EventArgs) Handles BackButton17.Click
        Me.Close()
        AboutForm.Show()
        AboutForm.Focus()
    End Sub

    Private Sub LicenseMeButton_Click(sender As Object, e As EventArgs) Handles LicenseMeButton.Click
        Dim licensecode As String
        Dim encrytion As String

        licensecode = Trim(txtLicenseCode.Text)

        If Len(licensecode) < 1 Then
            MsgBox("Please enter the License Code")
            Exit Sub
        End If

        If licensecode <> "We.Don't.Need.No.Stinkin.Badges" Then
            MsgBox("Invalid License Code")
            Exit Sub
        End If

        ' If we got this far then the license code was valid...

        encrytion = ZFunctions.Encrypt("LICENSED")
        Dim integerMETAID1 As String

        Dim thecount As Integer

        thecount = 0

        ' Build connection string and instance of connection class
        Dim strProvider As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + mainform.GlobalDatabaseUNCName
        Dim myConnection As New OleDbConnection(strProvider)

        myConnection.Open()

        ' Build select query as a string 
        Dim strSQL As String = "SELECT * FROM Licensing where (RecordType = 'L')"

        ' Build query command
        Dim myCommand As New OleDbCommand(strSQL, myConnection)

        ' Declare a DataReader
        Dim myReader As OleDbDataReader

        ' ExecuteReader returns a DataReader with the results of the query
        myReader = myCommand.ExecuteReader()

        Do While myReader.Read()
            thecount = thecount + 1
            integerMETAID1 = myReader("ID6").ToString
        Loop

        ' Clean up...
        myReader.Close()
        myConnection.Close()

        If thecount = 0 Then
            MsgBox("Licensing information in the database is corrupted.")
            End
        End If

        ' Build instance of connection class
        Dim myConnection1 As New OleDbConnection(strProvider)

        myConnection1.Open()

        ' Build update query as a string 
        strSQL = "UPDATE Licensing SET LicenseCode = ? " & _
                   "where (ID6 = ?)"

        ' Build query command
        Dim myCommand1 As New OleDbCommand(strSQL, myConnection1)
        myCommand1.Parameters.AddWithValue("@LicenseCode", encrytion)
        myCommand1.Parameters.AddWithValue("@ID6", CInt(integerMETAID1))

        ' ExecuteNonQuery returns the number of rows affected by query
        ' (Don't need to use this, just do it)
        Try
            myCommand1.ExecuteNonQuery()
            myCommand1.Dispose()
            myConnection1.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        ' Thanks for licensing!
        MsgBox("Thanks for purchasing and licensing MyBudgets!")
        MsgBox("Program needs to exit after being successfully licensed.")
        End

    End Sub


End Class
