Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: each test runs on a thread of its own, which gives it new default form
''' instances (My.Forms), in the folder of the runner, where the program looks for its files.
''' </summary>
Module Helpers
    Public ReadOnly Folder As String = Application.StartupPath & "/"

    Public Function Mono(ByVal folder As String, ByVal arguments As String, Optional ByVal proxy As String = Nothing) As Process
        Dim start As New ProcessStartInfo("mono", arguments) With {.WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        If proxy IsNot Nothing Then start.EnvironmentVariables("http_proxy") = proxy
        Return Process.Start(start)
    End Function

    ''' <summary>Starts the update server stand-in on the folder served and gives its address as proxy.</summary>
    Public Function StartUpdateServer(ByVal served As String, ByRef proxy As String) As Process
        Dim server As Process = Mono(Folder, "UpdateServer.exe """ & served & """ 0")
        proxy = "http://127.0.0.1:" & server.StandardOutput.ReadLine().Split(" "c).Last()
        Return server
    End Function

    Public Sub OnNewThread(ByVal test As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         test()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         ' Left to the finalizer at exit, a form's controls fail in GDI+: dispose of the open forms
                                         ' and of the default instances, which include the closed dialogs.
                                         Dim forms As Object = CalraVan.My.MyProject.Forms
                                         For Each open As Form In Application.OpenForms.Cast(Of Form)().Concat(forms.GetType().GetFields().Select(Function(f) TryCast(f.GetValue(forms), Form))).ToList()
                                             If open IsNot Nothing Then open.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Answers the modal windows that the next steps open: a message box is closed and its text
    ''' kept in the list returned; any other modal form is handed once to answer, which closes it.
    ''' </summary>
    Public Function AnswerDialogs(Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If open.GetType().Name = "MessageBoxForm" Then
                                           messages.Add(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                                           open.Close()
                                       ElseIf open.Modal AndAlso answer IsNot Nothing AndAlso answered.Add(open) Then
                                           ' Posted, so that this tick ends first: Mono does not tick a timer again while its handler runs.
                                           open.BeginInvoke(Sub() answer(open))
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return messages
    End Function

    ''' <summary>A new database made from the program's own schema, with these statements run in it.</summary>
    Public Sub NewDatabase(ParamArray ByVal statements() As String)
        For Each name As String In {"CalraVan.accdb", "CalraVan.accdb-old", "CalraVan.corrupt"}
            File.Delete(Folder & name)
        Next
        Using connection As New SqliteConnection("Data Source=" & Folder & "CalraVan.accdb")
            connection.Open()
            For Each sql As String In {File.ReadAllText(Folder & "CalraVan.sql")}.Concat(statements)
                Using command As New SqliteCommand(sql, connection)
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Public Function Query(ByVal sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & Folder & "CalraVan.accdb")
            connection.Open()
            Using command As New SqliteCommand(sql, connection), reader As SqliteDataReader = command.ExecuteReader()
                While reader.Read()
                    rows.Add(String.Join(",", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetValue(i).ToString())))
                End While
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>Gives or takes away the subscriber's account file, calravan.acc.</summary>
    Public Sub Subscribed(ByVal subscriber As Boolean)
        If subscriber Then
            File.WriteAllText(Folder & "calravan.acc", "")
        Else
            File.Delete(Folder & "calravan.acc")
        End If
    End Sub

    ''' <summary>The main window as the program starts it, loaded and shown.</summary>
    Public Function StartMainWindow() As CalraVan.Form1
        Dim main As CalraVan.Form1 = CalraVan.My.MyProject.Forms.Form1
        main.Show()
        Application.DoEvents()
        Return main
    End Function
End Module
