' Stand-in for System.Data.OleDb.OleDbCommand, OleDbParameter, OleDbParameterCollection and
' OleDbType (see OleDbConnection.vb). The command's text runs on SQLite: its "?" marks bind the
' parameters by position, whatever their names, as Jet does, and SELECT @@IDENTITY gives the key
' that the connection last inserted.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb
    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbTransaction() As DbTransaction

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Parameter names, DbType and Size play no part here: only each value goes on, in list
        ''' order, with Nothing sent as DBNull.
        ''' </summary>
        Private Function ParaSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Sqlite Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Dim comando As New SqliteCommand(CommandText.Replace("@@IDENTITY", "last_insert_rowid()"), _connection.Sqlite)
            For Each parametro As OleDbParameter In _parameters
                comando.Parameters.Add(New SqliteParameter() With {.Value = If(parametro.Value, DBNull.Value)})
            Next
            Return comando
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using comando As SqliteCommand = ParaSqlite()
                Return comando.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using comando As SqliteCommand = ParaSqlite()
                Return comando.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ParaSqlite().ExecuteReader())
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return New OleDbDataReader(ParaSqlite().ExecuteReader(behavior))
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' Does nothing in this stub, while the real OleDbCommand tries to cancel a running
        ''' command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing in this stub, while the real OleDbCommand prepares the statement on its
        ''' open connection.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub
    End Class

    ''' <summary>
    ''' SQLite takes each value with its own type, so the OleDbType given is not kept.
    ''' </summary>
    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            ParameterName = name
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        ''' <summary>
        ''' Stays Object unless set in this stub; the real OleDbParameter infers its DbType from the
        ''' Value it is given.
        ''' </summary>
        Public Overrides Property DbType() As DbType = DbType.Object
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    ''' <summary>
    ''' Has only two members in this stub, while the real OleDbType has many more; these two carry
    ''' the real values.
    ''' </summary>
    Public Enum OleDbType
        [Integer] = 3
        WChar = 130
    End Enum

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly lista As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            lista.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            lista.Add(CType(value, OleDbParameter))
            Return lista.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each parametro As OleDbParameter In values
                lista.Add(parametro)
            Next
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return lista.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return lista
            End Get
        End Property

        Public Overrides ReadOnly Property IsFixedSize() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Sub Clear()
            lista.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(lista, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return lista.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return lista(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            ' A name that is not found gives index -1, so List throws ArgumentOutOfRangeException,
            ' where the real collection throws IndexOutOfRangeException.
            Return lista(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return lista.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return lista.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            lista.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            lista.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            lista.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            lista.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            lista(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            lista(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class
End Namespace
