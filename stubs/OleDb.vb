' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not have. It keeps only
' the members that Estimation calls and hands the work on to SQLite through Mono.Data.Sqlite:
' the file that the connection string's Data Source names (a backslash read as a folder separator)
' is the database, made from roba.sql beside the program when it does not exist yet.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim part As String, file As String = ""
            For Each part In connectionString.Split(";"c)
                If part.Contains("=") AndAlso part.Split("="c)(0).Trim.ToLower = "data source" Then
                    file = part.Substring(part.IndexOf("=") + 1).Trim.Replace("\", IO.Path.DirectorySeparatorChar)
                End If
            Next
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Sqlite = New SqliteConnection("Data Source=" & file)
            If isNew Then
                Dim schema As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "roba.sql")
                Sqlite.Open()
                Dim create As New SqliteCommand(IO.File.ReadAllText(schema), Sqlite)
                create.ExecuteNonQuery()
                Sqlite.Close()
            End If
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As New SqliteCommand
        Private conn As OleDbConnection

        Public ReadOnly Property Parameters As New OleDbParameterCollection(Sqlite)
        Public Property CommandType As CommandType

        Public Property Connection As OleDbConnection
            Get
                Return conn
            End Get
            Set(ByVal value As OleDbConnection)
                conn = value
                Sqlite.Connection = value.Sqlite
            End Set
        End Property

        ' Jet's "delete * from" is "delete from" in SQLite.
        Public Property CommandText As String
            Get
                Return Sqlite.CommandText
            End Get
            Set(ByVal value As String)
                Sqlite.CommandText = Text.RegularExpressions.Regex.Replace(value, "^\s*delete\s+\*\s+from", "delete from", Text.RegularExpressions.RegexOptions.IgnoreCase)
            End Set
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Sqlite.ExecuteNonQuery()
        End Function
    End Class

    ' OLE DB binds its "?" placeholders by position, whatever the names: so do SQLite's unnamed ones.
    Public Class OleDbParameterCollection
        Private ReadOnly command As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            Me.command = command
        End Sub

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            command.Parameters.Add(New SqliteParameter With {.Value = value})
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As New OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand.CommandText = selectCommandText
            SelectCommand.Connection = selectConnection
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return New SqliteDataAdapter(SelectCommand.Sqlite).Fill(dataSet, srcTable)
        End Function
    End Class
End Namespace
