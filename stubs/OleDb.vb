' Stand-in for System.Data.OleDb. The Jet 4.0 OLE DB provider can't be had here (Mono's OleDb has no
' working provider), so these classes hand the work on to SQLite through Mono.Data.Sqlite. Declared
' in source, they bind before System.Data's types of the same names, so the program's
' `Imports System.Data.OleDb` lines stay as they are.
'
' Only the members Mivatra calls are provided; Fill, Update and TableMappings come from DbDataAdapter.
' Members the System.Data.Common base classes force on us but nothing here uses throw
' NotSupportedException. The Data Source of the connection string names the SQLite file, relative to
' the working directory; the other keys (Provider, passwords, User Id) are ignored. `?` markers bind
' by position and parameter names are ignored, as with Jet. The one Jet statement form SQLite can't
' run as written, `DELETE * FROM`, is rewritten to `DELETE FROM`.

Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String

        ' The SQLite file the connection string's Data Source names, with \ turned into the OS separator.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim keys As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
                Return CStr(keys("Data Source")).Trim().Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            ' Jet fails on a missing file; SQLite would create an empty database instead.
            If Not File.Exists(DataSource) Then
                Throw New FileNotFoundException("Could not find file '" & Path.GetFullPath(DataSource) & "'.", DataSource)
            End If
            Dim db As New SqliteConnection("Data Source=" & DataSource)
            db.Open()
            Sqlite = db
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Overrides ReadOnly Property Database As String
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Throw New NotSupportedException()
        End Function
    End Class

    ' Only a declared type (the TableAdapters hold one); no transaction is ever begun.
    Public MustInherit Class OleDbTransaction
        Inherits DbTransaction
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Public Overrides Property DesignTimeVisible As Boolean
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Parameters
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Dim cmd = ToSqlite()
            Dim reader = cmd.ExecuteReader(behavior)
            cmd.Dispose() ' the command is let go once its reader closes
            Return reader
        End Function

        ' The same statement for SQLite, with the parameter values bound by position.
        Private Function ToSqlite() As SqliteCommand
            Dim sql = Regex.Replace(CommandText, "^\s*DELETE\s*\*\s*FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            Dim cmd As New SqliteCommand(sql, CType(Connection, OleDbConnection).Sqlite)
            For Each p As OleDbParameter In Parameters
                cmd.Parameters.Add(New SqliteParameter With {.Value = p.Value})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub Prepare()
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Cancel()
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Throw New NotSupportedException()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Friend Sub New()
        End Sub

        ' Type, precision and scale are left to SQLite, which types values by what they hold.
        Public Sub New(name As String, dataType As OleDbType, size As Integer, direction As ParameterDirection,
                       precision As Byte, scale As Byte, srcColumn As String, srcVersion As DataRowVersion,
                       sourceColumnNullMapping As Boolean, value As Object)
            ParameterName = name
            Me.Size = size
            Me.Direction = direction
            SourceColumn = srcColumn
            SourceVersion = srcVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Property ParameterName As String
        Public Overrides Property Value As Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property Size As Integer
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property DbType As DbType

        Public Overrides Sub ResetDbType()
            Throw New NotSupportedException()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New List(Of OleDbParameter)

        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter With {.ParameterName = parameterName, .Value = value})
        End Function

        Default Public Shadows ReadOnly Property Item(index As Integer) As OleDbParameter
            Get
                Return items(index)
            End Get
        End Property

        ' What DbDataAdapter and the TableAdapters reach through the base class.
        Public Overrides Function Add(value As Object) As Integer
            items.Add(CType(value, OleDbParameter))
            Return items.Count - 1
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return items(index)
        End Function

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Clear()
            Throw New NotSupportedException()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Throw New NotSupportedException()
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Function IndexOf(value As Object) As Integer
            Throw New NotSupportedException()
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Remove(value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Throw New NotSupportedException()
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            Throw New NotSupportedException()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(selectCommandText As String, selectConnectionString As String)
            Me.New(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
    End Class

End Namespace
