' Maps the status text chosen in StatusSelection to a two-letter code and writes it to
' ExpenseStatus of the Budget row whose ID is held in lblPassID. Afterwards it closes and brings
' DisplayBudget back to the front.
Imports System.Data.OleDb


Public Class UpdtStatus

    Private Sub Back3Button_Click(sender As Object, e As EventArgs) Handles Back3Button.Click
        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()
    End Sub

    Private Sub Updt3Button_Click(sender As Object, e As EventArgs) Handles Updt3Button.Click
        Dim FieldVerification As String

        FieldVerification = StatusSelection.Text

        Dim ExpStatusEnter As String
        ' Upper-casing makes the match case-insensitive, so "paid" and "Paid" both give PD.
        FieldVerification = FieldVerification.ToUpper

        Select Case FieldVerification
            Case "PAID"
                ExpStatusEnter = "PD"
            Case "CHECK WRITTEN"
                ExpStatusEnter = "CW"
            Case "WAITING FOR BILL"
                ExpStatusEnter = "WB"
            Case "N/A"
                ExpStatusEnter = "NA"
            ' Any other text, including an empty selection, stores BL.
            Case Else
                ExpStatusEnter = "BL"
        End Select


        Dim connectstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        Dim con As New OleDbConnection(connectstring)
        Dim cmd As OleDbCommand
        Dim updatestring As String
        con.Open()

        ' CInt needs lblPassID.Text to be numeric, and the ID goes into the SQL as an integer.
        updatestring = "UPDATE Budget SET ExpenseStatus = '" & ExpStatusEnter & "' where (ID = " & CInt(lblPassID.Text) & ")"
        cmd = New OleDbCommand(updatestring, con)
        Try
            cmd.ExecuteNonQuery()
        Catch Excep As Exception
            ' A failed update only shows its message, and the form still closes below.
            MsgBox(Excep.Message)
        Finally
            cmd.Dispose()
            con.Close()
        End Try

        Me.Close()
        DisplayBudget.Show()
        DisplayBudget.Focus()
    End Sub

    Private Sub UpdtStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
