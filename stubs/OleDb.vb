'Stand-in for the System.Data.OleDb classes the program uses, over SQLite (Mono.Data.Sqlite).
'Jet 4.0 cannot be had here, so slots.mdb is an SQLite file. As with OLE DB, each ? takes the
'parameter of its position and parameter names are ignored; the data source is read from the
'connection string, and a database file that is not there fails to open, as Jet does.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbException
        Inherits Global.System.Data.Common.DbException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class OleDbConnection
        Private ReadOnly fileName As String
        Friend ReadOnly Sqlite As SqliteConnection

        ''' <summary>
        ''' Only the Data Source entry is read here, and a Provider entry is neither needed nor
        ''' used. The real class refuses a connection string that names no provider.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().ToLowerInvariant() = "data source" Then
                    fileName = pair(1).Trim()
                End If
            Next
            Dim folder As String = IO.Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location)
            fileName = fileName.Replace("|DataDirectory|", folder).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection("Data Source=" & fileName)
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            If Not IO.File.Exists(fileName) Then
                Throw New OleDbException("Could not find file '" & fileName & "'.")
            End If
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter With {.Value = value}
            Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Public CommandText As String
        Public Connection As OleDbConnection
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Private Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Sqlite)
            'unnamed parameters, added in order, take the ? of their position
            For Each parameter As OleDbParameter In Parameters
                command.Parameters.Add(New SqliteParameter With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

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

    ''' <summary>
    ''' In this stub the adapter only holds these two commands. It cannot fill or update a table as
    ''' the real adapter does.
    ''' </summary>
    Public Class OleDbDataAdapter
        Public InsertCommand As OleDbCommand
        Public UpdateCommand As OleDbCommand
    End Class
End Namespace
