Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace ZALTETOR.jalleRoTableAdapters

    ''' <summary>
    ''' What every TableAdapter of jalleRo holds: its Adapter on My.Settings.smbdbConnectionString,
    ''' ClearBeforeFill, Fill and Update. Each one gives the adapter its commands in InitAdapter.
    ''' </summary>
    Public MustInherit Class jalleRoTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Stays Nothing until the Adapter property first builds it.
        ''' </summary>
        Private _adapter As OleDbDataAdapter

        ''' <summary>
        ''' Defaults to True, so each Fill empties the table first unless a caller turns this off.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Built once per instance on first access. Later calls reuse the same adapter and its
        ''' commands, so a subclass that swaps a command must put it back.
        ''' </summary>
        Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter()
                    ' Each adapter gets its own OleDbConnection from the settings string. The
                    ' adapter opens and closes it around each Fill or Update.
                    Me.InitAdapter(Me._adapter, New OleDbConnection(Global.My.MySettings.Default.smbdbConnectionString))
                End If
                Return Me._adapter
            End Get
        End Property

        Protected MustOverride Sub InitAdapter(ByVal adapter As OleDbDataAdapter, ByVal connection As OleDbConnection)

        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' With ClearBeforeFill False, DataAdapter.Fill merges instead. Rows whose primary key
            ' is already in the table are refreshed, and the rest are appended.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows added or refreshed.
            Return Me.Adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Writes the table's added, changed and deleted rows to the database.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' DataAdapter.Update picks InsertCommand, UpdateCommand or DeleteCommand for each row
            ' by its RowState. It returns the total rows affected, for example 3 for one change,
            ' one delete and one add.
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Size 0 lets the provider take the length from the value.
        ''' </summary>
        Protected Shared Function Original(ByVal name As String, ByVal dataType As OleDbType, ByVal sourceColumn As String) As OleDbParameter
            ' Reads the row's Original version, so a WHERE clause matches the key as it was loaded
            ' even after the key was edited. A deleted row has only this version.
            Return New OleDbParameter(name, dataType, 0, sourceColumn) With {.SourceVersion = Global.System.Data.DataRowVersion.Original}
        End Function
    End Class

    ''' <summary>
    ''' A lookup table: its key and the key's description, each row found by its original key.
    ''' </summary>
    Public MustInherit Class TabelaAuxiliarTableAdapter
        Inherits jalleRoTableAdapter

        ''' <summary>
        ''' These names are concatenated straight into the SQL text in InitAdapter.
        ''' </summary>
        Private ReadOnly tabela, chave, descricao As String
        Private ReadOnly tipoChave As OleDbType

        Protected Sub New(ByVal tabela As String, ByVal chave As String, ByVal tipoChave As OleDbType, ByVal descricao As String)
            Me.tabela = tabela
            Me.chave = chave
            Me.tipoChave = tipoChave
            Me.descricao = descricao
        End Sub

        Protected Overrides Sub InitAdapter(ByVal adapter As OleDbDataAdapter, ByVal connection As OleDbConnection)
            ' OleDb binds "?" markers by position, not by name, so parameters below must be added
            ' in the order they appear in each text.
            adapter.SelectCommand = New OleDbCommand("SELECT " & chave & ", " & descricao & " FROM " & tabela, connection)
            adapter.InsertCommand = New OleDbCommand("INSERT INTO " & tabela & " (" & chave & ", " & descricao & ") VALUES (?, ?)", connection)
            adapter.UpdateCommand = New OleDbCommand("UPDATE " & tabela & " SET " & chave & " = ?, " & descricao & " = ? WHERE " & chave & " = ?", connection)
            adapter.DeleteCommand = New OleDbCommand("DELETE FROM " & tabela & " WHERE " & chave & " = ?", connection)
            ' Insert and update share their first two markers: key, then description. That matches
            ' "(key, desc) VALUES (?, ?)" and "SET key = ?, desc = ? ...".
            For Each comando As OleDbCommand In New OleDbCommand() {adapter.InsertCommand, adapter.UpdateCommand}
                comando.Parameters.Add(New OleDbParameter(chave, tipoChave, 0, chave))
                comando.Parameters.Add(New OleDbParameter(descricao, OleDbType.WChar, 0, descricao))
            Next
            ' Third marker of the update is the WHERE key. Taking its original value means editing
            ' a key in the grid rewrites the row it was loaded from.
            adapter.UpdateCommand.Parameters.Add(Original("Original_" & chave, tipoChave, chave))
            ' Delete must use the original key, because a deleted row's Current values cannot be
            ' read.
            adapter.DeleteCommand.Parameters.Add(Original("Original_" & chave, tipoChave, chave))
        End Sub
    End Class

    ''' <summary>
    ''' Each subclass below only names its table, key column, key type and description column. The
    ''' commands all come from TabelaAuxiliarTableAdapter.InitAdapter.
    ''' </summary>
    Public Class tabEmpresaTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            MyBase.New("tabEmpresa", "Codigo", OleDbType.Integer, "Empresa")
        End Sub
    End Class

    Public Class tabDepartamentoTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            MyBase.New("tabDepartamento", "Codigo", OleDbType.Integer, "Departamento")
        End Sub
    End Class

    Public Class tabEstadoCivilTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            MyBase.New("tabEstadoCivil", "Codigo", OleDbType.Integer, "EstadoCivil")
        End Sub
    End Class

    Public Class tabGrauParentescoTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            MyBase.New("tabGrauParentesco", "Codigo", OleDbType.Integer, "GrauParentesco")
        End Sub
    End Class

    Public Class tabLocalTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            MyBase.New("tabLocal", "Codigo", OleDbType.Integer, "Local")
        End Sub
    End Class

    Public Class tabPlanoTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            MyBase.New("tabPlano", "Codigo", OleDbType.Integer, "Plano")
        End Sub
    End Class

    Public Class tabTipoContratacaoTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            MyBase.New("tabTipoContratacao", "Codigo", OleDbType.Integer, "TipoContratacao")
        End Sub
    End Class

    Public Class tabTipoMovimentoTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            MyBase.New("tabTipoMovimento", "Codigo", OleDbType.Integer, "TipoMovimento")
        End Sub
    End Class

    Public Class tabUFTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            ' Only tabUF is keyed by text, so its keys such as "SP" are bound as WChar rather than
            ' Integer.
            MyBase.New("tabUF", "UF", OleDbType.WChar, "Estado")
        End Sub
    End Class

    Public Class tabUPTableAdapter
        Inherits TabelaAuxiliarTableAdapter
        Public Sub New()
            MyBase.New("tabUP", "Codigo", OleDbType.Integer, "UP")
        End Sub
    End Class

End Namespace
