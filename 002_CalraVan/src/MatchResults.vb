' Shows a day's match results from a local Access database in a grid, grouped by competition with
' a flag image and name per row. Picking a date rebuilds the grid through one shared connection,
' which stays open until the form is disposed. Clicking a team name opens a team view for that
' team.
Imports System.Data.OleDb

Public Class MatchResults
    ''' <summary>
    ''' Opened on the first date change and reused afterwards; only the Disposed handler closes it.
    ''' </summary>
    Public con As New OleDbConnection
    Public splittip() As String
    Public cellenterstr As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Dispose()
    End Sub

    Private Sub MatchResults_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        con.Close()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Hides the grid behind the delay panel and lets the UI repaint before the query blocks.
        DataGridView1.Visible = False
        pnl_delay.Visible = True
        txt_delay.Text = "Preparing Match Data..."
        Application.DoEvents()

        Dim filter As String
        Dim compflag As String
        Dim compname As String
        Dim provider As String
        Dim datasource As String
        Dim rec As OleDbDataReader
        Dim compout As String

        filter = ""

        provider = " Provider=Microsoft.Ace.OLEDB.12.0; Persist Security Info = False;"
        datasource = "Data Source = " & Application.StartupPath & "\CalraVan.accdb;" & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        If con.State = ConnectionState.Closed Then
            con.ConnectionString = provider & datasource
            con.Open()
        End If
        ' Builds a yyyymmdd number to match MatchDate, so month 3 and day 5 end in "0305".
        filter = DateTimePicker1.Value.Year & DateTimePicker1.Value.Month.ToString("00") & DateTimePicker1.Value.Day.ToString("00")

        DataGridView1.Rows.Clear()

        ' Ordering by SortOrder keeps one competition's rows together, so the lookup below runs
        ' only when the competition changes.
        Dim selcommand As New OleDbCommand("SELECT f.*, c.CompetitionName, c.SearchString FROM Matches f, Competitions c WHERE f.MatchDate = " & filter & " AND c.SearchString = f.Competition ORDER BY c.SortOrder, f.HomeTeam ASC", con)
        rec = selcommand.ExecuteReader
        While rec.Read
            Dim compindex As Integer = 0
            ' compflag and compname carry over from the previous row until SearchString changes.
            If compout <> rec.Item("SearchString") Then
                While compindex < UBound(Form1.competitionlist) + 1
                    If Form1.competitionlist(compindex) = rec.Item("SearchString") Then
                        compflag = Form1.competitionflags(compindex)
                        compname = Form1.competitionnames(compindex)
                        ' Pushing the index to 500 ends the scan at the first match.
                        compindex = 500
                    End If
                    compindex = compindex + 1
                End While
                compout = rec.Item("SearchString")
            End If

            ' Column order fixes the team columns at 2 and 4 and the score column at 3.
            DataGridView1.Rows.Add(New Object() {compname, My.Resources.ResourceManager.GetObject(compflag), rec.Item("HomeTeam"), rec.Item("HomeGoals") & " - " & rec.Item("AwayGoals"), rec.Item("AwayTeam")})
        End While
        rec.Close()

        If DataGridView1.Rows.Count > 0 Then
            ' Clears the grid's default highlight of the first row.
            DataGridView1.Rows(0).Selected = False
            DataGridView1.Visible = True
            pnl_delay.Visible = False
        Else
            ' The panel stays visible with this message, and the grid stays hidden.
            txt_delay.Text = "There are no results in the database for the selected date."
            Application.DoEvents()

        End If
    End Sub

    Public Sub datagridview1_CellMouseEnter(ByVal sender As Object, _
 ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellMouseEnter


    End Sub


    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim frm As Form

        ' Only the home and away team columns open a team view.
        If e.ColumnIndex = 2 Or e.ColumnIndex = 4 Then

            ' The clicked cell's team name is stored on Form1.showteam before the TeamView form is
            ' created.
            Form1.showteam = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            frm = New TeamView()
            frm.Tag = "Team_Form_" & Form1.showteam
            frm.Show()

        End If

    End Sub

    Private Sub MatchResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Visible = True
        Application.DoEvents()
        ' Calls the handler directly, so the grid loads even if setting Now raises no change
        ' event.
        DateTimePicker1.Value = Now
        DateTimePicker1_ValueChanged(sender, e)
        Application.DoEvents()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
