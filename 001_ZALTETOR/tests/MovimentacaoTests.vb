''' <summary>
''' Arquivo > Novo: frmMovimentacao stores a holder and edits a stored record.
''' </summary>
Public Class MovimentacaoTests
    Implements IDisposable

    ''' <summary>
    ''' The main window, shown and driven by the constructor. The second test refills this window's
    ''' adapter to see what the database holds, and the third test reads its grid after
    ''' frmMovimentacao is left.
    ''' </summary>
    Private ReadOnly menu As frmMenu
    Private ReadOnly mov As frmMovimentacao

    ''' <summary>
    ''' NovaPasta must run first: it points DataDirectory at a new folder, so both GrauParentesco
    ''' rows go into this test's own database, and it starts answering modal windows. The rows are
    ''' written before Novo opens frmMovimentacao, whose kinship list the first test checks in that
    ''' order.
    ''' </summary>
    Public Sub New()
        NovaPasta()
        Dim parametro As New clsParametro
        parametro.Gravar("GrauParentesco", "1", "TITULAR")
        parametro.Gravar("GrauParentesco", "2", "FILHO")
        menu = Janelas.frmMenu
        menu.Show()
        menu.NovoToolStripMenuItem.PerformClick()
        mov = Janelas.frmMovimentacao
    End Sub

    ''' <summary>
    ''' Disposes every window and stops the answering timer, so the next test's constructor gets new
    ''' default instances.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        FecharJanelas()
    End Sub

    ''' <summary>
    ''' Fills a holder's form with fixed values, with only nome and cpf varying. Dates and CEP are
    ''' typed as digits alone, and the first test expects "31122030" to be stored as "31/12/2030".
    ''' </summary>
    Friend Shared Sub PreencherTitular(ByVal mov As frmMovimentacao, ByVal nome As String, ByVal cpf As String)
        mov.cbxTipoMov.Text = "INCLUSAO"
        mov.cbxCodEmpresa.Text = "EMPRESA"
        mov.txtMatricula.Text = "4711"
        mov.cbxParentesco.Text = "TITULAR"
        mov.txtNome.Text = nome
        mov.txtDataNasc.Text = "01021980"
        mov.txtDataAdm.Text = "01032000"
        mov.txtDataExclusao.Text = "31122030"
        mov.cbxSexo.Text = "FEMININO"
        mov.cbxEstadoCivil.Text = "CASADO"
        mov.txtRG.Text = "1234567"
        mov.txtCPF.Text = cpf
        mov.txtNomeMae.Text = "ANA DE SOUZA"
        mov.txtEndereco.Text = "RUA DAS FLORES"
        mov.txtNumero.Text = "10"
        mov.txtBairro.Text = "CENTRO"
        mov.txtCidade.Text = "SAO PAULO"
        mov.cbxEstado.Text = "SP"
        mov.txtCepResid.Text = "01001000"
        mov.txtTelResidencial.Text = "1133334444"
    End Sub

    <Fact>
    Public Sub NovoTitularEGravadoComOCodigoNovo()
        Assert.Equal({"TITULAR", "FILHO"}, mov.cbxParentesco.Items.Cast(Of Object)().Select(Function(item) mov.cbxParentesco.GetItemText(item)))
        PreencherTitular(mov, "MARIA DE SOUZA", "52998224725")

        ' Clicar gives the texts of the message boxes shown during the click, and exactly one, the
        ' success text, is expected.
        Assert.Equal({"Salvo com sucesso!"}, Clicar(mov.btnGra))

        Dim gravado As New clsPA
        ' Finds the record again by matrícula and name; its codigo must be the one the form now
        ' shows.
        Assert.True(gravado.CarregaDados("4711", "MARIA DE SOUZA"))
        Assert.Equal(gravado.codigo, mov.txtCodigo.Text)
        Assert.Equal({"529.982.247-25", "31/12/2030"}, {gravado.cpf, gravado.dataValidade})
        Assert.Equal({"MARIA DE SOUZA"}, Coluna(mov.VelnenixPADataGridView, 1))
        Assert.True(mov.btnAddDep.Enabled)
    End Sub

    <Fact>
    Public Sub NomeQueFaltaECpfErradoNaoGravam()
        ' An empty name, and a CPF that differs from the valid one only in its last digit (…24
        ' instead of …25).
        PreencherTitular(mov, "", "52998224724")

        Dim mensagens As List(Of String) = Clicar(mov.btnGra)

        ' Both errors must come in one message box, because Single() fails if each had its own.
        Assert.Contains("Nome: Campo obrigatório", mensagens.Single())
        Assert.Contains("CPF: CPF inválido", mensagens.Single())
        ' Refills the table from the database instead of trusting the table in memory; it must
        ' stay empty because nothing was stored.
        menu.VelnenixPATableAdapter.Fill(menu.JalleRo.velnenixPA)
        Assert.Empty(menu.JalleRo.velnenixPA)
    End Sub

    <Fact>
    Public Sub RegistroDaGradeEAtualizadoSemOutraLinha()
        PreencherTitular(mov, "MARIA DE SOUZA", "52998224725")
        Clicar(mov.btnGra)
        Dim codigo As String = mov.txtCodigo.Text
        ' btnAddBen empties the form, so the values checked below can only come from the
        ' double-clicked row.
        mov.btnAddBen.PerformClick()
        Assert.Equal("", mov.txtNome.Text)

        mov.VelnenixPATableAdapter.FillByMatricula(mov.JalleRo.velnenixPA, "4711")
        DuploClique(mov.VelnenixPADataGridView, 0)
        Assert.Equal(codigo, mov.txtCodigo.Text)
        Assert.Equal("RUA DAS FLORES", mov.txtEndereco.Text)
        mov.txtEndereco.Text = "RUA NOVA"
        Assert.Equal({"Salvo com sucesso!"}, Clicar(mov.btnGra))

        Dim gravado As New clsPA
        Assert.True(gravado.CarregaDados("4711", "MARIA DE SOUZA"))
        Assert.Equal({codigo, "RUA NOVA"}, {gravado.codigo, gravado.logradouroResidencial})
        Assert.Equal(1, gravado.Total("Alterado"))
        ' Saving an edited record keeps the grid at one row instead of adding another.
        Assert.Equal(1, mov.VelnenixPADataGridView.Rows.Count)

        ' btnSai's message box is answered "No", and after that the menu's grid lists the holder
        ' in its column 3.
        Clicar(mov.btnSai, "No")
        Assert.Equal({"MARIA DE SOUZA"}, Coluna(menu.VelnenixPADataGridView, 3))
    End Sub
End Class
