Namespace ZALTETOR
Public Class frmDependente

    ''' <summary>
    ''' One instance per form window, reused on every save click.
    ''' </summary>
    Dim PADep As New clsPA

    ''' <summary>
    ''' The lists show the lookup tables that frmMovimentacao holds filled, and start with nothing
    ''' chosen, as frmMovimentacao's do after its Load. With no index chosen, picking the first
    ''' item fills the box too.
    ''' </summary>
    Private Sub frmDependente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cbxTipoMov.DataSource = My.Forms.frmMovimentacao.JalleRo.tabTipoMovimento
        Me.cbxParentesco.DataSource = My.Forms.frmMovimentacao.JalleRo.tabGrauParentesco
        Me.cbxEstadoCivil.DataSource = My.Forms.frmMovimentacao.JalleRo.tabEstadoCivil
        Me.cbxTipoMov.SelectedIndex = -1
        Me.cbxParentesco.SelectedIndex = -1
        Me.cbxEstadoCivil.SelectedIndex = -1
    End Sub

    Private Sub btCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCan.Click
        Me.Close()
    End Sub

    Private Sub btGra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGra.Click
        Dim validar As New clsValidar

        PADep.versao = "11"
        PADep.tipoServico = ""
        ' IIf evaluates both branches, so each validator always runs. A field that fails is stored
        ' as "" and its message is collected.
        PADep.tipoOperacao = IIf(validar.ValidarCampoObrigatorio(Me.cbxTipoMov.Text, "Tipo de Operação", 0) = True, Me.cbxTipoMov.Text, "")
        PADep.tipoIDUB = ""    'Não existe ainda
        PADep.codigoIDUB = ""  'Não existe ainda
        ' These values come from the default frmMovimentacao instance. My.Forms creates a fresh
        ' empty one if none exists, so that window must be the one holding the member data.
        PADep.codigoEmpresa = IIf(validar.ValidarCampoObrigatorio(My.Forms.frmMovimentacao.cbxCodEmpresa.Text, "Empresa", 0) = True, My.Forms.frmMovimentacao.cbxCodEmpresa.Text, "")
        PADep.codigoTitular = IIf(validar.ValidarCampoObrigatorio(Me.txtMatricula.Text, "Matrícula", 3) = True, Me.txtMatricula.Text, "")
        PADep.codigoDependente = IIf(validar.ValidarCampoObrigatorio(Me.cbxParentesco.Text, "Grau de Parentesco", 0) = True, Me.cbxParentesco.Text, "")
        PADep.codigoPlano = ""  'Ainda não existe

        ' Unlike the other checked fields, nome is not assigned when a check fails. It keeps
        ' whatever an earlier click on this form stored.
        If validar.ValidarCampoObrigatorio(Me.txtNome.Text, "Nome", 6) = True Then
            If validar.ValidarTamanho(Me.txtNome.Text, "Nome", 35, 6) = True Then PADep.nome = Me.txtNome.Text
        End If

        PADep.dataNascimento = IIf(validar.ValidarData(Me.txtDataNasc.Text, "Data de Nascimento") = True, Me.txtDataNasc.Text, "")
        PADep.dataValidade = IIf(validar.ValidarData(My.Forms.frmMovimentacao.txtDataExclusao.Text, "Data de Validade") = True, My.Forms.frmMovimentacao.txtDataExclusao.Text, "")
        PADep.dataAdmissao = IIf(validar.ValidarData(My.Forms.frmMovimentacao.txtDataAdm.Text, "Data de Admissão") = True, My.Forms.frmMovimentacao.txtDataAdm.Text, "")
        PADep.sexo = IIf(validar.ValidarCampoObrigatorio(Me.cbxSexo.Text, "Sexo", 0) = True, Me.cbxSexo.Text, "")
        PADep.estadoCivil = IIf(validar.ValidarCampoObrigatorio(Me.cbxEstadoCivil.Text, "Estado Civil", 0) = True, Me.cbxEstadoCivil.Text, "")

        PADep.secaoChapa = ""           'Ainda não existe
        PADep.carteiraProfissional = "" 'Ainda não existe
        PADep.serie = ""  'Ainda não existe
        ' RG and CPF are copied without validation. With the default mask format, the CPF keeps
        ' its literals, e.g. "123.456.789-01".
        PADep.rg = Me.txtRG.Text
        PADep.cartaoNS = "" 'Ainda não existe
        PADep.pis = ""  'Ainda não existe
        PADep.cpf = Me.txtCPF.Text
        PADep.nomeMae = IIf(validar.ValidarCampoObrigatorio(Me.txtNomeMae.Text, "Nome da Mãe", 6) = True, Me.txtNomeMae.Text, "")
        PADep.coleta = ""   'Ainda não existe
        PADep.resgate = ""   'Ainda não existe
        PADep.remissao = ""   'Ainda não existe
        PADep.acidenteTrabalho = "" 'Ainda não existe

        PADep.logradouroResidencial = My.Forms.frmMovimentacao.txtEndereco.Text
        PADep.numeroResidencial = My.Forms.frmMovimentacao.txtNumero.Text
        PADep.complementoResidencial = My.Forms.frmMovimentacao.txtComplemento.Text
        PADep.bairroResidencial = My.Forms.frmMovimentacao.txtBairro.Text
        PADep.cidadeResidencial = My.Forms.frmMovimentacao.txtCidade.Text
        PADep.ufResidencial = My.Forms.frmMovimentacao.cbxEstado.Text
        PADep.cepResidencial = My.Forms.frmMovimentacao.txtCepResid.Text
        PADep.dddResidencial = "" 'Esta faltando banco de dados
        PADep.foneResidencial = My.Forms.frmMovimentacao.txtTelResidencial.Text
        PADep.ramalResidencial = "" 'Esta faltando banco de dados
        PADep.faxResidencial = ""  'Esta faltando banco de dados

        PADep.logradouroComercial = ""  'Está faltando banco de dados
        PADep.numeroComercial = ""  'Está faltando banco de dados
        PADep.complementoComercial = ""  'Está faltando banco de dados
        PADep.bairroComercial = ""  'Está faltando banco de dados
        PADep.cidadeComercial = ""  'Está faltando banco de dados
        PADep.ufComercial = ""  'Está faltando banco de dados
        PADep.cepComercial = ""  'Está faltando banco de dados
        PADep.dddComercial = ""  'Está faltando banco de dados
        PADep.foneComercial = ""  'Está faltando banco de dados
        PADep.ramalComercial = ""  'Está faltando banco de dados
        PADep.faxComercial = ""  'Está faltando banco de dados

        PADep.novoCodigoIdentificacao = "" 'Ainda não existe
        PADep.tipoFuncionario = "" 'Ainda não existe

        ' The exclusion date is stored again here without the date check that dataValidade applies
        ' to it.
        PADep.dataDemissao = My.Forms.frmMovimentacao.txtDataExclusao.Text
        PADep.vigenciaInicial = My.Forms.frmMovimentacao.txtDataIncl.Text

        PADep.usoEmpresa = "" 'Ainda não existe
        PADep.nomePai = "" 'Ainda não existe
        PADep.escolaridade = "" 'Ainda não existe
        PADep.raca = "" 'Ainda não existe

        PADep.codigoDepartamento = My.Forms.frmMovimentacao.cbxDepartamento.Text

        PADep.codigoSecao = "" 'Ainda não existe
        PADep.codigoUP = My.Forms.frmMovimentacao.cbxUP.Text
        PADep.siglaOrgaoEmissor = "" 'Ainda não existe
        PADep.ufRG = "" 'Ainda não existe
        PADep.dataExpedicaoRG = "" 'Ainda não existe
        PADep.codigoBanco = "" 'Ainda não existe
        PADep.codigoAgencia = "" 'Ainda não existe
        PADep.numeroContaCorrente = "" 'Ainda não existe
        PADep.digitoContaCorrente = "" 'Ainda não existe

        PADep.cepAtendimento = "" 'Ainda não existe
        PADep.valorPlano = "" 'Ainda não existe
        PADep.codigoBancoDebAut = "" 'Ainda não existe
        PADep.codigoAgenciaDebAut = "" 'Ainda não existe
        PADep.digitoAgenciaDebAut = "" 'Ainda não existe
        PADep.numeroContaCorrenteDebAut = "" 'Ainda não existe
        PADep.digitoContaCorrenteDebAut = "" 'Ainda não existe

        PADep.registroCartorio = "" 'Ainda não existe


        ' Every check above only appends to validar.erros, so the user sees all failures in one
        ' message. The early exit happens only after all PADep fields have been overwritten,
        ' blanks included.
        If validar.erros <> "" Then
            MessageBox.Show(validar.erros, "Validação dos dados digitados", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' A dependent is always a new row. The code box of the movement window holds the holder's
        ' key, not this record's.
        Dim GravaTipo As String = "Novo"

        If PADep.Gravar(GravaTipo) = True Then
            MessageBox.Show("Salvo com sucesso!")
            ' The member's list is reloaded by the matrícula before closing, so the movement
            ' window shows the saved dependent.
            My.Forms.frmMovimentacao.VelnenixPATableAdapter.FillByMatricula(My.Forms.frmMovimentacao.JalleRo.velnenixPA, Me.txtMatricula.Text)
            Me.Close()
        Else
            MessageBox.Show("Sistema não conseguiu salvar registro. <<msg provisória>>")

        End If

    End Sub
End Class
End Namespace
