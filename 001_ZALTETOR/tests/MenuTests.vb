''' <summary>
''' The main window, frmMenu, as the program starts it.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    Public Sub New()
        NovaPasta()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharJanelas()
    End Sub

    Private Shared Sub Gravar(ByVal matricula As String, ByVal nome As String, ByVal tipo As String)
        Dim registro As New clsPA With {.codigoTitular = matricula, .nome = nome, .codigoDependente = tipo, .status = "Pendente"}
        Assert.True(registro.Gravar("Novo"))
    End Sub

    <Fact>
    Public Sub AbreComOsMenusEListaOsBeneficiariosGravados()
        Gravar("123", "MARIA DA SILVA", "TITULAR")
        Gravar("123", "JOAO DA SILVA", "FILHO")

        Dim menu As frmMenu = Janelas.frmMenu
        menu.Show()

        Assert.Equal({"&Arquivo", "E&xportar", "&Backup", "&Enviar", "Cadastrar", "A&juda"}, menu.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text))
        Assert.Equal({"MARIA DA SILVA", "JOAO DA SILVA"}, Coluna(menu.VelnenixPADataGridView, 3))
        Assert.Equal({"TITULAR", "FILHO"}, Coluna(menu.VelnenixPADataGridView, 4))
    End Sub

    <Fact>
    Public Sub DuploCliqueNaListaAbreORegistroParaAtualizar()
        Dim menu As frmMenu = Janelas.frmMenu
        menu.Show()
        menu.NovoToolStripMenuItem.PerformClick()
        MovimentacaoTests.PreencherTitular(Janelas.frmMovimentacao, "MARIA DE SOUZA", "52998224725")
        Clicar(Janelas.frmMovimentacao.btnGra)
        Clicar(Janelas.frmMovimentacao.btnSai, "No")

        Assert.Empty(Responder(Sub() DuploClique(menu.VelnenixPADataGridView, 0)))

        Dim mov As frmMovimentacao = Janelas.frmMovimentacao
        Assert.True(mov.Visible)
        Assert.Equal({"MARIA DE SOUZA", "4711", "RUA DAS FLORES"}, {mov.txtNome.Text, mov.txtMatricula.Text, mov.txtEndereco.Text})
        Assert.Equal({"MARIA DE SOUZA"}, Coluna(mov.VelnenixPADataGridView, 1))
        Assert.True(mov.btnAddDep.Enabled)
        mov.txtEndereco.Text = "RUA NOVA"
        Assert.Equal({"Salvo com sucesso!"}, Clicar(mov.btnGra))
        Clicar(mov.btnSai, "No")
        Assert.Equal(1, New clsPA().Total("Alterado"))
        Assert.Equal({"MARIA DE SOUZA"}, Coluna(menu.VelnenixPADataGridView, 3))
    End Sub
End Class
