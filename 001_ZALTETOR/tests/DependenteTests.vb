''' <summary>
''' Adicionar dependente: frmDependente, opened from frmMovimentacao for a saved holder.
''' </summary>
Public Class DependenteTests
    Implements IDisposable

    Private ReadOnly mov As frmMovimentacao
    Private ReadOnly dependente As frmDependente

    Public Sub New()
        NovaPasta()
        Janelas.frmMenu.Show()
        Janelas.frmMenu.NovoToolStripMenuItem.PerformClick()
        mov = Janelas.frmMovimentacao
        MovimentacaoTests.PreencherTitular(mov, "MARIA DE SOUZA", "52998224725")
        Clicar(mov.btnGra)
        Clicar(mov.btnAddDep)
        dependente = Janelas.frmDependente
        dependente.cbxTipoMov.Text = "INCLUSAO"
        dependente.cbxParentesco.Text = "FILHO"
        dependente.txtDataNasc.Text = "01022010"
        dependente.cbxSexo.Text = "Masculino"
        dependente.cbxEstadoCivil.Text = "SOLTEIRO"
        dependente.txtNomeMae.Text = "MARIA DE SOUZA"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharJanelas()
    End Sub

    <Fact>
    Public Sub DependenteEUmaLinhaNovaDoTitular()
        Assert.Equal({"MARIA DE SOUZA", "4711"}, {dependente.txtTitular.Text, dependente.txtMatricula.Text})
        dependente.txtNome.Text = "PEDRO DE SOUZA"

        Assert.Equal({"Salvo com sucesso!"}, Clicar(dependente.btGra))

        Assert.True(dependente.IsDisposed)
        Assert.Equal({"MARIA DE SOUZA", "PEDRO DE SOUZA"}, Coluna(mov.VelnenixPADataGridView, 1))
        Dim gravado As New clsPA
        Assert.True(gravado.CarregaDados("4711", "PEDRO DE SOUZA"))
        Assert.NotEqual(mov.txtCodigo.Text, gravado.codigo)
        Assert.Equal({"FILHO", "RUA DAS FLORES"}, {gravado.codigoDependente, gravado.logradouroResidencial})
    End Sub

    <Fact>
    Public Sub DependenteSemNomeNaoEGravado()
        Dim mensagens As List(Of String) = Clicar(dependente.btGra)

        Assert.Contains("Nome: Campo obrigatório", mensagens.Single())
        Assert.True(dependente.Visible)
        mov.VelnenixPATableAdapter.FillByMatricula(mov.JalleRo.velnenixPA, "4711")
        Assert.Equal({"MARIA DE SOUZA"}, Coluna(mov.VelnenixPADataGridView, 1))
    End Sub
End Class
