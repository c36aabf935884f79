' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement.
' Compiled into the program only off Windows (see src/Zallaria.vbproj): it holds the members that
' the program calls and hands the SQL on to SQLite through Mono.Data.Sqlite, so a tpData.mdb here
' is an SQLite file.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend Sqlite As Global.Mono.Data.Sqlite.SqliteConnection

        Public Property ConnectionString As String = ""

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            ' Only Data Source is used; Jet keys such as Provider and the password are ignored.
            Dim file As String = ""
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split({"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    file = pair(1).Trim().Replace("\", "/")
                End If
            Next
            ' Jet fails on a missing database, where SQLite would create an empty one.
            If Not Global.System.IO.File.Exists(file) Then
                Throw New Global.System.IO.FileNotFoundException("Could not find file '" & file & "'.", file)
            End If
            Sqlite = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then
                Sqlite.Close()
                Sqlite = Nothing
            End If
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly List As New Generic.List(Of OleDbParameter)

        Default Public ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return List(index)
            End Get
        End Property
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ' The connection must be open.
        Friend Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            Return New Global.Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Sqlite)
        End Function

        Public Function ExecuteScalar() As Object
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand

        ' Like DbDataAdapter.Fill, a closed connection is opened for the call and closed again.
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim connection As OleDbConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = connection.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Try
                Using command As Global.Mono.Data.Sqlite.SqliteCommand = SelectCommand.ToSqlite(),
                      adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(command)
                    Return adapter.Fill(dataTable)
                End Using
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class
End Namespace
