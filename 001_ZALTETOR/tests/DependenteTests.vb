''' <summary>
''' Adicionar dependente: frmDependente, opened from frmMovimentacao for a saved holder.
''' </summary>
Public Class DependenteTests
    Implements IDisposable

    Private ReadOnly mov As frmMovimentacao
    Private ReadOnly dependente As frmDependente

    Public Sub New()
        ' Lookup rows are seeded before the menu opens, so the forms' lists load them.
        NovaPasta()
        Dim parametro As New clsParametro
        parametro.Gravar("TipoMovimento", "1", "INCLUSAO")
        parametro.Gravar("GrauParentesco", "1", "TITULAR")
        parametro.Gravar("GrauParentesco", "2", "FILHO")
        parametro.Gravar("EstadoCivil", "1", "SOLTEIRO")
        parametro.Gravar("EstadoCivil", "2", "CASADO")
        Janelas.frmMenu.Show()
        Janelas.frmMenu.NovoToolStripMenuItem.PerformClick()
        mov = Janelas.frmMovimentacao
        ' PreencherTitular fills the holder, including the matrícula 4711 and the address checked
        ' below.
        MovimentacaoTests.PreencherTitular(mov, "MARIA DE SOUZA", "52998224725")
        ' The holder must be saved first, since btnAddDep works only for a TITULAR.
        Clicar(mov.btnGra)
        ' btnAddDep copies the holder's name and matrícula into frmDependente.
        Clicar(mov.btnAddDep)
        dependente = Janelas.frmDependente
        ' The date is typed without separators.
        dependente.txtDataNasc.Text = "01022010"
        dependente.cbxSexo.Text = "Masculino"
        dependente.txtNomeMae.Text = "MARIA DE SOUZA"
    End Sub

    ''' <summary>
    ''' Chooses INCLUSAO, FILHO and SOLTEIRO from the lists.
    ''' </summary>
    Private Sub Escolher()
        ' Indexes follow the seeded order: INCLUSAO is 0, FILHO is 1 (after TITULAR) and SOLTEIRO
        ' is 0.
        dependente.cbxTipoMov.SelectedIndex = 0
        dependente.cbxParentesco.SelectedIndex = 1
        dependente.cbxEstadoCivil.SelectedIndex = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharJanelas()
    End Sub

    <Fact>
    Public Sub DependenteEUmaLinhaNovaDoTitular()
        Assert.Equal({"MARIA DE SOUZA", "4711"}, {dependente.txtTitular.Text, dependente.txtMatricula.Text})
        Dim listas As ComboBox() = {dependente.cbxTipoMov, dependente.cbxParentesco, dependente.cbxEstadoCivil}
        Assert.Equal({"INCLUSAO", "TITULAR FILHO", "SOLTEIRO CASADO"}, listas.Select(Function(lista) String.Join(" ", lista.Items.Cast(Of Object)().Select(AddressOf lista.GetItemText))))
        ' The lists start with nothing selected, so a test must call Escolher before saving.
        Assert.All(listas, Sub(lista) Assert.Equal({"-1", ""}, {CStr(lista.SelectedIndex), lista.Text}))
        Escolher()
        dependente.txtNome.Text = "PEDRO DE SOUZA"

        Assert.Equal({"Salvo com sucesso!"}, Clicar(dependente.btGra))

        ' A successful save closes and disposes the dependent form.
        Assert.True(dependente.IsDisposed)
        Assert.Equal({"MARIA DE SOUZA", "PEDRO DE SOUZA"}, Coluna(mov.VelnenixPADataGridView, 1))
        Dim gravado As New clsPA
        Assert.True(gravado.CarregaDados("4711", "PEDRO DE SOUZA"))
        ' The dependent is a new row with its own codigo, not an update of the holder's.
        Assert.NotEqual(mov.txtCodigo.Text, gravado.codigo)
        ' The address is not typed here, so it comes from the holder.
        Assert.Equal({"INCLUSAO", "FILHO", "SOLTEIRO", "RUA DAS FLORES"}, {gravado.tipoOperacao, gravado.codigoDependente, gravado.estadoCivil, gravado.logradouroResidencial})
    End Sub

    <Fact>
    Public Sub DependenteSemNomeSoEGravadoDepoisDeCorrigido()
        Escolher()
        Dim mensagens As List(Of String) = Clicar(dependente.btGra)

        ' A missing name gives exactly one message box, and the form stays open.
        Assert.Contains("Nome: Campo obrigatório", mensagens.Single())
        Assert.True(dependente.Visible)
        ' A refill from the database shows only the holder, so nothing was written.
        mov.VelnenixPATableAdapter.FillByMatricula(mov.JalleRo.velnenixPA, "4711")
        Assert.Equal({"MARIA DE SOUZA"}, Coluna(mov.VelnenixPADataGridView, 1))

        dependente.txtNome.Text = "PEDRO DE SOUZA"
        Assert.Equal({"Salvo com sucesso!"}, Clicar(dependente.btGra))
    End Sub
End Class
