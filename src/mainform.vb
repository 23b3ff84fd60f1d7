''' <summary>
''' Startup form of a two-user budget program, which also holds program-wide state in public shared
''' fields that any form can read for the life of the process. On load it stops unless the database
''' file is in the working directory, then turns the license status into a label and an expiry flag.
''' It then reads the user count and labels the two user buttons from it. Each user button checks
''' the expiry flag, then opens user setup, a password prompt or the budget menu, first storing the
''' chosen user's name and number in the shared fields.
''' </summary>
Public Class mainform

    Public Shared GlobalUserName1 As String
    Public Shared GlobalUser1Password As String
    Public Shared GlobalUserName2 As String
    Public Shared GlobalUser2Password As String
    Public Shared GlobalSelectedUserName As String
    ''' <summary>
    ''' Held as the string "1" or "2", not as a number.
    ''' </summary>
    Public Shared GlobalSelectedUserNumber As String
    Public Shared GlobalTotalUsersCount As Integer
    Public Shared GlobalBillsCount As Integer
    ''' <summary>
    ''' Visual Basic bounds are upper indices, so this holds 21 rows of 3 columns (0 to 20, 0 to 2).
    ''' </summary>
    Public Shared GlobalBillsArray(20, 2) As String

    Public Shared GlobalPayPeriodsCount As Integer
    ''' <summary>
    ''' Nine slots, indices 0 to 8.
    ''' </summary>
    Public Shared GlobalPayPeriodsDescriptionArray(8) As String

    Public Shared GlobalSelectedBudgetMonth As String
    Public Shared GlobalSelectedBudgetPayPeriodSort As String
    Public Shared GlobalSelectedBudgetPPDescription As String
    Public Shared GlobalSelectedBudgetYear As String
    Public Shared GlobalSelectedBudgetHasRecords As String

    Public Shared GlobalTotalIncomeAmt As Integer

    '*************************************************************************************

    Public Shared GlobalReportingTimeFrameSwitch As String
    Public Shared GlobalReportingFromYear As String
    Public Shared GlobalReportingFromMonth As String
    Public Shared GlobalReportingThruYear As String
    Public Shared GlobalReportingThruMonth As String
    Public Shared GlobalReportingIncomeExpenseSwitch As String
    Public Shared GlobalReportingSearchMethodSwitch As String
    Public Shared GlobalReportingStatusSwitch As String
    Public Shared GlobalReportingSearchField As String
    Public Shared NumberOfSearchResultsFound As Integer
    ''' <summary>
    ''' 501 rows by 10 columns, indices 0 to 500 and 0 to 9; the second table below has the same
    ''' shape.
    ''' </summary>
    Public Shared InternalSearchResultsGridTable(500, 9) As String
    Public Shared NumberOfSearchResults2Found As Integer
    Public Shared InternalSearchResults2GridTable(500, 9) As String


    '*************************************************************************************

    Public Shared GlobalDatabaseUNCName As String

    ''' <summary>
    ''' "Y" or "N"; while it is "Y", both user buttons refuse entry.
    ''' </summary>
    Public Shared ProductExpiredSwitch As String
    Public Shared GlobalTrialPeriodDaysRemaining As Integer

    '  Sets program options 
    Private Sub mainform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim GlobalVersionInfoSwitch As String

        ' Reset on every load, so only the license check below can set expiry.
        ProductExpiredSwitch = "N"

        '  checks whether database file is in the local directory
        GlobalDatabaseUNCName = System.IO.Directory.GetCurrentDirectory() & "\VBBudget.mdb"
        ' The path comes from the process's working directory, not the program's folder, so a
        ' launch from another directory fails this check.
        If My.Computer.FileSystem.FileExists(GlobalDatabaseUNCName) = False Then
            ' The End after this message stops the whole process at once, so nothing below runs
            ' without the database.
            MsgBox("Database file (" & GlobalDatabaseUNCName & ") is missing in the current directory")
            End
        End If

        GlobalVersionInfoSwitch = ZFunctions.FetchLicenseInfo()

        ' "L" means licensed and "T" means trial; any other value, empty or Nothing included,
        ' counts as expired. Only the "L" branch leaves Visible unchanged, so that label shows
        ' only if the designer left it visible.
        Select Case GlobalVersionInfoSwitch
            Case "L"
                lblVersionInfo.Text = "Licensed"
            Case "T"
                lblVersionInfo.Visible = True
                ' GlobalTrialPeriodDaysRemaining is read only after the license call, so whatever
                ' it holds by then is what is shown.
                lblVersionInfo.Text = "Trial Version (" & GlobalTrialPeriodDaysRemaining & " days remaining)"
            Case Else
                lblVersionInfo.Visible = True
                lblVersionInfo.Text = "30-day Trial Version has expired."
                ProductExpiredSwitch = "Y"
        End Select

        '  checks how many users have been configured, and sets labels for the users' buttons
        GlobalTotalUsersCount = ZFunctions.ReturnUsers()
        ' The labels below read GlobalUserName1 and GlobalUserName2, so they must already hold the
        ' names when ReturnUsers returns. Any count other than 0 or 1, negative ones included,
        ' takes the two-user branch.
        Select Case GlobalTotalUsersCount
            Case 0
                FirstUserButton.Text = "Configure 1st User"
                SecondUserButton.Text = "Configure 2nd User"
            Case 1
                FirstUserButton.Text = GlobalUserName1
                FirstUserButton.BackColor = Color.DarkBlue
                FirstUserButton.ForeColor = Color.White
                SecondUserButton.Text = "Configure 2nd User"
            Case Else
                FirstUserButton.Text = GlobalUserName1
                FirstUserButton.BackColor = Color.DarkBlue
                FirstUserButton.ForeColor = Color.White
                SecondUserButton.Text = GlobalUserName2
                SecondUserButton.BackColor = Color.DarkBlue
                SecondUserButton.ForeColor = Color.White
        End Select
    End Sub

    Private Sub ExitButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton3.Click
        End
    End Sub

    Private Sub llRemoveUser2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub llRemoveUser1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    '  Either opens the form to configure a new user, or opens a menu form if user is not password protected, or opens a form to accept the password
    Private Sub FirstUserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstUserButton.Click

        ' The flag set at load is checked on every click, so an expired trial never reaches setup,
        ' password or menu.
        If ProductExpiredSwitch = "Y" Then
            MsgBox("30-day trial period has expired.  I invite you to use the About button to purchase and license MyBudgets.")
        Else

            ' With no users yet, this button only offers setup of the first one.
            If GlobalTotalUsersCount = 0 Then
                NewUser.lblTitle1.Text = "Configure the first user"
                NewUser.Show()
                NewUser.Focus()
            Else
                ' Len of an unset string is 0, so a user with no stored password goes straight to
                ' the menu.
                If Len(GlobalUser1Password) > 0 Then
                    FetchPswdForm.lblPswd4User.Text = GlobalUserName1
                    ' Name and number are stored before the next form opens, so that form can read
                    ' which user was chosen.
                    GlobalSelectedUserName = GlobalUserName1
                    GlobalSelectedUserNumber = "1"
                    FetchPswdForm.Show()
                    FetchPswdForm.Focus()
                Else
                    BudgetMenu.lblUser.Text = GlobalUserName1
                    GlobalSelectedUserName = GlobalUserName1
                    GlobalSelectedUserNumber = "1"
                    BudgetMenu.Show()
                    BudgetMenu.Focus()
                End If
            End If
        End If

    End Sub

    '  Either opens the form to configure a new user, or opens a menu form if user is not password protected, or opens a form to accept the password
    Private Sub SecondUserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondUserButton.Click
        If ProductExpiredSwitch = "Y" Then
            MsgBox("30-day trial period has expired.  I invite you to use the About button to purchase and license MyBudgets.")
        Else

            ' A count below 2 leads to setting up a user; with none yet, the new one is the first.
            ' A count of 2 or more takes the sign-in path.
            If GlobalTotalUsersCount < 2 Then
                ' For example, a count of 1 gives "Configure the second user", and a count of 0
                ' gives "Configure the first user".
                NewUser.lblTitle1.Text = If(GlobalTotalUsersCount = 0, "Configure the first user", "Configure the second user")
                NewUser.Show()
                NewUser.Focus()
            Else
                ' Same branching as the first button, but using the second user's name, password
                ' and number "2".
                If Len(GlobalUser2Password) > 0 Then
                    FetchPswdForm.lblPswd4User.Text = GlobalUserName2
                    GlobalSelectedUserName = GlobalUserName2
                    GlobalSelectedUserNumber = "2"
                    FetchPswdForm.Show()
                    FetchPswdForm.Focus()
                Else
                    BudgetMenu.lblUser.Text = GlobalUserName2
                    GlobalSelectedUserName = GlobalUserName2
                    GlobalSelectedUserNumber = "2"
                    BudgetMenu.Show()
                    BudgetMenu.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub AboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutButton.Click
        ' Show opens the form without blocking, so the main form stays usable, and Focus moves
        ' input to the About form.
        AboutForm.Show()
        AboutForm.Focus()
    End Sub

    Private Sub UserManualButton_Click(sender As Object, e As EventArgs) Handles UserManualButton.Click

        Dim UserManualFileName As String

        UserManualFileName = System.IO.Directory.GetCurrentDirectory() & "\MyBudgetsManual.PDF"
        ' At a drive root the working directory ends in "\", so "C:\" & "\MyBudgetsManual.PDF"
        ' gives "C:\\MyBudgetsManual.PDF". This line collapses it to "C:\MyBudgetsManual.PDF",
        ' past the first character, so a share's leading "\\" stays.
        UserManualFileName = Strings.Left(UserManualFileName, 1) & Replace(Mid(UserManualFileName, 2), "\\", "\")
        If My.Computer.FileSystem.FileExists(UserManualFileName) Then
            ' The file's existence is checked just above, so the call only gets a path that
            ' existed a moment before.
            Process.Start("file://" & UserManualFileName)
        Else
            MsgBox("MyBudgets User Manual is not found in the current directory")
        End If
    End Sub
End Class
