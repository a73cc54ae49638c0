' Replaces System.Data.OleDb (the Jet provider), whose classes throw "OleDb is not implemented"
' under Mono. These classes hand the program's queries on to SQLite through Mono.Data.Sqlite, so the
' database file that the user locates is an SQLite file. Only the members the program calls are
' here, and they behave as Jet does for this code: markers (? or @name) are bound by position in
' the order the values were added, "Data Source" is read whatever its case and spacing, and a
' database file that does not exist fails to open.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Private text As String = ""

        ' The SQLite connection takes the file of "Data Source" and, as Jet does, fails to open it
        ' where it does not exist, also when an adapter opens it for a fill.
        Public Property ConnectionString() As String
            Get
                Return text
            End Get
            Set(ByVal value As String)
                text = value
                Dim path As String = ""
                For Each part As String In value.Split(";"c)
                    Dim pair() As String = part.Split(New Char() {"="c}, 2)
                    If pair.Length = 2 AndAlso pair(0).Trim().ToLowerInvariant() = "data source" Then path = pair(1).Trim()
                Next
                Sqlite.ConnectionString = "Data Source=" & path & ";FailIfMissing=True"
            End Set
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New Global.System.Collections.Generic.List(Of Object)

        ' Jet ignores the name: the value takes the next marker of the statement.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly commandText As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            commandText = cmdText
            Me.connection = connection
        End Sub

        Public ReadOnly Property Parameters() As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        ' Each marker outside a quoted literal becomes @p1, @p2 ... in order, bound to the values in
        ' the order they were added.
        Friend Function ToSqlite() As SqliteCommand
            Dim count As Integer = 0
            Dim text As String = Global.System.Text.RegularExpressions.Regex.Replace(commandText, "'[^']*'|\?|@\w+",
                Function(m As Global.System.Text.RegularExpressions.Match)
                    If m.Value.StartsWith("'") Then Return m.Value
                    count += 1
                    Return "@p" & count
                End Function)
            Dim command As New SqliteCommand(text, connection.Sqlite)
            For i As Integer = 0 To Parameters.Values.Count - 1
                command.Parameters.AddWithValue("@p" & (i + 1), Parameters.Values(i))
            Next
            Return command
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public ReadOnly Property HasRows() As Boolean
            Get
                Return reader.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As New SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public ReadOnly Property SelectCommand() As OleDbCommand

        ' As in ADO.NET, a closed connection is opened for the fill and closed again; an open one
        ' stays open.
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Sqlite.SelectCommand = SelectCommand.ToSqlite()
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Sqlite.SelectCommand = SelectCommand.ToSqlite()
            Return Sqlite.Update(dataTable)
        End Function
    End Class

    ' Gives the adapter the INSERT, UPDATE and DELETE statements that Update needs, made from its
    ' SELECT statement and the table's key.
    Public Class OleDbCommandBuilder
        Private ReadOnly builder As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            builder = New SqliteCommandBuilder(adapter.Sqlite)
        End Sub
    End Class

End Namespace
