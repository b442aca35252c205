' Stand-in for the Microsoft Jet OLE DB 4.0 provider behind System.Data.OleDb, which Mono does not
' implement and which cannot be had here. It hands the program's SQL, unchanged, to SQLite through
' Mono.Data.Sqlite, with the ? parameters bound in order. In place of the connection string's Data
' Source path it opens the SQLite file of the same name (ISTE.mdb) in the working directory, made
' from ISTE.sql, which lies beside the program, when it does not exist yet.
' It is compiled into the program, not built as an assembly of its own: declared in the program's
' source these types take precedence over System.Data's, where they would be ambiguous.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Variant] = 12
        DBDate = 133
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Sqlite As SqliteConnection

        Public Overrides Property ConnectionString As String = ""

        ' The file name that ends the connection string's Data Source.
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim path As String = Text.RegularExpressions.Regex.Match(ConnectionString, "Data Source=([^;]*)").Groups(1).Value
                Return path.Substring(path.LastIndexOf("\"c) + 1)
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            Dim file As String = DataSource
            Dim schema As String = Nothing
            If Not IO.File.Exists(file) Then
                schema = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ISTE.sql"))
            End If
            Sqlite = New SqliteConnection("Data Source=" & file)
            Sqlite.Open()
            If schema IsNot Nothing Then
                Using command As New SqliteCommand(schema, Sqlite)
                    command.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

        Public Overrides ReadOnly Property Database() As String
            Get
                Return DataSource
            End Get
        End Property

        ''' <summary>
        ''' Before Open, Sqlite is Nothing, so this throws NullReferenceException; the real
        ''' connection throws InvalidOperationException when it is not open.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        ''' <summary>
        ''' This always throws here; the real connection switches an open connection to the named
        ''' database.
        ''' </summary>
        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' BeginTransaction therefore throws NotSupportedException here, where the real connection
        ''' starts a transaction.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        ''' <summary>
        ''' CreateCommand therefore throws here, unlike the real connection, which returns an
        ''' OleDbCommand already bound to it; commands must be made with New and given their
        ''' Connection.
        ''' </summary>
        Protected Overrides Function CreateDbCommand() As DbCommand
            Throw New NotSupportedException()
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly parameterCollection As New OleDbParameterCollection

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return parameterCollection
            End Get
        End Property

        ' The same SQL on the SQLite connection, each parameter's value as the type its OleDbType names.
        Private Function ToSqlite() As SqliteCommand
            ' Only the text, the connection and each parameter's type and value reach SQLite;
            ' CommandType, CommandTimeout, Transaction and Direction are dropped, so unlike the
            ' real command no output parameter is ever filled.
            Dim command As New SqliteCommand(CommandText, CType(DbConnection, OleDbConnection).Sqlite)
            For Each parameter As OleDbParameter In parameterCollection
                command.Parameters.Add(New SqliteParameter(parameter.DbType, parameter.Value))
            Next
            Return command
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' CreateParameter therefore throws here, where the real command returns a new
        ''' OleDbParameter.
        ''' </summary>
        Protected Overrides Function CreateDbParameter() As DbParameter
            Throw New NotSupportedException()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Private ReadOnly oleDbTypeValue As OleDbType

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            oleDbTypeValue = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType)
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        ' Precision and scale matter to no SQLite column; they are not kept.
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        ' SQLite converts the value to this type as OLE DB would, text included.
        Public Overrides Property DbType() As DbType
            Get
                Select Case oleDbTypeValue
                    Case OleDbType.Integer : Return Data.DbType.Int32
                    Case OleDbType.DBDate : Return Data.DbType.Date
                    Case OleDbType.VarWChar : Return Data.DbType.String
                End Select
                Return Data.DbType.Object
            End Get
            Set(ByVal value As DbType)
                ' The real parameter accepts a DbType and sets the matching OleDbType; this one
                ' throws.
                Throw New NotSupportedException()
            End Set
        End Property

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New ArrayList

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return items.SyncRoot
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            Return items.Add(CType(value, OleDbParameter))
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return items.Contains(value)
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            items.CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return CType(items(index), DbParameter)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return GetParameter(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return items.IndexOf(value)
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For index As Integer = 0 To items.Count - 1
                If CType(items(index), DbParameter).ParameterName = parameterName Then Return index
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            items.Remove(value)
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            SetParameter(IndexOf(parameterName), value)
        End Sub
    End Class

    ''' <summary>
    ''' Only a parameterless constructor exists here; the real adapter also has constructors taking
    ''' a command or a connection.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
