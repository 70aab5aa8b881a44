''' <summary>
''' Cadastrar > Empresa (frmCadEmpresa) and Cadastrar > Parâmetros (frmCadParam): the lookup tables,
''' imported from fixed-position text files and edited in their grids.
''' </summary>
Public Class CadastroTests
    Implements IDisposable

    Private ReadOnly pasta As String
    Private ReadOnly menu As frmMenu

    Public Sub New()
        pasta = NovaPasta()
        menu = Janelas.frmMenu
        menu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharJanelas()
    End Sub

    Private Function Arquivo(ByVal ParamArray linhas As String()) As String
        Dim nome As String = Path.Combine(pasta, "tabela.txt")
        File.WriteAllLines(nome, linhas)
        Return nome
    End Function

    <Fact>
    Public Sub ParametrosImportamEstadoCivilEListamAsLinhasRecusadas()
        menu.ParâmetrosToolStripMenuItem.PerformClick()
        Dim cadastro As frmCadParam = Janelas.frmCadParam

        Dim mensagens As List(Of String) = Clicar(cadastro.btImpEstCivil, Arquivo("01 SOLTEIRO", "02 CASADO", "XX ERRADO", "01 REPETIDO"), "0", "2", "3")

        Assert.Equal(3, mensagens.Count)
        Assert.Equal(vbCr & "XX ERRADO" & vbCr & "01 REPETIDO", mensagens.Last())
        Assert.Equal({"1 SOLTEIRO", "2 CASADO"}, Linhas(cadastro.JalleRo.tabEstadoCivil))
    End Sub

    <Fact>
    Public Sub EmpresaImportaAsEmpresas()
        menu.EmpresaToolStripMenuItem.PerformClick()
        Dim cadastro As frmCadEmpresa = Janelas.frmCadEmpresa

        Assert.Empty(Clicar(cadastro.btImpEmp, Arquivo("001ACME LTDA", "002BETA SA"), "0", "3", "3"))

        Assert.Equal({"1 ACME LTDA", "2 BETA SA"}, Linhas(cadastro.JalleRo.tabEmpresa))
    End Sub

    <Fact>
    Public Sub TableAdapterGravaAsLinhasIncluidasAlteradasEExcluidasPelaChave()
        Dim parametro As New clsParametro
        parametro.Gravar("UF", "SP", "SAO PAULO")
        parametro.Gravar("UF", "RJ", "RIO")
        Dim adaptador As New jalleRoTableAdapters.tabUFTableAdapter
        Dim tabela As New jalleRo.tabUFDataTable
        adaptador.Fill(tabela)
        tabela.FindByUF("RJ").Estado = "RIO DE JANEIRO"
        tabela.FindByUF("SP").Delete()
        tabela.AddtabUFRow("MG", "MINAS GERAIS")

        Assert.Equal(3, adaptador.Update(tabela))

        adaptador.Fill(tabela)
        Assert.Equal({"MG MINAS GERAIS", "RJ RIO DE JANEIRO"}, Linhas(tabela).OrderBy(Function(uf) uf))
    End Sub

    <Fact>
    Public Sub GravarRecusaUmaTabelaDesconhecidaSemMensagem()
        Dim gravou As Boolean = True
        Assert.Empty(Responder(Sub() gravou = New clsParametro().Gravar("Cidade", "1", "SANTOS")))
        Assert.False(gravou)
    End Sub
End Class
