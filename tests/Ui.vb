Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one Windows Forms thread, as the program runs, answers the message boxes
''' that the forms show and keeps their texts, and reaches the forms' own members and database.
''' </summary>
Public Module Ui
    Public ReadOnly Boxes As New List(Of String)
    Private ReadOnly host As Control = StartHost()
    Private Const Flags As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance

    Private Function StartHost() As Control
        For Each f In IO.Directory.GetFiles(Application.StartupPath, "smartagents.mdb*")
            IO.File.Delete(f)
        Next
        ' The program's own ClassCon makes the database file from its schema.
        Dim con = New smartagents.ClassCon().con
        con.Open()
        con.Close()
        Dim made As Control = Nothing
        Dim failure As Exception = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     ' Without a display the thread ends here, and every test fails at once.
                                     Try
                                         made = New Control()
                                         made.CreateControl()
                                     Catch ex As Exception
                                         failure = ex
                                         ready.Set()
                                         Return
                                     End Try
                                     Dim closer As New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                     AddHandler closer.Tick, AddressOf CloseBoxes
                                     ' The runner's end aborts this thread; without a handler, Windows Forms would
                                     ' then close the main window, whose FormClosing ends the process.
                                     AddHandler Application.ThreadException, Sub(s, e) Return
                                     ready.Set()
                                     ' A message for a window already gone can throw from the loop itself.
                                     Do
                                         Try
                                             Application.Run()
                                             Exit Do
                                         Catch ex As ArgumentException
                                         End Try
                                     Loop
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
        If failure IsNot Nothing Then Throw failure
        Return made
    End Function

    Private Sub CloseBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Boxes.Add(box.GetType().GetField("msgbox_text", Flags).GetValue(box))
            box.Close()
        Next
    End Sub

    ''' <summary>
    ''' Runs a test's body on the forms' thread, on an emptied database, with no message seen yet.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            Boxes.Clear()
                            For Each table In Rows("select name from sqlite_master where type='table' and name<>'Foot'")
                                Exec("delete from [" & table(0) & "]")
                            Next
                            Exec("update Foot set Footer=''")
                            body()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' A control or other member of a form, found by its name.
    ''' </summary>
    Public Function Part(ByVal owner As Object, ByVal name As String) As Object
        Dim prop = owner.GetType().GetProperty(name, Flags)
        If prop IsNot Nothing Then Return prop.GetValue(owner)
        Return owner.GetType().GetField(name, Flags).GetValue(owner)
    End Function

    ''' <summary>
    ''' Calls a form's own method, e.g. a timer's Tick handler.
    ''' </summary>
    Public Sub Invoke(ByVal owner As Object, ByVal name As String, ByVal ParamArray args() As Object)
        Try
            owner.GetType().GetMethod(name, Flags).Invoke(owner, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    Public Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' The main window as the program opens it, through frmSplash's last tick with an agent on
    ''' record; the program shows no other.
    ''' </summary>
    Public Function MainWindow() As smartagents.frmMain
        If Shown(Of smartagents.frmMain)() Is Nothing Then
            If Rows("select * from Agents").Count = 0 Then Exec("insert into Agents values ('A1', 'Agent')")
            Dim splash As New smartagents.frmSplash
            splash.Show()
            Part(splash, "ProgressBar1").Value = 99
            Invoke(splash, "Timer1_Tick", Nothing, EventArgs.Empty)
        End If
        Return Shown(Of smartagents.frmMain)()
    End Function

    Public Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using con = Open(), cmd As New SqliteCommand(sql, con)
            For Each value In values
                cmd.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Rows(ByVal sql As String) As List(Of Object())
        Dim result As New List(Of Object())
        Using con = Open(), cmd As New SqliteCommand(sql, con), reader = cmd.ExecuteReader()
            While reader.Read()
                Dim row(reader.FieldCount - 1) As Object
                reader.GetValues(row)
                result.Add(row)
            End While
        End Using
        Return result
    End Function

    Private Function Open() As SqliteConnection
        Dim sqlite As New SqliteConnection("Data Source=" & IO.Path.Combine(Application.StartupPath, "smartagents.mdb") & ";Journal Mode=WAL")
        sqlite.Open()
        Return sqlite
    End Function

    ''' <summary>
    ''' The date text that a Date parameter is stored as.
    ''' </summary>
    Public Function Day(ByVal value As Date) As String
        Return value.ToString("yyyy-MM-dd 00:00:00")
    End Function
End Module
