' Handles the about window's buttons: closing it, opening a web page through the system's default
' handler, or closing it to show the license window instead.
Option Explicit On

Public Class AboutForm

    Private Sub BackButton2_Click(sender As Object, e As EventArgs) Handles BackButton2.Click
        Close()
    End Sub

    Private Sub PurchaseButton_Click(sender As Object, e As EventArgs) Handles PurchaseButton.Click
        System.Diagnostics.Process.Start("http://www.contoso.example")
    End Sub

    Private Sub LicenseButton_Click(sender As Object, e As EventArgs) Handles LicenseButton.Click
        Close()
        ' My.Forms gives the project's default LicenseForm instance and creates a new one if none
        ' exists or the last was disposed.
        My.Forms.LicenseForm.Show()
        My.Forms.LicenseForm.Focus()
    End Sub
End Class
