''' <summary>
''' Drives the Configuration screens end to end: setting, changing and removing the password, saving
''' and replacing pay periods, adding, editing and deleting recurring bills, templates per pay
''' period, and removing a user. Each test starts from a fresh database and uses small helpers that
''' open the right screen from BudgetMenu or ConfigForm. It then checks both the message boxes shown
''' and the rows stored. Removing a user ends the program, so that path runs through RunChild and is
''' checked by exit code and messages.
''' </summary>
Public Class ConfigurationTests

    ''' <summary>
    ''' Opens the password form from BudgetMenu. When confirm is omitted (Nothing) it takes the
    ''' password's value, while an explicit "" is kept as given. Either branch ends on BudgetMenu.
    ''' </summary>
    Private Shared Sub ChangePassword(password As String, Optional confirm As String = Nothing)
        Click(App.BudgetMenu.ConfigButton)
        Click(App.ConfigForm.Config0Button)
        App.ChgPswdForm.txtUserPassword.Text = password
        App.ChgPswdForm.txtUserPswdConfirm.Text = If(confirm, password)
        Click(App.ChgPswdForm.PswdMainOKButton)
        ' A refused password leaves the form open, and Back twice returns to BudgetMenu.
        If App.ChgPswdForm.Visible Then
            Click(App.ChgPswdForm.PswdMainBackButton)
            Click(App.ConfigForm.BackButton)
        Else
            ' A saved password closes every form but mainform: the user signs in again.
            Click(App.mainform.FirstUserButton)
            ' Signing in again uses the password just saved.
            App.FetchPswdForm.txtUserPassword.Text = password
            Click(App.FetchPswdForm.PswdOKButton)
        End If
    End Sub

    Private Shared Function StoredPassword() As String
        ' Reads the first user row. An empty column means no password; anything else is decrypted
        ' with ZFunctions.Decrypt for comparison.
        Dim stored = Sql("SELECT UserPassword FROM HomoSapiens")(0)
        Return If(stored = "", "", App.ZFunctions.Decrypt(stored))
    End Function

    <Fact>
    Public Sub J8_SetChangeAndRemoveThePassword()
        NewDatabase()
        Run(Sub()
                SignIn()
                ChangePassword("abc.1")
                Assert.Equal("abc.1", StoredPassword())
                Click(Restart().FirstUserButton)
                Assert.True(App.FetchPswdForm.Visible)
                ' The stored password is "abc.1", yet "ABC.1" signs in, so case is not compared.
                App.FetchPswdForm.txtUserPassword.Text = "ABC.1"
                Click(App.FetchPswdForm.PswdOKButton)
                Assert.True(App.BudgetMenu.Visible)

                ChangePassword("xyz")
                Assert.Equal("xyz", StoredPassword())
                ChangePassword("")
                Assert.Equal("", StoredPassword())
                ' Messages holds only what followed the restart: setting "xyz" reports updated,
                ' and "" reports removed.
                Assert.Equal({"Password updated.", "Password removed."}, Messages)
                Click(Restart().FirstUserButton)
                ' With no password, the first user goes straight to BudgetMenu without the
                ' password prompt.
                Assert.False(App.FetchPswdForm.Visible)
                Assert.True(App.BudgetMenu.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub J8_BadPasswordsAreRefused()
        NewDatabase()
        Run(Sub()
                SignIn()
                ' Each refusal has its own message: too short, a "/" in the password, a mismatch,
                ' and one blank field with the other filled.
                ChangePassword("ab")
                ChangePassword("ab/c")
                ChangePassword("abc", "abd")
                ChangePassword("", "abc")
                Assert.Equal({"If entered, the user password must be at least 3 characters in length.",
                              "Invalid User Password (Contains invalid characters).",
                              "Passwords don't match!",
                              "The two password fields must either be BOTH left blank or BOTH entered."}, Messages)
                Assert.Equal("", StoredPassword())

                ' A failed update changes the password nowhere and reports no success.
                Sql("ALTER TABLE HomoSapiens RENAME TO Humans")
                ' While the table has another name the save fails; the table is renamed back
                ' before the checks.
                ChangePassword("abc")
                Sql("ALTER TABLE Humans RENAME TO HomoSapiens")
                Assert.DoesNotContain("Password updated.", Messages)
                ' The in-memory password stays "", as does the stored one.
                Assert.Equal("", mainform.GlobalUser1Password)
            End Sub)
    End Sub

    <Fact>
    Public Sub J9_PayPeriodsAreSavedShownAndReplaced()
        NewDatabase()
        Run(Sub()
                SignIn()
                SetPayPeriods("1st of month", "15th of month", "Last day")
                ' Saving pay periods leaves ConfigForm shown.
                Assert.True(App.ConfigForm.Visible)
                Click(App.ConfigForm.BackButton)
                Click(App.BudgetMenu.ConfigButton)
                Click(App.ConfigForm.Config1Button)
                ' Reopened, the form is refilled from the table one line per saved period, and the
                ' unused fourth line is empty.
                Assert.Equal({"1st of month", "15th of month", "Last day", ""},
                             {App.PayPeriods.txtPayPeriod1.Text, App.PayPeriods.txtPayPeriod2.Text, App.PayPeriods.txtPayPeriod3.Text, App.PayPeriods.txtPayPeriod4.Text})
                Click(App.PayPeriods.BackButton2)
                Click(App.ConfigForm.BackButton)
                SetPayPeriods("Weekly A", "Weekly B")
                ' The new save replaces all three earlier rows, and sorts follow line order, 1 and
                ' 2.
                Assert.Equal({"Alice|Weekly A|1", "Alice|Weekly B|2"}, Sql("SELECT * FROM PayPeriods ORDER BY PayPeriodSort"))
                ' The lowercase name still finds Alice's two periods. The shared array is refilled
                ' from index 1, with the third entry cleared.
                Assert.Equal(2, App.ZFunctions.ReturnPayPeriods("alice"))
                Assert.Equal({"Weekly A", "Weekly B", ""}, mainform.GlobalPayPeriodsDescriptionArray.Skip(1).Take(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub J9_BadPayPeriodsAreRefused()
        NewDatabase()
        Run(Sub()
                SignIn()
                SetPayPeriods("First", "", "Third")
                Click(App.PayPeriods.BackButton2)
                Click(App.ConfigForm.BackButton)
                SetPayPeriods()
                Click(App.PayPeriods.BackButton2)
                Click(App.ConfigForm.BackButton)
                SetPayPeriods("First", "Pay;day")
                Assert.Equal({"Do not skip pay period description lines",
                              "Please enter (at least) one pay period description",
                              "Invalid characters found in pay period description line #2"}, Messages)
                Assert.Empty(Sql("SELECT * FROM PayPeriods"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Fills the new-bill fields and saves. Called with no arguments, it saves only the edits to
    ''' the bills already listed.
    ''' </summary>
    Private Shared Function SaveBills(Optional description As String = "", Optional amount As String = "") As ConfigBills
        Dim bills = App.ConfigBills
        bills.txtNewBillDescription.Text = description
        bills.txtNewBillAmt.Text = amount
        Click(bills.OKButton8)
        Return bills
    End Function

    <Fact>
    Public Sub J10_RecurringBillsAreAddedEditedAndDeleted()
        NewDatabase()
        Run(Sub()
                Click(SignIn().ConfigButton)
                Click(App.ConfigForm.Config2Button)
                Dim bills = SaveBills("Rent", "900")
                SaveBills("Cable & Net", "60")
                ' Bills are listed by description, so Cable & Net comes before Rent.
                Assert.Equal({"Cable & Net", "60", "Rent", "900"}, {bills.txtRecurringBill1.Text, bills.txtBillAmt1.Text, bills.txtRecurringBill2.Text, bills.txtBillAmt2.Text})
                bills.txtBillAmt2.Text = "950"
                SaveBills()
                Assert.Equal({"Alice|Cable & Net|60", "Alice|Rent|950"}, Sql("SELECT UserName, ExpenseDescription, ExpenseAmt FROM Bills ORDER BY ExpenseDescription"))
                bills.cbxBill1.Checked = True
                SaveBills()
                Assert.Equal({"Rent|950"}, Sql("SELECT ExpenseDescription, ExpenseAmt FROM Bills"))
                Assert.Equal("Rent", bills.txtRecurringBill1.Text)
                Assert.False(bills.txtRecurringBill2.Visible)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub J10_BadBillsAreRefusedWithNothingWritten()
        NewDatabase()
        Run(Sub()
                Click(SignIn().ConfigButton)
                Click(App.ConfigForm.Config2Button)
                Dim bills = SaveBills("Rent", "900")
                ' TV is refused as too short and 1O (with a letter O) as an amount. Water without
                ' an amount, and an amount without a description, are refused likewise.
                SaveBills("TV", "10")
                SaveBills("Water", "1O")
                SaveBills("Water")
                SaveBills("", "10")
                ' An edited amount of 12.50 fails the whole save, so even the valid new Water bill
                ' is not written.
                bills.txtBillAmt1.Text = "12.50"
                SaveBills("Water", "10")
                Assert.Equal({"Invalid Bill Description (too short or contains invalid characters)",
                              "Invalid Bill Amount", "Invalid Bill Amount",
                              "Invalid Bill Description (too short or contains invalid characters)",
                              "Invalid Bill Amount"}, Messages)
                Assert.Equal({"Rent|900"}, Sql("SELECT ExpenseDescription, ExpenseAmt FROM Bills"))

                ' Fifteen bills fill every row: no more can be added.
                For i = 1 To 14
                    ' Chr(64 + i) names them Bill A to Bill N; with Rent that makes fifteen.
                    Sql("INSERT INTO Bills (UserName, ExpenseDescription, ExpenseAmt) VALUES ('Alice', ?, '1')", "Bill " & Chr(64 + i))
                Next
                ' Reopening the screen reloads the bills from the table.
                Click(bills.BackButton8)
                Click(App.ConfigForm.Config2Button)
                Assert.True(App.ConfigBills.txtRecurringBill15.Visible)
                Assert.False(App.ConfigBills.txtNewBillDescription.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' Opens the template form for a pay period by list index, which equals its sort because the
    ''' list begins with a placeholder.
    ''' </summary>
    Private Shared Function OpenTemplate(payPeriodIndex As Integer) As ConfigTemplates
        Click(App.ConfigForm.Config3Button)
        App.SelectTemplatePP.PayPeriodSelection.SelectedIndex = payPeriodIndex
        Click(App.SelectTemplatePP.OKButton10)
        Return App.ConfigTemplates
    End Function

    <Fact>
    Public Sub J11_TemplatesPerPayPeriodReloadSorted()
        NewDatabase()
        Run(Sub()
                Click(SignIn().ConfigButton)
                Click(App.ConfigForm.Config3Button)
                ' Without pay periods, the template screen does not open.
                Assert.Equal({"You have not yet configured your Pay Periods! Go to Configuration and select Pay Periods."}, Messages)
                Click(App.ConfigForm.BackButton)
                SetPayPeriods("First", "Second")
                Dim template = OpenTemplate(2)
                Assert.Equal("Second", template.lblPayPeriod.Text)
                template.txtTemplateExpenseDesc1.Text = "Rent"
                template.txtTemplateExpenseAmt1.Text = "900"
                template.txtTemplateExpenseDesc3.Text = "Cable"
                template.txtTemplateExpenseAmt3.Text = "50"
                template.txtTemplateIncomeDesc1.Text = "Salary"
                template.txtTemplateIncomeAmt1.Text = "2000"
                Click(template.OKButton11)
                Assert.Equal({"Cable", "50", "Rent", "900", "", "Salary", "2000"},
                             {template.txtTemplateExpenseDesc1.Text, template.txtTemplateExpenseAmt1.Text, template.txtTemplateExpenseDesc2.Text,
                              template.txtTemplateExpenseAmt2.Text, template.txtTemplateExpenseDesc3.Text, template.txtTemplateIncomeDesc1.Text, template.txtTemplateIncomeAmt1.Text})
                Click(template.BackButton11)

                template = OpenTemplate(1)
                ' Pay period 1 keeps templates of its own and starts empty.
                Assert.Equal("", template.txtTemplateExpenseDesc1.Text)
                template.txtTemplateExpenseDesc1.Text = "Car"
                template.txtTemplateExpenseAmt1.Text = "300"
                Click(template.OKButton11)
                Assert.Equal({"1|E|Car|300", "2|E|Cable|50", "2|E|Rent|900", "2|I|Salary|2000"},
                             Sql("SELECT PayPeriodSort, IncomeExpenseSwitch, IncomeDescription || ExpenseDescription, IncomeAmt || ExpenseAmt FROM BudgetTemplates ORDER BY 1, 2, 3"))
                ' Saving templates shows no message; the two messages are the pay period warning
                ' and the pay period success.
                Assert.Equal(2, Messages.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub J11_UnpairedOrBadTemplateLinesAreRefused()
        NewDatabase()
        Run(Sub()
                SignIn()
                SetPayPeriods("First")
                Dim template = OpenTemplate(1)
                template.txtTemplateExpenseDesc1.Text = "Rent"
                ' Each failed save is corrected in turn to expose the next problem: a description
                ' with no amount, an amount with no description, a bad amount, then an income
                ' amount with no description.
                Click(template.OKButton11)
                template.txtTemplateExpenseDesc1.Text = ""
                template.txtTemplateExpenseAmt2.Text = "1250"
                Click(template.OKButton11)
                template.txtTemplateExpenseDesc2.Text = "Rent"
                template.txtTemplateExpenseAmt2.Text = "12x"
                Click(template.OKButton11)
                template.txtTemplateExpenseAmt2.Text = "12"
                template.txtTemplateIncomeAmt2.Text = "100"
                Click(template.OKButton11)
                Assert.Equal({"Successful creation/modification of your pay periods!",
                              "Missing Template expense amount for Rent",
                              "Missing Template expense description for the amount $1,250 on expenses line 2",
                              "Invalid Template expense amount for Rent",
                              "Missing Template Income description for the amount $100 on income line 2"}, Messages)
                ' No save went through, so BudgetTemplates stays empty.
                Assert.Empty(Sql("SELECT * FROM BudgetTemplates"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Signs in as the first user and removes them after answering Yes. Removal ends the program,
    ''' so the tests run this through RunChild.
    ''' </summary>
    Public Shared Sub RemoveFirstUser()
        Click(Start().FirstUserButton)
        Click(App.BudgetMenu.ConfigButton)
        Answer(DialogResult.Yes)
        Click(App.ConfigForm.RemoveUser)
    End Sub

    <Fact>
    Public Sub J12_RemoveUserRenumbersTheOtherAndEnds()
        NewDatabase()
        Run(Sub()
                Dim main = Start()
                AddUser(main.FirstUserButton, "Alice")
                AddUser(main.SecondUserButton, "Bob")
            End Sub)
        ' Exit code 0, and Bob, now the only user, is renumbered to user 1.
        Assert.Equal(0, RunChild("ConfigurationTests.RemoveFirstUser"))
        Assert.Equal({"Bob|1"}, Sql("SELECT UserName, UserNumber FROM HomoSapiens"))
        Assert.Equal(0, RunChild("ConfigurationTests.RemoveFirstUser"))
        ' Removing the last user empties the table.
        Assert.Empty(Sql("SELECT * FROM HomoSapiens"))
        ' The closing message is the last one the run showed.
        Assert.Equal("Must restart program when removing a User.  Press OK to close program.", ChildMessages().Last())
    End Sub

End Class
