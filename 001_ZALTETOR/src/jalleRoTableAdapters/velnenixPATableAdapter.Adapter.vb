Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace ZALTETOR.jalleRoTableAdapters

    Partial Public Class velnenixPATableAdapter

        ''' <summary>
        ''' The commands that the Insert and Update overloads fill by position: the 75 columns
        ''' after codigo, with codigoDependente before codigoTitular; Update's WHERE then takes
        ''' Original_codigo and an IsNull_ and Original_ pair for each of them.
        ''' </summary>
        Protected Overrides Sub InitAdapter(ByVal adapter As OleDbDataAdapter, ByVal connection As OleDbConnection)
            ' Column names come from the typed DataTable in its declared order, so adding a column
            ' to the DataTable changes every command built here.
            Dim colunas As New List(Of String)
            For Each coluna As Global.System.Data.DataColumn In New jalleRo.velnenixPADataTable().Columns
                ' codigo is left out of the list. It appears only in the SELECT and as the WHERE
                ' key.
                If coluna.ColumnName <> "codigo" Then colunas.Add(coluna.ColumnName)
            Next
            ' Swaps the last two names; for example [..., A, B] becomes [..., B, A]. This needs at
            ' least two columns, or Reverse throws.
            colunas.Reverse(colunas.Count - 2, 2)
            Dim filtro As String = "(codigo = ?)"
            adapter.SelectCommand = New OleDbCommand("SELECT codigo, " & String.Join(", ", colunas) & " FROM velnenixPA", connection)
            ' For n columns this yields "?" plus n-1 copies of ", ?"; for n = 3, "?, ?, ?".
            adapter.InsertCommand = New OleDbCommand("INSERT INTO velnenixPA (" & String.Join(", ", colunas) & ") VALUES (?" & New String(","c, colunas.Count - 1).Replace(",", ", ?") & ")", connection)
            adapter.UpdateCommand = New OleDbCommand("", connection)
            adapter.DeleteCommand = New OleDbCommand("DELETE FROM velnenixPA WHERE codigo = ?", connection)
            For Each coluna As String In colunas
                adapter.InsertCommand.Parameters.Add(New OleDbParameter(coluna, OleDbType.WChar, 0, coluna))
                adapter.UpdateCommand.Parameters.Add(New OleDbParameter(coluna, OleDbType.WChar, 0, coluna))
            Next
            ' Comes right after the n SET markers, matching the "(codigo = ?)" that opens filtro.
            adapter.UpdateCommand.Parameters.Add(Original("Original_codigo", OleDbType.Integer, "codigo"))
            For Each coluna As String In colunas
                ' Each column adds two markers, in the same order as the two parameters added
                ' below.
                filtro &= " AND ((? = 1 AND " & coluna & " IS NULL) OR (" & coluna & " = ?))"
                Dim nulo As OleDbParameter = Original("IsNull_" & coluna, OleDbType.Integer, coluna)
                ' With SourceColumnNullMapping, the IsNull_ value is 1 when the original value is
                ' null and 0 otherwise. So a null original matches through "IS NULL", since "col =
                ' NULL" never does.
                nulo.SourceColumnNullMapping = True
                adapter.UpdateCommand.Parameters.Add(nulo)
                adapter.UpdateCommand.Parameters.Add(Original("Original_" & coluna, OleDbType.WChar, coluna))
            Next
            ' Built after the loop because filtro is complete only then. If any column changed in
            ' the database since loading, no row matches and DataAdapter.Update throws
            ' DBConcurrencyException.
            adapter.UpdateCommand.CommandText = "UPDATE velnenixPA SET " & String.Join(" = ?, ", colunas) & " = ? WHERE (" & filtro & ")"
            adapter.DeleteCommand.Parameters.Add(Original("Original_codigo", OleDbType.Integer, "codigo"))
        End Sub

        ''' <summary>
        ''' Fills the table with the rows whose codigoTitular is matricula.
        ''' </summary>
        Public Overridable Function FillByMatricula(ByVal dataTable As jalleRo.velnenixPADataTable, ByVal matricula As String) As Integer
            Dim todos As OleDbCommand = Me.Adapter.SelectCommand
            ' Temporarily replaces the full SELECT with a filtered copy on the same connection.
            Me.Adapter.SelectCommand = New OleDbCommand(todos.CommandText & " WHERE codigoTitular = ?", todos.Connection)
            ' A Nothing matricula is sent as DBNull. "codigoTitular = NULL" matches no row.
            Me.Adapter.SelectCommand.Parameters.AddWithValue("codigoTitular", If(matricula, CObj(Global.System.DBNull.Value)))
            Try
                Return Me.Fill(dataTable)
            Finally
                ' Restored in Finally, so later Fill calls return all rows even when this Fill
                ' throws.
                Me.Adapter.SelectCommand = todos
            End Try
        End Function
    End Class

End Namespace
