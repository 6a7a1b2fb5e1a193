<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the program's forms for the tests on one UI thread (the program's My.Forms default instances
' are per thread) and answers its message boxes and file dialogs as a user would.
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Public ReadOnly FileAnswers As New Queue(Of String)
    Public Folder As String

    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Handled As New HashSet(Of Form)
    Private ReadOnly Opened As New Dictionary(Of Form, DateTime)
    Private ReadOnly Errors As New List(Of Exception)
    Private UiThread As Threading.Thread

    Public Sub Run(ByVal action As Action)
        SyncLock Work
            If UiThread Is Nothing Then
                UiThread = New Threading.Thread(AddressOf Pumping) With {.IsBackground = True}
                UiThread.SetApartmentState(Threading.ApartmentState.STA)
                UiThread.Start()
            End If
        End SyncLock
        Dim err As Exception = Nothing
        Dim done As New Threading.ManualResetEvent(False)
        Work.Add(Sub()
                     Errors.Clear()
                     Try
                         action()
                     Catch ex As Exception
                         err = ex
                     End Try
                     If err Is Nothing AndAlso Errors.Count > 0 Then err = Errors(0)
                     done.Set()
                 End Sub)
        If Not done.WaitOne(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The form is still busy: " & String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Text)))
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    Private Sub Pumping()
        Dim watcher As New Timer With {.Interval = 100}
        AddHandler watcher.Tick, AddressOf Answer
        ' An exception in an event handler fails the test instead of opening the exception dialog.
        AddHandler Application.ThreadException, Sub(sender, e) Errors.Add(e.Exception)
        watcher.Start()
        For Each a In Work.GetConsumingEnumerable()
            a()
        Next
    End Sub

    ' Every open message box or file dialog gets its answer; this runs again inside the nested
    ' loop of a dialog that an answer opens (an overwrite prompt, say).
    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Handled.Contains(f) Then Continue For
            ' Mono's file dialog draws thumbnails of the pictures in its folder on a thread that
            ' waits for this one; closed before they are drawn, both hang. So it is answered once
            ' it has been open for half a second.
            If Not Opened.ContainsKey(f) Then Opened(f) = DateTime.Now
            If f.GetType().Name = "DialogForm" AndAlso DateTime.Now < Opened(f).AddMilliseconds(500) Then Continue For
            Handled.Add(f)
            AddHandler f.VisibleChanged, AddressOf Forget
            Select Case f.GetType().Name
                Case "MessageBoxForm"
                    Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                    Dim wanted = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
                    Dim buttons = f.Controls.OfType(Of Button)().ToList()
                    ' Mono's message box buttons carry their answer only in their text; a box with no
                    ' OK button gets its first one (Yes).
                    Dim b = buttons.FirstOrDefault(Function(x) x.Text = wanted.ToString())
                    If b Is Nothing Then b = buttons.First()
                    b.PerformClick()
                Case "DialogForm"
                    If FileAnswers.Count > 0 Then
                        f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = FileAnswers.Dequeue()
                        ClickButton(f, "Save", "Open")
                    Else
                        ClickButton(f, "Cancel")
                    End If
            End Select
        Next
    End Sub

    ' Mono shows a file dialog's one form again each time it is opened: once hidden, it waits for
    ' its next answer.
    Private Sub Forget(ByVal sender As Object, ByVal e As EventArgs)
        Dim f = CType(sender, Form)
        If f.Visible Then Return
        RemoveHandler f.VisibleChanged, AddressOf Forget
        Handled.Remove(f)
        Opened.Remove(f)
    End Sub

    Private Sub ClickButton(ByVal f As Form, ByVal ParamArray texts() As String)
        f.Controls.OfType(Of Button)().First(Function(b) texts.Contains(b.Text.Replace("&", ""))).PerformClick()
    End Sub

    ' Closes what an earlier test left open, resets the settings, gives the program a fresh working
    ' folder and a fresh copy of the empty database, starts it, and runs the trial as a user would.
    Public Function StartProgram() As FastQuizSCAN.InsertForm
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Messages.Clear()
        Answers.Clear()
        FileAnswers.Clear()
        Handled.Clear()
        Opened.Clear()
        FastQuizSCAN.My.MySettings.Default.Reset()
        Folder = Path.Combine(Path.GetTempPath(), "fqs-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        File.Copy(EmptyDatabase(), Path.Combine(Folder, "MyDatabase_2.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Dim activation = FastQuizSCAN.My.MyProject.Forms.ActivationForm
        activation.Show()
        activation.btnTrial.PerformClick()
        Pump()
        Return FastQuizSCAN.My.MyProject.Forms.InsertForm
    End Function

    ' The empty database that the build makes beside the program.
    Private Function EmptyDatabase() As String
        Dim dir = Path.GetDirectoryName(New Uri(GetType(FastQuizSCAN.InsertForm).Assembly.CodeBase).LocalPath)
        Do Until File.Exists(Path.Combine(dir, "src", "FastQuizSCAN.vbproj"))
            If File.Exists(Path.Combine(dir, "MyDatabase_2.sdf")) Then Return Path.Combine(dir, "MyDatabase_2.sdf")
            dir = Path.GetDirectoryName(dir)
        Loop
        Return Path.Combine(dir, "src", "bin", "Debug", "net48", "MyDatabase_2.sdf")
    End Function

    Public Sub Pump(Optional ByVal ms As Integer = 50)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub

    ' A mouse click: the button takes the focus (the box left behind validates; under Mono a box
    ' hands its text to its row only when it loses the focus), then clicks; a box that refuses to
    ' let the focus go takes the click away, as it does under Mono.
    Public Sub Click(ByVal button As Button)
        button.FindForm().ActiveControl = button
        If button.FindForm().ActiveControl Is button Then button.PerformClick()
    End Sub

    ' Fills each box in turn, as a user moving through them: text into a text box, a tick into a
    ' check box.
    Public Sub Fill(ByVal ParamArray pairs() As Object)
        For i = 0 To pairs.Length - 1 Step 2
            Dim c = CType(pairs(i), Control)
            c.FindForm().ActiveControl = c
            If TypeOf c Is CheckBox Then
                CType(c, CheckBox).Checked = CBool(pairs(i + 1))
            Else
                c.Text = CStr(pairs(i + 1))
            End If
        Next
    End Sub

    Public Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Public Function Db(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Folder, "MyDatabase_2.sdf"))
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, con)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Dim table As New DataTable
                con.Open()
                table.Load(cmd.ExecuteReader())
                Return table
            End Using
        End Using
    End Function
End Module
