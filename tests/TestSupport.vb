Imports System.Threading
Imports Mono.Data.Sqlite
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's code as a user would: on a UI thread of its own (so the forms' default
''' instances are fresh for each test), with fresh databases beside the program, answering its
''' message and input boxes from a queue and keeping their texts.
''' </summary>
Friend Module Ui
    ''' <summary>The program's default form instances (My.Forms) of the current UI thread.</summary>
    Friend ReadOnly Property Forms As Inventarios.My.MyProject.MyForms
        Get
            Return Inventarios.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of Object)

    ''' <summary>Answers for the next boxes: a MsgBoxResult for a message box, a String for an input box or a file dialog (the file's path), OK for a print dialog.</summary>
    Public Sub Answer(ByVal ParamArray values() As Object)
        SyncLock answers
            For Each v In values
                answers.Enqueue(v)
            Next
        End SyncLock
    End Sub

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Messages.Clear()
        answers.Clear()
        Dim t As New Thread(Sub()
                                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler timer.Tick, AddressOf CloseBoxes
                                timer.Start()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    timer.Stop()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(120000) Then Throw New TimeoutException("The UI thread did not finish.")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Closes the open modal box: a MsgBox with the queued result (OK, or the first button), an InputBox with the queued text.</summary>
    Private Sub CloseBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse f.IsDisposed Then Continue For
            Dim answer As Object = Nothing
            SyncLock answers
                If answers.Count > 0 Then answer = answers.Dequeue()
            End SyncLock
            If f.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm" Then
                ' Mono's file and print dialogs: a queued String is typed as the file name and opened, a
                ' queued OK accepts the dialog as it stands; with none, it is cancelled.
                If TypeOf answer Is String Then
                    f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = CStr(answer)
                    CType(f.AcceptButton, Button).PerformClick()
                ElseIf TypeOf answer Is MsgBoxResult AndAlso CType(answer, MsgBoxResult) = MsgBoxResult.Ok Then
                    CType(f.AcceptButton, Button).PerformClick()
                Else
                    f.DialogResult = DialogResult.Cancel
                End If
            ElseIf f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                Messages.Add(CStr(text))
                Dim result As DialogResult = DialogResult.OK
                If TypeOf answer Is MsgBoxResult Then result = CType(CInt(answer), DialogResult)
                f.DialogResult = result
            Else
                Dim prompt = f.Controls.OfType(Of Label).FirstOrDefault()
                Messages.Add(If(prompt IsNot Nothing, prompt.Text, f.Text))
                Dim box = f.Controls.OfType(Of TextBox).FirstOrDefault()
                If box IsNot Nothing AndAlso TypeOf answer Is String Then box.Text = CStr(answer)
                f.DialogResult = If(answer Is Nothing AndAlso box Is Nothing, DialogResult.Cancel, DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>Lets the UI thread handle its events (timers included) until the condition holds.</summary>
    Public Sub PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim limit = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            If DateTime.Now > limit Then Throw New TimeoutException("The program did not get there.")
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    Public ReadOnly Property Folder As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>Makes DB.mdb and Inventario.mdb anew beside the program from the project's SQL scripts.</summary>
    Public Sub FreshDatabases()
        For Each c In {load.DBACC, load.DBACC1}
            If c IsNot Nothing Then c.Close()
        Next
        If load.BDEXP.State <> ConnectionState.Closed Then load.BDEXP.Close()
        Dim scripts = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db")
        For Each name In {"DB", "Inventario"}
            Dim file = IO.Path.Combine(Folder, name & ".mdb")
            IO.File.Delete(file)
            Using conn As New SqliteConnection("Data Source=" & file & ";Version=3")
                conn.Open()
                Using cmd As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(scripts, name & ".sql")), conn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Next
    End Sub

    ''' <summary>Reads the main database (Inventario.mdb) directly.</summary>
    Public Function Sql(ByVal query As String, Optional ByVal database As String = "Inventario") As DataTable
        Dim dt As New DataTable
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, database & ".mdb") & ";Version=3"), da As New SqliteDataAdapter(query, conn)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>Writes to the main database (Inventario.mdb) directly.</summary>
    Public Sub Exec(ByVal statement As String, Optional ByVal database As String = "Inventario")
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, database & ".mdb") & ";Version=3")
            conn.Open()
            Using cmd As New SqliteCommand(statement, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Starts the program as a user does, behind the licence check: key's trial screen, Continue,
    ''' the workstation check (this machine registered beforehand) and the login form.
    ''' </summary>
    Public Sub StartToLogin(Optional ByVal fresh As Boolean = True)
        If fresh Then FreshDatabases()
        Forms.key.Show()
        Exec("INSERT OR IGNORE INTO t_maquinas (ID, Codigo, Nombre) VALUES (1, '" & strSN & "', 'Pruebas')")
        Forms.key.Button4.PerformClick()
        PumpUntil(Function() Forms.inicio.Visible)
    End Sub

    ''' <summary>Starts the program and signs in (admin/admin by default) to the main menu.</summary>
    Public Sub SignIn(Optional ByVal user As String = "admin", Optional ByVal password As String = "admin", Optional ByVal fresh As Boolean = True)
        StartToLogin(fresh)
        Forms.inicio.ComboBox1.Text = user
        Forms.inicio.TextBox1.Text = password
        Forms.inicio.Button1.PerformClick()
        PumpUntil(Function() Forms.Mainmenu.Visible)
    End Sub
End Module
