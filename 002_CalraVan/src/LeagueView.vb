' Lists the league competitions and, when one is picked, builds a standings table and league-wide
' statistics from database rows read through OleDb. The load handler fills the picker from Form1's
' parallel competition arrays. The selection handler opens the shared connection, reads the
' league's teams and then its matches, and tallies home, away and total records per team in a
' string matrix. From that matrix it derives rates and projected points, fills the grid and
' labels, and sorts the grid twice. SortCompare and UncastedIntegerCompare order the text cells as
' numbers, the Sorted handler renumbers positions, and clicking a team name opens a TeamView.
Imports System.Data.OleDb
Imports System.ComponentModel
Public Class LeagueView
    ''' <summary>
    ''' Loop counters: index 10 drives the load loop and index 0 the team-name searches in the
    ''' selection handler.
    ''' </summary>
    Dim holdcount(10) As Integer
    ''' <summary>
    ''' Shared by every selection; it is opened on the first one and closed only when the form is
    ''' disposed.
    ''' </summary>
    Public con As New Data.OleDb.OleDbConnection

    Private Sub LeagueView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmb_leagueSelect.Items.Clear()
        holdcount(10) = 0
        ' competitionnames and competitiontype are read as parallel arrays with the same index,
        ' and only entries of type "L" are offered.
        While holdcount(10) < UBound(Form1.competitionnames) + 1
            If Form1.competitiontype(holdcount(10)) = "L" Then
                cmb_leagueSelect.Items.Add(Form1.competitionnames(holdcount(10)))
            End If
            holdcount(10) = holdcount(10) + 1
        End While
    End Sub

    ''' <summary>
    ''' Rebuilds the whole view for the chosen league. It reads the teams, tallies every match of
    ''' the competition, derives per-team rates and projected points, and then fills the grid and
    ''' the comparison labels.
    ''' </summary>
    Private Sub cmb_leagueSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_leagueSelect.SelectedIndexChanged
        lgeView.Rows.Clear()
        Dim i As Integer
        Dim idx As Integer
        Dim n As Integer
        Dim findid As Integer
        Dim lgeInfo As String()
        Dim overallmatches As Integer
        Dim matchesfound As Integer
        Dim compmatches As Integer
        Dim datasource As String
        Dim provider As String
        Dim newMatches As OleDbDataReader
        Dim matchteam As String
        Dim projmatches As Integer
        Dim currentpoints As Decimal
        Dim modcoeff As Decimal

        provider = " Provider=Microsoft.Ace.OLEDB.12.0; Persist Security Info = False;"
        datasource = "Data Source = " & Application.StartupPath & "\CalraVan.accdb;Jet OLEDB:Database Password=DB_PASSWORD;"
        ' The connection opens on the first selection and stays open for later ones.
        If con.State = ConnectionState.Closed Then
            con.ConnectionString = provider & datasource
            con.Open()
        End If
        Dim rec As OleDbDataReader
        Dim inputcnt As Integer
        ' One row per team, so at most 31 teams fit. Columns: 0 name; 1-4 home
        ' played/won/drawn/lost; 5-8 the same away; 9-12 totals; 14, 16 and 18 home, away and
        ' overall points per game; 17 win rate; 19 points; 20 projected points; 21/22 home goals
        ' for/against; 23/24 away; 25/26 overall; 30/31 home/away over-2.5 games; 32 overall
        ' over-2.5 rate.
        Dim modstring(30, 33) As String
        inputcnt = 0
        Dim avgmodrating(30) As Decimal
        compmatches = 1
        Dim overcount(2) As Integer

        ' Fields 0, 2, 3 and 4 of the result are used: the league key for both queries, the match
        ' count used in the projection, the display name, and the resource name of the flag image.
        lgeInfo = Form1.getCompetitionData(cmb_leagueSelect.Text, 2)
        img_LeagueFlag.Image = My.Resources.ResourceManager.GetObject(lgeInfo(4))
        txt_LeagueName.Text = lgeInfo(3)

        idx = 0
        Do Until idx > 30
            n = 1
            Do Until n > 30
                ' Columns 1 to 30 start as "0" so each CDbl increment begins at zero. Column 0
                ' stays empty, which marks a row as unused.
                modstring(idx, n) = CStr(0)
                n = n + 1
            Loop
            idx = idx + 1
        Loop

        compmatches = lgeInfo(2)
        matchesfound = 0
        inputcnt = 0
        ' OleDb binds ? placeholders by position, so the parameter name given here does not select
        ' the placeholder.
        Dim selcommand As New OleDbCommand("SELECT * FROM Teams WHERE League = ?", con)
        selcommand.Parameters.AddWithValue("@League", lgeInfo(0))
        rec = selcommand.ExecuteReader
        While rec.Read
            ' Fields are read by position: field 1 is the team name and field 2 the rating that
            ' later scales the projection.
            modstring(inputcnt, 0) = CStr(rec(1))
            avgmodrating(inputcnt) = CDec(rec(2))
            inputcnt = inputcnt + 1
        End While
        rec.Close()
        Dim c As Integer
        c = 0
        Dim highdec As Decimal
        Dim lowdec As Decimal
        Dim scoredraws As Integer
        Dim goallessdraws As Integer
        Dim homewins As Integer
        Dim awaywins As Integer
        highdec = avgmodrating.Max
        For c = 0 To UBound(avgmodrating)
            ' This leaves lowdec at the smallest nonzero rating, so the empty slots never count as
            ' the minimum. For ratings 5, 3, 0, 0 it takes 5, then 3, and the zeros are skipped.
            If avgmodrating(c) < lowdec And avgmodrating(c) <> 0 Then
                lowdec = avgmodrating(c)
            End If
            If lowdec = 0 Then
                lowdec = avgmodrating(c)
            End If
        Next

        ' The ceiling is stretched past the top rating by one and a half times the spread. For a
        ' top rating of 80 and a low of 60 it becomes 80 + 30 = 110, so later rating/ceiling
        ' ratios stay below 1.
        highdec = highdec + ((highdec - lowdec) * 1.5)
        selcommand = New OleDbCommand("SELECT * FROM Matches WHERE Competition = ?", con)
        selcommand.Parameters.AddWithValue("@Competition", lgeInfo(0))
        newMatches = selcommand.ExecuteReader
        ' Each match row updates the home side's row, when that side is one of the league's teams,
        ' and the away side's row. The away side gets a new row if it has none yet.
        While newMatches.Read

            matchesfound = 1
            matchteam = CStr(newMatches(2))
            findid = -1
            ' Every match row is counted here, whether or not its teams are found, and this count
            ' is the divisor for the league result shares.
            overallmatches = overallmatches + 1


            If newMatches("HomeGoals") > newMatches("AwayGoals") Then
                homewins = homewins + 1
            End If

            If newMatches("AwayGoals") > newMatches("HomeGoals") Then
                awaywins = awaywins + 1
            End If

            ' Draws are split by score. A 1-1 draw is a score draw and a 0-0 draw is goalless.
            If newMatches("AwayGoals") = newMatches("HomeGoals") Then
                If newMatches("HomeGoals") > 0 Then
                    scoredraws = scoredraws + 1
                Else
                    goallessdraws = goallessdraws + 1
                End If
            End If


            holdcount(0) = 0
            ' Linear search by name. Setting the counter to 600 pushes it past UBound (30) so the
            ' loop ends after a hit, and findid keeps the matching row.
            While Not holdcount(0) > UBound(modstring)
                If modstring(holdcount(0), 0) = matchteam Then
                    findid = holdcount(0)
                    holdcount(0) = 600
                End If
                holdcount(0) = holdcount(0) + 1
            End While


            ' Goal thresholds use fields 6 and 7 by position. A 2-1 result (3 goals) counts toward
            ' over 1.5 and over 2.5 but not over 3.5.
            If newMatches(6) + newMatches(7) > 1.5 Then
                overcount(0) = overcount(0) + 1
            End If
            If newMatches(6) + newMatches(7) > 2.5 Then
                overcount(1) = overcount(1) + 1
            End If
            If newMatches(6) + newMatches(7) > 3.5 Then
                overcount(2) = overcount(2) + 1
            End If

            ' A home side missing from the league's team list gets no tally, unlike an away side.
            If findid <> -1 Then

                modstring(findid, 1) = CDbl(modstring(findid, 1)) + 1
                modstring(findid, 9) = CDbl(modstring(findid, 9)) + 1
                If newMatches("HomeGoals") + newMatches("AwayGoals") > 2.5 Then
                    modstring(findid, 30) = CDbl(modstring(findid, 30)) + 1
                End If
                ' Field 6 is taken as the home score and field 7 as the away score, so this branch
                ' records a home win in both the home columns and the total columns.
                If newMatches(6) > newMatches(7) Then
                    modstring(findid, 2) = CDbl(modstring(findid, 2)) + 1
                    modstring(findid, 10) = CDbl(modstring(findid, 10)) + 1
                ElseIf newMatches(6) = newMatches(7) Then
                    modstring(findid, 3) = CDbl(modstring(findid, 3)) + 1
                    modstring(findid, 11) = CDbl(modstring(findid, 11)) + 1
                Else
                    modstring(findid, 4) = CDbl(modstring(findid, 4)) + 1
                    modstring(findid, 12) = CDbl(modstring(findid, 12)) + 1
                End If

                ' The field value is numeric, so + adds it to the numeric text of the cell, and
                ' the sum is stored back as text.
                modstring(findid, 21) = CStr(modstring(findid, 21) + newMatches(6))
                modstring(findid, 22) = CStr(modstring(findid, 22) + newMatches(7))


                modstring(findid, 25) = CStr(modstring(findid, 25) + newMatches(6))
                modstring(findid, 26) = CStr(modstring(findid, 26) + newMatches(7))


            End If

            matchteam = CStr(newMatches(3))
            findid = -1
            holdcount(0) = 0
            While Not holdcount(0) > UBound(modstring)
                If modstring(holdcount(0), 0) = matchteam Then
                    findid = holdcount(0)
                    holdcount(0) = 600
                End If
                holdcount(0) = holdcount(0) + 1
            End While

            ' An away side not yet listed takes the next free row at inputcnt, and its rating is
            ' fetched by team name. That raises inputcnt, which the projection later uses as the
            ' team count.
            If findid = -1 Then
                findid = inputcnt
                modstring(findid, 0) = matchteam
                selcommand = New OleDbCommand("SELECT * FROM Teams WHERE TeamName = ?", con)
                selcommand.Parameters.AddWithValue("@TeamName", matchteam)
                rec = selcommand.ExecuteReader
                While rec.Read
                    avgmodrating(findid) = CDec(rec(2))
                End While
                rec.Close()
                inputcnt = inputcnt + 1
            End If

            If findid <> -1 Then
                modstring(findid, 5) = CDbl(modstring(findid, 5)) + 1
                modstring(findid, 9) = CDbl(modstring(findid, 9)) + 1

                If newMatches("HomeGoals") + newMatches("AwayGoals") > 2.5 Then
                    modstring(findid, 31) = CDbl(modstring(findid, 31)) + 1
                End If
                If newMatches(7) > newMatches(6) Then
                    modstring(findid, 6) = CDbl(modstring(findid, 6)) + 1
                    modstring(findid, 10) = CDbl(modstring(findid, 10)) + 1

                ElseIf newMatches(6) = newMatches(7) Then
                    modstring(findid, 7) = CDbl(modstring(findid, 7)) + 1
                    modstring(findid, 11) = CDbl(modstring(findid, 11)) + 1

                Else
                    modstring(findid, 8) = CDbl(modstring(findid, 8)) + 1
                    modstring(findid, 12) = CDbl(modstring(findid, 12)) + 1

                End If

                ' For the away side the scores swap roles: field 7 is its goals for and field 6
                ' its goals against.
                modstring(findid, 23) = CStr(modstring(findid, 23) + newMatches(7))
                modstring(findid, 24) = CStr(modstring(findid, 24) + newMatches(6))

                modstring(findid, 25) = CStr(modstring(findid, 25) + newMatches(7))
                modstring(findid, 26) = CStr(modstring(findid, 26) + newMatches(6))

            End If


        End While

        newMatches.Close()

        ' Derived columns and all league statistics are produced only when the competition has at
        ' least one match.
        If matchesfound = 1 Then
            projmatches = 0
            i = 0
            Dim overgames As Integer
            Dim playedgames As Integer
            While i < UBound(modstring) + 1
                If modstring(i, 0) <> "" Then
                    ' Points per home game is (wins × 3 + draws) / home games played. For example,
                    ' 6 wins and 2 draws in 10 games give 2.00.
                    modstring(i, 14) = FormatNumber((CDbl(modstring(i, 2)) * 3 + CDbl(modstring(i, 3))) / CDbl(modstring(i, 1)), 2)
                    ' Raw over-2.5 counts must be read here, before the next two lines replace
                    ' columns 30 and 31 with percentage text such as "60%".
                    overgames = CInt(modstring(i, 30)) + CInt(modstring(i, 31))
                    playedgames = CInt(modstring(i, 1)) + CInt(modstring(i, 5))
                    modstring(i, 32) = FormatPercent(overgames / playedgames, 0)
                    modstring(i, 30) = FormatPercent(CInt(modstring(i, 30)) / CInt(modstring(i, 1)), 0)
                    modstring(i, 31) = FormatPercent(CInt(modstring(i, 31)) / CInt(modstring(i, 5)), 0)
                    modstring(i, 16) = FormatNumber((CDbl(modstring(i, 6)) * 3 + CDbl(modstring(i, 7))) / CDbl(modstring(i, 5)), 2)
                    If CDbl(modstring(i, 10)) > 0 Then
                        ' The rate is rounded to two places before scaling. For example, 7 wins in
                        ' 12 games gives 0.58, shown as "58%". Zero wins skip the division and
                        ' show "0%".
                        modstring(i, 17) = CStr(CDbl(FormatNumber(CDbl(modstring(i, 10)) / CDbl(modstring(i, 9)), 2)) * 100) & "%"
                    Else
                        modstring(i, 17) = "0%"
                    End If
                    modstring(i, 18) = FormatNumber((CDbl(modstring(i, 10)) * 3 + CDbl(modstring(i, 11))) / CDbl(modstring(i, 9)), 2)
                    modstring(i, 19) = CStr(CDbl(modstring(i, 10)) * 3 + CDbl(modstring(i, 11)))
                    ' Remaining games per venue are estimated as team count × the competition's
                    ' match figure / 2. For example, 20 teams with a figure of 2 give 20.
                    projmatches = CInt(inputcnt * compmatches / 2)
                    modcoeff = avgmodrating(i) / highdec
                    currentpoints = CInt(modstring(i, 19))
                    ' Projected points = (remaining home games × home PPG + remaining away games ×
                    ' away PPG) × rating/ceiling + current points. For example, (10 × 2.00 + 10 ×
                    ' 1.00) × 0.727 + 40 gives 61.8, shown as "62".
                    modstring(i, 20) = CStr((projmatches - CDbl(modstring(i, 1))) * CDbl(modstring(i, 14)) + (projmatches - CDbl(modstring(i, 5))) * CDbl(modstring(i, 16)))
                    modstring(i, 20) = CStr(CDbl(modstring(i, 20)) * modcoeff)
                    modstring(i, 20) = CStr(CDbl(modstring(i, 20)) + currentpoints)
                    modstring(i, 20) = FormatNumber(modstring(i, 20), 0)
                    n = 1
                    Do Until n > 33
                        ' Any cell whose text is exactly NaN, as a division by a zero game count
                        ' can give, is reset. The per-game columns get "0.00" and the others get
                        ' "0".
                        If modstring(i, n) = "NaN" Then
                            If n = 18 Or n = 16 Or n = 14 Then
                                modstring(i, n) = "0.00"
                            Else
                                modstring(i, n) = "0"
                            End If
                        End If
                        n = n + 1
                    Loop
                    ' Grid order: a position placeholder of 0 (renumbered by the Sorted handler),
                    ' name, home P/W/D/L/GF/GA/over-2.5%, the same for away, total P/W/D/L/GF/GA,
                    ' win rate, goal difference, overall over-2.5%, points and projected points.
                    ' The percentage cells land at indexes 8, 15, 22 and 24.
                    lgeView.Rows.Add(0, modstring(i, 0), modstring(i, 1), modstring(i, 2), modstring(i, 3), modstring(i, 4), _
                                     modstring(i, 21), modstring(i, 22), modstring(i, 30), modstring(i, 5), modstring(i, 6), _
                                     modstring(i, 7), modstring(i, 8), modstring(i, 23), modstring(i, 24), modstring(i, 31), _
                                     modstring(i, 9), modstring(i, 10), modstring(i, 11), modstring(i, 12), modstring(i, 25), _
                                     modstring(i, 26), modstring(i, 17), CInt(modstring(i, 25)) - CInt(modstring(i, 26)), _
                                     modstring(i, 32), modstring(i, 19), modstring(i, 20))
                End If
                i = i + 1
            End While

            If overallmatches > 0 Then

                lbl_lghmewin.Text = FormatPercent(homewins / overallmatches, 2)
                lbl_lgeawwin.Text = FormatPercent(awaywins / overallmatches, 2)
                lbl_lgesd.Text = FormatPercent(scoredraws / overallmatches, 2)
                lbl_lge00draw.Text = FormatPercent(goallessdraws / overallmatches, 2)

                ' Each share is compared with a fixed reference rate. For example, 50 home wins in
                ' 100 matches give 0.50 − 0.4549, shown in green as "+4.51%". At or below the
                ' reference the label is red and carries no "+".
                If (homewins / overallmatches) * 100 - 45.49 > 0 Then
                    lb_hwcom.Text = "+" & FormatPercent(homewins / overallmatches - 0.4549, 2)
                    lb_hwcom.ForeColor = Color.DarkGreen
                Else
                    lb_hwcom.Text = (FormatPercent(homewins / overallmatches - 0.4549, 2))
                    lb_hwcom.ForeColor = Color.DarkRed
                End If
                If (awaywins / overallmatches) * 100 - 29.61 > 0 Then
                    lb_awcom.Text = "+" & FormatPercent((awaywins / overallmatches) - 0.2961, 2)
                    lb_awcom.ForeColor = Color.DarkGreen
                Else
                    lb_awcom.Text = (FormatPercent((awaywins / overallmatches) - 0.2961, 2))
                    lb_awcom.ForeColor = Color.DarkRed
                End If
                If (scoredraws / overallmatches) * 100 - 17.54 > 0 Then
                    lb_sdcom.Text = "+" & FormatPercent((scoredraws / overallmatches) - 0.1754, 2)
                    lb_sdcom.ForeColor = Color.DarkGreen
                Else
                    lb_sdcom.Text = (FormatPercent((scoredraws / overallmatches) - 0.1754, 2))
                    lb_sdcom.ForeColor = Color.DarkRed
                End If
                If (goallessdraws / overallmatches) * 100 - 7.34 > 0 Then
                    lb_nsdcom.Text = "+" & FormatPercent((goallessdraws / overallmatches) - 0.0734, 2)
                    lb_nsdcom.ForeColor = Color.DarkGreen
                Else
                    lb_nsdcom.Text = (FormatPercent((goallessdraws / overallmatches) - 0.0734, 2))
                    lb_nsdcom.ForeColor = Color.DarkRed
                End If
            End If

            Dim totalHomeGames As Integer
            Dim totalHomeGoals As Integer
            Dim totalAwayGames As Integer
            Dim totalAwayGoals As Integer
            i = 0
            While i < UBound(modstring) + 1
                ' Unused rows hold "0" in these columns and add nothing. totalHomeGames counts the
                ' home games of listed teams and is the divisor for the over rates below. It
                ' equals overallmatches only when every home side was found.
                totalHomeGames = totalHomeGames + modstring(i, 1)
                totalHomeGoals = totalHomeGoals + modstring(i, 21)
                totalAwayGames = totalAwayGames + modstring(i, 5)
                totalAwayGoals = totalAwayGoals + modstring(i, 23)
                i = i + 1
            End While

            Dim hgpgg As Decimal
            ' For example, 150 home goals over 100 home games gives 1.50.
            hgpgg = CDec(FormatNumber(totalHomeGoals / totalHomeGames, 2))
            lbl_HGpG.Text = hgpgg
            Dim agpgg As Decimal
            agpgg = CDec(FormatNumber(totalAwayGoals / totalAwayGames, 2))
            lbl_AGpG.Text = agpgg

            Dim hppgg As Decimal
            ' Every match has exactly one home side, so total goals divided by home games gives
            ' goals per match.
            hppgg = CDec(FormatNumber((totalHomeGoals + totalAwayGoals) / totalHomeGames, 2))

            Dim hbiasg As Decimal
            ' The overallmatches terms cancel, so this is the ratio of home to away goals. For
            ' example, 1.28 is then shifted by −1 and shown as "+0.28".
            hbiasg = (totalHomeGoals / overallmatches) / (totalAwayGoals / overallmatches)
            ' With no home goals the ratio is 0, and the −1 shift is skipped, so the bias shows 0
            ' rather than −1.
            If hbiasg = 0 Then
                hbiasg = "0.00"
            Else
                hbiasg = FormatNumber(hbiasg, 2) - 1
                If hbiasg.ToString.Length > 4 Then
                    ' Only the first five characters of the text are kept. For example, "-0.28"
                    ' fits exactly.
                    hbiasg = Strings.Left(hbiasg, 5)
                End If
            End If
            If hbiasg > 0 Then
                lbl_HomeBias.Text = "+" & hbiasg
            Else
                lbl_HomeBias.Text = hbiasg
            End If


            ' The difference is compared with a fixed reference. For example, 1.60 − 1.53 is shown
            ' in green as "+0.07".
            If (FormatNumber(hgpgg - 1.53, 2)) > 0 Then
                lb_caHGpG.Text = "+" & FormatNumber(hgpgg - 1.53, 2)
                lb_caHGpG.ForeColor = Color.DarkGreen
            Else
                lb_caHGpG.Text = FormatNumber(hgpgg - 1.53, 2)
                lb_caHGpG.ForeColor = Color.DarkRed
            End If
            If (FormatNumber(agpgg - 1.17, 2)) > 0 Then
                lb_caAGpG.Text = "+" & FormatNumber(agpgg - 1.17, 2)
                lb_caAGpG.ForeColor = Color.DarkGreen
            Else
                lb_caAGpG.Text = FormatNumber(agpgg - 1.17, 2)
                lb_caAGpG.ForeColor = Color.DarkRed
            End If
            If (FormatNumber(hppgg - 2.7, 2)) > 0 Then
                lb_caAvGpG.Text = "+" & FormatNumber(hppgg - 2.7, 2)
                lb_caAvGpG.ForeColor = Color.DarkGreen
            Else
                lb_caAvGpG.Text = FormatNumber(hppgg - 2.7, 2)
                lb_caAvGpG.ForeColor = Color.DarkRed
            End If

            lbl_HPpG.Text = hppgg

            If (FormatNumber(hppgg - 2.7, 2)) > 0 Then
                lb_caAvGpG.Text = "+" & FormatNumber(hppgg - 2.7, 2)
                lb_caAvGpG.ForeColor = Color.DarkGreen
            Else
                lb_caAvGpG.Text = FormatNumber(hppgg - 2.7, 2)
                lb_caAvGpG.ForeColor = Color.DarkRed
            End If

            ' For example, 80 games over 1.5 goals in 100 listed home games show "80.00%", and the
            ' comparison label shows "+4.34%" against the 75.66 reference.
            lbl_overs15.Text = FormatNumber(((overcount(0) / totalHomeGames) * 100), 2) & "%"
            If ((overcount(0) / totalHomeGames) * 100) - 75.66 > 0 Then
                lb_cmO15.Text = "+" & FormatPercent((overcount(0) / totalHomeGames) - 0.7566, 2)
                lb_cmO15.ForeColor = Color.DarkGreen
            Else
                lb_cmO15.Text = (FormatPercent((overcount(0) / totalHomeGames) - 0.7566, 2))
                lb_cmO15.ForeColor = Color.DarkRed
            End If

            lbl_overs25.Text = FormatNumber(((overcount(1) / totalHomeGames) * 100), 2) & "%"
            If ((overcount(1) / totalHomeGames) * 100) - 50.65 > 0 Then
                lb_cmO25.Text = "+" & FormatPercent((overcount(1) / totalHomeGames) - 0.5065, 2)
                lb_cmO25.ForeColor = Color.DarkGreen
            Else
                lb_cmO25.Text = (FormatPercent((overcount(1) / totalHomeGames) - 0.5065, 2))
                lb_cmO25.ForeColor = Color.DarkRed
            End If

            lbl_overs35.Text = FormatNumber(((overcount(2) / totalHomeGames) * 100), 2) & "%"
            If ((overcount(2) / totalHomeGames) * 100) - 28.69 > 0 Then
                lb_cmO35.Text = "+" & FormatPercent((overcount(2) / totalHomeGames) - 0.2869, 2)
                lb_cmO35.ForeColor = Color.DarkGreen
            Else
                lb_cmO35.Text = (FormatPercent((overcount(2) / totalHomeGames) - 0.2869, 2))
                lb_cmO35.ForeColor = Color.DarkRed
            End If

            With lgeView
                .RowsDefaultCellStyle.BackColor = Color.White
            End With

            Dim scol As DataGridViewColumn
            ' The first sort ranks teams by projected points so each row can be stamped with its
            ' predicted finish, such as "1st". The second sort, by points, sets the final order
            ' while each row keeps its projected rank. Each sort also triggers the Sorted handler,
            ' which renumbers Pos.
            scol = lgeView.Columns("ProjPoints")
            lgeView.Sort(scol, ListSortDirection.Descending)
            For idx = 0 To lgeView.Rows.Count - 1
                lgeView.Rows(idx).Cells("PredictedFinish").Value = CStr(idx + 1) & GetOrdinal(idx + 1)
            Next

            scol = lgeView.Columns("Points")
            lgeView.Sort(scol, ListSortDirection.Descending)

            If lgeView.Rows.Count > 0 Then
                lgeView.Rows(0).Selected = False
            End If

            lgeView.Rows(0).Selected = False
        End If

        ' The panels are shown even when no matches were found, so the name and flag appear above
        ' an empty grid. DoEvents lets the form repaint before the handler returns.
        pnl_LeagueName.Visible = True
        pnl_leaguestatistics.Visible = True
        lgeView.Visible = True
        pnl_headers.Visible = True
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Returns the English ordinal suffix. For example, 1 gives "st", 22 gives "nd", 13 gives "th"
    ''' and 112 gives "th". Values below 1 match no case, so the result is Nothing.
    ''' </summary>
    Public Function GetOrdinal(Number As Integer) As String

        If CStr(Number).Length > 2 Then
            Dim holdSub As Integer
            Dim subset As String
            subset = CStr(Number).Substring(CStr(Number).Length - 2, 2) 'Get the last two digits of the number
            holdSub = CInt(subset)
            If holdSub >= 11 And holdSub <= 13 Then 'Due to special grammar rules, forced to 11th 12th and 13th for numbers such as 111 - 113
                Select Case holdSub
                    Case 11, 12, 13
                        GetOrdinal = "th"
                        Exit Function
                End Select
            End If
        End If

        ' From 21 up, only the last digit decides. For example, 121 reaches this point because its
        ' last two digits (21) are not 11 to 13, and it gets "st".
        If Number >= 21 Then
            Dim holdMagnitude As Integer
            Dim subset As String
            subset = Number.ToString.Substring(CStr(Number).Length - 1, 1) 'Get the last digit of the number
            holdMagnitude = CInt(subset)
            Select Case holdMagnitude
                Case 1
                    Return "st"
                Case 2
                    Return "nd"
                Case 3
                    Return "rd"
                Case 0, 4, 5, 6, 7, 8, 9
                    Return "th"
            End Select
        Else 'Basic sorting for below 21

            Select Case Number
                Case 1
                    Return "st"
                Case 2
                    Return "nd"
                Case 3
                    Return "rd"
                Case 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20
                    Return "th"
            End Select

        End If
    End Function

    ''' <summary>
    ''' Every comparison but the Team column's is handled here, and for column 0 SortResult stays 0.
    ''' The percentage columns (2.5+ and WR%) are compared without their "%".
    ''' </summary>
    Private Sub lgeView_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles lgeView.SortCompare
        If e.Column.Index > 1 Then
            If e.Column.Index <> 8 And e.Column.Index <> 15 And e.Column.Index <> 22 And e.Column.Index <> 24 Then
                e.SortResult = UncastedIntegerCompare(lgeView.Rows(e.RowIndex1).Cells(e.Column.Index).Value, lgeView.Rows(e.RowIndex2).Cells(e.Column.Index).Value)
            Else
                e.SortResult = UncastedIntegerCompare(Replace(lgeView.Rows(e.RowIndex1).Cells(e.Column.Index).Value, "%", ""), Replace(lgeView.Rows(e.RowIndex2).Cells(e.Column.Index).Value, "%", ""))
            End If
            ' Ties in the overall over-2.5% column (24) and the points column (25) are broken by
            ' goal difference. For example, two teams on 40 points are then ordered by their GD
            ' values.
            If e.SortResult = 0 And (e.Column.Index = 24 Or e.Column.Index = 25) Then
                e.SortResult = UncastedIntegerCompare(lgeView.Rows(e.RowIndex1).Cells("GD").Value, lgeView.Rows(e.RowIndex2).Cells("GD").Value)
                e.Handled = True
            End If
        End If
        e.Handled = e.Column.Index <> 1
    End Sub

    ''' <summary>
    ''' Pos is filled only by this renumbering loop, once the rows stand in their sorted order.
    ''' </summary>
    Private Sub lgeView_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles lgeView.Sorted
        If lgeView.Rows.Count > 0 Then
            Dim rowIndex As Integer
            For rowIndex = 0 To lgeView.RowCount - 1
                lgeView.Rows(rowIndex).Selected = False
                lgeView.Rows(rowIndex).Cells(0).Value = rowIndex + 1
            Next
        End If
    End Sub
    ''' <summary>
    ''' Compares cell text as decimals and returns 1, −1 or 0. Text that is not numeric, such as the
    ''' ordinal "12th", loses its last two characters and compares as 12. Text that still does not
    ''' parse makes Decimal.Parse throw.
    ''' </summary>
    Private Function UncastedIntegerCompare(value1 As String, value2 As String) As Integer
        Dim pos As Integer
        Dim decvalue1 As Decimal
        Dim decvalue2 As Decimal
        If IsNumeric(value1) = False Then
            value1 = Strings.Left(value1, value1.Length - 2)
        End If
        If IsNumeric(value2) = False Then
            value2 = Strings.Left(value2, value2.Length - 2)
        End If
        decvalue1 = Decimal.Parse(value1)
        decvalue2 = Decimal.Parse(value2)

        If value1 < 0 Then
            pos = 0
        End If

        If Not decvalue1.Equals(decvalue2) Then

            If decvalue1 > decvalue2 Then
                Return 1
            Else
                Return -1
            End If
        Else
            Return 0
        End If
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the connection that the selection handler leaves open across selections.
    ''' </summary>
    Private Sub LeagueView_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        con.Close()
    End Sub

    Private Sub lgeView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lgeView.CellContentClick
        If e.ColumnIndex = 1 Then
            ' Column 1 holds the team name. It is stored in Form1.showteam before a new TeamView
            ' is created and shown, and the form's Tag carries the same name with a prefix.
            Form1.showteam = CStr(lgeView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            Dim holdform As Form
            holdform = New TeamView
            holdform.Tag = "Team_Form_" & Form1.showteam
            holdform.Show()
        End If

    End Sub

    Private Sub lbl_AGpG_Click(sender As System.Object, e As System.EventArgs) Handles lbl_AGpG.Click

    End Sub
End Class
