Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' Drives the program's own forms: each test runs on a UI thread of its own (My.Forms' default
''' instances are per thread) in a temporary working directory holding a fresh VBBudget.mdb, and
''' MsgBox dialogs are answered and recorded. Paths that reach End run in a child process.
''' </summary>
Public Module Ui

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answers As New Queue(Of DialogResult)
    Private LastBox As Form

    ' The program's default form instances (My.Forms).
    Friend ReadOnly Property App As MyBudgets.My.MyProject.MyForms
        Get
            Return MyBudgets.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A temporary working directory with a fresh database made from VBBudget.sql.</summary>
    Public Function NewDatabase(Optional withDatabase As Boolean = True) As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "mybudgets-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        If withDatabase Then
            Using con As New SqliteConnection("Data Source=" & Path.Combine(dir, "VBBudget.mdb"))
                con.Open()
                Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VBBudget.sql")), con)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
        Directory.SetCurrentDirectory(dir)
        Return dir
    End Function

    ''' <summary>Runs SQL on the working directory's database and returns the rows, columns joined by "|".</summary>
    Public Function Sql(query As String, ParamArray values() As Object) As List(Of String)
        Dim rows As New List(Of String)
        Using con As New SqliteConnection("Data Source=" & Path.Combine(Directory.GetCurrentDirectory(), "VBBudget.mdb"))
            con.Open()
            Using cmd As New SqliteCommand(query, con)
                For Each value In values
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
                Next
                Using reader = cmd.ExecuteReader()
                    While reader.Read()
                        rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString())))
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>Queues the answers to the next MsgBox dialogs; an unqueued dialog gets OK.</summary>
    Public Sub Answer(ParamArray results() As DialogResult)
        For Each result In results
            Answers.Enqueue(result)
        Next
    End Sub

    ''' <summary>Runs a test's body on a new UI thread, with the MsgBox watcher, then disposes every form.</summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Dim watcher As New Timer With {.Interval = 50}
                AddHandler watcher.Tick, AddressOf AnswerBox
                watcher.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    watcher.Dispose()
                    DisposeForms()
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Mono shows MsgBox as a MessageBox+MessageBoxForm and runs a modal loop in which this timer ticks.
    Private Sub AnswerBox(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" AndAlso box IsNot LastBox Then
                LastBox = box
                Dim text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                Messages.Add(text)
                File.AppendAllText("msgbox.log", text & vbLf)
                box.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>Starts the program's main window on the working directory's database.</summary>
    Public Function Start() As mainform
        Messages.Clear()
        Answers.Clear()
        ' A new process starts with mainform's Shared fields at their defaults.
        For Each field In GetType(mainform).GetFields(BindingFlags.Public Or BindingFlags.Static)
            If field.FieldType.IsArray Then
                Dim old = CType(field.GetValue(Nothing), Array)
                field.SetValue(Nothing, Array.CreateInstance(field.FieldType.GetElementType(),
                    Enumerable.Range(0, old.Rank).Select(Function(d) old.GetLength(d)).ToArray()))
            Else
                field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
            End If
        Next
        App.mainform.Show()
        Return App.mainform
    End Function

    ''' <summary>Closes every form and starts the main window again, as the next start of the program.</summary>
    Public Function Restart() As mainform
        DisposeForms()
        Return Start()
    End Function

    Private Sub DisposeForms()
        For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Dispose()
        Next
    End Sub

    ''' <summary>Configures a user through a main window user button and NewUser.</summary>
    Public Sub AddUser(userButton As Button, name As String, Optional password As String = "", Optional confirm As String = Nothing)
        Click(userButton)
        App.NewUser.txtUserName.Text = name
        App.NewUser.txtUserPassword.Text = password
        App.NewUser.txtUserPswdConfirm.Text = If(confirm, password)
        Click(App.NewUser.FirstUserOKButton)
    End Sub

    ''' <summary>Starts the program with a first user, Alice, and signs her in: BudgetMenu is shown.</summary>
    Public Function SignIn() As BudgetMenu
        AddUser(Start().FirstUserButton, "Alice")
        Click(App.mainform.FirstUserButton)
        Return App.BudgetMenu
    End Function

    ''' <summary>From BudgetMenu, saves the signed-in user's pay periods through ConfigForm and PayPeriods.</summary>
    Public Sub SetPayPeriods(ParamArray descriptions() As String)
        Click(App.BudgetMenu.ConfigButton)
        Click(App.ConfigForm.Config1Button)
        Dim boxes = {App.PayPeriods.txtPayPeriod1, App.PayPeriods.txtPayPeriod2, App.PayPeriods.txtPayPeriod3, App.PayPeriods.txtPayPeriod4,
                     App.PayPeriods.txtPayPeriod5, App.PayPeriods.txtPayPeriod6, App.PayPeriods.txtPayPeriod7}
        For i = 0 To 6
            boxes(i).Text = If(i < descriptions.Length, descriptions(i), "")
        Next
        Click(App.PayPeriods.PayPeriodsButton)
    End Sub

    ''' <summary>Clicks a button as a user would.</summary>
    Public Sub Click(button As Button)
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs a scenario (a Shared Sub of this assembly, "Class.Method") in a child process in the
    ''' working directory, for paths that reach End; returns the child's exit code.
    ''' </summary>
    Public Function RunChild(scenario As String) As Integer
        Dim info As New ProcessStartInfo("mono", """" & Assembly.GetExecutingAssembly().Location & """ " & scenario) With {
            .UseShellExecute = False, .WorkingDirectory = Directory.GetCurrentDirectory()}
        Using child = Process.Start(info)
            If Not child.WaitForExit(60000) Then child.Kill() : Throw New TimeoutException(scenario)
            Return child.ExitCode
        End Using
    End Function

    ''' <summary>The messages that a child process recorded.</summary>
    Public Function ChildMessages() As String()
        Return If(File.Exists("msgbox.log"), File.ReadAllLines("msgbox.log"), New String() {})
    End Function

    ' The child process's entry: runs the named scenario on a UI thread; End ends the process.
    Public Sub Main(args As String())
        Dim name = args(0).Split("."c)
        Dim scenario = Assembly.GetExecutingAssembly().GetType("MyBudgets.Tests." & name(0)).GetMethod(name(1))
        Run(Sub() scenario.Invoke(Nothing, Nothing))
        Environment.Exit(99)
    End Sub

End Module
