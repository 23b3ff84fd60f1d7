''' <summary>
''' A per-user editor for the recurring bills in the Bills table: the form loads the selected user's
''' rows, shows them in up to fifteen fixed rows of description box, amount box and check box, and
''' writes the user's edits back to the database. ConfigBills_Load fills the shared BillsTable and
''' BillsIDX from the database and reveals only as many rows as were read. OKButton8_Click depends
''' on that state: it pairs screen row N with BillsTable row N-1 to recover each record's ID3 key.
''' It validates everything before writing anything, then inserts, deletes and updates. Finally it
''' rebuilds the controls and calls the load handler again, so the screen always reflects the
''' database after a save.
''' </summary>
Public Class ConfigBills
    ''' <summary>
    ''' Declared without a type, so every cell is an Object. Row i (0-based) holds the i-th bill in
    ''' description order: column 0 is ExpenseDescription, column 1 is ExpenseAmt and column 2 is
    ''' the ID3 key that the save handler uses in its DELETE and UPDATE statements. Column 3 is set
    ''' to "N/A" on load but is not read anywhere in this class.
    ''' </summary>
    Dim BillsTable(100, 4) 'the bills table is the users' information from the related table: ExpenseDescription, ExpenseAmt, ID.
    ''' <summary>
    ''' After loading, this is the number of rows read for the user. The save handler relies on it
    ''' as the count of screen rows that are in use.
    ''' </summary>
    Dim BillsIDX As Integer 'These variables will be used as indexes within the table.
    ''' <summary>
    ''' Closes this editor and returns to ConfigForm, first copying the selected user name into
    ''' ConfigForm's label so that form shows the same user.
    ''' </summary>
    Private Sub BackButton8_Click(sender As Object, e As EventArgs) Handles BackButton8.Click
        ' Close does not leave the handler, so the three lines below still run after this form
        ' starts closing.
        Me.Close()
        ConfigForm.lblHomoSapien.Text = mainform.GlobalSelectedUserName
        ConfigForm.Show()
        ConfigForm.Focus()
    End Sub

    Private Sub txtBillAmt11_TextChanged(sender As Object, e As EventArgs) Handles txtBillAmt11.TextChanged

    End Sub

    ''' <summary>
    ''' Builds the view from scratch: it resets the table, hides every row, reads the user's bills,
    ''' then shows one row per bill. The save handler also calls it directly after recreating the
    ''' controls, so it must not assume it runs only once per form instance.
    ''' </summary>
    Private Sub ConfigBills_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim BillDescription As String
        Dim BillAmt As String
        Dim BillID As String
        Dim SQL As String
        Dim Provider As String

        ' BillsTable is a field and keeps its contents between reloads. Resetting rows 0 to 15 to
        ' "N/A" stops rows past the new bill count from keeping values from an earlier load, for
        ' example after a delete drops the count from 5 to 4.
        Dim idx As Integer
        For idx = 0 To 15
            BillsTable(idx, 0) = "N/A"
            BillsTable(idx, 1) = "N/A"
            BillsTable(idx, 2) = "N/A"
            BillsTable(idx, 3) = "N/A"
        Next idx

        lblUserName.Text = mainform.GlobalSelectedUserName

        ' All fifteen description boxes, amount boxes and check boxes start hidden. The Select
        ' Case below then turns on exactly the first BillsIDX of each, so a hidden row is how the
        ' save handler's loop bound lines up with what the user saw.
        txtRecurringBill1.Visible = False
        txtRecurringBill2.Visible = False
        txtRecurringBill3.Visible = False
        txtRecurringBill4.Visible = False
        txtRecurringBill5.Visible = False
        txtRecurringBill6.Visible = False
        txtRecurringBill7.Visible = False
        txtRecurringBill8.Visible = False
        txtRecurringBill9.Visible = False
        txtRecurringBill10.Visible = False
        txtRecurringBill11.Visible = False
        txtRecurringBill12.Visible = False
        txtRecurringBill13.Visible = False
        txtRecurringBill14.Visible = False
        txtRecurringBill15.Visible = False
        txtBillAmt1.Visible = False
        txtBillAmt2.Visible = False
        txtBillAmt3.Visible = False
        txtBillAmt4.Visible = False
        txtBillAmt5.Visible = False
        txtBillAmt6.Visible = False
        txtBillAmt7.Visible = False
        txtBillAmt8.Visible = False
        txtBillAmt9.Visible = False
        txtBillAmt10.Visible = False
        txtBillAmt11.Visible = False
        txtBillAmt12.Visible = False
        txtBillAmt13.Visible = False
        txtBillAmt14.Visible = False
        txtBillAmt15.Visible = False
        cbxBill1.Visible = False
        cbxBill2.Visible = False
        cbxBill3.Visible = False
        cbxBill4.Visible = False
        cbxBill5.Visible = False
        cbxBill6.Visible = False
        cbxBill7.Visible = False
        cbxBill8.Visible = False
        cbxBill9.Visible = False
        cbxBill10.Visible = False
        cbxBill11.Visible = False
        cbxBill12.Visible = False
        cbxBill13.Visible = False
        cbxBill14.Visible = False
        cbxBill15.Visible = False
        ' The empty-list message is hidden here and shown only in Case 0, so after a save that
        ' adds the first bill the message goes away on reload.
        lblNorecords.Visible = False

        '  Create database connection
        Provider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName
        ' Jet OLE DB connection to the database file whose path is held on mainform. It is opened
        ' here and closed after the reader finishes.
        Dim cn As New OleDb.OleDbConnection(Provider)
        cn.Open()

        ' The ORDER BY fixes the row order, and that same order ties screen row N to BillsTable
        ' row N-1 when the save handler looks up IDs.
        SQL = "SELECT * FROM Bills where (UserName = ?) order by ExpenseDescription"
        Dim cmd As New OleDb.OleDbCommand(SQL, cn)
        ' OLE DB binds parameters by position, so this value fills the single ? placeholder. The
        ' name "@UserName" does not affect binding.
        cmd.Parameters.AddWithValue("@UserName", mainform.GlobalSelectedUserName)
        Dim Reader As OleDb.OleDbDataReader = cmd.ExecuteReader

        ' Reset before reading, so that a reload after a save counts the rows from zero again.
        BillsIDX = 0

        ' Each row read is copied into the next BillsTable row. With three bills, rows 0, 1 and 2
        ' are filled and BillsIDX ends at 3.
        While Reader.Read()
            BillDescription = Reader.Item("ExpenseDescription").ToString()
            BillAmt = Reader.Item("ExpenseAmt").ToString()
            ' ID3 is the record key. It is kept as text here and converted with CInt when the save
            ' handler builds its statements.
            BillID = Reader.Item("ID3").ToString()
            BillsTable(BillsIDX, 0) = BillDescription
            BillsTable(BillsIDX, 1) = BillAmt
            BillsTable(BillsIDX, 2) = BillID
            BillsIDX = BillsIDX + 1

        End While

        ' The reader is closed before the connection. All later work uses only BillsTable, so no
        ' database handle stays open while the form is shown.
        Reader.Close()
        cn.Close()

        ' With 15 or more bills, all fifteen screen rows are in use, so the new-bill entry boxes,
        ' their label and the dividing line are hidden. At 14 bills the entry area stays visible,
        ' and one more bill can be added.
        If BillsIDX > 14 Then 'No more new bills can be entered. 
            pboxBlackLine.Visible = False
            txtNewBillDescription.Visible = False
            txtNewBillAmt.Visible = False
            lblAddThis.Visible = False
        End If

        ' Each case shows the first N rows and copies descriptions and amounts from BillsTable
        ' rows 0 to N-1. The IDs stay only in BillsTable, column 2, and are never shown.
        Select Case BillsIDX
            ' No bills: only the explanatory label is shown, moved to a fixed position near the
            ' top of the form.
            Case 0
                lblNorecords.Visible = True
                lblNorecords.Text = "You have no configured recurring bills at this time. Use the entry area at the bottom to begin entering them. "
                ' The label is repositioned to the point (26, 126) in form coordinates, so it
                ' appears where the first bill row would otherwise be.
                lblNorecords.Location = New Point(26, 126)

            ' Example: one bill read gives BillsIDX = 1. Row 1's controls show BillsTable(0, 0)
            ' and BillsTable(0, 1), and rows 2 to 15 stay hidden.
            Case 1
                txtRecurringBill1.Visible = True
                txtBillAmt1.Visible = True
                cbxBill1.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtBillAmt1.Text = BillsTable(0, 1)


            ' The pattern repeats for each count. Screen row k always shows BillsTable row k-1,
            ' which is the mapping the save handler assumes when it reads IDs back.
            Case 2
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)


            Case 3
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)

            Case 4
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)

            Case 5
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)

            Case 6
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)

            Case 7
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtRecurringBill7.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                txtBillAmt7.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                cbxBill7.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtRecurringBill7.Text = BillsTable(6, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)
                txtBillAmt7.Text = BillsTable(6, 1)

            Case 8
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtRecurringBill7.Visible = True
                txtRecurringBill8.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                txtBillAmt7.Visible = True
                txtBillAmt8.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                cbxBill7.Visible = True
                cbxBill8.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtRecurringBill7.Text = BillsTable(6, 0)
                txtRecurringBill8.Text = BillsTable(7, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)
                txtBillAmt7.Text = BillsTable(6, 1)
                txtBillAmt8.Text = BillsTable(7, 1)

            Case 9
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtRecurringBill7.Visible = True
                txtRecurringBill8.Visible = True
                txtRecurringBill9.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                txtBillAmt7.Visible = True
                txtBillAmt8.Visible = True
                txtBillAmt9.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                cbxBill7.Visible = True
                cbxBill8.Visible = True
                cbxBill9.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtRecurringBill7.Text = BillsTable(6, 0)
                txtRecurringBill8.Text = BillsTable(7, 0)
                txtRecurringBill9.Text = BillsTable(8, 0)

                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)
                txtBillAmt7.Text = BillsTable(6, 1)
                txtBillAmt8.Text = BillsTable(7, 1)
                txtBillAmt9.Text = BillsTable(8, 1)

            ' Ten bills: rows 1 to 10 are shown, and the new-bill entry area is still visible
            ' because the count is below 15.
            Case 10
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtRecurringBill7.Visible = True
                txtRecurringBill8.Visible = True
                txtRecurringBill9.Visible = True
                txtRecurringBill10.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                txtBillAmt7.Visible = True
                txtBillAmt8.Visible = True
                txtBillAmt9.Visible = True
                txtBillAmt10.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                cbxBill7.Visible = True
                cbxBill8.Visible = True
                cbxBill9.Visible = True
                cbxBill10.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtRecurringBill7.Text = BillsTable(6, 0)
                txtRecurringBill8.Text = BillsTable(7, 0)
                txtRecurringBill9.Text = BillsTable(8, 0)
                txtRecurringBill10.Text = BillsTable(9, 0)

                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)
                txtBillAmt7.Text = BillsTable(6, 1)
                txtBillAmt8.Text = BillsTable(7, 1)
                txtBillAmt9.Text = BillsTable(8, 1)
                txtBillAmt10.Text = BillsTable(9, 1)

            Case 11
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtRecurringBill7.Visible = True
                txtRecurringBill8.Visible = True
                txtRecurringBill9.Visible = True
                txtRecurringBill10.Visible = True
                txtRecurringBill11.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                txtBillAmt7.Visible = True
                txtBillAmt8.Visible = True
                txtBillAmt9.Visible = True
                txtBillAmt10.Visible = True
                txtBillAmt11.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                cbxBill7.Visible = True
                cbxBill8.Visible = True
                cbxBill9.Visible = True
                cbxBill10.Visible = True
                cbxBill11.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtRecurringBill7.Text = BillsTable(6, 0)
                txtRecurringBill8.Text = BillsTable(7, 0)
                txtRecurringBill9.Text = BillsTable(8, 0)
                txtRecurringBill10.Text = BillsTable(9, 0)
                txtRecurringBill11.Text = BillsTable(10, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)
                txtBillAmt7.Text = BillsTable(6, 1)
                txtBillAmt8.Text = BillsTable(7, 1)
                txtBillAmt9.Text = BillsTable(8, 1)
                txtBillAmt10.Text = BillsTable(9, 1)
                txtBillAmt11.Text = BillsTable(10, 1)

            Case 12
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtRecurringBill7.Visible = True
                txtRecurringBill8.Visible = True
                txtRecurringBill9.Visible = True
                txtRecurringBill10.Visible = True
                txtRecurringBill11.Visible = True
                txtRecurringBill12.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                txtBillAmt7.Visible = True
                txtBillAmt8.Visible = True
                txtBillAmt9.Visible = True
                txtBillAmt10.Visible = True
                txtBillAmt11.Visible = True
                txtBillAmt12.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                cbxBill7.Visible = True
                cbxBill8.Visible = True
                cbxBill9.Visible = True
                cbxBill10.Visible = True
                cbxBill11.Visible = True
                cbxBill12.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtRecurringBill7.Text = BillsTable(6, 0)
                txtRecurringBill8.Text = BillsTable(7, 0)
                txtRecurringBill9.Text = BillsTable(8, 0)
                txtRecurringBill10.Text = BillsTable(9, 0)
                txtRecurringBill11.Text = BillsTable(10, 0)
                txtRecurringBill12.Text = BillsTable(11, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)
                txtBillAmt7.Text = BillsTable(6, 1)
                txtBillAmt8.Text = BillsTable(7, 1)
                txtBillAmt9.Text = BillsTable(8, 1)
                txtBillAmt10.Text = BillsTable(9, 1)
                txtBillAmt11.Text = BillsTable(10, 1)
                txtBillAmt12.Text = BillsTable(11, 1)

            Case 13
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtRecurringBill7.Visible = True
                txtRecurringBill8.Visible = True
                txtRecurringBill9.Visible = True
                txtRecurringBill10.Visible = True
                txtRecurringBill11.Visible = True
                txtRecurringBill12.Visible = True
                txtRecurringBill13.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                txtBillAmt7.Visible = True
                txtBillAmt8.Visible = True
                txtBillAmt9.Visible = True
                txtBillAmt10.Visible = True
                txtBillAmt11.Visible = True
                txtBillAmt12.Visible = True
                txtBillAmt13.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                cbxBill7.Visible = True
                cbxBill8.Visible = True
                cbxBill9.Visible = True
                cbxBill10.Visible = True
                cbxBill11.Visible = True
                cbxBill12.Visible = True
                cbxBill13.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtRecurringBill7.Text = BillsTable(6, 0)
                txtRecurringBill8.Text = BillsTable(7, 0)
                txtRecurringBill9.Text = BillsTable(8, 0)
                txtRecurringBill10.Text = BillsTable(9, 0)
                txtRecurringBill11.Text = BillsTable(10, 0)
                txtRecurringBill12.Text = BillsTable(11, 0)
                txtRecurringBill13.Text = BillsTable(12, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)
                txtBillAmt7.Text = BillsTable(6, 1)
                txtBillAmt8.Text = BillsTable(7, 1)
                txtBillAmt9.Text = BillsTable(8, 1)
                txtBillAmt10.Text = BillsTable(9, 1)
                txtBillAmt11.Text = BillsTable(10, 1)
                txtBillAmt12.Text = BillsTable(11, 1)
                txtBillAmt13.Text = BillsTable(12, 1)

            Case 14
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtRecurringBill7.Visible = True
                txtRecurringBill8.Visible = True
                txtRecurringBill9.Visible = True
                txtRecurringBill10.Visible = True
                txtRecurringBill11.Visible = True
                txtRecurringBill12.Visible = True
                txtRecurringBill13.Visible = True
                txtRecurringBill14.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                txtBillAmt7.Visible = True
                txtBillAmt8.Visible = True
                txtBillAmt9.Visible = True
                txtBillAmt10.Visible = True
                txtBillAmt11.Visible = True
                txtBillAmt12.Visible = True
                txtBillAmt13.Visible = True
                txtBillAmt14.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                cbxBill7.Visible = True
                cbxBill8.Visible = True
                cbxBill9.Visible = True
                cbxBill10.Visible = True
                cbxBill11.Visible = True
                cbxBill12.Visible = True
                cbxBill13.Visible = True
                cbxBill14.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtRecurringBill7.Text = BillsTable(6, 0)
                txtRecurringBill8.Text = BillsTable(7, 0)
                txtRecurringBill9.Text = BillsTable(8, 0)
                txtRecurringBill10.Text = BillsTable(9, 0)
                txtRecurringBill11.Text = BillsTable(10, 0)
                txtRecurringBill12.Text = BillsTable(11, 0)
                txtRecurringBill13.Text = BillsTable(12, 0)
                txtRecurringBill14.Text = BillsTable(13, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)
                txtBillAmt7.Text = BillsTable(6, 1)
                txtBillAmt8.Text = BillsTable(7, 1)
                txtBillAmt9.Text = BillsTable(8, 1)
                txtBillAmt10.Text = BillsTable(9, 1)
                txtBillAmt11.Text = BillsTable(10, 1)
                txtBillAmt12.Text = BillsTable(11, 1)
                txtBillAmt13.Text = BillsTable(12, 1)
                txtBillAmt14.Text = BillsTable(13, 1)

            ' Fifteen bills is the most the form can display. The entry area was already hidden by
            ' the check above, so no more bills can be added from this screen.
            Case 15
                txtRecurringBill1.Visible = True
                txtRecurringBill2.Visible = True
                txtRecurringBill3.Visible = True
                txtRecurringBill4.Visible = True
                txtRecurringBill5.Visible = True
                txtRecurringBill6.Visible = True
                txtRecurringBill7.Visible = True
                txtRecurringBill8.Visible = True
                txtRecurringBill9.Visible = True
                txtRecurringBill10.Visible = True
                txtRecurringBill11.Visible = True
                txtRecurringBill12.Visible = True
                txtRecurringBill13.Visible = True
                txtRecurringBill14.Visible = True
                txtRecurringBill15.Visible = True
                txtBillAmt1.Visible = True
                txtBillAmt2.Visible = True
                txtBillAmt3.Visible = True
                txtBillAmt4.Visible = True
                txtBillAmt5.Visible = True
                txtBillAmt6.Visible = True
                txtBillAmt7.Visible = True
                txtBillAmt8.Visible = True
                txtBillAmt9.Visible = True
                txtBillAmt10.Visible = True
                txtBillAmt11.Visible = True
                txtBillAmt12.Visible = True
                txtBillAmt13.Visible = True
                txtBillAmt14.Visible = True
                txtBillAmt15.Visible = True
                cbxBill1.Visible = True
                cbxBill2.Visible = True
                cbxBill3.Visible = True
                cbxBill4.Visible = True
                cbxBill5.Visible = True
                cbxBill6.Visible = True
                cbxBill7.Visible = True
                cbxBill8.Visible = True
                cbxBill9.Visible = True
                cbxBill10.Visible = True
                cbxBill11.Visible = True
                cbxBill12.Visible = True
                cbxBill13.Visible = True
                cbxBill14.Visible = True
                cbxBill15.Visible = True
                txtRecurringBill1.Text = BillsTable(0, 0)
                txtRecurringBill2.Text = BillsTable(1, 0)
                txtRecurringBill3.Text = BillsTable(2, 0)
                txtRecurringBill4.Text = BillsTable(3, 0)
                txtRecurringBill5.Text = BillsTable(4, 0)
                txtRecurringBill6.Text = BillsTable(5, 0)
                txtRecurringBill7.Text = BillsTable(6, 0)
                txtRecurringBill8.Text = BillsTable(7, 0)
                txtRecurringBill9.Text = BillsTable(8, 0)
                txtRecurringBill10.Text = BillsTable(9, 0)
                txtRecurringBill11.Text = BillsTable(10, 0)
                txtRecurringBill12.Text = BillsTable(11, 0)
                txtRecurringBill13.Text = BillsTable(12, 0)
                txtRecurringBill14.Text = BillsTable(13, 0)
                txtRecurringBill15.Text = BillsTable(14, 0)
                txtBillAmt1.Text = BillsTable(0, 1)
                txtBillAmt2.Text = BillsTable(1, 1)
                txtBillAmt3.Text = BillsTable(2, 1)
                txtBillAmt4.Text = BillsTable(3, 1)
                txtBillAmt5.Text = BillsTable(4, 1)
                txtBillAmt6.Text = BillsTable(5, 1)
                txtBillAmt7.Text = BillsTable(6, 1)
                txtBillAmt8.Text = BillsTable(7, 1)
                txtBillAmt9.Text = BillsTable(8, 1)
                txtBillAmt10.Text = BillsTable(9, 1)
                txtBillAmt11.Text = BillsTable(10, 1)
                txtBillAmt12.Text = BillsTable(11, 1)
                txtBillAmt13.Text = BillsTable(12, 1)
                txtBillAmt14.Text = BillsTable(13, 1)
                txtBillAmt15.Text = BillsTable(14, 1)

            ' Reached when 16 or more bills were read. The message box is shown, and End then
            ' stops the whole application instead of returning to the form.
            Case Else
                MsgBox("Error #2255")
                End

        End Select

    End Sub

    ''' <summary>
    ''' Saves the user's edits in two phases. First it validates every shown row and any new bill,
    ''' exiting with a message on the first failure before touching the database. Then it inserts
    ''' the new bill, deletes the checked rows, updates all the other shown rows, and reloads the
    ''' form.
    ''' </summary>
    Private Sub OKButton8_Click(sender As Object, e As EventArgs) Handles OKButton8.Click

        Dim BillDescription As String
        Dim BillAmount As String
        Dim RecordID As String
        Dim delID As String
        Dim KeepDesc As String
        Dim KeepAmt As String
        Dim KeepID As String
        Dim Die As String
        Dim ValidateResult As String
        Dim SQL As String
        Dim Provider As String
        ' Upper bounds 16 and 5, so 17 by 6 Object cells. Rows 1 to 15 mirror screen rows 1 to 15,
        ' and row 0 holds only placeholders.
        Dim NewTable(16, 5)
        ' Rows 1 to KeepIDX collect the rows that will be updated: column 0 holds the description,
        ' column 1 the amount and column 2 the ID3 key.
        Dim BillsChanged(16, 4)
        ' Positions 1 to DelIDX collect the ID3 keys of the rows checked for deletion.
        Dim Delete(16)
        Dim NewBillDescription As String
        Dim NewBillAmt As String
        Dim NewBillValidation As String
        Dim DelIDX As Integer
        Dim KeepIDX As Integer

        ' These first reads are replaced by trimmed values before validation, so only the later
        ' values reach the database.
        NewBillDescription = txtNewBillDescription.Text
        NewBillAmt = Trim(txtNewBillAmt.Text)

        'Trouble-shooting table
        NewTable(0, 0) = "N/A"
        NewTable(0, 1) = "N/A"
        NewTable(0, 2) = "N/A"
        NewTable(0, 3) = "N/A"
        ' Row 0 of each work table is filled with "N/A" and never read by the loops below, which
        ' all start at 1.
        BillsChanged(0, 0) = "N/A"
        BillsChanged(0, 1) = "N/A"
        BillsChanged(0, 2) = "N/A"
        Delete(0) = "N/A"

        ' Both counters are the index of the last filled entry. They are incremented before each
        ' store, so the first entry goes to position 1.
        DelIDX = 0
        KeepIDX = 0

        ' The snapshot covers all fifteen screen rows, hidden or not. Only rows 1 to BillsIDX are
        ' used later, so text in hidden boxes has no effect.
        NewTable(1, 0) = Trim(txtRecurringBill1.Text)
        NewTable(1, 1) = Trim(txtBillAmt1.Text)
        ' The check box state is stored as a Boolean in an Object cell. Assigning it to a String
        ' later gives "True" or "False".
        NewTable(1, 2) = cbxBill1.Checked
        ' Screen row 1 takes its key from BillsTable row 0, matching the display mapping of the
        ' load handler. For rows beyond the bill count this reads "N/A" or an empty cell, but
        ' those rows are not processed.
        NewTable(1, 3) = BillsTable(0, 2)
        NewTable(2, 0) = Trim(txtRecurringBill2.Text)
        NewTable(2, 1) = Trim(txtBillAmt2.Text)
        NewTable(2, 2) = cbxBill2.Checked
        NewTable(2, 3) = BillsTable(1, 2)
        NewTable(3, 0) = Trim(txtRecurringBill3.Text)
        NewTable(3, 1) = Trim(txtBillAmt3.Text)
        NewTable(3, 2) = cbxBill3.Checked
        NewTable(3, 3) = BillsTable(2, 2)
        NewTable(4, 0) = Trim(txtRecurringBill4.Text)
        NewTable(4, 1) = Trim(txtBillAmt4.Text)
        NewTable(4, 2) = cbxBill4.Checked
        NewTable(4, 3) = BillsTable(3, 2)
        NewTable(5, 0) = Trim(txtRecurringBill5.Text)
        NewTable(5, 1) = Trim(txtBillAmt5.Text)
        NewTable(5, 2) = cbxBill5.Checked
        NewTable(5, 3) = BillsTable(4, 2)
        NewTable(6, 0) = Trim(txtRecurringBill6.Text)
        NewTable(6, 1) = Trim(txtBillAmt6.Text)
        NewTable(6, 2) = cbxBill6.Checked
        NewTable(6, 3) = BillsTable(5, 2)
        NewTable(7, 0) = Trim(txtRecurringBill7.Text)
        NewTable(7, 1) = Trim(txtBillAmt7.Text)
        NewTable(7, 2) = cbxBill7.Checked
        NewTable(7, 3) = BillsTable(6, 2)
        NewTable(8, 0) = Trim(txtRecurringBill8.Text)
        NewTable(8, 1) = Trim(txtBillAmt8.Text)
        NewTable(8, 2) = cbxBill8.Checked
        NewTable(8, 3) = BillsTable(7, 2)
        NewTable(9, 0) = Trim(txtRecurringBill9.Text)
        NewTable(9, 1) = Trim(txtBillAmt9.Text)
        NewTable(9, 2) = cbxBill9.Checked
        NewTable(9, 3) = BillsTable(8, 2)
        NewTable(10, 0) = Trim(txtRecurringBill10.Text)
        NewTable(10, 1) = Trim(txtBillAmt10.Text)
        NewTable(10, 2) = cbxBill10.Checked
        NewTable(10, 3) = BillsTable(9, 2)
        NewTable(11, 0) = Trim(txtRecurringBill11.Text)
        NewTable(11, 1) = Trim(txtBillAmt11.Text)
        NewTable(11, 2) = cbxBill11.Checked
        NewTable(11, 3) = BillsTable(10, 2)
        NewTable(12, 0) = Trim(txtRecurringBill12.Text)
        NewTable(12, 1) = Trim(txtBillAmt12.Text)
        NewTable(12, 2) = cbxBill12.Checked
        NewTable(12, 3) = BillsTable(11, 2)
        NewTable(13, 0) = Trim(txtRecurringBill13.Text)
        NewTable(13, 1) = Trim(txtBillAmt13.Text)
        NewTable(13, 2) = cbxBill13.Checked
        NewTable(13, 3) = BillsTable(12, 2)
        NewTable(14, 0) = Trim(txtRecurringBill14.Text)
        NewTable(14, 1) = Trim(txtBillAmt14.Text)
        NewTable(14, 2) = cbxBill14.Checked
        NewTable(14, 3) = BillsTable(13, 2)
        ' Row 15 takes its key from BillsTable row 14, the last row the load handler can display.
        NewTable(15, 0) = Trim(txtRecurringBill15.Text)
        NewTable(15, 1) = Trim(txtBillAmt15.Text)
        NewTable(15, 2) = cbxBill15.Checked
        NewTable(15, 3) = BillsTable(14, 2)

        Dim idx As Integer
        ' Iterates over exactly the rows that were shown. Example: with BillsIDX = 4, rows 1 to 4
        ' are checked and rows 5 to 15 are ignored.
        For idx = 1 To BillsIDX
            BillDescription = NewTable(idx, 0)
            BillAmount = NewTable(idx, 1)

            ' The Boolean becomes the string "True" or "False" here, which is why the test below
            ' compares with the text "True".
            Die = NewTable(idx, 2)
            RecordID = NewTable(idx, 3)

            ' Validation runs whether or not the row is checked for deletion, so a row marked for
            ' deletion with an invalid description still blocks the whole save.
            ValidateResult = ZFunctions.AllPurposeEdit(BillDescription, 3, 60, "Y", "Y", " !&#$()-_.,/?'") 'last area would be a long list of valid characters.

            ' Leaving here means no statement has run yet. All validation comes before the first
            ' database write, so a rejected save leaves the database as it was.
            If ValidateResult <> "Y" Then
                MsgBox("Invalid Bill description (too short or contains invalid characters)")
                Exit Sub
            End If

            ' Amounts go through the same routine with different arguments. Only the result "Y"
            ' counts as a pass.
            ValidateResult = ZFunctions.AllPurposeEdit(BillAmount, 1, 5, "N", "Y", "")

            If ValidateResult <> "Y" Then
                MsgBox("Invalid Bill Amount")
                Exit Sub
            End If

            ' A checked row is only queued for deletion, and a row is never both deleted and
            ' updated. Example: with rows 2 and 4 checked out of 4, Delete gets two keys and
            ' BillsChanged gets rows 1 and 3.
            If Die = "True" Then 'delete this item
                DelIDX = DelIDX + 1
                Delete(DelIDX) = RecordID

            Else

                ' Every unchecked row is queued for update, whether or not its text changed.
                KeepIDX = KeepIDX + 1
                BillsChanged(KeepIDX, 0) = BillDescription
                BillsChanged(KeepIDX, 1) = BillAmount
                BillsChanged(KeepIDX, 2) = RecordID

            End If

        Next idx

        'Now we want to edit the New Bill data
        NewBillDescription = Trim(txtNewBillDescription.Text)
        NewBillAmt = Trim(txtNewBillAmt.Text) 'Since I didn't do trim during the initial load, I'm going to trim everything now during the update.

        ' A new bill is skipped only when both boxes are empty after trimming. If either has text,
        ' both must pass validation, so a description without an amount is rejected.
        If Len(NewBillDescription) < 1 And Len(NewBillAmt) < 1 Then
            NewBillValidation = "N"
        Else


            ' Same rules as for the existing rows, so a new bill meets the same description and
            ' amount checks as the bills already saved.
            ValidateResult = ZFunctions.AllPurposeEdit(NewBillDescription, 3, 60, "Y", "Y", " !&#$()-_.,/?'") 'last area would be a long list of valid characters.

            If ValidateResult <> "Y" Then
                MsgBox("Invalid Bill Description (too short or contains invalid characters)")
                Exit Sub
            End If

            ValidateResult = ZFunctions.AllPurposeEdit(NewBillAmt, 1, 5, "N", "Y", "")

            If ValidateResult <> "Y" Then
                MsgBox("Invalid Bill Amount")
                Exit Sub
            End If

            ' "Y" marks that a new bill passed validation and should be inserted below. "N" means
            ' nothing was entered.
            NewBillValidation = "Y"

        End If


        ' One connection string is built here and reused: each statement below opens and closes
        ' its own connection.
        Provider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mainform.GlobalDatabaseUNCName

        'First, add the NEW BILL if one exists

        If NewBillValidation = "Y" Then


            ' The insert comes before the deletes and updates. Those target only ID3 keys captured
            ' at load time, so the new row cannot be matched by them.
            Dim cn2 As New OleDb.OleDbConnection(Provider)
            cn2.Open()
            ' The user name is bound to the ? placeholder. The description is placed inside the
            ' SQL literal with each single quote doubled, so "Mom's rent" is stored as typed. The
            ' amount goes in as a quoted text literal. ID3 is not supplied.
            SQL = "INSERT INTO Bills (UserName, ExpenseDescription, ExpenseAmt) VALUES (?, " & "'" & Replace(NewBillDescription, "'", "''") & "', " & "'" & NewBillAmt & "')"

            Dim cmd2 As New OleDb.OleDbCommand(SQL, cn2)
            ' This is the only parameter in the statement, so it binds to the single ? by
            ' position.
            cmd2.Parameters.AddWithValue("@UserName", mainform.GlobalSelectedUserName)
            ' Finally closes the connection even if the insert throws. The exception still leaves
            ' the handler, and the deletes and updates below do not run.
            Try
                cmd2.ExecuteNonQuery()
            Finally
                cn2.Close()
            End Try

        End If

        ' One DELETE per checked row, each on its own connection. Each statement takes effect on
        ' its own, so a failure part way leaves the earlier deletes applied.
        For idx = 1 To DelIDX
            Dim cn6 As New OleDb.OleDbConnection(Provider)
            cn6.Open()
            ' The stored key text goes through CInt, and the result is kept as text for
            ' concatenation. Example: a key of "42" yields the condition ID3 = 42.
            delID = CInt(Delete(idx))
            SQL = "DELETE * FROM Bills where (ID3 = " & delID & ")"
            Dim cmd6 As New OleDb.OleDbCommand(SQL, cn6)
            Try
                cmd6.ExecuteNonQuery()
            Finally
                cn6.Close()
            End Try

        Next idx


        ' Rewrites description and amount for every kept row, using the trimmed values that were
        ' validated above.
        For idx = 1 To KeepIDX

            Dim cn7 As New OleDb.OleDbConnection(Provider)
            cn7.Open()
            KeepDesc = BillsChanged(idx, 0)
            KeepAmt = BillsChanged(idx, 1)
            KeepID = BillsChanged(idx, 2)

            ' The same quote doubling as the insert applies to the description. The key passes
            ' through CInt, so a non-numeric key raises an error here and no SQL runs for that
            ' row.
            SQL = "UPDATE Bills SET ExpenseDescription = '" & Replace(KeepDesc, "'", "''") & "', " & "ExpenseAmt = '" & KeepAmt & "'" & " where (ID3 = " & CInt(KeepID) & ")"
            Dim cmd7 As New OleDb.OleDbCommand(SQL, cn7)
            Try
                cmd7.ExecuteNonQuery()
            Finally
                cn7.Close()
            End Try

        Next idx

        ' Removing every control and running the designer setup again gives fresh, empty controls
        ' with their event handlers attached. The load handler then fills them from the database,
        ' so the screen shows the saved state.
        Me.Controls.Clear()
        InitializeComponent()
        ' The load handler is called directly, with the event arguments passed as the sender. It
        ' ignores both parameters, so only its re-read of the database matters.
        ConfigBills_Load(e, e)


    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub lblNorecords_Click(sender As Object, e As EventArgs) Handles lblNorecords.Click

    End Sub
End Class
