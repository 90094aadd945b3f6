' Stand-in for the Microsoft Access OLE DB provider (Microsoft.Ace.OLEDB.12.0 through System.Data.OleDb),
' which neither Mono nor Linux has. Compiled into CalraVan on builds outside Windows, it takes over the
' OleDb names that the forms use and hands the work on to SQLite through Mono.Data.Sqlite: the file named
' by the connection string's Data Source is a SQLite database, made from CalraVan.sql beside it when it
' is missing. As OLE DB does, each ? is bound to the parameters in the order they were added.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Dim dataSource As String = ""
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    dataSource = pair(1).Trim().Replace("\", "/")
                End If
            Next
            Dim isNew As Boolean = Not File.Exists(dataSource)
            Dim connection As New SqliteConnection("Data Source=" & dataSource)
            Try
                connection.Open()
                If isNew Then
                    Using create As New SqliteCommand(File.ReadAllText(Path.Combine(Path.GetDirectoryName(dataSource), "CalraVan.sql")), connection)
                        create.ExecuteNonQuery()
                    End Using
                Else
                    Using probe As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master", connection)
                        probe.ExecuteScalar()
                    End Using
                End If
            Catch ex As SqliteException
                connection.Close()
                Throw New InvalidOperationException("Unrecognized database format '" & dataSource & "'.", ex)
            End Try
            Sqlite = connection
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        ' OLE DB binds by position, so the name is not used.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly commandText As String
        Private ReadOnly connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            commandText = cmdText
            Me.connection = connection
        End Sub

        ' Access's SELECT TOP n is SQLite's LIMIT n.
        Private Function ToSqlite() As SqliteCommand
            Dim sql As String = Regex.Replace(commandText, "^\s*SELECT\s+TOP\s+(\d+)\s+(.*)$", "SELECT $2 LIMIT $1", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim command As New SqliteCommand(sql, connection.Sqlite)
            For Each value As Object In Parameters
                Dim parameter As SqliteParameter = command.CreateParameter()
                parameter.Value = value
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return reader.GetValue(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader.GetValue(reader.GetOrdinal(name))
            End Get
        End Property

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

End Namespace
