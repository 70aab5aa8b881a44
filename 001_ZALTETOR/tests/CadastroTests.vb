''' <summary>
''' Cadastrar > Empresa (frmCadEmpresa) and Cadastrar > Parâmetros (frmCadParam): the lookup tables,
''' imported from fixed-position text files and edited in their grids.
''' </summary>
Public Class CadastroTests
    Implements IDisposable

    ''' <summary>
    ''' Folder from NovaPasta. Arquivo writes its files here.
    ''' </summary>
    Private ReadOnly pasta As String
    Private ReadOnly menu As frmMenu

    Public Sub New()
        pasta = NovaPasta()
        menu = Janelas.frmMenu
        ' Each test opens its forms through this menu's items.
        menu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit builds a new instance per test and calls Dispose after each one, so every test
        ' closes its windows.
        FecharJanelas()
    End Sub

    Private Function Arquivo(ByVal ParamArray linhas As String()) As String
        ' The same name every time, so each call replaces the file written by the previous call.
        Dim nome As String = Path.Combine(pasta, "tabela.txt")
        File.WriteAllLines(nome, linhas)
        Return nome
    End Function

    <Fact>
    Public Sub ParametrosImportamEstadoCivilEListamAsLinhasRecusadas()
        menu.ParâmetrosToolStripMenuItem.PerformClick()
        Dim cadastro As frmCadParam = Janelas.frmCadParam

        ' Two good lines, one with a non-numeric key and one repeating key 01.
        Dim mensagens As List(Of String) = Clicar(cadastro.btImpEstCivil, Arquivo("01 SOLTEIRO", "02 CASADO", "XX ERRADO", "01 REPETIDO"), "0", "2", "3")

        Assert.Equal(3, mensagens.Count)
        ' The last message lists the two refused lines, each after a carriage return.
        Assert.Equal(vbCr & "XX ERRADO" & vbCr & "01 REPETIDO", mensagens.Last())
        ' The key "01" is stored as 1 because the tabEstadoCivil key is bound as Integer.
        Assert.Equal({"1 SOLTEIRO", "2 CASADO"}, Linhas(cadastro.JalleRo.tabEstadoCivil))
        Assert.Equal({"SOLTEIRO", "CASADO"}, Coluna(cadastro.TabEstadoCivilDataGridView, 1))

        ' A cancelled dialog imports nothing, not the file chosen before.
        Assert.Empty(Clicar(cadastro.btImpParent))
        Assert.Empty(cadastro.JalleRo.tabGrauParentesco.Rows)
        ' A cancelled prompt ends the import.
        Assert.Empty(Clicar(cadastro.btImpParent, Arquivo("01 FILHO")))
        Assert.Empty(cadastro.JalleRo.tabGrauParentesco.Rows)
    End Sub

    <Fact>
    Public Sub ParametrosMostramAsLinhasGravadasEGravamACelulaAlterada()
        ' Rows are written before the form opens, so its grid loads them on open.
        Dim parametro As New clsParametro
        parametro.Gravar("EstadoCivil", "1", "SOLTEIRO")
        parametro.Gravar("EstadoCivil", "2", "CASADO")
        menu.ParâmetrosToolStripMenuItem.PerformClick()
        Dim grade As DataGridView = Janelas.frmCadParam.TabEstadoCivilDataGridView

        Assert.Equal(2, grade.Rows.Count)
        Assert.Equal({"SOLTEIRO", "CASADO"}, Coluna(grade, 1))
        grade.CurrentCell = grade.Rows(1).Cells(1)
        grade.BeginEdit(True)
        grade.EditingControl.Text = "CASADA"
        ' EndEdit commits the typed text to the bound row; without it, btnGra would save the old
        ' value.
        grade.EndEdit()
        Assert.Empty(Clicar(Janelas.frmCadParam.btnGra))

        Dim tabela As New jalleRo.tabEstadoCivilDataTable
        ' A fresh adapter rereads the database, proving the change was written and not only held
        ' in the form's dataset.
        Call New jalleRoTableAdapters.tabEstadoCivilTableAdapter().Fill(tabela)
        Assert.Equal({"1 SOLTEIRO", "2 CASADA"}, Linhas(tabela))
    End Sub

    <Fact>
    Public Sub EmpresaImportaAsEmpresas()
        ' The Empresa form also shows the tabUP grid, seeded here.
        Call New clsParametro().Gravar("UP", "7", "UNIDADE SUL")
        menu.EmpresaToolStripMenuItem.PerformClick()
        Dim cadastro As frmCadEmpresa = Janelas.frmCadEmpresa
        Assert.Equal({"UNIDADE SUL"}, Coluna(cadastro.TabUPDataGridView, 1))

        ' Fixed-position lines: the first three characters are the key and the rest is the name,
        ' so "001ACME LTDA" gives key 1 and "ACME LTDA".
        Assert.Empty(Clicar(cadastro.btImpEmp, Arquivo("001ACME LTDA", "002BETA SA"), "0", "3", "3"))

        Assert.Equal({"1 ACME LTDA", "2 BETA SA"}, Linhas(cadastro.JalleRo.tabEmpresa))
        Assert.Equal({"ACME LTDA", "BETA SA"}, Coluna(cadastro.TabEmpresaDataGridView, 1))

        Assert.Empty(Clicar(cadastro.btImpEmp))
        ' Answering only "0" leaves "003GAMA SA" out, as the unchanged table below shows.
        Assert.Empty(Clicar(cadastro.btImpEmp, Arquivo("003GAMA SA"), "0"))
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
        ' One change, one delete and one add. They become one UPDATE by original key RJ, one
        ' DELETE of SP and one INSERT of MG.
        tabela.FindByUF("RJ").Estado = "RIO DE JANEIRO"
        tabela.FindByUF("SP").Delete()
        tabela.AddtabUFRow("MG", "MINAS GERAIS")

        Assert.Equal(3, adaptador.Update(tabela))

        ' ClearBeforeFill is True by default, so this refill replaces the rows instead of merging
        ' with them.
        adaptador.Fill(tabela)
        ' Sorted because a SELECT without ORDER BY does not fix the row order.
        Assert.Equal({"MG MINAS GERAIS", "RJ RIO DE JANEIRO"}, Linhas(tabela).OrderBy(Function(uf) uf))
    End Sub

    <Fact>
    Public Sub GravarRecusaUmaTabelaDesconhecidaSemMensagem()
        Dim gravou As Boolean = True
        ' No message may appear for the unknown table "Cidade"; only the False result reports it.
        Assert.Empty(Responder(Sub() gravou = New clsParametro().Gravar("Cidade", "1", "SANTOS")))
        Assert.False(gravou)
    End Sub
End Class
