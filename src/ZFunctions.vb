Imports System.Data.OleDb

Imports System.IO
Imports System.Security.Cryptography

''' <summary>
''' Provides shared helpers for validating typed input, matching budget descriptions, filtering
''' budget year-months against a timeframe, and encrypting strings with AES. It also has loaders
''' that read pay periods, two user records and the licensing record from a Jet OLE DB database
''' whose path comes from mainform.GlobalDatabaseUNCName. Results come back as single-letter codes
''' ("Y"/"N", "L"/"T"/"E") or row counts, and the loaders also write into mainform globals. Decrypt
''' and Encrypt derive the key and IV identically, so stored passwords and licensing fields only
''' read back if written with that same derivation. UpdateLicensingInfo stamps the first-use date
''' that FetchLicenseInfo turns into trial days remaining.
''' </summary>
Public Class ZFunctions

    ''' <summary>
    ''' Returns "Y" only if the trimmed, upper-cased input has a length from MinLength to MaxLength
    ''' inclusive and every character is in the allowed set. Example: "ab-12", 1, 10, "y", "Y", "-"
    ''' becomes "AB-12" with length 5, and every character is found, so the result is "Y". With
    ''' MinLength 0, an all-blank input passes because the character loop never runs.
    ''' </summary>
    Public Function AllPurposeEdit(ByVal InputDataField As String, ByVal MinLength As Integer, ByVal MaxLength As Integer, ByVal AllowAlphabetics As String, ByVal AllowNumerics As String, ByVal SpecialCharsString As String) As String

        Dim Counter As Integer
        Dim EditIsOk As String
        Dim TestEditValueLength As Integer
        ' Slots run from 0 to 256 and filling starts at 1. Letters and digits take 36 slots, which
        ' leaves 220 for special characters; a longer special list raises
        ' IndexOutOfRangeException.
        Dim AllowedEditChars(256) As String
        Dim TestAlphaNumericString As String
        Dim AllowedNumerics As String = "0123456789"
        Dim AllowedAlphabetics As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"

        'Initialize...
        InputDataField = Trim(InputDataField)
        ' Upper-casing the input lets lowercase letters match the uppercase alphabet table, and
        ' upper-casing the flags lets "y" count as "Y".
        InputDataField = InputDataField.ToUpper
        AllowAlphabetics = AllowAlphabetics.ToUpper
        AllowNumerics = AllowNumerics.ToUpper

        '---> Make sure data length passes editing requirements...
        TestEditValueLength = Len(InputDataField)
        ' The length is measured after trimming, so leading and trailing spaces never count toward
        ' the limits.
        If TestEditValueLength < MinLength Or TestEditValueLength > MaxLength Then
            Return "N"
        End If

        'Build a list of allowed edit characters...
        Dim EditCharsCounter As Integer
        ' EditCharsCounter always points at the next free slot, so after building, the allowed
        ' characters occupy slots 1 to EditCharsCounter - 1.
        EditCharsCounter = 1
        If AllowAlphabetics = "Y" Then
            For Counter = 1 To 26 Step +1
                TestAlphaNumericString = Mid(AllowedAlphabetics, Counter, 1)
                AllowedEditChars(EditCharsCounter) = TestAlphaNumericString
                EditCharsCounter += 1
            Next Counter
        End If
        If AllowNumerics = "Y" Then
            For Counter = 1 To 10 Step +1
                TestAlphaNumericString = Mid(AllowedNumerics, Counter, 1)
                AllowedEditChars(EditCharsCounter) = TestAlphaNumericString
                EditCharsCounter += 1
            Next Counter
        End If
        ' Special characters are added exactly as given, not upper-cased. Because the input was
        ' upper-cased, a lowercase letter listed here can never match.
        For Counter = 1 To Len(SpecialCharsString) Step +1
            TestAlphaNumericString = Mid(SpecialCharsString, Counter, 1)
            AllowedEditChars(EditCharsCounter) = TestAlphaNumericString
            EditCharsCounter += 1
        Next Counter

        '---> Loop checking each keyboard entry (chr) to ensure it is in the allowed edit chars array
        EditIsOk = "Y"
        ' The loop keeps scanning after a failed character, but once EditIsOk becomes "N" nothing
        ' sets it back.
        For Counter = 1 To Len(InputDataField) Step +1
            TestAlphaNumericString = Mid(InputDataField, Counter, 1)
            Dim AllowedCharFound As String = "N"
            For EditCounter = 1 To EditCharsCounter - 1 Step +1
                Dim TestEditChar As String = AllowedEditChars(EditCounter)
                If TestAlphaNumericString = TestEditChar Then
                    AllowedCharFound = "Y"
                End If
            Next EditCounter
            If AllowedCharFound = "N" Then
                EditIsOk = "N"
            End If
        Next Counter
        Return EditIsOk

    End Function

    ''' <summary>
    ''' Reverses Encrypt by decoding Base64, rebuilding the same key and IV, decrypting, and reading
    ''' the bytes as UTF-16 to match Encrypt's encoding. Bad Base64 or data encrypted under another
    ''' key throws, and no exception is caught here.
    ''' </summary>
    Public Function Decrypt(ByVal cipherText As String) As String

        'Declare and initialize...
        Dim EncryptionKey As String = "ENCRYPTION_KEY_PLACEHOLDER"
        ' Get the bytes of the string
        Dim cipherBytes As Byte() = Convert.FromBase64String(cipherText)
        Using encryptor As Aes = Aes.Create()
            Dim pdb As New Rfc2898DeriveBytes(EncryptionKey, New Byte() {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12})
            ' Successive GetBytes calls continue the same derived stream, so taking the 32-byte
            ' key before the 16-byte IV must match the order used in Encrypt.
            encryptor.Key = pdb.GetBytes(32)
            encryptor.IV = pdb.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, encryptor.CreateDecryptor(), CryptoStreamMode.Write)
                    cs.Write(cipherBytes, 0, cipherBytes.Length)
                    ' Closing the CryptoStream flushes the final padded block into ms before
                    ' ToArray reads it. ToArray still works on the closed MemoryStream.
                    cs.Close()
                End Using
                cipherText = System.Text.Encoding.Unicode.GetString(ms.ToArray())
            End Using
        End Using
        Return cipherText

    End Function

    ''' <summary>
    ''' Turns text into UTF-16 bytes, encrypts them with AES under a key and IV derived from a fixed
    ''' passphrase, and returns Base64. Example: "TRIAL" gives 10 bytes, which padding brings to one
    ''' 16-byte block, which becomes 24 Base64 characters.
    ''' </summary>
    Public Function Encrypt(ByVal clearText As String) As String

        Dim EncryptionKey As String = "ENCRYPTION_KEY_PLACEHOLDER"
        Dim clearBytes As Byte() = System.Text.Encoding.Unicode.GetBytes(clearText)
        Using encryptor As Aes = Aes.Create()
            Dim pdb As New Rfc2898DeriveBytes(EncryptionKey, New Byte() {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12})
            ' The key must be taken before the IV, in the same order Decrypt uses, or the two
            ' routines derive different values.
            encryptor.Key = pdb.GetBytes(32)
            encryptor.IV = pdb.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, encryptor.CreateEncryptor(), CryptoStreamMode.Write)
                    cs.Write(clearBytes, 0, clearBytes.Length)
                    cs.Close()
                End Using
                clearText = Convert.ToBase64String(ms.ToArray())
            End Using
        End Using
        Return clearText
    End Function

    ''' <summary>
    ''' Compares the trimmed, upper-cased description with the trimmed, upper-cased search text, so
    ''' matching ignores case and surrounding spaces. Returns "Y" or "N".
    ''' </summary>
    Public Function IsitAMatch(ByVal SearchMethodSwitch As String, ByVal BudgetDescription As String, ByVal SearchString As String) As String

        'Initialize...
        Dim BuiltInSearchDataField As String
        BuiltInSearchDataField = BudgetDescription.ToUpper
        BuiltInSearchDataField = Trim(BuiltInSearchDataField)
        Dim USERSearchDataField As String
        USERSearchDataField = SearchString.ToUpper
        USERSearchDataField = Trim(USERSearchDataField)
        Dim FoundAMatch As String
        Dim CompareLen As Integer

        '---> Method A, always a match...
        ' Method B, match search string starting from left of data...
        ' Method C, match search string anywhere in data...
        ' Method D. match search string against entire data field...

        Select Case SearchMethodSwitch

            Case "A"

                '---> Not implemented right now...
                FoundAMatch = "Y"

            Case "B"

                '---> Search string must fit within data field...
                If Len(USERSearchDataField) > Len(BuiltInSearchDataField) Then
                    FoundAMatch = "N"
                    Exit Select
                End If

                '---> Check for match...
                CompareLen = Len(USERSearchDataField)
                ' Prefix match, for example "OFF" against "OFFICE SUPPLIES" compares Left(…, 3) =
                ' "OFF" and gives "Y". An empty search string gives Left(…, 0) and so matches any
                ' description.
                If Microsoft.VisualBasic.Left(BuiltInSearchDataField, CompareLen) = USERSearchDataField Then
                    FoundAMatch = "Y"
                Else
                    FoundAMatch = "N"
                End If

            ' Substring match: InStr is 1-based and returns 0 when the text is absent, so a result
            ' below 1 means no match. "SUPP" is found at position 8 in "OFFICE SUPPLIES", giving
            ' "Y".
            Case "C"

                '---> Search string must fit within data field...
                If Len(USERSearchDataField) > Len(BuiltInSearchDataField) Then
                    FoundAMatch = "N"
                    Exit Select
                End If

                '---> Check for match...
                If InStr(BuiltInSearchDataField, USERSearchDataField) < 1 Then
                    FoundAMatch = "N"
                    Exit Select
                Else
                    FoundAMatch = "Y"
                End If

            ' Besides "D", any unrecognised switch value lands here and is treated as an exact
            ' whole-field comparison.
            Case Else   ' Method D...

                '---> Search string must fit within data field...
                If Len(USERSearchDataField) > Len(BuiltInSearchDataField) Then
                    FoundAMatch = "N"
                    Exit Select
                End If

                '---> Check for an exact match...
                If BuiltInSearchDataField = USERSearchDataField Then
                    FoundAMatch = "Y"
                Else
                    FoundAMatch = "N"
                End If

        End Select

        ' Every branch above assigns FoundAMatch, so a value is always returned.
        Return FoundAMatch

    End Function

    ''' <summary>
    ''' Packs each year and month into an integer YYYYMM by joining the strings, then compares. S1
    ''' accepts everything, S2 accepts budgets in or before the current month, S3 accepts budgets in
    ''' or after it, and any other switch uses the custom inclusive range. Months need two digits
    ''' for the ordering to hold, and non-numeric text makes CInt throw.
    ''' </summary>
    Public Function IsWithinTimePeriod(ByVal TimeframeSwitch As String, ByVal BudgetYear As String, ByVal BudgetMonth As String, ByVal CustomFromYear As String, ByVal CustomFromMonth As String, ByVal CustomThruYear As String, ByVal CustomThruMonth As String) As String

        'Initialize...
        Dim InSearchPeriod As String

        '---> If searching by ALL budget dates...
        If TimeframeSwitch = "S1" Then
            Return "Y"
        End If

        'Get current system date...
        Dim CurrentYearString As String
        Dim CurrentMonthString As String
        Dim CurrentBudgetYearMonth As Integer
        Dim CurrentDate As Date = Date.Now
        ' With the yyyy-MM-dd layout, characters 1–4 hold the year and 6–7 the month, so March
        ' 2024 gives "2024" & "03" = 202403.
        Dim CurrentDateString As String = CurrentDate.ToString("yyyy-MM-dd")
        CurrentYearString = Microsoft.VisualBasic.Left(CurrentDateString, 4)
        CurrentMonthString = Mid(CurrentDateString, 6, 2)
        CurrentBudgetYearMonth = CInt(CurrentYearString & CurrentMonthString)
        Dim TestBudgetYearMonth As Integer
        ' The budget's year-month is parsed before the switch is checked, so it must be numeric
        ' even for the custom-range case.
        TestBudgetYearMonth = CInt(BudgetYear & BudgetMonth)

        '---> If searching with S2 or S3...
        Select Case TimeframeSwitch

            Case "S2"
                ' Example: budget "2023", "07" gives 202307, which is at or before 202403, so S2
                ' returns "Y".
                If CurrentBudgetYearMonth >= TestBudgetYearMonth Then
                    Return "Y"
                Else
                    Return "N"
                End If

            Case "S3"
                If CurrentBudgetYearMonth <= TestBudgetYearMonth Then
                    Return "Y"
                Else
                    Return "N"
                End If
            ' No return here, so S4 and any other switch fall through to the custom range below.
            Case Else
        End Select

        '---> If searching with S4, an arbitrary date range
        Dim CustomFromYYYYMM As Integer
        CustomFromYYYYMM = CInt(CustomFromYear & CustomFromMonth)
        Dim CustomThruYYYYMM As Integer
        CustomThruYYYYMM = CInt(CustomThruYear & CustomThruMonth)

        ' Both ends are inclusive: from 202301 through 202312 accepts 202307. If the from value is
        ' after the thru value, nothing is accepted.
        If TestBudgetYearMonth >= CustomFromYYYYMM And TestBudgetYearMonth <= CustomThruYYYYMM Then
            InSearchPeriod = "Y"
        Else
            InSearchPeriod = "N"
        End If

        Return InSearchPeriod

    End Function

    ''' <summary>
    ''' Clears slots 1–7 of mainform.GlobalPayPeriodsDescriptionArray, then fills them from slot 1
    ''' with the user's pay-period descriptions in PayPeriodSort order. Returns how many rows were
    ''' read.
    ''' </summary>
    Public Function ReturnPayPeriods(ByVal InputUserName As String) As Integer

        ' The count doubles as the array index, so slot 0 is never written and the first row goes
        ' to slot 1.
        Dim DescriptionCount As Integer
        DescriptionCount = 0

        'Initialize...
        mainform.GlobalPayPeriodsDescriptionArray(1) = ""
        mainform.GlobalPayPeriodsDescriptionArray(2) = ""
        mainform.GlobalPayPeriodsDescriptionArray(3) = ""
        mainform.GlobalPayPeriodsDescriptionArray(4) = ""
        mainform.GlobalPayPeriodsDescriptionArray(5) = ""
        mainform.GlobalPayPeriodsDescriptionArray(6) = ""
        mainform.GlobalPayPeriodsDescriptionArray(7) = ""

        'Declare database access...
        Dim DBLocation As String
        Dim ACRODBCon As OleDbConnection
        Dim ACRODBCmd As OleDbCommand
        Dim ACRODBDR As OleDbDataReader

        'Get payperiod information from database, for requested user name...
        DBLocation = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        ACRODBCon = New OleDbConnection(DBLocation)
        ACRODBCon.Open()
        Dim FetchSqlstring As String = "SELECT * FROM PayPeriods where (UserName = ?) order by PayPeriodSort"
        ACRODBCmd = New OleDbCommand(FetchSqlstring, ACRODBCon)
        ' OLE DB binds "?" placeholders by position, so the parameter name is not used for
        ' matching. A Nothing user name is sent as an empty string instead.
        ACRODBCmd.Parameters.AddWithValue("@UserName", If(InputUserName, ""))
        ACRODBDR = ACRODBCmd.ExecuteReader()

        '---> PP Descriptions are loaded into the global Payperiods array...
        Do While ACRODBDR.Read()
            DescriptionCount = DescriptionCount + 1
            ' ToString turns a DBNull description into an empty string.
            mainform.GlobalPayPeriodsDescriptionArray(DescriptionCount) = ACRODBDR.Item("PayPeriodDescription").ToString()
        Loop

        'Close database access...
        ACRODBDR.Close()
        ACRODBCon.Close()

        Return DescriptionCount

    End Function

    ''' <summary>
    ''' Runs two fixed queries on one connection, for UserNumber '1' and '2', and copies each
    ''' matching row's name and decrypted password into the mainform user-1 and user-2 globals.
    ''' Returns the number of rows read across both queries. If a number has several rows, each is
    ''' counted and the last one read wins.
    ''' </summary>
    Public Function ReturnUsers() As Integer

        Dim CountOfUsers As Integer
        CountOfUsers = 0
        Dim EncryptedPassword As String

        'Fetch user names from database...
        Dim DBLocation As String
        Dim ACRODBCon As OleDbConnection
        Dim ACRODBCmd As OleDbCommand
        Dim ACRODBDR As OleDbDataReader

        'Open database connection...
        DBLocation = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        ACRODBCon = New OleDbConnection(DBLocation)
        ACRODBCon.Open()

        '-----> First user
        Dim FetchSqlstring As String = "SELECT * FROM HomoSapiens where (UserNumber = '1')"
        ACRODBCmd = New OleDbCommand(FetchSqlstring, ACRODBCon)
        ACRODBDR = ACRODBCmd.ExecuteReader()
        Do While ACRODBDR.Read()
            mainform.GlobalUserName1 = ACRODBDR.Item("UserName").ToString()
            EncryptedPassword = ACRODBDR.Item("UserPassword").ToString()
            ' A blank stored password stays blank instead of being passed to Decrypt.
            If Len(EncryptedPassword) < 1 Then
                mainform.GlobalUser1Password = ""
            Else
                mainform.GlobalUser1Password = Decrypt(EncryptedPassword)
            End If
            CountOfUsers = CountOfUsers + 1
        Loop
        ' The first reader is closed before the second command runs, because a connection serves
        ' only one open data reader at a time.
        ACRODBDR.Close()

        '------> Second user
        FetchSqlstring = "SELECT * FROM HomoSapiens where (UserNumber = '2')"
        ACRODBCmd = New OleDbCommand(FetchSqlstring, ACRODBCon)
        ACRODBDR = ACRODBCmd.ExecuteReader()
        Do While ACRODBDR.Read()
            mainform.GlobalUserName2 = ACRODBDR.Item("UserName").ToString()
            EncryptedPassword = ACRODBDR.Item("UserPassword").ToString()
            If Len(EncryptedPassword) < 1 Then
                mainform.GlobalUser2Password = ""
            Else
                mainform.GlobalUser2Password = Decrypt(EncryptedPassword)
            End If
            CountOfUsers = CountOfUsers + 1
        Loop

        '-----> Now close database...
        ACRODBDR.Close()
        ACRODBCon.Close()

        '----> Return number of users found in database...
        Return CountOfUsers

    End Function

    ''' <summary>
    ''' Reads the licensing rows with RecordType 'L', keeping the last one read, and decrypts its
    ''' license code and first-use date. Returns "L" for licensed, "T" for an active trial or "E"
    ''' for an expired trial, and sets the trial days remaining for trials. Missing or
    ''' unrecognisable data shows a message and ends the application.
    ''' </summary>
    Public Function FetchLicenseInfo() As String

        Dim ReturnLicenseString As String
        Dim InitialLicenseCode As String
        Dim InitialCreationDate As String
        Dim CountOfLicensing As Integer
        CountOfLicensing = 0
        Dim CreationDate As Date
        Dim DaysFromInitialStart As Integer

        '-----> Fetch licensing info from database...
        Dim DBLocation As String
        Dim ACRODBCon As OleDbConnection
        Dim ACRODBCmd As OleDbCommand
        Dim ACRODBDR As OleDbDataReader

        'Open database connection to find our license status...
        DBLocation = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        ACRODBCon = New OleDbConnection(DBLocation)
        ACRODBCon.Open()
        Dim FetchSqlstring As String = "SELECT * FROM Licensing where (RecordType = 'L')"
        ACRODBCmd = New OleDbCommand(FetchSqlstring, ACRODBCon)
        ACRODBDR = ACRODBCmd.ExecuteReader()
        Do While ACRODBDR.Read()
            CountOfLicensing = CountOfLicensing + 1
            InitialLicenseCode = ACRODBDR.Item("LicenseCode").ToString()
            InitialCreationDate = ACRODBDR.Item("FirstUserCreationDate").ToString()
        Loop

        'Close database access...
        ACRODBDR.Close()
        ACRODBCon.Close()

        '-----> If no licensing record found, bounce this puppy...
        If CountOfLicensing = 0 Then
            ' End terminates the whole application at once, so the caller never receives a value
            ' on this path.
            MsgBox("Licensing information in the database is corrupted.")
            End
        End If

        '-----> Decrypt the license code...
        Dim LicenseCode As String
        Dim InitialFirstUserCreationDate As String
        LicenseCode = Decrypt(InitialLicenseCode)
        InitialFirstUserCreationDate = Decrypt(InitialCreationDate)

        'Calculate if trial period has expired, if appropriate...
        Select Case LicenseCode
            Case "LICENSED"
                ReturnLicenseString = "L"
            Case "TRIAL"
                If InitialFirstUserCreationDate = "INIT" Then
                    ' "INIT" means the first-use date has not been stamped yet, so the full 30
                    ' days remain. UpdateLicensingInfo replaces this marker.
                    mainform.GlobalTrialPeriodDaysRemaining = 30
                    ReturnLicenseString = "T"
                Else
                    ' UpdateLicensingInfo writes this date as MM-dd-yyyy text. IsDate screens it
                    ' before CDate converts it.
                    If Not IsDate(InitialFirstUserCreationDate) = True Then
                        MsgBox("Licensing information in the database is corrupted.")
                        End
                    End If
                    Try
                        CreationDate = CDate(InitialFirstUserCreationDate)
                        ' DateDiff(Day, Now, CreationDate) is negative for a past date. If
                        ' creation was 10 days ago, the result is -10, remaining days are 30 - 10
                        ' = 20, and -10 > -30 gives "T". At 30 days ago the result is -30,
                        ' remaining is 0, and the status is "E".
                        DaysFromInitialStart = DateDiff(DateInterval.Day, Now, CreationDate)
                        mainform.GlobalTrialPeriodDaysRemaining = 30 - (DaysFromInitialStart * -1)
                        If DaysFromInitialStart > -30 Then
                            ReturnLicenseString = "T"
                        Else
                            ReturnLicenseString = "E"
                        End If
                    Catch ex As Exception
                        MsgBox("Licensing information in the database is corrupted.")
                        End
                    End Try
                End If
            Case Else
                MsgBox("Licensing information in the database is corrupted.")
                End
        End Select

        '-----> Send back license status to caller...
        Return ReturnLicenseString

    End Function

    ''' <summary>
    ''' Has no declared return type, so it returns Object and gives back Nothing. If the licensing
    ''' record's decrypted first-use date is still "INIT", it writes the encrypted current date into
    ''' that record. Otherwise it changes nothing, so the date is stamped only once.
    ''' </summary>
    Public Function UpdateLicensingInfo()

        Dim InitialFirstUserCreationDate As String
        Dim CurrentSystemDate As String = Date.Now.ToString("MM-dd-yyyy")
        Dim EncryptedCurrentSystemDate As String
        Dim CountOfLicensing As Integer
        CountOfLicensing = 0
        Dim ID6 As String
        Dim ID6Count As Integer

        '---> Fetch init license date from database...
        Dim DBLocation As String
        Dim ACRODBCon As OleDbConnection
        Dim ACRODBCmd As OleDbCommand
        Dim ACRODBDR As OleDbDataReader

        'Open database connection to find our license status...
        DBLocation = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        ACRODBCon = New OleDbConnection(DBLocation)
        ACRODBCon.Open()

        'Read flagged licensing record...
        Dim FetchSqlstring As String = "SELECT * FROM Licensing where (RecordType = 'L')"
        ACRODBCmd = New OleDbCommand(FetchSqlstring, ACRODBCon)
        ACRODBDR = ACRODBCmd.ExecuteReader()
        Do While ACRODBDR.Read()
            CountOfLicensing = CountOfLicensing + 1
            InitialFirstUserCreationDate = ACRODBDR.Item("FirstUserCreationDate").ToString()
            ID6 = ACRODBDR.Item("ID6").ToString()
        Loop

        'Close database access...
        ACRODBDR.Close()
        ACRODBCon.Close()

        '----> If no licensing record found, bounce this puppy...
        If CountOfLicensing = 0 Then
            MsgBox("Licensing information in the database is corrupted.")
            End
        End If

        '----> If initial create date not here, update it...
        Select Case Decrypt(InitialFirstUserCreationDate)

            Case "INIT"

                'Update license info into database...
                EncryptedCurrentSystemDate = Encrypt(CurrentSystemDate)
                ' ID6 comes back from the reader as text and is converted for the integer
                ' parameter; non-numeric text makes CInt throw.
                ID6Count = CInt(ID6)
                ' The earlier connection was already closed after reading, so the update opens a
                ' fresh one on the same database.
                ACRODBCon = New OleDbConnection(DBLocation)
                ACRODBCon.Open()
                Dim InsertSqlstring As String = "UPDATE Licensing SET FirstUserCreationDate = ? where (ID6 = ?)"
                Dim ACRODBInsertCmd As New OleDbCommand(InsertSqlstring, ACRODBCon)
                ' The parameters are added in the same order as the "?" placeholders, which is how
                ' OLE DB binds them.
                ACRODBInsertCmd.Parameters.AddWithValue("@FirstUserCreationDate", EncryptedCurrentSystemDate)
                ACRODBInsertCmd.Parameters.AddWithValue("@ID6", ID6Count)
                Try
                    ACRODBInsertCmd.ExecuteNonQuery()
                    ACRODBInsertCmd.Dispose()
                    ACRODBCon.Close()
                Catch ex As Exception
                    ' An update failure is only shown to the user and does not stop the caller.
                    MsgBox(ex.Message)
                End Try

            ' The date has already been stamped, so nothing is written.
            Case Else

                '-----> NOthing to do in here, folks...
        End Select

        '-----> All done!

    End Function


    Private Sub ZFunctions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
