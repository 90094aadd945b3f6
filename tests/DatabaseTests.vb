Imports System.IO

Public Class DatabaseTests

    <Fact>
    Public Sub MainWindowLoadsCompetitionsAndShowsPromoOnlyWithoutAccount()
        ' The second thread gets a new default main window, which checks the account file again
        ' against the same database.
        OnNewThread(Sub()
                        NewDatabase()
                        Subscribed(False)
                        Dim main As CalraVan.Form1 = StartMainWindow()
                        ' All 22 competitions of the schema load, with names and types in arrays
                        ' indexed alike.
                        Assert.Equal(22, main.competitionlist.Length)
                        Assert.Equal("English Premier League", main.competitionnames(0))
                        Assert.Equal("L", main.competitiontype(21))
                        Assert.True(main.panelpromo.Visible)
                        main.Close()
                    End Sub)
        OnNewThread(Sub()
                        Subscribed(True)
                        Dim main As CalraVan.Form1 = StartMainWindow()
                        Assert.False(main.panelpromo.Visible)
                        main.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub CorruptDatabaseIsReplacedByTheBackup()
        OnNewThread(Sub()
                        ' The good copy is saved as CalraVan.accdb-old before the main file is
                        ' overwritten with text that cannot be opened as a database.
                        NewDatabase()
                        File.Copy(Folder & "CalraVan.accdb", Folder & "CalraVan.accdb-old")
                        File.WriteAllText(Folder & "CalraVan.accdb", "not a database")
                        Dim messages As List(Of String) = AnswerDialogs()
                        ' The load stops after the recovery instead of reading the closed connection.
                        Dim errors As New List(Of Exception)
                        ' The handler collects any exception that escapes the main window's load,
                        ' so an empty list shows the load finished without one.
                        Dim onError As Threading.ThreadExceptionEventHandler = Sub(sender, e) errors.Add(e.Exception)
                        AddHandler Application.ThreadException, onError
                        StartMainWindow()
                        RemoveHandler Application.ThreadException, onError
                        Assert.Empty(errors)
                        ' The unreadable file is kept as CalraVan.corrupt, the backup is moved
                        ' back into place, and its 22 competitions can be read.
                        Assert.Equal("not a database", File.ReadAllText(Folder & "CalraVan.corrupt"))
                        Assert.False(File.Exists(Folder & "CalraVan.accdb-old"))
                        Assert.Equal(22, Query("SELECT * FROM Competitions").Count)
                        Assert.StartsWith("Your CalraVan database appeared to be corrupted. CalraVan has recovered your data", messages.Single())
                    End Sub)
    End Sub

End Class
