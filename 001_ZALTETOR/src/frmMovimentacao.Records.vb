' Moves a person's record between this form's controls and the shared PA object. The save button
' copies each field into PA and validates it, then calls PA.Gravar. A grid double-click loads a
' record into a separate clsPA and copies it back into the controls. Every check runs before
' X.erros is inspected, so all the failures appear together in one message box, and nothing is
' saved while any are present. Whether a save inserts or updates depends only on whether txtCodigo
' is empty. The TITULAR choice in the relationship box controls whether dependents can be added.
Namespace ZALTETOR
Partial Public Class frmMovimentacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every PA field is reassigned on each click, so fields that are not used are blanked
    ''' explicitly instead of keeping values from an earlier record.
    ''' </summary>
    Private Sub btnGra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGra.Click
        Dim X As New clsValidar
        Dim Operacao As String

        PA.codigo = txtCodigo.Text ' 18
        PA.versao = "11" ' 2
        PA.tipoServico = ""   ' 2 - NÃO UTILIZADO
        ' IIf evaluates both branches and returns Object, so a field that fails its check is
        ' stored as "". Whether the save goes ahead is decided later, only by X.erros.
        PA.tipoOperacao = IIf(X.ValidarCampoObrigatorio(cbxTipoMov.Text, "Tipo de Operação", 0), cbxTipoMov.Text, "")  ' 2
        PA.tipoIDUB = ""  ' 2 - Seguir o layout
        PA.codigoIDUB = ""  ' 2 - Seguir o layout
        PA.codigoEmpresa = IIf(X.ValidarCampoObrigatorio(cbxCodEmpresa.Text, "Empresa", 0), cbxCodEmpresa.Text, "")  ' 3 - Seguir o layout
        PA.codigoTitular = IIf(X.ValidarCampoObrigatorio(txtMatricula.Text, "Matrícula", 3), txtMatricula.Text, "")   ' 9
        PA.codigoDependente = IIf(X.ValidarCampoObrigatorio(cbxParentesco.Text, "Grau de Parentesco", 0), cbxParentesco.Text, "")  ' 2
        PA.codigoPlano = ""  ' 3 - NÃO UTILIZADO
        ' The length is checked only once the name is present. If either check fails, PA.nome is
        ' not assigned and keeps whatever it held before.
        If X.ValidarCampoObrigatorio(txtNome.Text, "Nome", 6) Then
            If X.ValidarTamanho(txtNome.Text, "Nome", 35, 6) Then
                PA.nome = txtNome.Text ' 35
            End If
        End If
        ' Accepted dates are stored exactly as typed text, with no conversion to a date type.
        PA.dataNascimento = IIf(X.ValidarData(txtDataNasc.Text, "Data de Nascimento"), txtDataNasc.Text, "")  ' 10
        PA.dataValidade = IIf(X.ValidarData(txtDataExclusao.Text, "Data de Validade"), txtDataExclusao.Text, "")  ' 10
        PA.dataAdmissao = IIf(X.ValidarData(txtDataAdm.Text, "Data de Admissão"), txtDataAdm.Text, "")  ' 10
        PA.sexo = IIf(X.ValidarCampoObrigatorio(cbxSexo.Text, "Sexo", 0), cbxSexo.Text, "")  ' 1
        PA.estadoCivil = IIf(X.ValidarCampoObrigatorio(cbxEstadoCivil.Text, "Estado Civil", 0), cbxEstadoCivil.Text, "") ' 2
        PA.secaoChapa = "" ' 3 - NÃO UTILIZADO
        PA.carteiraProfissional = ""  ' 6 - NÃO UTILIZADO
        PA.serie = ""  ' 6 - NÃO UTILIZADO
        PA.rg = IIf(X.ValidarCampoObrigatorio(txtRG.Text, "RG", 6), txtRG.Text, "")  ' 15
        PA.cartaoNS = "" ' 15 - NÃO UTILIZADO
        PA.pis = "" ' 15 - NÃO UTILIZADO
        PA.cpf = IIf(X.ValidarCPF(txtCPF.Text), txtCPF.Text, "")    ' 15
        PA.nomeMae = IIf(X.ValidarCampoObrigatorio(txtNomeMae.Text, "Nome da Mãe", 6), txtNomeMae.Text, "")  ' 30
        PA.coleta = "" ' 10 - NÃO UTILIZADO
        PA.resgate = "" ' 10 - NÃO UTILIZADO
        PA.remissao = ""  ' 6 - NÃO UTILIZADO
        PA.acidenteTrabalho = "" ' 6 - NÃO UTILIZADO

        PA.logradouroResidencial = IIf(X.ValidarCampoObrigatorio(txtEndereco.Text, "Endereço Residencial", 0), txtEndereco.Text, "")  ' 40 
        PA.numeroResidencial = IIf(X.ValidarCampoObrigatorio(txtNumero.Text, "Número Residencial", 0), txtNumero.Text, "")  ' 40
        ' The complement is optional and is copied with no check.
        PA.complementoResidencial = txtComplemento.Text  '25
        PA.bairroResidencial = IIf(X.ValidarCampoObrigatorio(txtBairro.Text, "Bairro Residencial", 0), txtBairro.Text, "")  ' 30
        PA.cidadeResidencial = IIf(X.ValidarCampoObrigatorio(txtCidade.Text, "Cidade Residencial", 0), txtCidade.Text, "")  ' 30
        PA.ufResidencial = IIf(X.ValidarCampoObrigatorio(cbxEstado.Text, "Estado Residencial", 0), cbxEstado.Text, "")  ' 2
        PA.cepResidencial = IIf(X.ValidarCampoObrigatorio(txtCepResid.Text, "CEP Residencial", 0), txtCepResid.Text, "")  ' 8
        PA.dddResidencial = "" ' 2 - NÃO UTILIZADO
        PA.foneResidencial = IIf(X.ValidarCampoObrigatorio(txtTelResidencial.Text, "Telefone Residencial", 0), txtTelResidencial.Text, "")  ' 10
        PA.ramalResidencial = "" ' 4 - NÃO UTILIZADO
        PA.faxResidencial = "" ' 10 - NÃO UTILIZADO

        PA.logradouroComercial = "" ' 40 - NÃO UTILIZADO
        PA.numeroComercial = "" ' 10 - NÃO UTILIZADO
        PA.complementoComercial = "" ' 20 - NÃO UTILIZADO
        PA.bairroComercial = "" ' 30 - NÃO UTILIZADO
        PA.cidadeComercial = "" ' 30 - NÃO UTILIZADO
        PA.ufComercial = "" ' 2 - NÃO UTILIZADO
        PA.cepComercial = "" ' 8 - NÃO UTILIZADO
        PA.dddComercial = "" ' 2 - NÃO UTILIZADO
        PA.foneComercial = "" ' 10 - NÃO UTILIZADO
        PA.ramalComercial = "" ' 4 - NÃO UTILIZADO
        PA.faxComercial = "" ' 10 - NÃO UTILIZADO

        PA.novoCodigoIdentificacao = "" ' 20 - NÃO UTILIZADO
        PA.tipoFuncionario = "" ' 1 - NÃO UTILIZADO
        ' This reads the same box as dataValidade but skips ValidarData, so its text is stored
        ' even when that date was rejected above.
        PA.dataDemissao = txtDataExclusao.Text ' 10 - FAZER IGUAL A VALIDADE
        PA.vigenciaInicial = txtDataIncl.Text  '10
        PA.usoEmpresa = "" ' 20 - NÃO UTILIZADO

        PA.nomePai = "" ' 30 - NÃO UTILIZADO
        PA.escolaridade = "" ' 15 - NÃO UTILIZADO
        PA.raca = "" ' 25 - NÃO UTILIZADO
        ' Department and UP are copied without validation, so an empty selection is saved as an
        ' empty string.
        PA.codigoDepartamento = cbxDepartamento.Text  ' 3
        PA.codigoSecao = "" ' 3 - NÃO UTILIZADO
        PA.codigoUP = cbxUP.Text ' 3
        PA.siglaOrgaoEmissor = "" ' 5 - NÃO UTILIZADO
        PA.ufRG = "" ' 2 - NÃO UTILIZADO
        PA.dataExpedicaoRG = "" ' 10 - NÃO UTILIZADO

        PA.codigoBanco = "" ' 3 - NÃO UTILIZADO
        PA.codigoAgencia = "" ' 10 - NÃO UTILIZADO
        PA.numeroContaCorrente = "" ' 10 - NÃO UTILIZADO
        PA.digitoContaCorrente = "" ' 1 - NÃO UTILIZADO
        PA.cepAtendimento = "" ' 8 - NÃO UTILIZADO

        PA.valorPlano = "" ' 15 - NÃO UTILIZADO
        PA.codigoBancoDebAut = "" ' 3 - NÃO UTILIZADO
        PA.codigoAgenciaDebAut = "" ' 10 - NÃO UTILIZADO
        PA.digitoAgenciaDebAut = "" ' 1 - NÃO UTILIZADO
        PA.numeroContaCorrenteDebAut = "" ' 10 - NÃO UTILIZADO
        PA.digitoContaCorrenteDebAut = "" ' 1 - NÃO UTILIZADO
        PA.registroCartorio = "" ' 6 - NÃO UTILIZADO

        ' TRATA ERROS E MENSAGEM DE ERROS NA VALIDAÇÃO
        If X.erros <> "" Then
            MessageBox.Show(X.erros, "Validação dos dados digitados", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' An empty code marks a record that has never been saved. For example, after a
            ' successful "Novo" save, txtCodigo receives PA.codigo, so the next click sends
            ' "Atualizar".
            If txtCodigo.Text = "" Then
                Operacao = "Novo"
            Else
                Operacao = "Atualizar"
            End If
            ' PA is persisted only here. When Gravar returns False, the form keeps its values so
            ' the user can retry.
            If PA.Gravar(Operacao) Then
                MessageBox.Show("Salvo com sucesso!")
                txtCodigo.Text = PA.codigo
                ' Refreshes the grid's data for the saved matricula so that the new or changed row
                ' shows up.
                VelnenixPATableAdapter.FillByMatricula(JalleRo.velnenixPA, txtMatricula.Text)
                Habilitar_botoes(Me, True)
                ' Dependents can be added only under a TITULAR record, so the button follows the
                ' relationship value that was just saved.
                If cbxParentesco.Text = "TITULAR" Then
                    btnAddDep.Enabled = True
                Else
                    btnAddDep.Enabled = False
                End If
            Else
                MessageBox.Show("Sistema não conseguiu salvar registro. <<msg provisória>>")
            End If
        End If
    End Sub

    Private Sub btnAddDep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddDep.Click
        ' The relationship is checked again because the box may have been edited after the button
        ' was enabled.
        If cbxParentesco.Text = "TITULAR" Then
            ' Uses the form's default instance. It is shown first and then given the titular's
            ' name and matricula.
            frmDependente.Show()
            frmDependente.txtTitular.Text = txtNome.Text
            frmDependente.txtMatricula.Text = txtMatricula.Text
        Else
            MessageBox.Show("Para adicionar novo dependente, favor selecionar o TITULAR.")
        End If
    End Sub

    Private Sub VelnenixPADataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VelnenixPADataGridView.CellDoubleClick
        ' The record loads into a separate clsPA, so the shared PA object is only refilled on the
        ' next save.
        Dim Busca As New clsPA
        ' Column positions are fixed: index 2 holds the matricula and index 1 the dependent code.
        ' Reordering the grid columns breaks this lookup.
        Dim Matricula As String = VelnenixPADataGridView.CurrentRow.Cells(2).Value
        Dim codDep As String = VelnenixPADataGridView.CurrentRow.Cells(1).Value

        If Busca.CarregaDados(Matricula, codDep) Then

            ' Showing the stored code makes the next save an update of this record rather than an
            ' insert.
            txtCodigo.Text = Busca.codigo
            cbxTipoMov.Text = Busca.tipoOperacao
            cbxCodEmpresa.Text = Busca.codigoEmpresa
            txtMatricula.Text = Busca.codigoTitular
            cbxParentesco.Text = Busca.codigoDependente
            txtNome.Text = Busca.nome
            txtDataNasc.Text = Busca.dataNascimento
            txtDataExclusao.Text = Busca.dataValidade
            txtDataAdm.Text = Busca.dataAdmissao
            cbxSexo.Text = Busca.sexo
            cbxEstadoCivil.Text = Busca.estadoCivil
            txtRG.Text = Busca.rg
            txtPIS.Text = Busca.pis
            txtCPF.Text = Busca.cpf
            txtNomeMae.Text = Busca.nomeMae
            txtEndereco.Text = Busca.logradouroResidencial
            txtNumero.Text = Busca.numeroResidencial
            txtComplemento.Text = Busca.complementoResidencial
            txtBairro.Text = Busca.bairroResidencial
            txtCidade.Text = Busca.cidadeResidencial
            cbxEstado.Text = Busca.ufResidencial
            txtCepResid.Text = Busca.cepResidencial
            txtTelResidencial.Text = Busca.foneResidencial
            ' This overwrites the dataValidade value set above. Because saving fills both fields
            ' from this one box, the box ends up showing dataDemissao.
            txtDataExclusao.Text = Busca.dataDemissao
            txtDataIncl.Text = Busca.vigenciaInicial
            cbxDepartamento.Text = Busca.codigoDepartamento
            cbxUP.Text = Busca.codigoUP

            If cbxParentesco.Text = "TITULAR" Then
                btnAddDep.Enabled = True
            Else
                btnAddDep.Enabled = False
            End If
            ' Called with False after a record is loaded, whereas a successful save calls it with
            ' True.
            Habilitar_botoes(Me, False)
        Else
            MessageBox.Show("Registro não encontrado")
        End If

    End Sub

    Private Sub btnAddBen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddBen.Click
        ' Reruns the form's load handler directly, passing Nothing for both sender and e.
        frmMovimentacao_Load(Nothing, Nothing)
    End Sub

End Class
End Namespace
