' Builds a one-team report when the form loads, from an Access database opened through OLE DB
' using the team name held in Form1.showteam. It looks up the team's league in Teams, then the
' league's flag resource and display name in Competitions. It then walks every match in Matches
' where the team played, newest first. Each match adds one row to the match grid and feeds home
' and away counters, which then fill the statistics boxes and colour them against fixed
' thresholds. Button2 switches between the statistics panel and the match-record panel, and
' closing the form closes the shared connection.
Imports System.Data.OleDb

Public Class TeamView
    ''' <summary>
    ''' The connection is opened in the Load handler and closed in the Disposed handler, so it stays
    ''' open for the form's whole lifetime.
    ''' </summary>
    Public con As New OleDbConnection

    ''' <summary>
    ''' Disposing the form raises Disposed, which closes the connection, so this single call both
    ''' closes the window and releases the database.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs for every way the form is disposed, including the Button1 path, so the connection is
    ''' closed once the form is gone.
    ''' </summary>
    Private Sub TeamView_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        con.Close()
    End Sub

    ''' <summary>
    ''' Everything happens in one pass. The team's league and flag are found first, then the match
    ''' loop fills the grid and the counters, and only after the reader closes are the counters
    ''' turned into text and colours.
    ''' </summary>
    Private Sub TeamView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Form1.showteam is also the filter for every query below, and the If(..., "") guards turn
        ' a Nothing name into an empty string parameter.
        lbl_teamName.Text = Form1.showteam

        ' The open is skipped when the connection is already open, so the connection string is
        ' only set on a closed connection.
        If con.State = ConnectionState.Closed Then
            Dim myConnection As String = " Provider=Microsoft.Ace.OLEDB.12.0; " & "Persist Security Info = False;"
            Dim myDatabase As String = "Data Source = " & Application.StartupPath & "\CalraVan.accdb;Jet OLEDB:Database Password=<database-password>;"
            con.ConnectionString = myConnection & myDatabase
            con.Open()
        End If

        ' retrieve team league & country
        Dim cmd As OleDbCommand

        Dim reader As OleDbDataReader
        Dim teamlge As String
        ' If several Teams rows share the name, the loop keeps the League of the last row read.
        ' With no row, teamlge stays Nothing.
        cmd = New OleDbCommand("SELECT * FROM Teams WHERE TeamName = ?", con)
        cmd.Parameters.AddWithValue("@TeamName", If(Form1.showteam, ""))
        reader = cmd.ExecuteReader()
        While reader.Read
            teamlge = reader("League")
        End While
        reader.Close()

        Dim lge As String
        ' teamlge is reused here. It goes in as the league search string and, if a Competitions
        ' row matches, comes out holding that row's Flag value, which is used as the resource name
        ' below.
        cmd = New OleDbCommand("SELECT * FROM Competitions WHERE SearchString = ?", con)
        cmd.Parameters.AddWithValue("@SearchString", If(teamlge, ""))
        reader = cmd.ExecuteReader()
        While reader.Read
            teamlge = reader("Flag")
            lge = reader("CompetitionName")
        End While
        reader.Close()

        ' The flag is looked up by resource name. A Flag value with no matching resource, or a team
        ' with no Teams row, gives Nothing, which leaves the box empty.
        lgeflag.Image = My.Resources.ResourceManager.GetObject(If(teamlge, ""))

        ' shorten text for international matches
        If InStr(lge, "International") > 0 Then lge = "International Team"

        ' When no competition matched, lge is still Nothing. InStr then returns 0, and the label
        ' ends up empty.
        txt_LeagueName.Text = lge


        ' VB starts these locals at 0 and the strings at Nothing. Appending to a Nothing string
        ' with & behaves as appending to "", so the form strings grow from empty.
        Dim HomeWon, HomeDrawn, HomeOver25, HomeAhead, HomeBehind, HomeWonAhead, HomeWonBehind As Integer
        Dim AwayWon, AwayDrawn, AwayOver25, AwayAhead, AwayBehind, AwayWonAhead, AwayWonBehind As Integer
        Dim AllGames, HomeGames, AwayGames As Integer
        Dim formH, formA, formAll, matchresult, UO As String
        Dim rs As OleDbDataReader
        Dim shownDate As String
        Dim shwResult As Image
        Dim HomeScored, HomeConceded, AwayScored, AwayConceded As Integer
        Dim AllScoredGames, HomeScoredGames, AwayScoredGames As Integer
        Dim HomeScored1, HomeScored2, HomeScored3, AwayScored1, AwayScored2, AwayScored3 As Integer
        Dim SQL_cmd As OleDbCommand


        HomeScored1 = 0
        HomeScored2 = 0
        HomeScored3 = 0
        AwayScored1 = 0
        AwayScored2 = 0
        AwayScored3 = 0
        HomeOver25 = 0
        AwayOver25 = 0


        ' The descending date order matters. The form strings below take only the first results
        ' read, so they hold the most recent matches, newest first.
        SQL_cmd = New OleDbCommand("SELECT * FROM Matches WHERE (HomeTeam = ? OR AwayTeam = ?) ORDER BY MatchDate DESC", con)
        SQL_cmd.Parameters.AddWithValue("@HomeTeam", If(Form1.showteam, ""))
        SQL_cmd.Parameters.AddWithValue("@AwayTeam", If(Form1.showteam, ""))
        rs = SQL_cmd.ExecuteReader



        Do While rs.Read


            ' The AwayTeam test comes first, so a row is counted in exactly one branch. Each
            ' branch computes everything from the team's own side: rating and goal differences are
            ' team minus opponent.
            If rs("AwayTeam") = Form1.showteam Then

                ' MatchDate is sliced as text, with the last two characters, characters five and
                ' six, and the first four. A value shaped yyyyMMdd becomes dd/MM/yyyy.
                shownDate = Microsoft.VisualBasic.Right(rs.Item("MatchDate"), 2) & "/" & Microsoft.VisualBasic.Mid(rs.Item("MatchDate"), 5, 2) & "/" & Microsoft.VisualBasic.Left(rs.Item("MatchDate"), 4)
                ' FixtureView.ResultCalculate receives the rating gap and the goal gap, both seen
                ' from the away team here. Its result is matched against 0 to 8 or "-" to choose
                ' the result icon.
                matchresult = FixtureView.ResultCalculate(rs.Item("AwayRating") - rs.Item("HomeRating"), rs.Item("AwayGoals") - rs.Item("HomeGoals"))

                Select Case matchresult

                    Case 0
                        shwResult = My.Resources.Resources._0
                    Case 1, 2
                        shwResult = My.Resources.Resources._1
                    Case 3
                        shwResult = My.Resources.Resources._2
                    Case 4
                        ' Code 4 is the only code that also checks the real score. The icon is _3
                        ' when the team won and _2 otherwise.
                        If rs("AwayGoals") > rs("HomeGoals") Then
                            shwResult = My.Resources.Resources._3
                        Else
                            shwResult = My.Resources.Resources._2
                        End If
                    Case 5
                        shwResult = My.Resources.Resources._3
                    Case 6, 7
                        shwResult = My.Resources.Resources._4
                    Case 8
                        shwResult = My.Resources.Resources._5
                    Case "-"
                        shwResult = My.Resources.Resources.line
                End Select
                ' Goals are whole numbers, so "over 2.5" means three or more in total. A 2-1 gives
                ' "O" and a 1-1 gives "U".
                If rs("HomeGoals") + rs("AwayGoals") > 2.5 Then
                    UO = "O"
                Else
                    UO = "U"
                End If
                ' The score column always reads home goals first, even for away games. The rating
                ' column is the team's rating minus the opponent's, and (A) marks an away game.
                DataGridView1.Rows.Add(shownDate, rs("HomeTeam") & " (A)", rs("HomeGoals") & "-" & rs("AwayGoals"), rs("AwayRating") - rs("HomeRating"), UO, shwResult)
                ' The row just added is the last one, so Count - 1 addresses it. Its Opponent cell
                ' gets the competition name as a tooltip.
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Opponent").ToolTipText = rs("Competition")

                ' Only the first five away games read, which are the five most recent, add a
                ' letter. formAll receives the same letter, so it collects letters from both
                ' branches.
                If AwayGames < 5 Then
                    If rs("HomeGoals") = rs("AwayGoals") Then
                        formA = formA & "D"
                        formAll = formAll & "D"
                    ElseIf rs("AwayGoals") > rs("HomeGoals") Then
                        formA = formA & "W"
                        formAll = formAll & "W"
                    Else
                        formA = formA & "L"
                        formAll = formAll & "L"
                    End If
                End If

                AwayScored = AwayScored + rs("AwayGoals")
                AwayConceded = AwayConceded + rs("HomeGoals")

                ' The scored-games counters count games where the team scored at least once. The
                ' "failed to score" percentages are built from them later.
                If rs("AwayGoals") + rs("HomeGoals") > 2.5 Then AwayOver25 = AwayOver25 + 1
                If rs("AwayGoals") > 0 Then
                    AllScoredGames = AllScoredGames + 1
                    AwayScoredGames = AwayScoredGames + 1
                End If

                ' Wins are split by which side had the higher rating. A win with equal ratings
                ' counts toward AwayWon but toward neither the ahead nor the behind count.
                If rs("HomeGoals") = rs("AwayGoals") Then
                    AwayDrawn = AwayDrawn + 1
                ElseIf rs("HomeGoals") < rs("AwayGoals") Then
                    AwayWon = AwayWon + 1
                    If rs("AwayRating") > rs("HomeRating") Then
                        AwayWonAhead = AwayWonAhead + 1
                    ElseIf rs("HomeRating") > rs("AwayRating") Then
                        AwayWonBehind = AwayWonBehind + 1
                    End If
                End If

                ' These count games with exactly one goal, exactly two, and three or more. Games
                ' where the team scored nothing fall in no bucket.
                If rs("AwayGoals") = 1 Then AwayScored1 = AwayScored1 + 1
                If rs("AwayGoals") = 2 Then AwayScored2 = AwayScored2 + 1
                If rs("AwayGoals") > 2 Then AwayScored3 = AwayScored3 + 1


                ' Equal ratings add to neither count, so Ahead + Behind can be smaller than
                ' AwayGames.
                If rs("AwayRating") > rs("HomeRating") Then
                    AwayAhead = AwayAhead + 1
                ElseIf rs("HomeRating") > rs("AwayRating") Then
                    AwayBehind = AwayBehind + 1
                End If

                AwayGames = AwayGames + 1
                AllGames = AllGames + 1

            ElseIf rs("HomeTeam") = Form1.showteam Then
                ' This mirrors the away branch with the roles swapped. The opponent is AwayTeam,
                ' marked (H), and every difference is home minus away.
                shownDate = Microsoft.VisualBasic.Right(rs.Item("MatchDate"), 2) & "/" & Microsoft.VisualBasic.Mid(rs.Item("MatchDate"), 5, 2) & "/" & Microsoft.VisualBasic.Left(rs.Item("MatchDate"), 4)
                matchresult = FixtureView.ResultCalculate(rs.Item("HomeRating") - rs.Item("AwayRating"), rs.Item("HomeGoals") - rs.Item("AwayGoals"))

                Select Case matchresult

                    Case 0
                        shwResult = My.Resources.Resources._0
                    Case 1, 2
                        shwResult = My.Resources.Resources._1
                    Case 3
                        shwResult = My.Resources.Resources._2
                    Case 4
                        If rs("HomeGoals") > rs("AwayGoals") Then
                            shwResult = My.Resources.Resources._3
                        Else
                            shwResult = My.Resources.Resources._2
                        End If
                    Case 5
                        shwResult = My.Resources.Resources._3
                    Case 6, 7
                        shwResult = My.Resources.Resources._4
                    Case 8
                        shwResult = My.Resources.Resources._5
                    Case "-"
                        shwResult = My.Resources.Resources.line
                End Select
                If rs("HomeGoals") + rs("AwayGoals") > 2.5 Then
                    UO = "O"
                Else
                    UO = "U"
                End If
                DataGridView1.Rows.Add(shownDate, rs("AwayTeam") & " (H)", rs("HomeGoals") & "-" & rs("AwayGoals"), rs("HomeRating") - rs("AwayRating"), UO, shwResult)
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Opponent").ToolTipText = rs("Competition")

                ' As with away form, only the five most recent home games add a letter to formH
                ' and formAll.
                If HomeGames < 5 Then
                    If rs("HomeGoals") = rs("AwayGoals") Then
                        formH = formH & "D"
                        formAll = formAll & "D"
                    ElseIf rs("HomeGoals") > rs("AwayGoals") Then
                        formH = formH & "W"
                        formAll = formAll & "W"
                    Else
                        formH = formH & "L"
                        formAll = formAll & "L"
                    End If
                End If
                HomeScored = HomeScored + rs("HomeGoals")
                HomeConceded = HomeConceded + rs("AwayGoals")

                If rs("HomeGoals") > 0 Then
                    HomeScoredGames = HomeScoredGames + 1
                    AllScoredGames = AllScoredGames + 1
                End If

                If rs("HomeGoals") + rs("AwayGoals") > 2.5 Then HomeOver25 = HomeOver25 + 1

                If rs("HomeGoals") = rs("AwayGoals") Then
                    HomeDrawn = HomeDrawn + 1
                ElseIf rs("HomeGoals") > rs("AwayGoals") Then
                    HomeWon = HomeWon + 1
                    If rs("HomeRating") > rs("AwayRating") Then
                        HomeWonAhead = HomeWonAhead + 1
                    ElseIf rs("AwayRating") > rs("HomeRating") Then
                        HomeWonBehind = HomeWonBehind + 1
                    End If
                End If

                If rs("HomeGoals") = 1 Then HomeScored1 = HomeScored1 + 1
                If rs("HomeGoals") = 2 Then HomeScored2 = HomeScored2 + 1
                If rs("HomeGoals") > 2 Then HomeScored3 = HomeScored3 + 1


                If rs("HomeRating") > rs("AwayRating") Then
                    HomeAhead = HomeAhead + 1
                ElseIf rs("AwayRating") > rs("HomeRating") Then
                    HomeBehind = HomeBehind + 1
                End If
                HomeGames = HomeGames + 1
                AllGames = AllGames + 1

            End If
        Loop
        ' The reader is closed before the results are written out, because the connection is not
        ' used again in this handler.
        rs.Close()

        txt_AllGames.Text = AllGames
        txt_HomeGames.Text = HomeGames
        txt_AwayGames.Text = AwayGames
        txt_homeForm.Text = formH
        txt_awayForm.Text = formA
        ' formAll can hold up to ten letters. Each of the first five matches read was added while
        ' its side still had fewer than five games, so the first five letters are the five latest
        ' matches overall.
        txt_allForm.Text = Microsoft.VisualBasic.Left(formAll, 5)
        txt_homeDrawn.Text = HomeDrawn
        txt_awayDrawn.Text = AwayDrawn
        txt_allDrawn.Text = HomeDrawn + AwayDrawn
        ' Losses are not counted directly; they are what is left after wins and draws. For
        ' example, 10 home games with 6 won and 2 drawn gives 2 lost.
        txt_homeLost.Text = HomeGames - HomeWon - HomeDrawn
        txt_awayLost.Text = AwayGames - AwayWon - AwayDrawn
        ' The overall loss total is read back from the two text boxes just filled, not recomputed
        ' from the counters.
        txt_allLost.Text = CInt(txt_homeLost.Text) + CInt(txt_awayLost.Text)
        txt_homeWon.Text = HomeWon
        txt_awayWon.Text = AwayWon
        txt_allWon.Text = HomeWon + AwayWon


        txt_homeOver25.Text = HomeOver25 & "/" & HomeGames

        ' This is the share of games without a goal. For example, 8 home games with 6 scored in
        ' gives (8-6)/8*100 = 25.00%. The zero-games branch avoids dividing by zero.
        If HomeGames > 0 Then
            txt_homeFailed.Text = FormatNumber(((HomeGames - HomeScoredGames) / (HomeGames) * 100), 2) & "%"
        Else
            txt_homeFailed.Text = "0.00%"
        End If

        txt_awayOver25.Text = AwayOver25 & "/" & AwayGames

        If AwayGames > 0 Then
            txt_awayFailed.Text = FormatNumber(((AwayGames - AwayScoredGames) / (AwayGames) * 100), 2) & "%"
        Else
            txt_awayFailed.Text = "0.00%"
        End If

        txt_allOver25.Text = HomeOver25 + AwayOver25 & "/" & AllGames

        If AllGames > 0 Then
            txt_allFailed.Text = FormatNumber(((AllGames - AllScoredGames) / (AllGames) * 100), 2) & "%"
        Else
            txt_allFailed.Text = "0.00%"
        End If


        ' Points use 3 for a win and 1 for a draw. For example, 4 wins and 2 draws in 10 games
        ' gives (12+2)/10 = 1.40.
        If HomeGames > 0 Then
            txt_HomePPG.Text = FormatNumber(((HomeWon * 3 + HomeDrawn) / HomeGames), 2)
            txt_HomeCPG.Text = FormatNumber((HomeConceded / HomeGames), 2)
            txt_HomeSPG.Text = FormatNumber((HomeScored / HomeGames), 2)

            ' The green tests read the formatted text back as numbers. They flag at least 2.00
            ' points, at most 1.00 conceded, at least 2.00 scored, or under 14.99% failed to
            ' score.
            If CDec(txt_HomePPG.Text) > 1.99 Then
                txt_HomePPG.BackColor = Color.LightGreen
            End If
            If CDec(txt_HomeCPG.Text) < 1.01 Then
                txt_HomeCPG.BackColor = Color.LightGreen
            End If
            If CDec(txt_HomeSPG.Text) > 1.99 Then
                txt_HomeSPG.BackColor = Color.LightGreen
            End If
            If CDec(Replace(txt_homeFailed.Text, "%", "")) < 14.99 Then
                txt_homeFailed.BackColor = Color.LightGreen
            End If


            ' The red limits are at most 1.00 points, at least 2.00 conceded, under 0.95 scored,
            ' or over 50% failed. No green range overlaps a red range, so each box gets at most
            ' one colour.
            If CDec(txt_HomePPG.Text) < 1.01 Then
                txt_HomePPG.BackColor = Color.Red
                txt_HomePPG.ForeColor = Color.White
            End If
            If CDec(txt_HomeCPG.Text) > 1.99 Then
                txt_HomeCPG.BackColor = Color.Red
                txt_HomeCPG.ForeColor = Color.White
            End If
            If CDec(txt_HomeSPG.Text) < 0.95 Then
                txt_HomeSPG.BackColor = Color.Red
                txt_HomeSPG.ForeColor = Color.White
            End If
            If Convert.ToDouble(CDec(Replace(txt_homeFailed.Text, "%", ""))) > 50 Then
                txt_homeFailed.BackColor = Color.Red
                txt_homeFailed.ForeColor = Color.White
            End If
        Else
            ' With no home games the averages are set to fixed zero text, and the colour checks
            ' are skipped.
            txt_HomePPG.Text = "0.00"
            txt_HomeCPG.Text = "0.00"
            txt_HomeSPG.Text = "0.00"
        End If

        ' The away averages and colours follow the same rules and thresholds as the home block.
        If AwayGames > 0 Then
            txt_AwayPPG.Text = FormatNumber(((AwayWon * 3 + AwayDrawn) / AwayGames), 2)
            txt_AwayCPG.Text = FormatNumber((AwayConceded / AwayGames), 2)
            txt_AwaySPG.Text = FormatNumber((AwayScored / AwayGames), 2)


            If CDec(txt_AwayPPG.Text) > 1.99 Then
                txt_AwayPPG.BackColor = Color.LightGreen
            End If
            If CDec(txt_AwayCPG.Text) < 1.01 Then
                txt_AwayCPG.BackColor = Color.LightGreen
            End If
            If CDec(txt_AwaySPG.Text) > 1.99 Then
                txt_AwaySPG.BackColor = Color.LightGreen
            End If
            If CDec(Replace(txt_awayFailed.Text, "%", "")) < 14.99 Then
                txt_awayFailed.BackColor = Color.LightGreen
            End If


            If CDec(txt_AwayPPG.Text) < 1.01 Then
                txt_AwayPPG.BackColor = Color.Red
                txt_AwayPPG.ForeColor = Color.White
            End If
            If CDec(txt_AwayCPG.Text) > 1.99 Then
                txt_AwayCPG.BackColor = Color.Red
                txt_AwayCPG.ForeColor = Color.White
            End If
            If CDec(txt_AwaySPG.Text) < 0.95 Then
                txt_AwaySPG.BackColor = Color.Red
                txt_AwaySPG.ForeColor = Color.White
            End If
            If Convert.ToDouble(CDec(Replace(txt_awayFailed.Text, "%", ""))) > 50 Then
                txt_awayFailed.BackColor = Color.Red
                txt_awayFailed.ForeColor = Color.White
            End If
        Else
            txt_AwayPPG.Text = "0.00"
            txt_AwayCPG.Text = "0.00"
            txt_AwaySPG.Text = "0.00"
        End If

        ' The combined figures come from summing the home and away counters, not from averaging
        ' the two averages.
        If AllGames > 0 Then

            txt_AllPPG.Text = FormatNumber((((HomeWon + AwayWon) * 3 + (HomeDrawn + AwayDrawn)) / AllGames), 2)
            txt_AllCPG.Text = FormatNumber(((HomeConceded + AwayConceded) / AllGames), 2)
            txt_AllSPG.Text = FormatNumber(((HomeScored + AwayScored) / AllGames), 2)

            If CDec(txt_AllPPG.Text) > 1.99 Then
                txt_AllPPG.BackColor = Color.LightGreen
            End If
            If CDec(txt_AllCPG.Text) < 1.01 Then
                txt_AllCPG.BackColor = Color.LightGreen
            End If
            If CDec(txt_AllSPG.Text) > 1.99 Then
                txt_AllSPG.BackColor = Color.LightGreen
            End If
            If CDec(Replace(txt_allFailed.Text, "%", "")) < 14.99 Then
                txt_allFailed.BackColor = Color.LightGreen
            End If


            If CDec(txt_AllPPG.Text) < 1.01 Then
                txt_AllPPG.BackColor = Color.Red
                txt_AllPPG.ForeColor = Color.White
            End If
            If CDec(txt_AllCPG.Text) > 1.99 Then
                txt_AllCPG.BackColor = Color.Red
                txt_AllCPG.ForeColor = Color.White
            End If
            If CDec(txt_AllSPG.Text) < 0.95 Then
                txt_AllSPG.BackColor = Color.Red
                txt_AllSPG.ForeColor = Color.White
            End If
            If Convert.ToDouble(CDec(Replace(txt_allFailed.Text, "%", ""))) > 50 Then
                txt_allFailed.BackColor = Color.Red
                txt_allFailed.ForeColor = Color.White
            End If

        Else
            txt_AllPPG.Text = "0.00"
            txt_AllCPG.Text = "0.00"
            txt_AllSPG.Text = "0.00"
        End If

        ' Each bucket is shown as a count over the games played at that venue, for example "3/10".
        txt_HomeScored1.Text = HomeScored1 & "/" & HomeGames
        txt_HomeScored2.Text = HomeScored2 & "/" & HomeGames
        txt_HomeScored3.Text = HomeScored3 & "/" & HomeGames

        txt_AwayScored1.Text = AwayScored1 & "/" & AwayGames
        txt_AwayScored2.Text = AwayScored2 & "/" & AwayGames
        txt_AwayScored3.Text = AwayScored3 & "/" & AwayGames

        txt_AllScored1.Text = HomeScored1 + AwayScored1 & "/" & AllGames
        txt_AllScored2.Text = HomeScored2 + AwayScored2 & "/" & AllGames
        txt_AllScored3.Text = HomeScored3 + AwayScored3 & "/" & AllGames

        ' Each figure is wins with the higher rating over games with the higher rating, and
        ' likewise for a lower rating. Games with equal ratings appear in neither.
        txt_HomeAhead.Text = HomeWonAhead & "/" & HomeAhead
        txt_homeBehind.Text = HomeWonBehind & "/" & HomeBehind
        txt_AwayAhead.Text = AwayWonAhead & "/" & AwayAhead
        txt_AwayBehind.Text = AwayWonBehind & "/" & AwayBehind
        txt_AllAhead.Text = HomeWonAhead + AwayWonAhead & "/" & HomeAhead + AwayAhead
        txt_AllBehind.Text = HomeWonBehind + AwayWonBehind & "/" & AwayBehind + HomeBehind


    End Sub

    ''' <summary>
    ''' The button's own caption records which panel is showing. Each click swaps the two panels and
    ''' flips the caption.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Button2.Text = "Previous Matches" Then
            pnl_statistics.Visible = False
            pnl_matchrecord.Visible = True
            ' The grid selects its first row by default, so clearing that selection shows the
            ' match list with no highlighted row.
            If DataGridView1.Rows.Count > 0 Then DataGridView1.Rows(0).Selected = False
            Button2.Text = "Team Statistics"
        Else
            pnl_statistics.Visible = True
            pnl_matchrecord.Visible = False
            Button2.Text = "Previous Matches"
        End If
    End Sub

End Class
