' Stands in for the ACE OLE DB provider (Microsoft.ACE.OLEDB.12.0), which Mono lacks: it keeps the
' System.Data.OleDb names that the form calls and hands the work on to SQLite through
' Mono.Data.Sqlite. The file named by the connection string's Data Source holds the database as
' SQL (CREATE TABLE and INSERT); it is loaded once per process into an in-memory database that
' every connection shares. Provider and the other keys are ignored.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Private Shared ReadOnly Databases As New Dictionary(Of String, Mono.Data.Sqlite.SqliteConnection)

        Public Property ConnectionString As String
        Friend Database As Mono.Data.Sqlite.SqliteConnection

        Public Sub Open()
            Dim path As String = IO.Path.GetFullPath(New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}("Data Source"))
            SyncLock Databases
                If Not Databases.TryGetValue(path, Database) Then
                    Mono.Data.Sqlite.SqliteFunction.RegisterFunction(GetType(UCaseFunction))
                    Mono.Data.Sqlite.SqliteFunction.RegisterFunction(GetType(LenFunction))
                    Database = New Mono.Data.Sqlite.SqliteConnection("Data Source=:memory:")
                    Database.Open()
                    Using load As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(path), Database)
                        load.ExecuteNonQuery()
                    End Using
                    Databases.Add(path, Database)
                End If
            End SyncLock
        End Sub

        Public Sub Close()
            Database = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection
    End Class

    ''' <summary>
    ''' Keeps the values in the order they are added: the ? placeholders bind by position, and the
    ''' names are ignored as OLE DB ignores them.
    ''' </summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Function AddWithValue(parameterName As String, value As Object) As Object
            Values.Add(value)
            Return value
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As New OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand.CommandText = selectCommandText
            SelectCommand.Connection = selectConnection
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Using adapter = SqliteAdapter()
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Using adapter = SqliteAdapter()
                Return adapter.Update(dataTable)
            End Using
        End Function

        Private Function SqliteAdapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Dim command As New Mono.Data.Sqlite.SqliteCommand(SelectCommand.CommandText, SelectCommand.Connection.Database)
            For Each value In SelectCommand.Parameters.Values
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
            Next
            Return New Mono.Data.Sqlite.SqliteDataAdapter(command)
        End Function
    End Class

    ''' <summary>Access's UCASE: the text in capitals, Null for Null.</summary>
    <Mono.Data.Sqlite.SqliteFunction(Name:="UCASE", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class UCaseFunction
        Inherits Mono.Data.Sqlite.SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Return If(IsDBNull(args(0)), args(0), UCase(CStr(args(0))))
        End Function
    End Class

    ''' <summary>Access's LEN: the length of the text, Null for Null.</summary>
    <Mono.Data.Sqlite.SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class LenFunction
        Inherits Mono.Data.Sqlite.SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Return If(IsDBNull(args(0)), args(0), Len(CStr(args(0))))
        End Function
    End Class

End Namespace
