Imports Mono.Data.Sqlite

' The tests share the database, \iPocket and the display, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts each test on a new day: iPocket.sdf beside iPocket.exe made from the schema and the sample
''' office data, a clean \iPocket holding forms.txt, and the FTP client stand-in in \iFTPClient. The
''' program then runs on a thread of its own, so its default forms are new, and its message and input
''' boxes are answered from Answers, their texts kept in Messages.
''' </summary>
Public Module Harness
    Public ReadOnly Answers As New Queue(Of String)
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Seen As New Dictionary(Of Form, Date)

    Public Sub Answer(ParamArray answersInOrder() As String)
        For Each a As String In answersInOrder
            Answers.Enqueue(a)
        Next
    End Sub

    Public Sub RunDay(ByVal test As Action)
        Dim here As String = AppDomain.CurrentDomain.BaseDirectory
        Dim db As String = Path.Combine(here, "iPocket.sdf")
        File.Delete(db)
        Using connection As New SqliteConnection("Data Source=" & db & ";Version=3")
            connection.Open()
            Using command As New SqliteCommand(File.ReadAllText(Path.Combine(here, "iPocket.sql")) & File.ReadAllText(Path.Combine(here, "office.sql")), connection)
                command.ExecuteNonQuery()
            End Using
        End Using
        For Each folder As String In {"/iPocket", "/iFTPClient"}
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
            Directory.CreateDirectory(folder)
        Next
        File.Copy(Path.Combine(here, "forms.txt"), "/iPocket/forms.txt")
        File.Copy(Path.Combine(here, "iFTPClient.exe"), "/iFTPClient/iFTPClient.exe")
        RunProgram(test)
    End Sub

    ''' <summary>Runs the program on a thread of its own, with new default forms, as after a restart.</summary>
    Public Sub RunProgram(ByVal test As Action)
        Answers.Clear()
        Messages.Clear()
        Seen.Clear()
        Dim failure As Exception = Nothing
        ' An exception that a window event lets through fails the test.
        Dim unhandled As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = If(failure, e.Exception)
        AddHandler Application.ThreadException, unhandled
        Dim ui As New Threading.Thread(
            Sub()
                Dim answering As New Timer() With {.Interval = 50}
                AddHandler answering.Tick, AddressOf AnswerDialogs
                answering.Start()
                Try
                    test()
                Catch ex As Exception
                    failure = ex
                End Try
                answering.Stop()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    f.Dispose()
                Next
            End Sub)
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        ui.Join()
        RemoveHandler Application.ThreadException, unhandled
        If failure IsNot Nothing Then Throw New Exception(failure.Message & " (messages: " & String.Join(" | ", Messages) & ")", failure)
    End Sub

    ''' <summary>Lets the program handle its pending window events.</summary>
    Public Sub Pump()
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(30)
        Next
    End Sub

    ''' <summary>A user's tap on a control: raises its Click event.</summary>
    Public Sub Tap(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Pump()
    End Sub

    ''' <summary>
    ''' A user's tap on a grid's cell: the mouse's press and release go to the window under it, which
    ''' is the cell's editor where one shows over the cell.
    ''' </summary>
    Public Sub TapCell(ByVal grid As DataGrid, ByVal rowNumber As Integer, ByVal columnNumber As Integer)
        Dim cell As Rectangle = grid.GetCellBounds(rowNumber, columnNumber)
        Dim point As New Point(cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2)
        Dim target As Control = If(grid.GetChildAtPoint(point, GetChildAtPointSkip.Invisible), grid)
        point = target.PointToClient(grid.PointToScreen(point))
        For Each button As Integer In {&H201, &H202}
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {Message.Create(target.Handle, button, IntPtr.Zero, New IntPtr(point.Y << 16 Or point.X))})
        Next
        Pump()
    End Sub

    ''' <summary>Typing into a text box.</summary>
    Public Sub Type(ByVal box As Control, ByVal text As String)
        box.Text = text
        Pump()
    End Sub

    ''' <summary>Keys typed on the keyboard: they reach the focused control of the active window.</summary>
    Public Sub Press(ByVal keys As String)
        SendKeys.SendWait(keys)
        Pump()
    End Sub

    ''' <summary>Runs a query on iPocket.sdf and gives its first row's values.</summary>
    Public Function Row(ByVal sql As String) As Object()
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "iPocket.sdf") & ";Version=3")
            connection.Open()
            Using reader As SqliteDataReader = New SqliteCommand(sql, connection).ExecuteReader()
                If Not reader.Read() Then Return Nothing
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                Return values
            End Using
        End Using
    End Function

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        ' A box is answered after a user's moment to read it, when the window manager has activated it.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not Seen.ContainsKey(f) Then Seen(f) = Now
            If Now - Seen(f) < TimeSpan.FromMilliseconds(500) Then Continue For
            Dim text As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim buttons As List(Of Button) = f.Controls.OfType(Of Button).ToList()
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                Dim wanted As String = If(buttons.Count = 1, "OK", If(Answers.Count > 0, Answers.Dequeue(), "No"))
                buttons.First(Function(b) b.Text = wanted).PerformClick()
            ElseIf f.GetType() Is GetType(Form) AndAlso buttons.Any(Function(b) b.Text = "OK") Then
                Messages.Add(f.Controls.OfType(Of Label).First().Text)
                f.Controls.OfType(Of TextBox).First().Text = If(Answers.Count > 0, Answers.Dequeue(), "")
                buttons.First(Function(b) b.Text = "OK").PerformClick()
            End If
        Next
    End Sub
End Module
