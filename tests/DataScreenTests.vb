''' <summary>
''' Drives the fixtures, league table, team and results windows through their buttons, date pickers
''' and grid events. Each test runs on its own STA thread over a newly built database. NewLeague
''' seeds one league in which the first fixture's home side won every home game and its opponent
''' lost every away game, so stars, averages, streaks and positions have values that can be worked
''' out by hand. Grids have no public way to raise mouse or click events, so RaiseCellEvent calls
''' their protected handlers, and OpenTeamView checks that such a click opened exactly one team
''' window.
''' </summary>
Public Class DataScreenTests

    ''' <summary>
    ''' Six Premier League teams: Arsenal won 3-0 at home five times, rated 10 above their visitors;
    ''' Wigan lost 3-1 away five times, rated 5 below their hosts. On 10 September 2011 Arsenal meet
    ''' Wigan and Bolton meet Stoke; on 3 September there was a Scottish result too. On 11 September two
    ''' Championship fixtures follow: Fulham against Hull, then Nott'm Forest against Leeds, who has no Teams row.
    ''' </summary>
    Private Shared Sub NewLeague()
        Dim matches As New List(Of String)
        ' The two middle sides swap roles every round: one visits the home winner twice and hosts
        ' the away loser three times, for 9 points, and the other does the reverse, for 6, behind
        ' the home winner's 15.
        For Each played As String() In {({"20110806", "Hull", "Fulham"}), ({"20110813", "Fulham", "Hull"}), ({"20110820", "Hull", "Fulham"}), ({"20110827", "Fulham", "Hull"}), ({"20110903", "Hull", "Fulham"})}
            ' Ratings of 70 against 60 put the home winner 10 ahead in each of its five 3-0 wins.
            matches.Add("(" & played(0) & ", 'Arsenal', '" & played(1) & "', 70, 60, 3, 0, 'L', 'E0')")
            ' Ratings of 60 against 55 leave the away side 5 behind, and its five defeats give it
            ' 5 goals for and 15 against.
            matches.Add("(" & played(0) & ", '" & played(2) & "', 'Wigan', 60, 55, 3, 1, 'L', 'E0')")
        Next
        ' This falls on the day of the last league round but under another competition code, so it
        ' should appear in that day's results and stay out of the E0 figures.
        matches.Add("(20110903, 'Celtic', 'Rangers', 70, 68, 2, 1, 'L', 'SC0')")
        ' The schema script runs first, then these three inserts. The doubled quote is SQL's
        ' escape for an apostrophe. One away team on the later day has no Teams row. The streak
        ' columns differ from what the ten matches alone give (6 overall wins, 4 away losses), so
        ' a test can tell which source a form used.
        NewDatabase("INSERT INTO Matches (MatchDate, HomeTeam, AwayTeam, HomeRating, AwayRating, HomeGoals, AwayGoals, MatchType, Competition) VALUES " & String.Join(", ", matches),
                    "INSERT INTO Fixtures (MatchDate, HomeTeam, AwayTeam, Competition) VALUES (20110910, 'Arsenal', 'Wigan', 'E0'), (20110910, 'Bolton', 'Stoke', 'E0'), (20110911, 'Fulham', 'Hull', 'E1'), (20110911, 'Nott''m Forest', 'Leeds', 'E1')",
                    "INSERT INTO Teams (TeamName, Rating, League, HomeWinStreak, AllWinStreak, AwayLossStreak, AllLossStreak, HomeStats, AwayStats) VALUES " &
                    "('Arsenal', 70, 'E0', 5, 6, 0, 0, '10//6//2//2//18//9//5', '10//5//2//3//14//10//4'), ('Wigan', 55, 'E0', 0, 0, 4, 4, '10//3//3//4//12//13//5', '10//1//3//6//7//20//6'), " &
                    "('Bolton', 60, 'E0', 0, 0, 0, 0, NULL, NULL), ('Stoke', 58, 'E0', 0, 0, 0, 0, NULL, NULL), ('Fulham', 60, 'E0', 0, 0, 0, 0, NULL, NULL), ('Hull', 60, 'E0', 0, 0, 0, 0, NULL, NULL), ('Nott''m Forest', 62, 'E1', 0, 0, 0, 0, NULL, NULL)")
    End Sub

    ''' <summary>Raises one of a grid's cell events as a click or the mouse would.</summary>
    Private Shared Sub RaiseCellEvent(ByVal grid As DataGridView, ByVal eventMethod As String, ByVal column As Integer, ByVal row As Integer)
        ' These events are raised only by protected On... methods, so the method is looked up by
        ' name among non-public instance members and called with the cell a user would have hit.
        GetType(DataGridView).GetMethod(eventMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
        ' Lets any form the handler opened, and any messages it posted, run before the test reads
        ' the result.
        Application.DoEvents()
    End Sub

    Private Shared Function OpenTeamView() As CalraVan.TeamView
        ' Single throws unless exactly one team window is open, so a click that opened none, or a
        ' second one, fails the test.
        Return Application.OpenForms.OfType(Of CalraVan.TeamView)().Single()
    End Function

    <Fact>
    Public Sub UpcomingMatchesShowsTheDemoCard()
        OnNewThread(Sub()
                        NewLeague()
                        ' Without the account file the window runs as a demo: it fixes the date
                        ' and announces this in a message box.
                        Subscribed(False)
                        Dim main As CalraVan.Form1 = StartMainWindow()
                        ' Set up before the click, because the message box is modal and the click
                        ' returns only after the timer closes it.
                        Dim messages As List(Of String) = AnswerDialogs()
                        main.Button2.PerformClick()
                        Dim view As CalraVan.FixtureView = CalraVan.My.MyProject.Forms.FixtureView
                        Assert.StartsWith("In order to show you what CalraVan can do", messages.Single())
                        Assert.Equal(New Date(2011, 9, 10), view.DateTimePicker1.Value.Date)
                        Assert.Equal("2 Fixtures Loaded", view.txt_fixturecount.Text)

                        Dim row As DataGridViewRow = view.DataGridView1.Rows(0)
                        Assert.Equal({"Arsenal", "15", "Wigan", ""}, {row.Cells("Home").Value, row.Cells("HRat").Value, row.Cells("Away").Value, row.Cells("ARat").Value})
                        ' A 3-0 home win when rated 10 ahead scores 6, four stars; a 3-1 away defeat when rated 5 behind scores 2, one star.
                        Assert.Equal({"4", "4", "4", "4", "4", "1", "1", "1", "1", "1"}, {"HLG1", "HLG2", "HLG3", "HLG4", "HLG5", "ALG1", "ALG2", "ALG3", "ALG4", "ALG5"}.Select(Function(c) CStr(row.Cells(c).Tag)))
                        ' From the seeded rows, the home side scores 3 and concedes 0 a game, and
                        ' the away side scores 1 and concedes 3; 2.00 and 1.50 are the means of
                        ' those pairs.
                        Assert.Equal({"2.00", "1.50", "10 / 10"}, {row.Cells("CAvF").Value, row.Cells("CAvA").Value, row.Cells("ScorePred").Value})
                        ' The counts come from the Teams row (5 home, 6 overall), not from
                        ' Matches, which holds only five wins.
                        Assert.Equal("5 game home win streak (6 all games win streak)", row.Cells("Home").ToolTipText)
                        ' This 4 comes from AwayLossStreak, although the away side lost five away
                        ' games in Matches.
                        Assert.Equal("4 game away losing streak", row.Cells("Away").ToolTipText)
                        Assert.Equal("ARSENAL vs. Wigan" & vbCrLf, view.txt_strongattacks.Text)
                        ' The second fixture's teams have no matches, so their star cells are
                        ' tagged xx and no score is predicted.
                        Assert.Equal({"xx", "-"}, {CStr(view.DataGridView1.Rows(1).Cells("HLG1").Tag), view.DataGridView1.Rows(1).Cells("ScorePred").Value})

                        ' Moving over a star shows that match and the two teams' home and away figures.
                        RaiseCellEvent(view.DataGridView1, "OnCellMouseEnter", 5, 0)
                        ' The cell under the pointer carries the latest of the home side's wins,
                        ' with the rating gap of 70 against 60.
                        Assert.Equal("03/09/2011 - E0 - Arsenal 3-0 Hull - Arsenal ahead by 10", view.Label7.Text)
                        ' These figures agree with the stored HomeStats string rather than the
                        ' five matches: its first field gives 10, its fifth over its first gives
                        ' 18 / 10 = 1.80, and its last field gives 5/10.
                        Assert.Equal({"Arsenal", "10", "1.80", "5/10"}, {view.DataGridView3.Rows(0).Cells(0).Value, view.DataGridView3.Rows(0).Cells(1).Value, CStr(view.DataGridView3.Rows(0).Cells(7).Value), view.DataGridView3.Rows(0).Cells(9).Value})
                        Assert.Equal("Wigan", view.DataGridView3.Rows(1).Cells(0).Value)

                        ' Column 3 of the first row holds the home team's name, and clicking it
                        ' opens that team's window.
                        RaiseCellEvent(view.DataGridView1, "OnCellContentClick", 3, 0)
                        Assert.Equal("Arsenal", OpenTeamView().lbl_teamName.Text)

                        ' A name keeps its apostrophe, and a team with no Teams row has no rating, not the previous fixture's.
                        view.DateTimePicker1.Value = New Date(2011, 9, 11)
                        ' The new date reloads the grid; row 1 is the fixture whose away team has
                        ' no Teams row.
                        row = view.DataGridView1.Rows(1)
                        Assert.Equal({"Nott'm Forest", "62", "Leeds", ""}, {row.Cells("Home").Value, row.Cells("HRat").Value, row.Cells("Away").Value, row.Cells("ARat").Value})
                    End Sub)
    End Sub

    <Fact>
    Public Sub UpcomingMatchesFiltersAndKeepsAWatchlist()
        OnNewThread(Sub()
                        NewLeague()
                        ' With the account file, the picker starts on today, which has no fixtures
                        ' in this database.
                        Subscribed(True)
                        Dim main As CalraVan.Form1 = StartMainWindow()
                        main.Button2.PerformClick()
                        Dim view As CalraVan.FixtureView = CalraVan.My.MyProject.Forms.FixtureView
                        Assert.Equal(Date.Today, view.DateTimePicker1.Value.Date)
                        view.DateTimePicker1.Value = New Date(2011, 9, 10)
                        Dim rows As DataGridViewRowCollection = view.DataGridView1.Rows

                        ' The first fixture's home side has five four-star results and the second
                        ' fixture has none, so only the first row should stay visible.
                        view.cmb_fltstars.Text = "4"
                        view.cmb_flttimes.Text = "5"
                        view.Button3.PerformClick()
                        Assert.Equal({True, False}, {rows(0).Visible, rows(1).Visible})
                        view.cmb_flttimes.Text = "many"
                        ' Set up just before this click, so only its message is collected.
                        Dim messages As List(Of String) = AnswerDialogs()
                        view.Button3.PerformClick()
                        Assert.Equal("Please check entries for filtering.", messages.Single())

                        ' Button2 saves the ticks into Fixtures.Checker, which is read back
                        ' straight from the file in ID order: 0 for unticked, 1 for ticked.
                        rows(1).Cells("Check").Value = True
                        view.Button2.PerformClick()
                        Assert.Equal({"Arsenal,0", "Bolton,1"}, Query("SELECT HomeTeam, Checker FROM Fixtures WHERE MatchDate = 20110910 ORDER BY ID"))
                        ' Button4 switches between showing only ticked fixtures and showing all,
                        ' and its caption names the other choice.
                        view.Button4.PerformClick()
                        Assert.Equal({False, True}, {rows(0).Visible, rows(1).Visible})
                        Assert.Equal("Show All Matches", view.Button4.Text)
                        view.Button4.PerformClick()
                        Assert.Equal({True, True}, {rows(0).Visible, rows(1).Visible})

                        ' The saved tick comes back when the date is loaded again.
                        view.DateTimePicker1.Value = New Date(2011, 9, 11)
                        ' Going to another day and back reloads from the database, so the tick
                        ' shown is the saved one, not the grid's old cell value.
                        view.DateTimePicker1.Value = New Date(2011, 9, 10)
                        Assert.Equal({False, True}, {rows(0).Cells("Check").Value, rows(1).Cells("Check").Value})
                    End Sub)
    End Sub

    <Fact>
    Public Sub LeagueTablesFillTheChosenLeague()
        OnNewThread(Sub()
                        NewLeague()
                        Dim main As CalraVan.Form1 = StartMainWindow()
                        ' Button7 opens the league tables; its 22 choices are the competitions in
                        ' the schema, the same number the main window loads.
                        main.Button7.PerformClick()
                        Dim view As CalraVan.LeagueView = CalraVan.My.MyProject.Forms.LeagueView
                        Assert.Equal(22, view.cmb_leagueSelect.Items.Count)
                        view.cmb_leagueSelect.SelectedItem = "English Premier League"
                        ' Lets the selection handler fill the table before it is read.
                        Application.DoEvents()

                        Assert.Equal("English Premier League", view.txt_LeagueName.Text)
                        Assert.NotNull(view.img_LeagueFlag.Image)
                        ' Rows are keyed by team name so the checks don't depend on the grid's
                        ' sort order.
                        Dim table As Dictionary(Of String, DataGridViewRow) = view.lgeView.Rows.Cast(Of DataGridViewRow)().ToDictionary(Function(r) CStr(r.Cells("Team").Value))
                        ' Two of these six have no results at all, so the table is not built from
                        ' Matches alone, while the E1 team and the SC0 sides are left out.
                        Assert.Equal({"Arsenal", "Bolton", "Fulham", "Hull", "Stoke", "Wigan"}, table.Keys.OrderBy(Function(k) k))
                        Dim arsenal As DataGridViewRow = table("Arsenal")
                        ' Five 3-0 home wins give 15 for, 0 against, a goal difference of 15 and
                        ' 15 points at 3 a win.
                        Assert.Equal({"5", "5", "15", "0", "100%", "5", "100%", "15", "15"}, {"HomeP", "HomeW", "HomeF", "HomeA", "HomePPG", "TotalW", "TotalPerc", "GD", "Points"}.Select(Function(c) CStr(arsenal.Cells(c).Value)))
                        Dim wigan As DataGridViewRow = table("Wigan")
                        ' Five 3-1 away defeats give 5 for, 15 against, a difference of -10, no
                        ' points and none projected.
                        Assert.Equal({"5", "5", "5", "15", "-10", "0", "0"}, {"AwayP", "AwayL", "AwayF", "AwayA", "GD", "Points", "ProjPoints"}.Select(Function(c) CStr(wigan.Cells(c).Value)))
                        ' Each team gets its own predicted place, whatever order the grid lists
                        ' them in.
                        Assert.Equal({"1st", "2nd", "3rd", "4th", "5th", "6th"}, table.Values.Select(Function(r) CStr(r.Cells("PredictedFinish").Value)).OrderBy(Function(p) p))
                        ' Pos follows the points: Arsenal 15, Fulham 9, Hull 6.
                        Assert.Equal({"1", "2", "3"}, {"Arsenal", "Fulham", "Hull"}.Select(Function(t) CStr(table(t).Cells("Pos").Value)))
                        ' A header click compares percentages as numbers (60% above 0%) and leaves team names to the grid.
                        Dim compare = Function(column As String, first As String, second As String)
                                          ' Builds the arguments a header sort would pass for two
                                          ' rows and runs the protected OnSortCompare, so the
                                          ' form's SortCompare handler decides; Handled stays
                                          ' false where the handler leaves the comparison to the
                                          ' grid.
                                          Dim args As New DataGridViewSortCompareEventArgs(view.lgeView.Columns(column), table(first).Cells(column).Value, table(second).Cells(column).Value, table(first).Index, table(second).Index)
                                          GetType(DataGridView).GetMethod("OnSortCompare", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view.lgeView, {args})
                                          Return args
                                      End Function
                        Dim percentages As DataGridViewSortCompareEventArgs = compare("TotalPerc", "Fulham", "Wigan")
                        ' Three home wins in five give 60% against 0%, and a SortResult of 1 ranks
                        ' the first row after the second.
                        Assert.Equal({True, 1}, {percentages.Handled, percentages.SortResult})
                        Assert.False(compare("Team", "Arsenal", "Wigan").Handled)
                        ' Every E0 match is a home win with 3 home goals and at least 3 in total,
                        ' giving 100%, 0%, 100% and 3.00; counting the 2-1 SC0 match would lower
                        ' home goals a game to 32 / 11.
                        Assert.Equal({"100.00%", "0.00%", "100.00%", "3.00"}, {view.lbl_lghmewin.Text, view.lbl_lgeawwin.Text, view.lbl_overs25.Text, view.lbl_HGpG.Text})

                        ' Column 1 holds the team name link.
                        RaiseCellEvent(view.lgeView, "OnCellContentClick", 1, arsenal.Index)
                        Assert.Equal("Arsenal", OpenTeamView().lbl_teamName.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub TeamViewShowsTheTeamsRecord()
        OnNewThread(Sub()
                        NewLeague()
                        ' The team window reads showteam from the main window as it loads, so the
                        ' field is set before the view is created.
                        StartMainWindow().showteam = "Arsenal"
                        Dim view As New CalraVan.TeamView
                        view.Show()
                        Application.DoEvents()
                        Assert.Equal("English Premier League", view.txt_LeagueName.Text)
                        Assert.NotNull(view.lgeflag.Image)
                        ' Five home games, all won 3-0, give 3.00 points and 3.00 goals a game,
                        ' five out of five over 2.5 goals and 0.00% failing to score; with no away
                        ' games, away points per game is 0.00.
                        Assert.Equal({"5", "5", "0", "WWWWW", "WWWWW", "3.00", "3.00", "0.00", "5/5", "0.00%"},
                                     {view.txt_HomeGames.Text, view.txt_homeWon.Text, view.txt_AwayGames.Text, view.txt_homeForm.Text, view.txt_allForm.Text, view.txt_HomePPG.Text, view.txt_HomeSPG.Text, view.txt_AwayPPG.Text, view.txt_homeOver25.Text, view.txt_homeFailed.Text})
                        ' Strong home figures are coloured light green.
                        Assert.Equal(Drawing.Color.LightGreen, view.txt_HomePPG.BackColor)
                        Assert.Equal(Drawing.Color.LightGreen, view.txt_HomeCPG.BackColor)
                        Assert.Equal({"5/5", "5/5"}, {view.txt_HomeScored3.Text, view.txt_HomeAhead.Text})

                        Assert.Equal(5, view.DataGridView1.Rows.Count)
                        ' The first row is the latest match: the opponent marked (H), the score,
                        ' the rating gap of 10 and the O mark.
                        Assert.Equal({"03/09/2011", "Hull (H)", "3-0", "10", "O"}, Enumerable.Range(0, 5).Select(Function(c) CStr(view.DataGridView1.Rows(0).Cells(c).Value)))
                        ' Button2 switches from the statistics panel to the match record panel,
                        ' and a second click switches back.
                        view.Button2.PerformClick()
                        Assert.True(view.pnl_matchrecord.Visible)
                        Assert.False(view.pnl_statistics.Visible)
                        view.Button2.PerformClick()
                        Assert.True(view.pnl_statistics.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub MatchResultsListsTheDaysResultsByCompetition()
        OnNewThread(Sub()
                        NewLeague()
                        Dim main As CalraVan.Form1 = StartMainWindow()
                        ' Button3 opens the results window on today, which has no results here, so
                        ' the grid stays hidden.
                        main.Button3.PerformClick()
                        Dim view As CalraVan.MatchResults = CalraVan.My.MyProject.Forms.MatchResults
                        Assert.Equal("There are no results in the database for the selected date.", view.txt_delay.Text)
                        Assert.False(view.DataGridView1.Visible)

                        ' This is the last league round, which also holds the SC0 match.
                        view.DateTimePicker1.Value = New Date(2011, 9, 3)
                        Application.DoEvents()
                        Assert.True(view.DataGridView1.Visible)
                        Dim results = view.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & ": " & r.Cells(2).Value & " " & r.Cells(3).Value & " " & r.Cells(4).Value)
                        ' Competition codes appear by name, E0 before SC0, with each score shown
                        ' as home goals - away goals.
                        Assert.Equal({"English Premier League: Arsenal 3 - 0 Hull", "English Premier League: Fulham 3 - 1 Wigan", "Scottish Premier Division: Celtic 2 - 1 Rangers"}, results)
                        Assert.NotNull(view.DataGridView1.Rows(2).Cells(1).Value)

                        ' Column 4 is the away team; clicking it opens a team window even for a
                        ' side with no Teams row.
                        RaiseCellEvent(view.DataGridView1, "OnCellContentClick", 4, 2)
                        Assert.Equal("Rangers", OpenTeamView().lbl_teamName.Text)
                    End Sub)
    End Sub

End Class
