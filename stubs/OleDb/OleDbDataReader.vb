' Stand-in for System.Data.OleDb.OleDbDataReader and OleDbDataAdapter (see OleDbConnection.vb). The
' reader hands each call on to Mono.Data.Sqlite's reader; DbDataAdapter does the filling and the
' updating, opening a closed connection and closing it again.
Imports System.Data.Common

Namespace System.Data.OleDb
    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly leitor As DbDataReader

        Friend Sub New(ByVal leitor As DbDataReader)
            Me.leitor = leitor
        End Sub

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return leitor(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return leitor(name)
            End Get
        End Property

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return leitor.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return leitor.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return leitor.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return leitor.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return leitor.RecordsAffected
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return leitor.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return leitor.NextResult()
        End Function

        Public Overrides Sub Close()
            leitor.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return leitor.GetSchemaTable()
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return leitor.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return leitor.GetOrdinal(name)
        End Function

        ''' <summary>
        ''' Gives SQLite's column type names, while the real OleDbDataReader gives OLE DB names such
        ''' as DBTYPE_I4.
        ''' </summary>
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return leitor.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return leitor.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return leitor.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Return leitor.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return leitor.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return leitor.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return leitor.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return leitor.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return leitor.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return leitor.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return leitor.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return leitor.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return leitor.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return leitor.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return leitor.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return leitor.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return leitor.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return leitor.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return leitor.GetString(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return CType(leitor, IEnumerable).GetEnumerator()
        End Function
    End Class

    ''' <summary>
    ''' Lacks the real class's constructors that take a connection string or a single command, and
    ''' its RowUpdating and RowUpdated events.
    ''' </summary>
    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class
End Namespace
