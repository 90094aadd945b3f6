Imports System.IO

Public Class UpdateDataTests

    <Fact>
    Public Sub UpdateDataImportsTheDataFile()
        OnNewThread(Sub()
                        ' The seed rows are one match, three fixtures (including Hull v Leeds,
                        ' which the file never mentions) and three teams the file later updates.
                        NewDatabase("INSERT INTO Matches (MatchDate, HomeTeam, AwayTeam, Competition) VALUES (20111001, 'Stoke', 'Hull', 'E0')",
                                    "INSERT INTO Fixtures (MatchDate, HomeTeam, AwayTeam, Competition) VALUES (20110910, 'Bolton', 'Wigan', 'E0'), (20110910, 'Fulham', 'Stoke', 'E0'), (20111015, 'Hull', 'Leeds', 'E0')",
                                    "INSERT INTO Teams (TeamName, Rating, League) VALUES ('Arsenal', 50, 'E1'), ('Chelsea', 50, 'E1'), ('Spurs', 50, 'E1')")
                        Subscribed(False)
                        Dim main As CalraVan.Form1 = StartMainWindow()
                        ' Each line's first field gives its kind: M is a match, F is a fixture
                        ' (ending N or R), and T is a team, with optional streak and stats fields.
                        File.WriteAllText(Folder & "data.txt", String.Join(vbCrLf, {
                            "M,20110924,Leeds,Derby,50,50,1,0,L,E1",
                            "M,20111002,Arsenal,Chelsea,60.5,62,2,1,L,E0",
                            "F,20111008,Arsenal,Spurs,E0,N",
                            "F,20110910,Fulham,Stoke,E0,R",
                            "T,Arsenal,61.5,E0",
                            "T,Fulham,52,E0",
                            "T,Chelsea,63,E0,1,2,3,4,5,6",
                            "T,Stoke,51,E0,6,5,4,3,2,1",
                            "T,Spurs,55,E0,1,1,1,0,0,0,10//5//3//2//15//9//4,10//4//3//3//12//11//5",
                            "T,Hull,49,E0,0,0,0,2,2,2,9//2//2//5//8//14//3,9//1//3//5//7//15//2"}))
                        ' The import reads the encrypted uk.sstorm; the final checks expect
                        ' neither it nor uk.txt to be left behind.
                        main.EncryptFile(Folder & "data.txt", Folder & "uk.sstorm", "CHANGEME")

                        ' The account check still refuses (no account server here); the file is imported all the same.
                        Dim messages As List(Of String) = AnswerDialogs(Sub(login As CalraVan.Login) login.Cancel.PerformClick())
                        main.Button8.PerformClick()

                        Assert.Equal("Update Complete!", messages.Single())
                        ' The existing Stoke v Hull row reads back with zeros and an empty match
                        ' type; of the file's two matches only the E0 one is added.
                        Assert.Equal({"20111001,Stoke,Hull,0,0,0,0,,E0", "20111002,Arsenal,Chelsea,60.5,62,2,1,L,E0"}, Query("SELECT MatchDate, HomeTeam, AwayTeam, HomeRating, AwayRating, HomeGoals, AwayGoals, MatchType, Competition FROM Matches ORDER BY MatchDate"))
                        ' The N fixture is added and the R one removes Fulham v Stoke; Hull v
                        ' Leeds is gone too, while Bolton v Wigan stays.
                        Assert.Equal({"20110910,Bolton,Wigan", "20111008,Arsenal,Spurs"}, Query("SELECT MatchDate, HomeTeam, AwayTeam FROM Fixtures ORDER BY MatchDate"))
                        ' Ordered by ID, the three updated teams come first and the new ones
                        ' follow in file order; fields a line omits are stored as 0 and empty.
                        Assert.Equal({"Arsenal,61.5,E0,0,0,0,0,0,0,,",
                                      "Chelsea,63,E0,1,2,3,4,5,6,,",
                                      "Spurs,55,E0,1,1,1,0,0,0,10//5//3//2//15//9//4,10//4//3//3//12//11//5",
                                      "Fulham,52,E0,0,0,0,0,0,0,,",
                                      "Stoke,51,E0,6,5,4,3,2,1,,",
                                      "Hull,49,E0,0,0,0,2,2,2,9//2//2//5//8//14//3,9//1//3//5//7//15//2"},
                                     Query("SELECT TeamName, Rating, League, HomeWinStreak, AwayWinStreak, AllWinStreak, HomeLossStreak, AwayLossStreak, AllLossStreak, HomeStats, AwayStats FROM Teams ORDER BY ID"))
                        Assert.False(File.Exists(Folder & "uk.sstorm") Or File.Exists(Folder & "uk.txt"))
                        Assert.Equal("Update Data", main.Button8.Text)
                        ' After the update the button text is back to "Update Data" and the four
                        ' main buttons are enabled.
                        Assert.True(main.Button2.Enabled And main.Button7.Enabled And main.Button1.Enabled And main.Button3.Enabled)
                        Assert.True(main.panelpromo.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub LoginRefusesAnUnknownUser()
        ' A fresh, uniquely named folder is used for the server, and it is removed in Finally.
        Dim served As String = Path.Combine(Path.GetTempPath(), "calravan-served-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(served)
        Dim proxy As String = Nothing
        ' The proxy address comes back through the second argument.
        Dim server As Process = StartUpdateServer(served, proxy)
        Dim systemProxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        ' Routing the default WebRequest proxy to the local server sends the login request there,
        ' and Finally restores the system proxy.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy(proxy)
        Try
            OnNewThread(Sub()
                            NewDatabase()
                            Subscribed(True)
                            Dim main As CalraVan.Form1 = StartMainWindow()
                            ' With Subscribed(True) the promo panel starts hidden, and the refused
                            ' login makes it visible.
                            Assert.False(main.panelpromo.Visible)
                            Dim messages As List(Of String) = AnswerDialogs(Sub(login As CalraVan.Login)
                                                                                login.UsernameTextBox.Text = "nobody"
                                                                                login.PasswordTextBox.Text = "secret"
                                                                                login.OK.PerformClick()
                                                                                login.Cancel.PerformClick()
                                                                            End Sub)
                            main.Button8.PerformClick()
                            Assert.Equal("Username or Password Incorrect", messages.Single())
                            ' A refused login writes no calravan.acc file.
                            Assert.False(File.Exists(Folder & "calravan.acc"))
                            Assert.True(main.panelpromo.Visible)
                        End Sub)
        Finally
            Net.WebRequest.DefaultWebProxy = systemProxy
            server.Kill()
            ' Directory.Delete without the recursive flag throws if the server left anything in
            ' the folder.
            Directory.Delete(served)
        End Try
    End Sub

End Class
