Imports System.Threading

''' <summary>
''' Test helpers: every test body runs on one UI thread (so the program's default form instances
''' are shared), message boxes are answered and recorded, and rows go straight to the database.
''' </summary>
Public Module Ui
    Private uiThread As Thread
    Private queue As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private watcher As System.Windows.Forms.Timer

    ''' <summary>The texts of the message boxes shown since the last Reset.</summary>
    Public Messages As New List(Of String)
    ''' <summary>Button to press on the next message boxes ("OK", "Yes", "No", ...).</summary>
    Public Answer As String = "OK"

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(ByVal action As Action)
        SyncLock queue
            If uiThread Is Nothing Then
                uiThread = New Thread(AddressOf Pump)
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.IsBackground = True
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        queue.Add(Sub()
                      Try
                          Messages.Clear()
                          Answer = "OK"
                          action()
                      Catch ex As Exception
                          failure = ex
                      Finally
                          done.Set()
                      End Try
                  End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("UI action did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub Pump()
        watcher = New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watcher.Tick, AddressOf CloseMessageBoxes
        watcher.Start()
        For Each job In queue.GetConsumingEnumerable()
            job()
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Lets pending window messages (loads, paints, timers) run.</summary>
    Public Sub DoEvents()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            Dim buttons = AllControls(f).OfType(Of Button)().ToList()
            Dim pick = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer)
            If pick Is Nothing Then pick = buttons.FirstOrDefault()
            If pick IsNot Nothing Then pick.PerformClick() Else f.Close()
        Next
    End Sub

    ''' <summary>Raises a control's event as the user would, through its protected On... method,
    ''' e.g. Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(0, 1)).</summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        Dim m = target.GetType().GetMethods(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).
            First(Function(x) x.Name = method AndAlso x.GetParameters().Length = 1 AndAlso x.GetParameters()(0).ParameterType.IsInstanceOfType(args))
        m.Invoke(target, New Object() {args})
    End Sub

    ''' <summary>Clicks a grid cell: makes it current, then raises CellClick.</summary>
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        grid.CurrentCell = grid.Item(column, row)
        Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(column, row))
    End Sub

    ''' <summary>A control of the form by its Name, for controls the form keeps Private.</summary>
    Public Function Find(Of T As Control)(ByVal form As Control, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function

    Public Function Connect() As MySqlConnection
        Dim con As New MySqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString)
        con.Open()
        Return con
    End Function

    ''' <summary>Runs SQL with @p0, @p1 ... taken from args.</summary>
    Public Function Exec(ByVal sql As String, ParamArray args() As Object) As Integer
        Return CInt(Run(sql, args, Function(cmd) cmd.ExecuteNonQuery()))
    End Function

    Public Function Scalar(ByVal sql As String, ParamArray args() As Object) As Object
        Return Run(sql, args, Function(cmd) cmd.ExecuteScalar())
    End Function

    Private Function Run(ByVal sql As String, ByVal args() As Object, ByVal execute As Func(Of MySqlCommand, Object)) As Object
        Using con = Connect(), cmd As New MySqlCommand(sql, con)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return execute(cmd)
        End Using
    End Function

    ''' <summary>Empties the named tables.</summary>
    Public Sub Clean(ParamArray tables() As String)
        For Each t In tables
            Exec("delete from `" & t & "`")
        Next
    End Sub

    ''' <summary>Logs in as the given user through the login window, as the program starts.</summary>
    Public Sub LoginAs(ByVal user As String, ByVal password As String)
        Dim form = My.Forms.Login
        form.Show()
        form.TextBox1.Text = user
        form.TextBox2.Text = password
        form.Button1.PerformClick()
        DoEvents()
    End Sub
End Module
