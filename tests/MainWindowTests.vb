''' <summary>
''' Drives the main window end to end through shared test helpers. Each test builds a new database,
''' starts the program inside Run, clicks buttons, then checks form text, rows read back through Sql
''' and the messages gathered in Messages. The Licensing table's creation date and license code are
''' stored encrypted, so they are read and written through App.ZFunctions.Encrypt and Decrypt. Cases
''' in which the program ends itself run through the Public Shared entry methods, which RunChild is
''' given by name. Those cases are judged by RunChild's return value and by ChildMessages.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub J1_FreshDatabaseShowsTrialAndConfigureButtons()
        NewDatabase()
        Run(Sub()
                Dim main = Start()
                Assert.Equal("Trial Version (30 days remaining)", main.lblVersionInfo.Text)
                Assert.Equal("Configure 1st User", main.FirstUserButton.Text)
                Assert.Equal("Configure 2nd User", main.SecondUserButton.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Public Shared so RunChild can call it as "MainWindowTests.StartProgram"; the
    ''' missing-database and missing-Licensing-row cases use it because the program is expected to
    ''' end at startup.
    ''' </summary>
    Public Shared Sub StartProgram()
        Start()
    End Sub

    <Fact>
    Public Sub J1_MissingDatabaseShowsMessageAndEnds()
        ' withDatabase:=False leaves the returned directory without VBBudget.mdb, and the expected
        ' message names that same directory.
        Dim dir = NewDatabase(withDatabase:=False)
        Assert.Equal(0, RunChild("MainWindowTests.StartProgram"))
        Assert.Equal({"Database file (" & dir & "\VBBudget.mdb) is missing in the current directory"}, ChildMessages())
    End Sub

    <Fact>
    Public Sub J2_ConfigureUsersStoresThemAndStartsTheTrialClock()
        NewDatabase()
        Run(Sub()
                Dim main = Start()
                ' The first user gets a password and the second none, so Alice's column must
                ' decrypt back to "Secret.1" while Bob's holds an empty string.
                AddUser(main.FirstUserButton, "Alice", "Secret.1")
                AddUser(main.SecondUserButton, "Bob")
                Assert.Equal("Alice", main.FirstUserButton.Text)
                Assert.Equal("Bob", main.SecondUserButton.Text)
                Assert.Equal({"Alice|1", "Bob|2"}, Sql("SELECT UserName, UserNumber FROM HomoSapiens ORDER BY UserNumber"))
                Dim passwords = Sql("SELECT UserPassword FROM HomoSapiens ORDER BY UserNumber")
                Assert.Equal("Secret.1", App.ZFunctions.Decrypt(passwords(0)))
                Assert.Equal("", passwords(1))
                ' Storing the first user writes today's date, as MM-dd-yyyy and encrypted, into
                ' Licensing, which starts the 30-day count.
                Assert.Equal(Now.ToString("MM-dd-yyyy"), App.ZFunctions.Decrypt(Sql("SELECT FirstUserCreationDate FROM Licensing")(0)))
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub J2_SecondUserButtonWithNoUsersConfiguresTheFirst()
        NewDatabase()
        Run(Sub()
                Dim main = Start()
                ' With no users yet, the second button still configures user 1: the row gets
                ' UserNumber 1, the name lands on the first button and no budget menu opens.
                AddUser(main.SecondUserButton, "Alice")
                Assert.False(App.BudgetMenu.Visible)
                Assert.Equal("Alice", main.FirstUserButton.Text)
                Assert.Equal({"Alice|1"}, Sql("SELECT UserName, UserNumber FROM HomoSapiens"))
            End Sub)
    End Sub

    <Fact>
    Public Sub J2_BadUserInputIsRefusedAndNothingStored()
        NewDatabase()
        Run(Sub()
                Dim main = Start()
                ' The six attempts are refused in order: a name too short, a digit in the name, a
                ' 2-character password, two differing password fields, only the second field
                ' filled, and a slash in the password.
                AddUser(main.FirstUserButton, "A")
                AddUser(main.FirstUserButton, "Al1ce")
                AddUser(main.FirstUserButton, "Alice", "ab")
                AddUser(main.FirstUserButton, "Alice", "abc", "abd")
                AddUser(main.FirstUserButton, "Alice", "", "abc")
                AddUser(main.FirstUserButton, "Alice", "a/b")
                Assert.Equal({"Invalid User Name (Contains invalid characters or is too short).",
                              "Invalid User Name (Contains invalid characters or is too short).",
                              "If entered, the user password must be at least 3 characters in length.",
                              "Passwords don't match!",
                              "The two password fields must either be BOTH left blank or BOTH entered.",
                              "Invalid User Password (Contains invalid characters)."}, Messages)
                ' Refused input stores no row and leaves the creation date at its encrypted
                ' "INIT", so the trial clock does not start.
                Assert.Empty(Sql("SELECT * FROM HomoSapiens"))
                Assert.Equal("INIT", App.ZFunctions.Decrypt(Sql("SELECT FirstUserCreationDate FROM Licensing")(0)))
                Assert.Equal("Configure 1st User", main.FirstUserButton.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub J3_SignInWithAndWithoutPassword()
        NewDatabase()
        Run(Sub()
                Dim main = Start()
                AddUser(main.FirstUserButton, "Alice", "Secret.1")
                AddUser(main.SecondUserButton, "Bob")
                Click(main.SecondUserButton)
                Assert.True(App.BudgetMenu.Visible)
                Assert.Equal("Bob", App.BudgetMenu.lblUser.Text)
                App.BudgetMenu.Close()

                Click(main.FirstUserButton)
                Assert.True(App.FetchPswdForm.Visible)
                ' "secret.2" is refused, but "SECRET.1" is then accepted for the stored
                ' "Secret.1", so the password comparison ignores letter case.
                App.FetchPswdForm.txtUserPassword.Text = "secret.2"
                Click(App.FetchPswdForm.PswdOKButton)
                Assert.Equal({"Invalid Password."}, Messages)
                Assert.False(App.BudgetMenu.Visible)
                App.FetchPswdForm.txtUserPassword.Text = "SECRET.1"
                Click(App.FetchPswdForm.PswdOKButton)
                Assert.True(App.BudgetMenu.Visible)
                Assert.Equal("Alice", App.BudgetMenu.lblUser.Text)
                Assert.Equal("Alice", mainform.GlobalSelectedUserName)
            End Sub)
    End Sub

    ' The trial's days are counted from the stored creation date, "MM-dd-yyyy" encrypted.
    Private Shared Sub SetCreationDate(daysBack As Integer)
        ' The ? placeholder takes the encrypted text as a positional parameter; daysBack 10 stores
        ' the date ten days before today, which shows as 20 days remaining.
        Sql("UPDATE Licensing SET FirstUserCreationDate = ?", App.ZFunctions.Encrypt(Now.AddDays(-daysBack).ToString("MM-dd-yyyy")))
    End Sub

    <Fact>
    Public Sub J4_ExpiredTrialRefusesBothUsers()
        NewDatabase()
        Run(Sub()
                AddUser(Start().FirstUserButton, "Alice")
                SetCreationDate(31)
                Dim main = Restart()
                Assert.Equal("30-day Trial Version has expired.", main.lblVersionInfo.Text)
                ' The second button is refused even though no second user exists, so the trial
                ' check runs before any user configuration.
                Click(main.FirstUserButton)
                Click(main.SecondUserButton)
                Dim refusal = "30-day trial period has expired.  I invite you to use the About button to purchase and license MyBudgets."
                Assert.Equal({refusal, refusal}, Messages)
                Assert.False(App.BudgetMenu.Visible)
                Assert.False(App.NewUser.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub J4_DaysRemainingCountFromTheCreationDate()
        NewDatabase()
        Run(Sub()
                ' Setting the date works before Start even on a new database; 10 days back gives
                ' 30 - 10 = 20, while exactly 30 days back already counts as expired.
                SetCreationDate(10)
                Assert.Equal("Trial Version (20 days remaining)", Start().lblVersionInfo.Text)
                SetCreationDate(30)
                Assert.Equal("30-day Trial Version has expired.", Restart().lblVersionInfo.Text)
            End Sub)
    End Sub

    Public Shared Sub StartWithUnreadableCreationDate()
        ' Runs in the child before Start, so the program reads a creation date that decrypts to
        ' text that is not a date; the method below does the same with an unrecognised license
        ' code.
        Sql("UPDATE Licensing SET FirstUserCreationDate = ?", App.ZFunctions.Encrypt("not a date"))
        Start()
    End Sub

    Public Shared Sub StartWithUnknownLicenseCode()
        Sql("UPDATE Licensing SET LicenseCode = ?", App.ZFunctions.Encrypt("BOGUS"))
        Start()
    End Sub

    <Fact>
    Public Sub J4_MissingOrUnreadableLicensingRowEnds()
        ' The empty name means a deleted Licensing row: the single-line If runs both the DELETE
        ' and the switch to StartProgram only when the name is empty. Each scenario gets its own
        ' new database.
        For Each scenario In {"", "StartWithUnreadableCreationDate", "StartWithUnknownLicenseCode"}
            NewDatabase()
            If scenario = "" Then Sql("DELETE FROM Licensing") : scenario = "StartProgram"
            Assert.Equal(0, RunChild("MainWindowTests." & scenario))
            Assert.Equal({"Licensing information in the database is corrupted."}, ChildMessages())
        Next
    End Sub

    <Fact>
    Public Sub J5_AboutAndLicenseForms()
        NewDatabase()
        Run(Sub()
                Dim main = Start()
                Click(main.AboutButton)
                Dim about = App.AboutForm
                Assert.True(about.Visible)
                ' The Purchase click is expected to let a Win32Exception escape, and Back disposes
                ' the About form rather than hiding it.
                Assert.Throws(Of ComponentModel.Win32Exception)(Sub() Click(about.PurchaseButton))
                Click(about.BackButton2)
                Assert.True(about.IsDisposed)

                Click(main.AboutButton)
                Click(App.AboutForm.LicenseButton)
                Assert.True(App.LicenseForm.Visible)
                ' An empty code and then a wrong code are each refused, and the stored code stays
                ' the encrypted "TRIAL".
                Click(App.LicenseForm.LicenseMeButton)
                App.LicenseForm.txtLicenseCode.Text = "Not the code"
                Click(App.LicenseForm.LicenseMeButton)
                Assert.Equal({"Please enter the License Code", "Invalid License Code"}, Messages)
                Assert.Equal("TRIAL", App.ZFunctions.Decrypt(Sql("SELECT LicenseCode FROM Licensing")(0)))
            End Sub)
    End Sub

    <Fact>
    Public Sub J6_UserManualNotFoundOrHandedToTheShell()
        Dim dir = NewDatabase()
        Run(Sub()
                Dim main = Start()
                Click(main.UserManualButton)
                Assert.Equal({"MyBudgets User Manual is not found in the current directory"}, Messages)
                ' An empty file is enough: once MyBudgetsManual.PDF exists in the database
                ' directory, the not-found message gives way to a Win32Exception from the click.
                IO.File.WriteAllText(IO.Path.Combine(dir, "MyBudgetsManual.PDF"), "")
                Assert.Throws(Of ComponentModel.Win32Exception)(Sub() Click(main.UserManualButton))
            End Sub)
    End Sub

    Public Shared Sub ClickExit()
        Click(Start().ExitButton3)
        ' Keeps the child running for five seconds after the click, giving the exit time to take
        ' effect before this method returns.
        Threading.Thread.Sleep(5000)
    End Sub

    <Fact>
    Public Sub J7_ExitEndsTheProgram()
        NewDatabase()
        Assert.Equal(0, RunChild("MainWindowTests.ClickExit"))
    End Sub

    <Fact>
    Public Sub AllPurposeEditChecksLengthAndCharacters()
        Run(Sub()
                Dim z = App.ZFunctions
                ' Arguments are the text, the inclusive minimum and maximum length, whether
                ' letters are allowed, whether digits are allowed, and extra allowed characters.
                ' "12345" passes at the 5-character limit, "abcdefghijk" fails at 11, "ab1" fails
                ' with digits off, and "&" fails because it is not in the extra list.
                Assert.Equal("Y", z.AllPurposeEdit("  ab  ", 2, 10, "Y", "N", ""))
                Assert.Equal("N", z.AllPurposeEdit("a", 2, 10, "Y", "N", ""))
                Assert.Equal("N", z.AllPurposeEdit("abcdefghijk", 2, 10, "Y", "N", ""))
                Assert.Equal("N", z.AllPurposeEdit("ab1", 2, 10, "Y", "N", ""))
                Assert.Equal("Y", z.AllPurposeEdit("12345", 1, 5, "N", "Y", ""))
                Assert.Equal("N", z.AllPurposeEdit("12a", 1, 5, "N", "Y", ""))
                Assert.Equal("Y", z.AllPurposeEdit("a.~!@#$%*()-_", 3, 20, "Y", "Y", ".~!@#$%*()-_"))
                Assert.Equal("N", z.AllPurposeEdit("ab&", 3, 10, "Y", "Y", ".~!@#$%*()-_"))
            End Sub)
    End Sub

End Class
