' Inserts a code and description pair into one of several lookup tables in an Access (Jet)
' database file. Gravar maps a table key to a fixed two-column INSERT, binds both values and runs
' it on a new connection. It reports success as a Boolean.
Imports System.Data.OleDb

Namespace ZALTETOR
Public Class clsParametro
    Private sql As String
    ''' <summary>
    ''' |DataDirectory| is replaced at run time with the application's data directory, so the .mdb
    ''' file is found relative to it rather than by a fixed path.
    ''' </summary>
    Private conexao As String = ("provider = microsoft.jet.oledb.4.0; data source = |DataDirectory|\smbdb.mdb")
    Private objdt As New DataTable
    Private dtrw As DataRow
    Private objds As New DataSet
    Private i As Integer = 0

    Public Function Gravar(ByVal tabela As String, ByVal codigo As String, ByVal descricao As String) As Boolean
        ' The key must match one of these literals; any other value returns False before a
        ' connection is created.
        Select Case tabela
            Case "UP"
                sql = ("insert into tabUP( codigo, UP ) values (?,?)")
            Case "Empresa"
                sql = ("insert into tabEmpresa( codigo, Empresa ) values (?,?)")
            Case "Departamento"
                sql = ("insert into tabDepartamento( codigo, Departamento) values (?,?)")
            Case "Local"
                sql = ("insert into tabLocal( codigo, Local ) values (?,?)")
            Case "EstadoCivil"
                sql = ("insert into tabEstadoCivil( codigo, EstadoCivil ) values (?,?)")
            Case "TipoMovimento"
                sql = ("insert into tabTipoMovimento( codigo, TipoMovimento ) values (?,?)")
            Case "TipoContratacao"
                sql = ("insert into tabTipoContratacao( codigo, TipoContratacao) values (?,?)")
            Case "GrauParentesco"
                sql = ("insert into tabGrauParentesco( codigo, GrauParentesco) values (?,?)")
            Case "UF"
                ' For UF the first value goes into the UF column and the second into Estado, so
                ' the caller passes the state abbreviation as codigo.
                sql = ("insert into tabUF( UF, Estado ) values (?,?)")
            Case "Plano"
                sql = ("insert into tabPlano( codigo, Plano ) values (?,?)")
            Case Else
                Return False
        End Select

        Dim conn As New OleDbConnection(conexao)
        Dim cmd As New OleDbCommand(sql, conn)
        ' OleDb binds ? placeholders by position, not by name, so these two Add calls must stay in
        ' the same order as the columns in every statement above; Nothing is sent as an empty
        ' string.
        cmd.Parameters.AddWithValue("@codigo", If(codigo, String.Empty))
        cmd.Parameters.AddWithValue("@descricao", If(descricao, String.Empty))
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            cmd.Dispose()
            conn.Dispose()
        End Try

    End Function

End Class
End Namespace
