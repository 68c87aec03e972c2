' Stand-in for the Microsoft Jet OLE DB provider, which does not run here: Mono's System.Data.OleDb
' throws NotImplementedException. Compiled into the program, these classes are taken over
' System.Data's. They take the Access connection string the forms use and hand the SQL on to a
' SQLite file of the same name through Mono.Data.Sqlite; a file that does not exist yet is made
' from PsychologicalStateTracker.sql, which ships in the program's folder.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDbConnection

        Friend ReadOnly Sqlite As SqliteConnection
        Private ReadOnly fileName As String
        Private oleDbConnectionString As String

        ''' <summary>
        ''' Only the Data Source key is read; Provider and any other keys in the string are ignored,
        ''' whereas System.Data's OleDbConnection loads the provider the string names.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            oleDbConnectionString = connectionString
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            ' |DataDirectory| is AppDomain's "DataDirectory" data, or the program's folder when unset.
            Dim dataDirectory As String = AppDomain.CurrentDomain.GetData("DataDirectory")
            If dataDirectory Is Nothing Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            fileName = CStr(builder("Data Source")).Replace("\", Path.DirectorySeparatorChar).Replace("|DataDirectory|", dataDirectory)
            Sqlite = New SqliteConnection("Data Source=" & fileName)
        End Sub

        Public Sub Open() Implements IDbConnection.Open
            Dim isNew As Boolean = Not File.Exists(fileName)
            Sqlite.Open()
            If isNew Then
                Dim schema As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PsychologicalStateTracker.sql"))
                Using cmd As New SqliteCommand(schema, Sqlite)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close() Implements IDbConnection.Close
            Sqlite.Close()
        End Sub

        Public Function CreateCommand() As IDbCommand Implements IDbConnection.CreateCommand
            Return New OleDbCommand(Nothing, Me)
        End Function

        Public Property ConnectionString As String Implements IDbConnection.ConnectionString
            Get
                Return oleDbConnectionString
            End Get
            Set(ByVal value As String)
                ' A new string only changes what the getter returns, because the SQLite file fixed
                ' in the constructor stays the target. With System.Data's OleDbConnection, the
                ' next Open would use the new string.
                oleDbConnectionString = value
            End Set
        End Property

        Public ReadOnly Property ConnectionTimeout As Integer Implements IDbConnection.ConnectionTimeout
            Get
                Return Sqlite.ConnectionTimeout
            End Get
        End Property

        Public ReadOnly Property Database As String Implements IDbConnection.Database
            Get
                Return Sqlite.Database
            End Get
        End Property

        Public ReadOnly Property State As ConnectionState Implements IDbConnection.State
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Function BeginTransaction() As IDbTransaction Implements IDbConnection.BeginTransaction
            Return Sqlite.BeginTransaction()
        End Function

        Public Function BeginTransaction(ByVal il As IsolationLevel) As IDbTransaction Implements IDbConnection.BeginTransaction
            Return Sqlite.BeginTransaction(il)
        End Function

        Public Sub ChangeDatabase(ByVal databaseName As String) Implements IDbConnection.ChangeDatabase
            Sqlite.ChangeDatabase(databaseName)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDbCommand

        Private ReadOnly sqlite As New SqliteCommand()
        Private oleDbConnection As IDbConnection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Property CommandText As String Implements IDbCommand.CommandText
            Get
                Return sqlite.CommandText
            End Get
            Set(ByVal value As String)
                sqlite.CommandText = value
            End Set
        End Property

        ''' <summary>Bound to the ? marks by position, whatever the names given.</summary>
        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return sqlite.Parameters
            End Get
        End Property

        Private ReadOnly Property DataParameters As IDataParameterCollection Implements IDbCommand.Parameters
            Get
                Return sqlite.Parameters
            End Get
        End Property

        Public Property Connection As IDbConnection Implements IDbCommand.Connection
            Get
                Return oleDbConnection
            End Get
            Set(ByVal value As IDbConnection)
                ' Setting Nothing throws here because .Sqlite is read from it, whereas
                ' System.Data's OleDbCommand accepts a null connection.
                oleDbConnection = value
                sqlite.Connection = CType(value, OleDbConnection).Sqlite
            End Set
        End Property

        Public Function ExecuteNonQuery() As Integer Implements IDbCommand.ExecuteNonQuery
            Return sqlite.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As IDataReader Implements IDbCommand.ExecuteReader
            Return sqlite.ExecuteReader()
        End Function

        Public Function ExecuteReader(ByVal behavior As CommandBehavior) As IDataReader Implements IDbCommand.ExecuteReader
            Return sqlite.ExecuteReader(behavior)
        End Function

        Public Function ExecuteScalar() As Object Implements IDbCommand.ExecuteScalar
            Return sqlite.ExecuteScalar()
        End Function

        Public Property Transaction As IDbTransaction Implements IDbCommand.Transaction
            Get
                Return sqlite.Transaction
            End Get
            Set(ByVal value As IDbTransaction)
                sqlite.Transaction = value
            End Set
        End Property

        Public Property CommandTimeout As Integer Implements IDbCommand.CommandTimeout
            Get
                Return sqlite.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                sqlite.CommandTimeout = value
            End Set
        End Property

        Public Property CommandType As CommandType Implements IDbCommand.CommandType
            Get
                Return sqlite.CommandType
            End Get
            Set(ByVal value As CommandType)
                sqlite.CommandType = value
            End Set
        End Property

        Public Property UpdatedRowSource As UpdateRowSource Implements IDbCommand.UpdatedRowSource
            Get
                Return sqlite.UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                sqlite.UpdatedRowSource = value
            End Set
        End Property

        Public Function CreateParameter() As IDbDataParameter Implements IDbCommand.CreateParameter
            Return sqlite.CreateParameter()
        End Function

        Public Sub Prepare() Implements IDbCommand.Prepare
            sqlite.Prepare()
        End Sub

        Public Sub Cancel() Implements IDbCommand.Cancel
            sqlite.Cancel()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            sqlite.Dispose()
        End Sub
    End Class

End Namespace
