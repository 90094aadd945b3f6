' Loads the fixtures for the date chosen in DateTimePicker1 from the local .accdb database through
' OleDb and shows one DataGridView1 row per fixture. Each row holds the rating gap, five recent
' form images per team, combined averages, an over-count and two stats strings.
' DateTimePicker1_ValueChanged builds every row, scores each past match with ResultCalculate, and
' then makes a second pass over the grid to colour cells. FixtureView_Load starts the first load.
' The hover, click, sort, filter and save handlers read the columns by fixed index, so they depend
' on the argument order of that handler's Rows.Add call. The shared connection con is opened on
' demand and closed when the form is disposed.
Imports System.Data.OleDb
Public Class FixtureView
    ''' <summary>
    ''' One connection is shared by every handler. DateTimePicker1_ValueChanged and Button2_Click
    ''' open it only when it is closed, and FixtureView_Disposed closes it, so after the first load
    ''' it stays open for the form's lifetime.
    ''' </summary>
    Public con As New OleDbConnection
    Public splittip() As String
    ''' <summary>
    ''' Holds the summary text of the last hovered form, team or flag cell, which
    ''' datagridview1_CellMouseEnter copies into Label7.
    ''' </summary>
    Public cellenterstr As String
    ''' <summary>
    ''' Public flag that DateTimePicker1_ValueChanged sets to 0 just before each Rows.Add call and
    ''' back to 1 just after it.
    ''' </summary>
    Public showme As Integer = 1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Disposing the form raises Disposed, and the shared connection is closed there.
        Me.Dispose()
    End Sub

    Private Sub FixtureView_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Runs whenever the form is disposed, including through Button1_Click, so the connection
        ' opened by the loaders is released.
        con.Close()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ' The grid and controls are hidden and the delay panel shown first. DoEvents lets that
        ' repaint before the blocking database work below, which runs on the UI thread.
        DataGridView1.Visible = False
        pnl_delay.Visible = True
        Panel1.Visible = False
        txt_delay.Text = "Preparing Match Data..."
        pnl_controls.Visible = False
        Application.DoEvents()

        Dim flagimage As String
        Dim watched As Boolean
        Dim fixtureid As Integer
        Dim fixture() As String
        Dim homeresult() As String
        Dim awayresult() As String
        Dim homegoaldiff() As String
        Dim awaygoaldiff() As String
        Dim homedateres() As String
        Dim awaydateres() As String
        Dim amom() As Boolean
        Dim homerating As Decimal
        Dim awayrating As Decimal
        Dim RatingDomH As String
        Dim RatingDomA As String
        Dim homestats As String
        Dim awaystats As String
        Dim allws(1) As Integer
        Dim allls(1) As Integer
        Dim homews(1) As Integer
        Dim homels(1) As Integer
        Dim awayws(1) As Integer
        Dim awayls(1) As Integer
        Dim selcommand As OleDbCommand
        Dim rec As OleDbDataReader
        Dim provider As String
        Dim datasource As String
        Dim fixtures() As String
        Dim compindex As Integer
        Dim rowamount As Integer
        Dim awayrowamount As Integer
        Dim recentmatches As Integer
        Dim combinedmatches As Integer
        Dim matchcount As Integer
        Dim combinedfor As Integer
        Dim combinedagainst As Integer
        Dim teamfor As Integer
        Dim teamagainst As Integer
        Dim homegames As Integer
        Dim homefor As Integer
        Dim homeagainst As Integer
        Dim awaygames As Integer
        Dim awayfor As Integer
        Dim awayagainst As Integer
        Dim avgfor As String
        Dim avgagainst As String
        Dim overstr As String
        Dim tooltipstr As String
        Dim tooltipastr As String
        Dim tthcolor As System.Drawing.Color
        Dim tthacolor As System.Drawing.Color
        Dim homestrongattack, homeweakattack, homestrongdefence, homeweakdefence As Boolean
        Dim awaystrongattack, awayweakattack, awaystrongdefence, awayweakdefence As Boolean
        Dim overparts() As String

        Dim sqlcmd As New OleDbCommand
        Dim sqlstr As String = ""
        Dim BeforeDate As String = ""
        Dim rowcounter As Integer = 0
        Dim overcount As Integer = 0

        txt_strongattacks.Text = ""
        txt_weakattacks.Text = ""

        ' The connection string is assigned only while con is closed, because an open
        ' OleDbConnection does not accept a new ConnectionString.
        provider = " Provider=Microsoft.Ace.OLEDB.12.0; Persist Security Info = False;"
        datasource = "Data Source = " & Application.StartupPath & "\CalraVan.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        If con.State = ConnectionState.Closed Then
            con.ConnectionString = provider & datasource
            con.Open()

        End If

        ' Rewrites one competition name stored without an apostrophe to the spelling with one; the
        ' doubled quote is SQL escaping. Those fixtures then join to their Competitions row
        ' through SearchString below. This runs on every date change.
        sqlstr = "UPDATE Fixtures SET Competition = 'Johnstone''s Paint' WHERE Competition = 'Johnstones Paint'"
        sqlcmd = New OleDbCommand(sqlstr, con)
        sqlcmd.ExecuteNonQuery()

        ' Builds an eight-digit yyyyMMdd key. Month 3 and day 5 become "03" and "05" after the
        ' four-digit year, so CInt gives an integer that matches the MatchDate column and orders
        ' the same way as the calendar.
        BeforeDate = DateTimePicker1.Value.Year & DateTimePicker1.Value.Month.ToString("00") & DateTimePicker1.Value.Day.ToString("00")

        ' The join drops any fixture with no Competitions row whose SearchString equals its
        ' Competition. The rest come back ordered by the competition's SortOrder, then by home
        ' team.
        selcommand = New OleDbCommand("SELECT f.*, c.CompetitionName FROM Fixtures f, Competitions c WHERE f.MatchDate = ? AND c.SearchString = f.Competition ORDER BY c.SortOrder, f.HomeTeam ASC", con)
        selcommand.Parameters.AddWithValue("?", CInt(BeforeDate))

        rec = selcommand.ExecuteReader
        Do While rec.Read

            ' Grows the array by one slot per row. fixtures stays Nothing when the date has no
            ' fixtures, and the IsNot Nothing check further down relies on that.
            ReDim Preserve fixtures(rowcounter)

            ' Packs fields 1, 2, 4, 0 and 5 into one comma string. Split reads them back as
            ' fixture(0) home team, fixture(1) away team, fixture(2) watch flag, fixture(3) ID and
            ' fixture(4) competition, so it relies on no field containing a comma.
            fixtures(rowcounter) = rec(1) & "," & rec(2) & "," & rec(4) & "," & rec(0) & "," & rec(5)

            rowcounter = rowcounter + 1

        Loop
        rec.Close()

        ' Old rows are removed before refilling. rowcounter is reset because from here on it is
        ' also the index of the grid row being filled.
        DataGridView1.Rows.Clear()
        rowcounter = 0

        ' Same yyyyMMdd key as above, used as the exclusive upper bound on each team's past
        ' matches.
        BeforeDate = DateTimePicker1.Value.ToString("yyyyMMdd")

        ReDim fixture(4)
        ReDim homeresult(4)
        ReDim homedateres(4)
        ReDim homegoaldiff(4)
        ReDim awaygoaldiff(4)
        ReDim awayresult(4)
        ReDim awaydateres(4)

        RatingDomH = ""
        RatingDomA = ""
        rowamount = 0
        awayrowamount = 0
        watched = False
        fixtureid = 0
        matchcount = 0
        combinedfor = 0
        combinedagainst = 0
        ' amom holds one flag per form slot: 0-4 for the home team's recent matches and 5-9 for
        ' the away team's. A flag is true when that team won the match on goals, and it only
        ' matters for a score of 4 in the image mapping.
        ReDim amom(10)

        If fixtures IsNot Nothing Then
            For rowcounter = 0 To UBound(fixtures)

                ' Each packed string contains at least four commas, so this test passes for every
                ' entry and rowcounter stays equal to the row index that Rows.Add produces below.
                If fixtures(rowcounter).Length <> 0 Then
                    fixture = Split(fixtures(rowcounter), ",")

                    ' Removes one trailing tab or space from the away team name so it matches
                    ' TeamName and the Matches team columns exactly. Only a single trailing
                    ' character is removed.
                    If Strings.Right(fixture(1), 1) = vbTab Or Strings.Right(fixture(1), 1) = " " Then
                        fixture(1) = Strings.Left(fixture(1), fixture(1).Length - 1)
                    End If

                    ' The stored watch flag becomes the checkbox in column 0, and Button2_Click
                    ' writes it back as '1' or '0'.
                    If fixture(2) = "" Or fixture(2) = "0" Then
                        watched = False
                    ElseIf fixture(2) = "1" Then
                        watched = True

                    End If

                    ' The string ID is converted to Integer implicitly. It goes into column 1,
                    ' which Button2_Click uses to address the Fixtures row.
                    fixtureid = fixture(3)

                    ' Looks up the flag resource name for this competition in Form1's two parallel
                    ' lists. Setting compindex to 500 pushes it past the upper bound, so the For
                    ' loop ends at the first match.
                    For compindex = 0 To UBound(Form1.competitionlist)
                        If Form1.competitionlist(compindex) = fixture(4) Then

                            flagimage = Form1.competitionflags(compindex)
                            compindex = 500
                        End If
                    Next

                    ' A team with no Teams row gets no rating, streaks or stats, not the previous
                    ' fixture's.
                    homerating = 0
                    awayrating = 0
                    homestats = Nothing
                    awaystats = Nothing
                    ' ReDim without Preserve gives fresh two-slot arrays of zeros, with slot 0 for
                    ' the home team and slot 1 for the away team.
                    ReDim allws(1), allls(1), homews(1), homels(1), awayws(1), awayls(1)

                    ' Only HomeStats is read from the home team's row, and only AwayStats from the
                    ' away team's row below. If a name has several rows, the last one read wins.
                    selcommand = New OleDbCommand("SELECT * FROM Teams WHERE TeamName = ?", con)
                    selcommand.Parameters.AddWithValue("?", fixture(0))
                    rec = selcommand.ExecuteReader

                    Do While rec.Read
                        ' The home team's rating and its all-games, home and away streaks fill
                        ' slot 0 of each array.
                        homerating = rec("Rating")
                        allls(0) = rec("AllLossStreak")
                        allws(0) = rec("AllWinStreak")
                        homels(0) = rec("HomeLossStreak")
                        homews(0) = rec("HomeWinStreak")
                        awayls(0) = rec("AwayLossStreak")
                        awayws(0) = rec("AwayWinStreak")

                        If Not rec("HomeStats") Is DBNull.Value Then
                            homestats = rec("HomeStats")

                        End If

                    Loop
                    rec.Close()

                    ' Mirrors the home lookup for the away team and fills slot 1 of each streak
                    ' array.
                    selcommand = New OleDbCommand("SELECT * FROM Teams WHERE TeamName = ?", con)
                    selcommand.Parameters.AddWithValue("?", fixture(1))
                    rec = selcommand.ExecuteReader

                    Do While rec.Read
                        awayrating = rec("Rating")
                        allls(1) = rec("AllLossStreak")
                        allws(1) = rec("AllWinStreak")
                        homels(1) = rec("HomeLossStreak")
                        homews(1) = rec("HomeWinStreak")
                        awayls(1) = rec("AwayLossStreak")
                        awayws(1) = rec("AwayWinStreak")

                        If Not rec("AwayStats") Is DBNull.Value Then
                            awaystats = rec("AwayStats")

                        End If

                    Loop
                    rec.Close()

                    ' Only the stronger side gets the gap, as a string made from the Decimal, and
                    ' the other side gets an empty string. Ratings 62.5 and 55 give RatingDomH
                    ' "7.5" and RatingDomA "". These values go into columns 4 and 11, where being
                    ' empty or not drives the colouring, the hover tooltips and the sorting.
                    If (homerating - awayrating) > 0 Then
                        RatingDomH = homerating - awayrating
                        RatingDomA = ""
                    Else
                        RatingDomA = awayrating - homerating
                        RatingDomH = ""

                    End If

                    ' Equal ratings fall into the Else branch above with a gap of 0, so both sides
                    ' are set to "0" instead of leaving one cell empty.
                    If (homerating - awayrating) = 0 Then
                        RatingDomH = "0"
                        RatingDomA = "0"
                    End If

                    ' Every per-fixture slot is reset, so a team with fewer than five past matches
                    ' shows "-" (the line image) in its unused slots instead of the previous
                    ' fixture's form.
                    homeresult(0) = "-"
                    homeresult(1) = "-"
                    homeresult(2) = "-"
                    homeresult(3) = "-"
                    homeresult(4) = "-"
                    awayresult(0) = "-"
                    awayresult(1) = "-"
                    awayresult(2) = "-"
                    awayresult(3) = "-"
                    awayresult(4) = "-"
                    homegoaldiff(0) = 0
                    homegoaldiff(1) = 0
                    homegoaldiff(2) = 0
                    homegoaldiff(3) = 0
                    homegoaldiff(4) = 0
                    awaygoaldiff(0) = 0
                    awaygoaldiff(1) = 0
                    awaygoaldiff(2) = 0
                    awaygoaldiff(3) = 0
                    awaygoaldiff(4) = 0
                    homedateres(0) = ""
                    homedateres(1) = ""
                    homedateres(2) = ""
                    homedateres(3) = ""
                    homedateres(4) = ""
                    awaydateres(0) = ""
                    awaydateres(1) = ""
                    awaydateres(2) = ""
                    awaydateres(3) = ""
                    awaydateres(4) = ""
                    recentmatches = 0
                    overcount = 0
                    matchcount = 0
                    combinedfor = 0
                    combinedagainst = 0
                    avgagainst = "-"
                    avgfor = "-"
                    teamfor = 0
                    teamagainst = 0
                    combinedmatches = 0
                    homefor = 0
                    homeagainst = 0
                    homegames = 0
                    awayfor = 0
                    awayagainst = 0
                    awaygames = 0

                    ' Fetches the home team's past matches, home or away, newest first and
                    ' strictly before the chosen date. The loop keeps at most five.
                    selcommand = New OleDbCommand("SELECT * FROM Matches WHERE MatchDate <  ? AND (HomeTeam = ? OR AwayTeam = ?) ORDER BY MatchDate DESC", con)
                    selcommand.Parameters.AddWithValue("?", CInt(BeforeDate))
                    selcommand.Parameters.AddWithValue("?", fixture(0))
                    selcommand.Parameters.AddWithValue("?", fixture(0))
                    rec = selcommand.ExecuteReader
                    rowamount = 0
                    Do While rec.Read And rowamount < 5

                        ' Columns 2 and 3 are the two team names, 4 and 5 the two sides' ratings,
                        ' 6 and 7 their goals, and 9 a text field quoted in the summary. Each
                        ' branch reads these from the fixture team's own side, so a positive goal
                        ' difference always means that team won.
                        If rec(2) = fixture(0) Then
                            recentmatches = recentmatches + 1
                            ' A match counts toward the over-count when its two goal totals add up
                            ' to 3 or more, the first whole number above 2.5.
                            If rec("HomeGoals") + rec("AwayGoals") > 2.5 Then
                                overcount = overcount + 1
                            End If

                            ' Goal difference from this team's point of view: a 3-1 home win
                            ' stores 2.
                            homegoaldiff(rowamount) = rec(6) - rec(7)
                            teamfor = teamfor + rec(6)
                            teamagainst = teamagainst + rec(7)
                            combinedmatches = combinedmatches + 1

                            If CDbl(homegoaldiff(rowamount)) > 0 Then
                                amom(rowamount) = True
                            Else
                                amom(rowamount) = False
                            End If

                            ' Rating gap from this team's point of view, which later becomes the
                            ' first argument to ResultCalculate. It is kept as text first so the
                            ' summary line can quote it.
                            homeresult(rowamount) = rec(4) - rec(5)

                            ' MatchDate is stored as yyyyMMdd. The last two characters, characters
                            ' 5-6 and the first four give a dd/MM/yyyy date.
                            homedateres(rowamount) = Strings.Right(rec("MatchDate"), 2) & "/" & Mid(rec("MatchDate"), 5, 2) & "/" & Strings.Left(rec("MatchDate"), 4) & " - "
                            homedateres(rowamount) = homedateres(rowamount) & rec(9) & " - "
                            homedateres(rowamount) = homedateres(rowamount) & rec(2) & " " & rec(6) & "-" & rec(7) & " " & rec(3) & " - "
                            combinedfor = combinedfor + rec(6)
                            combinedagainst = combinedagainst + rec(7)
                            matchcount = matchcount + 1

                            If CDbl(homeresult(rowamount)) < 0 Then
                                ' Replace strips the minus sign, so a gap of -4.5 reads "behind by
                                ' 4.5".
                                homedateres(rowamount) = homedateres(rowamount) & fixture(0) & " behind by " & Replace(homeresult(rowamount), "-", "")

                            ElseIf CDbl(homeresult(rowamount)) = 0 Then
                                homedateres(rowamount) = homedateres(rowamount) & "Ratings Tied"
                            Else
                                homedateres(rowamount) = homedateres(rowamount) & fixture(0) & " ahead by " & homeresult(rowamount)

                            End If

                            ' The rating-gap text is replaced by a 0-8 score, which the image loop
                            ' below maps to a form picture.
                            homeresult(rowamount) = ResultCalculate(CDec(homeresult(rowamount)), CInt(homegoaldiff(rowamount)))

                        Else
                            ' The team was the away side, so goals and ratings are read the other
                            ' way round: a 1-2 away win gives a goal difference of 1.
                            recentmatches = recentmatches + 1
                            If rec("HomeGoals") + rec("AwayGoals") > 2.5 Then
                                overcount = overcount + 1
                            End If

                            homegoaldiff(rowamount) = rec(7) - rec(6)
                            teamfor = teamfor + rec(7)
                            combinedmatches = combinedmatches + 1
                            teamagainst = teamagainst + rec(6)

                            If CDbl(homegoaldiff(rowamount)) > 0 Then
                                amom(rowamount) = True
                            Else
                                amom(rowamount) = False
                            End If

                            homeresult(rowamount) = rec(5) - rec(4)
                            combinedfor = combinedfor + rec(7)
                            combinedagainst = combinedagainst + rec(6)
                            matchcount = matchcount + 1

                            ' The summary still lists the match as home team, score, away team,
                            ' whichever side the fixture team played.
                            homedateres(rowamount) = Strings.Right(rec("MatchDate"), 2) & "/" & Mid(rec("MatchDate"), 5, 2) & "/" & Strings.Left(rec("MatchDate"), 4) & " - "
                            homedateres(rowamount) = homedateres(rowamount) & rec(9) & " - "
                            homedateres(rowamount) = homedateres(rowamount) & rec(2) & " " & rec(6) & "-" & rec(7) & " " & rec(3) & " - "

                            If CDbl(homeresult(rowamount)) < 0 Then
                                homedateres(rowamount) = homedateres(rowamount) & fixture(0) & " behind by " & Replace(homeresult(rowamount), "-", "")

                            ElseIf CDbl(homeresult(rowamount)) = 0 Then
                                homedateres(rowamount) = homedateres(rowamount) & "Ratings Tied"
                            Else
                                homedateres(rowamount) = homedateres(rowamount) & fixture(0) & " ahead by " & homeresult(rowamount)

                            End If

                            homeresult(rowamount) = ResultCalculate(CDec(homeresult(rowamount)), CInt(homegoaldiff(rowamount)))

                        End If

                        rowamount = rowamount + 1
                    Loop

                    rec.Close()

                    ' These totals are for the home team alone and are reset below. combinedfor,
                    ' combinedagainst, combinedmatches, recentmatches and overcount keep adding across
                    ' both teams.
                    homegames = matchcount
                    homefor = teamfor
                    homeagainst = teamagainst

                    ' These are cleared so the away team's query builds its own per-team totals.
                    ' The combined counters keep running.
                    teamfor = 0
                    teamagainst = 0
                    matchcount = 0

                    ' Same query for the away team. Its form fills the awayresult and awaydateres
                    ' arrays and slots 5-9 of amom.
                    selcommand = New OleDbCommand("SELECT * FROM Matches WHERE MatchDate <  ? AND (HomeTeam = ? OR AwayTeam = ?) ORDER BY MatchDate DESC", con)
                    selcommand.Parameters.AddWithValue("?", CInt(BeforeDate))
                    selcommand.Parameters.AddWithValue("?", fixture(1))
                    selcommand.Parameters.AddWithValue("?", fixture(1))
                    rec = selcommand.ExecuteReader
                    awayrowamount = 0
                    Do While rec.Read And awayrowamount < 5

                        If rec(2) = fixture(1) Then
                            recentmatches = recentmatches + 1
                            If rec("HomeGoals") + rec("AwayGoals") > 2.5 Then
                                overcount = overcount + 1
                            End If

                            awaygoaldiff(awayrowamount) = rec(6) - rec(7)
                            teamfor = teamfor + rec(6)
                            teamagainst = teamagainst + rec(7)
                            combinedmatches = combinedmatches + 1

                            If CDbl(awaygoaldiff(awayrowamount)) > 0 Then
                                ' Away slots are offset by 5 so they line up with form images 5-9.
                                amom(awayrowamount + 5) = True
                            Else
                                amom(awayrowamount + 5) = False
                            End If

                            awayresult(awayrowamount) = rec(4) - rec(5)
                            combinedfor = combinedfor + rec(6)
                            combinedagainst = combinedagainst + rec(7)
                            matchcount = matchcount + 1

                            awaydateres(awayrowamount) = Strings.Right(rec("MatchDate"), 2) & "/" & Mid(rec("MatchDate"), 5, 2) & "/" & Strings.Left(rec("MatchDate"), 4) & " - "
                            awaydateres(awayrowamount) = awaydateres(awayrowamount) & rec(9) & " - "
                            awaydateres(awayrowamount) = awaydateres(awayrowamount) & rec(2) & " " & rec(6) & "-" & rec(7) & " " & rec(3) & " - "

                            If CDbl(awayresult(awayrowamount)) < 0 Then
                                awaydateres(awayrowamount) = awaydateres(awayrowamount) & fixture(1) & " behind by " & Replace(awayresult(awayrowamount), "-", "")

                            ElseIf CDbl(awayresult(awayrowamount)) = 0 Then
                                awaydateres(awayrowamount) = awaydateres(awayrowamount) & "Ratings Tied"
                            Else
                                awaydateres(awayrowamount) = awaydateres(awayrowamount) & fixture(1) & " ahead by " & awayresult(awayrowamount)

                            End If

                            awayresult(awayrowamount) = ResultCalculate(CDec(awayresult(awayrowamount)), CInt(awaygoaldiff(awayrowamount)))

                        Else
                            recentmatches = recentmatches + 1
                            If rec("HomeGoals") + rec("AwayGoals") > 2.5 Then
                                overcount = overcount + 1
                            End If

                            teamfor = teamfor + rec(7)
                            teamagainst = teamagainst + rec(6)
                            awaygoaldiff(awayrowamount) = rec(7) - rec(6)
                            combinedmatches = combinedmatches + 1

                            If CDbl(awaygoaldiff(awayrowamount)) > 0 Then
                                amom(awayrowamount + 5) = True
                            Else
                                amom(awayrowamount + 5) = False
                            End If

                            awayresult(awayrowamount) = rec(5) - rec(4)
                            combinedfor = combinedfor + rec(7)
                            matchcount = matchcount + 1
                            combinedagainst = combinedagainst + rec(6)

                            awaydateres(awayrowamount) = Strings.Right(rec("MatchDate"), 2) & "/" & Mid(rec("MatchDate"), 5, 2) & "/" & Strings.Left(rec("MatchDate"), 4) & " - "
                            awaydateres(awayrowamount) = awaydateres(awayrowamount) & rec(9) & " - "
                            awaydateres(awayrowamount) = awaydateres(awayrowamount) & rec(2) & " " & rec(6) & "-" & rec(7) & " " & rec(3) & " - "

                            If CDbl(awayresult(awayrowamount)) < 0 Then
                                awaydateres(awayrowamount) = awaydateres(awayrowamount) & fixture(1) & " behind by " & Replace(awayresult(awayrowamount), "-", "")

                            ElseIf CDbl(awayresult(awayrowamount)) = 0 Then
                                awaydateres(awayrowamount) = awaydateres(awayrowamount) & "Ratings Tied"
                            Else
                                awaydateres(awayrowamount) = awaydateres(awayrowamount) & fixture(1) & " ahead by " & awayresult(awayrowamount)

                            End If

                            awayresult(awayrowamount) = ResultCalculate(CDec(awayresult(awayrowamount)), CInt(awaygoaldiff(awayrowamount)))

                        End If

                        awayrowamount = awayrowamount + 1
                    Loop
                    rec.Close()

                    ' Games played, goals for and goals against for the away team over at most
                    ' five matches, used for the momentum flags.
                    awaygames = matchcount
                    awayfor = teamfor
                    awayagainst = teamagainst

                    '*********** FIGURE AVERAGES

                    If combinedmatches > 8 Then
                        ' Averages appear only when the two teams have nine or ten past matches
                        ' between them. For example, 14 scored and 11 conceded over 10 matches
                        ' give 1.40 and 1.10. Both figures are pooled over the two teams, not kept
                        ' per team.
                        avgfor = FormatNumber(combinedfor / combinedmatches, 2)
                        avgagainst = FormatNumber(combinedagainst / combinedmatches, 2)

                    Else
                        avgfor = "-"
                        avgagainst = "-"

                    End If

                    '********* FIGURE MOMENTUM

                    homestrongattack = False
                    ' All eight flags are cleared for each fixture, so only this fixture's figures
                    ' can set them.
                    homeweakattack = False
                    homeweakdefence = False
                    homestrongdefence = False
                    awaystrongattack = False
                    awayweakattack = False
                    awayweakdefence = False
                    awaystrongdefence = False

                    ' Flags are set only when both teams have five past matches, so each average
                    ' is over exactly five games. A home team scoring 11 gives 2.2, above 2.1,
                    ' which is a strong attack. Conceding 3 gives 0.6, below 0.7, which is a
                    ' strong defence.
                    If homegames > 4 And awaygames > 4 Then

                        If homefor / homegames > 2.1 Then
                            homestrongattack = True
                        End If

                        If homefor / homegames < 0.7 Then
                            homeweakattack = True
                        End If

                        If homeagainst / homegames < 0.7 Then
                            homestrongdefence = True
                        End If

                        If homeagainst / homegames > 2.1 Then
                            homeweakdefence = True
                        End If

                        If awayfor / awaygames > 2.1 Then
                            awaystrongattack = True
                        End If

                        If awayfor / awaygames < 0.7 Then
                            awayweakattack = True
                        End If

                        If awayagainst / awaygames < 0.7 Then
                            awaystrongdefence = True
                        End If

                        If awayagainst / awaygames > 2.1 Then
                            awayweakdefence = True
                        End If

                    End If

                    ' A fixture is listed only when one side's attack flag pairs with the other
                    ' side's opposite defence flag. The name in capitals is the side the pairing
                    ' favours: the stronger attack in this list and the stronger defence in the
                    ' weak-attack list.
                    If homestrongattack And awayweakdefence Then
                        txt_strongattacks.Text = txt_strongattacks.Text & UCase(fixture(0)) & " vs. " & fixture(1) & vbCrLf

                    End If

                    If homeweakattack And awaystrongdefence Then
                        txt_weakattacks.Text = txt_weakattacks.Text & fixture(0) & " vs. " & UCase(fixture(1)) & vbCrLf

                    End If

                    If awaystrongattack And homeweakdefence Then
                        txt_strongattacks.Text = txt_strongattacks.Text & fixture(0) & " vs. " & UCase(fixture(1)) & vbCrLf

                    End If

                    If awayweakattack And homestrongdefence Then
                        txt_weakattacks.Text = txt_weakattacks.Text & UCase(fixture(0)) & " vs. " & fixture(1) & vbCrLf

                    End If

                    ' Indexes 0-4 take the home team's scores and 5-9 the away team's. fxtresult
                    ' holds the image, and fxtresultn holds the number later stored in each form
                    ' cell's Tag for the Button3 filter.
                    Dim fxtresult(10) As System.Drawing.Image
                    Dim fxtresultn(10) As String
                    Dim homeres As String
                    For i As Integer = 0 To 9
                        If i < 5 Then
                            homeres = homeresult(i)
                        Else
                            homeres = awayresult(i - 5)
                        End If
                        ' Scores 0-8 from ResultCalculate map to six images. Scores 1 and 2 share
                        ' _1, and 6 and 7 share _4. A 4 becomes _3 when the team won on goals and
                        ' _2 otherwise. A slot with no match ("-") gets the line image and the tag
                        ' "xx", which the filter skips as non-numeric.
                        Select Case homeres
                            Case 0
                                fxtresult(i) = My.Resources._0
                                fxtresultn(i) = 0
                            Case 1, 2
                                fxtresult(i) = My.Resources._1
                                fxtresultn(i) = 1
                            Case 3
                                fxtresult(i) = My.Resources._2
                                fxtresultn(i) = 2
                            Case 4
                                If amom(i) Then
                                    fxtresult(i) = My.Resources._3
                                    fxtresultn(i) = 3
                                Else
                                    fxtresult(i) = My.Resources._2
                                    fxtresultn(i) = 2
                                End If
                            Case 5
                                fxtresult(i) = My.Resources._3
                                fxtresultn(i) = 3
                            Case 6, 7
                                fxtresult(i) = My.Resources._4
                                fxtresultn(i) = 4
                            Case 8
                                fxtresult(i) = My.Resources._5
                                fxtresultn(i) = 5
                            Case "-"
                                fxtresult(i) = My.Resources.line
                                fxtresultn(i) = "xx"
                        End Select
                    Next

                    ' The over-count text, such as "6 / 10", pools the matches of both teams. The
                    ' second pass splits it on spaces to colour the cell.
                    If recentmatches > 0 Then
                        overstr = overcount & " / " & recentmatches

                    End If

                    ' Fewer than four past matches between the two teams shows "-", which also
                    ' covers the case where no match was found.
                    If recentmatches < 4 Then
                        overstr = "-"

                    End If

                    showme = 0

                    ' The argument order fixes the column layout that other handlers read by
                    ' index. Column 0 is the watch flag, 1 the ID, 2 the flag and 3 the home team.
                    ' Column 4 is the home gap, 5-9 the home form and 10 the away team. Column 11
                    ' is the away gap, 12-16 the away form, 17-18 the averages and 19 the
                    ' over-count. Columns 20-21 hold the stats strings, 22-26 the home summaries
                    ' and 27-31 the away summaries.
                    DataGridView1.Rows.Add(watched, fixtureid, My.Resources.ResourceManager.GetObject(flagimage), fixture(0), RatingDomH, fxtresult(0), fxtresult(1), fxtresult(2), fxtresult(3), fxtresult(4), fixture(1), RatingDomA, fxtresult(5), fxtresult(6), fxtresult(7), fxtresult(8), fxtresult(9), avgfor, avgagainst, overstr, homestats, awaystats, homedateres(0), homedateres(1), homedateres(2), homedateres(3), homedateres(4), awaydateres(0), awaydateres(1), awaydateres(2), awaydateres(3), awaydateres(4))
                    showme = 1

                    ' The flag cell's tooltip names the competition.
                    DataGridView1.Rows(rowcounter).Cells(2).ToolTipText = fixture(4)

                    tooltipstr = ""
                    tooltipastr = ""

                    ' Only the home team's home streaks and the away team's away streaks are
                    ' checked. The all-games streak is mentioned only when it is longer. A losing
                    ' streak is tested after a winning one, so if both exceed 3 the losing text
                    ' and the blue colour win.
                    If homews(0) > 3 Then

                        If allws(0) > homews(0) Then
                            tooltipstr = homews(0) & " game home win streak (" & allws(0) & " all games win streak)"
                        Else
                            tooltipstr = homews(0) & " game home win streak"

                        End If

                        tthcolor = System.Drawing.Color.LightGreen

                    End If

                    If awayws(1) > 3 Then
                        If allws(1) > awayws(1) Then
                            tooltipastr = awayws(1) & " game away win streak (" & allws(1) & " all games win streak)"

                        Else
                            tooltipastr = awayws(1) & " game away win streak"
                        End If
                        tthacolor = System.Drawing.Color.LightGreen

                    End If

                    If homels(0) > 3 Then
                        If allls(0) > homels(0) Then
                            tooltipstr = homels(0) & " game home losing streak (" & allls(0) & " all games losing streak)"
                        Else
                            tooltipstr = homels(0) & " game home losing streak"
                        End If

                        tthcolor = System.Drawing.Color.LightBlue

                    End If

                    If awayls(1) > 3 Then
                        If allls(1) > awayls(1) Then
                            tooltipastr = awayls(1) & " game away losing streak (" & allls(1) & " all games losing streak)"
                        Else
                            tooltipastr = awayls(1) & " game away losing streak"

                        End If
                        tthacolor = System.Drawing.Color.LightBlue

                    End If
                    ' tthcolor and tthacolor are set only in the branches that set the texts, so a
                    ' team cell is coloured only when it also gets a streak tooltip.
                    If tooltipstr <> "" Then
                        DataGridView1.Rows(rowcounter).Cells(3).ToolTipText = tooltipstr
                        DataGridView1.Rows(rowcounter).Cells(3).Style.BackColor = tthcolor

                    End If
                    If tooltipastr <> "" Then
                        DataGridView1.Rows(rowcounter).Cells(10).ToolTipText = tooltipastr
                        DataGridView1.Rows(rowcounter).Cells(10).Style.BackColor = tthacolor

                    End If
                    ' The tags carry the numeric form level behind each image, because image cells
                    ' cannot be compared by value. Button3_Click filters on them.
                    DataGridView1.Rows(rowcounter).Cells(5).Tag = fxtresultn(0)
                    DataGridView1.Rows(rowcounter).Cells(6).Tag = fxtresultn(1)
                    DataGridView1.Rows(rowcounter).Cells(7).Tag = fxtresultn(2)
                    DataGridView1.Rows(rowcounter).Cells(8).Tag = fxtresultn(3)
                    DataGridView1.Rows(rowcounter).Cells(9).Tag = fxtresultn(4)
                    DataGridView1.Rows(rowcounter).Cells(12).Tag = fxtresultn(5)
                    DataGridView1.Rows(rowcounter).Cells(13).Tag = fxtresultn(6)
                    DataGridView1.Rows(rowcounter).Cells(14).Tag = fxtresultn(7)
                    DataGridView1.Rows(rowcounter).Cells(15).Tag = fxtresultn(8)
                    DataGridView1.Rows(rowcounter).Cells(16).Tag = fxtresultn(9)

                End If
            Next
        End If

        ' Second pass over the finished grid. It colours the averages, the over-count and the
        ' rating gaps from the cell values rather than from the local variables.
        rowcounter = 0

        ' Singular wording is used only for exactly one row.
        If DataGridView1.Rows.Count <> 1 Then
            txt_fixturecount.Text = DataGridView1.Rows.Count & " Fixtures Loaded"
        Else
            txt_fixturecount.Text = DataGridView1.Rows.Count & " Fixture Loaded"

        End If
        ReDim overparts(2)

        Do While rowcounter < DataGridView1.Rows.Count
            ' Combined averages that sum above 3.51 turn green and those below 2.01 turn blue. For
            ' example, 1.40 and 1.10 sum to 2.50 and stay uncoloured.
            If DataGridView1.Rows(rowcounter).Cells("CAvF").Value <> "-" Then

                If CDec(DataGridView1.Rows(rowcounter).Cells("CAvF").Value) + CDec(DataGridView1.Rows(rowcounter).Cells("CAvA").Value) > 3.51 Then

                    DataGridView1.Rows(rowcounter).Cells("CAvF").Style.BackColor = System.Drawing.Color.LightGreen
                    DataGridView1.Rows(rowcounter).Cells("CAvA").Style.BackColor = System.Drawing.Color.LightGreen

                End If

                If CDec(DataGridView1.Rows(rowcounter).Cells("CAvF").Value) + CDec(DataGridView1.Rows(rowcounter).Cells("CAvA").Value) < 2.01 Then
                    DataGridView1.Rows(rowcounter).Cells("CAvF").Style.BackColor = System.Drawing.Color.LightBlue
                    DataGridView1.Rows(rowcounter).Cells("CAvA").Style.BackColor = System.Drawing.Color.LightBlue

                End If

            End If

            ' "6 / 10" splits into "6", "/" and "10", and 6 / 10 = 0.6 leaves the cell plain. 8 /
            ' 10 would turn it green and 2 / 10 blue.
            If DataGridView1.Rows(rowcounter).Cells("ScorePred").Value <> "-" Then

                Dim overtext As String = DataGridView1.Rows(rowcounter).Cells("ScorePred").Value.ToString()
                overparts = overtext.Split(" "c)

                If CDec(overparts(0) / overparts(2)) > 0.75 Then
                    DataGridView1.Rows(rowcounter).Cells("ScorePred").Style.BackColor = System.Drawing.Color.LightGreen

                ElseIf CDec(overparts(0) / overparts(2)) < 0.25 Then
                    DataGridView1.Rows(rowcounter).Cells("ScorePred").Style.BackColor = System.Drawing.Color.LightBlue

                End If

            End If

            ' Only one side normally holds a gap, so ARat is checked only when HRat is empty. A
            ' tie puts "0" in both, which is not above 50.
            If DataGridView1.Rows(rowcounter).Cells("HRat").Value <> "" Then
                If CInt(DataGridView1.Rows(rowcounter).Cells("HRat").Value) > 50 Then
                    DataGridView1.Rows(rowcounter).Cells("HRat").Style.BackColor = System.Drawing.Color.LightBlue

                End If

            ElseIf DataGridView1.Rows(rowcounter).Cells("ARat").Value <> "" Then
                If CInt(DataGridView1.Rows(rowcounter).Cells("ARat").Value) > 50 Then
                    DataGridView1.Rows(rowcounter).Cells("ARat").Style.BackColor = System.Drawing.Color.LightBlue

                End If

            End If

            rowcounter = rowcounter + 1
        Loop

        ' When the grid is empty, the delay panel stays visible and shows the no-matches message
        ' instead.
        If DataGridView1.Rows.Count > 0 Then
            ' Clears the default selection on the first row, so no row looks picked after loading.
            DataGridView1.Rows(0).Selected = False
            DataGridView1.Visible = True
            pnl_delay.Visible = False
            pnl_controls.Visible = True

        Else
            txt_delay.Text = "There are no matches scheduled for the selected date."
            Panel1.Visible = False
            Application.DoEvents()

        End If

    End Sub

    ''' <summary>
    ''' Hover handler. It moves the current cell, which the CellPainting handler outlines in red,
    ''' and fills Label7 and the stats grid DataGridView3 from hidden columns of the hovered row.
    ''' </summary>
    Public Sub datagridview1_CellMouseEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellMouseEnter
        If e.RowIndex <> -1 Then

            ' A form image column maps to its summary text. Home images 5-9 plus 17 give columns
            ' 22-26, and away images 12-16 plus 15 give columns 27-31. Hovering the third home
            ' image (column 7) shows column 24.
            If (e.ColumnIndex > 4 And e.ColumnIndex < 10) Or (e.ColumnIndex > 11 And e.ColumnIndex < 17) Then
                If e.ColumnIndex > 4 And e.ColumnIndex < 10 Then
                    cellenterstr = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex + 17).Value

                ElseIf e.ColumnIndex > 11 And e.ColumnIndex < 17 Then
                    cellenterstr = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex + 15).Value

                End If

                Label7.Text = cellenterstr
                Panel1.Visible = True

                DataGridView1.CurrentCell = DataGridView1(e.ColumnIndex, e.RowIndex)

            End If

        End If
        If (e.ColumnIndex = 4 Or e.ColumnIndex = 11) And Not e.RowIndex = -1 Then

            If DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value <> "" Then

                ' The tooltip depends on the gap after CInt, which rounds to nearest with ties to
                ' even. "7.5" becomes 8 and reads MUCH better, "4.2" becomes 4 and reads BETTER,
                ' and "2" reads SLIGHTLY. An empty gap gets no tooltip.
                If CInt(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) > 6.99 Then
                    DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "MUCH better than opponent on CalraVan Team Power Ratings"

                ElseIf CInt(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) > 3.99 Then
                    DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "BETTER than opponent on CalraVan Team Power Ratings"

                Else
                    DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "SLIGHTLY better than opponent on CalraVan Team Power Ratings"

                End If
                ' Moves the outline to that side's first form image, column 5 or 12.
                DataGridView1.CurrentCell = DataGridView1(e.ColumnIndex + 1, e.RowIndex)
            End If

        ElseIf e.RowIndex <> -1 And (e.ColumnIndex = 10 Or e.ColumnIndex = 3 Or e.ColumnIndex = 2) Then
            ' Team and flag columns move the outline to the side's first form image: columns 3 and
            ' 2 go to 5, and column 10 goes to 12. The panel then shows that side's most recent
            ' match summary.
            If e.ColumnIndex <> 2 Then
                DataGridView1.CurrentCell = DataGridView1(e.ColumnIndex + 2, e.RowIndex)

            Else
                DataGridView1.CurrentCell = DataGridView1(e.ColumnIndex + 3, e.RowIndex)

            End If

            If e.ColumnIndex = 10 Then
                cellenterstr = DataGridView1.Rows(e.RowIndex).Cells("AGC1").Value

            ElseIf e.ColumnIndex = 3 Or e.ColumnIndex = 2 Then
                cellenterstr = DataGridView1.Rows(e.RowIndex).Cells("HGC1").Value

            End If

            Label7.Text = cellenterstr
            Panel1.Visible = True

        End If

        ' Rebuilds the two-row stats grid only when the hovered row's home team differs from the
        ' name in curteam, so moving within one row does not redo the work. curteam is updated
        ' further down.
        If e.RowIndex <> -1 _
                   AndAlso DataGridView1.Rows(e.RowIndex).Cells("HomeData").Value <> "" AndAlso curteam.Text <> DataGridView1.Rows(e.RowIndex).Cells(3).Value Then
            DataGridView3.Rows.Clear()

            Dim awaygcpg As Decimal
            Dim awaygpg As Decimal
            Dim homegcpg As Decimal
            Dim homegpg As Decimal
            Dim statparts() As String

            ' The stats string is split on "//". Part 0 divides parts 4 and 5 for the per-game
            ' columns, and part 6 is shown over part 0. With part 0 "10" and parts 4 and 5 "15"
            ' and "8", the per-game figures are 1.50 and 0.80. A part 0 of 0 shows 0 instead of
            ' dividing.
            statparts = Split(DataGridView1.Rows(e.RowIndex).Cells("HomeData").Value, "//")

            If CInt(statparts(0)) > 0 Then
                homegpg = FormatNumber(statparts(4) / statparts(0), 2)
                homegcpg = FormatNumber(statparts(5) / statparts(0), 2)

            Else

                homegpg = 0
                homegcpg = 0

            End If
            DataGridView3.Rows.Add(DataGridView1.Rows(e.RowIndex).Cells(3).Value, statparts(0), statparts(1), statparts(2), statparts(3), statparts(4), statparts(5), homegpg, homegcpg, statparts(6) & "/" & statparts(0))
            ' The second row uses the away team's AwayData string, which has the same layout.
            statparts = Split(DataGridView1.Rows(e.RowIndex).Cells("AwayData").Value, "//")

            If CInt(statparts(0)) > 0 Then
                awaygpg = FormatNumber(statparts(4) / statparts(0), 2)
                awaygcpg = FormatNumber(statparts(5) / statparts(0), 2)

            Else

                awaygpg = 0
                awaygcpg = 0

            End If
            DataGridView3.Rows.Add(DataGridView1.Rows(e.RowIndex).Cells(10).Value, statparts(0), statparts(1), statparts(2), statparts(3), statparts(4), statparts(5), awaygpg, awaygcpg, statparts(6) & "/" & statparts(0))

            ' RowTemplate affects only rows created afterwards, not the two rows just added.
            DataGridView3.RowTemplate.Height = 37
            curteam.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
            DataGridView3.Rows(0).Cells(0).ToolTipText = "Home Form for " & DataGridView1.Rows(e.RowIndex).Cells(3).Value
            DataGridView3.Rows(1).Cells(0).ToolTipText = "Away Form for " & DataGridView1.Rows(e.RowIndex).Cells(10).Value

        End If
        ' DoEvents lets the panel, the labels and the moved outline repaint while the mouse is
        ' still over the cell.
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Clicking a team name in column 3 or 10 opens a TeamView for that team. The name is passed
    ''' through Form1.showteam and the new form's Tag.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.ColumnIndex = 3 Or e.ColumnIndex = 10 Then
            Form1.showteam = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value

            Dim teamviewer As Form
            teamviewer = New TeamView
            teamviewer.Tag = "Team_Form_" & Form1.showteam
            teamviewer.Show()

        End If

    End Sub

    ''' <summary>
    ''' Turns a past match into a 0-8 form score from the rating gap (this team minus its opponent)
    ''' and the goal difference, both from this team's point of view. The gap picks one of nine
    ''' bands, and the goal difference then picks the score. The lower the team was rated, the
    ''' smaller the goal difference it needs for a high score.
    ''' </summary>
    Public Function ResultCalculate(ByVal rating As Decimal, ByVal goals As Integer)
        Dim resultc As Integer

        ' Rated more than 15 below the opponent: any draw or win scores 8, and a one-goal loss
        ' scores 5.
        If rating < -15 Then

            If goals > -1 Then
                resultc = 8
            ElseIf goals = -1 Then
                resultc = 5
            ElseIf goals = -2 Then
                resultc = 4
            ElseIf goals = -3 Then
                resultc = 2
            ElseIf goals = -4 Then
                resultc = 1
            ElseIf goals < -4 Then
                resultc = 0
            End If

        ElseIf rating < -11.2 Then

            ' Gap from -15 up to -11.2: a win scores 8 and a draw 7.
            If goals > 0 Then
                resultc = 8
            ElseIf goals = 0 Then
                resultc = 7
            ElseIf goals = -1 Then
                resultc = 4
            ElseIf goals = -2 Then
                resultc = 3
            ElseIf goals = -3 Then
                resultc = 1
            ElseIf goals < -3 Then
                resultc = 0
            End If

        ElseIf rating < -7.5 Then

            ' Gap from -11.2 up to -7.5: a two-goal win is needed for 8, and a draw scores 5.
            If goals > 1 Then
                resultc = 8
            ElseIf goals = 1 Then
                resultc = 7
            ElseIf goals = 0 Then
                resultc = 5
            ElseIf goals = -1 Then
                resultc = 3
            ElseIf goals = -2 Then
                resultc = 2
            ElseIf goals = -3 Then
                resultc = 1

            ElseIf goals < -3 Then
                resultc = 0
            End If

        ElseIf rating < -3.8 Then

            ' Gap from -7.5 up to -3.8: a one-goal win scores 6 and a draw 4. For example, a gap
            ' of -5 with a 2-1 win gives 6, which maps to image _4.
            If goals > 2 Then
                resultc = 8
            ElseIf goals = 2 Then
                resultc = 7
            ElseIf goals = 1 Then
                resultc = 6
            ElseIf goals = 0 Then
                resultc = 4
            ElseIf goals = -1 Then
                resultc = 3
            ElseIf goals = -2 Then
                resultc = 2
            ElseIf goals = -3 Then
                resultc = 1

            ElseIf goals < -3 Then
                resultc = 0
            End If

        ElseIf rating < 0.1 Then

            ' Gap from -3.8 up to 0.1, which includes a tie at 0: each goal of difference moves
            ' the score by one, so a 3-1 win scores 6. A goal difference of -4 matches no branch
            ' and leaves the Integer default of 0, the same as heavier losses.
            If goals > 3 Then
                resultc = 8
            ElseIf goals = 3 Then
                resultc = 7
            ElseIf goals = 2 Then
                resultc = 6
            ElseIf goals = 1 Then
                resultc = 5
            ElseIf goals = 0 Then
                resultc = 4
            ElseIf goals = -1 Then
                resultc = 3
            ElseIf goals = -2 Then
                resultc = 2
            ElseIf goals = -3 Then
                resultc = 1

            ElseIf goals < -4 Then
                resultc = 0
            End If

        ElseIf rating < 3.7 Then

            ' Gap from 0.1 up to 3.7: wins score as in the band below, but a one-goal loss drops
            ' to 2.
            If goals > 3 Then
                resultc = 8
            ElseIf goals = 3 Then
                resultc = 7
            ElseIf goals = 2 Then
                resultc = 6
            ElseIf goals = 1 Then
                resultc = 5
            ElseIf goals = 0 Then
                resultc = 4
            ElseIf goals = -1 Then
                resultc = 2
            ElseIf goals = -2 Then
                resultc = 1

            ElseIf goals < -2 Then
                resultc = 0
            End If

        ElseIf rating < 7.5 Then

            ' Gap from 3.7 up to 7.5: a one-goal win scores only 4, and a draw 2.
            If goals > 4 Then
                resultc = 8
            ElseIf goals = 4 Then
                resultc = 7
            ElseIf goals = 3 Then
                resultc = 6
            ElseIf goals = 2 Then
                resultc = 5
            ElseIf goals = 1 Then
                resultc = 4
            ElseIf goals = 0 Then
                resultc = 2
            ElseIf goals = -1 Then
                resultc = 1

            ElseIf goals < -1 Then
                resultc = 0
            End If

        ElseIf rating < 11.2 Then

            ' Gap from 7.5 up to 11.2: a one- or two-goal win scores 4, a draw only 1, and any
            ' loss 0.
            If goals > 5 Then
                resultc = 8
            ElseIf goals = 5 Then
                resultc = 7
            ElseIf goals > 2 Then
                resultc = 6
            ElseIf goals > 0 Then
                resultc = 4
            ElseIf goals = 0 Then
                resultc = 1

            ElseIf goals < 0 Then
                resultc = 0
            End If

        Else

            ' Gap of 11.2 or more: a win needs five or six goals of difference for 7 and seven or
            ' more for 8, while a draw or loss scores 0.
            If goals > 6 Then
                resultc = 8
            ElseIf goals > 4 Then
                resultc = 7
            ElseIf goals = 4 Then
                resultc = 6
            ElseIf goals = 3 Then
                resultc = 5
            ElseIf goals = 2 Then
                resultc = 4
            ElseIf goals = 1 Then
                resultc = 3

            ElseIf goals < 1 Then
                resultc = 0
            End If

        End If

        ' With no declared return type the function returns an Object holding this Integer.
        ' Callers store it in string arrays, where 7 becomes "7".
        Return resultc

    End Function

    ''' <summary>
    ''' Writes each row's checkbox back to the Checker field, addressed by the ID column, for every
    ''' row whether or not it changed. The button text shows progress meanwhile.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sqlstr As String = ""
        Dim sqlcmd As New OleDbCommand
        Dim rowc As Integer = 0
        Dim provider As String
        Dim datasource As String

        provider = " Provider=Microsoft.Ace.OLEDB.12.0; Persist Security Info = False;"
        datasource = "Data Source = " & Application.StartupPath & "\CalraVan.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        ' Opens con the same way the loader does, in case it has not been opened yet.
        If con.State = ConnectionState.Closed Then
            con.ConnectionString = provider & datasource
            con.Open()

        End If

        Button2.Text = "Updating..."
        Application.DoEvents()

        Do While rowc < DataGridView1.Rows.Count

            ' Any value other than True is saved as '0'.
            If DataGridView1.Rows(rowc).Cells("Check").Value = True Then
                sqlstr = "UPDATE Fixtures SET Checker = '1' WHERE ID = ?"
            Else
                sqlstr = "UPDATE Fixtures SET Checker = '0' WHERE ID = ?"

            End If
            sqlcmd = New OleDbCommand(sqlstr, con)
            sqlcmd.Parameters.AddWithValue("?", DataGridView1.Rows(rowc).Cells("ID").Value)
            sqlcmd.ExecuteNonQuery()
            rowc = rowc + 1

        Loop

        Button2.Text = "Save Watchlist"
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' On load, a failed trial check switches to demo mode with a fixed date. Otherwise today's
    ''' fixtures load.
    ''' </summary>
    Private Sub FixtureView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Shows fixtures on initial screen-load.
        DataGridView3.RowTemplate.Height = 37
        Panel1.Visible = False
        ' Shows the form before the database work starts, so the delay panel is visible during
        ' loading.
        Me.Show()
        Me.Visible = True

        Application.DoEvents()
        If Login.checktrialfile() = False Then

            ' Form1 is hidden behind this form while the demo message is up, and shown again after
            ' loading.
            Form1.SendToBack()
            Form1.Hide()
            Me.BringToFront()

            Application.DoEvents()
            MsgBox("In order to show you what CalraVan can do, the software will now show you a full card of fixtures from September 10th, 2011." & vbNewLine & vbNewLine & "In order to view the latest fixtures complete with the latest form, you'll need a CalraVan Subscription. Please visit http://www.subscriptions.example for more information." & vbNewLine & vbNewLine & "If you already have a subscription, please perform a data update in order to verify your account.", MsgBoxStyle.Information, "CalraVan Demo Mode")
            Application.DoEvents()

            ' Assigning the picker raises ValueChanged only when the value actually changes, so
            ' the handler is also called directly to make sure the grid is filled.
            DateTimePicker1.Value = New Date(2011, 9, 10)

            DateTimePicker1_ValueChanged(sender, e)
            Form1.Show()
            Me.BringToFront()

            Application.DoEvents()

        Else
            ' Same direct call for the normal path, in case the picker already held the current
            ' date.
            DateTimePicker1.Value = Now
            DateTimePicker1_ValueChanged(sender, e)
            Application.DoEvents()

        End If

    End Sub

    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare

        ' Try to sort based on the cells in the current column.
        If e.Column.Index = 0 Or e.Column.Index = 4 Or e.Column.Index = 11 Then
            ' Columns 0, 4 and 11 go through UncastedIntegerCompare, so the rating gaps sort by
            ' number rather than as text and "10" sorts above "9".
            e.SortResult = UncastedIntegerCompare(DataGridView1.Rows(e.RowIndex1).Cells(e.Column.Index).Value, DataGridView1.Rows(e.RowIndex2).Cells(e.Column.Index).Value)
        End If

        e.Handled = True
    End Sub
    ''' <summary>
    ''' Compares two cell values as decimals, treating an empty cell as 0. For example, "7.5"
    ''' against "" gives 1. It returns -1, 0 or 1 as the grid's sort expects.
    ''' </summary>
    Private Function UncastedIntegerCompare(ByVal value1 As String, ByVal value2 As String) As Integer

        If value1 = "" Then
            value1 = 0
        End If

        If value2 = "" Then
            value2 = 0
        End If

        Dim ivalue1 As Decimal = Decimal.Parse(value1)
        Dim ivalue2 As Decimal = Decimal.Parse(value2)
        If ivalue1.Equals(ivalue2) Then
            Return 0
        Else
            If ivalue1 > ivalue2 Then
                Return 1
            Else
                Return -1
            End If
        End If

    End Function

    ''' <summary>
    ''' Shows only the fixtures where at least cmb_flttimes of one team's five form tags reach the
    ''' cmb_fltstars level, and hides the rest. With stars 4 and times 3, home tags 4, 5, 2, 4 and
    ''' xx give three hits and keep the row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim validhome As Integer = 0
        Dim validaway As Integer = 0
        Dim rowc As Integer
        Dim first As Boolean = True
        If IsNumeric(cmb_fltstars.Text) = True And IsNumeric(cmb_flttimes.Text) = True Then

            If DataGridView1.Rows.Count > 0 Then

                'Check Home
                Do While rowc < DataGridView1.Rows.Count
                    ' The counters restart for each row. rowc itself starts at 0, the Integer
                    ' default.
                    validhome = 0
                    validaway = 0

                    ' Empty slots carry "xx", fail IsNumeric and never count.
                    If IsNumeric(DataGridView1.Rows(rowc).Cells("HLG1").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("HLG1").Tag) >= CInt(cmb_fltstars.Text) Then
                            validhome = validhome + 1
                        End If
                    End If

                    If IsNumeric(DataGridView1.Rows(rowc).Cells("HLG2").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("HLG2").Tag) >= CInt(cmb_fltstars.Text) Then
                            validhome = validhome + 1
                        End If
                    End If

                    If IsNumeric(DataGridView1.Rows(rowc).Cells("HLG3").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("HLG3").Tag) >= CInt(cmb_fltstars.Text) Then
                            validhome = validhome + 1
                        End If
                    End If

                    If IsNumeric(DataGridView1.Rows(rowc).Cells("HLG4").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("HLG4").Tag) >= CInt(cmb_fltstars.Text) Then
                            validhome = validhome + 1
                        End If
                    End If

                    If IsNumeric(DataGridView1.Rows(rowc).Cells("HLG5").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("HLG5").Tag) >= CInt(cmb_fltstars.Text) Then
                            validhome = validhome + 1
                        End If
                    End If

                    'Check Away
                    If IsNumeric(DataGridView1.Rows(rowc).Cells("ALG1").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("ALG1").Tag) >= CInt(cmb_fltstars.Text) Then
                            validaway = validaway + 1
                        End If
                    End If

                    If IsNumeric(DataGridView1.Rows(rowc).Cells("ALG2").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("ALG2").Tag) >= CInt(cmb_fltstars.Text) Then
                            validaway = validaway + 1
                        End If
                    End If

                    If IsNumeric(DataGridView1.Rows(rowc).Cells("ALG3").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("ALG3").Tag) >= CInt(cmb_fltstars.Text) Then
                            validaway = validaway + 1
                        End If
                    End If

                    If IsNumeric(DataGridView1.Rows(rowc).Cells("ALG4").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("ALG4").Tag) >= CInt(cmb_fltstars.Text) Then
                            validaway = validaway + 1
                        End If
                    End If

                    If IsNumeric(DataGridView1.Rows(rowc).Cells("ALG5").Tag) = True Then
                        If CInt(DataGridView1.Rows(rowc).Cells("ALG5").Tag) >= CInt(cmb_fltstars.Text) Then
                            validaway = validaway + 1
                        End If
                    End If

                    ' validhome > times - 1 is the same test as validhome >= times, and either
                    ' team reaching the count is enough.
                    If validhome > CInt(cmb_flttimes.Text) - 1 Or validaway > CInt(cmb_flttimes.Text) - 1 Then
                        DataGridView1.Rows(rowc).Visible = True
                        ' The first row kept visible gets its first home form cell as current,
                        ' which moves the red outline there.
                        If first = True Then
                            DataGridView1.CurrentCell = DataGridView1(5, rowc)
                        End If
                        first = False
                    Else

                        DataGridView1.Rows(rowc).Visible = False

                    End If

                    rowc = rowc + 1

                Loop

            End If

        Else
            MsgBox("Please check entries for filtering.", MsgBoxStyle.Critical)

        End If

    End Sub
    ''' <summary>
    ''' Paints the current cell with its normal parts plus a red one-pixel rectangle instead of the
    ''' default focus look. The hover handler keeps moving the current cell, so the outline follows
    ''' the mouse.
    ''' </summary>
    Private Sub dataGridView1_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        If DataGridView1.CurrentCell IsNot Nothing AndAlso e.ColumnIndex = DataGridView1.CurrentCell.ColumnIndex AndAlso e.RowIndex = DataGridView1.CurrentCell.RowIndex Then
            e.Paint(e.CellBounds, DataGridViewPaintParts.Background Or _
                                  DataGridViewPaintParts.ContentBackground Or _
                                  DataGridViewPaintParts.ContentForeground Or _
                                  DataGridViewPaintParts.ErrorIcon Or _
                                  DataGridViewPaintParts.Focus Or _
                                  DataGridViewPaintParts.SelectionBackground)

            Using borderpen As New Pen(Color.Red, 1)
                Dim rect As Rectangle = e.CellBounds
                ' DrawRectangle covers Width + 1 by Height + 1 pixels, so shrinking by 2 keeps the
                ' right and bottom edges inside the cell.
                rect.Width = rect.Width - 2
                rect.Height = rect.Height - 2
                e.Graphics.DrawRectangle(borderpen, rect)
            End Using
            ' Handled stops the grid from painting the cell again over the outline.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Toggles between showing watched rows only and showing all rows. The button text holds the
    ''' state, so these exact strings must match the ones assigned below.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim rowc As Integer = 0

        If Button4.Text = "Show Watchlist Only" Then
            For rowc = 0 To DataGridView1.Rows.Count - 1

                ' Column 0 is the watch checkbox, filled from the stored flag and saved by
                ' Button2_Click.
                If DataGridView1.Rows(rowc).Cells(0).Value = True Then

                    DataGridView1.Rows(rowc).Visible = True
                Else

                    DataGridView1.Rows(rowc).Visible = False

                End If

            Next

            Button4.Text = "Show All Matches"
        ElseIf Button4.Text = "Show All Matches" Then

            For rowc = 0 To DataGridView1.Rows.Count - 1

                DataGridView1.Rows(rowc).Visible = True

            Next

            Button4.Text = "Show Watchlist Only"

        End If

    End Sub
End Class
