Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: FreshForms>

''' <summary>Each test starts with new default instances of the program's forms.</summary>
<AttributeUsage(AttributeTargets.Assembly)>
Public Class FreshFormsAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub Before(methodUnderTest As Reflection.MethodInfo)
        Ui.Pump(100)
        Ui.ForgetPostError()
        Ui.Run(Sub()
                   Dim forms = BrabeDex.My.MyProject.Forms
                   For Each p In forms.GetType().GetProperties().Where(Function(x) GetType(Form).IsAssignableFrom(x.PropertyType))
                       Dim f = forms.GetType().GetField("m_" & p.Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
                       If f IsNot Nothing AndAlso f.GetValue(forms) IsNot Nothing Then p.SetValue(forms, Nothing)
                   Next
               End Sub)
    End Sub
End Class

''' <summary>
''' Runs the program's forms on one UI thread with a message loop, answers the message boxes they open,
''' and starts the SQL Server stand-in on a fresh database file for the whole test run.
''' </summary>
Public Module Ui
    Public ReadOnly Root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(Ui).Assembly.Location), "..", "..", "..", ".."))
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answers As New Queue(Of DialogResult)
    Private ReadOnly Seen As New HashSet(Of Form)
    Private uiContext As SynchronizationContext
    Private server As Process
    Public ReadOnly ConnectionString As String

    Sub New()
        Dim port As Integer = CInt(If(Environment.GetEnvironmentVariable("BRABEDEX_TEST_PORT"), "14330"))
        Dim exe As String = If(Environment.GetEnvironmentVariable("BRABEDEX_SQLSERVER"), Path.Combine(Root, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe"))
        Dim db As String = Path.Combine(Path.GetTempPath(), "brabedex-test-" & Guid.NewGuid().ToString("N") & ".db")
        server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" {2}", exe, db, port)) With {.UseShellExecute = False})
        BrabeDex.My.MySettings.Default("BriraVex14ConnectionString") = BrabeDex.My.MySettings.Default.BriraVex14ConnectionString.Replace(",1433;", "," & port & ";")
        BrabeDex.My.MySettings.Default("TalreTroConnectionString") = BrabeDex.My.MySettings.Default.BriraVex14ConnectionString
        ConnectionString = BrabeDex.My.MySettings.Default.BriraVex14ConnectionString
        For i As Integer = 1 To 100
            Try
                Using c As New SqlConnection(ConnectionString)
                    c.Open()
                End Using
                Exit For
            Catch ex As SqlException
                Thread.Sleep(100)
            End Try
        Next
        ' The UI thread touches nothing of this module until its initializer has finished.
        Dim ready As New ManualResetEventSlim()
        Dim context As SynchronizationContext = Nothing
        Dim t As New Thread(Sub()
                                Application.EnableVisualStyles()
                                context = New WindowsFormsSynchronizationContext()
                                SynchronizationContext.SetSynchronizationContext(context)
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.Wait()
        uiContext = context
        context.Send(Sub()
                         Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                         AddHandler timer.Tick, AddressOf AnswerMessageBoxes
                         timer.Start()
                     End Sub, Nothing)
        AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf Shutdown
    End Sub

    ' Disposes the forms on their own thread, dialogs closed earlier too (Mono's finalizers can't), and stops the server.
    Private Sub Shutdown(sender As Object, e As EventArgs)
        Try
            Run(Sub()
                    For Each f In Application.OpenForms.Cast(Of Form)().Concat(Seen).ToList()
                        f.Dispose()
                    Next
                End Sub)
        Finally
            If Not server.HasExited Then server.Kill()
        End Try
    End Sub

    ''' <summary>Runs an action on the UI thread and waits for it; its exception fails the test.</summary>
    Public Sub Run(action As Action)
        WaitForClosedDialogs()
        Dim err As Exception = Nothing
        uiContext.Send(Sub()
                           Try
                               action()
                           Catch ex As Exception
                               err = ex
                           End Try
                       End Sub, Nothing)
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Public Function Run(Of T)(f As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = f())
        Return result
    End Function

    ''' <summary>Starts an action on the UI thread without waiting, for one that opens a modal dialog.</summary>
    Public Sub Post(action As Action)
        WaitForClosedDialogs()
        uiContext.Post(Sub()
                           Try
                               action()
                           Catch ex As Exception
                               postError = ex
                           End Try
                       End Sub, Nothing)
    End Sub
    Private postError As Exception

    ' A dialog closed by the last step is hidden but its ShowDialog, and the posted action that opened it, have not
    ' returned yet: wait for that first, or the next action may close a form that the posted one still uses.
    Private Sub WaitForClosedDialogs()
        For i As Integer = 1 To 100
            Dim waiting As Boolean
            uiContext.Send(Sub() waiting = Application.OpenForms.Cast(Of Form)().Concat(Seen).Any(Function(f) Not f.IsDisposed AndAlso f.Modal AndAlso Not f.Visible), Nothing)
            If Not waiting Then Exit For
            Thread.Sleep(50)
        Next
    End Sub

    ''' <summary>A posted action of an earlier test that failed after that test ended (its form closed under it).</summary>
    Public Sub ForgetPostError()
        postError = Nothing
    End Sub

    ''' <summary>Waits until a form of the type is visible, and returns the newest.</summary>
    Public Function WaitFor(Of T As Form)() As T
        For i As Integer = 1 To 300
            Dim err = Threading.Interlocked.Exchange(postError, Nothing)
            If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
            Dim f = Run(Function() Application.OpenForms.OfType(Of T)().LastOrDefault(Function(x) x.Visible AndAlso Not x.IsDisposed))
            If f IsNot Nothing Then
                Run(Sub() Seen.Add(f))
                Return f
            End If
            Threading.Thread.Sleep(100)
        Next
        Throw New TimeoutException(GetType(T).Name & " did not open. Messages: " & String.Join(" | ", TakeMessages()))
    End Function

    ''' <summary>Queues the answers for the next message boxes; unqueued ones are answered Yes or OK.</summary>
    Public Sub Answer(ParamArray results As DialogResult())
        SyncLock Answers
            For Each r In results
                Answers.Enqueue(r)
            Next
        End SyncLock
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Seen.Add(f)
            If Not f.GetType().Name.Contains("MessageBox") OrElse Not f.Visible Then Continue For
            Dim wanted As DialogResult = DialogResult.None
            SyncLock Answers
                If Answers.Count > 0 Then wanted = Answers.Dequeue()
            End SyncLock
            SyncLock Messages
                Messages.Add(MessageText(f))
            End SyncLock
            Dim buttons = AllControls(f).OfType(Of Button)().ToList()
            Dim b = buttons.FirstOrDefault(Function(x) x.Text.Replace("&", "") = wanted.ToString())
            If b Is Nothing Then b = buttons.First()
            b.PerformClick()
        Next
    End Sub

    Private Function MessageText(f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Return If(fi Is Nothing, f.Text, CStr(fi.GetValue(f)))
    End Function

    ''' <summary>Raises a protected On... event method (OnClick, OnDoubleClick, OnKeyPress) as a user would.</summary>
    Public Sub Raise(c As Object, Optional method As String = "OnClick", Optional e As EventArgs = Nothing)
        e = If(e, EventArgs.Empty)
        c.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Public Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>The message box texts seen since the last call.</summary>
    Public Function TakeMessages() As List(Of String)
        SyncLock Messages
            Dim l As New List(Of String)(Messages)
            Messages.Clear()
            Return l
        End SyncLock
    End Function

    ''' <summary>Lets the UI thread work for a while (timers, modal loops).</summary>
    Public Sub Pump(Optional ms As Integer = 300)
        Thread.Sleep(ms)
        Run(Sub() Application.DoEvents())
    End Sub
End Module

''' <summary>Reads and writes the test database directly.</summary>
Public Module Db
    Public Function Query(sql As String, ParamArray args As Object()) As DataTable
        Using c As New SqlConnection(Ui.ConnectionString)
            Dim da As New SqlDataAdapter(sql, c)
            For i As Integer = 0 To args.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Dim dt As New DataTable
            da.Fill(dt)
            Return dt
        End Using
    End Function

    Public Sub Exec(sql As String, ParamArray args As Object())
        Using c As New SqlConnection(Ui.ConnectionString)
            c.Open()
            Dim cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Clear(ParamArray tables As String())
        For Each t In tables
            Exec("Delete From " & t)
        Next
    End Sub
End Module
