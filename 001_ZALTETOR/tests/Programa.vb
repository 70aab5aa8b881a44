Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's own forms, each test in a DataDirectory of its own.
''' </summary>
Friend Module Programa

    Private dialogos As Respostas

    ''' <summary>
    ''' A new, empty DataDirectory: the program creates its database there. From now on the
    ''' program's modal windows are answered, so that none waits for a user.
    ''' </summary>
    Function NovaPasta() As String
        Dim pasta As String = Path.Combine(Path.GetTempPath(), "zaltetor-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(pasta)
        AppDomain.CurrentDomain.SetData("DataDirectory", pasta)
        dialogos = New Respostas()
        Return pasta
    End Function

    ''' <summary>
    ''' Runs acao, answering its modal windows with respostas in turn, and gives the texts of the
    ''' message boxes that it showed.
    ''' </summary>
    Function Responder(ByVal acao As Action, ByVal ParamArray respostas As String()) As List(Of String)
        Dim antes As Integer = dialogos.Mensagens.Count
        dialogos.Fila = New Queue(Of String)(respostas)
        dialogos.Respondidas.Clear()
        acao()
        Assert.Empty(dialogos.Fila)
        Return dialogos.Mensagens.Skip(antes).ToList()
    End Function

    ''' <summary>
    ''' Clicks a button or a menu item, as Responder runs acao.
    ''' </summary>
    Function Clicar(ByVal item As Object, ByVal ParamArray respostas As String()) As List(Of String)
        Return Responder(Sub() item.PerformClick(), respostas)
    End Function

    ''' <summary>
    ''' The program's default instances (My.Forms).
    ''' </summary>
    ReadOnly Property Janelas() As Global.My.MyProject.MyForms
        Get
            Return Global.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Closes every window, so the next test gets new default instances.
    ''' </summary>
    Sub FecharJanelas()
        dialogos.Dispose()
        For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToList()
            janela.Dispose()
        Next
    End Sub

    Function Coluna(ByVal grade As DataGridView, ByVal indice As Integer) As String()
        Return grade.Rows.Cast(Of DataGridViewRow)().Where(Function(linha) Not linha.IsNewRow).Select(Function(linha) CStr(linha.Cells(indice).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Each row of the table as its fields joined by spaces.
    ''' </summary>
    Function Linhas(ByVal tabela As DataTable) As String()
        Return tabela.Rows.Cast(Of DataRow)().Select(Function(linha) String.Join(" ", linha.ItemArray)).ToArray()
    End Function

    ''' <summary>
    ''' Raises the grid's CellDoubleClick on a row, as a double-click on a cell does under Mono.
    ''' </summary>
    Sub DuploClique(ByVal grade As DataGridView, ByVal linha As Integer)
        grade.CurrentCell = grade.Rows(linha).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(grade, New Object() {New DataGridViewCellEventArgs(grade.CurrentCell.ColumnIndex, linha)})
    End Sub
End Module

''' <summary>
''' While it lives, answers each modal window that the program opens: a message box with
''' the button that the next answer names (else its first button), an InputBox or a file dialog
''' with the next answer as its text. The text of each message box is kept in Mensagens.
''' </summary>
Friend NotInheritable Class Respostas
    Implements IDisposable

    Public ReadOnly Mensagens As New List(Of String)
    Public Fila As New Queue(Of String)
    Private WithEvents relogio As New Timer() With {.Interval = 50}
    Public ReadOnly Respondidas As New HashSet(Of Form)

    Sub New()
        relogio.Start()
    End Sub

    Private Sub Responder() Handles relogio.Tick
        ' A file dialog shows the same window each time; Responder clears Respondidas, so it is
        ' answered anew in each.
        Dim janela As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not Respondidas.Contains(f))
        If janela Is Nothing Then Return
        Respondidas.Add(janela)
        Dim botoes As List(Of Button) = janela.Controls.OfType(Of Button)().ToList()
        Dim texto As FieldInfo = janela.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If texto IsNot Nothing Then
            Mensagens.Add(CStr(texto.GetValue(janela)))
            Dim botao As Button = botoes.FirstOrDefault(Function(b) Fila.Count > 0 AndAlso b.Text = Fila.Peek())
            If botao Is Nothing Then botao = botoes(0) Else Fila.Dequeue()
            botao.PerformClick()
        ElseIf Fila.Count = 0 Then
            botoes.First(Function(b) b.Text = "Cancel").PerformClick()
        Else
            janela.Controls.Cast(Of Control)().First(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)).Text = Fila.Dequeue()
            botoes.First(Function(b) b.Text = "OK" OrElse b.Text = "Open").PerformClick()
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        relogio.Dispose()
    End Sub
End Class
