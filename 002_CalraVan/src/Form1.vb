Imports System.IO
Imports System.Text
Imports System.Net

Public Class Form1

    ''' <summary>
    ''' Parallel arrays describing competitions. Index i of competitionlist, competitiontype,
    ''' competitionmatches, competitionnames and competitionflags always refers to the same
    ''' Competitions row, because Form1_Load grows all five together. The two 27-element arrays are
    ''' declared with fixed size.
    ''' </summary>
    Public ratingsURLS(26), leagueNames(26), competitiontype(), competitionlist(), competitionmatches(), competitionnames(), competitionflags() As String
    ''' <summary>
    ''' Row i holds the optional promotion and relegation settings for competition i, in columns 0
    ''' to 3 (AutoPromo, Playoffs, AutoRelegated, RelePlayoff); column 4 is never filled here. With
    ''' bounds 0 to 30, at most 31 competitions fit, and a cell stays Nothing when its column was
    ''' DBNull.
    ''' </summary>
    Public compparams(30, 5) As String
    Public showteam As String
    ''' <summary>
    ''' The update handler compares this with "EURO" to choose which data file to decrypt. Any other
    ''' value, including Nothing, selects the UK file.
    ''' </summary>
    Public accounttype As String

    ''' <summary>
    ''' Shared by every query in this form. Form1_Load opens it, Button2 closes it before showing
    ''' the fixture view, and the update handler reopens it if it finds it closed.
    ''' </summary>
    Public con As New OleDb.OleDbConnection 'Our connection to the DB


    ''' <summary>
    ''' Downloads the whole response body as raw bytes and always decodes it as UTF-8, whatever
    ''' character set the server declares.
    ''' </summary>
    Public Function LoadSiteContent(ByVal url As String) As String
        Dim resp As Byte()
        resp = (New WebClient).DownloadData(url)
        Return (New UTF8Encoding).GetString(resp)
    End Function


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the assembly version and also writes it to installedversion.txt, so an external
        ' updater can read the installed version.
        tst_softversion.Text = String.Format("{0}", My.Application.Info.Version.ToString)

        'Lets write the valuetoolstrip to a file, so the update program knows or current version number.
        If (File.Exists(Application.StartupPath & "/installedversion.txt")) Then
            File.Delete(Application.StartupPath & "/installedversion.txt")
        End If
        ' Append is False, so the file always ends up holding only the current version string.
        Dim sw As New StreamWriter(Application.StartupPath & "/installedversion.txt", False)
        sw.Write(String.Format("{0}", My.Application.Info.Version.ToString))
        sw.Close()


        'Show promo panel if using trial version.
        If Login.checktrialfile = False Then
            ' When the trial check returns False, the window is enlarged to 600 pixels so the
            ' promo panel fits; otherwise it shrinks to 420 and the panel is hidden.
            Me.Height = 600
            panelpromo.Show()
        Else
            Me.Height = 420
            panelpromo.Hide()
        End If

        'FILL LEAGUE AND URL ARRAYS

        leagueNames(0) = "English Premier League"
        ' Only slots 0 to 21 of the 27-element array are filled; slots 22 to 26 stay Nothing.
        leagueNames(1) = "English League Championship"
        leagueNames(2) = "English League One"
        leagueNames(3) = "English League Two"
        leagueNames(4) = "Conference Premier"
        leagueNames(5) = "Scottish Premier Division"
        leagueNames(6) = "Scottish League Division One"
        leagueNames(7) = "Scottish League Division Two"
        leagueNames(8) = "Scottish League Division Three"
        leagueNames(9) = "Conference North"
        leagueNames(10) = "Conference South"
        leagueNames(11) = "Spanish Primera Liga"
        leagueNames(12) = "Italian Serie A"
        leagueNames(13) = "German Bundesliga"
        leagueNames(14) = "French Ligue 1"
        leagueNames(15) = "Dutch Eredivisie"
        leagueNames(16) = "Belgian Jupiler League"
        leagueNames(17) = "Portuguese Liga"
        leagueNames(18) = "Greek Super League"
        leagueNames(19) = "Austrian Bundesliga"
        leagueNames(20) = "Swiss Super League"
        leagueNames(21) = "Danish Superligaen"

        ' Counts competition rows read so far and serves as the next index into the parallel
        ' arrays and compparams.
        Dim competitioncount As Integer = 0

        'Get competitions from DB
        Try
            Dim strproperties As String
            Dim strPath As String
            ' Uses the ACE OLE DB 12.0 provider on the .accdb file in the program folder; the rest
            ' of the form depends on this connection being open.
            strproperties = " Provider=Microsoft.Ace.OLEDB.12.0; Persist Security Info = False;"
            strPath = "Data Source = " & Application.StartupPath & "\CalraVan.accdb;Jet OLEDB:Database Password=DB_PASSWORD_HERE;" 'Path to the database
            con.ConnectionString = strproperties & strPath 'Set the connection string
            con.Open()
        Catch ex As Exception
            ' An open failure whose message contains "database format" is treated as corruption
            ' and handled here. Every other exception is rethrown unchanged.
            Dim filepath As String = Application.StartupPath & "\"

            'Lets assume the problem is DB corruption. If there is a backup file available then swap that in and reload the form.
            If ex.Message.Contains("database format") Then
                If File.Exists(filepath & "CalraVan.accdb-old") Then
                    ' File.Replace moves the -old backup over CalraVan.accdb and keeps the damaged
                    ' file as CalraVan.corrupt, so the corrupt data is preserved rather than lost.
                    File.Replace(filepath & "CalraVan.accdb-old", filepath & "CalraVan.accdb", filepath & "CalraVan.corrupt")
                    MsgBox("Your CalraVan database appeared to be corrupted. CalraVan has recovered your data from an old version of the database, but it is recommend that you download CalraVan from http://www.vendor.example/setup.exe and reinstall. Please restart CalraVan to use the recovered database.")
                    Application.Exit()
                Else
                    MsgBox("Your CalraVan database appears to be corrupted, and no backup is available. Please download CalraVan from http://www.vendor.example/setup.exe and reinstall.")
                    Application.Exit()
                End If
                ' Application.Exit only asks the forms to close and then returns. Exit Sub stops
                ' the method from going on to query a connection that never opened.
                Exit Sub
            End If
            ' Rethrows with the original stack trace, so Load fails visibly for errors that are
            ' not format errors.
            Throw

        End Try
        ' Because of SELECT *, the ordinals used below (1, 2, 3, 5 and 6) depend on the column
        ' order of the Competitions table. Reordering its columns would shift which value lands in
        ' which array. SortOrder fixes the array index of each competition.
        Dim cmdcomps As New OleDb.OleDbCommand("SELECT * FROM Competitions ORDER BY SortOrder ASC", con)
        Dim drcomps As OleDb.OleDbDataReader = cmdcomps.ExecuteReader()

        While drcomps.Read()
            ' Each row grows every array by exactly one element, keeping them equal in length.
            ' After three rows, for example, each has bounds 0 to 2.
            ReDim Preserve competitionlist(competitioncount)
            ReDim Preserve competitiontype(competitioncount)
            ReDim Preserve competitionmatches(competitioncount)
            ReDim Preserve competitionnames(competitioncount)
            ReDim Preserve competitionflags(competitioncount)
            competitionlist(competitioncount) = drcomps(5)
            competitiontype(competitioncount) = drcomps(2)
            competitionmatches(competitioncount) = drcomps(3)
            competitionnames(competitioncount) = drcomps(1)
            competitionflags(competitioncount) = drcomps(6)
            ' The four parameter columns are read by name and may be NULL. A NULL is skipped, so
            ' the compparams cell keeps its default Nothing.
            If drcomps("AutoPromo") IsNot DBNull.Value Then
                compparams(competitioncount, 0) = drcomps("AutoPromo")
            End If
            If drcomps("Playoffs") IsNot DBNull.Value Then
                compparams(competitioncount, 1) = drcomps("Playoffs")
            End If
            If drcomps("AutoRelegated") IsNot DBNull.Value Then
                compparams(competitioncount, 2) = drcomps("AutoRelegated")
            End If
            If drcomps("RelePlayoff") IsNot DBNull.Value Then
                compparams(competitioncount, 3) = drcomps("RelePlayoff")
            End If
            competitioncount = competitioncount + 1
        End While
        ' Only the reader is closed; the connection stays open for later queries.
        drcomps.Close()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        ' Closes the shared connection before opening the fixture view; Button8's handler later
        ' reopens it if it is still closed.
        If con.State = ConnectionState.Open Then
            con.Close()
        End If

        ' Show is modeless and returns at once, so the form is disabled only while the fixture
        ' view is being created.
        Me.Enabled = False


        FixtureView.Show()

        Me.Enabled = True

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        LeagueView.Show()

    End Sub

    ''' <summary>
    ''' Looks up one competition and returns a nine-element String array in this order: code, type,
    ''' matches, name, flags, then the four compparams values. Mode 1 matches against
    ''' competitionlist (column 5) and mode 2 against competitionnames (column 1). If nothing
    ''' matches, every element is Nothing. Form1_Load must have loaded at least one competition
    ''' first.
    ''' </summary>
    Public Function getCompetitionData(ByVal competitionstring As String, ByVal mode As Integer)

        Dim compindex As Integer = 0
        Dim compdat(8) As String
        ' Starts as a blank array the size of competitionlist, so any mode other than 1 or 2
        ' searches blank entries.
        Dim comparray(UBound(competitionlist, 1)) As String

        If mode = 1 Then
            comparray = competitionlist
        ElseIf mode = 2 Then
            comparray = competitionnames
        End If

        ' Scans every index from 0 to the last one.
        Do Until compindex >= UBound(comparray, 1) + 1
            If comparray(compindex) = competitionstring Then
                compdat(0) = competitionlist(compindex)
                compdat(1) = competitiontype(compindex)
                compdat(2) = competitionmatches(compindex)
                compdat(3) = competitionnames(compindex)
                compdat(4) = competitionflags(compindex)
                compdat(5) = compparams(compindex, 0)
                compdat(6) = compparams(compindex, 1)
                compdat(7) = compparams(compindex, 2)
                compdat(8) = compparams(compindex, 3)
                ' Setting the index to 500 ends the loop after the first match, so with duplicate
                ' names the earliest SortOrder row wins.
                compindex = 500
            End If
            compindex += 1
        Loop

        ' The function has no declared return type, so callers receive this String array as an
        ' Object.
        Return compdat

    End Function

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs the data update. The main buttons are disabled and the login dialog is shown. If a
    ''' downloaded .sstorm file exists, it is decrypted, its lines are sorted into results, fixtures
    ''' and team records, and each group is written to the database. Finally the temporary files are
    ''' deleted and the buttons re-enabled.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        'First, we need to check if we even have the account type.
        Button2.Enabled = False
        Button7.Enabled = False
        Button1.Enabled = False
        Button3.Enabled = False

        ' ShowDialog is modal, so the file check below runs only after the login dialog closes and
        ' has had its chance to set accounttype.
        Login.ShowDialog()


        ' Either file starts the import, but accounttype alone decides which one is opened below.
        If File.Exists(Application.StartupPath & "\all.sstorm") Or (File.Exists(Application.StartupPath & "\uk.sstorm")) Then

            Dim fullcontent, filepath As String
            Dim contentlines() As String
            Dim ratingslinecount, fixturelinecount, seasonlinecount As Integer
            Dim checkteam As String
            Dim fixturelines(), ratingslines(), seasonlines() As String

            'Choose the relevant file to open, based upon the account type setting.
            If accounttype = "EURO" Then
                ' Decrypts with a fixed key into a plain .txt beside the program; that file is
                ' deleted at the end of a successful run.
                DecryptFile(Application.StartupPath() & "\all.sstorm", Application.StartupPath() & "\all.txt", "CHANGEME")
                filepath = Application.StartupPath() & "\all.txt"
            Else
                DecryptFile(Application.StartupPath() & "\uk.sstorm", Application.StartupPath() & "\uk.txt", "CHANGEME")
                filepath = Application.StartupPath() & "\uk.txt"
            End If

            Dim readtext As New StreamReader(filepath)
            fullcontent = readtext.ReadToEnd()
            readtext.Close()

            ratingslinecount = 0
            fixturelinecount = 0
            seasonlinecount = 0
            'Divide the content into lines.
            contentlines = fullcontent.Split(vbNewLine)
            Dim counter As Integer = 0

            'Check the list. Match results should begin 'M.' Fixtures should start with 'F.'
            For counter = 0 To UBound(contentlines)
                ' The record type is the last character of the first comma field: M for a result,
                ' F for a fixture and T for a team line. For example, a first field ending in F
                ' goes to fixturelines. Any other ending, including an empty line, is ignored.
                Dim singleData As String = contentlines(counter)
                Dim competition() As String = singleData.Split(",")

                If Strings.Right(competition(0), 1) = "M" Then
                    ReDim Preserve ratingslines(ratingslinecount)
                    ratingslines(ratingslinecount) = contentlines(counter)
                    ratingslinecount = ratingslinecount + 1
                ElseIf Strings.Right(competition(0), 1) = "F" Then
                    ReDim Preserve fixturelines(fixturelinecount)
                    fixturelines(fixturelinecount) = contentlines(counter)
                    fixturelinecount = fixturelinecount + 1
                ElseIf Strings.Right(competition(0), 1) = "T" Then
                    ReDim Preserve seasonlines(seasonlinecount)
                    seasonlines(seasonlinecount) = contentlines(counter)
                    seasonlinecount = seasonlinecount + 1
                End If

            Next

            'Begin processing Match Result lines into the database.
            Button8.Text = "Importing Results..."
            ' DoEvents repaints the button text during the long import, which runs on the UI
            ' thread.
            Application.DoEvents()

            ' The connection may have been closed by Button2, so it is reopened here if needed.
            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            ' Finds the newest MatchDate already stored; only results dated after it are imported.
            Dim cmdmr As New OleDb.OleDbCommand("SELECT TOP 1 MatchDate FROM Matches ORDER BY MatchDate DESC", con)
            Dim drmr As OleDb.OleDbDataReader = cmdmr.ExecuteReader()
            Dim highdate As String
            While drmr.Read()
                highdate = drmr(0)
                Exit While
            End While
            drmr.Close()
            ' With an empty Matches table the reader gives no row and highdate stays Nothing,
            ' which equals ""; 20020101 is then used as the lower bound.
            If highdate = "" Then
                highdate = "20020101"
            End If
            'Start processing ratings lines into the database.
            For counter = 0 To ratingslinecount - 1
                Dim singleData As String = ratingslines(counter)
                Dim rating() As String = singleData.Split(",")
                ' Dates are compared numerically as yyyymmdd values. With highdate 20110910, a row
                ' dated 20110910 gives 0 and is skipped, while 20110911 gives 1 and is imported.
                If CDbl(rating(1)) - CDbl(highdate) > 0 Then
                    Dim checkdate As String = rating(1)

                    'Check if entry already exists.
                    checkteam = 0
                    ' Checks for an existing row with the same date, home team and away team, so
                    ' repeated imports do not duplicate matches.
                    Dim cmd As New OleDb.OleDbCommand("SELECT COUNT(*) FROM Matches WHERE MatchDate = ? AND HomeTeam = ? AND AwayTeam = ?", con)
                    cmd.Parameters.AddWithValue("@MatchDate", CDbl(checkdate))
                    cmd.Parameters.AddWithValue("@HomeTeam", rating(2))
                    cmd.Parameters.AddWithValue("@AwayTeam", rating(3))
                    Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader()

                    While dr.Read()
                        checkteam = dr(0)
                        Exit While
                    End While
                    dr.Close()

                    If checkteam = 0 Then 'Add a record if no entry is found

                        ' Field layout of a result line: 1 date, 2 home, 3 away, 4 and 5 ratings,
                        ' 6 and 7 goals, 8 match type, 9 competition. OLE DB parameters are
                        ' positional, so the AddWithValue order below must follow the column list.
                        ' That is why field 9 is added before field 8.
                        cmd = New OleDb.OleDbCommand("INSERT INTO Matches (MatchDate, HomeTeam, AwayTeam, HomeRating, AwayRating, HomeGoals, AwayGoals, Competition, MatchType) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?)", con)
                        cmd.Parameters.AddWithValue("@MatchDate", CDbl(checkdate))
                        cmd.Parameters.AddWithValue("@HomeTeam", rating(2))
                        cmd.Parameters.AddWithValue("@AwayTeam", rating(3))
                        cmd.Parameters.AddWithValue("@HomeRating", rating(4))
                        cmd.Parameters.AddWithValue("@AwayRating", rating(5))
                        cmd.Parameters.AddWithValue("@HomeGoals", rating(6))
                        cmd.Parameters.AddWithValue("@AwayGoals", rating(7))
                        cmd.Parameters.AddWithValue("@Competition", rating(9))
                        cmd.Parameters.AddWithValue("@MatchType", rating(8))

                        checkteam = cmd.ExecuteNonQuery()
                    Else

                    End If
                    Button8.Text = "Importing Results for " & checkdate
                    Application.DoEvents()
                End If
            Next

            'Begin processing fixture lines into the database.
            Button8.Text = "Importing Fixtures..."
            Application.DoEvents()

            'Clear the fixture table first, except fixtures dated 20110910.
            If fixturelinecount > 0 Then
                ' Runs only when the file has fixture lines, so a file without fixtures leaves the
                ' table untouched. Rows dated 20110910 are kept.
                Dim fixturedelcmd As New OleDb.OleDbCommand("DELETE FROM Fixtures WHERE Matchdate <> 20110910", con)
                fixturedelcmd.ExecuteNonQuery()
            End If

            ' A fixture line carries 1 date, 2 home, 3 away, 4 competition and 5 a status flag.
            For counter = 0 To fixturelinecount - 1
                Dim singleData As String = fixturelines(counter)
                Dim fixture() As String = singleData.Split(",")
                Dim checkdate As String = fixture(1)
                checkteam = 0
                Dim cmd As New OleDb.OleDbCommand("SELECT COUNT(*) FROM Fixtures WHERE MatchDate = ? AND HomeTeam = ? AND AwayTeam = ?", con)
                cmd.Parameters.AddWithValue("@MatchDate", CDbl(checkdate))
                cmd.Parameters.AddWithValue("@HomeTeam", fixture(2))
                cmd.Parameters.AddWithValue("@AwayTeam", fixture(3))
                Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader()

                While dr.Read()
                    checkteam = dr(0)
                    Exit While
                End While

                dr.Close()

                ' A status of R marks a match that is now a result, so any matching fixture row is
                ' deleted instead of inserted.
                If fixture(5) = "R" Then ' Remove any results added as fixtures
                    cmd = New OleDb.OleDbCommand("DELETE FROM Fixtures WHERE MatchDate = ? AND HomeTeam = ? AND AwayTeam = ?", con)
                    cmd.Parameters.AddWithValue("@MatchDate", CDbl(checkdate))
                    cmd.Parameters.AddWithValue("@HomeTeam", fixture(2))
                    cmd.Parameters.AddWithValue("@AwayTeam", fixture(3))
                    checkteam = cmd.ExecuteNonQuery()
                ElseIf checkteam = 0 Then 'Add a record if no entry is found
                    ' Inserted only when the count above found no row with the same date and
                    ' teams.
                    cmd = New OleDb.OleDbCommand("INSERT INTO Fixtures (MatchDate, HomeTeam, AwayTeam, Competition) VALUES(?, ?, ?, ?)", con)
                    cmd.Parameters.AddWithValue("@MatchDate", checkdate)
                    cmd.Parameters.AddWithValue("@HomeTeam", fixture(2))
                    cmd.Parameters.AddWithValue("@AwayTeam", fixture(3))
                    cmd.Parameters.AddWithValue("@Competition", fixture(4))

                    checkteam = cmd.ExecuteNonQuery()
                Else
                    ' Skip inserting this one as it already exists in DB.
                End If

                Button8.Text = "Importing Fixtures for " & checkdate
                Application.DoEvents()
            Next

            'Begin Processing team league info.
            Dim doesexist As Integer = 0
            ' Reused across iterations; each team line rebuilds both the SQL text and the
            ' parameter list before they are executed.
            Dim qstring As String = ""
            Dim qparams() As Object = Nothing
            Button8.Text = "Updating Team Ratings..."
            Application.DoEvents()

            ' A team line carries 1 team name, 2 rating, 3 league, optionally 4 to 9 win and loss
            ' streaks, and 10 and 11 home and away stats.
            For counter = 0 To seasonlinecount - 1
                Dim league() As String = Split(seasonlines(counter), ",")
                'Check if team is in DB first:
                Dim cmd As New OleDb.OleDbCommand("SELECT COUNT(*) FROM Teams WHERE TeamName = ?", con)
                ' The count decides between UPDATE and INSERT. Only a count of exactly one leads
                ' to an update.
                cmd.Parameters.AddWithValue("@TeamName", league(1))
                Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader()
                While dr.Read()
                    doesexist = dr(0)
                    Exit While
                End While
                dr.Close()

                ' The field count chooses the form. Exactly 10 fields (UBound 9) writes the
                ' streaks. 12 or more fields (UBound above 10) also writes the stats. Any other
                ' count, such as 4 fields or exactly 11, writes only rating and league.
                If UBound(league, 1) = 9 Then 'If line doesn't contaion column/full box score info
                    If doesexist = 1 Then ' If team was already in DB, update entry rather than insert.
                        qstring = "UPDATE Teams SET Rating = ?, League = ?, HomeWinStreak = ?, AwayWinStreak = ?, AllWinStreak = ?, HomeLossStreak = ?, AwayLossStreak = ?, AllLossStreak = ? WHERE TeamName = ?"
                        ' For UPDATE, the team name comes last because it fills the WHERE
                        ' placeholder.
                        qparams = New Object() {league(2), league(3), CDbl(league(4)), CDbl(league(5)), CDbl(league(6)), CDbl(league(7)), CDbl(league(8)), CDbl(league(9)), league(1)}
                    Else
                        qstring = "INSERT INTO Teams (TeamName, Rating, League, HomeWinStreak, AwayWinStreak, AllWinStreak, HomeLossStreak, AwayLossStreak, AllLossStreak) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?)"
                        qparams = New Object() {league(1), league(2), league(3), CDbl(league(4)), CDbl(league(5)), CDbl(league(6)), CDbl(league(7)), CDbl(league(8)), CDbl(league(9))}
                    End If


                ElseIf UBound(league, 1) > 10 Then 'If line has column/full box score info
                    If doesexist = 1 Then ' If team was already in DB, update entry rather than insert.
                        qstring = "UPDATE Teams SET Rating = ?, League = ?, HomeWinStreak = ?, AwayWinStreak = ?, AllWinStreak = ?, HomeLossStreak = ?, AwayLossStreak = ?, AllLossStreak = ?, HomeStats = ?, AwayStats = ? WHERE TeamName = ?"
                        qparams = New Object() {league(2), league(3), CDbl(league(4)), CDbl(league(5)), CDbl(league(6)), CDbl(league(7)), CDbl(league(8)), CDbl(league(9)), league(10), league(11), league(1)}
                    Else
                        qstring = "INSERT INTO Teams (TeamName, Rating, League, HomeWinStreak, AwayWinStreak, AllWinStreak, HomeLossStreak, AwayLossStreak, AllLossStreak, HomeStats, AwayStats) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                        qparams = New Object() {league(1), league(2), league(3), CDbl(league(4)), CDbl(league(5)), CDbl(league(6)), CDbl(league(7)), CDbl(league(8)), CDbl(league(9)), league(10), league(11)}
                    End If

                Else 'If line has only league info
                    If doesexist = 1 Then ' If team was already in DB, update entry rather than insert.
                        qstring = "UPDATE Teams SET Rating = ?, League = ? WHERE TeamName = ?"
                        qparams = New Object() {league(2), league(3), league(1)}
                    Else
                        qstring = "INSERT INTO Teams (TeamName, Rating, League) VALUES(?, ?, ?)"
                        qparams = New Object() {league(1), league(2), league(3)}
                    End If

                End If

                Dim addcmd As New OleDb.OleDbCommand(qstring, con)
                For Each qparam As Object In qparams
                    ' The parameter name "?" is irrelevant here. OLE DB binds strictly by
                    ' position, so qparams must follow the placeholder order of qstring.
                    addcmd.Parameters.AddWithValue("?", qparam)
                Next
                ' This overwrites doesexist with the affected-row count, but the next iteration
                ' rereads it from COUNT before using it.
                doesexist = addcmd.ExecuteNonQuery()
                Button8.Text = "Updating Team Ratings"
                Application.DoEvents()

            Next

            ' Both the encrypted and the decrypted files of both kinds are removed, so the import
            ' runs again only when a new .sstorm file arrives.
            If File.Exists(Application.StartupPath & "\all.sstorm") Then
                File.Delete(Application.StartupPath & "\all.sstorm")
            End If

            If File.Exists(Application.StartupPath & "\all.txt") Then
                File.Delete(Application.StartupPath & "\all.txt")
            End If

            If File.Exists(Application.StartupPath & "\uk.sstorm") Then
                File.Delete(Application.StartupPath & "\uk.sstorm")
            End If

            If File.Exists(Application.StartupPath & "\uk.txt") Then
                File.Delete(Application.StartupPath & "\uk.txt")
            End If

            MsgBox("Update Complete!")

        End If

        'Show promo panel if using trial version.
        If Login.checktrialfile = False Then
            ' The trial check is repeated because the login dialog may have changed the trial
            ' status.
            Me.Height = 600
            panelpromo.Show()
        Else
            Me.Height = 420
            panelpromo.Hide()
        End If

        ' Restores the button caption and re-enables the buttons whether or not an import
        ' happened.
        Button8.Text = "Update Data"
        Button2.Enabled = True
        Button7.Enabled = True
        Button1.Enabled = True
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Encrypts a whole file with DES, using the ASCII bytes of sKey as both key and IV. The key
    ''' must therefore be exactly eight ASCII characters, or setting Key fails. The default CBC mode
    ''' with PKCS7 padding applies.
    ''' </summary>
    Public Sub EncryptFile(ByVal sInputFilename As String, _
                        ByVal sOutputFilename As String, _
                        ByVal sKey As String)


        Dim fsInput As New System.IO.FileStream(sInputFilename, _
           System.IO.FileMode.Open, System.IO.FileAccess.Read)

        Dim fsEncrypted As New System.IO.FileStream(sOutputFilename, _
                                         System.IO.FileMode.Create, _
                                         System.IO.FileAccess.Write)
        Dim DES As New System.Security.Cryptography.DESCryptoServiceProvider()
        'A 64 bit key and IV is required for this provider.
        'Set secret key For DES algorithm.
        DES.Key = System.Text.Encoding.ASCII.GetBytes(sKey)
        'Set initialization vector.
        DES.IV = System.Text.Encoding.ASCII.GetBytes(sKey)

        'Create a DES encryptor from the DES instance.
        Dim desencrypt As System.Security.Cryptography.ICryptoTransform
        desencrypt = DES.CreateEncryptor()

        'Create crypto stream set To read And do encryption On under write mode.
        Dim cryptostream As New System.Security.Cryptography.CryptoStream(fsEncrypted, desencrypt, _
                        System.Security.Cryptography.CryptoStreamMode.Write)
        ' The whole input is read into one buffer sized to the file length, so the file must fit
        ' in memory. A zero-length file still produces one padding block.
        Dim bytearrayinput(fsInput.Length - 1) As Byte
        fsInput.Read(bytearrayinput, 0, bytearrayinput.Length)
        cryptostream.Write(bytearrayinput, 0, bytearrayinput.Length)
        ' Closing the crypto stream writes the final padded block and closes the output file
        ' stream beneath it.
        cryptostream.Close()
        fsInput.Close()
    End Sub

    ''' <summary>
    ''' Reverses EncryptFile with the same key-as-IV scheme, so the key passed in must match the one
    ''' used to encrypt. The plaintext is decoded as text (UTF-8 by default) and written to
    ''' sOutputFilename, overwriting any existing file.
    ''' </summary>
    Public Sub DecryptFile(ByVal sInputFilename As String, _
        ByVal sOutputFilename As String, ByVal sKey As String)

        Dim DES As New System.Security.Cryptography.DESCryptoServiceProvider()

        'A 64 bit key And IV is required For this provider.
        'Set secret key For DES algorithm.
        DES.Key = System.Text.Encoding.ASCII.GetBytes(sKey)
        'Set initialization vector.
        DES.IV = System.Text.Encoding.ASCII.GetBytes(sKey)

        'Create a file stream To read the encrypted file back.
        Dim fsRead As New System.IO.FileStream(sInputFilename, _
        System.IO.FileMode.Open, System.IO.FileAccess.Read)
        'Create a DES decryptor from the DES instance.
        Dim desdecrypt As System.Security.Cryptography.ICryptoTransform = DES.CreateDecryptor()
        'Create crypto stream set to read and do decryption on under read mode.
        Dim cryptostreamDecr As New _
        System.Security.Cryptography.CryptoStream(fsRead, desdecrypt, _
        System.Security.Cryptography.CryptoStreamMode.Read)
        ' A wrong key or corrupted input makes ReadToEnd fail on the final block's padding, before
        ' anything is written here.
        Dim streamwriterdecrypt As New System.IO.StreamWriter(sOutputFilename)
        streamwriterdecrypt.Write(New System.IO.StreamReader(cryptostreamDecr).ReadToEnd())
        streamwriterdecrypt.Flush()
        streamwriterdecrypt.Close()
        ' Closing fsRead also releases the crypto stream's source; the StreamReader wrapping it is
        ' never explicitly closed.
        fsRead.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StakeSaver.Show()
    End Sub

    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        AboutBox1.ShowDialog()

    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        ' Opens the online user manual through the system's default handler.
        Process.Start("http://www.vendor.example/UserManual.pdf")
    End Sub

    Private Sub ToolStripLabel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel4.Click
        Process.Start("http://www.flashscores.com")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MatchResults.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' The two promo images open the two subscription pages, one for each data file that
        ' accounttype can select.
        Process.Start("http://vendor.example/subscribe/uk-league-subscription/")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Process.Start("http://vendor.example/subscribe/uk-and-european-league-subscription/")
    End Sub
End Class
