' Stand-in for the Jet OLE DB provider (System.Data.OleDb), compiled into RE. Jet does not exist here
' and Mono's OleDb classes throw NotImplementedException, so these classes take their place and hand
' on to SQLite through Mono.Data.Sqlite. Only what REcalc calls is here: a connection on
' "Data Source=...\X.mdb", a command with positional ? parameters run through ExecuteReader, and a
' reader with Read, Item(name) and Close. A database file that does not exist yet is made by running
' the SQL script of the same name beside it (X.sql).
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Friend Connection As SqliteConnection
        Private DataSource As String = ""

        Public Sub New(ByVal connectionString As String)
            ' Provider and database password are Jet's own; only the file is used. The path comes
            ' with backslashes, which SQLite (opening files itself) does not understand.
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().ToLower() = "data source" Then
                    DataSource = pair(1).Trim().Replace("\", "/")
                End If
            Next
        End Sub

        Public Sub Open()
            ' The script is read first, so a missing database with no script fails here as Jet would.
            Dim script As String = Nothing
            If Not File.Exists(DataSource) Then script = File.ReadAllText(Path.ChangeExtension(DataSource, ".sql"))

            Connection = New SqliteConnection("Data Source=" & DataSource)
            Connection.Open()

            If script IsNot Nothing Then
                Dim trans As SqliteTransaction = Connection.BeginTransaction()
                Dim cmd As New SqliteCommand(script, Connection, trans)
                cmd.ExecuteNonQuery()
                trans.Commit()
            End If
        End Sub

    End Class

    Public Class OleDbCommand

        Private Command As SqliteCommand
        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Sub New(ByVal sql As String, ByVal conn As OleDbConnection)
            ' Jet compares text without regard to case: every ? after WHERE is compared that way.
            Dim where As Integer = sql.ToUpper().IndexOf(" WHERE ")
            If where >= 0 Then sql = sql.Substring(0, where) & sql.Substring(where).Replace("?", "? COLLATE NOCASE")

            Command = New SqliteCommand(sql, conn.Connection)
            Parameters = New OleDbParameterCollection(Command)
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Command.ExecuteReader())
        End Function

    End Class

    Public Class OleDbParameterCollection

        Private Command As SqliteCommand

        Friend Sub New(ByVal cmd As SqliteCommand)
            Command = cmd
        End Sub

        ' OLE DB binds by position, in the order of the ? marks; the name is not used. A parameter
        ' without a name is bound by SQLite to the next ? in turn.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Dim p As New SqliteParameter()
            p.Value = value
            Command.Parameters.Add(p)
        End Sub

    End Class

    Public Class OleDbDataReader

        Private Reader As SqliteDataReader

        Friend Sub New(ByVal rdr As SqliteDataReader)
            Reader = rdr
            ' A statement without columns (UPDATE) has already run; closing ends it, so the change
            ' is committed even if the caller never closes the reader.
            If Reader.FieldCount = 0 Then Reader.Close()
        End Sub

        Public Function Read() As Boolean
            If Reader.IsClosed Then Return False
            Return Reader.Read()
        End Function

        ' Columns are found by name without regard to case; NULL comes back as DBNull.
        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Reader(name)
            End Get
        End Property

        Public Sub Close()
            Reader.Close()
        End Sub

    End Class

End Namespace
