' Stand-in for System.Data.OleDb.OleDbConnection with the Microsoft.Jet.OLEDB.4.0 provider, a Windows
' DLL that can't be had here. The Access database is an SQLite file reached through Mono.Data.Sqlite,
' at the path that the connection string's Data Source names. A missing file is created and given
' the tables of the SQL script of the same name in the application's folder (smbdb.sql for smbdb.mdb).
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb
    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>
        ''' The file that Data Source names. As with Jet, |DataDirectory| is the AppDomain's
        ''' DataDirectory setting, else the application's folder, and "\" separates folders.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim partes As New DbConnectionStringBuilder() With {.ConnectionString = _connectionString}
                Dim pasta As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(pasta) Then pasta = AppDomain.CurrentDomain.BaseDirectory
                Return CStr(partes("Data Source")).Replace("|DataDirectory|", pasta).Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim arquivo As String = DataSource
            Dim esquema As String = Nothing
            If Not File.Exists(arquivo) Then
                esquema = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.GetFileNameWithoutExtension(arquivo) & ".sql"))
            End If
            Dim conexao As New SqliteConnection("Data Source=" & arquivo)
            conexao.Open()
            If esquema IsNot Nothing Then
                Using criar As New SqliteCommand(esquema, conexao)
                    criar.ExecuteNonQuery()
                End Using
            End If
            Sqlite = conexao
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then
                Sqlite.Dispose()
                Sqlite = Nothing
            End If
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub
    End Class
End Namespace
